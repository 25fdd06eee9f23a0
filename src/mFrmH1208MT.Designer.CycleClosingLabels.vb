Imports NnsTextBox
Imports NnsTextBox.NnsTextBox
Partial Class mFrmH1208MT
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentCycleClosingLabels()
        '
        'txtSI53
        '
        Me.txtSI53.NnsSelAll = True
        Me.txtSI53.Nnsﾏｲﾅｽ = False

        Me.txtSI53.Size = New System.Drawing.Size(30, 22)
        Me.txtSI53.TabIndex = 50
        Me.txtSI53.Tag = "53"
        Me.txtSI53.Text = "n5"
        Me.txtSI53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI53.Visible = False
        Me.txtSI53.WordWrap = False
        '
        'txtSI49
        '
        Me.txtSI49.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI49.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI49.Location = New System.Drawing.Point(606, 373)
        Me.txtSI49.Name = "txtSI49"
        Me.txtSI49.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI49.NnsDecimal = 0
        Me.txtSI49.NnsDefault = ""
        Me.txtSI49.NnsErrValue = False
        Me.txtSI49.NnsExitCheck = True
        Me.txtSI49.NnsFormat = ""
        Me.txtSI49.NnsMaxByte = 1
        Me.txtSI49.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI49.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI49.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数入力
        Me.txtSI49.NnsMsg = "入力は 0,1　です。"
        Me.txtSI49.NnsNextFocus = True
        Me.txtSI49.NnsOnlyChar = ""
        Me.txtSI49.NnsSelAll = True
        Me.txtSI49.Nnsﾏｲﾅｽ = False

        Me.txtSI49.Size = New System.Drawing.Size(30, 22)
        Me.txtSI49.TabIndex = 46
        Me.txtSI49.Tag = "49"
        Me.txtSI49.Text = "n1"
        Me.txtSI49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI49.Visible = False
        Me.txtSI49.WordWrap = False
        '
        'txtSI50
        '
        Me.txtSI50.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI50.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI50.Location = New System.Drawing.Point(656, 373)
        Me.txtSI50.MaxLength = 1
        Me.txtSI50.Name = "txtSI50"
        Me.txtSI50.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI50.NnsDecimal = 0
        Me.txtSI50.NnsDefault = ""
        Me.txtSI50.NnsErrValue = False
        Me.txtSI50.NnsExitCheck = True
        Me.txtSI50.NnsFormat = ""
        Me.txtSI50.NnsMaxByte = 1
        Me.txtSI50.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI50.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI50.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数入力
        Me.txtSI50.NnsMsg = "入力は 0,1　です。"
        Me.txtSI50.NnsNextFocus = True
        Me.txtSI50.NnsOnlyChar = ""
        Me.txtSI50.NnsSelAll = True
        Me.txtSI50.Nnsﾏｲﾅｽ = False

        Me.txtSI50.Size = New System.Drawing.Size(30, 22)
        Me.txtSI50.TabIndex = 47
        Me.txtSI50.Tag = "50"
        Me.txtSI50.Text = "n2"
        Me.txtSI50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI50.Visible = False
        Me.txtSI50.WordWrap = False
        '
        'txtSI54
        '
        Me.txtSI54.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI54.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI54.Location = New System.Drawing.Point(836, 373)
        Me.txtSI54.MaxLength = 1
        Me.txtSI54.Name = "txtSI54"
        Me.txtSI54.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI54.NnsDecimal = 0
        Me.txtSI54.NnsDefault = ""
        Me.txtSI54.NnsErrValue = False
        Me.txtSI54.NnsExitCheck = True
        Me.txtSI54.NnsFormat = ""
        Me.txtSI54.NnsMaxByte = 1
        Me.txtSI54.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI54.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI54.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数入力
        Me.txtSI54.NnsMsg = "入力は 0,1　です。"
        Me.txtSI54.NnsNextFocus = True
        Me.txtSI54.NnsOnlyChar = ""
        Me.txtSI54.NnsSelAll = True
        Me.txtSI54.Nnsﾏｲﾅｽ = False

        Me.txtSI54.Size = New System.Drawing.Size(30, 22)
        Me.txtSI54.TabIndex = 51
        Me.txtSI54.Tag = "54"
        Me.txtSI54.Text = "n6"
        Me.txtSI54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI54.Visible = False
        Me.txtSI54.WordWrap = False
        '
        'txtSI55
        '
        Me.txtSI55.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI55.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI55.Location = New System.Drawing.Point(881, 373)
        Me.txtSI55.MaxLength = 1
        Me.txtSI55.Name = "txtSI55"
        Me.txtSI55.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI55.NnsDecimal = 0
        Me.txtSI55.NnsDefault = ""
        Me.txtSI55.NnsErrValue = False
        Me.txtSI55.NnsExitCheck = True
        Me.txtSI55.NnsFormat = ""
        Me.txtSI55.NnsMaxByte = 1
        Me.txtSI55.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI55.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI55.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数入力
        Me.txtSI55.NnsMsg = "入力は 0,1　です。"
        Me.txtSI55.NnsNextFocus = True
        Me.txtSI55.NnsOnlyChar = ""
        Me.txtSI55.NnsSelAll = True
        Me.txtSI55.Nnsﾏｲﾅｽ = False

        Me.txtSI55.Size = New System.Drawing.Size(30, 22)
        Me.txtSI55.TabIndex = 52
        Me.txtSI55.Tag = "55"
        Me.txtSI55.Text = "n7"
        Me.txtSI55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI55.Visible = False
        Me.txtSI55.WordWrap = False
        '
        'lblSI28
        '
        Me.lblSI28.BackColor = System.Drawing.Color.Transparent
        Me.lblSI28.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI28.Location = New System.Drawing.Point(-3, 386)
        Me.lblSI28.Name = "lblSI28"
        Me.lblSI28.Size = New System.Drawing.Size(152, 22)
        Me.lblSI28.TabIndex = 30
        Me.lblSI28.Text = "　　　支店："
        Me.lblSI28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI28.Visible = False
        '
        'txtKANA
        '
        Me.txtKANA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKANA.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKANA.Location = New System.Drawing.Point(161, 165)
        Me.txtKANA.MaxLength = 20
        Me.txtKANA.Name = "txtKANA"
        Me.txtKANA.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾓｰﾄﾞ指定なし
        Me.txtKANA.NnsDecimal = 0
        Me.txtKANA.NnsDefault = ""
        Me.txtKANA.NnsErrValue = False
        Me.txtKANA.NnsExitCheck = True
        Me.txtKANA.NnsFormat = ""
        Me.txtKANA.NnsMaxByte = F郵便
        Me.txtKANA.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtKANA.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKANA.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.文字入力
        Me.txtKANA.NnsMsg = ""
        Me.txtKANA.NnsNextFocus = True
        Me.txtKANA.NnsOnlyChar = ""
        Me.txtKANA.NnsSelAll = True
        Me.txtKANA.Nnsﾏｲﾅｽ = False

        Me.txtKANA.Size = New System.Drawing.Size(324, 22)
        Me.txtKANA.TabIndex = 4
        Me.txtKANA.Tag = "4"
        Me.txtKANA.Text = "カナ"
        Me.txtKANA.Visible = False
        '
        'lblSI23
        '
        Me.lblSI23.BackColor = System.Drawing.Color.Transparent
        Me.lblSI23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI23.Location = New System.Drawing.Point(648, 112)
        Me.lblSI23.Name = "lblSI23"
        Me.lblSI23.Size = New System.Drawing.Size(152, 22)
        Me.lblSI23.TabIndex = 54
        Me.lblSI23.Text = "消費税区分："
        Me.lblSI23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI23.Visible = False
        '
        'lblSI24
        '
        Me.lblSI24.BackColor = System.Drawing.Color.Transparent
        Me.lblSI24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI24.Location = New System.Drawing.Point(680, 168)
        Me.lblSI24.Name = "lblSI24"
        Me.lblSI24.Size = New System.Drawing.Size(152, 22)
        Me.lblSI24.TabIndex = 54
        Me.lblSI24.Text = "税計算："
        Me.lblSI24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI24.Visible = False
        '
        'lblSI15
        '
        Me.lblSI15.BackColor = System.Drawing.Color.Transparent
        Me.lblSI15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI15.Location = New System.Drawing.Point(446, 190)
        Me.lblSI15.Name = "lblSI15"
        Me.lblSI15.Size = New System.Drawing.Size(152, 22)
        Me.lblSI15.TabIndex = 54
        Me.lblSI15.Text = "締日1："
        Me.lblSI15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI15.Visible = False
        '
        'lblSI21
        '
        Me.lblSI21.BackColor = System.Drawing.Color.Transparent
        Me.lblSI21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI21.Location = New System.Drawing.Point(446, 221)
        Me.lblSI21.Name = "lblSI21"
        Me.lblSI21.Size = New System.Drawing.Size(152, 22)
        Me.lblSI21.TabIndex = 54
        Me.lblSI21.Text = "支払いｻｲﾄ遅れ月："
        Me.lblSI21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI21.Visible = False
        '
        'lblSI35
        '
        Me.lblSI35.BackColor = System.Drawing.Color.Transparent
        Me.lblSI35.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI35.Location = New System.Drawing.Point(669, 221)
        Me.lblSI35.Name = "lblSI35"
        Me.lblSI35.Size = New System.Drawing.Size(152, 22)
        Me.lblSI35.TabIndex = 54
        Me.lblSI35.Text = "発注区分："
        Me.lblSI35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI35.Visible = False
        '
        'lblSI39
        '
        Me.lblSI39.BackColor = System.Drawing.Color.Transparent
        Me.lblSI39.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI39.Location = New System.Drawing.Point(728, 251)
        Me.lblSI39.Name = "lblSI39"
        Me.lblSI39.Size = New System.Drawing.Size(152, 22)
        Me.lblSI39.TabIndex = 54
        Me.lblSI39.Text = "発注明細書："
        Me.lblSI39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI39.Visible = False
        '
        'lblSI42
        '
        Me.lblSI42.BackColor = System.Drawing.Color.Transparent
        Me.lblSI42.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI42.Location = New System.Drawing.Point(448, 330)
        Me.lblSI42.Name = "lblSI42"
        Me.lblSI42.Size = New System.Drawing.Size(152, 22)
        Me.lblSI42.TabIndex = 54
        Me.lblSI42.Text = "発注ｻｲｸﾙ："
        Me.lblSI42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI42.Visible = False
        '
        'lblSI49
        '
        Me.lblSI49.BackColor = System.Drawing.Color.Transparent
        Me.lblSI49.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI49.Location = New System.Drawing.Point(448, 372)
        Me.lblSI49.Name = "lblSI49"
        Me.lblSI49.Size = New System.Drawing.Size(152, 22)
        Me.lblSI49.TabIndex = 54
        Me.lblSI49.Text = "納品ｻｲｸﾙ："
        Me.lblSI49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI49.Visible = False
        '
        'lblSI13
        '
        Me.lblSI13.BackColor = System.Drawing.Color.Transparent
        Me.lblSI13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI13.Location = New System.Drawing.Point(508, 411)
        Me.lblSI13.Name = "lblSI13"
        Me.lblSI13.Size = New System.Drawing.Size(152, 22)
        Me.lblSI13.TabIndex = 54
        Me.lblSI13.Text = "原価率："
        Me.lblSI13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI13.Visible = False
        '
        'lblSI12
        '
        Me.lblSI12.BackColor = System.Drawing.Color.Transparent
        Me.lblSI12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI12.Location = New System.Drawing.Point(243, 209)
        Me.lblSI12.Name = "lblSI12"
        Me.lblSI12.Size = New System.Drawing.Size(152, 22)
        Me.lblSI12.TabIndex = 54
        Me.lblSI12.Text = "地区区分："
        Me.lblSI12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI12.Visible = False
        '
        'lblSI40
        '
        Me.lblSI40.BackColor = System.Drawing.Color.Transparent
        Me.lblSI40.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI40.Location = New System.Drawing.Point(446, 278)
        Me.lblSI40.Name = "lblSI40"
        Me.lblSI40.Size = New System.Drawing.Size(152, 22)
        Me.lblSI40.TabIndex = 54
        Me.lblSI40.Text = "和暦:"
        Me.lblSI40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI40.Visible = False
        '
        'lblSI41
        '
        Me.lblSI41.BackColor = System.Drawing.Color.Transparent
        Me.lblSI41.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI41.Location = New System.Drawing.Point(728, 277)
        Me.lblSI41.Name = "lblSI41"
        Me.lblSI41.Size = New System.Drawing.Size(152, 22)
        Me.lblSI41.TabIndex = 54
        Me.lblSI41.Text = "自動発注:"
        Me.lblSI41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI41.Visible = False
        '
        'lblT1
        '
        Me.lblT1.BackColor = System.Drawing.Color.Transparent
        Me.lblT1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT1.ForeColor = System.Drawing.Color.Red
        Me.lblT1.Location = New System.Drawing.Point(610, 304)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.Size = New System.Drawing.Size(45, 22)
        Me.lblT1.TabIndex = 54
        Me.lblT1.Text = "日"
        Me.lblT1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT1.Visible = False
        '
        'lblT2
        '
        Me.lblT2.BackColor = System.Drawing.Color.Transparent
        Me.lblT2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT2.Location = New System.Drawing.Point(655, 304)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.Size = New System.Drawing.Size(45, 22)
        Me.lblT2.TabIndex = 54
        Me.lblT2.Text = "月"
        Me.lblT2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT2.Visible = False
        '
        'lblT3
        '
        Me.lblT3.BackColor = System.Drawing.Color.Transparent
        Me.lblT3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT3.Location = New System.Drawing.Point(700, 304)
        Me.lblT3.Name = "lblT3"
        Me.lblT3.Size = New System.Drawing.Size(45, 22)
        Me.lblT3.TabIndex = 54
        Me.lblT3.Text = "火"
        Me.lblT3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT3.Visible = False
        '
        'lblT4
        '
        Me.lblT4.BackColor = System.Drawing.Color.Transparent
        Me.lblT4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT4.Location = New System.Drawing.Point(745, 304)
        Me.lblT4.Name = "lblT4"
        Me.lblT4.Size = New System.Drawing.Size(45, 22)
        Me.lblT4.TabIndex = 54
        Me.lblT4.Text = "水"
        Me.lblT4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT4.Visible = False
        '
        'lblT5
        '
        Me.lblT5.BackColor = System.Drawing.Color.Transparent
        Me.lblT5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT5.Location = New System.Drawing.Point(790, 304)
        Me.lblT5.Name = "lblT5"
        Me.lblT5.Size = New System.Drawing.Size(45, 22)
        Me.lblT5.TabIndex = 54
        Me.lblT5.Text = "木"
        Me.lblT5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT5.Visible = False
        '
        'lblT6
        '
        Me.lblT6.BackColor = System.Drawing.Color.Transparent
        Me.lblT6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT6.Location = New System.Drawing.Point(835, 304)
        Me.lblT6.Name = "lblT6"
        Me.lblT6.Size = New System.Drawing.Size(45, 22)
        Me.lblT6.TabIndex = 54
        Me.lblT6.Text = "金"
        Me.lblT6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT6.Visible = False
        '
        'lblT7
        '
        Me.lblT7.BackColor = System.Drawing.Color.Transparent
        Me.lblT7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT7.Location = New System.Drawing.Point(880, 304)
        Me.lblT7.Name = "lblT7"
        Me.lblT7.Size = New System.Drawing.Size(45, 22)
        Me.lblT7.TabIndex = 54
        Me.lblT7.Text = "土"
        Me.lblT7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT7.Visible = False
        '
        'lblSI22
        '
        Me.lblSI22.BackColor = System.Drawing.Color.Transparent
        Me.lblSI22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI22.Location = New System.Drawing.Point(541, 220)
        Me.lblSI22.Name = "lblSI22"
        Me.lblSI22.Size = New System.Drawing.Size(152, 22)
        Me.lblSI22.TabIndex = 54
        Me.lblSI22.Text = "日："
        Me.lblSI22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI22.Visible = False
        '
        'lblSI36
        '
        Me.lblSI36.BackColor = System.Drawing.Color.Transparent
        Me.lblSI36.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI36.Location = New System.Drawing.Point(446, 251)
        Me.lblSI36.Name = "lblSI36"
        Me.lblSI36.Size = New System.Drawing.Size(152, 22)
        Me.lblSI36.TabIndex = 54
        Me.lblSI36.Text = "発注方法:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblSI36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI36.Visible = False
        '
        'lbl2SI36
        '
        Me.lbl2SI36.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI36.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI36.Location = New System.Drawing.Point(637, 253)
        Me.lbl2SI36.Name = "lbl2SI36"
        Me.lbl2SI36.Size = New System.Drawing.Size(141, 22)
        Me.lbl2SI36.TabIndex = 40
        Me.lbl2SI36.Text = "0：伝票　1：ＪＣＡ　2：ＦＡＸ"
        Me.lbl2SI36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI36.Visible = False
        '
        'lblSｻｲｸﾙ
        '
        Me.lblSｻｲｸﾙ.BackColor = System.Drawing.Color.Transparent
        Me.lblSｻｲｸﾙ.ForeColor = System.Drawing.Color.Gray
        Me.lblSｻｲｸﾙ.Location = New System.Drawing.Point(602, 356)
        Me.lblSｻｲｸﾙ.Name = "lblSｻｲｸﾙ"
        Me.lblSｻｲｸﾙ.Size = New System.Drawing.Size(164, 16)
        Me.lblSｻｲｸﾙ.TabIndex = 40
        Me.lblSｻｲｸﾙ.Text = " 0.発注しない日　1.発注する日"
        Me.lblSｻｲｸﾙ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSｻｲｸﾙ.Visible = False
        '
        'lbl2SI29
        '
        Me.lbl2SI29.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI29.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI29.Location = New System.Drawing.Point(189, 411)
        Me.lbl2SI29.Name = "lbl2SI29"
        Me.lbl2SI29.Size = New System.Drawing.Size(91, 22)
        Me.lbl2SI29.TabIndex = 40
        Me.lbl2SI29.Text = " 0.普通　1.当座"
        Me.lbl2SI29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI29.Visible = False
        '
        'lblSI37
        '
        Me.lblSI37.BackColor = System.Drawing.Color.Transparent
        Me.lblSI37.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI37.Location = New System.Drawing.Point(510, 433)
        Me.lblSI37.Name = "lblSI37"
        Me.lblSI37.Size = New System.Drawing.Size(152, 22)
        Me.lblSI37.TabIndex = 54
        Me.lblSI37.Text = "EOS基本料："
        Me.lblSI37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI37.Visible = False
        '
        'lblSI38
        '
        Me.lblSI38.BackColor = System.Drawing.Color.Transparent
        Me.lblSI38.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI38.Location = New System.Drawing.Point(764, 413)
        Me.lblSI38.Name = "lblSI38"
        Me.lblSI38.Size = New System.Drawing.Size(152, 22)
        Me.lblSI38.TabIndex = 54
        Me.lblSI38.Text = "行処理料："
        Me.lblSI38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI38.Visible = False
        '
        'txtSI16
        '
        Me.txtSI16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI16.Location = New System.Drawing.Point(650, 193)
        Me.txtSI16.Name = "txtSI16"
        Me.txtSI16.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI16.NnsDecimal = 0
        Me.txtSI16.NnsDefault = ""
        Me.txtSI16.NnsErrValue = False
        Me.txtSI16.NnsExitCheck = True
        Me.txtSI16.NnsFormat = ""
        Me.txtSI16.NnsMaxByte = 2
        Me.txtSI16.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSI16.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI16.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数入力
        Me.txtSI16.NnsMsg = ""
        Me.txtSI16.NnsNextFocus = True
        Me.txtSI16.NnsOnlyChar = ""
        Me.txtSI16.NnsSelAll = True
        Me.txtSI16.Nnsﾏｲﾅｽ = False

        Me.txtSI16.Size = New System.Drawing.Size(30, 22)
        Me.txtSI16.TabIndex = 27
        Me.txtSI16.Tag = "16"
        Me.txtSI16.Text = "締2"
        Me.txtSI16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI16.Visible = False
        '
        'txtSI17
        '
        Me.txtSI17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI17.Location = New System.Drawing.Point(692, 193)
        Me.txtSI17.Name = "txtSI17"
        Me.txtSI17.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI17.NnsDecimal = 0
        Me.txtSI17.NnsDefault = ""
        Me.txtSI17.NnsErrValue = False
        Me.txtSI17.NnsExitCheck = True
        Me.txtSI17.NnsFormat = ""
        Me.txtSI17.NnsMaxByte = 2
        Me.txtSI17.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSI17.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI17.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数入力
        Me.txtSI17.NnsMsg = ""
        Me.txtSI17.NnsNextFocus = True
        Me.txtSI17.NnsOnlyChar = ""
        Me.txtSI17.NnsSelAll = True
        Me.txtSI17.Nnsﾏｲﾅｽ = False

        Me.txtSI17.Size = New System.Drawing.Size(30, 22)
        Me.txtSI17.TabIndex = 28
        Me.txtSI17.Tag = "17"
        Me.txtSI17.Text = "締3"
        Me.txtSI17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI17.Visible = False
        '
        'txtSI18
        '
        Me.txtSI18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI18.Location = New System.Drawing.Point(734, 193)
        Me.txtSI18.Name = "txtSI18"
        Me.txtSI18.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI18.NnsDecimal = 0
        Me.txtSI18.NnsDefault = ""
        Me.txtSI18.NnsErrValue = False
        Me.txtSI18.NnsExitCheck = True
        Me.txtSI18.NnsFormat = ""
        Me.txtSI18.NnsMaxByte = 2
        Me.txtSI18.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSI18.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI18.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数入力
        Me.txtSI18.NnsMsg = ""
        Me.txtSI18.NnsNextFocus = True
        Me.txtSI18.NnsOnlyChar = ""
        Me.txtSI18.NnsSelAll = True
        Me.txtSI18.Nnsﾏｲﾅｽ = False

        Me.txtSI18.Size = New System.Drawing.Size(30, 22)
        Me.txtSI18.TabIndex = 29
        Me.txtSI18.Tag = "18"
        Me.txtSI18.Text = "締4"
        Me.txtSI18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI18.Visible = False
        '
        'txtSI19
        '
        Me.txtSI19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI19.Location = New System.Drawing.Point(776, 193)
        Me.txtSI19.Name = "txtSI19"
        Me.txtSI19.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI19.NnsDecimal = 0
        Me.txtSI19.NnsDefault = ""
        Me.txtSI19.NnsErrValue = False
        Me.txtSI19.NnsExitCheck = True
        Me.txtSI19.NnsFormat = ""
        Me.txtSI19.NnsMaxByte = 2
        Me.txtSI19.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSI19.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI19.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数入力
        Me.txtSI19.NnsMsg = ""
        Me.txtSI19.NnsNextFocus = True
        Me.txtSI19.NnsOnlyChar = ""
        Me.txtSI19.NnsSelAll = True
        Me.txtSI19.Nnsﾏｲﾅｽ = False

        Me.txtSI19.Size = New System.Drawing.Size(30, 22)
        Me.txtSI19.TabIndex = 30
        Me.txtSI19.Tag = "19"
        Me.txtSI19.Text = "締5"
        Me.txtSI19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI19.Visible = False
        '
        'txtSI20
        '
        Me.txtSI20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI20.Location = New System.Drawing.Point(818, 193)
        Me.txtSI20.Name = "txtSI20"
        Me.txtSI20.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI20.NnsDecimal = 0
        Me.txtSI20.NnsDefault = ""
        Me.txtSI20.NnsErrValue = False
        Me.txtSI20.NnsExitCheck = True
        Me.txtSI20.NnsFormat = ""
        Me.txtSI20.NnsMaxByte = 2
        Me.txtSI20.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSI20.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI20.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数入力
        Me.txtSI20.NnsMsg = ""
        Me.txtSI20.NnsNextFocus = True
        Me.txtSI20.NnsOnlyChar = ""
        Me.txtSI20.NnsSelAll = True
        Me.txtSI20.Nnsﾏｲﾅｽ = False

        Me.txtSI20.Size = New System.Drawing.Size(30, 22)
        Me.txtSI20.TabIndex = 31
        Me.txtSI20.Tag = "20"
        Me.txtSI20.Text = "締6"
        Me.txtSI20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI20.Visible = False
        '
        'lbl2SI24
        '
        Me.lbl2SI24.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI24.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI24.Location = New System.Drawing.Point(884, 167)
        Me.lbl2SI24.Name = "lbl2SI24"
        Me.lbl2SI24.Size = New System.Drawing.Size(211, 22)
        Me.lbl2SI24.TabIndex = 40
        Me.lbl2SI24.Text = "0.切捨　1.四捨五入　2：切上"
        Me.lbl2SI24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI24.Visible = False
        '
        'lbl2SI23
        '
        Me.lbl2SI23.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI23.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI23.Location = New System.Drawing.Point(852, 114)
        Me.lbl2SI23.Name = "lbl2SI23"
        Me.lbl2SI23.Size = New System.Drawing.Size(211, 22)
        Me.lbl2SI23.TabIndex = 57
        Me.lbl2SI23.Text = "0.請求単位　1.伝票単位　2：手計算"
        Me.lbl2SI23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI23.Visible = False
        '
        'txtSI56
        '
        Me.txtSI56.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI56.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI56.Location = New System.Drawing.Point(672, 461)
        Me.txtSI56.MaxLength = 3
        Me.txtSI56.Name = "txtSI56"
        Me.txtSI56.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI56.NnsDecimal = 0
        Me.txtSI56.NnsDefault = ""
        Me.txtSI56.NnsErrValue = False
        Me.txtSI56.NnsExitCheck = True
        Me.txtSI56.NnsFormat = ""
        Me.txtSI56.NnsMaxByte = 3
        Me.txtSI56.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSI56.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI56.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数入力
        Me.txtSI56.NnsMsg = ""
        Me.txtSI56.NnsNextFocus = True
        Me.txtSI56.NnsOnlyChar = ""
        Me.txtSI56.NnsSelAll = True
        Me.txtSI56.Nnsﾏｲﾅｽ = False

        Me.txtSI56.Size = New System.Drawing.Size(45, 22)
        Me.txtSI56.TabIndex = 56
        Me.txtSI56.Tag = "55"
        Me.txtSI56.Text = "n7"
        Me.txtSI56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI56.Visible = False
        '
        'lblSI56
        '
        Me.lblSI56.BackColor = System.Drawing.Color.Transparent
        Me.lblSI56.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI56.Location = New System.Drawing.Point(512, 460)
        Me.lblSI56.Name = "lblSI56"
        Me.lblSI56.Size = New System.Drawing.Size(152, 22)
        Me.lblSI56.TabIndex = 59
        Me.lblSI56.Text = "発注伝票行数："
        Me.lblSI56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI56.Visible = False
        '
        'lbl2SI14
        '
        Me.lbl2SI14.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI14.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI14.Location = New System.Drawing.Point(650, 111)
        Me.lbl2SI14.Name = "lbl2SI14"
        Me.lbl2SI14.Size = New System.Drawing.Size(46, 22)
        Me.lbl2SI14.TabIndex = 60
        Me.lbl2SI14.Text = "1.内税"
        Me.lbl2SI14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI14.Visible = False
        '
        'lbl2SI35
        '
        Me.lbl2SI35.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI35.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI35.Location = New System.Drawing.Point(854, 222)
        Me.lbl2SI35.Name = "lbl2SI35"
        Me.lbl2SI35.Size = New System.Drawing.Size(76, 22)
        Me.lbl2SI35.TabIndex = 61
        Me.lbl2SI35.Text = "1.発注しない"
        Me.lbl2SI35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI35.Visible = False
        '
        'lbl2SI40
        '
        Me.lbl2SI40.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI40.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI40.Location = New System.Drawing.Point(637, 277)
        Me.lbl2SI40.Name = "lbl2SI40"
        Me.lbl2SI40.Size = New System.Drawing.Size(141, 22)
        Me.lbl2SI40.TabIndex = 62
        Me.lbl2SI40.Text = "1.発注書を和暦で印字"
        Me.lbl2SI40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI40.Visible = False
        '
        'lbl2SI41
        '
        Me.lbl2SI41.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI41.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI41.Location = New System.Drawing.Point(919, 276)
        Me.lbl2SI41.Name = "lbl2SI41"
        Me.lbl2SI41.Size = New System.Drawing.Size(141, 22)
        Me.lbl2SI41.TabIndex = 63
        Me.lbl2SI41.Text = "1.自動発注"
        Me.lbl2SI41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI41.Visible = False
        '
        'lblＮｻｲｸﾙ
        '
        Me.lblＮｻｲｸﾙ.BackColor = System.Drawing.Color.Transparent
        Me.lblＮｻｲｸﾙ.ForeColor = System.Drawing.Color.Gray
        Me.lblＮｻｲｸﾙ.Location = New System.Drawing.Point(600, 389)
        Me.lblＮｻｲｸﾙ.Name = "lblＮｻｲｸﾙ"
        Me.lblＮｻｲｸﾙ.Size = New System.Drawing.Size(164, 16)
        Me.lblＮｻｲｸﾙ.TabIndex = 64
        Me.lblＮｻｲｸﾙ.Text = " 0.納品日でない　1.納品日"
        Me.lblＮｻｲｸﾙ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblＮｻｲｸﾙ.Visible = False
        '
        'txtSI30
        '
        Me.txtSI30.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI30.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI30.Location = New System.Drawing.Point(398, 411)
        Me.txtSI30.MaxLength = 6
        Me.txtSI30.Name = "txtSI30"
        Me.txtSI30.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI30.NnsDecimal = 0
        Me.txtSI30.NnsDefault = ""
        Me.txtSI30.NnsErrValue = False
        Me.txtSI30.NnsExitCheck = True
        Me.txtSI30.NnsFormat = ""
        Me.txtSI30.NnsMaxByte = 10
        Me.txtSI30.NnsMaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txtSI30.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI30.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数入力
        Me.txtSI30.NnsMsg = "入力は 1-999999　です。"
        Me.txtSI30.NnsNextFocus = True
        Me.txtSI30.NnsOnlyChar = ""
        Me.txtSI30.NnsSelAll = True
        Me.txtSI30.Nnsﾏｲﾅｽ = False

        Me.txtSI30.Size = New System.Drawing.Size(101, 22)
        Me.txtSI30.TabIndex = 18
        Me.txtSI30.Tag = "30"
        Me.txtSI30.Text = "1234567890"
        Me.txtSI30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI30.Visible = False
        '
        'lblCYOUAINM
        '
        Me.lblCYOUAINM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblCYOUAINM.ForeColor = System.Drawing.Color.Gray
        Me.lblCYOUAINM.Location = New System.Drawing.Point(499, 486)
        Me.lblCYOUAINM.Name = "lblCYOUAINM"
        Me.lblCYOUAINM.Size = New System.Drawing.Size(220, 22)
        Me.lblCYOUAINM.TabIndex = 66
        Me.lblCYOUAINM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCYOUAINM.Visible = False
        '
        'lblCYOUAI
        '
        Me.lblCYOUAI.BackColor = System.Drawing.Color.Transparent
        Me.lblCYOUAI.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCYOUAI.Location = New System.Drawing.Point(275, 486)
        Me.lblCYOUAI.Name = "lblCYOUAI"
        Me.lblCYOUAI.Size = New System.Drawing.Size(152, 22)
        Me.lblCYOUAI.TabIndex = 65
        Me.lblCYOUAI.Text = "帳合先*:"
        Me.lblCYOUAI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCYOUAI.Visible = False
        '
        'txtCYOUAICD
        '
        Me.txtCYOUAICD.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCYOUAICD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCYOUAICD.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtCYOUAICD.Location = New System.Drawing.Point(435, 486)
        Me.txtCYOUAICD.MaxLength = 6
        Me.txtCYOUAICD.Name = "txtCYOUAICD"
        Me.txtCYOUAICD.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtCYOUAICD.NnsDecimal = 0
        Me.txtCYOUAICD.NnsDefault = ""
        Me.txtCYOUAICD.NnsErrValue = False
        Me.txtCYOUAICD.NnsExitCheck = True
        Me.txtCYOUAICD.NnsFormat = ""
        Me.txtCYOUAICD.NnsMaxByte = 6
        Me.txtCYOUAICD.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtCYOUAICD.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCYOUAICD.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数入力
        Me.txtCYOUAICD.NnsMsg = "入力は 0-999999 です。"
        Me.txtCYOUAICD.NnsNextFocus = True
        Me.txtCYOUAICD.NnsOnlyChar = ""
        Me.txtCYOUAICD.NnsSelAll = True
        Me.txtCYOUAICD.Nnsﾏｲﾅｽ = False

        Me.txtCYOUAICD.Size = New System.Drawing.Size(60, 22)
        Me.txtCYOUAICD.TabIndex = 67
        Me.txtCYOUAICD.Tag = "2"
        Me.txtCYOUAICD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCYOUAICD.Visible = False
        '
        'txtSI63
        '
        Me.txtSI63.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI63.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI63.Location = New System.Drawing.Point(719, 514)
        Me.txtSI63.Name = "txtSI63"
        Me.txtSI63.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI63.NnsDecimal = 0
        Me.txtSI63.NnsDefault = ""
        Me.txtSI63.NnsErrValue = False
        Me.txtSI63.NnsExitCheck = True
        Me.txtSI63.NnsFormat = ""
        Me.txtSI63.NnsMaxByte = 3
        Me.txtSI63.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSI63.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI63.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数入力
        Me.txtSI63.NnsMsg = ""
        Me.txtSI63.NnsNextFocus = True
        Me.txtSI63.NnsOnlyChar = ""
        Me.txtSI63.NnsSelAll = True
        Me.txtSI63.Nnsﾏｲﾅｽ = False

        Me.txtSI63.Size = New System.Drawing.Size(36, 22)
        Me.txtSI63.TabIndex = 73
        Me.txtSI63.Tag = "63"
        Me.txtSI63.Text = "999"
        Me.txtSI63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI63.Visible = False
        '
        'txtSI62
        '
        Me.txtSI62.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI62.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI62.Location = New System.Drawing.Point(677, 514)
        Me.txtSI62.Name = "txtSI62"
        Me.txtSI62.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI62.NnsDecimal = 0
        Me.txtSI62.NnsDefault = ""
        Me.txtSI62.NnsErrValue = False
        Me.txtSI62.NnsExitCheck = True
        Me.txtSI62.NnsFormat = ""
        Me.txtSI62.NnsMaxByte = 3
        Me.txtSI62.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSI62.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI62.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数入力
        Me.txtSI62.NnsMsg = ""
        Me.txtSI62.NnsNextFocus = True
        Me.txtSI62.NnsOnlyChar = ""
        Me.txtSI62.NnsSelAll = True
        Me.txtSI62.Nnsﾏｲﾅｽ = False

        Me.txtSI62.Size = New System.Drawing.Size(38, 22)
        Me.txtSI62.TabIndex = 72
        Me.txtSI62.Tag = "62"
        Me.txtSI62.Text = "999"
        Me.txtSI62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI62.Visible = False
        '
        'txtSI61
        '
        Me.txtSI61.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI61.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI61.Location = New System.Drawing.Point(635, 514)
        Me.txtSI61.Name = "txtSI61"
        Me.txtSI61.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角数字入力
        Me.txtSI61.NnsDecimal = 0
        Me.txtSI61.NnsDefault = ""
        Me.txtSI61.NnsErrValue = False
        Me.txtSI61.NnsExitCheck = True
        Me.txtSI61.NnsFormat = ""
        Me.txtSI61.NnsMaxByte = 3
    End Sub
End Class
