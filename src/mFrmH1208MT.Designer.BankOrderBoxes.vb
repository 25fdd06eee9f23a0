Partial Class mFrmH1208MT
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentBankOrderBoxes()
        '
        'txtSI24
        '
        Me.txtSI24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI24.Location = New System.Drawing.Point(840, 168)
        Me.txtSI24.Name = "txtSI24"
        Me.txtSI24.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI24.NnsDecimal = 0
        Me.txtSI24.NnsDefault = ""
        Me.txtSI24.NnsErrValue = False
        Me.txtSI24.NnsExitCheck = True
        Me.txtSI24.NnsFormat = ""
        Me.txtSI24.NnsMaxByte = 1
        Me.txtSI24.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSI24.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI24.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI24.NnsMsg = ""
        Me.txtSI24.NnsNextFocus = True
        Me.txtSI24.NnsOnlyChar = ""
        Me.txtSI24.NnsSelAll = True
        Me.txtSI24.Nnsﾏｲﾅｽ = False
        Me.txtSI24.Size = New System.Drawing.Size(22, 22)
        Me.txtSI24.TabIndex = 25
        Me.txtSI24.Tag = "24"
        Me.txtSI24.Text = "9"
        Me.txtSI24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI24.Visible = False
        '
        'txtSI25
        '
        Me.txtSI25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI25.Location = New System.Drawing.Point(220, 364)
        Me.txtSI25.Name = "txtSI25"
        Me.txtSI25.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI25.NnsDecimal = 0
        Me.txtSI25.NnsDefault = ""
        Me.txtSI25.NnsErrValue = False
        Me.txtSI25.NnsExitCheck = True
        Me.txtSI25.NnsFormat = ""
        Me.txtSI25.NnsMaxByte = F郵便
        Me.txtSI25.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtSI25.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI25.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.全角のみ
        Me.txtSI25.NnsMsg = ""
        Me.txtSI25.NnsNextFocus = True
        Me.txtSI25.NnsOnlyChar = ""
        Me.txtSI25.NnsSelAll = True
        Me.txtSI25.Nnsﾏｲﾅｽ = False
        Me.txtSI25.Size = New System.Drawing.Size(265, 22)
        Me.txtSI25.TabIndex = 14
        Me.txtSI25.Tag = "25"
        Me.txtSI25.Text = "銀行"
        Me.txtSI25.Visible = False
        '
        'txtSI26
        '
        Me.txtSI26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI26.Location = New System.Drawing.Point(161, 363)
        Me.txtSI26.Name = "txtSI26"
        Me.txtSI26.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI26.NnsDecimal = 0
        Me.txtSI26.NnsDefault = ""
        Me.txtSI26.NnsErrValue = False
        Me.txtSI26.NnsExitCheck = True
        Me.txtSI26.NnsFormat = ""
        Me.txtSI26.NnsMaxByte = 5
        Me.txtSI26.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtSI26.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI26.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI26.NnsMsg = "入力は 1-99999　です。"
        Me.txtSI26.NnsNextFocus = True
        Me.txtSI26.NnsOnlyChar = ""
        Me.txtSI26.NnsSelAll = True
        Me.txtSI26.Nnsﾏｲﾅｽ = False
        Me.txtSI26.Size = New System.Drawing.Size(53, 22)
        Me.txtSI26.TabIndex = 13
        Me.txtSI26.Tag = "26"
        Me.txtSI26.Text = "99999"
        Me.txtSI26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI26.Visible = False
        '
        'txtSI27
        '
        Me.txtSI27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI27.Location = New System.Drawing.Point(220, 386)
        Me.txtSI27.Name = "txtSI27"
        Me.txtSI27.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI27.NnsDecimal = 0
        Me.txtSI27.NnsDefault = ""
        Me.txtSI27.NnsErrValue = False
        Me.txtSI27.NnsExitCheck = True
        Me.txtSI27.NnsFormat = ""
        Me.txtSI27.NnsMaxByte = 30
        Me.txtSI27.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSI27.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI27.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.全角のみ
        Me.txtSI27.NnsMsg = ""
        Me.txtSI27.NnsNextFocus = True
        Me.txtSI27.NnsOnlyChar = ""
        Me.txtSI27.NnsSelAll = True
        Me.txtSI27.Nnsﾏｲﾅｽ = False
        Me.txtSI27.Size = New System.Drawing.Size(265, 22)
        Me.txtSI27.TabIndex = 16
        Me.txtSI27.Tag = "27"
        Me.txtSI27.Text = "支店"
        Me.txtSI27.Visible = False
        '
        'txtSI28
        '
        Me.txtSI28.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI28.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI28.Location = New System.Drawing.Point(161, 386)
        Me.txtSI28.Name = "txtSI28"
        Me.txtSI28.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI28.NnsDecimal = 0
        Me.txtSI28.NnsDefault = ""
        Me.txtSI28.NnsErrValue = False
        Me.txtSI28.NnsExitCheck = True
        Me.txtSI28.NnsFormat = ""
        Me.txtSI28.NnsMaxByte = 5
        Me.txtSI28.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtSI28.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI28.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI28.NnsMsg = "入力は 1-99999　です。"
        Me.txtSI28.NnsNextFocus = True
        Me.txtSI28.NnsOnlyChar = ""
        Me.txtSI28.NnsSelAll = True
        Me.txtSI28.Nnsﾏｲﾅｽ = False
        Me.txtSI28.Size = New System.Drawing.Size(53, 22)
        Me.txtSI28.TabIndex = 15
        Me.txtSI28.Tag = "28"
        Me.txtSI28.Text = "支店ｺｰﾄﾞ"
        Me.txtSI28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI28.Visible = False
        '
        'txtSI29
        '
        Me.txtSI29.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI29.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI29.Location = New System.Drawing.Point(161, 411)
        Me.txtSI29.Name = "txtSI29"
        Me.txtSI29.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI29.NnsDecimal = 0
        Me.txtSI29.NnsDefault = ""
        Me.txtSI29.NnsErrValue = False
        Me.txtSI29.NnsExitCheck = True
        Me.txtSI29.NnsFormat = ""
        Me.txtSI29.NnsMaxByte = 1
        Me.txtSI29.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSI29.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI29.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI29.NnsMsg = "入力は 0,1,2　です。"
        Me.txtSI29.NnsNextFocus = True
        Me.txtSI29.NnsOnlyChar = ""
        Me.txtSI29.NnsSelAll = True
        Me.txtSI29.Nnsﾏｲﾅｽ = False
        Me.txtSI29.Size = New System.Drawing.Size(22, 22)
        Me.txtSI29.TabIndex = 17
        Me.txtSI29.Tag = "29"
        Me.txtSI29.Text = "9"
        Me.txtSI29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI29.Visible = False
        '
        'txtSI30_11
        '
        Me.txtSI30_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI30_11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI30_11.Location = New System.Drawing.Point(401, 444)
        Me.txtSI30_11.MaxLength = 10
        Me.txtSI30_11.Multiline = True
        Me.txtSI30_11.Name = "txtSI30_11"
        Me.txtSI30_11.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI30_11.NnsDecimal = 0
        Me.txtSI30_11.NnsDefault = ""
        Me.txtSI30_11.NnsErrValue = False
        Me.txtSI30_11.NnsExitCheck = True
        Me.txtSI30_11.NnsFormat = ""
        Me.txtSI30_11.NnsMaxByte = 10
        Me.txtSI30_11.NnsMaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txtSI30_11.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI30_11.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI30_11.NnsMsg = "入力は 10桁　です。"
        Me.txtSI30_11.NnsNextFocus = True
        Me.txtSI30_11.NnsOnlyChar = ""
        Me.txtSI30_11.NnsSelAll = True
        Me.txtSI30_11.Nnsﾏｲﾅｽ = False
        Me.txtSI30_11.Size = New System.Drawing.Size(98, 19)
        Me.txtSI30_11.TabIndex = 18
        Me.txtSI30_11.Tag = "30"
        Me.txtSI30_11.Text = "1234567890"
        Me.txtSI30_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI30_11.Visible = False
        '
        'txtSI31
        '
        Me.txtSI31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI31.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI31.Location = New System.Drawing.Point(161, 441)
        Me.txtSI31.Name = "txtSI31"
        Me.txtSI31.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI31.NnsDecimal = 0
        Me.txtSI31.NnsDefault = ""
        Me.txtSI31.NnsErrValue = False
        Me.txtSI31.NnsExitCheck = True
        Me.txtSI31.NnsFormat = ""
        Me.txtSI31.NnsMaxByte = 30
        Me.txtSI31.NnsMaxValue = New Decimal(New Integer() {30, 0, 0, 0})
        Me.txtSI31.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI31.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.全角のみ
        Me.txtSI31.NnsMsg = ""
        Me.txtSI31.NnsNextFocus = True
        Me.txtSI31.NnsOnlyChar = ""
        Me.txtSI31.NnsSelAll = True
        Me.txtSI31.Nnsﾏｲﾅｽ = False
        Me.txtSI31.Size = New System.Drawing.Size(234, 22)
        Me.txtSI31.TabIndex = 19
        Me.txtSI31.Tag = "31"
        Me.txtSI31.Text = "名義人"
        Me.txtSI31.Visible = False
        '
        'txtSI32
        '
        Me.txtSI32.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI32.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI32.Location = New System.Drawing.Point(161, 461)
        Me.txtSI32.Name = "txtSI32"
        Me.txtSI32.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI32.NnsDecimal = 0
        Me.txtSI32.NnsDefault = ""
        Me.txtSI32.NnsErrValue = False
        Me.txtSI32.NnsExitCheck = True
        Me.txtSI32.NnsFormat = ""
        Me.txtSI32.NnsMaxByte = F郵便
        Me.txtSI32.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtSI32.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI32.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.全角のみ
        Me.txtSI32.NnsMsg = ""
        Me.txtSI32.NnsNextFocus = True
        Me.txtSI32.NnsOnlyChar = ""
        Me.txtSI32.NnsSelAll = True
        Me.txtSI32.Nnsﾏｲﾅｽ = False
        Me.txtSI32.Size = New System.Drawing.Size(234, 22)
        Me.txtSI32.TabIndex = 20
        Me.txtSI32.Tag = "32"
        Me.txtSI32.Text = "カナ"
        Me.txtSI32.Visible = False
        '
        'txtSI33
        '
        Me.txtSI33.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI33.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI33.Location = New System.Drawing.Point(161, 483)
        Me.txtSI33.MaxLength = 6
        Me.txtSI33.Name = "txtSI33"
        Me.txtSI33.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI33.NnsDecimal = 0
        Me.txtSI33.NnsDefault = ""
        Me.txtSI33.NnsErrValue = False
        Me.txtSI33.NnsExitCheck = True
        Me.txtSI33.NnsFormat = ""
        Me.txtSI33.NnsMaxByte = 6
        Me.txtSI33.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtSI33.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI33.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI33.NnsMsg = "入力は 1-999999　です。"
        Me.txtSI33.NnsNextFocus = True
        Me.txtSI33.NnsOnlyChar = ""
        Me.txtSI33.NnsSelAll = True
        Me.txtSI33.Nnsﾏｲﾅｽ = False
        Me.txtSI33.Size = New System.Drawing.Size(75, 22)
        Me.txtSI33.TabIndex = 21
        Me.txtSI33.Tag = "33"
        Me.txtSI33.Text = "999999"
        Me.txtSI33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI33.Visible = False
        '
        'txtSI34
        '
        Me.txtSI34.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI34.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI34.Location = New System.Drawing.Point(160, 498)
        Me.txtSI34.MaxLength = 6
        Me.txtSI34.Name = "txtSI34"
        Me.txtSI34.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI34.NnsDecimal = 0
        Me.txtSI34.NnsDefault = ""
        Me.txtSI34.NnsErrValue = False
        Me.txtSI34.NnsExitCheck = True
        Me.txtSI34.NnsFormat = ""
        Me.txtSI34.NnsMaxByte = 6
        Me.txtSI34.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtSI34.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI34.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI34.NnsMsg = "入力は 1-999999　です。"
        Me.txtSI34.NnsNextFocus = True
        Me.txtSI34.NnsOnlyChar = ""
        Me.txtSI34.NnsSelAll = True
        Me.txtSI34.Nnsﾏｲﾅｽ = False
        Me.txtSI34.Size = New System.Drawing.Size(75, 22)
        Me.txtSI34.TabIndex = 22
        Me.txtSI34.Tag = "34"
        Me.txtSI34.Text = "9999.99"
        Me.txtSI34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI34.Visible = False
        '
        'txtSI35
        '
        Me.txtSI35.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI35.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI35.Location = New System.Drawing.Point(826, 220)
        Me.txtSI35.MaxLength = 2
        Me.txtSI35.Name = "txtSI35"
        Me.txtSI35.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI35.NnsDecimal = 0
        Me.txtSI35.NnsDefault = ""
        Me.txtSI35.NnsErrValue = False
        Me.txtSI35.NnsExitCheck = True
        Me.txtSI35.NnsFormat = ""
        Me.txtSI35.NnsMaxByte = 1
        Me.txtSI35.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI35.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI35.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI35.NnsMsg = "入力は 0,1　です。"
        Me.txtSI35.NnsNextFocus = True
        Me.txtSI35.NnsOnlyChar = ""
        Me.txtSI35.NnsSelAll = True
        Me.txtSI35.Nnsﾏｲﾅｽ = False
        Me.txtSI35.Size = New System.Drawing.Size(22, 22)
        Me.txtSI35.TabIndex = 34
        Me.txtSI35.Tag = "35"
        Me.txtSI35.Text = "発区分"
        Me.txtSI35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI35.Visible = False
        '
        'txtSI36
        '
        Me.txtSI36.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI36.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI36.Location = New System.Drawing.Point(606, 253)
        Me.txtSI36.Name = "txtSI36"
        Me.txtSI36.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI36.NnsDecimal = 0
        Me.txtSI36.NnsDefault = ""
        Me.txtSI36.NnsErrValue = False
        Me.txtSI36.NnsExitCheck = True
        Me.txtSI36.NnsFormat = ""
        Me.txtSI36.NnsMaxByte = 1
        Me.txtSI36.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtSI36.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI36.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI36.NnsMsg = "入力は 0,1,2,3,4,5,6　です。"
        Me.txtSI36.NnsNextFocus = True
        Me.txtSI36.NnsOnlyChar = ""
        Me.txtSI36.NnsSelAll = True
        Me.txtSI36.Nnsﾏｲﾅｽ = False
        Me.txtSI36.Size = New System.Drawing.Size(22, 22)
        Me.txtSI36.TabIndex = 35
        Me.txtSI36.Tag = "36"
        Me.txtSI36.Text = "発方法"
        Me.txtSI36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI36.Visible = False
        '
        'txtSI41
        '
        Me.txtSI41.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI41.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI41.Location = New System.Drawing.Point(880, 276)
        Me.txtSI41.MaxLength = 1
        Me.txtSI41.Name = "txtSI41"
        Me.txtSI41.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI41.NnsDecimal = 0
        Me.txtSI41.NnsDefault = ""
        Me.txtSI41.NnsErrValue = False
        Me.txtSI41.NnsExitCheck = True
        Me.txtSI41.NnsFormat = ""
        Me.txtSI41.NnsMaxByte = 1
        Me.txtSI41.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSI41.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI41.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI41.NnsMsg = "入力は 0,1,2　です。"
        Me.txtSI41.NnsNextFocus = True
        Me.txtSI41.NnsOnlyChar = ""
        Me.txtSI41.NnsSelAll = True
        Me.txtSI41.Nnsﾏｲﾅｽ = False
        Me.txtSI41.Size = New System.Drawing.Size(22, 22)
        Me.txtSI41.TabIndex = 38
        Me.txtSI41.Tag = "41"
        Me.txtSI41.Text = "自動"
        Me.txtSI41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI41.Visible = False
        '
        'txtSI37
        '
        Me.txtSI37.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI37.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI37.Location = New System.Drawing.Point(670, 434)
        Me.txtSI37.MaxLength = 6
        Me.txtSI37.Name = "txtSI37"
        Me.txtSI37.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI37.NnsDecimal = 0
        Me.txtSI37.NnsDefault = ""
        Me.txtSI37.NnsErrValue = False
        Me.txtSI37.NnsExitCheck = True
        Me.txtSI37.NnsFormat = ""
        Me.txtSI37.NnsMaxByte = 6
        Me.txtSI37.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtSI37.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI37.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI37.NnsMsg = "入力は 1-999999　です。"
        Me.txtSI37.NnsNextFocus = True
        Me.txtSI37.NnsOnlyChar = ""
        Me.txtSI37.NnsSelAll = True
        Me.txtSI37.Nnsﾏｲﾅｽ = False
        Me.txtSI37.Size = New System.Drawing.Size(87, 22)
        Me.txtSI37.TabIndex = 54
        Me.txtSI37.Tag = "37"
        Me.txtSI37.Text = "10000"
        Me.txtSI37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI37.Visible = False
        '
        'txtSI42
        '
        Me.txtSI42.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI42.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI42.Location = New System.Drawing.Point(606, 332)
        Me.txtSI42.MaxLength = 1
        Me.txtSI42.Name = "txtSI42"
        Me.txtSI42.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI42.NnsDecimal = 0
        Me.txtSI42.NnsDefault = ""
        Me.txtSI42.NnsErrValue = False
        Me.txtSI42.NnsExitCheck = True
        Me.txtSI42.NnsFormat = ""
        Me.txtSI42.NnsMaxByte = 1
        Me.txtSI42.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI42.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI42.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI42.NnsMsg = "入力は 0,1　です。"
        Me.txtSI42.NnsNextFocus = True
        Me.txtSI42.NnsOnlyChar = ""
        Me.txtSI42.NnsSelAll = True
        Me.txtSI42.Nnsﾏｲﾅｽ = False
        Me.txtSI42.Size = New System.Drawing.Size(30, 22)
        Me.txtSI42.TabIndex = 39
        Me.txtSI42.Tag = "42"
        Me.txtSI42.Text = "99"
        Me.txtSI42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI42.Visible = False
        '
        'txtSI38
        '
        Me.txtSI38.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI38.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI38.Location = New System.Drawing.Point(916, 413)
        Me.txtSI38.Name = "txtSI38"
        Me.txtSI38.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI38.NnsDecimal = 0
        Me.txtSI38.NnsDefault = ""
        Me.txtSI38.NnsErrValue = False
        Me.txtSI38.NnsExitCheck = True
        Me.txtSI38.NnsFormat = ""
        Me.txtSI38.NnsMaxByte = 6
        Me.txtSI38.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 131072})
        Me.txtSI38.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI38.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ﾓｰﾄﾞ制限無し
        Me.txtSI38.NnsMsg = "入力は 0-9999.99　です。"
        Me.txtSI38.NnsNextFocus = True
        Me.txtSI38.NnsOnlyChar = ""
        Me.txtSI38.NnsSelAll = True
        Me.txtSI38.Nnsﾏｲﾅｽ = False
        Me.txtSI38.Size = New System.Drawing.Size(87, 22)
        Me.txtSI38.TabIndex = 55
        Me.txtSI38.Tag = "38"
        Me.txtSI38.Text = "9999.99"
        Me.txtSI38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI38.Visible = False
        '
        'txtSI43
        '
        Me.txtSI43.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI43.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI43.Location = New System.Drawing.Point(655, 332)
        Me.txtSI43.MaxLength = 1
        Me.txtSI43.Name = "txtSI43"
        Me.txtSI43.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI43.NnsDecimal = 0
        Me.txtSI43.NnsDefault = ""
        Me.txtSI43.NnsErrValue = False
        Me.txtSI43.NnsExitCheck = True
        Me.txtSI43.NnsFormat = ""
        Me.txtSI43.NnsMaxByte = 1
        Me.txtSI43.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI43.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI43.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI43.NnsMsg = "入力は 0,1　です。"
        Me.txtSI43.NnsNextFocus = True
        Me.txtSI43.NnsOnlyChar = ""
        Me.txtSI43.NnsSelAll = True
        Me.txtSI43.Nnsﾏｲﾅｽ = False
        Me.txtSI43.Size = New System.Drawing.Size(30, 22)
        Me.txtSI43.TabIndex = 40
        Me.txtSI43.Tag = "43"
        Me.txtSI43.Text = "s2"
        Me.txtSI43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI43.Visible = False
        '
        'txtSI39
        '
        Me.txtSI39.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI39.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI39.Location = New System.Drawing.Point(880, 248)
        Me.txtSI39.MaxLength = 2
        Me.txtSI39.Name = "txtSI39"
        Me.txtSI39.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI39.NnsDecimal = 0
        Me.txtSI39.NnsDefault = ""
        Me.txtSI39.NnsErrValue = False
        Me.txtSI39.NnsExitCheck = True
        Me.txtSI39.NnsFormat = ""
        Me.txtSI39.NnsMaxByte = 2
        Me.txtSI39.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSI39.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI39.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI39.NnsMsg = "入力は 1-99　です。"
        Me.txtSI39.NnsNextFocus = True
        Me.txtSI39.NnsOnlyChar = ""
        Me.txtSI39.NnsSelAll = True
        Me.txtSI39.Nnsﾏｲﾅｽ = False
        Me.txtSI39.Size = New System.Drawing.Size(30, 22)
        Me.txtSI39.TabIndex = 36
        Me.txtSI39.Tag = "39"
        Me.txtSI39.Text = "発注明細書"
        Me.txtSI39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI39.Visible = False
        '
        'txtSI40
        '
        Me.txtSI40.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI40.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI40.Location = New System.Drawing.Point(606, 277)
        Me.txtSI40.MaxLength = 1
        Me.txtSI40.Name = "txtSI40"
        Me.txtSI40.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI40.NnsDecimal = 0
        Me.txtSI40.NnsDefault = ""
        Me.txtSI40.NnsErrValue = False
        Me.txtSI40.NnsExitCheck = True
        Me.txtSI40.NnsFormat = ""
        Me.txtSI40.NnsMaxByte = 1
        Me.txtSI40.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI40.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI40.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI40.NnsMsg = "入力は 0,1　です。"
        Me.txtSI40.NnsNextFocus = True
        Me.txtSI40.NnsOnlyChar = ""
        Me.txtSI40.NnsSelAll = True
        Me.txtSI40.Nnsﾏｲﾅｽ = False
        Me.txtSI40.Size = New System.Drawing.Size(22, 22)
        Me.txtSI40.TabIndex = 37
        Me.txtSI40.Tag = "40"
        Me.txtSI40.Text = "和"
        Me.txtSI40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI40.Visible = False
        '
        'txtSI44
        '
        Me.txtSI44.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI44.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI44.Location = New System.Drawing.Point(700, 332)
        Me.txtSI44.MaxLength = 1
        Me.txtSI44.Name = "txtSI44"
        Me.txtSI44.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI44.NnsDecimal = 0
        Me.txtSI44.NnsDefault = ""
        Me.txtSI44.NnsErrValue = False
        Me.txtSI44.NnsExitCheck = True
        Me.txtSI44.NnsFormat = ""
        Me.txtSI44.NnsMaxByte = 1
        Me.txtSI44.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI44.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI44.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI44.NnsMsg = "入力は 0,1　です。"
        Me.txtSI44.NnsNextFocus = True
        Me.txtSI44.NnsOnlyChar = ""
        Me.txtSI44.NnsSelAll = True
        Me.txtSI44.Nnsﾏｲﾅｽ = False
        Me.txtSI44.Size = New System.Drawing.Size(30, 22)
        Me.txtSI44.TabIndex = 41
        Me.txtSI44.Tag = "44"
        Me.txtSI44.Text = "s3"
        Me.txtSI44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI44.Visible = False
        '
        'txtSI45
        '
        Me.txtSI45.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI45.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI45.Location = New System.Drawing.Point(745, 332)
        Me.txtSI45.MaxLength = 1
        Me.txtSI45.Name = "txtSI45"
        Me.txtSI45.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI45.NnsDecimal = 0
        Me.txtSI45.NnsDefault = ""
        Me.txtSI45.NnsErrValue = False
        Me.txtSI45.NnsExitCheck = True
        Me.txtSI45.NnsFormat = ""
        Me.txtSI45.NnsMaxByte = 1
        Me.txtSI45.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI45.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI45.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI45.NnsMsg = "入力は 0,1　です。"
        Me.txtSI45.NnsNextFocus = True
        Me.txtSI45.NnsOnlyChar = ""
        Me.txtSI45.NnsSelAll = True
        Me.txtSI45.Nnsﾏｲﾅｽ = False
        Me.txtSI45.Size = New System.Drawing.Size(30, 22)
        Me.txtSI45.TabIndex = 42
        Me.txtSI45.Tag = "45"
        Me.txtSI45.Text = "s4"
        Me.txtSI45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI45.Visible = False
        '
        'txtSI46
        '
        Me.txtSI46.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI46.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI46.Location = New System.Drawing.Point(790, 332)
        Me.txtSI46.MaxLength = 1
        Me.txtSI46.Name = "txtSI46"
        Me.txtSI46.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI46.NnsDecimal = 0
        Me.txtSI46.NnsDefault = ""
        Me.txtSI46.NnsErrValue = False
        Me.txtSI46.NnsExitCheck = True
        Me.txtSI46.NnsFormat = ""
        Me.txtSI46.NnsMaxByte = 1
        Me.txtSI46.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI46.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI46.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI46.NnsMsg = "入力は 0,1　です。"
        Me.txtSI46.NnsNextFocus = True
        Me.txtSI46.NnsOnlyChar = ""
        Me.txtSI46.NnsSelAll = True
        Me.txtSI46.Nnsﾏｲﾅｽ = False
        Me.txtSI46.Size = New System.Drawing.Size(30, 22)
        Me.txtSI46.TabIndex = 43
        Me.txtSI46.Tag = "46"
        Me.txtSI46.Text = "s5"
        Me.txtSI46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI46.Visible = False
        '
        'txtSI51
        '
        Me.txtSI51.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI51.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI51.Location = New System.Drawing.Point(701, 373)
        Me.txtSI51.MaxLength = 1
        Me.txtSI51.Name = "txtSI51"
        Me.txtSI51.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI51.NnsDecimal = 0
        Me.txtSI51.NnsDefault = ""
        Me.txtSI51.NnsErrValue = False
        Me.txtSI51.NnsExitCheck = True
        Me.txtSI51.NnsFormat = ""
        Me.txtSI51.NnsMaxByte = 1
        Me.txtSI51.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI51.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI51.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI51.NnsMsg = "入力は 0,1　です。"
        Me.txtSI51.NnsNextFocus = True
        Me.txtSI51.NnsOnlyChar = ""
        Me.txtSI51.NnsSelAll = True
        Me.txtSI51.Nnsﾏｲﾅｽ = False
        Me.txtSI51.Size = New System.Drawing.Size(30, 22)
        Me.txtSI51.TabIndex = 48
        Me.txtSI51.Tag = "51"
        Me.txtSI51.Text = "n3"
        Me.txtSI51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI51.Visible = False
        Me.txtSI51.WordWrap = False
        '
        'txtSI47
        '
        Me.txtSI47.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI47.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI47.Location = New System.Drawing.Point(835, 332)
        Me.txtSI47.MaxLength = 1
        Me.txtSI47.Name = "txtSI47"
        Me.txtSI47.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI47.NnsDecimal = 0
        Me.txtSI47.NnsDefault = ""
        Me.txtSI47.NnsErrValue = False
        Me.txtSI47.NnsExitCheck = True
        Me.txtSI47.NnsFormat = ""
        Me.txtSI47.NnsMaxByte = 1
        Me.txtSI47.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI47.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI47.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI47.NnsMsg = "入力は 0,1　です。"
        Me.txtSI47.NnsNextFocus = True
        Me.txtSI47.NnsOnlyChar = ""
        Me.txtSI47.NnsSelAll = True
        Me.txtSI47.Nnsﾏｲﾅｽ = False
        Me.txtSI47.Size = New System.Drawing.Size(30, 22)
        Me.txtSI47.TabIndex = 44
        Me.txtSI47.Tag = "47"
        Me.txtSI47.Text = "s6"
        Me.txtSI47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI47.Visible = False
        '
        'txtSI52
        '
        Me.txtSI52.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI52.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI52.Location = New System.Drawing.Point(746, 373)
        Me.txtSI52.MaxLength = 1
        Me.txtSI52.Name = "txtSI52"
        Me.txtSI52.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI52.NnsDecimal = 0
        Me.txtSI52.NnsDefault = ""
        Me.txtSI52.NnsErrValue = False
        Me.txtSI52.NnsExitCheck = True
        Me.txtSI52.NnsFormat = ""
        Me.txtSI52.NnsMaxByte = 1
        Me.txtSI52.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI52.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI52.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI52.NnsMsg = "入力は 0,1　です。"
        Me.txtSI52.NnsNextFocus = True
        Me.txtSI52.NnsOnlyChar = ""
        Me.txtSI52.NnsSelAll = True
        Me.txtSI52.Nnsﾏｲﾅｽ = False
        Me.txtSI52.Size = New System.Drawing.Size(30, 22)
        Me.txtSI52.TabIndex = 49
        Me.txtSI52.Tag = "52"
        Me.txtSI52.Text = "n4"
        Me.txtSI52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI52.Visible = False
        Me.txtSI52.WordWrap = False
        '
        'txtSI48
        '
        Me.txtSI48.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI48.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI48.Location = New System.Drawing.Point(880, 332)
        Me.txtSI48.MaxLength = 1
        Me.txtSI48.Name = "txtSI48"
        Me.txtSI48.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI48.NnsDecimal = 0
        Me.txtSI48.NnsDefault = ""
        Me.txtSI48.NnsErrValue = False
        Me.txtSI48.NnsExitCheck = True
        Me.txtSI48.NnsFormat = ""
        Me.txtSI48.NnsMaxByte = 1
        Me.txtSI48.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI48.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI48.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI48.NnsMsg = "入力は 0,1　です。"
        Me.txtSI48.NnsNextFocus = True
        Me.txtSI48.NnsOnlyChar = ""
        Me.txtSI48.NnsSelAll = True
        Me.txtSI48.Nnsﾏｲﾅｽ = False
        Me.txtSI48.Size = New System.Drawing.Size(30, 22)
        Me.txtSI48.TabIndex = 45
        Me.txtSI48.Tag = "48"
        Me.txtSI48.Text = "s7"
        Me.txtSI48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI48.Visible = False
        '
        'txtSI53
        '
        Me.txtSI53.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI53.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI53.Location = New System.Drawing.Point(791, 373)
        Me.txtSI53.MaxLength = 1
        Me.txtSI53.Name = "txtSI53"
        Me.txtSI53.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtSI53.NnsDecimal = 0
        Me.txtSI53.NnsDefault = ""
        Me.txtSI53.NnsErrValue = False
        Me.txtSI53.NnsExitCheck = True
        Me.txtSI53.NnsFormat = ""
        Me.txtSI53.NnsMaxByte = 1
        Me.txtSI53.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI53.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI53.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtSI53.NnsMsg = "入力は 0,1　です。"
        Me.txtSI53.NnsNextFocus = True
        Me.txtSI53.NnsOnlyChar = ""

    End Sub

End Class
