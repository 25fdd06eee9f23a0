Partial Class mFrmH1208MT
	Inherits System.Windows.Forms.Form

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
        Me.lblCD = New System.Windows.Forms.Label()
        Me.lblNM = New System.Windows.Forms.Label()
        Me.lblSI5 = New System.Windows.Forms.Label()
        Me.lblSI6 = New System.Windows.Forms.Label()
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel()
        Me.lblMemo = New System.Windows.Forms.Label()
        Me.CntHP = New cntHaedPanel.cntHeadPanel()
        Me.lbl処理区分 = New System.Windows.Forms.Label()
        Me.txtSI6 = New NnsTextBox.NnsTextBox()
        Me.txtNM = New NnsTextBox.NnsTextBox()
        Me.txtCD = New NnsTextBox.NnsTextBox()
        Me.lbl2CD = New System.Windows.Forms.Label()
        Me.lblKANA = New System.Windows.Forms.Label()
        Me.txtSI5 = New NnsTextBox.NnsTextBox()
        Me.lbl2LEVELNO = New System.Windows.Forms.Label()
        Me.txtSI7 = New NnsTextBox.NnsTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblSI7 = New System.Windows.Forms.Label()
        Me.txtSI8 = New NnsTextBox.NnsTextBox()
        Me.lblSI8 = New System.Windows.Forms.Label()
        Me.txtSI9 = New NnsTextBox.NnsTextBox()
        Me.lblSI9 = New System.Windows.Forms.Label()
        Me.txtSI10 = New NnsTextBox.NnsTextBox()
        Me.lblSI10 = New System.Windows.Forms.Label()
        Me.txtSI11 = New NnsTextBox.NnsTextBox()
        Me.lblSI11 = New System.Windows.Forms.Label()
        Me.txtSI12 = New NnsTextBox.NnsTextBox()
        Me.lblSI33 = New System.Windows.Forms.Label()
        Me.lblSI32 = New System.Windows.Forms.Label()
        Me.lbl2SI15 = New System.Windows.Forms.Label()
        Me.lblSI31 = New System.Windows.Forms.Label()
        Me.lblSI30 = New System.Windows.Forms.Label()
        Me.txtSI15 = New NnsTextBox.NnsTextBox()
        Me.lblSI29 = New System.Windows.Forms.Label()
        Me.txtSI14 = New NnsTextBox.NnsTextBox()
        Me.lblSI26 = New System.Windows.Forms.Label()
        Me.txtSI13 = New NnsTextBox.NnsTextBox()
        Me.lblSI34 = New System.Windows.Forms.Label()
        Me.lblSI14 = New System.Windows.Forms.Label()
        Me.txtSI21 = New NnsTextBox.NnsTextBox()
        Me.txtSI22 = New NnsTextBox.NnsTextBox()
        Me.txtSI23 = New NnsTextBox.NnsTextBox()
        Me.txtSI24 = New NnsTextBox.NnsTextBox()
        Me.txtSI25 = New NnsTextBox.NnsTextBox()
        Me.txtSI26 = New NnsTextBox.NnsTextBox()
        Me.txtSI27 = New NnsTextBox.NnsTextBox()
        Me.txtSI28 = New NnsTextBox.NnsTextBox()
        Me.txtSI29 = New NnsTextBox.NnsTextBox()
        Me.txtSI30_11 = New NnsTextBox.NnsTextBox()
        Me.txtSI31 = New NnsTextBox.NnsTextBox()
        Me.txtSI32 = New NnsTextBox.NnsTextBox()
        Me.txtSI33 = New NnsTextBox.NnsTextBox()
        Me.txtSI34 = New NnsTextBox.NnsTextBox()
        Me.txtSI35 = New NnsTextBox.NnsTextBox()
        Me.txtSI36 = New NnsTextBox.NnsTextBox()
        Me.txtSI41 = New NnsTextBox.NnsTextBox()
        Me.txtSI37 = New NnsTextBox.NnsTextBox()
        Me.txtSI42 = New NnsTextBox.NnsTextBox()
        Me.txtSI38 = New NnsTextBox.NnsTextBox()
        Me.txtSI43 = New NnsTextBox.NnsTextBox()
        Me.txtSI39 = New NnsTextBox.NnsTextBox()
        Me.txtSI40 = New NnsTextBox.NnsTextBox()
        Me.txtSI44 = New NnsTextBox.NnsTextBox()
        Me.txtSI45 = New NnsTextBox.NnsTextBox()
        Me.txtSI46 = New NnsTextBox.NnsTextBox()
        Me.txtSI51 = New NnsTextBox.NnsTextBox()
        Me.txtSI47 = New NnsTextBox.NnsTextBox()
        Me.txtSI52 = New NnsTextBox.NnsTextBox()
        Me.txtSI48 = New NnsTextBox.NnsTextBox()
        Me.txtSI53 = New NnsTextBox.NnsTextBox()
        Me.txtSI49 = New NnsTextBox.NnsTextBox()
        Me.txtSI50 = New NnsTextBox.NnsTextBox()
        Me.txtSI54 = New NnsTextBox.NnsTextBox()
        Me.txtSI55 = New NnsTextBox.NnsTextBox()
        Me.lblSI28 = New System.Windows.Forms.Label()
        Me.txtKANA = New NnsTextBox.NnsTextBox()
        Me.lblSI23 = New System.Windows.Forms.Label()
        Me.lblSI24 = New System.Windows.Forms.Label()
        Me.lblSI15 = New System.Windows.Forms.Label()
        Me.lblSI21 = New System.Windows.Forms.Label()
        Me.lblSI35 = New System.Windows.Forms.Label()
        Me.lblSI39 = New System.Windows.Forms.Label()
        Me.lblSI42 = New System.Windows.Forms.Label()
        Me.lblSI49 = New System.Windows.Forms.Label()
        Me.lblSI13 = New System.Windows.Forms.Label()
        Me.lblSI12 = New System.Windows.Forms.Label()
        Me.lblSI40 = New System.Windows.Forms.Label()
        Me.lblSI41 = New System.Windows.Forms.Label()
        Me.lblT1 = New System.Windows.Forms.Label()
        Me.lblT2 = New System.Windows.Forms.Label()
        Me.lblT3 = New System.Windows.Forms.Label()
        Me.lblT4 = New System.Windows.Forms.Label()
        Me.lblT5 = New System.Windows.Forms.Label()
        Me.lblT6 = New System.Windows.Forms.Label()
        Me.lblT7 = New System.Windows.Forms.Label()
        Me.lblSI22 = New System.Windows.Forms.Label()
        Me.lblSI36 = New System.Windows.Forms.Label()
        Me.lbl2SI36 = New System.Windows.Forms.Label()
        Me.lblSｻｲｸﾙ = New System.Windows.Forms.Label()
        Me.lbl2SI29 = New System.Windows.Forms.Label()
        Me.lblSI37 = New System.Windows.Forms.Label()
        Me.lblSI38 = New System.Windows.Forms.Label()
        Me.txtSI16 = New NnsTextBox.NnsTextBox()
        Me.txtSI17 = New NnsTextBox.NnsTextBox()
        Me.txtSI18 = New NnsTextBox.NnsTextBox()
        Me.txtSI19 = New NnsTextBox.NnsTextBox()
        Me.txtSI20 = New NnsTextBox.NnsTextBox()
        Me.lbl2SI24 = New System.Windows.Forms.Label()
        Me.lbl2SI23 = New System.Windows.Forms.Label()
        Me.txtSI56 = New NnsTextBox.NnsTextBox()
        Me.lblSI56 = New System.Windows.Forms.Label()
        Me.lbl2SI14 = New System.Windows.Forms.Label()
        Me.lbl2SI35 = New System.Windows.Forms.Label()
        Me.lbl2SI40 = New System.Windows.Forms.Label()
        Me.lbl2SI41 = New System.Windows.Forms.Label()
        Me.lblＮｻｲｸﾙ = New System.Windows.Forms.Label()
        Me.txtSI30 = New NnsTextBox.NnsTextBox()
        Me.lblCYOUAINM = New System.Windows.Forms.Label()
        Me.lblCYOUAI = New System.Windows.Forms.Label()
        Me.txtCYOUAICD = New NnsTextBox.NnsTextBox()
        Me.txtSI63 = New NnsTextBox.NnsTextBox()
        Me.txtSI62 = New NnsTextBox.NnsTextBox()
        Me.txtSI61 = New NnsTextBox.NnsTextBox()
        Me.txtSI60 = New NnsTextBox.NnsTextBox()
        Me.txtSI59 = New NnsTextBox.NnsTextBox()
        Me.txtSI58 = New NnsTextBox.NnsTextBox()
        Me.lbl2SI58 = New System.Windows.Forms.Label()
        Me.lblSI58 = New System.Windows.Forms.Label()
        Me.txtSI64 = New NnsTextBox.NnsTextBox()
        Me.lblSI64 = New System.Windows.Forms.Label()
        Me.txtSI65 = New NnsTextBox.NnsTextBox()
        Me.lblSI65 = New System.Windows.Forms.Label()
        Me.txtSI66 = New NnsTextBox.NnsTextBox()
        Me.lbl2SI66 = New System.Windows.Forms.Label()
        Me.lblSI66 = New System.Windows.Forms.Label()
        Me.txtSI67 = New NnsTextBox.NnsTextBox()
        Me.lblSI67 = New System.Windows.Forms.Label()
        Me.lbl2SI36_石丸 = New System.Windows.Forms.Label()
        Me.txtSI83 = New NnsTextBox.NnsTextBox()
        Me.lblSI83 = New System.Windows.Forms.Label()
        Me.txtSI84 = New NnsTextBox.NnsTextBox()
        Me.lbl2SI84 = New System.Windows.Forms.Label()
        Me.lblSI84 = New System.Windows.Forms.Label()
        Me.txtSI85 = New NnsTextBox.NnsTextBox()
        Me.lbl2SI85 = New System.Windows.Forms.Label()
        Me.lblSI85 = New System.Windows.Forms.Label()
        Me.lblLastDisp = New System.Windows.Forms.Label()
        Me.lblLastSiireDate = New System.Windows.Forms.Label()
        Me.txtMemo1 = New NnsTextBox.NnsTextBox()
        Me.lblMemo1 = New System.Windows.Forms.Label()
        Me.txtMemo2 = New NnsTextBox.NnsTextBox()
        Me.lblMemo2 = New System.Windows.Forms.Label()
        Me.lblSI89 = New System.Windows.Forms.Label()
        Me.txtSI89 = New NnsTextBox.NnsTextBox()
        Me.txtHTAX = New NnsTextBox.NnsTextBox()
        Me.lblHTAX = New System.Windows.Forms.Label()
        Me.lblHtaxMemo = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblCD
        '
        Me.lblCD.BackColor = System.Drawing.Color.Transparent
        Me.lblCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCD.Location = New System.Drawing.Point(0, 120)
        Me.lblCD.Name = "lblCD"
        Me.lblCD.Size = New System.Drawing.Size(152, 22)
        Me.lblCD.TabIndex = 0
        Me.lblCD.Text = "仕入先*:"
        Me.lblCD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNM
        '
        Me.lblNM.BackColor = System.Drawing.Color.Transparent
        Me.lblNM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNM.Location = New System.Drawing.Point(-3, 143)
        Me.lblNM.Name = "lblNM"
        Me.lblNM.Size = New System.Drawing.Size(152, 22)
        Me.lblNM.TabIndex = 0
        Me.lblNM.Text = "仕入先名（漢字）:"
        Me.lblNM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNM.Visible = False
        '
        'lblSI5
        '
        Me.lblSI5.BackColor = System.Drawing.Color.Transparent
        Me.lblSI5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI5.Location = New System.Drawing.Point(-3, 190)
        Me.lblSI5.Name = "lblSI5"
        Me.lblSI5.Size = New System.Drawing.Size(152, 22)
        Me.lblSI5.TabIndex = 0
        Me.lblSI5.Text = "代表者名:"
        Me.lblSI5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI5.Visible = False
        '
        'lblSI6
        '
        Me.lblSI6.BackColor = System.Drawing.Color.Transparent
        Me.lblSI6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI6.Location = New System.Drawing.Point(8, 209)
        Me.lblSI6.Name = "lblSI6"
        Me.lblSI6.Size = New System.Drawing.Size(152, 22)
        Me.lblSI6.TabIndex = 0
        Me.lblSI6.Text = "郵便番号："
        Me.lblSI6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI6.Visible = False
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(0, 616)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1012, 100)
        Me.CntFP.TabIndex = 0
        Me.CntFP.TabStop = False
        '
        'lblMemo
        '
        Me.lblMemo.BackColor = System.Drawing.Color.Transparent
        Me.lblMemo.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMemo.ForeColor = System.Drawing.Color.Blue
        Me.lblMemo.Location = New System.Drawing.Point(0, 594)
        Me.lblMemo.Name = "lblMemo"
        Me.lblMemo.Size = New System.Drawing.Size(996, 24)
        Me.lblMemo.TabIndex = 0
        Me.lblMemo.Text = "コードを入力してください　１－999999"
        Me.lblMemo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CntHP
        '
        Me.CntHP.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CntHP.Location = New System.Drawing.Point(0, -4)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1012, 96)
        Me.CntHP.TabIndex = 0
        Me.CntHP.TabStop = False
        '
        'lbl処理区分
        '
        Me.lbl処理区分.BackColor = System.Drawing.Color.LightGreen
        Me.lbl処理区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl処理区分.Location = New System.Drawing.Point(5, 59)
        Me.lbl処理区分.Name = "lbl処理区分"
        Me.lbl処理区分.Size = New System.Drawing.Size(256, 32)
        Me.lbl処理区分.TabIndex = 0
        '
        'txtSI6
        '
        Me.txtSI6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI6.Location = New System.Drawing.Point(161, 209)
        Me.txtSI6.MaxLength = 7
        Me.txtSI6.Name = "txtSI6"
        Me.txtSI6.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtSI6.NnsDecimal = CType(0, Short)
        Me.txtSI6.NnsDefault = ""
        Me.txtSI6.NnsErrValue = False
        Me.txtSI6.NnsExitCheck = True
        Me.txtSI6.NnsFormat = ""
        Me.txtSI6.NnsMaxByte = 8
        Me.txtSI6.NnsMaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtSI6.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI6.NnsMode = CType(0, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtSI6.NnsMsg = ""
        Me.txtSI6.NnsNextFocus = True
        Me.txtSI6.NnsOnlyChar = "0123456789"
        Me.txtSI6.NnsSelAll = True
        Me.txtSI6.Nnsﾏｲﾅｽ = False
        Me.txtSI6.Size = New System.Drawing.Size(78, 22)
        Me.txtSI6.TabIndex = 6
        Me.txtSI6.Tag = "6"
        Me.txtSI6.Text = "999-1234"
        Me.txtSI6.Visible = False
        '
        'txtNM
        '
        Me.txtNM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNM.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNM.Location = New System.Drawing.Point(161, 143)
        Me.txtNM.MaxLength = 20
        Me.txtNM.Name = "txtNM"
        Me.txtNM.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtNM.NnsDecimal = CType(0, Short)
        Me.txtNM.NnsDefault = ""
        Me.txtNM.NnsErrValue = False
        Me.txtNM.NnsExitCheck = True
        Me.txtNM.NnsFormat = ""
        Me.txtNM.NnsMaxByte = F郵便
        Me.txtNM.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtNM.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNM.NnsMode = CType(4, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtNM.NnsMsg = ""
        Me.txtNM.NnsNextFocus = True
        Me.txtNM.NnsOnlyChar = ""
        Me.txtNM.NnsSelAll = True
        Me.txtNM.Nnsﾏｲﾅｽ = False
        Me.txtNM.Size = New System.Drawing.Size(324, 22)
        Me.txtNM.TabIndex = 3
        Me.txtNM.Tag = "3"
        Me.txtNM.Text = "ＡＢＣＤＥ１２３４５ＡＢＣＤＥ１２３４５"
        Me.txtNM.Visible = False
        '
        'txtCD
        '
        Me.txtCD.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCD.HideSelection = False
        Me.txtCD.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtCD.Location = New System.Drawing.Point(160, 120)
        Me.txtCD.MaxLength = 6
        Me.txtCD.Name = "txtCD"
        Me.txtCD.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtCD.NnsDecimal = CType(0, Short)
        Me.txtCD.NnsDefault = ""
        Me.txtCD.NnsErrValue = False
        Me.txtCD.NnsExitCheck = True
        Me.txtCD.NnsFormat = ""
        Me.txtCD.NnsMaxByte = 6
        Me.txtCD.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtCD.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtCD.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtCD.NnsMsg = "入力は 1-999999 です。"
        Me.txtCD.NnsNextFocus = True
        Me.txtCD.NnsOnlyChar = ""
        Me.txtCD.NnsSelAll = True
        Me.txtCD.Nnsﾏｲﾅｽ = False
        Me.txtCD.Size = New System.Drawing.Size(60, 22)
        Me.txtCD.TabIndex = 2
        Me.txtCD.Tag = "2"
        Me.txtCD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl2CD
        '
        Me.lbl2CD.BackColor = System.Drawing.Color.Transparent
        Me.lbl2CD.ForeColor = System.Drawing.Color.Gray
        Me.lbl2CD.Location = New System.Drawing.Point(240, 96)
        Me.lbl2CD.Name = "lbl2CD"
        Me.lbl2CD.Size = New System.Drawing.Size(220, 22)
        Me.lbl2CD.TabIndex = 0
        Me.lbl2CD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKANA
        '
        Me.lblKANA.BackColor = System.Drawing.Color.Transparent
        Me.lblKANA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKANA.Location = New System.Drawing.Point(-3, 164)
        Me.lblKANA.Name = "lblKANA"
        Me.lblKANA.Size = New System.Drawing.Size(152, 22)
        Me.lblKANA.TabIndex = 6
        Me.lblKANA.Text = "　　　　（仮名）:"
        Me.lblKANA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblKANA.Visible = False
        '
        'txtSI5
        '
        Me.txtSI5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSI5.Location = New System.Drawing.Point(161, 187)
        Me.txtSI5.MaxLength = 20
        Me.txtSI5.Name = "txtSI5"
        Me.txtSI5.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtSI5.NnsDecimal = CType(0, Short)
        Me.txtSI5.NnsDefault = ""
        Me.txtSI5.NnsErrValue = False
        Me.txtSI5.NnsExitCheck = True
        Me.txtSI5.NnsFormat = ""
        Me.txtSI5.NnsMaxByte = F郵便
        Me.txtSI5.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtSI5.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI5.NnsMode = CType(4, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtSI5.NnsMsg = ""
        Me.txtSI5.NnsNextFocus = True
        Me.txtSI5.NnsOnlyChar = ""
        Me.txtSI5.NnsSelAll = True
        Me.txtSI5.Nnsﾏｲﾅｽ = False
        Me.txtSI5.Size = New System.Drawing.Size(256, 22)
        Me.txtSI5.TabIndex = 5
        Me.txtSI5.Tag = "5"
        Me.txtSI5.Text = "代表者"
        Me.txtSI5.Visible = False
        '
        'lbl2LEVELNO
        '
        Me.lbl2LEVELNO.BackColor = System.Drawing.Color.Transparent
        Me.lbl2LEVELNO.ForeColor = System.Drawing.Color.Gray
        Me.lbl2LEVELNO.Location = New System.Drawing.Point(211, 248)
        Me.lbl2LEVELNO.Name = "lbl2LEVELNO"
        Me.lbl2LEVELNO.Size = New System.Drawing.Size(272, 22)
        Me.lbl2LEVELNO.TabIndex = 0
        Me.lbl2LEVELNO.Text = " "
        Me.lbl2LEVELNO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2LEVELNO.Visible = False
        '
        'txtSI7
        '
        Me.txtSI7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI7.Location = New System.Drawing.Point(161, 231)
        Me.txtSI7.Name = "txtSI7"
        Me.txtSI7.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtSI7.NnsDecimal = CType(0, Short)
        Me.txtSI7.NnsDefault = ""
        Me.txtSI7.NnsErrValue = False
        Me.txtSI7.NnsExitCheck = True
        Me.txtSI7.NnsFormat = ""
        Me.txtSI7.NnsMaxByte = 50
        Me.txtSI7.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtSI7.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI7.NnsMode = CType(4, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtSI7.NnsMsg = ""
        Me.txtSI7.NnsNextFocus = True
        Me.txtSI7.NnsOnlyChar = ""
        Me.txtSI7.NnsSelAll = True
        Me.txtSI7.Nnsﾏｲﾅｽ = False
        Me.txtSI7.Size = New System.Drawing.Size(283, 22)
        Me.txtSI7.TabIndex = 8
        Me.txtSI7.Tag = "7"
        Me.txtSI7.Text = "住所1"
        Me.txtSI7.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 268)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(152, 22)
        Me.Label3.TabIndex = 11
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Visible = False
        '
        'lblSI7
        '
        Me.lblSI7.BackColor = System.Drawing.Color.Transparent
        Me.lblSI7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI7.Location = New System.Drawing.Point(-3, 231)
        Me.lblSI7.Name = "lblSI7"
        Me.lblSI7.Size = New System.Drawing.Size(152, 22)
        Me.lblSI7.TabIndex = 12
        Me.lblSI7.Text = "住所1："
        Me.lblSI7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI7.Visible = False
        '
        'txtSI8
        '
        Me.txtSI8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI8.Location = New System.Drawing.Point(161, 253)
        Me.txtSI8.Name = "txtSI8"
        Me.txtSI8.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtSI8.NnsDecimal = CType(0, Short)
        Me.txtSI8.NnsDefault = ""
        Me.txtSI8.NnsErrValue = False
        Me.txtSI8.NnsExitCheck = True
        Me.txtSI8.NnsFormat = ""
        Me.txtSI8.NnsMaxByte = 50
        Me.txtSI8.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtSI8.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI8.NnsMode = CType(4, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtSI8.NnsMsg = ""
        Me.txtSI8.NnsNextFocus = True
        Me.txtSI8.NnsOnlyChar = ""
        Me.txtSI8.NnsSelAll = True
        Me.txtSI8.Nnsﾏｲﾅｽ = False
        Me.txtSI8.Size = New System.Drawing.Size(283, 22)
        Me.txtSI8.TabIndex = 9
        Me.txtSI8.Tag = "8"
        Me.txtSI8.Text = "住所2"
        Me.txtSI8.Visible = False
        '
        'lblSI8
        '
        Me.lblSI8.BackColor = System.Drawing.Color.Transparent
        Me.lblSI8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI8.Location = New System.Drawing.Point(-3, 253)
        Me.lblSI8.Name = "lblSI8"
        Me.lblSI8.Size = New System.Drawing.Size(152, 22)
        Me.lblSI8.TabIndex = 15
        Me.lblSI8.Text = "住所2："
        Me.lblSI8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI8.Visible = False
        '
        'txtSI9
        '
        Me.txtSI9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI9.Location = New System.Drawing.Point(161, 283)
        Me.txtSI9.Name = "txtSI9"
        Me.txtSI9.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtSI9.NnsDecimal = CType(0, Short)
        Me.txtSI9.NnsDefault = ""
        Me.txtSI9.NnsErrValue = False
        Me.txtSI9.NnsExitCheck = True
        Me.txtSI9.NnsFormat = ""
        Me.txtSI9.NnsMaxByte = 15
        Me.txtSI9.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtSI9.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI9.NnsMode = CType(4, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtSI9.NnsMsg = ""
        Me.txtSI9.NnsNextFocus = True
        Me.txtSI9.NnsOnlyChar = ""
        Me.txtSI9.NnsSelAll = True
        Me.txtSI9.Nnsﾏｲﾅｽ = False
        Me.txtSI9.Size = New System.Drawing.Size(163, 22)
        Me.txtSI9.TabIndex = 10
        Me.txtSI9.Tag = "9"
        Me.txtSI9.Text = "03-1254-1234"
        Me.txtSI9.Visible = False
        '
        'lblSI9
        '
        Me.lblSI9.BackColor = System.Drawing.Color.Transparent
        Me.lblSI9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI9.Location = New System.Drawing.Point(-3, 283)
        Me.lblSI9.Name = "lblSI9"
        Me.lblSI9.Size = New System.Drawing.Size(152, 22)
        Me.lblSI9.TabIndex = 18
        Me.lblSI9.Text = "電話番号："
        Me.lblSI9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI9.Visible = False
        '
        'txtSI10
        '
        Me.txtSI10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI10.Location = New System.Drawing.Point(161, 305)
        Me.txtSI10.MaxLength = 15
        Me.txtSI10.Name = "txtSI10"
        Me.txtSI10.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtSI10.NnsDecimal = CType(0, Short)
        Me.txtSI10.NnsDefault = ""
        Me.txtSI10.NnsErrValue = False
        Me.txtSI10.NnsExitCheck = True
        Me.txtSI10.NnsFormat = ""
        Me.txtSI10.NnsMaxByte = 15
        Me.txtSI10.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtSI10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI10.NnsMode = CType(3, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtSI10.NnsMsg = ""
        Me.txtSI10.NnsNextFocus = True
        Me.txtSI10.NnsOnlyChar = ""
        Me.txtSI10.NnsSelAll = True
        Me.txtSI10.Nnsﾏｲﾅｽ = False
        Me.txtSI10.Size = New System.Drawing.Size(161, 22)
        Me.txtSI10.TabIndex = 11
        Me.txtSI10.Tag = "10"
        Me.txtSI10.Text = "ファックス"
        Me.txtSI10.Visible = False
        '
        'lblSI10
        '
        Me.lblSI10.BackColor = System.Drawing.Color.Transparent
        Me.lblSI10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI10.Location = New System.Drawing.Point(-3, 305)
        Me.lblSI10.Name = "lblSI10"
        Me.lblSI10.Size = New System.Drawing.Size(152, 22)
        Me.lblSI10.TabIndex = 24
        Me.lblSI10.Text = "FAX番号："
        Me.lblSI10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI10.Visible = False
        '
        'txtSI11
        '
        Me.txtSI11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI11.Location = New System.Drawing.Point(161, 327)
        Me.txtSI11.MaxLength = 50
        Me.txtSI11.Name = "txtSI11"
        Me.txtSI11.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtSI11.NnsDecimal = CType(0, Short)
        Me.txtSI11.NnsDefault = ""
        Me.txtSI11.NnsErrValue = False
        Me.txtSI11.NnsExitCheck = True
        Me.txtSI11.NnsFormat = ""
        Me.txtSI11.NnsMaxByte = 15
        Me.txtSI11.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtSI11.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI11.NnsMode = CType(4, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtSI11.NnsMsg = ""
        Me.txtSI11.NnsNextFocus = True
        Me.txtSI11.NnsOnlyChar = ""
        Me.txtSI11.NnsSelAll = True
        Me.txtSI11.Nnsﾏｲﾅｽ = False
        Me.txtSI11.Size = New System.Drawing.Size(324, 22)
        Me.txtSI11.TabIndex = 12
        Me.txtSI11.Tag = "11"
        Me.txtSI11.Text = "ﾒｰﾙ"
        Me.txtSI11.Visible = False
        '
        'lblSI11
        '
        Me.lblSI11.BackColor = System.Drawing.Color.Transparent
        Me.lblSI11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI11.Location = New System.Drawing.Point(-3, 327)
        Me.lblSI11.Name = "lblSI11"
        Me.lblSI11.Size = New System.Drawing.Size(152, 22)
        Me.lblSI11.TabIndex = 27
        Me.lblSI11.Text = "ﾒｰﾙ："
        Me.lblSI11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI11.Visible = False
        '
        'txtSI12
        '
        Me.txtSI12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI12.Location = New System.Drawing.Point(387, 210)
        Me.txtSI12.Name = "txtSI12"
        Me.txtSI12.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtSI12.NnsDecimal = CType(0, Short)
        Me.txtSI12.NnsDefault = ""
        Me.txtSI12.NnsErrValue = False
        Me.txtSI12.NnsExitCheck = True
        Me.txtSI12.NnsFormat = ""
        Me.txtSI12.NnsMaxByte = 2
        Me.txtSI12.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSI12.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI12.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtSI12.NnsMsg = ""
        Me.txtSI12.NnsNextFocus = True
        Me.txtSI12.NnsOnlyChar = ""
        Me.txtSI12.NnsSelAll = True
        Me.txtSI12.Nnsﾏｲﾅｽ = False
        Me.txtSI12.Size = New System.Drawing.Size(30, 22)
        Me.txtSI12.TabIndex = 7
        Me.txtSI12.Tag = "12"
        Me.txtSI12.Text = "99"
        Me.txtSI12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI12.Visible = False
        '
        'lblSI33
        '
        Me.lblSI33.BackColor = System.Drawing.Color.Transparent
        Me.lblSI33.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI33.Location = New System.Drawing.Point(-3, 483)
        Me.lblSI33.Name = "lblSI33"
        Me.lblSI33.Size = New System.Drawing.Size(152, 22)
        Me.lblSI33.TabIndex = 48
        Me.lblSI33.Text = "手数料（3万以上）："
        Me.lblSI33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI33.Visible = False
        '
        'lblSI32
        '
        Me.lblSI32.BackColor = System.Drawing.Color.Transparent
        Me.lblSI32.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI32.Location = New System.Drawing.Point(-3, 461)
        Me.lblSI32.Name = "lblSI32"
        Me.lblSI32.Size = New System.Drawing.Size(152, 22)
        Me.lblSI32.TabIndex = 42
        Me.lblSI32.Text = "カナ："
        Me.lblSI32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI32.Visible = False
        '
        'lbl2SI15
        '
        Me.lbl2SI15.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI15.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI15.Location = New System.Drawing.Point(854, 192)
        Me.lbl2SI15.Name = "lbl2SI15"
        Me.lbl2SI15.Size = New System.Drawing.Size(76, 22)
        Me.lbl2SI15.TabIndex = 40
        Me.lbl2SI15.Text = " 99：月末　"
        Me.lbl2SI15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI15.Visible = False
        '
        'lblSI31
        '
        Me.lblSI31.BackColor = System.Drawing.Color.Transparent
        Me.lblSI31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI31.Location = New System.Drawing.Point(-3, 441)
        Me.lblSI31.Name = "lblSI31"
        Me.lblSI31.Size = New System.Drawing.Size(152, 22)
        Me.lblSI31.TabIndex = 39
        Me.lblSI31.Text = "名義人　氏名："
        Me.lblSI31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI31.Visible = False
        '
        'lblSI30
        '
        Me.lblSI30.BackColor = System.Drawing.Color.Transparent
        Me.lblSI30.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI30.Location = New System.Drawing.Point(235, 411)
        Me.lblSI30.Name = "lblSI30"
        Me.lblSI30.Size = New System.Drawing.Size(152, 20)
        Me.lblSI30.TabIndex = 36
        Me.lblSI30.Text = "口座番号："
        Me.lblSI30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI30.Visible = False
        '
        'txtSI15
        '
        Me.txtSI15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI15.Location = New System.Drawing.Point(606, 193)
        Me.txtSI15.Name = "txtSI15"
        Me.txtSI15.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtSI15.NnsDecimal = CType(0, Short)
        Me.txtSI15.NnsDefault = "0"
        Me.txtSI15.NnsErrValue = False
        Me.txtSI15.NnsExitCheck = True
        Me.txtSI15.NnsFormat = ""
        Me.txtSI15.NnsMaxByte = 2
        Me.txtSI15.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSI15.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI15.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtSI15.NnsMsg = ""
        Me.txtSI15.NnsNextFocus = True
        Me.txtSI15.NnsOnlyChar = ""
        Me.txtSI15.NnsSelAll = True
        Me.txtSI15.Nnsﾏｲﾅｽ = False
        Me.txtSI15.Size = New System.Drawing.Size(30, 22)
        Me.txtSI15.TabIndex = 26
        Me.txtSI15.Tag = "15"
        Me.txtSI15.Text = "99"
        Me.txtSI15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI15.Visible = False
        '
        'lblSI29
        '
        Me.lblSI29.BackColor = System.Drawing.Color.Transparent
        Me.lblSI29.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI29.Location = New System.Drawing.Point(-3, 411)
        Me.lblSI29.Name = "lblSI29"
        Me.lblSI29.Size = New System.Drawing.Size(152, 22)
        Me.lblSI29.TabIndex = 33
        Me.lblSI29.Text = "口座区分："
        Me.lblSI29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI29.Visible = False
        '
        'txtSI14
        '
        Me.txtSI14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI14.Location = New System.Drawing.Point(606, 113)
        Me.txtSI14.Name = "txtSI14"
        Me.txtSI14.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtSI14.NnsDecimal = CType(0, Short)
        Me.txtSI14.NnsDefault = ""
        Me.txtSI14.NnsErrValue = False
        Me.txtSI14.NnsExitCheck = True
        Me.txtSI14.NnsFormat = ""
        Me.txtSI14.NnsMaxByte = 1
        Me.txtSI14.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSI14.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI14.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtSI14.NnsMsg = "入力は 0,1,2　です。"
        Me.txtSI14.NnsNextFocus = True
        Me.txtSI14.NnsOnlyChar = ""
        Me.txtSI14.NnsSelAll = True
        Me.txtSI14.Nnsﾏｲﾅｽ = False
        Me.txtSI14.Size = New System.Drawing.Size(22, 22)
        Me.txtSI14.TabIndex = 23
        Me.txtSI14.Tag = "14"
        Me.txtSI14.Text = "9"
        Me.txtSI14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI14.Visible = False
        '
        'lblSI26
        '
        Me.lblSI26.BackColor = System.Drawing.Color.Transparent
        Me.lblSI26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI26.Location = New System.Drawing.Point(-3, 363)
        Me.lblSI26.Name = "lblSI26"
        Me.lblSI26.Size = New System.Drawing.Size(152, 22)
        Me.lblSI26.TabIndex = 30
        Me.lblSI26.Text = "振込先　銀行："
        Me.lblSI26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI26.Visible = False
        '
        'txtSI13
        '
        Me.txtSI13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI13.Location = New System.Drawing.Point(668, 409)
        Me.txtSI13.MaxLength = 5
        Me.txtSI13.Name = "txtSI13"
        Me.txtSI13.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtSI13.NnsDecimal = CType(0, Short)
        Me.txtSI13.NnsDefault = ""
        Me.txtSI13.NnsErrValue = False
        Me.txtSI13.NnsExitCheck = True
        Me.txtSI13.NnsFormat = "#,##0.#0 %"
        Me.txtSI13.NnsMaxByte = 5
        Me.txtSI13.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtSI13.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI13.NnsMode = CType(0, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtSI13.NnsMsg = ""
        Me.txtSI13.NnsNextFocus = True
        Me.txtSI13.NnsOnlyChar = ""
        Me.txtSI13.NnsSelAll = True
        Me.txtSI13.Nnsﾏｲﾅｽ = False
        Me.txtSI13.Size = New System.Drawing.Size(91, 22)
        Me.txtSI13.TabIndex = 53
        Me.txtSI13.Tag = "13"
        Me.txtSI13.Text = "99.99"
        Me.txtSI13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI13.Visible = False
        '
        'lblSI34
        '
        Me.lblSI34.BackColor = System.Drawing.Color.Transparent
        Me.lblSI34.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI34.Location = New System.Drawing.Point(11, 495)
        Me.lblSI34.Name = "lblSI34"
        Me.lblSI34.Size = New System.Drawing.Size(152, 22)
        Me.lblSI34.TabIndex = 51
        Me.lblSI34.Text = "（3万未満）："
        Me.lblSI34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI34.Visible = False
        '
        'lblSI14
        '
        Me.lblSI14.BackColor = System.Drawing.Color.Transparent
        Me.lblSI14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI14.Location = New System.Drawing.Point(446, 112)
        Me.lblSI14.Name = "lblSI14"
        Me.lblSI14.Size = New System.Drawing.Size(152, 22)
        Me.lblSI14.TabIndex = 54
        Me.lblSI14.Text = "総額仕入先："
        Me.lblSI14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI14.Visible = False
        '
        'txtSI21
        '
        Me.txtSI21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI21.Location = New System.Drawing.Point(606, 221)
        Me.txtSI21.Name = "txtSI21"
        Me.txtSI21.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtSI21.NnsDecimal = CType(0, Short)
        Me.txtSI21.NnsDefault = ""
        Me.txtSI21.NnsErrValue = False
        Me.txtSI21.NnsExitCheck = True
        Me.txtSI21.NnsFormat = ""
        Me.txtSI21.NnsMaxByte = 2
        Me.txtSI21.NnsMaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtSI21.NnsMinValue = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.txtSI21.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtSI21.NnsMsg = "入力は 1-12"
        Me.txtSI21.NnsNextFocus = True
        Me.txtSI21.NnsOnlyChar = ""
        Me.txtSI21.NnsSelAll = True
        Me.txtSI21.Nnsﾏｲﾅｽ = False
        Me.txtSI21.Size = New System.Drawing.Size(30, 22)
        Me.txtSI21.TabIndex = 32
        Me.txtSI21.Tag = "21"
        Me.txtSI21.Text = "遅れ月"
        Me.txtSI21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI21.Visible = False
        '
        'txtSI22
        '
        Me.txtSI22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI22.Location = New System.Drawing.Point(689, 220)
        Me.txtSI22.Name = "txtSI22"
        Me.txtSI22.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtSI22.NnsDecimal = CType(0, Short)
        Me.txtSI22.NnsDefault = "1"
        Me.txtSI22.NnsErrValue = False
        Me.txtSI22.NnsExitCheck = True
        Me.txtSI22.NnsFormat = ""
        Me.txtSI22.NnsMaxByte = 2
        Me.txtSI22.NnsMaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtSI22.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI22.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtSI22.NnsMsg = "入力は 1-31　です。"
        Me.txtSI22.NnsNextFocus = True
        Me.txtSI22.NnsOnlyChar = ""
        Me.txtSI22.NnsSelAll = True
        Me.txtSI22.Nnsﾏｲﾅｽ = False
        Me.txtSI22.Size = New System.Drawing.Size(30, 22)
        Me.txtSI22.TabIndex = 33
        Me.txtSI22.Tag = "22"
        Me.txtSI22.Text = "遅れ日"
        Me.txtSI22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI22.Visible = False
        '
        'txtSI23
        '
        Me.txtSI23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI23.Location = New System.Drawing.Point(808, 112)
        Me.txtSI23.Name = "txtSI23"
        Me.txtSI23.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtSI23.NnsDecimal = CType(0, Short)
        Me.txtSI23.NnsDefault = ""
        Me.txtSI23.NnsErrValue = False
        Me.txtSI23.NnsExitCheck = True
        Me.txtSI23.NnsFormat = ""
        Me.txtSI23.NnsMaxByte = 1
        Me.txtSI23.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSI23.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI23.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtSI23.NnsMsg = "入力は 0,1,2　です。"
        Me.txtSI23.NnsNextFocus = True
        Me.txtSI23.NnsOnlyChar = ""
        Me.txtSI23.NnsSelAll = True
        Me.txtSI23.Nnsﾏｲﾅｽ = False
        Me.txtSI23.Size = New System.Drawing.Size(22, 22)
        Me.txtSI23.TabIndex = 24
        Me.txtSI23.Tag = "23"
        Me.txtSI23.Text = "9"
        Me.txtSI23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI23.Visible = False
        InitializeComponentBankOrderBoxes()
        InitializeComponentCycleClosingLabels()
        InitializeComponentPaymentMemoTax()
    End Sub
End Class
