' Stand-in for the outside libraries cntFkeyPanel and cntFkeyPanel86 (the maker's function-key
' panel), written from what the H1208MT screens set and call: twelve buttons that show keys 1 to
' 12, or keys 13 to 24 as the second set, and a message line.
Imports System.Drawing
Imports System.Windows.Forms

Namespace cntFkeyPanel
    Public Class cntFkeyPanel
        Inherits UserControl

        Public mcntFPintF_FUNC(24) As Boolean
        Public mcntFPstrL_NAME(24) As String
        Public mcntFPstrB_NAME(24) As String
        Public mcntFPcolBColor(24) As Color
        Public mcntFPcolFColor(24) As Color
        Public mcntFPstrMsg As String = ""

        Public Event cntFkey_Down(ByVal e As Integer)
        Public Event cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer)

        Private ReadOnly mbtnKey(12) As Button
        Private ReadOnly mlblMsg As New Label
        ' 0 while keys 1 to 12 show, 12 while keys 13 to 24 show.
        Private mintOffset As Integer

        Public Sub New()
            mlblMsg.SetBounds(4, 2, 1000, 22)
            Controls.Add(mlblMsg)
            For intI As Integer = 1 To 12
                Dim intNo As Integer = intI
                mbtnKey(intI) = New Button With {.Name = "btnF" & intI, .TabStop = False}
                mbtnKey(intI).SetBounds(4 + (intI - 1) * 84, 28, 80, 60)
                AddHandler mbtnKey(intI).Click, Sub() cntFkey_Down_Chk(intNo)
                AddHandler mbtnKey(intI).MouseEnter, Sub() RaiseEvent cntFkey_Mouse(True, intNo + mintOffset)
                AddHandler mbtnKey(intI).MouseLeave, Sub() RaiseEvent cntFkey_Mouse(False, intNo + mintOffset)
                Controls.Add(mbtnKey(intI))
            Next
        End Sub

        Public Sub mcntFP_Init()
            Array.Clear(mcntFPintF_FUNC, 0, mcntFPintF_FUNC.Length)
            Array.Clear(mcntFPstrL_NAME, 0, mcntFPstrL_NAME.Length)
            Array.Clear(mcntFPstrB_NAME, 0, mcntFPstrB_NAME.Length)
            mcntFPstrMsg = ""
            cntsubFP_Disp(1)
            cntsubFP_Disp(5)
        End Sub

        ''' <summary>1: keys 1 to 12, 2: keys 13 to 24, 5: the message line.</summary>
        Public Sub cntsubFP_Disp(ByVal intMode As Integer)
            If intMode = 5 Then
                mlblMsg.Text = mcntFPstrMsg
                Exit Sub
            End If
            mintOffset = If(intMode = 2, 12, 0)
            For intI As Integer = 1 To 12
                Dim intKey As Integer = intI + mintOffset
                With mbtnKey(intI)
                    .Text = mcntFPstrL_NAME(intKey) & vbCrLf & mcntFPstrB_NAME(intKey)
                    .BackColor = If(mcntFPcolBColor(intKey).IsEmpty, SystemColors.Control, mcntFPcolBColor(intKey))
                    .ForeColor = If(mcntFPcolFColor(intKey).IsEmpty, SystemColors.ControlText, mcntFPcolFColor(intKey))
                    .Enabled = mcntFPintF_FUNC(intKey)
                End With
            Next
        End Sub

        ''' <summary>Raises cntFkey_Down for key n of the set shown, when that key is enabled.</summary>
        Public Sub cntFkey_Down_Chk(ByVal intNo As Integer)
            If intNo <= 12 Then intNo += mintOffset
            If intNo >= 1 AndAlso intNo <= 24 AndAlso mcntFPintF_FUNC(intNo) Then RaiseEvent cntFkey_Down(intNo)
        End Sub

        Public Sub cntsubFP_Focus(ByVal intKey As Integer)
            mbtnKey(If(intKey > 12, intKey - 12, intKey)).Focus()
        End Sub
    End Class
End Namespace

Namespace cntFkeyPanel86
    Public Class cntFkeyPanel86
        Inherits cntFkeyPanel.cntFkeyPanel
    End Class
End Namespace
