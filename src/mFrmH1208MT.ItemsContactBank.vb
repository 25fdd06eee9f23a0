' Builds the contact, payment-terms and bank-transfer input fields of this form from a table of
' per-field settings, with one routine per field. Each routine takes an index i into mudt項目Data
' and reads that entry's caption, row, column positions, tab order, tag and tab-stop flag. It then
' makes the field's caption label and text box visible at those coordinates and sets the box's
' length and input rules. The same i is then used to copy the entry's name into gudtItmNM and its
' mstrMemo2 into mudtItemNM, so i must be a valid index for all three arrays and the arrays must
' line up entry for entry. Some fields have no caption label, some add a second label placed at
' mintPos3, and the account-type routine ends by calling Sub口座区分_Syori_Main.
Partial Public Class mFrmH1208MT
    Inherits System.Windows.Forms.Form

#Region "代表者名（役名）"

    ''' <summary>
    ''' Lays out the representative-name field from entry i. The caption takes mstrName as its text
    ''' and mintPos1 as its column, and the box takes mintPos2, so both share the row mintLine and
    ''' sit side by side.
    ''' </summary>
    Private Sub sub代表者名(ByVal i As Integer)
        With lblSI5
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With txtSI5
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            ' mintTabStop is a numeric flag: 0 turns tab stop off, and any other value, such as 1
            ' or -1, turns it on.
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            ' MaxLength and NnsMaxByte are both 30 here. Every routine in this file that sets a
            ' length sets these two to the same number.
            .MaxLength = 30
            .NnsMaxByte = 30
            ' Hiragana IME mode is set for the name, address, bank-name and branch-name boxes. The
            ' code and number boxes leave ImeMode as the control already had it.
            .ImeMode = Windows.Forms.ImeMode.Hiragana
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "郵便番号"

    ''' <summary>
    ''' No length limit, IME mode or input mode is set here, so the postal-code box keeps whatever
    ''' MaxLength and NnsMaxByte it already had.
    ''' </summary>
    Private Sub sub郵便番号(ByVal i As Integer)
        With lblSI6
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With txtSI6
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "住所（方書）１"

    Private Sub sub住所１(ByVal i As Integer)
        With lblSI7
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With txtSI7
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)
            .ImeMode = Windows.Forms.ImeMode.Hiragana
            .MaxLength = 50
            .NnsMaxByte = 50
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub


#End Region

#Region "住所（方書）２"

    Private Sub sub住所2(ByVal i As Integer)
        With lblSI8
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With txtSI8
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)
            .ImeMode = Windows.Forms.ImeMode.Hiragana
            .MaxLength = 50
            .NnsMaxByte = 50
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "電話番号"

    ''' <summary>
    ''' The phone box allows up to 15 characters, and no input mode is set, so the characters it
    ''' accepts are whatever the control already allows.
    ''' </summary>
    Private Sub sub電話番号(ByVal i As Integer)
        With lblSI9
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With txtSI9
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .MaxLength = 15
            .NnsMaxByte = 15
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "FAX番号"

    ''' <summary>
    ''' Same layout and 15-character limit as the phone-number field, applied to lblSI10 and
    ''' txtSI10.
    ''' </summary>
    Private Sub subFAX番号(ByVal i As Integer)
        With lblSI10
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With txtSI10
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .MaxLength = 15
            .NnsMaxByte = 15
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "メールアドレス"

    ''' <summary>
    ''' The mail-address box allows up to 50 characters, and no IME mode is set for it.
    ''' </summary>
    Private Sub subメールアドレス(ByVal i As Integer)
        With lblSI11
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With txtSI11
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .MaxLength = 50
            .NnsMaxByte = 50
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "地区コード"

    ''' <summary>
    ''' The district code is limited to 2 characters, with no input mode or value range set here.
    ''' </summary>
    Private Sub sub地区コード(ByVal i As Integer)
        With lblSI12
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With txtSI12
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .MaxLength = 2
            .NnsMaxByte = 2
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "原価率"

    ''' <summary>
    ''' Unlike the flag fields, which use 整数入力, the cost rate is set to USE_NO with a decimal
    ''' maximum and format.
    ''' </summary>
    Private Sub sub原価率(ByVal i As Integer)
        ' The caption and box use the same placement as the other fields; only the input settings
        ' at the end of the box setup differ.
        With lblSI13
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With txtSI13
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.USE_NO
            .NnsMsg = "入力最大は 99.99　です。"
            ' MaxLength 5 matches the longest allowed value: 99.99 is five characters including
            ' the decimal point. NnsMsg states the same 99.99 ceiling that NnsMaxValue enforces.
            .MaxLength = 5
            .NnsMaxByte = 5
            .NnsMaxValue = 99.99D
            .NnsFormat = "#0.#0"
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "総額仕入先"

    ''' <summary>
    ''' Besides the caption, this field shows a second label, lbl2SI14, on the same row at column
    ''' mintPos3. No text is set on it here, so it keeps the text it already has.
    ''' </summary>
    Private Sub sub総額仕入先(ByVal i As Integer)
        With lblSI14
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With lbl2SI14
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos3
        End With

        With txtSI14
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            ' A one-character box; together with the integer mode set below, this makes the entry
            ' a single digit.
            .MaxLength = 1
            .NnsMaxByte = 1
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2

        ' The input mode and range are applied in a second block after the name arrays are filled.
        ' The range is 0 to 1 inclusive, and NnsMsg gives the same two values.
        With txtSI14
            .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数入力
            .NnsMaxValue = 1
            .NnsMinValue = 0
            .NnsMsg = "入力は 0, 1 です。"
        End With
    End Sub

#End Region

#Region "締日１"

    ''' <summary>
    ''' Shows lblSI15 and lbl2SI15 for the closing-day group. The routines for closing days 2 to 6
    ''' show no labels, so these are the only captions the group gets in this file.
    ''' </summary>
    Private Sub sub締日1(ByVal i As Integer)
        With lblSI15
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With lbl2SI15
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos3
        End With

        With txtSI15
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            ' The box is placed 6 units right of mintPos2; for example, mintPos2 = 120 gives Left
            ' = 126. All six closing-day routines apply this +6, and the other routines do not.
            .Left = mudt項目Data(i).mintPos2 + 6
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .MaxLength = 2
            .NnsMaxByte = 2
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "締日２"

    ''' <summary>
    ''' Sets up only txtSI16, with no label. Entry i's mstrName is still copied into gudtItmNM even
    ''' though nothing on screen displays it.
    ''' </summary>
    Private Sub sub締日2(ByVal i As Integer)

        With txtSI16
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2 + 6
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .MaxLength = 2
            .NnsMaxByte = 2
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "締日３"

    ''' <summary>
    ''' Same as sub締日2, applied to txtSI17: the +6 column offset, a 2-character limit, and no label.
    ''' </summary>
    Private Sub sub締日3(ByVal i As Integer)

        With txtSI17
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2 + 6
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .MaxLength = 2
            .NnsMaxByte = 2
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "締日４"

    ''' <summary>
    ''' Same as sub締日2, applied to txtSI18.
    ''' </summary>
    Private Sub sub締日4(ByVal i As Integer)

        With txtSI18
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2 + 6
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .MaxLength = 2
            .NnsMaxByte = 2
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "締日５"

    ''' <summary>
    ''' Same as sub締日2, applied to txtSI19.
    ''' </summary>
    Private Sub sub締日5(ByVal i As Integer)

        With txtSI19
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2 + 6
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .MaxLength = 2
            .NnsMaxByte = 2
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "締日６"

    ''' <summary>
    ''' Same as sub締日2, applied to txtSI20, the last box in the closing-day group.
    ''' </summary>
    Private Sub sub締日6(ByVal i As Integer)

        With txtSI20
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2 + 6
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .MaxLength = 2
            .NnsMaxByte = 2
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "支払サイト遅れ月"

    ''' <summary>
    ''' Lays out the delay-month field of the payment terms.
    ''' </summary>
    Private Sub sub支払サイト遅れ月(ByVal i As Integer)
        With lblSI21
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With txtSI21
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .MaxLength = 2
            .NnsMaxByte = 2
            ' Only the lower bound, -1, is set here. NnsMode and NnsMaxValue are not set, so they
            ' keep the control's existing values, and MaxLength 2 leaves room for "-1" or a
            ' two-digit number.
            .NnsMinValue = -1
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "支払サイト払い日"

    ''' <summary>
    ''' The payment-day box allows up to 2 characters, and no value range is set for it here.
    ''' </summary>
    Private Sub sub支払サイト払い日(ByVal i As Integer)
        With lblSI22
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With txtSI22
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .MaxLength = 2
            .NnsMaxByte = 2
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "消費税区分"

    ''' <summary>
    ''' Follows the same pattern as sub総額仕入先: a caption, a second label lbl2SI23 at mintPos3 with no
    ''' text set, and a one-character box.
    ''' </summary>
    Private Sub sub消費税区分(ByVal i As Integer)
        With lblSI23
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With lbl2SI23
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos3
        End With

        With txtSI23
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .MaxLength = 1
            .NnsMaxByte = 1
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2

        ' Integer input from 0 to 2 inclusive, applied after the name arrays are filled. With
        ' MaxLength 1, the allowed entries are the single digits 0, 1 and 2.
        With txtSI23
            .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数入力
            .NnsMaxValue = 2
            .NnsMinValue = 0
            .NnsMsg = "入力は 0, 1, 2 です。"
        End With
    End Sub

#End Region

#Region "消費税計算"

    ''' <summary>
    ''' Same structure and range as sub消費税区分, applied to lblSI24, lbl2SI24 and txtSI24.
    ''' </summary>
    Private Sub sub消費税計算(ByVal i As Integer)
        With lblSI24
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With lbl2SI24
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos3
        End With

        With txtSI24
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .MaxLength = 1
            .NnsMaxByte = 1
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2

        ' Same 0 to 2 integer range as the tax-category box, with the matching NnsMsg.
        With txtSI24
            .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数入力
            .NnsMaxValue = 2
            .NnsMinValue = 0
            .NnsMsg = "入力は 0, 1, 2 です。"
        End With
    End Sub

