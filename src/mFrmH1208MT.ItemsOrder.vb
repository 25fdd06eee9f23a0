' Lays out one block of optional input rows on the form: each routine takes an index into
' mudt項目Data, shows that row's caption label and text box, and positions them from the record's
' line and column values. Tab order, Tag and TabStop also come from the record, so the data
' decides navigation as well as placement. Each routine then sets its text box's length, IME and
' numeric-range settings and copies the record's name and second memo into gudtItmNM and
' mudtItemNM at the same index. The caller must pass an index valid in all three arrays.
Partial Public Class mFrmH1208MT
    Inherits System.Windows.Forms.Form

#Region "フォームサブルーチン・関数定義"
    ''' <summary>
    ''' Name row: the caption's Left comes from mintPos1 and the box's Left from mintPos2, while
    ''' both share the Top from mintLine, so a row is caption then box on one line. Here,
    ''' mudt項目Data(i) is only read.
    ''' </summary>
    Private Sub sub口座名義人氏名(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblSI31.Visible = True
            Me.lblSI31.Text = .mstrName
            Me.lblSI31.Top = .mintLine
            Me.lblSI31.Left = .mintPos1
            Me.txtSI31.Visible = True
            Me.txtSI31.Top = .mintLine
            Me.txtSI31.Left = .mintPos2
            Me.txtSI31.TabIndex = .mintIndex
            Me.txtSI31.Tag = .mintTag
            Me.txtSI31.TabStop = .mintTabStop
            ' Hiragana IME mode lets the user type the holder name in Japanese script; the row
            ' below uses half-width katakana for the reading instead.
            Me.txtSI31.ImeMode = ImeMode.Hiragana
            ' MaxLength and NnsMaxByte are set to the same number, 30, so the character limit and
            ' the control's own byte limit agree.
            Me.txtSI31.MaxLength = 30
            Me.txtSI31.NnsMaxByte = 30
            ' These two arrays are filled at the same index as the record, so later code can find
            ' a row's caption and memo text by the index used to build it.
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
        End With
    End Sub
    ''' <summary>
    ''' Kana row, written with two With blocks on the controls rather than one on the record, so
    ''' each value is read through mudt項目Data(i) explicitly; the effect is the same as the
    ''' record-based routines.
    ''' </summary>
    Private Sub sub口座名義人氏名ｶﾅ(ByVal i As Integer)
        With Me.lblSI32
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With Me.txtSI32
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            ' A 20-character limit, smaller than the 30 allowed for the name row above.
            .MaxLength = 20 'MOD 2017/04/26
            .NnsMaxByte = 20 'MOD 2017/04/26
            .ImeMode = ImeMode.KatakanaHalf
            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub
    ''' <summary>
    ''' Fee amount row: six characters with a thousands-grouping format, so a value such as 30000 is
    ''' shown as 30,000.
    ''' </summary>
    Private Sub sub手数料3万以上(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblSI33.Visible = True
            Me.lblSI33.Text = .mstrName
            Me.lblSI33.Top = .mintLine
            Me.lblSI33.Left = .mintPos1
            Me.txtSI33.Visible = True
            Me.txtSI33.Top = .mintLine
            Me.txtSI33.Left = .mintPos2
            Me.txtSI33.TabIndex = .mintIndex
            Me.txtSI33.Tag = .mintTag
            Me.txtSI33.TabStop = .mintTabStop
            ' Six characters allow values up to 999999 when typed without separators.
            Me.txtSI33.MaxLength = 6
            Me.txtSI33.NnsMaxByte = 6
            Me.txtSI33.NnsFormat = "#,##0"
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
        End With
    End Sub
    ''' <summary>
    ''' Same settings as the previous fee row, on its own label and box pair.
    ''' </summary>
    Private Sub sub手数料3万未満(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblSI34.Visible = True
            Me.lblSI34.Text = .mstrName
            Me.lblSI34.Top = .mintLine
            Me.lblSI34.Left = .mintPos1
            Me.txtSI34.Visible = True
            Me.txtSI34.Top = .mintLine
            Me.txtSI34.Left = .mintPos2
            Me.txtSI34.TabIndex = .mintIndex
            Me.txtSI34.Tag = .mintTag
            Me.txtSI34.TabStop = .mintTabStop
            Me.txtSI34.MaxLength = 6
            Me.txtSI34.NnsMaxByte = 6
            Me.txtSI34.NnsFormat = "#,##0"
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
        End With
    End Sub
    ''' <summary>
    ''' Code row with a second label placed at mintPos3, to the right of the box's mintPos2 position
    ''' when the record's columns increase. The second label's Text is not set here, so it keeps
    ''' whatever text it already has.
    ''' </summary>
    Private Sub sub発注区分(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblSI35.Visible = True
            Me.lblSI35.Text = .mstrName
            Me.lblSI35.Top = .mintLine
            Me.lblSI35.Left = .mintPos1

            'add 2014/04/14
            Me.lbl2SI35.Visible = True
            Me.lbl2SI35.Top = .mintLine
            Me.lbl2SI35.Left = .mintPos3
            'add
            Me.txtSI35.Visible = True
            Me.txtSI35.Top = .mintLine
            Me.txtSI35.Left = .mintPos2
            Me.txtSI35.TabIndex = .mintIndex
            Me.txtSI35.Tag = .mintTag
            Me.txtSI35.TabStop = .mintTabStop
            ' One character is enough because the allowed range below is 0 to 1.
            Me.txtSI35.MaxLength = 1
            Me.txtSI35.NnsMaxByte = 1

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            ' Inside this nested With, leading dots refer to txtSI35, not to the record. The
            ' record context comes back after End With.
            With txtSI35
                ' Between mode with min 0 and max 1 restricts the single digit; the message text
                ' lists exactly those values.
                .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.UseBetWeen
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With
    End Sub
    ''' <summary>
    ''' Same layout as the row above, but the range runs 0 through 9, so any single digit fits the
    ''' one-character limit.
    ''' </summary>
    Private Sub sub発注方法(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblSI36.Visible = True
            Me.lblSI36.Text = .mstrName
            Me.lblSI36.Top = .mintLine
            Me.lblSI36.Left = .mintPos1

            'add 2014/04/14
            Me.lbl2SI36.Visible = True
            Me.lbl2SI36.Top = .mintLine
            Me.lbl2SI36.Left = .mintPos3
            'add

            Me.txtSI36.Visible = True
            Me.txtSI36.Top = .mintLine
            Me.txtSI36.Left = .mintPos2
            Me.txtSI36.TabIndex = .mintIndex
            Me.txtSI36.Tag = .mintTag
            Me.txtSI36.TabStop = .mintTabStop
            Me.txtSI36.MaxLength = 1
            Me.txtSI36.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With txtSI36
                .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.UseBetWeen
                ' The upper bound of 9 matches the one-character MaxLength; a larger bound could
                ' not be reached.
                .NnsMaxValue = 9
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1, 2, 3, 4, 5, 6, 7, 8, 9 です。"
            End With

        End With
    End Sub
    ''' <summary>
    ''' Amount row with the same six-character, thousands-grouped settings as the fee rows.
    ''' </summary>
    Private Sub subＥＯＳ基本料(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblSI37.Visible = True
            Me.lblSI37.Text = .mstrName
            Me.lblSI37.Top = .mintLine
            Me.lblSI37.Left = .mintPos1
            Me.txtSI37.Visible = True
            Me.txtSI37.Top = .mintLine
            Me.txtSI37.Left = .mintPos2
            Me.txtSI37.TabIndex = .mintIndex
            Me.txtSI37.Tag = .mintTag
            Me.txtSI37.TabStop = .mintTabStop
            Me.txtSI37.MaxLength = 6
            Me.txtSI37.NnsMaxByte = 6
            Me.txtSI37.NnsFormat = "#,##0"
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
        End With
    End Sub
    ''' <summary>
    ''' Decimal row. Seven characters fit the largest allowed value, 9999.99: four digits, a point
    ''' and two decimals.
    ''' </summary>
    Private Sub subＥＯＳ行処理料(ByVal i As Integer)
        With Me.lblSI38
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With Me.txtSI38
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            .MaxLength = 7
            .NnsMaxByte = 7
            ' The D suffix makes the bound a Decimal literal, so 9999.99 is stored exactly.
            .NnsMaxValue = 9999.99D
            ' Unlike the 0/1 rows, NnsMode is set from the literal 0 instead of the named USE_MODE
            ' member.
            .NnsMode = 0
            ' With this format, a value such as 1234.5 shows as 1,234.50, since the last decimal
            ' place is a required 0 slot.
            .NnsFormat = "#,##0.#0"
            .NnsMsg = "入力最大は 9999.99　です。"
            .NnsMinValue = 0

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub
    ''' <summary>
    ''' Two-character row with no range or format set, so only the length limits apply.
    ''' </summary>
    Private Sub sub発注明細書(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblSI39.Visible = True
            Me.lblSI39.Text = .mstrName
            Me.lblSI39.Top = .mintLine
            Me.lblSI39.Left = .mintPos1
            Me.txtSI39.Visible = True
            Me.txtSI39.Top = .mintLine
            Me.txtSI39.Left = .mintPos2
            Me.txtSI39.TabIndex = .mintIndex
            Me.txtSI39.Tag = .mintTag
            Me.txtSI39.TabStop = .mintTabStop
            Me.txtSI39.MaxLength = 2
            Me.txtSI39.NnsMaxByte = 2
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
        End With
    End Sub
    ''' <summary>
    ''' Another 0/1 code row with a mintPos3 label, built the same way as the other one-digit rows.
    ''' </summary>
    Private Sub sub和暦区分(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblSI40.Visible = True
            Me.lblSI40.Text = .mstrName
            Me.lblSI40.Top = .mintLine
            Me.lblSI40.Left = .mintPos1

            'add 2014/04/14
            Me.lbl2SI40.Visible = True
            Me.lbl2SI40.Top = .mintLine
            Me.lbl2SI40.Left = .mintPos3
            'add

            Me.txtSI40.Visible = True
            Me.txtSI40.Top = .mintLine
            Me.txtSI40.Left = .mintPos2
            Me.txtSI40.TabIndex = .mintIndex
            Me.txtSI40.Tag = .mintTag
            Me.txtSI40.TabStop = .mintTabStop
            Me.txtSI40.MaxLength = 1
            Me.txtSI40.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With txtSI40
                .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.UseBetWeen
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With
    End Sub
    ''' <summary>
    ''' Same 0/1 layout again, on the SI41 controls.
    ''' </summary>
    Private Sub sub自動発注(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblSI41.Visible = True
            Me.lblSI41.Text = .mstrName
            Me.lblSI41.Top = .mintLine
            Me.lblSI41.Left = .mintPos1
            'add 2014/04/14
            Me.lbl2SI41.Visible = True
            Me.lbl2SI41.Top = .mintLine
            Me.lbl2SI41.Left = .mintPos3
            'add
            Me.txtSI41.Visible = True
            Me.txtSI41.Top = .mintLine
            Me.txtSI41.Left = .mintPos2
            Me.txtSI41.TabIndex = .mintIndex
            Me.txtSI41.Tag = .mintTag
            Me.txtSI41.TabStop = .mintTabStop
            Me.txtSI41.MaxLength = 1
            Me.txtSI41.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With txtSI41
                .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.UseBetWeen
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With
    End Sub
    ''' <summary>
    ''' First of seven day slots for one cycle: it alone also shows the row caption and a row label
    ''' below the box. With mintLine 100, lblSｻｲｸﾙ goes to Top 122 and lblT1 to Top 78, both at the
    ''' box's column.
    ''' </summary>
    Private Sub sub発注サイクル1(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblSI42.Visible = True
            Me.lblSI42.Text = .mstrName
            Me.lblSI42.Top = .mintLine
            Me.lblSI42.Left = .mintPos1
            Me.txtSI42.Visible = True
            Me.txtSI42.Top = .mintLine
            Me.txtSI42.Left = .mintPos2
            Me.txtSI42.TabIndex = .mintIndex
            Me.txtSI42.Tag = .mintTag
            Me.txtSI42.TabStop = .mintTabStop
            Me.txtSI42.MaxLength = 1
            Me.txtSI42.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            ' The +22 offset puts this label under the box row; the -22 below puts lblT1 above it.
            ' Both assume a row height of about 22.
            Me.lblSｻｲｸﾙ.Visible = True
            Me.lblSｻｲｸﾙ.Left = .mintPos2
            Me.lblSｻｲｸﾙ.Top = .mintLine + 22
            Me.lblT1.Visible = True
            Me.lblT1.Left = .mintPos2
            Me.lblT1.Top = .mintLine - 22

            ' Each slot accepts only 0 or 1, a per-slot on/off flag.
            With txtSI42
                .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.UseBetWeen
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With
    End Sub
    ''' <summary>
    ''' Slots 2 to 7 show no caption of their own; each places its own header label (lblT2 to lblT7)
    ''' 22 above its box. Their mintPos2 values must therefore differ, or the boxes and headers
    ''' overlap.
    ''' </summary>
    Private Sub sub発注サイクル2(ByVal i As Integer)

        With mudt項目Data(i)
            Me.txtSI43.Visible = True
            Me.txtSI43.Top = .mintLine
            Me.txtSI43.Left = .mintPos2
            Me.txtSI43.TabIndex = .mintIndex
            Me.txtSI43.Tag = .mintTag
            Me.txtSI43.TabStop = .mintTabStop
            Me.txtSI43.MaxLength = 1
            Me.txtSI43.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            ' With mintLine 100, lblT2 lands at Top 78, level with lblT1 if both records share a
            ' line.
            Me.lblT2.Visible = True
            Me.lblT2.Left = .mintPos2
            Me.lblT2.Top = .mintLine - 22
            With txtSI43
                .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.UseBetWeen
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With
    End Sub
    ''' <summary>
    ''' Third slot; same pattern as slot 2 with txtSI44 and lblT3.
    ''' </summary>
    Private Sub sub発注サイクル3(ByVal i As Integer)
        With mudt項目Data(i)
            Me.txtSI44.Visible = True
            Me.txtSI44.Top = .mintLine
            Me.txtSI44.Left = .mintPos2
            Me.txtSI44.TabIndex = .mintIndex
            Me.txtSI44.Tag = .mintTag
            Me.txtSI44.TabStop = .mintTabStop
            Me.txtSI44.MaxLength = 1
            Me.txtSI44.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            Me.lblT3.Visible = True
            Me.lblT3.Left = .mintPos2
            Me.lblT3.Top = .mintLine - 22

            With txtSI44
                .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.UseBetWeen
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With
    End Sub
    ''' <summary>
    ''' Fourth slot, txtSI45 with header lblT4.
    ''' </summary>
    Private Sub sub発注サイクル4(ByVal i As Integer)
        With mudt項目Data(i)
            Me.txtSI45.Visible = True
            Me.txtSI45.Top = .mintLine
            Me.txtSI45.Left = .mintPos2
            Me.txtSI45.TabIndex = .mintIndex
            Me.txtSI45.Tag = .mintTag
            Me.txtSI45.TabStop = .mintTabStop
            Me.txtSI45.MaxLength = 1
            Me.txtSI45.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            Me.lblT4.Visible = True
            Me.lblT4.Left = .mintPos2
            Me.lblT4.Top = .mintLine - 22

            With txtSI45
                .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.UseBetWeen
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With
    End Sub
    ''' <summary>
    ''' Fifth slot, txtSI46 with header lblT5.
    ''' </summary>
    Private Sub sub発注サイクル5(ByVal i As Integer)
        With mudt項目Data(i)
            Me.txtSI46.Visible = True
            Me.txtSI46.Top = .mintLine
            Me.txtSI46.Left = .mintPos2
            Me.txtSI46.TabIndex = .mintIndex
            Me.txtSI46.Tag = .mintTag
            Me.txtSI46.TabStop = .mintTabStop
            Me.txtSI46.MaxLength = 1
            Me.txtSI46.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            Me.lblT5.Visible = True
            Me.lblT5.Left = .mintPos2
            Me.lblT5.Top = .mintLine - 22

            With txtSI46
                .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.UseBetWeen
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With
    End Sub
    ''' <summary>
    ''' Sixth slot. Here the header label is placed after the range settings, but the order has no
    ''' effect because each assignment is independent.
    ''' </summary>
    Private Sub sub発注サイクル6(ByVal i As Integer)
        With mudt項目Data(i)
            Me.txtSI47.Visible = True
            Me.txtSI47.Top = .mintLine
            Me.txtSI47.Left = .mintPos2
            Me.txtSI47.TabIndex = .mintIndex
            Me.txtSI47.Tag = .mintTag
            Me.txtSI47.TabStop = .mintTabStop
            Me.txtSI47.MaxLength = 1
            Me.txtSI47.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            With txtSI47
                .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.UseBetWeen
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With

            Me.lblT6.Visible = True
            Me.lblT6.Left = .mintPos2
            Me.lblT6.Top = .mintLine - 22
        End With
    End Sub
    ''' <summary>
    ''' Seventh and last order-cycle slot, txtSI48 with header lblT7.
    ''' </summary>
    Private Sub sub発注サイクル7(ByVal i As Integer)
        With mudt項目Data(i)
            Me.txtSI48.Visible = True
            Me.txtSI48.Top = .mintLine
            Me.txtSI48.Left = .mintPos2
            Me.txtSI48.TabIndex = .mintIndex
            Me.txtSI48.Tag = .mintTag
            Me.txtSI48.TabStop = .mintTabStop
            Me.txtSI48.MaxLength = 1
            Me.txtSI48.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            With txtSI48
                .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.UseBetWeen
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With
            Me.lblT7.Visible = True
            Me.lblT7.Left = .mintPos2
            Me.lblT7.Top = .mintLine - 22

        End With

    End Sub
    ''' <summary>
    ''' First delivery-cycle slot: shows the caption and a row label 22 below the box, as the first
    ''' order-cycle slot does. No lblT header is shown for this group, so the day headers placed by
    ''' the order-cycle rows are the only ones on the form.
    ''' </summary>
    Private Sub sub納品サイクル1(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblSI49.Visible = True
            Me.lblSI49.Text = .mstrName
            Me.lblSI49.Top = .mintLine
            Me.lblSI49.Left = .mintPos1
            Me.txtSI49.Visible = True
            Me.txtSI49.Top = .mintLine
            Me.txtSI49.Left = .mintPos2
            Me.txtSI49.TabIndex = .mintIndex
            Me.txtSI49.Tag = .mintTag
            Me.txtSI49.TabStop = .mintTabStop
            Me.txtSI49.MaxLength = 1
            Me.txtSI49.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            ' With mintLine 200, this label sits at Top 222, under txtSI49 at the same column.
            Me.lblＮｻｲｸﾙ.Visible = True
            Me.lblＮｻｲｸﾙ.Left = .mintPos2
            Me.lblＮｻｲｸﾙ.Top = .mintLine + 22


            With txtSI49
                .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.UseBetWeen
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With
    End Sub
    ''' <summary>
    ''' Delivery slots 2 to 4 set only the box, with no caption or header, so their meaning on
    ''' screen rests on the first slot's labels and on position.
    ''' </summary>
    Private Sub sub納品サイクル2(ByVal i As Integer)
        With mudt項目Data(i)
            Me.txtSI50.Visible = True
            Me.txtSI50.Top = .mintLine
            Me.txtSI50.Left = .mintPos2
            Me.txtSI50.TabIndex = .mintIndex
            Me.txtSI50.Tag = .mintTag
            Me.txtSI50.TabStop = .mintTabStop
            Me.txtSI50.MaxLength = 1
            Me.txtSI50.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            With txtSI50
                .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.UseBetWeen
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With
    End Sub
    ''' <summary>
    ''' Third delivery slot, txtSI51, same 0/1 limits.
    ''' </summary>
    Private Sub sub納品サイクル3(ByVal i As Integer)
        With mudt項目Data(i)
            Me.txtSI51.Visible = True
            Me.txtSI51.Top = .mintLine
            Me.txtSI51.Left = .mintPos2
            Me.txtSI51.TabIndex = .mintIndex
            Me.txtSI51.Tag = .mintTag
            Me.txtSI51.TabStop = .mintTabStop
            Me.txtSI51.MaxLength = 1
            Me.txtSI51.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            With txtSI51
                .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.UseBetWeen
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With
        End With
    End Sub
    ''' <summary>
    ''' Fourth delivery slot, txtSI52. As with every routine here, it writes gudtItmNM and
    ''' mudtItemNM at index i, so a duplicate index would overwrite another row's entries.
    ''' </summary>
    Private Sub sub納品サイクル4(ByVal i As Integer)
        With mudt項目Data(i)
            Me.txtSI52.Visible = True
            Me.txtSI52.Top = .mintLine
            Me.txtSI52.Left = .mintPos2
            Me.txtSI52.TabIndex = .mintIndex
            Me.txtSI52.Tag = .mintTag
            Me.txtSI52.TabStop = .mintTabStop
            Me.txtSI52.MaxLength = 1
            Me.txtSI52.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            With txtSI52
                .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.UseBetWeen
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With
        End With
    End Sub
#End Region
End Class
