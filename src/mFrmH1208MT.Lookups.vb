' Handles the lookup and validation side of a supplier record form. The Home key opens a picker,
' chosen by the item's mintHome value, and a confirmed pick is written back into the code,
' operator, postal-code or related-code fields. An operator pick goes through subTANTO_Get, which
' may ask for a password and reopens the picker on failure. Leaving the supplier code box looks
' the code up and branches into sub判定_Get or sub判定_Noget, which set the processing mode, the field
' values and the enabled function keys. The shared flag mblnChk_Cancel is raised while a picker is
' open so the LostFocus handlers skip their checks, and each handler clears it again on exit.
Partial Public Class mFrmH1208MT
    Inherits System.Windows.Forms.Form

    '***ADD START 0220
    Private Sub subHome_Key_Down(ByVal intTag As Integer)
        Dim intMaster As Integer

        ' The item's mintHome value picks which lookup opens and which field receives the result;
        ' the password and unregistered-operator paths call this with intTag 0.
        intMaster = mudt項目Data(intTag).mintHome          'HOMEキーデータチェック

        ' Master 8 uses its own supplier search form only when gintIni検索 is 1; otherwise master 8
        ' goes through the shared picker like the other masters.
        If intMaster = 8 And gintIni検索 = 1 Then
            '（仮）
            Dim frmSiireOut_INS As New frmSIIRE_Out.mFrmSIIRE_OUT 'frmSIIRE_Out.vb

            With frmSiireOut_INS

                .mblnInCond1_Flag = True
                .mstrInCond1_Name = "仕入先:"

                .mintInMode = 0
                '  END 2016/08/12

                .mintInMaster = intMaster
                .mintInKaisya = gintIni会社

                ' Raised before the dialog takes focus so this form's LostFocus handlers skip
                ' their checks while the picker is open.
                mblnChk_Cancel = True

                '有効フラグ
                .mblnIn有効 = mbln有効
                .mbln有効A = mbln有効
                .mbln選択 = True
                .ShowDialog()
                'END 2016/08/12
                frmSiireOut_INS = Nothing
                .mbln選択 = False
                ' Only a confirmed pick copies the code into txtCD and moves focus on; on cancel
                ' txtCD keeps its text.
                If .mblnOutFlag = True Then
                    txtCD.Text = CStr(.mlngOutCD)
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If
                ' The form was created in this branch, so it is disposed here; the shared picker
                ' in the other branch is kept.
                .Dispose()
            End With
        Else
            ' gFrmMs_Get is one shared instance, so both input conditions are reset first; values
            ' from the previous lookup would otherwise carry over.
            With gFrmMs_Get

                .mblnInCond1_Flag = False
                .mstrInCond1_Name = ""
                .mlngInCond1_From = 0
                .mlngInCond1_To = 0
                .mblnInCond2_Flag = False
                .mstrInCond2_Name = ""
                .mlngInCond2_From = 0
                .mlngInCond2_To = 0
                .mintInMaster = intMaster
                .mintInKaisya = gintIni会社
                mblnChk_Cancel = True

                ' Master 24 gets a single numeric filter from 0 through 9999999, the span of a
                ' seven-digit code without its hyphen.
                If .mintInMaster = 24 Then
                    .mblnInCond1_Flag = True
                    .mstrInCond1_Name = "郵便番号:"
                    .mlngInCond1_From = 0
                    .mlngInCond1_To = 9999999
                End If

                ' Dialog height follows the number of active conditions: 500 for one, 525 for two;
                ' with none the height is left as it is.
                If .mblnInCond1_Flag Then
                    .Height = 500
                    If .mblnInCond2_Flag Then
                        .Height = 525
                    End If
                End If

                gFrmMs_Get.ShowDialog()

                If .mblnOutFlag Then
                    Select Case .mintInMaster
                        ' Operator pick: the code goes into header slot 8, and mblnChk_Cancel is
                        ' cleared first because subTANTO_Get does nothing while it is True. F-key
                        ' and text settings are refreshed after the operator changes.
                        Case 14
                            Me.CntHP.mcntHP_NAME(8) = Format(.mlngOutCD, "0")
                            mblnChk_Cancel = False
                            Call subTANTO_Get(True)
                            'START 2016/08/12　(第３正規化可変に伴う対応)
                            Call subFkey_Function()
                            Call subTextProp()
                            'END 2016/08/12
                            txtCD.Focus()
                        Case 8
                            txtCD.Text = CStr(.mlngOutCD)
                            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case 24
                            ' Postal pick fills the code and both address lines from the picker's
                            ' name outputs.
                            txtSI6.Text = CStr(.mlngOutCD)
                            txtSI7.Text = Trim(.mstrOutNM)
                            txtSI8.Text = Trim(.mstrOutNM2)
                        Case 81
                            txtCYOUAICD.Text = CStr(.mlngOutCD)
                            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    End Select
                Else
                    ' A cancelled pick from item 0 still refreshes the F-keys, which covers the
                    ' retry path from subTANTO_Get.
                    If intTag = 0 Then
                        Call subFkey_Function()
                    End If
                End If
            End With
        End If
    End Sub
    ''' <summary>
    ''' Validates the operator code in header slot 8 and hands off to subTANTO_OK on success.
    ''' blnCheck False skips the password; True asks for it only when the operator's stored password
    ''' is nonzero. mblnERR_On starts True and only subTANTO_OK clears it.
    ''' </summary>
    Private Sub subTANTO_Get(ByVal blnCheck As Boolean)
        Dim lngTanto As Long
        Dim blnExists As Boolean
        mblnERR_On = True
        ' Skipped while a picker is open; the display refresh and flag reset at the end still run.
        If mblnChk_Cancel = False Then
            ' CLng throws if slot 8 holds text that is not a number.
            lngTanto = CLng(CntHP.mcntHP_NAME(8))


            gobjTanto.mintKAISYA = gintIni会社


            gobjTanto.mlngCD = lngTanto
            blnExists = gobjTanto.fncTANTO_Check()

            If blnExists Then
                If blnCheck = False Then
                    'チェックしない場合
                    Call subTANTO_OK(lngTanto)
                Else

                    '２階層目の取得に合わせて修正箇所
                    'START 2016/08/12　(第３正規化可変に伴う対応)
                    If gobjTanto.mintPassWord = 0 Then
                        'END 2016/08/12
                        'チェックする場合
                        'パスワードの設定がない場合はパス不要
                        Call subTANTO_OK(lngTanto)
                    Else
                        ' gobjPassWord is a shared dialog; its mintPassWord is compared with the
                        ' stored value after it closes.
                        gobjPassWord.ShowDialog()
                        'START 2016/08/12　(第３正規化可変に伴う対応)
                        If gobjTanto.mintPassWord = gobjPassWord.mintPassWord Then
                            'END 2016/02/19
                            Call subTANTO_OK(lngTanto)
                        Else
                            MsgBox("パスワードが違います。担当者入力できません")
                            mblnERR_On = True
                            ' A failed check reopens the item 0 lookup. That call can lead back
                            ' here, so calls nest once per retry and the tail of this method runs
                            ' at each level.
                            Call subHome_Key_Down(0)
                        End If
                    End If
                End If
            Else
                ' An unknown code stays in slot 8 with a not-registered label in slot 9 before the
                ' lookup reopens.
                CntHP.mcntHP_NAME(9) = "担当者未登録"
                mblnERR_On = True
                Call subHome_Key_Down(0)
            End If
        End If
        '調整
        CntHP.mcntHP_Disp()
        mblnChk_Cancel = False
    End Sub
    ''' <summary>
    ''' Commits the operator to header slots 8 and 9 and to the global operator code and level.
    ''' gobjTanto must still hold the record found by fncTANTO_Check, since name and level are read
    ''' from it.
    ''' </summary>
    Private Sub subTANTO_OK(ByVal lngTANTO As Long)
        CntHP.mcntHP_NAME(8) = CStr(lngTANTO)
        'START 2016/08/12　(第３正規化可変に伴う対応)
        CntHP.mcntHP_NAME(9) = gobjTanto.mstrTANTO_Name
        'END 2016/08/12
        glngIni担当者 = lngTANTO
        gintIni担当Level = gobjTanto.mintLevel
        mblnERR_On = False
        'カーソルセット
        If txtCD.Enabled = True Then
            txtCD.Focus()
        Else
            Me.SelectNextControl(txtCD, True, True, True, True)
        End If

        sub画面項目セット処理()

    End Sub

    ''' <summary>
    ''' Runs the supplier code lookup when focus leaves txtCD. mconCONTROL records the control
    ''' receiving focus before any check runs.
    ''' </summary>
    Private Sub txt仕入先_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCD.LostFocus
        mconCONTROL = Me.ActiveControl

        ' NnsErrValue True means the box already flagged its input; the lookup is skipped but the
        ' cancel flag is still cleared below.
        If mblnChk_Cancel = True Or txtCD.NnsErrValue = True Then
            '処理なし
        Else
            If txtCD.Text = Nothing Then
                txtCD.Focus()
                mblnERR_On = True
            Else
                Dim blnExists As Boolean

                Dim intSIIRE As Integer
                ' Implicit String-to-Integer conversion; non-digits or a value outside Integer
                ' range throw here.
                intSIIRE = txtCD.Text

                With gobjSiire
                    ' gobjSiire works on a one-element record array; slot 0 carries company and
                    ' code to fnc仕入先_get.
                    ReDim .mudtSIIRE(0)
                    With .mudtSIIRE(0)
                        .mintKAISYA = gintIni会社
                        .mintCD = intSIIRE
                    End With

                    blnExists = .fnc仕入先_get()
                End With

                ' Each handler also rejects the case its processing mode does not allow.
                If blnExists Then
                    Call sub判定_Get(intSIIRE)
                Else
                    Call sub判定_Noget(intSIIRE)
                End If

            End If
        End If
        mblnChk_Cancel = False
    End Sub
    ''' <summary>
    ''' Handles a code that exists. In free, change or delete mode it shows the record and locks the
    ''' code; in any other mode an existing code is an error and the box is cleared for another try.
    ''' </summary>
    Private Sub sub判定_Get(ByVal intSIIRE As Integer)

        If mint処理区分 = フリー Or mint処理区分 = 変更 Or mint処理区分 = 削除 Then

            sub仕入先内容表示()

            ' Shown only when gintLastSiireDisp is 1; a 0 from FncLast_Siire_Date leaves the label
            ' blank.
            If gintLastSiireDisp = 1 Then
                Dim intLastSiireDate As Integer
                With gobjSiire
                    .mintKAISYA = gintIni会社
                    intLastSiireDate = .FncLast_Siire_Date(intSIIRE)
                End With

                If intLastSiireDate = 0 Then
                    lblLastSiireDate.Text = ""
                Else
                    ' Format splits an eight-digit number 4/2/2, so 12345678 appears as
                    ' 1234/56/78.
                    lblLastSiireDate.Text = Format(intLastSiireDate, "0000/00/00")
                End If
            End If

            lbl2CD.Text = ""

            ' Free mode becomes change mode because the code exists; change and delete keep their
            ' mode.
            If mint処理区分 = フリー Then
                mint処理区分 = 変更
            End If

            Call sub処理区分画面設定()
            ' Change and delete stay on beside cancel and execute, so the user can switch action
            ' on the shown record.
            Fkey(F中止) = True
            Fkey(F変更) = True
            Fkey(F削除) = True
            Fkey(F実行) = True
            Fkey(F終了) = False
            Fkey(Fフリー) = False
            Fkey(F新規) = False
            Fkey(F出力) = False
            Fkey(F検索) = False
            Fkey(F担当) = False       '***ADD START***
            Fkey(F設定) = False
            Call subFkey_Function()

            mblnERR_On = False

            txtNM.Focus()

            txtCD.Enabled = False
            CntFP.mcntFPstrMsg = ""
            CntFP.cntsubFP_Disp(5)
            ' mintSIIRE is set only after the code has been accepted.
            mintSIIRE = intSIIRE

        Else
            lbl2CD.Text = intSIIRE & " は登録済みです。"
            MsgBox("すでに仕入先登録済みです。", , "注意")
            mblnERR_On = True
            txtCD.Text = ""
            txtCD.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Handles a code that does not exist. In free or new mode the form switches to new mode and
    ''' fills every field from its mstrNewSet default; in any other mode the code is rejected.
    ''' </summary>
    Private Sub sub判定_Noget(ByVal intSIIRE As Integer)

        If mint処理区分 = フリー Or mint処理区分 = 新規 Then

            lbl2CD.Text = ""
            mint処理区分 = 新規

            ' Each numeric default goes through CInt then Format "0", so "05" becomes "5"; a blank
            ' or non-numeric default throws.
            txtSI33.Text = Format(CInt(mudt項目Data(33).mstrNewSet), "0")          '***ADD START***

            txtSI34.Text = Format(CInt(mudt項目Data(34).mstrNewSet), "0")          '***ADD START***
            txtSI14.Text = Format(CInt(mudt項目Data(14).mstrNewSet), "0")          '***ADD START***
            txtSI23.Text = Format(CInt(mudt項目Data(23).mstrNewSet), "0")          '***ADD
            txtSI24.Text = Format(CInt(mudt項目Data(24).mstrNewSet), "0")          '***ADD
            txtSI21.Text = Format(CInt(mudt項目Data(21).mstrNewSet), "0")          '***ADD
            txtSI22.Text = Format(CInt(mudt項目Data(22).mstrNewSet), "0")          '***ADD
            txtSI35.Text = Format(CInt(mudt項目Data(35).mstrNewSet), "0")          '***ADD START***
            txtSI36.Text = Format(CInt(mudt項目Data(36).mstrNewSet), "0")          '***ADD START***
            txtSI39.Text = Format(CInt(mudt項目Data(39).mstrNewSet), "0")          '***ADD START***
            txtSI40.Text = Format(CInt(mudt項目Data(40).mstrNewSet), "0")          '***ADD START***
            txtSI41.Text = Format(CInt(mudt項目Data(41).mstrNewSet), "0")          '***ADD START***
            txtSI13.Text = Format(CInt(mudt項目Data(13).mstrNewSet), "0")          '***ADD START***

            txtSI37.Text = Format(CInt(mudt項目Data(37).mstrNewSet), "0")          '***ADD START***
            txtSI38.Text = Format(CInt(mudt項目Data(38).mstrNewSet), "0")          '***ADD START***
            txtSI56.Text = Format(CInt(mudt項目Data(56).mstrNewSet), "0")          '***ADD START***
            txtSI15.Text = Format(CInt(mudt項目Data(15).mstrNewSet), "0")          '***ADD START***
            txtSI16.Text = Format(CInt(mudt項目Data(16).mstrNewSet), "0")          '***ADD START***
            txtSI17.Text = Format(CInt(mudt項目Data(17).mstrNewSet), "0")          'FC 2005.05.18 MODIFY
            txtSI18.Text = Format(CInt(mudt項目Data(18).mstrNewSet), "0")          '***ADD START***
            txtSI19.Text = Format(CInt(mudt項目Data(19).mstrNewSet), "0")          '***ADD START***
            txtSI20.Text = Format(CInt(mudt項目Data(20).mstrNewSet), "0")          'FC 2005.05.18 MODIFY
            txtSI42.Text = Format(CInt(mudt項目Data(42).mstrNewSet), "0")          '***ADD START***
            txtSI43.Text = Format(CInt(mudt項目Data(43).mstrNewSet), "0")          '***ADD START***
            txtSI44.Text = Format(CInt(mudt項目Data(44).mstrNewSet), "0")          '***ADD START***
            txtSI45.Text = Format(CInt(mudt項目Data(45).mstrNewSet), "0")          '***ADD START***
            txtSI46.Text = Format(CInt(mudt項目Data(46).mstrNewSet), "0")          '***ADD START***

            txtSI47.Text = Format(CInt(mudt項目Data(47).mstrNewSet), "0")          '***ADD START***
            txtSI48.Text = Format(CInt(mudt項目Data(48).mstrNewSet), "0")          '***ADD START***
            txtSI49.Text = Format(CInt(mudt項目Data(49).mstrNewSet), "0")          '***ADD START***
            txtSI50.Text = Format(CInt(mudt項目Data(50).mstrNewSet), "0")          '***ADD START***
            txtSI51.Text = Format(CInt(mudt項目Data(51).mstrNewSet), "0")          '***ADD START***
            txtSI52.Text = Format(CInt(mudt項目Data(52).mstrNewSet), "0")          '***ADD START***
            txtSI53.Text = Format(CInt(mudt項目Data(53).mstrNewSet), "0")          '***ADD START***
            txtSI54.Text = Format(CInt(mudt項目Data(54).mstrNewSet), "0")          '***ADD START***
            txtSI55.Text = Format(CInt(mudt項目Data(55).mstrNewSet), "0")          '***ADD START***
            ' The related code defaults to the new supplier's own code, labelled as self.
            txtCYOUAICD.Text = txtCD.Text
            lblCYOUAINM.Text = " 自仕入先　"
            txtSI58.Text = Format(CInt(mudt項目Data(58).mstrNewSet), "0")          '***ADD START***
            txtSI59.Text = Format(CInt(mudt項目Data(59).mstrNewSet), "0")          '***ADD START***
            txtSI60.Text = Format(CInt(mudt項目Data(60).mstrNewSet), "0")          '***ADD START***
            txtSI61.Text = Format(CInt(mudt項目Data(61).mstrNewSet), "0")          '***ADD START***
            txtSI62.Text = Format(CInt(mudt項目Data(62).mstrNewSet), "0")          '***ADD START***
            txtSI63.Text = Format(CInt(mudt項目Data(63).mstrNewSet), "0")          '***ADD START***
            txtSI64.Text = Format(CInt(mudt項目Data(64).mstrNewSet), "0")          '***ADD START***
            txtSI65.Text = Format(CInt(mudt項目Data(65).mstrNewSet), "0")          '***ADD START***
            txtSI66.Text = Format(CInt(mudt項目Data(66).mstrNewSet), "0")          '***ADD START***
            txtSI67.Text = Format(CInt(mudt項目Data(67).mstrNewSet), "0")          '***ADD START***
            txtSI83.Text = Format(CInt(mudt項目Data(83).mstrNewSet), "0")          '***ADD START***
            txtSI84.Text = Format(CInt(mudt項目Data(84).mstrNewSet), "0")          '***ADD START***
            txtSI85.Text = Format(CInt(mudt項目Data(85).mstrNewSet), "0")          '***ADD START***
            ' Memo defaults are text, so they are only trimmed, not converted.
            txtMemo1.Text = Trim(mudt項目Data(87).mstrNewSet)          '***ADD START***
            txtMemo2.Text = Trim(mudt項目Data(88).mstrNewSet)          '***ADD START***
            txtSI89.Text = Format(CInt(mudt項目Data(89).mstrNewSet), "0")          '***ADD START***
            txtHTAX.Text = Format(CInt(mudt項目Data(90).mstrNewSet), "0")          '***ADD START***

            Call sub処理区分画面設定()
            Fkey(F中止) = True
            ' Only cancel and execute are on: a new record can be saved or abandoned, not changed
            ' or deleted.
            Fkey(F実行) = True
            Fkey(F終了) = False
            Fkey(Fフリー) = False
            Fkey(F新規) = False
            Fkey(F変更) = False
            Fkey(F削除) = False
            Fkey(F出力) = False
            Fkey(F検索) = False
            Fkey(F担当) = False       '***ADD START***
            Fkey(F設定) = False
            mblnERR_On = False

            txtCD.Enabled = False
            Call subFkey_Function()
            'カーソルセット
            txtCD.Focus()

            CntFP.mcntFPstrMsg = ""
            CntFP.cntsubFP_Disp(5)

            mintSIIRE = intSIIRE

        Else
            lbl2CD.Text = intSIIRE & " は未登録です。"
            MsgBox("仕入先は未登録です。", , "注意")
            mblnERR_On = True
            txtCD.Text = ""
            txtCD.Focus()
        End If


    End Sub

    ''' <summary>
    ''' Normalizes the postal code when focus leaves txtSI6, then looks up the address. Hyphens are
    ''' removed and the rest converted to Integer, so other non-digits throw.
    ''' </summary>
    Private Sub txt郵便番号_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSI6.LostFocus
        Dim intZip As Integer
        If mblnChk_Cancel = True Then
            '処理なし
        Else
            If RTrim(txtSI6.Text).Length > 0 Then
                intZip = Replace(txtSI6.Text, "-", "")
                ' Values below 10000 are rejected; from 10000 up the number is zero-padded to
                ' seven digits, so 12345 becomes 001-2345 and 1234567 becomes 123-4567.
                If intZip < 10000 Then
                    MsgBox("郵便番号は６桁以上です。", , "注意")
                    txtSI6.Focus()
                    txtSI6.SelectAll()
                Else
                    txtSI6.Text = Format(intZip, "000-0000")
                    Call sub住所_Get()
                End If

            End If
        End If
        mblnChk_Cancel = False
    End Sub
    ''' <summary>
    ''' Looks up the address for txtSI6 and writes it into txtSI7 and txtSI8. The box is rebuilt as
    ''' three digits, a hyphen and the rest, so 1234567 shows as 123-4567.
    ''' </summary>
    Private Sub sub住所_Get()
        Dim blnExists As Boolean

        Dim blnEorr As Boolean
        blnEorr = True

        Dim ZIPCD As String
        ZIPCD = txtSI6.Text.Replace("-", "")

        txtSI6.Text = ZIPCD

        txtSI6.Text = Mid(ZIPCD, 1, 3) & "-" & Mid(ZIPCD, 4, 7)

        If txtSI6.Text = "" Then
            txtSI6.Text = "0"
        End If

        ReDim gobjZIPMF.mudtZIPMF(0)

        With gobjZIPMF.mudtZIPMF(0)
            ' CInt throws if the hyphen-free code is not numeric.
            .mintCD = CInt(ZIPCD)

            blnExists = gobjZIPMF.fnc郵便番号_get()

            If blnExists = True Then
                ' The address is filled only when both lines are blank, so text the user already
                ' typed is kept.
                If Trim(txtSI7.Text) = "" And Trim(txtSI8.Text) = "" Then
                    'START 2016/08/12　(第３正規化可変に伴う対応)
                    txtSI7.Text = Trim(.mstrNM1)
                    txtSI8.Text = Trim(.mstrNM2)
                    'END 2016/08/12
                End If
                Exit Sub
            Else
                ' blnEorr is set True above and not changed, so a miss shows the not-registered
                ' message and turns on the F郵便 key.
                If blnEorr = True Then
                    MsgBox("郵便番号は未登録です。", , "エラー")
                    Fkey(F郵便) = True
                    Call subFkey_Function()

                Else
                    If gobjCommDB.FncGET_MSG(124, 86) = True Then
                        MsgBox(gobjCommDB.mstrMsg_1 & gobjCommDB.mstrMsg_2)
                        Me.SelectNextControl(ActiveControl, False, True, True, True)
                    End If
                    txtSI7.Text = ""
                    txtSI8.Text = ""
                End If


            End If
        End With
    End Sub
End Class