#End Region

#Region "振込先銀行"

    ''' <summary>
    ''' Sets up the bank-name box txtSI25 with no caption label. It allows 30 characters, the same
    ''' as the branch name, and uses Hiragana IME mode.
    ''' </summary>
    Private Sub sub振込先銀行(ByVal i As Integer)
        With txtSI25
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            ' The bank-name and branch-name boxes share the 30-character limit and Hiragana IME
            ' mode.
            .MaxLength = 30
            .NnsMaxByte = 30
            .ImeMode = Windows.Forms.ImeMode.Hiragana
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "振込先銀行コード"

    ''' <summary>
    ''' The bank code allows up to 5 characters, the same limit as the branch code.
    ''' </summary>
    Private Sub sub振込先銀行コード(ByVal i As Integer)
        With lblSI26
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With txtSI26
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .MaxLength = 5
            .NnsMaxByte = 5
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "振込先支店"

    ''' <summary>
    ''' Sets up the branch-name box txtSI27 with no caption label, using the same limits as the
    ''' bank-name box.
    ''' </summary>
    Private Sub sub振込先支店(ByVal i As Integer)
        With txtSI27
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .MaxLength = 30
            .NnsMaxByte = 30
            .ImeMode = Windows.Forms.ImeMode.Hiragana
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "振込先支店コード"

    ''' <summary>
    ''' The branch code allows up to 5 characters, with no input mode set here.
    ''' </summary>
    Private Sub sub振込先支店コード(ByVal i As Integer)
        With lblSI28
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With txtSI28
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .MaxLength = 5
            .NnsMaxByte = 5
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

