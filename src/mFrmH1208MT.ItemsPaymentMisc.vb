' Lays out and configures one group of input items on the form, one routine per item, each taking
' an index into mudt項目Data. Each routine copies that entry's row position (mintLine), column
' positions (mintPos1 for the caption label, mintPos2 for the text box, mintPos3 for a second
' label), tab index, tag and tab stop onto its controls. It then sets the length limits and the
' NNS input rules (mode, bounds, allowed characters, message), and records the entry's name and
' mstrMemo2 in gudtItmNM and mudtItemNM at the same index. For the account type,
' Sub口座区分_Syori_Main calls Sub口座区分_Get to load gdtbKKUBN. From that table it builds the legend
' shown in lbl2SI29 and the characters accepted by txtSI29.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports NnsTextBox.NnsTextBox

Partial Public Class mFrmH1208MT
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the text box txtSI53 is placed here; no caption label is set by this routine, so the
    ''' row shows just the input at mintPos2.
    ''' </summary>
    Private Sub sub納品サイクル5(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI53.Visible = True
            txtSI53.Top = .mintLine
            txtSI53.Left = .mintPos2
            txtSI53.TabIndex = .mintIndex
            txtSI53.Tag = .mintTag
            txtSI53.TabStop = .mintTabStop
            ' MaxLength and NnsMaxByte are both 1, so a single character is accepted, and the
            ' numeric bounds below narrow it to 0 or 1 to match the message.
            txtSI53.MaxLength = 1
            txtSI53.NnsMaxByte = 1
            'デバッグ用
            gudtItmNM(i) = .mstrName
            ' The two arrays get different fields: gudtItmNM the display name, mudtItemNM the
            ' mstrMemo2 text, both at the caller's index, which must exist in both arrays.
            mudtItemNM(i) = .mstrMemo2
            With txtSI53
                .NnsMode = USE_MODE.数値
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"

            End With
        End With
    End Sub
    ''' <summary>
    ''' Same layout and 0 to 1 rule as sub納品サイクル5, applied to txtSI54.
    ''' </summary>
    Private Sub sub納品サイクル6(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI54.Visible = True
            txtSI54.Top = .mintLine
            txtSI54.Left = .mintPos2
            txtSI54.TabIndex = .mintIndex
            txtSI54.Tag = .mintTag
            txtSI54.TabStop = .mintTabStop
            txtSI54.MaxLength = 1
            txtSI54.NnsMaxByte = 1
            'デバッグ用
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With txtSI54
                .NnsMode = USE_MODE.数値
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"

            End With
        End With
    End Sub
    ''' <summary>
    ''' Same layout and 0 to 1 rule as sub納品サイクル5, applied to txtSI55.
    ''' </summary>
    Private Sub sub納品サイクル7(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI55.Visible = True
            txtSI55.Top = .mintLine
            txtSI55.Left = .mintPos2
            txtSI55.TabIndex = .mintIndex
            txtSI55.Tag = .mintTag
            txtSI55.TabStop = .mintTabStop
            txtSI55.MaxLength = 1
            txtSI55.NnsMaxByte = 1
            'デバッグ用
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With txtSI55
                .NnsMode = USE_MODE.数値
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"

            End With
        End With
    End Sub
    Private Sub sub発注伝票行数(ByVal i As Integer)
        ' The passed index is overwritten, so this routine reads entry 56 of mudt項目Data and writes
        ' slot 56 of both name arrays whatever the caller passes.
        i = 56
        With Me.lblSI56
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With Me.txtSI56
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            ' Three characters allow values up to 999; no NnsMode, bounds or message are assigned
            ' to txtSI56 here.
            .MaxLength = 3
            .NnsMaxByte = 3
        End With

        gudtItmNM(i) = mudt項目Data(i).mstrName
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub
    ''' <summary>
    ''' Lays out three controls on one row: the caption at mintPos1, the code box at mintPos2 and
    ''' lblCYOUAINM at mintPos3. Only the caption's text is set here; lblCYOUAINM is positioned but
    ''' its text is left as it is.
    ''' </summary>
    Private Sub sub帳合先(ByVal i As Integer)
        With Me.lblCYOUAI
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With Me.txtCYOUAICD
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            ' The code box accepts up to 6 characters, counted both as characters and as bytes.
            .MaxLength = 6
            .NnsMaxByte = 6
        End With
        With Me.lblCYOUAINM
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos3
        End With

        gudtItmNM(i) = mudt項目Data(i).mstrName
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub
    ''' <summary>
    ''' Places the caption, the second label lbl2SI58 and txtSI58 on one row; sub支払予定2 to 6 place
    ''' only their text boxes, each on the row given by its own entry.
    ''' </summary>
    Private Sub sub支払予定1(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblSI58.Visible = True
            Me.lblSI58.Text = .mstrName
            Me.lblSI58.Top = .mintLine
            Me.lblSI58.Left = .mintPos1

            Me.lbl2SI58.Visible = True
            Me.lbl2SI58.Top = .mintLine
            Me.lbl2SI58.Left = .mintPos3

            Me.txtSI58.Visible = True
            Me.txtSI58.Top = .mintLine
            Me.txtSI58.Left = .mintPos2
            Me.txtSI58.TabIndex = .mintIndex
            Me.txtSI58.Tag = .mintTag
            Me.txtSI58.TabStop = .mintTabStop
            Me.txtSI58.MaxLength = 3
            Me.txtSI58.NnsMaxByte = 3
            ' Only the length limit and the message are set; this routine assigns no NnsMode or
            ' numeric bounds, so the 0-999 range in the message is bounded here only by the
            ' three-character length.
            Me.txtSI58.NnsMsg = "入力は 0-999 です。"

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

        End With
    End Sub
    ''' <summary>
    ''' Same text-box-only layout as the other payment items, with no caption label; the index
    ''' decides row, tab order and tag.
    ''' </summary>
    Private Sub sub支払予定2(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI59.Visible = True
            txtSI59.Top = .mintLine
            txtSI59.Left = .mintPos2
            txtSI59.TabIndex = .mintIndex
            txtSI59.Tag = .mintTag
            txtSI59.TabStop = .mintTabStop
            txtSI59.MaxLength = 3
            txtSI59.NnsMaxByte = 3
            txtSI59.NnsMsg = "入力は 0-999 です。"
            'デバッグ用
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
        End With
    End Sub
    Private Sub sub支払予定3(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI60.Visible = True
            txtSI60.Top = .mintLine
            txtSI60.Left = .mintPos2
            txtSI60.TabIndex = .mintIndex
            txtSI60.Tag = .mintTag
            txtSI60.TabStop = .mintTabStop
            txtSI60.MaxLength = 3
            txtSI60.NnsMaxByte = 3
            txtSI60.NnsMsg = "入力は 0-999 です。"
            'デバッグ用
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
        End With
    End Sub
    Private Sub sub支払予定4(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI61.Visible = True
            txtSI61.Top = .mintLine
            txtSI61.Left = .mintPos2
            txtSI61.TabIndex = .mintIndex
            txtSI61.Tag = .mintTag
            txtSI61.TabStop = .mintTabStop
            txtSI61.MaxLength = 3
            txtSI61.NnsMaxByte = 3
            txtSI61.NnsMsg = "入力は 0-999 です。"
            'デバッグ用
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
        End With
    End Sub
    Private Sub sub支払予定5(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI62.Visible = True
            txtSI62.Top = .mintLine
            txtSI62.Left = .mintPos2
            txtSI62.TabIndex = .mintIndex
            txtSI62.Tag = .mintTag
            txtSI62.TabStop = .mintTabStop
            txtSI62.MaxLength = 3
            txtSI62.NnsMaxByte = 3
            txtSI62.NnsMsg = "入力は 0-999 です。"
            'デバッグ用
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
        End With
    End Sub
    Private Sub sub支払予定6(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI63.Visible = True
            txtSI63.Top = .mintLine
            txtSI63.Left = .mintPos2
            txtSI63.TabIndex = .mintIndex
            txtSI63.Tag = .mintTag
            txtSI63.TabStop = .mintTabStop
            txtSI63.MaxLength = 3
            txtSI63.NnsMaxByte = 3
            txtSI63.NnsMsg = "入力は 0-999 です。"
            'デバッグ用
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
        End With
    End Sub
    ''' <summary>
    ''' Start of the discount period: caption at mintPos1 and a date-mode text box at mintPos2;
    ''' sub値引期間_E sets up txtSI65 the same way.
    ''' </summary>
    Private Sub sub値引期間_S(ByVal i As Integer)
        With Me.lblSI64
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With Me.txtSI64
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            ' Ten characters are allowed in date mode, and the value bounds 0 and 99999999 are set
            ' alongside the mode.
            .MaxLength = 10
            .NnsMaxByte = 10
            .NnsMaxValue = 99999999
            .NnsMode = USE_MODE.日付
            .NnsMsg = "入力は 日付 です。"
            .NnsMinValue = 0
        End With
        gudtItmNM(i) = mudt項目Data(i).mstrName
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub
    ''' <summary>
    ''' End of the discount period, configured identically to the start item so both dates take the
    ''' same input rules.
    ''' </summary>
    Private Sub sub値引期間_E(ByVal i As Integer)
        With Me.lblSI65
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With Me.txtSI65
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            .MaxLength = 10
            .NnsMaxByte = 10
            .NnsMaxValue = 99999999
            .NnsMode = USE_MODE.日付
            .NnsMsg = "入力は 日付 です。"
            .NnsMinValue = 0
        End With
        'デバッグ用
        gudtItmNM(i) = mudt項目Data(i).mstrName
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub
    ''' <summary>
    ''' Caption at mintPos1, input at mintPos2 and the second label lbl2SI66 at mintPos3; the single
    ''' numeric character is bounded 0 to 2.
    ''' </summary>
    Private Sub sub為替端数66(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblSI66.Visible = True
            Me.lblSI66.Text = .mstrName
            Me.lblSI66.Top = .mintLine
            Me.lblSI66.Left = .mintPos1

            Me.lbl2SI66.Visible = True
            Me.lbl2SI66.Top = .mintLine
            Me.lbl2SI66.Left = .mintPos3

            Me.txtSI66.Visible = True
            Me.txtSI66.Top = .mintLine
            Me.txtSI66.Left = .mintPos2
            Me.txtSI66.TabIndex = .mintIndex
            Me.txtSI66.Tag = .mintTag
            Me.txtSI66.TabStop = .mintTabStop
            Me.txtSI66.MaxLength = 1
            Me.txtSI66.NnsMaxByte = 1
            'デバッグ用
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With Me.txtSI66
                .NnsMode = USE_MODE.数値
                .NnsMaxValue = 2
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1, 2 です。"
            End With
        End With
    End Sub
    ''' <summary>
    ''' No second label here; one numeric character bounded 0 to 4, so for example 5 falls outside
    ''' NnsMaxValue.
    ''' </summary>
    Private Sub sub為替少数67(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblSI67.Visible = True
            Me.lblSI67.Text = .mstrName
            Me.lblSI67.Top = .mintLine
            Me.lblSI67.Left = .mintPos1

            Me.txtSI67.Visible = True
            Me.txtSI67.Top = .mintLine
            Me.txtSI67.Left = .mintPos2
            Me.txtSI67.TabIndex = .mintIndex
            Me.txtSI67.Tag = .mintTag
            Me.txtSI67.TabStop = .mintTabStop
            Me.txtSI67.MaxLength = 1
            Me.txtSI67.NnsMaxByte = 1
            'デバッグ用
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With Me.txtSI67
                .NnsMode = USE_MODE.数値
                .NnsMaxValue = 4
                .NnsMinValue = 0
                .NnsMsg = "入力は 0,1,2,3,4 です。"

            End With
        End With
    End Sub
    ''' <summary>
    ''' Three characters with numeric bounds 0 and 999, so the widest accepted value, 999, exactly
    ''' fills MaxLength.
    ''' </summary>
    Private Sub sub印字順83(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblSI83.Visible = True
            Me.lblSI83.Text = .mstrName
            Me.lblSI83.Top = .mintLine
            Me.lblSI83.Left = .mintPos1

            Me.txtSI83.Visible = True
            Me.txtSI83.Top = .mintLine
            Me.txtSI83.Left = .mintPos2
            Me.txtSI83.TabIndex = .mintIndex
            Me.txtSI83.Tag = .mintTag
            Me.txtSI83.TabStop = .mintTabStop
            Me.txtSI83.MaxLength = 3
            Me.txtSI83.NnsMaxByte = 3
            'デバッグ用
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With Me.txtSI83
                .NnsMode = USE_MODE.数値
                .NnsMaxValue = 999
                .NnsMinValue = 0
                .NnsMsg = "入力は 0-999 です。"

            End With
        End With
    End Sub
    ''' <summary>
    ''' Unlike the numeric items, this one uses 共通 mode with NnsOnlyChar "012", so the single
    ''' character is limited to a set of digits rather than a value range; no message is assigned.
    ''' </summary>
    Private Sub sub原価端数処理84(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lbl2SI84.Visible = True
            Me.lbl2SI84.Top = .mintLine
            Me.lbl2SI84.Left = .mintPos3

            Me.lblSI84.Visible = True
            Me.lblSI84.Text = .mstrName
            Me.lblSI84.Top = .mintLine
            Me.lblSI84.Left = .mintPos1

            Me.txtSI84.Visible = True
            Me.txtSI84.Top = .mintLine
            Me.txtSI84.Left = .mintPos2
            Me.txtSI84.TabIndex = .mintIndex
            Me.txtSI84.Tag = .mintTag
            Me.txtSI84.TabStop = .mintTabStop
            Me.txtSI84.MaxLength = 1
            Me.txtSI84.NnsMaxByte = 1
            'デバッグ用
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With Me.txtSI84
                .NnsMode = USE_MODE.共通
                .NnsOnlyChar = "012"

            End With
        End With
    End Sub
    ''' <summary>
    ''' Same 共通 mode with NnsOnlyChar "012" as the cost item, but without a second label at
    ''' mintPos3.
    ''' </summary>
    Private Sub sub売価端数処理85(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblSI85.Visible = True
            Me.lblSI85.Text = .mstrName
            Me.lblSI85.Top = .mintLine
            Me.lblSI85.Left = .mintPos1

            Me.txtSI85.Visible = True
            Me.txtSI85.Top = .mintLine
            Me.txtSI85.Left = .mintPos2
            Me.txtSI85.TabIndex = .mintIndex
            Me.txtSI85.Tag = .mintTag
            Me.txtSI85.TabStop = .mintTabStop
            Me.txtSI85.MaxLength = 1
            Me.txtSI85.NnsMaxByte = 1
            'デバッグ用
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With Me.txtSI85
                .NnsMode = USE_MODE.共通
                .NnsOnlyChar = "012"

            End With
        End With
    End Sub
    ''' <summary>
    ''' Free-text memo: 共通 mode with no allowed-character list, capped at 100 for both MaxLength and
    ''' NnsMaxByte.
    ''' </summary>
    Private Sub subメモ1(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblMemo1.Visible = True
            Me.lblMemo1.Text = .mstrName
            Me.lblMemo1.Top = .mintLine
            Me.lblMemo1.Left = .mintPos1

            Me.txtMemo1.Visible = True
            Me.txtMemo1.Top = .mintLine
            Me.txtMemo1.Left = .mintPos2
            Me.txtMemo1.TabIndex = .mintIndex
            Me.txtMemo1.Tag = .mintTag
            Me.txtMemo1.TabStop = .mintTabStop
            Me.txtMemo1.MaxLength = 100
            Me.txtMemo1.NnsMaxByte = 100
            'デバッグ用
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With Me.txtMemo1
                .NnsMode = USE_MODE.共通

            End With
        End With
    End Sub
    ''' <summary>
    ''' Second memo, configured the same way as subメモ1 with the same 100 limits.
    ''' </summary>
    Private Sub subメモ2(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblMemo2.Visible = True
            Me.lblMemo2.Text = .mstrName
            Me.lblMemo2.Top = .mintLine
            Me.lblMemo2.Left = .mintPos1

            Me.txtMemo2.Visible = True
            Me.txtMemo2.Top = .mintLine
            Me.txtMemo2.Left = .mintPos2
            Me.txtMemo2.TabIndex = .mintIndex
            Me.txtMemo2.Tag = .mintTag
            Me.txtMemo2.TabStop = .mintTabStop
            Me.txtMemo2.MaxLength = 100
            Me.txtMemo2.NnsMaxByte = 100

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With Me.txtMemo2
                .NnsMode = USE_MODE.共通

            End With
        End With
    End Sub
    ''' <summary>
    ''' Numeric item bounded 0 to 999, with three characters to hold the largest value.
    ''' </summary>
    Private Sub sub掛率89(ByVal i As Integer)
        With mudt項目Data(i)
            Me.lblSI89.Visible = True
            Me.lblSI89.Text = .mstrName
            Me.lblSI89.Top = .mintLine
            Me.lblSI89.Left = .mintPos1

            Me.txtSI89.Visible = True
            Me.txtSI89.Top = .mintLine
            Me.txtSI89.Left = .mintPos2
            Me.txtSI89.TabIndex = .mintIndex
            Me.txtSI89.Tag = .mintTag
            Me.txtSI89.TabStop = .mintTabStop
            Me.txtSI89.MaxLength = 3
            Me.txtSI89.NnsMaxByte = 3
            'デバッグ用
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With Me.txtSI89
                .NnsMode = USE_MODE.数値
                .NnsMaxValue = 999
                .NnsMinValue = 0
                .NnsMsg = "入力は 0-999 です。"

            End With
        End With
    End Sub
    ''' <summary>
    ''' Builds two strings from gdtbKKUBN in row order: a legend of "code=name " pairs for lbl2SI29
    ''' and a string of code digits that becomes txtSI29's NnsOnlyChar.
    ''' </summary>
    Private Sub Sub口座区分_Syori_Main()
        Dim wcount As Integer
        Dim wdr As DataRow
        Dim wstrModePass As String
        Dim write_modeMsg As String

        ' The allowed set starts with "0", so in the non-empty branch code 0 is accepted even if
        ' the table has no row with code 0.
        wstrModePass = "0"
        write_modeMsg = ""

        ' Loads the table only on the first call; later calls reuse what is already in gdtbKKUBN.
        Call Sub口座区分_Get()
        ' With no rows, a fixed legend is used and the allowed set is replaced by "01".
        If gdtbKKUBN.Rows.Count = 0 Then
            write_modeMsg = "0=普通 1=当座"
            wstrModePass = "01"
        Else

            '値がある場合
            For wcount = 0 To gdtbKKUBN.Rows.Count - 1

                wdr = gdtbKKUBN.Rows(wcount)

                ' Each code is formatted without padding and each name has its half-width spaces
                ' removed. Rows (0,"普 通") and (1,"当座") give "0=普通 1=当座 " with a trailing space,
                ' while the allowed set becomes "001". CInt on a DBNull CD would throw.
                write_modeMsg = write_modeMsg & Format(CInt(wdr.Item("CD")), "0") & "=" & Replace(CStr(wdr.Item("NM")), " ", "") & " "

                wstrModePass = wstrModePass & Format(CInt(wdr.Item("CD")), "0")
            Next
        End If
        '区分の内容を表示
        lbl2SI29.Text = write_modeMsg
        ' This assignment overwrites any allowed-character list txtSI29 already had, so it must
        ' run after any routine that configures txtSI29.
        txtSI29.NnsOnlyChar = wstrModePass
    End Sub
    Private Sub Sub口座区分_Get()
        Dim aryKey(0) As DataColumn

        ' A table with no columns is treated as not yet loaded. Once the columns exist, the fetch
        ' is skipped even if it returned no rows, so an empty result is not retried.
        If gdtbKKUBN.Columns.Count = 0 Then

            ' CD is the primary key, so two rows with the same code cannot both be held in the
            ' table.
            aryKey(0) = gdtbKKUBN.Columns.Add("CD", GetType(Integer))
            gdtbKKUBN.PrimaryKey = aryKey
            gdtbKKUBN.Columns.Add("NM", GetType(String))

            ' The company and main key are set on gobjSNAME before the fetch, which fills
            ' gdtbKKUBN using the schema built above.
            With gobjSNAME
                .mintKaisya = gintIni会社
                .mintMain = 45
                Call .fncSNAME_DataTable_Get_2(gdtbKKUBN)
            End With
        End If
    End Sub
    ''' <summary>
    ''' Places the caption at mintPos1, lblHtaxMemo at mintPos3 and txtHTAX at mintPos2; lblHtaxMemo
    ''' is only positioned and shown, and its text is not set here.
    ''' </summary>
    Private Sub sub発注複税(ByVal i As Integer)
        With Me.lblHTAX
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With Me.lblHtaxMemo
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos3
        End With
        With Me.txtHTAX
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            ' Uses 共通 mode with one character, NnsMaxValue 1 and NnsFormat "0"; no NnsMinValue or
            ' NnsOnlyChar is set, unlike the numeric items above that pair both bounds.
            .NnsMode = USE_MODE.共通

            .NnsMsg = "入力は 0,1 です。"
            .MaxLength = 1
            .NnsMaxByte = 1
            .NnsMaxValue = 1
            .NnsFormat = "0"
        End With

        'デバッグ用
        gudtItmNM(i) = mudt項目Data(i).mstrName
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

End Class
