'-------------------------------------------------------------------------------
'　見積請求情報保守フォーム(仕入先マスタ)
'-------------------------------------------------------------------------------
Option Strict On
Option Explicit On

Partial Public Class mFrmH1208MT
    Inherits System.Windows.Forms.Form

    '引数  1:検索   2:実行   3:担当

    ' 2009/08/06 キー項目を編集中に、「実行」で行が変わるのを回避
    '↓↓2014/07/18 八戸郵便番号追加 ver13.0.0.0 BEG
    '↑↑2014/07/18 八戸郵便番号追加 ver13.0.0.0 END

    Private Sub sub実行処理()

        Dim strMSG As String = ""
        Dim blnRet As Boolean

        ' Normalises every input box from 3 through 56 before any value is read. Boxes 3–11, 25,
        ' 27, 31 and 32 are text fields, and an empty one is simply kept empty. Every other box in
        ' the range gets "0" when empty, so the CInt and CDec calls in fnc新規登録処理 for those indices
        ' convert "0" and do not throw on an empty string.
        For i As Short = 3 To 56

            Select Case i
                Case 3 To 11, _
                    25, 27, 31, 32

                    '新規の場合
                    If cntTextBox(i).Text = "" Then

                        '文字項目に初期値設定
                        cntTextBox(i).Text = ""

                    End If
                Case Else

                    '新規の場合
                    If cntTextBox(i).Text = "" Then

                        '数値項目に初期値設定
                        cntTextBox(i).Text = "0"

                    End If

            End Select

        Next

        ' The confirmation dialog appears only when gblnIni実行chk is True. Otherwise the save goes
        ' straight ahead with no question.
        If Not gblnIni実行chk Then

        Else
            ' The confirmation text depends on mint処理区分: message pair 11/11 for new, 12/12 for
            ' change and 13/13 for delete. If FncGET_MSG returns False, strMSG keeps its initial
            ' value and the Yes/No dialog is still shown.
            If mint処理区分 = 新規 Then
                If gobjCommDB.FncGET_MSG(11, 11) Then
                    strMSG = gobjCommDB.mstrMsg_1
                End If
            ElseIf mint処理区分 = 変更 Then
                If gobjCommDB.FncGET_MSG(12, 12) Then
                    strMSG = gobjCommDB.mstrMsg_1
                End If
            ElseIf mint処理区分 = 削除 Then
                If gobjCommDB.FncGET_MSG(13, 13) Then
                    strMSG = gobjCommDB.mstrMsg_1
                End If
            End If

            '確認メッセージ判定
            If MessageBox.Show(strMSG, "確認", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                ' Answering No leaves the sub before any database access. It also skips the
                ' sub画面初期化 call at the end, so the entered values stay on screen.
                Exit Sub
            End If

        End If

        '変数に値をセット
        With gobjSiire.mudtSIIRE(0)
            ' Company and supplier code must be in slot 0 before fnc仕入先_get runs. The Boolean
            ' result of that call is then taken as whether a record with this key already exists.
            .mintKAISYA = gintIni会社
            .mintCD = mintSIIRE
        End With

        '仕入先マスタの中に同じキーが存在するかを調べる
        Dim blnSM As Boolean = gobjSiire.fnc仕入先_get()

        ' A new record needs the key to be absent, while change and delete need it present. For
        ' example, adding supplier 100 when it already exists shows the 85/41 warning prefixed
        ' with "100" and sets blnRet to False. The generic failure MsgBox then appears as well, so
        ' the user sees two dialogs.
        If mint処理区分 = 新規 Then

            If blnSM Then
                If gobjCommDB.FncGET_MSG(85, 41) Then
                    MsgBox(mintSIIRE & gobjCommDB.mstrMsg_1 & vbCrLf & vbCrLf & gobjCommDB.mstrMsg_2, , "警告")
                End If
                blnRet = False
            Else
                blnRet = fnc新規登録処理()
            End If
        Else

            If Not blnSM Then
                If gobjCommDB.FncGET_MSG(86, 42) Then
                    MsgBox(mintSIIRE & gobjCommDB.mstrMsg_1 & vbCrLf & vbCrLf & gobjCommDB.mstrMsg_2, , "警告")
                End If
                blnRet = False
            Else
                ' Any mode that reaches this point and is not 新規 or 変更 is treated as a delete.
                If mint処理区分 = 変更 Then
                    blnRet = fnc変更処理()
                Else
                    blnRet = fnc削除処理()
                End If
            End If

        End If

        If blnRet Then

            If mint処理区分 = 新規 Then
                ' The success text is stored on CntFP first and then shown by cntsubFP_Disp. The
                ' two steps must stay in this order.
                Me.CntFP.mcntFPstrMsg = "仕入先番号 : " & mintSIIRE & " を新規登録しました。"
            ElseIf mint処理区分 = 変更 Then
                Me.CntFP.mcntFPstrMsg = "仕入先番号 : " & mintSIIRE & " を変更登録しました。"
            ElseIf mint処理区分 = 削除 Then
                Me.CntFP.mcntFPstrMsg = "仕入先番号 : " & mintSIIRE & " を削除しました。"
            End If

            Me.CntFP.cntsubFP_Disp(5)
        Else
            MsgBox("仕入先番号 : " & mintSIIRE & " の登録(削除)に失敗しました。")
        End If

        ' The screen is reset after both success and failure. It is not reset when the user
        ' cancels at the confirmation.
        Call sub画面初期化()

    End Sub

    ''' <summary>
    ''' Builds a full supplier record from the form and inserts it. When gintSiire_To_maker is 1, it
    ''' also replaces the maker record that has the same code. It returns True only if every
    ''' database call it makes succeeds.
    ''' </summary>
    Private Function fnc新規登録処理() As Boolean

        ' The result starts as True and is switched to False on each failure path.
        fnc新規登録処理 = True

        ' The shared gobjSiire buffer is cleared first. Any field whose mbln有効 flag is False
        ' therefore keeps whatever sub_Clear_All left, not data from an earlier operation.
        gobjSiire.sub_Clear_All()

        gobjSiire.mlngTANTO = glngIni担当者


        '変数に値をセット
        With gobjSiire.mudtSIIRE(0)
            .mintKAISYA = gintIni会社
            .mintCD = mintSIIRE

            ' Each field is copied only when its mbln有効 flag is True. Most indices match the
            ' textbox number (13 → txtSI13). The exceptions are 3 and 4 (txtNM, txtKANA), 57
            ' (txtCYOUAICD), 87 and 88 (memos) and 90 (txtHTAX). A non-numeric entry in any CInt
            ' or CDec field raises an exception, and it is not caught in this function.
            If mbln有効(3) = True Then
                .mstrNM = Trim(txtNM.Text)
            End If
            If mbln有効(4) = True Then
                .mstrKANA = Trim(txtKANA.Text)
            End If
            If mbln有効(5) = True Then
                .mstrDAIHY = Trim(txtSI5.Text)
            End If
            If mbln有効(6) = True Then
                .mstrZIPCD = Trim(txtSI6.Text)
            End If
            If mbln有効(7) = True Then
                .mstrADDR1 = Trim(txtSI7.Text)
            End If
            If mbln有効(8) = True Then
                .mstrADDR2 = Trim(txtSI8.Text)
            End If
            If mbln有効(9) = True Then
                .mstrTEL = Trim(txtSI9.Text)
            End If
            If mbln有効(10) = True Then
                .mstrFAX = Trim(txtSI10.Text)
            End If
            '↓↓ 2014/08/28 八戸機能追加 ver13.0.0.0 BEG
            If mbln有効(11) = True Then
                .mstrMAIL = Trim(txtSI11.Text)
            End If
            '↑↑ 2014/08/28 八戸機能追加 ver13.0.0.0 END
            If mbln有効(12) = True Then
                .mintCHIKU = CInt(Trim(txtSI12.Text))
            End If
            ' The percent sign is removed before conversion, so an entry of "12.5%" becomes "12.5"
            ' and then 12.5D.
            If mbln有効(13) = True Then
                ' 2008/5/8 仕入先の部門を % 付きで入力してもエラーにならないように
                .mdecBUBIK = CDec(Replace(Trim(txtSI13.Text), "%", ""))
            End If
            If mbln有効(14) = True Then
                .mintSOUGAKU = CInt(Trim(txtSI14.Text))
            End If
            If mbln有効(15) = True Then
                .mintSIME1 = CInt(Trim(txtSI15.Text))
            End If
            If mbln有効(16) = True Then
                .mintSIME2 = CInt(Trim(txtSI16.Text))
            End If
            If mbln有効(17) = True Then
                .mintSIME3 = CInt(Trim(txtSI17.Text))
            End If
            If mbln有効(18) = True Then
                .mintSIME4 = CInt(Trim(txtSI18.Text))
            End If
            If mbln有効(19) = True Then
                .mintSIME5 = CInt(Trim(txtSI19.Text))
            End If
            '↓↓ 2014/08/28 八戸機能追加 ver13.0.0.0 BEG
            If mbln有効(20) = True Then
                .mintSIME6 = CInt(Trim(txtSI20.Text))
            End If
            '↑↑ 2014/08/28 八戸機能追加 ver13.0.0.0 END
            If mbln有効(21) = True Then
                .mintSAITO_TUKI = CInt(Trim(txtSI21.Text))
            End If
            If mbln有効(22) = True Then
                .mintSAITO_HI = CInt(Trim(txtSI22.Text))
            End If
            If mbln有効(23) = True Then
                .mintTAXKUBN = CInt(Trim(txtSI23.Text))
            End If
            If mbln有効(24) = True Then
                .mintTAXCOMP = CInt(Trim(txtSI24.Text))
            End If
            If mbln有効(25) = True Then
                .mstrFBANK = Trim(txtSI25.Text)
            End If
            If mbln有効(26) = True Then
                .mintFBANKCD = CInt(Trim(txtSI26.Text))
            End If
            If mbln有効(27) = True Then
                .mstrFSTEN = Trim(txtSI27.Text)
            End If
            If mbln有効(28) = True Then
                .mintFSTENCD = CInt(Trim(txtSI28.Text))
            End If
            If mbln有効(29) = True Then
                .mintKKUBN = CInt(Trim(txtSI29.Text))
            End If
            If mbln有効(30) = True Then
                ' An empty account number is stored as 0 directly; any other text is trimmed and
                ' converted with CLng into the Long field.
                If txtSI30.Text = "" Then
                    .mlngFKOZA = 0
                Else
                    .mlngFKOZA = CLng(txtSI30.Text.Trim)
                End If
            End If
            If mbln有効(31) = True Then
                .mstrFNAME = Trim(txtSI31.Text)
            End If
            If mbln有効(32) = True Then
                .mstrFNAMEKANA = Trim(txtSI32.Text)
            End If
            If mbln有効(33) = True Then
                .mintTESU1 = CInt(Trim(txtSI33.Text))
            End If
            If mbln有効(34) = True Then
                .mintTESU2 = CInt(Trim(txtSI34.Text))
            End If
            If mbln有効(35) = True Then
                .mintHAKUBN = CInt(Trim(txtSI35.Text))
            End If
            If mbln有効(36) = True Then
                .mintHAHOU = CInt(Trim(txtSI36.Text))
            End If
            If mbln有効(37) = True Then
                .mintEOSTESU1 = CInt(Trim(txtSI37.Text))
            End If
            If mbln有効(38) = True Then
                .mdecEOSTESU2 = CDec(Trim(txtSI38.Text))
            End If
            If mbln有効(39) = True Then
                .mintOHKBN = CInt(Trim(txtSI39.Text))
            End If
            If mbln有効(40) = True Then
                .mintWAREK = CInt(Trim(txtSI40.Text))
            End If
            If mbln有効(41) = True Then
                .mintJDOKUBN = CInt(Trim(txtSI41.Text))
            End If
            If mbln有効(42) = True Then
                .mintCYCLE1 = CInt(Trim(txtSI42.Text))
            End If
            If mbln有効(43) = True Then
                .mintCYCLE2 = CInt(Trim(txtSI43.Text))
            End If
            If mbln有効(44) = True Then
                .mintCYCLE3 = CInt(Trim(txtSI44.Text))
            End If
            If mbln有効(45) = True Then
                .mintCYCLE4 = CInt(Trim(txtSI45.Text))
            End If
            If mbln有効(46) = True Then
                .mintCYCLE5 = CInt(Trim(txtSI46.Text))
            End If
            If mbln有効(47) = True Then
                .mintCYCLE6 = CInt(Trim(txtSI47.Text))
            End If
            If mbln有効(48) = True Then
                .mintCYCLE7 = CInt(Trim(txtSI48.Text))
            End If
            If mbln有効(49) = True Then
                .mintNCYCLE1 = CInt(Trim(txtSI49.Text))
            End If
            If mbln有効(50) = True Then
                .mintNCYCLE2 = CInt(Trim(txtSI50.Text))
            End If
            If mbln有効(51) = True Then
                .mintNCYCLE3 = CInt(Trim(txtSI51.Text))
            End If
            If mbln有効(52) = True Then
                .mintNCYCLE4 = CInt(Trim(txtSI52.Text))
            End If
            If mbln有効(53) = True Then
                .mintNCYCLE5 = CInt(Trim(txtSI53.Text))
            End If
            If mbln有効(54) = True Then
                .mintNCYCLE6 = CInt(Trim(txtSI54.Text))
            End If
            If mbln有効(55) = True Then
                .mintNCYCLE7 = CInt(Trim(txtSI55.Text))
            End If
            If mbln有効(56) = True Then
                .mintHYUDENLINE = CInt(Trim(txtSI56.Text))
            End If
            If mbln有効(57) = True Then
                .mintCYOUAI = CInt(Trim(txtCYOUAICD.Text))
            End If
            If mbln有効(58) = True Then
                .mintSITE1 = CInt(Trim(txtSI58.Text))
            End If
            If mbln有効(59) = True Then
                .mintSITE2 = CInt(Trim(txtSI59.Text))
            End If
            If mbln有効(60) = True Then
                .mintSITE3 = CInt(Trim(txtSI60.Text))
            End If
            If mbln有効(61) = True Then
                .mintSITE4 = CInt(Trim(txtSI61.Text))
            End If
            If mbln有効(62) = True Then
                .mintSITE5 = CInt(Trim(txtSI62.Text))
            End If
            If mbln有効(63) = True Then
                .mintSITE6 = CInt(Trim(txtSI63.Text))
            End If
            If mbln有効(64) = True Then
                ' Slashes are stripped before conversion, so "12/34" is stored as the integer
                ' 1234. Other separators would still make CInt throw.
                .mintNDATES = CInt(Replace(Trim(txtSI64.Text), "/", ""))
            End If
            If mbln有効(65) = True Then
                .mintNDATEE = CInt(Replace(Trim(txtSI65.Text), "/", ""))
            End If
            If mbln有効(66) = True Then
                .mintExComp = CInt(Trim(txtSI66.Text))
            End If
            If mbln有効(67) = True Then
                .mintEXHasu = CInt(Trim(txtSI67.Text))
            End If
            '↓↓ 2016/01/18 陸運局対応 ver19.0.0.0 BEG
            If mbln有効(83) = True Then
                .mintPRNKEY = CInt(Trim(txtSI83.Text))
            End If
            '↑↑ 2016/01/18 陸運局対応 ver19.0.0.0 END
            '↓↓ 2016/05/19 2次障害対応 ver20.0.0.0 BEG
            If mbln有効(84) = True Then
                .mintDKEI_COMP = CInt(Trim(txtSI84.Text))
            End If
            If mbln有効(85) = True Then
                .mintUKEI_COMP = CInt(Trim(txtSI85.Text))
            End If
            '↑↑ 2016/05/19 2次障害対応 ver20.0.0.0 END
            If mbln有効(87) = True Then
                .mstrMEMO1 = Trim(txtMemo1.Text)
            End If
            If mbln有効(88) = True Then
                .mstrMEMO2 = Trim(txtMemo2.Text)
            End If
            If mbln有効(89) = True Then
                .mdecRITU = CDec(Trim(txtSI89.Text))
            End If
            If mbln有効(90) = True Then
                .mintH_TAX = CInt(Trim(txtHTAX.Text))
            End If

            ' Every insert is stamped with the terminal number and program ID from globals.
            .mintTNMTNO = gintIni端末
            .mstrPGMID = gstrPGMID
        End With


        ' The maker step runs only after the supplier insert has returned True. A False from
        ' either the supplier insert or the maker calls makes sub実行処理 show its failure message.
        If gobjSiire.fnc仕入先_新規() Then

            'メーカーマスタも登録 2013.07.30
            If gintSiire_To_maker = 1 Then
                With gobjMAKER
                    .subメーカ_Clear_All()

                    ' The company code is set both on gobjMAKER itself and on its record slot 0,
                    ' with the same value in each place.
                    .mintKaisya = gintIni会社

                    '変数に値をセット
                    With .mudtMAKER(0)
                        .mintKAISYA = gintIni会社
                        .mintCD = mintSIIRE

                    End With

                    'まず削除してから登録
                    If .fncメーカ_削除() Then
                        ' A new maker record is inserted only after fncメーカ_削除 succeeds for the
                        ' same company and code. This means an existing maker entry is replaced
                        ' rather than duplicated.
                        With .mudtMAKER(0)
                            ' The name is passed through gFncバイトカット with a limit of 30 and the
                            ' kana with a limit of 20. The supplier record itself keeps the full
                            ' trimmed text.
                            .mstrNM = gFncバイトカット(Trim(txtNM.Text), 30)
                            .mstrKANA = gFncバイトカット(Trim(txtKANA.Text), 20)
                            .mintTNMTNO = gintIni端末
                            .mstrPGMID = gstrPGMID

                        End With

                        ' If the maker insert fails, the function returns False at once.
                        If .fncメーカ_新規() = False Then
                            fnc新規登録処理 = False
                            Exit Function
                        End If
                    Else
                        fnc新規登録処理 = False
                        Exit Function
                    End If
                End With
            End If
        Else
            fnc新規登録処理 = False
        End If
    End Function

End Class
