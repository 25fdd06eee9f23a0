Partial Class mFrmH1208MT
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPaymentMemoTax()
        '
        'txtSI61
        '
        Me.txtSI61.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSI61.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI61.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtSI61.NnsMsg = ""
        Me.txtSI61.NnsNextFocus = True
        Me.txtSI61.NnsOnlyChar = ""
        Me.txtSI61.NnsSelAll = True
        Me.txtSI61.Nnsﾏｲﾅｽ = False
        Me.txtSI61.Size = New System.Drawing.Size(36, 22)
        Me.txtSI61.TabIndex = 71
        Me.txtSI61.Tag = "61"
        Me.txtSI61.Text = "999"
        Me.txtSI61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI61.Visible = False
        '
        'txtSI60
        '
        Me.txtSI60.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI60.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI60.Location = New System.Drawing.Point(593, 514)
        Me.txtSI60.Name = "txtSI60"
        Me.txtSI60.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI60.NnsDecimal = 0
        Me.txtSI60.NnsDefault = ""
        Me.txtSI60.NnsErrValue = False
        Me.txtSI60.NnsExitCheck = True
        Me.txtSI60.NnsFormat = ""
        Me.txtSI60.NnsMaxByte = 3
        Me.txtSI60.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSI60.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI60.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtSI60.NnsMsg = ""
        Me.txtSI60.NnsNextFocus = True
        Me.txtSI60.NnsOnlyChar = ""
        Me.txtSI60.NnsSelAll = True
        Me.txtSI60.Nnsﾏｲﾅｽ = False
        Me.txtSI60.Size = New System.Drawing.Size(38, 22)
        Me.txtSI60.TabIndex = 70
        Me.txtSI60.Tag = "60"
        Me.txtSI60.Text = "999"
        Me.txtSI60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI60.Visible = False
        '
        'txtSI59
        '
        Me.txtSI59.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI59.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI59.Location = New System.Drawing.Point(551, 514)
        Me.txtSI59.Name = "txtSI59"
        Me.txtSI59.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI59.NnsDecimal = 0
        Me.txtSI59.NnsDefault = ""
        Me.txtSI59.NnsErrValue = False
        Me.txtSI59.NnsExitCheck = True
        Me.txtSI59.NnsFormat = ""
        Me.txtSI59.NnsMaxByte = 3
        Me.txtSI59.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSI59.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI59.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtSI59.NnsMsg = ""
        Me.txtSI59.NnsNextFocus = True
        Me.txtSI59.NnsOnlyChar = ""
        Me.txtSI59.NnsSelAll = True
        Me.txtSI59.Nnsﾏｲﾅｽ = False
        Me.txtSI59.Size = New System.Drawing.Size(36, 22)
        Me.txtSI59.TabIndex = 69
        Me.txtSI59.Tag = "59"
        Me.txtSI59.Text = "999"
        Me.txtSI59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI59.Visible = False
        '
        'txtSI58
        '
        Me.txtSI58.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI58.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI58.Location = New System.Drawing.Point(507, 514)
        Me.txtSI58.Name = "txtSI58"
        Me.txtSI58.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI58.NnsDecimal = 0
        Me.txtSI58.NnsDefault = ""
        Me.txtSI58.NnsErrValue = False
        Me.txtSI58.NnsExitCheck = True
        Me.txtSI58.NnsFormat = ""
        Me.txtSI58.NnsMaxByte = 3
        Me.txtSI58.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSI58.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI58.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtSI58.NnsMsg = ""
        Me.txtSI58.NnsNextFocus = True
        Me.txtSI58.NnsOnlyChar = ""
        Me.txtSI58.NnsSelAll = True
        Me.txtSI58.Nnsﾏｲﾅｽ = False
        Me.txtSI58.Size = New System.Drawing.Size(36, 22)
        Me.txtSI58.TabIndex = 68
        Me.txtSI58.Tag = "58"
        Me.txtSI58.Text = "999"
        Me.txtSI58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI58.Visible = False
        '
        'lbl2SI58
        '
        Me.lbl2SI58.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI58.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI58.Location = New System.Drawing.Point(759, 515)
        Me.lbl2SI58.Name = "lbl2SI58"
        Me.lbl2SI58.Size = New System.Drawing.Size(96, 22)
        Me.lbl2SI58.TabIndex = 74
        Me.lbl2SI58.Text = "199：来月の月末　"
        Me.lbl2SI58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI58.Visible = False
        '
        'lblSI58
        '
        Me.lblSI58.BackColor = System.Drawing.Color.Transparent
        Me.lblSI58.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI58.Location = New System.Drawing.Point(347, 511)
        Me.lblSI58.Name = "lblSI58"
        Me.lblSI58.Size = New System.Drawing.Size(152, 22)
        Me.lblSI58.TabIndex = 75
        Me.lblSI58.Text = "支払予定１："
        Me.lblSI58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI58.Visible = False
        '
        'txtSI64
        '
        Me.txtSI64.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI64.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI64.Location = New System.Drawing.Point(916, 441)
        Me.txtSI64.Name = "txtSI64"
        Me.txtSI64.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI64.NnsDecimal = 0
        Me.txtSI64.NnsDefault = ""
        Me.txtSI64.NnsErrValue = False
        Me.txtSI64.NnsExitCheck = True
        Me.txtSI64.NnsFormat = ""
        Me.txtSI64.NnsMaxByte = 10
        Me.txtSI64.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSI64.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI64.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txtSI64.NnsMsg = "入力は 日付　です。"
        Me.txtSI64.NnsNextFocus = True
        Me.txtSI64.NnsOnlyChar = ""
        Me.txtSI64.NnsSelAll = True
        Me.txtSI64.Nnsﾏｲﾅｽ = False
        Me.txtSI64.Size = New System.Drawing.Size(88, 22)
        Me.txtSI64.TabIndex = 77
        Me.txtSI64.Tag = "38"
        Me.txtSI64.Text = "9999/99/99"
        Me.txtSI64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI64.Visible = False
        '
        'lblSI64
        '
        Me.lblSI64.BackColor = System.Drawing.Color.Transparent
        Me.lblSI64.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI64.Location = New System.Drawing.Point(764, 441)
        Me.lblSI64.Name = "lblSI64"
        Me.lblSI64.Size = New System.Drawing.Size(152, 22)
        Me.lblSI64.TabIndex = 76
        Me.lblSI64.Text = "値引期間(Start)："
        Me.lblSI64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI64.Visible = False
        '
        'txtSI65
        '
        Me.txtSI65.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI65.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI65.Location = New System.Drawing.Point(916, 469)
        Me.txtSI65.Name = "txtSI65"
        Me.txtSI65.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI65.NnsDecimal = 0
        Me.txtSI65.NnsDefault = ""
        Me.txtSI65.NnsErrValue = False
        Me.txtSI65.NnsExitCheck = True
        Me.txtSI65.NnsFormat = ""
        Me.txtSI65.NnsMaxByte = 10
        Me.txtSI65.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSI65.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI65.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txtSI65.NnsMsg = "入力は 日付　です。"
        Me.txtSI65.NnsNextFocus = True
        Me.txtSI65.NnsOnlyChar = ""
        Me.txtSI65.NnsSelAll = True
        Me.txtSI65.Nnsﾏｲﾅｽ = False
        Me.txtSI65.Size = New System.Drawing.Size(88, 22)
        Me.txtSI65.TabIndex = 79
        Me.txtSI65.Tag = "38"
        Me.txtSI65.Text = "1234/56/78"
        Me.txtSI65.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI65.Visible = False
        '
        'lblSI65
        '
        Me.lblSI65.BackColor = System.Drawing.Color.Transparent
        Me.lblSI65.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI65.Location = New System.Drawing.Point(764, 469)
        Me.lblSI65.Name = "lblSI65"
        Me.lblSI65.Size = New System.Drawing.Size(152, 22)
        Me.lblSI65.TabIndex = 78
        Me.lblSI65.Text = "値引期間(End)  ："
        Me.lblSI65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI65.Visible = False
        '
        'txtSI66
        '
        Me.txtSI66.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI66.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI66.Location = New System.Drawing.Point(162, 524)
        Me.txtSI66.Name = "txtSI66"
        Me.txtSI66.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI66.NnsDecimal = 0
        Me.txtSI66.NnsDefault = ""
        Me.txtSI66.NnsErrValue = False
        Me.txtSI66.NnsExitCheck = True
        Me.txtSI66.NnsFormat = ""
        Me.txtSI66.NnsMaxByte = 1
        Me.txtSI66.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSI66.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI66.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtSI66.NnsMsg = ""
        Me.txtSI66.NnsNextFocus = True
        Me.txtSI66.NnsOnlyChar = ""
        Me.txtSI66.NnsSelAll = True
        Me.txtSI66.Nnsﾏｲﾅｽ = False
        Me.txtSI66.Size = New System.Drawing.Size(22, 22)
        Me.txtSI66.TabIndex = 80
        Me.txtSI66.Tag = "24"
        Me.txtSI66.Text = "9"
        Me.txtSI66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI66.Visible = False
        '
        'lbl2SI66
        '
        Me.lbl2SI66.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI66.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI66.Location = New System.Drawing.Point(206, 523)
        Me.lbl2SI66.Name = "lbl2SI66"
        Me.lbl2SI66.Size = New System.Drawing.Size(211, 22)
        Me.lbl2SI66.TabIndex = 81
        Me.lbl2SI66.Text = "0.切捨　1.切上　2：四捨五入"
        Me.lbl2SI66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI66.Visible = False
        '
        'lblSI66
        '
        Me.lblSI66.BackColor = System.Drawing.Color.Transparent
        Me.lblSI66.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI66.Location = New System.Drawing.Point(2, 524)
        Me.lblSI66.Name = "lblSI66"
        Me.lblSI66.Size = New System.Drawing.Size(152, 22)
        Me.lblSI66.TabIndex = 82
        Me.lblSI66.Text = "為替計算："
        Me.lblSI66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI66.Visible = False
        '
        'txtSI67
        '
        Me.txtSI67.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI67.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI67.Location = New System.Drawing.Point(349, 513)
        Me.txtSI67.Name = "txtSI67"
        Me.txtSI67.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI67.NnsDecimal = 0
        Me.txtSI67.NnsDefault = ""
        Me.txtSI67.NnsErrValue = False
        Me.txtSI67.NnsExitCheck = True
        Me.txtSI67.NnsFormat = ""
        Me.txtSI67.NnsMaxByte = 1
        Me.txtSI67.NnsMaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.txtSI67.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI67.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtSI67.NnsMsg = ""
        Me.txtSI67.NnsNextFocus = True
        Me.txtSI67.NnsOnlyChar = ""
        Me.txtSI67.NnsSelAll = True
        Me.txtSI67.Nnsﾏｲﾅｽ = False
        Me.txtSI67.Size = New System.Drawing.Size(22, 22)
        Me.txtSI67.TabIndex = 83
        Me.txtSI67.Tag = "24"
        Me.txtSI67.Text = "9"
        Me.txtSI67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI67.Visible = False
        '
        'lblSI67
        '
        Me.lblSI67.BackColor = System.Drawing.Color.Transparent
        Me.lblSI67.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI67.Location = New System.Drawing.Point(189, 513)
        Me.lblSI67.Name = "lblSI67"
        Me.lblSI67.Size = New System.Drawing.Size(152, 22)
        Me.lblSI67.TabIndex = 84
        Me.lblSI67.Text = "為替少数以下："
        Me.lblSI67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI67.Visible = False
        '
        'lbl2SI36_石丸
        '
        Me.lbl2SI36_石丸.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI36_石丸.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI36_石丸.Location = New System.Drawing.Point(666, 539)
        Me.lbl2SI36_石丸.Name = "lbl2SI36_石丸"
        Me.lbl2SI36_石丸.Size = New System.Drawing.Size(320, 24)
        Me.lbl2SI36_石丸.TabIndex = 85
        Me.lbl2SI36_石丸.Text = "3：ＣＳＶ  4：ＰＤＦ　5：ﾒｰﾙ(CSV) 6：ﾒｰﾙ(PDF)　7：ｺｸﾖ(CSV)"
        Me.lbl2SI36_石丸.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI36_石丸.Visible = False
        '
        'txtSI83
        '
        Me.txtSI83.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI83.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI83.Location = New System.Drawing.Point(595, 533)
        Me.txtSI83.MaxLength = 3
        Me.txtSI83.Name = "txtSI83"
        Me.txtSI83.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI83.NnsDecimal = 0
        Me.txtSI83.NnsDefault = ""
        Me.txtSI83.NnsErrValue = False
        Me.txtSI83.NnsExitCheck = True
        Me.txtSI83.NnsFormat = "0"
        Me.txtSI83.NnsMaxByte = 3
        Me.txtSI83.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSI83.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI83.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtSI83.NnsMsg = ""
        Me.txtSI83.NnsNextFocus = True
        Me.txtSI83.NnsOnlyChar = ""
        Me.txtSI83.NnsSelAll = True
        Me.txtSI83.Nnsﾏｲﾅｽ = False
        Me.txtSI83.Size = New System.Drawing.Size(48, 22)
        Me.txtSI83.TabIndex = 86
        Me.txtSI83.Tag = "13"
        Me.txtSI83.Text = "999"
        Me.txtSI83.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI83.Visible = False
        '
        'lblSI83
        '
        Me.lblSI83.BackColor = System.Drawing.Color.Transparent
        Me.lblSI83.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI83.Location = New System.Drawing.Point(435, 535)
        Me.lblSI83.Name = "lblSI83"
        Me.lblSI83.Size = New System.Drawing.Size(152, 22)
        Me.lblSI83.TabIndex = 87
        Me.lblSI83.Text = "印字順："
        Me.lblSI83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI83.Visible = False
        '
        'txtSI84
        '
        Me.txtSI84.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI84.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI84.Location = New System.Drawing.Point(608, 145)
        Me.txtSI84.Name = "txtSI84"
        Me.txtSI84.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI84.NnsDecimal = 0
        Me.txtSI84.NnsDefault = ""
        Me.txtSI84.NnsErrValue = False
        Me.txtSI84.NnsExitCheck = True
        Me.txtSI84.NnsFormat = ""
        Me.txtSI84.NnsMaxByte = 1
        Me.txtSI84.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSI84.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI84.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtSI84.NnsMsg = ""
        Me.txtSI84.NnsNextFocus = True
        Me.txtSI84.NnsOnlyChar = ""
        Me.txtSI84.NnsSelAll = True
        Me.txtSI84.Nnsﾏｲﾅｽ = False
        Me.txtSI84.Size = New System.Drawing.Size(22, 22)
        Me.txtSI84.TabIndex = 88
        Me.txtSI84.Tag = "24"
        Me.txtSI84.Text = "9"
        Me.txtSI84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI84.Visible = False
        '
        'lbl2SI84
        '
        Me.lbl2SI84.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI84.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI84.Location = New System.Drawing.Point(652, 144)
        Me.lbl2SI84.Name = "lbl2SI84"
        Me.lbl2SI84.Size = New System.Drawing.Size(211, 22)
        Me.lbl2SI84.TabIndex = 89
        Me.lbl2SI84.Text = "0.切捨　1.四捨五入　2：切上"
        Me.lbl2SI84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI84.Visible = False
        '
        'lblSI84
        '
        Me.lblSI84.BackColor = System.Drawing.Color.Transparent
        Me.lblSI84.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI84.Location = New System.Drawing.Point(448, 145)
        Me.lblSI84.Name = "lblSI84"
        Me.lblSI84.Size = New System.Drawing.Size(152, 22)
        Me.lblSI84.TabIndex = 90
        Me.lblSI84.Text = "原価 端数計算："
        Me.lblSI84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI84.Visible = False
        '
        'txtSI85
        '
        Me.txtSI85.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI85.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI85.Location = New System.Drawing.Point(608, 168)
        Me.txtSI85.Name = "txtSI85"
        Me.txtSI85.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI85.NnsDecimal = 0
        Me.txtSI85.NnsDefault = ""
        Me.txtSI85.NnsErrValue = False
        Me.txtSI85.NnsExitCheck = True
        Me.txtSI85.NnsFormat = ""
        Me.txtSI85.NnsMaxByte = 1
        Me.txtSI85.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSI85.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI85.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtSI85.NnsMsg = ""
        Me.txtSI85.NnsNextFocus = True
        Me.txtSI85.NnsOnlyChar = ""
        Me.txtSI85.NnsSelAll = True
        Me.txtSI85.Nnsﾏｲﾅｽ = False
        Me.txtSI85.Size = New System.Drawing.Size(22, 22)
        Me.txtSI85.TabIndex = 91
        Me.txtSI85.Tag = "24"
        Me.txtSI85.Text = "9"
        Me.txtSI85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI85.Visible = False
        '
        'lbl2SI85
        '
        Me.lbl2SI85.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI85.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI85.Location = New System.Drawing.Point(652, 167)
        Me.lbl2SI85.Name = "lbl2SI85"
        Me.lbl2SI85.Size = New System.Drawing.Size(211, 22)
        Me.lbl2SI85.TabIndex = 92
        Me.lbl2SI85.Text = "0.切捨　1.四捨五入　2：切上"
        Me.lbl2SI85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI85.Visible = False
        '
        'lblSI85
        '
        Me.lblSI85.BackColor = System.Drawing.Color.Transparent
        Me.lblSI85.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI85.Location = New System.Drawing.Point(448, 168)
        Me.lblSI85.Name = "lblSI85"
        Me.lblSI85.Size = New System.Drawing.Size(152, 22)
        Me.lblSI85.TabIndex = 93
        Me.lblSI85.Text = "売価 端数計算："
        Me.lblSI85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI85.Visible = False
        '
        'lblLastDisp
        '
        Me.lblLastDisp.BackColor = System.Drawing.Color.Transparent
        Me.lblLastDisp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLastDisp.Location = New System.Drawing.Point(297, 118)
        Me.lblLastDisp.Name = "lblLastDisp"
        Me.lblLastDisp.Size = New System.Drawing.Size(100, 22)
        Me.lblLastDisp.TabIndex = 94
        Me.lblLastDisp.Text = "最終仕入日:"
        Me.lblLastDisp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblLastDisp.Visible = False
        '
        'lblLastSiireDate
        '
        Me.lblLastSiireDate.BackColor = System.Drawing.Color.Transparent
        Me.lblLastSiireDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLastSiireDate.Location = New System.Drawing.Point(392, 120)
        Me.lblLastSiireDate.Name = "lblLastSiireDate"
        Me.lblLastSiireDate.Size = New System.Drawing.Size(91, 22)
        Me.lblLastSiireDate.TabIndex = 95
        Me.lblLastSiireDate.Text = "1234/56/78"
        Me.lblLastSiireDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLastSiireDate.Visible = False
        '
        'txtMemo1
        '
        Me.txtMemo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMemo1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtMemo1.Location = New System.Drawing.Point(160, 558)
        Me.txtMemo1.MaxLength = 100
        Me.txtMemo1.Name = "txtMemo1"
        Me.txtMemo1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtMemo1.NnsDecimal = 0
        Me.txtMemo1.NnsDefault = ""
        Me.txtMemo1.NnsErrValue = False
        Me.txtMemo1.NnsExitCheck = True
        Me.txtMemo1.NnsFormat = ""
        Me.txtMemo1.NnsMaxByte = 100
        Me.txtMemo1.NnsMaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.txtMemo1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMemo1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.文字入力
        Me.txtMemo1.NnsMsg = ""
        Me.txtMemo1.NnsNextFocus = True
        Me.txtMemo1.NnsOnlyChar = ""
        Me.txtMemo1.NnsSelAll = True
        Me.txtMemo1.Nnsﾏｲﾅｽ = False
        Me.txtMemo1.Size = New System.Drawing.Size(812, 22)
        Me.txtMemo1.TabIndex = 96
        Me.txtMemo1.Tag = "24"
        Me.txtMemo1.Text = "1234567890123456789012345678901234567890123456789012345678901234567890123456789012" & _
    "345678901234567890"
        Me.txtMemo1.Visible = False
        '
        'lblMemo1
        '
        Me.lblMemo1.BackColor = System.Drawing.Color.Transparent
        Me.lblMemo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMemo1.Location = New System.Drawing.Point(8, 558)
        Me.lblMemo1.Name = "lblMemo1"
        Me.lblMemo1.Size = New System.Drawing.Size(152, 22)
        Me.lblMemo1.TabIndex = 97
        Me.lblMemo1.Text = "メモ1："
        Me.lblMemo1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMemo1.Visible = False
        '
        'txtMemo2
        '
        Me.txtMemo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMemo2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtMemo2.Location = New System.Drawing.Point(161, 569)
        Me.txtMemo2.MaxLength = 100
        Me.txtMemo2.Name = "txtMemo2"
        Me.txtMemo2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtMemo2.NnsDecimal = 0
        Me.txtMemo2.NnsDefault = ""
        Me.txtMemo2.NnsErrValue = False
        Me.txtMemo2.NnsExitCheck = True
        Me.txtMemo2.NnsFormat = ""
        Me.txtMemo2.NnsMaxByte = 100
        Me.txtMemo2.NnsMaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.txtMemo2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMemo2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.文字入力
        Me.txtMemo2.NnsMsg = ""
        Me.txtMemo2.NnsNextFocus = True
        Me.txtMemo2.NnsOnlyChar = ""
        Me.txtMemo2.NnsSelAll = True
        Me.txtMemo2.Nnsﾏｲﾅｽ = False
        Me.txtMemo2.Size = New System.Drawing.Size(812, 22)
        Me.txtMemo2.TabIndex = 98
        Me.txtMemo2.Tag = "24"
        Me.txtMemo2.Text = "1234567890123456789012345678901234567890123456789012345678901234567890123456789012" & _
    "345678901234567890"
        Me.txtMemo2.Visible = False
        '
        'lblMemo2
        '
        Me.lblMemo2.BackColor = System.Drawing.Color.Transparent
        Me.lblMemo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMemo2.Location = New System.Drawing.Point(9, 569)
        Me.lblMemo2.Name = "lblMemo2"
        Me.lblMemo2.Size = New System.Drawing.Size(152, 22)
        Me.lblMemo2.TabIndex = 99
        Me.lblMemo2.Text = "メモ1："
        Me.lblMemo2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMemo2.Visible = False
        '
        'lblSI89
        '
        Me.lblSI89.BackColor = System.Drawing.Color.Transparent
        Me.lblSI89.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI89.Location = New System.Drawing.Point(696, 594)
        Me.lblSI89.Name = "lblSI89"
        Me.lblSI89.Size = New System.Drawing.Size(152, 22)
        Me.lblSI89.TabIndex = 54
        Me.lblSI89.Text = "掛率："
        Me.lblSI89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI89.Visible = False
        '
        'txtSI89
        '
        Me.txtSI89.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI89.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI89.Location = New System.Drawing.Point(856, 595)
        Me.txtSI89.MaxLength = 3
        Me.txtSI89.Name = "txtSI89"
        Me.txtSI89.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI89.NnsDecimal = 0
        Me.txtSI89.NnsDefault = ""
        Me.txtSI89.NnsErrValue = False
        Me.txtSI89.NnsExitCheck = True
        Me.txtSI89.NnsFormat = ""
        Me.txtSI89.NnsMaxByte = 3
        Me.txtSI89.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSI89.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI89.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtSI89.NnsMsg = "入力は 1-999　です。"
        Me.txtSI89.NnsNextFocus = True
        Me.txtSI89.NnsOnlyChar = ""
        Me.txtSI89.NnsSelAll = True
        Me.txtSI89.Nnsﾏｲﾅｽ = False
        Me.txtSI89.Size = New System.Drawing.Size(87, 22)
        Me.txtSI89.TabIndex = 54
        Me.txtSI89.Tag = "37"
        Me.txtSI89.Text = "100"
        Me.txtSI89.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI89.Visible = False
        '
        'txtHTAX
        '
        Me.txtHTAX.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHTAX.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtHTAX.Location = New System.Drawing.Point(480, 304)
        Me.txtHTAX.MaxLength = 1
        Me.txtHTAX.Name = "txtHTAX"
        Me.txtHTAX.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtHTAX.NnsDecimal = 0
        Me.txtHTAX.NnsDefault = ""
        Me.txtHTAX.NnsErrValue = False
        Me.txtHTAX.NnsExitCheck = True
        Me.txtHTAX.NnsFormat = ""
        Me.txtHTAX.NnsMaxByte = 1
        Me.txtHTAX.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHTAX.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHTAX.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.文字入力
        Me.txtHTAX.NnsMsg = "入力は 0,1　です。"
        Me.txtHTAX.NnsNextFocus = True
        Me.txtHTAX.NnsOnlyChar = "0,1"
        Me.txtHTAX.NnsSelAll = True
        Me.txtHTAX.Nnsﾏｲﾅｽ = False
        Me.txtHTAX.Size = New System.Drawing.Size(27, 22)
        Me.txtHTAX.TabIndex = 101
        Me.txtHTAX.Tag = "38"
        Me.txtHTAX.Text = "9"
        Me.txtHTAX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtHTAX.Visible = False
        '
        'lblHTAX
        '
        Me.lblHTAX.BackColor = System.Drawing.Color.Transparent
        Me.lblHTAX.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHTAX.Location = New System.Drawing.Point(328, 304)
        Me.lblHTAX.Name = "lblHTAX"
        Me.lblHTAX.Size = New System.Drawing.Size(152, 22)
        Me.lblHTAX.TabIndex = 100
        Me.lblHTAX.Text = "発注複税："
        Me.lblHTAX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblHTAX.Visible = False
        '
        'lblHtaxMemo
        '
        Me.lblHtaxMemo.BackColor = System.Drawing.Color.Transparent
        Me.lblHtaxMemo.ForeColor = System.Drawing.Color.Gray
        Me.lblHtaxMemo.Location = New System.Drawing.Point(509, 304)
        Me.lblHtaxMemo.Name = "lblHtaxMemo"
        Me.lblHtaxMemo.Size = New System.Drawing.Size(76, 22)
        Me.lblHtaxMemo.TabIndex = 102
        Me.lblHtaxMemo.Text = "0.可能 1.不可"
        Me.lblHtaxMemo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHtaxMemo.Visible = False
        '
        'mFrmH1208MT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(1013, 713)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblHtaxMemo)
        Me.Controls.Add(Me.txtHTAX)
        Me.Controls.Add(Me.lblHTAX)
        Me.Controls.Add(Me.txtMemo2)
        Me.Controls.Add(Me.lblMemo2)
        Me.Controls.Add(Me.txtMemo1)
        Me.Controls.Add(Me.lblMemo1)
        Me.Controls.Add(Me.txtSI28)
        Me.Controls.Add(Me.txtSI27)
        Me.Controls.Add(Me.lblLastSiireDate)
        Me.Controls.Add(Me.lblLastDisp)
        Me.Controls.Add(Me.txtSI85)
        Me.Controls.Add(Me.lblSI85)
        Me.Controls.Add(Me.txtSI84)
        Me.Controls.Add(Me.lbl2SI84)
        Me.Controls.Add(Me.lblSI84)
        Me.Controls.Add(Me.txtSI83)
        Me.Controls.Add(Me.lblSI83)
        Me.Controls.Add(Me.lbl2SI36_石丸)
        Me.Controls.Add(Me.txtSI67)
        Me.Controls.Add(Me.lblSI67)
        Me.Controls.Add(Me.txtSI66)
        Me.Controls.Add(Me.lbl2SI66)
        Me.Controls.Add(Me.lblSI66)
        Me.Controls.Add(Me.txtSI65)
        Me.Controls.Add(Me.lblSI65)
        Me.Controls.Add(Me.txtSI64)
        Me.Controls.Add(Me.lblSI64)
        Me.Controls.Add(Me.txtSI63)
        Me.Controls.Add(Me.txtSI62)
        Me.Controls.Add(Me.txtSI61)
        Me.Controls.Add(Me.txtSI60)
        Me.Controls.Add(Me.txtSI59)
        Me.Controls.Add(Me.txtSI58)
        Me.Controls.Add(Me.lbl2SI58)
        Me.Controls.Add(Me.lblSI58)
        Me.Controls.Add(Me.lblCYOUAINM)
        Me.Controls.Add(Me.lblCYOUAI)
        Me.Controls.Add(Me.txtCYOUAICD)
        Me.Controls.Add(Me.txtSI30)
        Me.Controls.Add(Me.lbl2SI40)
        Me.Controls.Add(Me.lbl2SI36)
        Me.Controls.Add(Me.lbl2SI41)
        Me.Controls.Add(Me.lbl2SI14)
        Me.Controls.Add(Me.lblSI56)
        Me.Controls.Add(Me.txtSI56)
        Me.Controls.Add(Me.txtSI6)
        Me.Controls.Add(Me.lbl2SI23)
        Me.Controls.Add(Me.txtSI20)
        Me.Controls.Add(Me.txtSI19)
        Me.Controls.Add(Me.txtSI18)
        Me.Controls.Add(Me.txtSI17)
        Me.Controls.Add(Me.txtSI16)
        Me.Controls.Add(Me.txtSI21)
        Me.Controls.Add(Me.txtSI38)
        Me.Controls.Add(Me.txtSI89)
        Me.Controls.Add(Me.txtSI37)
        Me.Controls.Add(Me.txtSI13)
        Me.Controls.Add(Me.txtSI49)
        Me.Controls.Add(Me.txtSI42)
        Me.Controls.Add(Me.txtSI39)
        Me.Controls.Add(Me.txtSI35)
        Me.Controls.Add(Me.txtSI15)
        Me.Controls.Add(Me.txtSI24)
        Me.Controls.Add(Me.txtSI23)
        Me.Controls.Add(Me.txtSI14)
        Me.Controls.Add(Me.txtSI36)
        Me.Controls.Add(Me.txtSI22)
        Me.Controls.Add(Me.txtSI41)
        Me.Controls.Add(Me.txtSI40)
        Me.Controls.Add(Me.txtKANA)
        Me.Controls.Add(Me.lblSI38)
        Me.Controls.Add(Me.lblSI89)
        Me.Controls.Add(Me.lblSI37)
        Me.Controls.Add(Me.lblT7)
        Me.Controls.Add(Me.lblT6)
        Me.Controls.Add(Me.lblT5)
        Me.Controls.Add(Me.lblT4)
        Me.Controls.Add(Me.lblT3)
        Me.Controls.Add(Me.lblT2)
        Me.Controls.Add(Me.lblT1)
        Me.Controls.Add(Me.lblSI41)
        Me.Controls.Add(Me.txtSI55)
        Me.Controls.Add(Me.txtSI45)
        Me.Controls.Add(Me.txtSI54)
        Me.Controls.Add(Me.txtSI44)
        Me.Controls.Add(Me.txtSI34)
        Me.Controls.Add(Me.txtSI50)
        Me.Controls.Add(Me.txtSI30_11)
        Me.Controls.Add(Me.txtSI53)
        Me.Controls.Add(Me.txtSI43)
        Me.Controls.Add(Me.txtSI29)
        Me.Controls.Add(Me.txtSI33)
        Me.Controls.Add(Me.txtSI48)
        Me.Controls.Add(Me.txtSI25)
        Me.Controls.Add(Me.txtSI52)
        Me.Controls.Add(Me.txtSI32)
        Me.Controls.Add(Me.txtSI47)
        Me.Controls.Add(Me.txtSI51)
        Me.Controls.Add(Me.txtSI31)
        Me.Controls.Add(Me.txtSI46)
        Me.Controls.Add(Me.txtSI26)
        Me.Controls.Add(Me.lblSI34)
        Me.Controls.Add(Me.lblSI33)
        Me.Controls.Add(Me.lblSI32)
        Me.Controls.Add(Me.lblSｻｲｸﾙ)
        Me.Controls.Add(Me.lbl2SI24)
        Me.Controls.Add(Me.lbl2SI15)
        Me.Controls.Add(Me.lblSI31)
        Me.Controls.Add(Me.lblSI29)
        Me.Controls.Add(Me.lblSI28)
        Me.Controls.Add(Me.lblSI26)
        Me.Controls.Add(Me.lblSI11)
        Me.Controls.Add(Me.txtSI12)
        Me.Controls.Add(Me.lblSI10)
        Me.Controls.Add(Me.txtSI11)
        Me.Controls.Add(Me.lblSI9)
        Me.Controls.Add(Me.txtSI10)
        Me.Controls.Add(Me.lblSI8)
        Me.Controls.Add(Me.txtSI9)
        Me.Controls.Add(Me.lblSI7)
        Me.Controls.Add(Me.txtSI8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtSI7)
        Me.Controls.Add(Me.lblKANA)
        Me.Controls.Add(Me.txtSI5)
        Me.Controls.Add(Me.lbl処理区分)
        Me.Controls.Add(Me.CntHP)
        Me.Controls.Add(Me.lbl2LEVELNO)
        Me.Controls.Add(Me.lbl2CD)
        Me.Controls.Add(Me.lblMemo)
        Me.Controls.Add(Me.lblSI6)
        Me.Controls.Add(Me.lblSI5)
        Me.Controls.Add(Me.lblNM)
        Me.Controls.Add(Me.txtNM)
        Me.Controls.Add(Me.lblCD)
        Me.Controls.Add(Me.txtCD)
        Me.Controls.Add(Me.CntFP)
        Me.Controls.Add(Me.lblSI42)
        Me.Controls.Add(Me.lblSI49)
        Me.Controls.Add(Me.lblSI13)
        Me.Controls.Add(Me.lbl2SI35)
        Me.Controls.Add(Me.lblＮｻｲｸﾙ)
        Me.Controls.Add(Me.lblSI40)
        Me.Controls.Add(Me.lblSI36)
        Me.Controls.Add(Me.lblSI24)
        Me.Controls.Add(Me.lblSI14)
        Me.Controls.Add(Me.lblSI15)
        Me.Controls.Add(Me.lblSI21)
        Me.Controls.Add(Me.lblSI12)
        Me.Controls.Add(Me.lblSI22)
        Me.Controls.Add(Me.lblSI35)
        Me.Controls.Add(Me.lblSI39)
        Me.Controls.Add(Me.lbl2SI85)
        Me.Controls.Add(Me.lblSI23)
        Me.Controls.Add(Me.lbl2SI29)
        Me.Controls.Add(Me.lblSI30)
        Me.KeyPreview = True
        Me.Name = "mFrmH1208MT"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "MTメンテナンス"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
