' Runs one Windows Forms maintenance screen, titled in its header as a supplier master maintenance
' screen, whose numbered text boxes are collected into arrays and driven by shared handlers.
' Frm_Shown fills cntTextBox, cntlbl and cntlbl2 by item number, wires Leave, GotFocus and
' MouseClick on every filled text box, sets up the header and function-key panels, then resets the
' screen and waits until an operator is known. Each text box's Tag is an index into mudt項目Data;
' the Leave handler validates and formats the value and, from the last tab stop, moves focus to
' the execute key. Function keys come in through CntFP_cntFkey_Down, which switches the mode,
' clears the screen, opens dialogs or runs the execute step. The Fkey array holds each key's
' enabled flag and subFkey_Function pushes it to the panel.
Partial Public Class mFrmH1208MT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the whole screen once it is first shown; the order matters, since mconCONTROL must be
    ''' set before sub処理区分画面設定 focuses it and the XML read must finish before sub画面初期化 clears the
    ''' boxes.
    ''' </summary>
    Private Sub Frm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim intI As Integer

        ' Array slots are item numbers, not tab positions: slots 2 to 67, 83 to 85, 87 to 89 and
        ' 90 are filled, while 68 to 82 and 86 stay empty, which is why the handler loops below
        ' skip those ranges.
        cntTextBox(2) = txtCD : cntTextBox(3) = txtNM : cntTextBox(4) = txtKANA
        cntTextBox(5) = txtSI5 : cntTextBox(6) = txtSI6
        cntTextBox(7) = txtSI7 : cntTextBox(8) = txtSI8
        cntTextBox(9) = txtSI9 : cntTextBox(10) = txtSI10
        cntTextBox(11) = txtSI11
        cntTextBox(12) = txtSI12
        cntTextBox(13) = txtSI13 : cntTextBox(14) = txtSI14
        cntTextBox(15) = txtSI15 : cntTextBox(16) = txtSI16
        cntTextBox(17) = txtSI17
        cntTextBox(18) = txtSI18 : cntTextBox(19) = txtSI19
        cntTextBox(20) = txtSI20
        cntTextBox(21) = txtSI21 : cntTextBox(22) = txtSI22
        cntTextBox(23) = txtSI23 : cntTextBox(24) = txtSI24
        cntTextBox(25) = txtSI25 : cntTextBox(26) = txtSI26
        cntTextBox(27) = txtSI27
        cntTextBox(28) = txtSI28
        cntTextBox(29) = txtSI29 : cntTextBox(30) = txtSI30
        cntTextBox(31) = txtSI31 : cntTextBox(32) = txtSI32
        cntTextBox(33) = txtSI33
        cntTextBox(34) = txtSI34
        cntTextBox(35) = txtSI35 : cntTextBox(36) = txtSI36
        cntTextBox(37) = txtSI37 : cntTextBox(38) = txtSI38
        cntTextBox(39) = txtSI39
        cntTextBox(40) = txtSI40 : cntTextBox(41) = txtSI41
        cntTextBox(42) = txtSI42 : cntTextBox(43) = txtSI43
        cntTextBox(44) = txtSI44 : cntTextBox(45) = txtSI45
        cntTextBox(46) = txtSI46 : cntTextBox(47) = txtSI47
        cntTextBox(48) = txtSI48 : cntTextBox(49) = txtSI49
        cntTextBox(50) = txtSI50 : cntTextBox(51) = txtSI51
        cntTextBox(52) = txtSI52
        cntTextBox(53) = txtSI53
        cntTextBox(54) = txtSI54 : cntTextBox(55) = txtSI55
        cntTextBox(56) = txtSI56 : cntTextBox(57) = txtCYOUAICD
        cntTextBox(58) = txtSI58 : cntTextBox(59) = txtSI59
        cntTextBox(60) = txtSI60 : cntTextBox(61) = txtSI61
        cntTextBox(62) = txtSI62 : cntTextBox(63) = txtSI63
        cntTextBox(64) = txtSI64 : cntTextBox(65) = txtSI65
        cntTextBox(66) = txtSI66 : cntTextBox(67) = txtSI67
        cntTextBox(83) = txtSI83 : cntTextBox(84) = txtSI84
        cntTextBox(85) = txtSI85 : cntTextBox(87) = txtMemo1
        cntTextBox(88) = txtMemo2
        cntTextBox(89) = txtSI89
        cntTextBox(90) = txtHTAX

        ' 画面ラベル
        cntlbl(2) = lblCD : cntlbl(3) = lblNM : cntlbl(4) = lblKANA
        ' A Nothing slot marks an item that has no caption label, so any code walking cntlbl has
        ' to allow for empty entries.
        cntlbl(5) = lblSI5 : cntlbl(6) = lblSI6
        cntlbl(7) = lblSI7 : cntlbl(8) = lblSI8
        cntlbl(9) = lblSI9 : cntlbl(10) = lblSI10
        cntlbl(11) = lblSI11
        cntlbl(12) = lblSI12
        cntlbl(13) = lblSI13 : cntlbl(14) = lblSI14
        cntlbl(15) = lblSI15 : cntlbl(16) = Nothing
        cntlbl(17) = Nothing : cntlbl(18) = Nothing : cntlbl(19) = Nothing : cntlbl(20) = Nothing
        cntlbl(21) = lblSI21 : cntlbl(22) = lblSI22
        cntlbl(23) = lblSI23 : cntlbl(24) = lblSI24
        cntlbl(25) = Nothing : cntlbl(26) = lblSI26
        cntlbl(27) = Nothing : cntlbl(28) = lblSI28
        cntlbl(29) = lblSI29 : cntlbl(30) = lblSI30
        cntlbl(31) = lblSI31 : cntlbl(32) = lblSI32
        cntlbl(33) = lblSI33
        cntlbl(34) = lblSI34
        cntlbl(35) = lblSI35 : cntlbl(36) = lblSI36
        cntlbl(37) = lblSI37 : cntlbl(38) = lblSI38
        cntlbl(39) = lblSI39
        cntlbl(40) = lblSI40 : cntlbl(41) = lblSI41
        cntlbl(42) = lblSI42 : cntlbl(43) = Nothing : cntlbl(44) = Nothing
        cntlbl(45) = Nothing : cntlbl(46) = Nothing : cntlbl(47) = Nothing
        cntlbl(48) = Nothing
        cntlbl(49) = lblSI49 : cntlbl(50) = Nothing : cntlbl(51) = Nothing : cntlbl(52) = Nothing : cntlbl(53) = Nothing
        cntlbl(54) = Nothing : cntlbl(55) = Nothing
        cntlbl(56) = lblSI56 : cntlbl(57) = lblCYOUAI : cntlbl(58) = lblSI58
        cntlbl(59) = Nothing : cntlbl(60) = Nothing : cntlbl(61) = Nothing : cntlbl(62) = Nothing
        cntlbl(63) = Nothing : cntlbl(64) = Nothing : cntlbl(65) = Nothing
        cntlbl(66) = Nothing : cntlbl(67) = Nothing
        cntlbl(83) = Nothing : cntlbl(84) = lblSI84 : cntlbl(85) = lblSI85
        cntlbl(87) = lblMemo1 : cntlbl(88) = lblMemo2
        cntlbl(89) = lblSI89

        ' 画面第二ラベル
        cntlbl2(2) = lbl2CD : cntlbl2(3) = Nothing : cntlbl2(4) = Nothing : cntlbl2(5) = Nothing
        cntlbl2(6) = Nothing : cntlbl2(7) = Nothing
        cntlbl2(29) = lbl2SI29 : cntlbl2(14) = lbl2SI14 : cntlbl2(23) = lbl2SI23
        cntlbl2(24) = lbl2SI24 : cntlbl2(15) = lbl2SI15 : cntlbl2(35) = lbl2SI35
        cntlbl2(36) = lbl2SI36 : cntlbl2(40) = lbl2SI40 : cntlbl2(41) = lbl2SI41
        cntlbl2(66) = lbl2SI66 : cntlbl2(84) = lbl2SI84 : cntlbl2(85) = lbl2SI85

        ' Wires the same three shared handlers onto every filled text box; the handlers identify
        ' the box from its Tag, so one method serves all items.
        For intI = 2 To 67
            AddHandler cntTextBox(intI).Leave, AddressOf subTextBox_Leave
            AddHandler cntTextBox(intI).GotFocus, AddressOf subTextBox_GotFocus
            AddHandler cntTextBox(intI).MouseClick, AddressOf subTextBox_MouseClick
        Next

        For intI = 83 To 85
            AddHandler cntTextBox(intI).Leave, AddressOf subTextBox_Leave
            AddHandler cntTextBox(intI).GotFocus, AddressOf subTextBox_GotFocus
            AddHandler cntTextBox(intI).MouseClick, AddressOf subTextBox_MouseClick
        Next

        For intI = 87 To 89
            AddHandler cntTextBox(intI).Leave, AddressOf subTextBox_Leave
            AddHandler cntTextBox(intI).GotFocus, AddressOf subTextBox_GotFocus
            AddHandler cntTextBox(intI).MouseClick, AddressOf subTextBox_MouseClick
        Next

        ' Slot 90 stands alone outside the ranges above, so its handlers are added separately.
        AddHandler cntTextBox(90).Leave, AddressOf subTextBox_Leave
        AddHandler cntTextBox(90).GotFocus, AddressOf subTextBox_GotFocus
        AddHandler cntTextBox(90).MouseClick, AddressOf subTextBox_MouseClick

        ' Both panels are initialised before their arrays are filled, so that the values set below
        ' are not overwritten.
        Call CntHP.mcntHP_Init()
        Call CntFP.mcntFP_Init()
        With CntHP
            .mcntHP_NAME(0) = "仕入先マスタ メンテナンス"
            .mcntHP_NAME(1) = gstrPGMID
            .mcntHP_NAME(2) = gstrVER
            .mcntHP_NAME(3) = "店舗番号:"
            .mcntHP_NAME(4) = gintIni店舗
            .mcntHP_NAME(5) = "端末番号:"
            .mcntHP_NAME(6) = gintIni端末
            .mcntHP_NAME(7) = "担当者:"
            .mcntHP_NAME(8) = glngIni担当者
            .mcntHP_Disp()
        End With
        With CntFP
            .mcntFPintF_FUNC(0) = True
            .mcntFPintF_FUNC(F終了) = True
            .mcntFPstrL_NAME(F終了) = "F1"
            .mcntFPstrB_NAME(F終了) = "終了"
            .mcntFPcolBColor(F終了) = Color.LightCoral
            .mcntFPcolFColor(F終了) = Color.Black

            ' Keys set False here start out disabled; sub画面初期化 later turns F中止 and F検索 on but
            ' leaves F実行 and F郵便 off.
            .mcntFPintF_FUNC(F中止) = False
            .mcntFPstrL_NAME(F中止) = "F3"
            .mcntFPstrB_NAME(F中止) = "中止"
            .mcntFPcolBColor(F中止) = Color.LightPink
            .mcntFPcolFColor(F中止) = Color.Red

            .mcntFPintF_FUNC(Fフリー) = True
            .mcntFPstrL_NAME(Fフリー) = "F5"
            .mcntFPstrB_NAME(Fフリー) = "フリー"
            .mcntFPcolBColor(Fフリー) = gcolBフリー
            .mcntFPcolFColor(Fフリー) = gcolFフリー

            .mcntFPintF_FUNC(F新規) = True
            .mcntFPstrL_NAME(F新規) = "F6"
            .mcntFPstrB_NAME(F新規) = "新規"
            .mcntFPcolBColor(F新規) = gcolB新規
            .mcntFPcolFColor(F新規) = gcolF新規

            .mcntFPintF_FUNC(F変更) = True
            .mcntFPstrL_NAME(F変更) = "F7"
            .mcntFPstrB_NAME(F変更) = "変更"
            .mcntFPcolBColor(F変更) = gcolB変更
            .mcntFPcolFColor(F変更) = gcolF変更

            .mcntFPintF_FUNC(F削除) = True
            .mcntFPstrL_NAME(F削除) = "F8"
            .mcntFPstrB_NAME(F削除) = "削除"
            .mcntFPcolBColor(F削除) = gcolB削除
            .mcntFPcolFColor(F削除) = gcolF削除

            .mcntFPintF_FUNC(F出力) = True
            .mcntFPstrL_NAME(F出力) = "F9"
            .mcntFPstrB_NAME(F出力) = "出力"
            .mcntFPcolBColor(F出力) = gcolB印字
            .mcntFPcolFColor(F出力) = gcolF印字

            .mcntFPintF_FUNC(F検索) = False
            .mcntFPstrL_NAME(F検索) = "F11"
            .mcntFPstrB_NAME(F検索) = "検索"
            .mcntFPcolBColor(F検索) = Color.LightGray
            .mcntFPcolFColor(F検索) = Color.Black

            .mcntFPintF_FUNC(F実行) = False
            .mcntFPstrL_NAME(F実行) = "F12"
            .mcntFPstrB_NAME(F実行) = "実行"
            .mcntFPcolBColor(F実行) = Color.WhiteSmoke
            .mcntFPcolFColor(F実行) = Color.DarkGreen
            '--------------------------------------------
            '      処理担当者
            '--------------------------------------------
            .mcntFPintF_FUNC(F担当) = True
            ' Uses the same F1 caption as F終了 but in a different slot; the trailing space makes
            ' the caption string differ.
            .mcntFPstrL_NAME(F担当) = "F1 "
            .mcntFPstrB_NAME(F担当) = "担当者"
            .mcntFPcolBColor(F担当) = Color.LightGray
            .mcntFPcolFColor(F担当) = Color.Black
            '--------------------------------------------
            '      画面設定
            '--------------------------------------------
            .mcntFPintF_FUNC(F設定) = True
            .mcntFPstrL_NAME(F設定) = "F5 "
            .mcntFPstrB_NAME(F設定) = "設定"
            .mcntFPcolBColor(F設定) = Color.LightGray
            .mcntFPcolFColor(F設定) = Color.Black
            '--------------------------------------------
            '      処理区分 郵便番号
            '--------------------------------------------
            .mcntFPintF_FUNC(F郵便) = False
            .mcntFPstrL_NAME(F郵便) = "F8"
            .mcntFPstrB_NAME(F郵便) = "郵便登録"
            .mcntFPcolBColor(F郵便) = gcolB削除
            .mcntFPcolFColor(F郵便) = gcolF削除
        End With
        '///////////////////////////////////////////////////////////
        'Fkeyを制御するための配列に値を設定
        Fkey = CntFP.mcntFPintF_FUNC
        '/////////////////////////////////////////////
        'ファンクションキー初期設定値
        '/////////////////////////////////////////////
        CntFP.cntsubFP_Disp(1)

        'カーソル初期セット　コントロール
        mconCONTROL = txtCD

        '初期処理区分 表示
        mint処理区分 = フリー        'ガイダンス処理区分
        ' Shows the free mode before anything is loaded, so the screen has a colour and mode
        ' caption from the start.
        Call sub処理区分画面設定() 'ガイダンス処理区分表示

        'Xml ファイル取得
        Call subXml_画面定義_Read() '項目長などの情報をXmlファイルから取得
        ' The XML read can close the form; stopping here keeps the code below from touching
        ' controls that have been disposed.
        If IsDisposed Then Exit Sub

        '/////////////////////////////////////////////
        'オブジェクト初期化
        '/////////////////////////////////////////////
        Call sub画面初期化()
        ' Cleared after the reset, so that no cancel state carries over into the first input.
        mblnChk_Cancel = False

        ' Fetches the operator, then copies the ini value into header slot 8 and calls
        ' subTANTO_Get again until that slot holds a number above zero.
        Call subTANTO_Get(False)
        CntHP.mcntHP_NAME(8) = glngIni担当者
        Do Until CLng(CntHP.mcntHP_NAME(8)) > 0
            Call subTANTO_Get(False)
        Loop

        ' その他名のGET
        Dim ObjclsSNAME As New clsSNAME.mclsSNAME
        ObjclsSNAME.mcnnMate = gobjCommDB.mcnnMate
        ObjclsSNAME.mobjcommDB = gobjCommDB
        With ObjclsSNAME.mudtSNAME(0)
            .mintKAISYA = gintIni会社
            .mintMAIN = 999
            .mlngSUB = 271   'その他名マスタ
        End With

        ' When the lookup succeeds and its VALUE2 converts to 1, the extra label is shown at
        ' lbl2SI36's left edge, 15 pixels lower.
        If ObjclsSNAME.fncその他名_get = True And CInt(ObjclsSNAME.mudtSNAME(0).mdecVALUE2) = 1 Then
            lbl2SI36_石丸.Left = lbl2SI36.Left
            lbl2SI36_石丸.Top = lbl2SI36.Top + 15
            lbl2SI36_石丸.Visible = True
        End If

        ' cntHeadPanel・担当者初期化
        CntHP.mcntHP_Disp()

        ' The cursor ends on the code box, so entry always starts from the record code.
        txtCD.Focus()           'カーソル初期位置
        txtCD.Enabled = True
    End Sub

    ''' <summary>
    ''' Pushes the Fkey enabled flags into the function panel and redraws the first caption set;
    ''' every place that changes Fkey calls this so the buttons match.
    ''' </summary>
    Private Sub subFkey_Function()
        CntFP.mcntFPintF_FUNC = Fkey
        CntFP.cntsubFP_Disp(1)
    End Sub


    ''' <summary>
    ''' Shows the guidance memo for the item taking focus, using the text box's Tag as the index
    ''' into mudt項目Data.
    ''' </summary>
    Private Sub subTextBox_GotFocus(ByVal sender As Object, ByVal e As EventArgs)
        Dim intI As Integer
        Dim NnsTxt As NnsTextBox.NnsTextBox
        NnsTxt = CType(sender, NnsTextBox.NnsTextBox)
        intI = NnsTxt.Tag
        lblMemo.Text = mudt項目Data(intI).mstrMemo1

    End Sub


    ''' <summary>
    ''' Handles a mouse press or release on a function-key button; a release (e = False) clears the
    ''' cancel and button-held flags.
    ''' </summary>
    Private Sub CntFP_cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer) Handles CntFP.cntFkey_Mouse
        Dim intTAG As Integer

        ' With no active control there is no Tag to read, so the handler stops.
        If IsNothing(Me.ActiveControl) Then Exit Sub

        intTAG = Me.ActiveControl.Tag
        If e = False Then
            mblnChk_Cancel = False
            mblnFButton_On = False
        ElseIf intI = F終了 Or intI = F中止 Or intI = F担当 Then
            If intI = F中止 Then
                mbln中止 = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Runs on leaving any numbered text box: it pads and checks the value, formats it, records the
    ''' item, and when the box is the last tab stop it moves focus to the execute key.
    ''' </summary>
    Private Sub subTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim NnsTxt As NnsTextBox.NnsTextBox
        Dim intNo As Integer
        Dim intI As Integer
        Dim intTAG As Integer

        ' During Leave, ActiveControl is already the control that is receiving focus, so
        ' mconCONTROL records where the cursor went, which sub処理区分画面設定 refocuses later.
        mconCONTROL = Me.ActiveControl

        NnsTxt = CType(sender, NnsTextBox.NnsTextBox)
        intNo = NnsTxt.Tag
        ' The Tag gives the row in mudt項目Data, and that row's mintTag is the item number used by
        ' the checks below and as the index into cntTextBox.
        intTAG = mudt項目Data(intNo).mintTag

        Call sub入力制限(NnsTxt, intTAG)
        Call sub入力form(NnsTxt, intTAG)

        ' Kept so that subResetErr and the F実行 error path know which box was left last.
        mintLastControl = intTAG
        '次のコントロールセット
        intI = NnsTxt.TabIndex

        ' gintLastNns holds the tab index of the last input control; leaving that box sends focus
        ' to the execute key instead of wrapping to the next box.
        If gintLastNns = intI Then          'gintLastNns ラストコントロール

            ' Automatic next-focus is switched off while the execute key takes focus and switched
            ' back on afterwards, so the box does not move the cursor on its own at the same time.
            cntTextBox(intTAG).NnsNextFocus = False
            Call subFocus実行()
            cntTextBox(intTAG).NnsNextFocus = True
        End If

    End Sub


    ''' <summary>
    ''' Fills blank input with a default and range-checks the closing-day items; a failure sets
    ''' mblnMsgErrFlag, which F実行 checks before it runs.
    ''' </summary>
    Private Sub sub入力制限(ByVal NnsTxt As NnsTextBox.NnsTextBox, ByVal intNo As Integer)
        ' Text items (3 to 11, 25, 27, 31, 32) get a single space and all others get "0", so the
        ' numeric conversions later in this method and in sub入力form never see an empty string.
        If Trim(NnsTxt.Text) = "" Then
            Select Case intNo
                Case 3, 4, 5, 6, 7, 8, 9, 10, 11, 25, 27, 31, 32
                    NnsTxt.Text = " "
                Case Else
                    NnsTxt.Text = "0"
            End Select
        End If

        ' 中止
        If mbln中止 = True Then
            ' A stop request skips the range check only once, since the flag is cleared here.
            mbln中止 = False
            Exit Sub
        End If
        '仕入締日1
        Select Case intNo
            ' Items 15 to 20 take a day value: anything below 32 or exactly 99 passes, so 31 and
            ' 99 are accepted while 45 shows the message.
            Case 15, 16, 17, 18, 19, 20
                If CInt(NnsTxt.Text) < 32 Or CInt(NnsTxt.Text) = 99 Then
                    mblnMsgErrFlag = False
                Else
                    MsgBox(" 入力は 1-31,と　99　です。")
                    mblnMsgErrFlag = True
                    'フォーカス移動
                    Me.cntTextBox(intNo).Focus()
                    ' Refocuses the failing box and clears its exit check, leaving the error flag
                    ' set until a valid value is entered.
                    Me.cntTextBox(intNo).NnsExitCheck = False
                    Exit Sub
                End If
        End Select
    End Sub


    ''' <summary>
    ''' Rewrites certain numeric items into fixed display formats after validation; all other items
    ''' keep their text unchanged.
    ''' </summary>
    Private Sub sub入力form(ByVal NnsTxt As NnsTextBox.NnsTextBox, ByVal intNo As Integer)
        Select Case intNo
            ' Decimal value shown with the "#0.#0" pattern.
            Case 13
                If txtSI13.Text = "" Then txtSI13.Text = "0"
                txtSI13.Text = Format(CDec(txtSI13.Text), "#0.#0")
            ' Zero-padded to five digits, e.g. 42 becomes "00042"; item 28 below follows the same
            ' rule.
            Case 26
                If txtSI26.Text = "" Then txtSI26.Text = "0"
                txtSI26.Text = Format(CInt(txtSI26.Text), "00000")
            Case 28
                If txtSI28.Text = "" Then txtSI28.Text = "0"
                txtSI28.Text = Format(CInt(txtSI28.Text), "00000")
            ' Converted as a Long and padded to ten digits, e.g. 123 becomes "0000000123".
            Case 30
                If txtSI30.Text = "" Then txtSI30.Text = "0"
                txtSI30.Text = Format(CLng(txtSI30.Text), "0000000000")
            ' Decimal value formatted with a thousands separator using the "#,##0.#0" pattern.
            Case 38
                If txtSI38.Text = "" Then txtSI38.Text = "0"
                txtSI38.Text = Format(CDec(txtSI38.Text), "#,##0.#0")
        End Select

        ' Repaints at once so the reformatted text shows before focus moves on.
        Me.Refresh()
    End Sub


    ''' <summary>
    ''' Moves focus to the execute key on the function panel.
    ''' </summary>
    Private Sub subFocus実行()
        CntFP.cntsubFP_Focus(F実行)
    End Sub


    Private Sub sub画面項目セット処理()
        '画面表示
        Call subTextProp()
    End Sub


    ''' <summary>
    ''' Returns the screen to its empty state: it clears every filled text box and the extra labels,
    ''' resets the key flags, applies the ini start mode and puts the cursor on the code box.
    ''' </summary>
    Private Sub sub画面初期化()
        Dim intI As Integer

        ' Same slot ranges as the handler wiring in Frm_Shown; clearing an empty slot would fail.
        For intI = 2 To 67
            cntTextBox(intI).Text = ""
        Next

        For intI = 83 To 85
            cntTextBox(intI).Text = ""
        Next

        For intI = 87 To 89
            cntTextBox(intI).Text = ""
        Next

        cntTextBox(90).Text = ""

        lblCYOUAINM.Text = ""

        ' The last-entry date labels are shown only when gintLastSiireDisp is 1; otherwise they
        ' keep their designer visibility.
        If gintLastSiireDisp = 1 Then
            lblLastDisp.Visible = True
            lblLastSiireDate.Visible = True
            lblLastSiireDate.Text = ""
        End If

        'ファンクションキー設定
        Fkey(F終了) = True 'F1    : 終了
        ' The full key set for an empty screen; F実行 and F郵便 stay off until later steps enable
        ' them.
        Fkey(F中止) = True 'F3   : 中止

        Fkey(Fフリー) = True 'F5 フリー
        Fkey(F新規) = True 'F6 新規
        Fkey(F変更) = True 'F7 変更
        Fkey(F削除) = True 'F8 削除
        Fkey(F出力) = True 'F9　ＯＵＴ
        Fkey(F検索) = True
        Fkey(F実行) = False
        Fkey(F担当) = True
        Fkey(F設定) = True ' 設定
        Fkey(F郵便) = False '郵便

        'キー
        Call subFkey_Function()

        ' Cleared again here because the reset is also reached through F中止.
        mblnChk_Cancel = False
        '/////////////////////////////////////////////
        '画面の処理区分での初期操作モードは新規か？　すべてを変更
        '/////////////////////////////////////////////
        If gintIniメンテMode < 3 Then
            ' Only ini modes below 3 are applied; any other value leaves the current mode as it
            ' is.
            mint処理区分 = gintIniメンテMode
            Call sub処理区分画面設定()
        End If
        lbl2CD.Text = ""

        txtCD.Enabled = True
        txtCD.Focus()
        mintSIIRE = 0

    End Sub


    ''' <summary>
    ''' Form-level key handling, which depends on KeyPreview to see keys typed into the text boxes:
    ''' Shift swaps the key captions, F-keys go to the panel, and Home, arrows and Page keys move
    ''' focus.
    ''' </summary>
    Private Sub Frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Holding Shift shows caption set 2; Frm_KeyUp restores set 1 when Shift is released.
        If e.KeyCode = Keys.ShiftKey Then
            CntFP.cntsubFP_Disp(2)
            'シフトを外した状態
        ElseIf e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F24 Then
            ' F1 to F24 become 1 to 24, e.g. F5 gives 5, which the panel checks and raises as
            ' cntFkey_Down.
            CntFP.cntFkey_Down_Chk(e.KeyCode - Keys.F1 + 1)
        ElseIf e.KeyCode = Keys.Home Then
            Dim intI As Integer
            intI = Me.ActiveControl.Tag
            ' The Home lookup runs only for items whose mintHome is above zero; the active
            ' control's Tag must be a valid row.
            If mudt項目Data(intI).mintHome > 0 Then
                Call subHome_Key_Down(intI)
            End If
        ElseIf e.KeyCode = Keys.Up Then
            ' Moving up out of the code box sets the cancel flag before focus wraps backwards.
            If Me.ActiveControl.Name = "txtCD" Then
                mblnChk_Cancel = True
            End If
            Call Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
        ElseIf e.KeyCode = Keys.Down Then
            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            ' 20190726ADD ↓
        ElseIf e.KeyCode = Keys.PageUp Then
            ' PageUp goes to the code box when it is enabled, or else to the first tab stop after
            ' it.
            If txtCD.Enabled = True Then
                txtCD.Focus()
                Exit Sub
            End If
            Call Me.SelectNextControl(txtCD, True, True, True, True)
        ElseIf e.KeyCode = Keys.PageDown Then
            ' PageDown selects backwards from the code box with wrapping, which reaches the
            ' control just before it in tab order.
            Call Me.SelectNextControl(txtCD, False, True, True, True)
            ' 20190726ADD ↑
        End If
    End Sub


    ''' <summary>
    ''' Restores the normal caption set once Shift is released.
    ''' </summary>
    Private Sub Frm_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.ShiftKey Then
            CntFP.cntsubFP_Disp(1)
        End If
    End Sub


    ''' <summary>
    ''' Dispatches a function-key number from the panel; mode keys only change mint処理区分 and redraw
    ''' the mode display.
    ''' </summary>
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
        Select Case e
            Case F終了
                Call subResetErr()
                Me.Close()
            ' Sets the stop flag before the reset so that validation run by the focus change skips
            ' its range check.
            Case F中止
                mbln中止 = True
                Call subResetErr()
                Call sub画面初期化()

            Case Fフリー ' フリー処理
                mint処理区分 = フリー    '処理区分0
                Call sub処理区分画面設定()
            Case F新規 ' 新規処理
                mint処理区分 = 新規    '処理区分1
                Call sub処理区分画面設定()
            Case F変更 ' 変更処理
                mint処理区分 = 変更    '処理区分2
                Call sub処理区分画面設定()
            Case F削除 ' 削除処理
                mint処理区分 = 削除    '処理区分3
                Call sub処理区分画面設定()

            Case F出力
                Call subOUT()
            Case F検索
                Call subHome_Key_Down(2)
            ' Runs the record update only when neither the text box error flag nor this screen's
            ' range-check flag is set; otherwise focus moves forward, from the active box or from
            ' the last box left.
            Case F実行

                'エラーフラグ？
                If NnsTextBox.NnsTextBox.NnsErrValueSh = True Then
                    Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Exit Sub
                End If
                If mblnMsgErrFlag = True Then
                    '前回のテキストボックスへ
                    Call Me.SelectNextControl(cntTextBox(mintLastControl), True, True, True, True)
                    Exit Sub
                End If
                Call sub実行処理()
            Case F担当

                ' The cancel flag is set before the operator lookup, which is reached through
                ' subHome_Key_Down with index 0.
                mblnChk_Cancel = True
                Call subHome_Key_Down(0)
            Case F設定
                ' The settings dialog is modal and disposed once it closes; the captions are then
                ' redrawn because the dialog may change the screen.
                Dim frmSET As New FrmH1208MT_設定
                frmSET.ShowDialog()
                frmSET.Dispose()
                frmSET = Nothing
                Call CntFP.cntsubFP_Disp(1)

            Case F郵便    '郵便
                ' After postal-code registration the key is disabled again and the panel
                ' refreshed.
                Call Sub郵便番号新規()
                Fkey(F郵便) = False
                Call subFkey_Function()
                Call CntFP.cntsubFP_Disp(1)

        End Select
        e = Nothing
        Exit Sub
    End Sub


    ''' <summary>
    ''' Opens the output dialog with fixed mode and master parameters and this screen's item names,
    ''' with every entry of mblnIn有効 from index 1 enabled.
    ''' </summary>
    Private Sub subOUT()
        Dim frmSIIRE_OUTcls As New frmSIIRE_Out.mFrmSIIRE_OUT
        Dim intI As Integer
        With frmSIIRE_OUTcls
            ' mintInMode, mintInMaster and mintInKaisya are set before ShowDialog, since the
            ' dialog reads them when it opens.
            .mintInMode = 1 '価格登録パラメータ設定
            .mintInMaster = 8
            .mintInKaisya = gintIni会社
            mblnChk_Cancel = True
            ' Starts at 1, so index 0 of mblnIn有効 keeps whatever value the dialog gave it.
            For intI = 1 To UBound(.mblnIn有効)
                .mblnIn有効(intI) = True
            Next
            .mbln有効A = mbln有効
            .mudtItemNM = mudtItemNM            'ＯＵＴ画面で表示する項目
            Call .ShowDialog()
            ' The With block holds its own reference, so the assignment after clearing the
            ' variable still reaches the dialog object.
            frmSIIRE_OUTcls = Nothing
            .mintInMode = 0 '区分 0   表示
        End With

    End Sub


    ''' <summary>
    ''' Clears the pending exit check on the last box left and resets mblnERR_On, so that closing or
    ''' stopping is not held up by that box's validation; nothing happens before any box has been
    ''' left.
    ''' </summary>
    Private Sub subResetErr()
        If mintLastControl <> 0 Then
            If Me.cntTextBox(mintLastControl).NnsExitCheck = True Then
                Me.cntTextBox(mintLastControl).NnsExitCheck = False
            End If
            If mblnERR_On = True Then
                mblnERR_On = False
                Exit Sub
            End If
        End If
    End Sub


    ''' <summary>
    ''' Maps mint処理区分 to the form colour and the mode caption, then puts the cursor back on
    ''' mconCONTROL; an unmatched value keeps the current colours and caption.
    ''' </summary>
    Private Sub sub処理区分画面設定()
        Select Case mint処理区分
            Case フリー
                Me.BackColor = gcolBフリー
                lbl処理区分.ForeColor = gcolFフリー
                lbl処理区分.Text = gstrフリー処理
            Case 新規
                Me.BackColor = gcolB新規
                lbl処理区分.ForeColor = gcolF新規
                lbl処理区分.Text = gstr新規処理
            Case 変更
                Me.BackColor = gcolB変更
                lbl処理区分.ForeColor = gcolF変更
                lbl処理区分.Text = gstr変更処理
            Case 削除
                Me.BackColor = gcolB削除
                lbl処理区分.ForeColor = gcolF削除
                lbl処理区分.Text = gstr削除処理
            Case 出力
                Me.BackColor = gcolB印字
                lbl処理区分.ForeColor = gcolF印字
                lbl処理区分.Text = gstr印字処理
        End Select
        ' mconCONTROL must be set before this runs, since it holds the control that last received
        ' focus.
        mconCONTROL.Focus()
    End Sub

End Class
