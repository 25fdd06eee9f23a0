' Stand-in for the outside library NnsTextBox (the maker's checked input box), written from
' what the H1208MT screen sets and reads. It does the checks for real: typed characters are
' kept to NnsOnlyChar, and on leaving it checks half-width text, the range of the numeric and
' date modes and the Shift_JIS byte limit.
' There is no IME on this machine, so NnsFurigana is raised with each typed character as its
' own reading as it is typed: hiragana turned into katakana, every other character as typed.
Imports System.Text
Imports System.Windows.Forms

Namespace NnsTextBox
    Public Class NnsTextBox
        Inherits TextBox

        ''' <summary>What the box checks on leaving. Names of one mode share one value.</summary>
        Public Enum USE_MODE
            ﾓｰﾄﾞ制限無し = 0
            共通 = 0
            整数入力 = 1
            数値 = 1
            UseBetWeen = 1
            USE_NO = 1
            日付 = 2
            半角のみ = 3
            ' Any text: the screen also fills these boxes with half-width kana.
            全角のみ = 4
            文字入力 = 4
        End Enum

        Public Enum CHAR_MODE
            ﾓｰﾄﾞ指定なし = 0
            半角数字入力 = 1
        End Enum

        Private Shared ReadOnly Shift_JIS As Encoding = Encoding.GetEncoding("Shift_JIS")

        ''' <summary>The result of the last check of any box, read by the F12 key.</summary>
        Public Shared Property NnsErrValueSh As Boolean

        Public Event NnsFurigana(ByVal strFurigana As String)

        Public Property NnsMode As USE_MODE
        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsMaxByte As Integer
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsFormat As String = ""
        Public Property NnsMsg As String = ""
        Public Property NnsOnlyChar As String = ""
        Public Property NnsDecimal As Short
        Public Property NnsDefault As String = ""
        Public Property NnsSelAll As Boolean
        Public Property NnsNextFocus As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsErrValue As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean

        Protected Overrides Sub OnEnter(e As EventArgs)
            mblnPassing = (mintPending > 0)
            mobjEntered = Me
            MyBase.OnEnter(e)
            If NnsSelAll Then SelectAll()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Enter AndAlso NnsNextFocus AndAlso Not e.Handled Then
                e.SuppressKeyPress = True
                FindForm().SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

        ''' <summary>With NnsOnlyChar set, only its characters are taken as typed.</summary>
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If NnsOnlyChar <> "" AndAlso Not Char.IsControl(e.KeyChar) AndAlso NnsOnlyChar.IndexOf(e.KeyChar) < 0 Then e.Handled = True
            MyBase.OnKeyPress(e)
            If Not e.Handled AndAlso Not Char.IsControl(e.KeyChar) Then
                Dim c As Char = e.KeyChar
                ' Hiragana ぁ to ゖ sit 96 code points below their katakana.
                If c >= "ぁ"c AndAlso c <= "ゖ"c Then c = ChrW(AscW(c) + 96)
                RaiseEvent NnsFurigana(c)
            End If
        End Sub

        ' Under Mono the form's ActiveControl still names this box while Leave and LostFocus are
        ' raised; .NET names the control that focus goes to, and the screen's handlers read it.
        ' So both are raised, in that order, once focus has moved, after the check: Leave when
        ' another control of the form is active by then, LostFocus when this box still has no
        ' focus (it may have gone to a dialog). A box that is left loses the focus too, even when
        ' Mono did not hand it back after a dialog. A box that focus only passes through, because
        ' the Leave of the box it came from takes the focus back, is not entered on .NET and so is
        ' not left; one that a LostFocus handler takes the focus from is left as any other.
        Private Shared mblnLeft中 As Boolean
        Private Shared mintPending As Integer
        Private Shared mobjEntered As NnsTextBox
        Private mblnPassing As Boolean
        Private mblnLeave As Boolean
        Private mblnLostFocus As Boolean

        Protected Overrides Sub OnLeave(e As EventArgs)
            subLeft_Wait(True)
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            subLeft_Wait(False)
        End Sub

        Private Sub subLeft_Wait(ByVal blnLeave As Boolean)
            If mblnLeft中 Then Exit Sub
            If Not mblnLostFocus Then mintPending += 1
            mblnLeave = mblnLeave Or blnLeave
            mblnLostFocus = True
            BeginInvoke(New MethodInvoker(AddressOf subLeft))
        End Sub

        Private Sub subLeft()
            If Not mblnLostFocus Then Exit Sub
            Dim blnLeave As Boolean = mblnLeave AndAlso FindForm().ActiveControl IsNot Me
            Dim blnLostFocus As Boolean = mblnLostFocus AndAlso Not Focused
            mblnLeave = False
            mblnLostFocus = False
            mintPending -= 1
            If Not mblnPassing Then
                mblnLeft中 = True
                Try
                    If blnLeave AndAlso fncCheck() Then MyBase.OnLeave(EventArgs.Empty)
                Finally
                    mblnLeft中 = False
                End Try
            End If
            If mobjEntered IsNot Nothing AndAlso mobjEntered.Focused Then mobjEntered.mblnPassing = False
            If blnLostFocus AndAlso Not mblnPassing Then MyBase.OnLostFocus(EventArgs.Empty)
        End Sub

        ''' <summary>On a failure shows NnsMsg and keeps the focus here.</summary>
        Private Function fncCheck() As Boolean
            If Not NnsExitCheck Then Return True
            If Not fncValue_OK(Text) Then
                NnsErrValue = True
                NnsErrValueSh = True
                MsgBox(NnsMsg)
                Focus()
                Return False
            End If
            NnsErrValue = False
            NnsErrValueSh = False
            If NnsFormat <> "" AndAlso IsNumeric(Text) Then Text = Format(CDec(Text), NnsFormat)
            Return True
        End Function

        Private Function fncValue_OK(ByVal strText As String) As Boolean
            If NnsMaxByte > 0 AndAlso Shift_JIS.GetByteCount(strText) > NnsMaxByte Then Return False
            If Trim(strText) = "" Then Return True
            Select Case NnsMode
                Case USE_MODE.数値
                    Dim strNo As String = Replace(strText, ",", "")
                    If Not IsNumeric(strNo) Then Return False
                    Return CDec(strNo) >= NnsMinValue AndAlso CDec(strNo) <= NnsMaxValue
                Case USE_MODE.日付
                    Dim strNo As String = Replace(strText, "/", "")
                    If Not IsNumeric(strNo) OrElse CDec(strNo) < NnsMinValue OrElse CDec(strNo) > NnsMaxValue Then Return False
                    Return CDec(strNo) = 0 OrElse
                        DateTime.TryParseExact(strNo, "yyyyMMdd", Nothing, Globalization.DateTimeStyles.None, Nothing)
                Case USE_MODE.半角のみ
                    Return Shift_JIS.GetByteCount(strText) = strText.Length
            End Select
            Return True
        End Function

    End Class
End Namespace