#Region "口座区分"

    ''' <summary>
    ''' Places a caption, a second label lbl2SI29 at mintPos3, and a one-character box. Unlike the
    ''' other one-character flags, no integer mode or range is set on txtSI29 in this routine.
    ''' </summary>
    Private Sub sub口座区分(ByVal i As Integer)
        With lblSI29
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With lbl2SI29
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos3
        End With

        With txtSI29
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            .MaxLength = 1
            .NnsMaxByte = 1
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2

        ' Called last, after txtSI29 is visible and placed and entry i's names are stored, so
        ' Sub口座区分_Syori_Main runs against the fully set-up field.
        Call Sub口座区分_Syori_Main()

    End Sub

#End Region

#Region "口座番号"

    ''' <summary>
    ''' The account-number field.
    ''' </summary>
    Private Sub sub口座番号(ByVal i As Integer)
        With lblSI30
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            ' The caption sits 2 units lower than the box; for example, mintLine = 40 gives a
            ' label Top of 42 and a box Top of 40. This is the one routine in this file that
            ' offsets a caption row.
            .Top = mudt項目Data(i).mintLine + 2
            .Left = mudt項目Data(i).mintPos1
        End With

        With txtSI30
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = (mudt項目Data(i).mintTabStop <> 0)

            ' The account number allows up to 10 characters, with no input mode set, so it is
            ' taken as plain text.
            .MaxLength = 10
            .NnsMaxByte = 10
        End With
        'サーバ登録用ログラム項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName
        '出力用項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

#End Region

End Class
