' Updates and deletes the current supplier record and, when gintSiire_To_maker is 1, mirrors the
' same code to a maker record. Updating copies the form's text boxes into gobjSiire.mudtSIIRE(0)
' and saves. If that succeeds, it rebuilds gobjMAKER with the code, name and kana and then inserts
' or updates it depending on fncMaker_Check. Deleting keys only on company and mintSIIRE and
' removes the maker record the same way. Both routines return False as soon as either save fails.
' When the liaison-code box loses focus, the code is resolved to a name through the shared
' gobjSiire. A postal-code dialog fills the address boxes.
Imports H1208MT.ModH1208MT_Main
Imports cntHaedPanel86
Imports cntFkeyPanel86
Imports NnsTextBox
Imports H1060MT


Partial Public Class mFrmH1208MT
    Inherits System.Windows.Forms.Form

#Region "変更処理"
    Private Function fnc変更処理() As Boolean
        ' Starts True and is only ever cleared, so the result is True only when the supplier save
        ' and any maker save both succeed.
        Dim wFlg As Boolean = True
        ' Sets the staff member on the supplier object before any save runs, so the updates
        ' are made under the logged-in staff code.
        gobjSiire.mlngTANTO = glngIni担当者

        With gobjSiire
            With .mudtSIIRE(0)
                .mintKAISYA = gintIni会社
                .mintCD = mintSIIRE
                .mstrNM = Trim(txtNM.Text)
                .mstrKANA = Trim(txtKANA.Text)

                .mstrDAIHY = Trim(txtSI5.Text)
                .mstrZIPCD = Trim(txtSI6.Text)
                .mstrADDR1 = Trim(txtSI7.Text)
                .mstrADDR2 = Trim(txtSI8.Text)
                .mstrTEL = Trim(txtSI9.Text)
                .mstrFAX = Trim(txtSI10.Text)
                .mstrMAIL = Trim(txtSI11.Text)

                ' Integer and Decimal members take trimmed text through implicit conversion, so
                ' these boxes must already hold numeric text when this runs.
                .mintCHIKU = Trim(txtSI12.Text)
                ' A trailing percent sign is stripped before conversion, so "12.5%" is stored as
                ' 12.5.
                .mdecBUBIK = Replace(Trim(txtSI13.Text), "%", "")
                .mintSOUGAKU = Trim(txtSI14.Text)
                .mintSIME1 = Trim(txtSI15.Text)
                .mintSIME2 = Trim(txtSI16.Text)
                .mintSIME3 = Trim(txtSI17.Text)
                .mintSIME4 = Trim(txtSI18.Text)
                .mintSIME5 = Trim(txtSI19.Text)
                .mintSIME6 = Trim(txtSI20.Text)
                .mintSAITO_TUKI = Trim(txtSI21.Text)
                .mintSAITO_HI = Trim(txtSI22.Text)
                .mintTAXKUBN = Trim(txtSI23.Text)
                .mintTAXCOMP = Trim(txtSI24.Text)
                .mstrFBANK = Trim(txtSI25.Text)
                .mintFBANKCD = Trim(txtSI26.Text)
                .mstrFSTEN = Trim(txtSI27.Text)
                .mintFSTENCD = Trim(txtSI28.Text)
                .mintKKUBN = Trim(txtSI29.Text)
                .mlngFKOZA = Trim(txtSI30.Text)
                .mstrFNAME = Trim(txtSI31.Text)
                .mstrFNAMEKANA = Trim(txtSI32.Text)
                .mintTESU1 = Trim(txtSI33.Text)
                .mintTESU2 = Trim(txtSI34.Text)
                .mintHAKUBN = Trim(txtSI35.Text)
                .mintHAHOU = Trim(txtSI36.Text)
                '４改装マスター追加
                .mintEOSTESU1 = Trim(txtSI37.Text)
                .mdecEOSTESU2 = Trim(txtSI38.Text)

                'ＥＯＳ対応
                .mintOHKBN = Trim(txtSI39.Text)

                .mintWAREK = Trim(txtSI40.Text)
                .mintJDOKUBN = Trim(txtSI41.Text)
                .mintCYCLE1 = Trim(txtSI42.Text)
                .mintCYCLE2 = Trim(txtSI43.Text)
                .mintCYCLE3 = Trim(txtSI44.Text)
                .mintCYCLE4 = Trim(txtSI45.Text)
                .mintCYCLE5 = Trim(txtSI46.Text)
                .mintCYCLE6 = Trim(txtSI47.Text)
                .mintCYCLE7 = Trim(txtSI48.Text)

                .mintNCYCLE1 = Trim(txtSI49.Text)
                .mintNCYCLE2 = Trim(txtSI50.Text)
                .mintNCYCLE3 = Trim(txtSI51.Text)
                .mintNCYCLE4 = Trim(txtSI52.Text)
                .mintNCYCLE5 = Trim(txtSI53.Text)
                .mintNCYCLE6 = Trim(txtSI54.Text)
                .mintNCYCLE7 = Trim(txtSI55.Text)

                .mintHYUDENLINE = Trim(txtSI56.Text)
                .mintCYOUAI = Trim(txtCYOUAICD.Text)
                '３改装マスター追加
                .mintSITE1 = Trim(txtSI58.Text)
                .mintSITE2 = Trim(txtSI59.Text)
                .mintSITE3 = Trim(txtSI60.Text)
                .mintSITE4 = Trim(txtSI61.Text)
                .mintSITE5 = Trim(txtSI62.Text)
                .mintSITE6 = Trim(txtSI63.Text)
                '仕入項目追加
                .mintNDATES = Replace(Trim(txtSI64.Text), "/", "")
                .mintNDATEE = Replace(Trim(txtSI65.Text), "/", "")
                .mintExComp = Trim(txtSI66.Text)
                .mintEXHasu = Trim(txtSI67.Text)
                .mintPRNKEY = Trim(txtSI83.Text)
                .mintDKEI_COMP = Trim(txtSI84.Text)
                .mintUKEI_COMP = Trim(txtSI85.Text)

                .mstrMEMO1 = Trim(txtMemo1.Text)
                .mstrMEMO2 = Trim(txtMemo2.Text)

                .mdecRITU = Trim(txtSI89.Text)
                .mintH_TAX = Trim(txtHTAX.Text)

                ' The terminal number and program ID are recorded with the record alongside the
                ' staff code set above.
                .mintTNMTNO = gintIni端末
                .mstrPGMID = gstrPGMID
            End With

            ' The maker mirror is attempted only after the supplier update reports success; a
            ' failed supplier update skips it and returns False.
            If .fnc仕入先_変更() = True Then
                If gintSiire_To_maker = 1 Then
                    With gobjMAKER
                        'メーカー情報クリア
                        .subメーカ_Clear_All()

                        .mbln有効(3) = True
                        .mbln有効(4) = True

                        .mintKaisya = gintIni会社
                        .mintCd = mintSIIRE
                        .mintKaisya = gintIni会社
                        .mudtMAKER(0).mintKAISYA = gintIni会社
                        .mudtMAKER(0).mintCD = mintSIIRE
                        ' Name and kana are cut by gFncバイトカット to 30 and 20 before being copied to
                        ' the maker record.
                        .mudtMAKER(0).mstrNM = gFncバイトカット(Trim(txtNM.Text), 30)
                        .mudtMAKER(0).mstrKANA = gFncバイトカット(Trim(txtKANA.Text), 20)
                        .mudtMAKER(0).mintTNMTNO = gintIni端末
                        .mudtMAKER(0).mstrPGMID = gstrPGMID

                        ' A False check leads to fncメーカ_新規 and a True check to fncメーカ_変更, so the
                        ' same supplier code ends up as a maker record either way.
                        If .fncMaker_Check = False Then
                            If .fncメーカ_新規() Then

                            Else
                                wFlg = False
                            End If
                        Else
                            If .fncメーカ_変更() Then

                            Else
                                wFlg = False
                            End If

                        End If
                    End With
                End If
            Else
                wFlg = False
            End If
        End With


        fnc変更処理 = wFlg

    End Function
#End Region

    ''' <summary>
    ''' Returns True only if the supplier delete succeeds and, when mirroring is on, the maker
    ''' delete succeeds as well.
    ''' </summary>
    Private Function fnc削除処理() As Boolean
        Dim wFlg As Boolean = True
        gobjSiire.mlngTANTO = glngIni担当者

        ''仕入クリア
        gobjSiire.sub_Clear_All()

        ' After the clear, only company and code are set, so the delete is driven by that key
        ' alone.
        With gobjSiire
            With .mudtSIIRE(0)
                .mintKAISYA = gintIni会社
                .mintCD = mintSIIRE
            End With

            If .fnc仕入先_削除 = True Then
                If gintSiire_To_maker = 1 Then
                    With gobjMAKER
                        'メーカー情報クリア
                        .subメーカ_Clear_All()

                        .mintKaisya = gintIni会社
                        .mudtMAKER(0).mintKAISYA = gintIni会社
                        .mudtMAKER(0).mintCD = mintSIIRE

                        ' The maker delete is only reached after the supplier delete has
                        ' succeeded, and it uses the same code as mintSIIRE.
                        If .fncメーカ_削除 = True Then
                        Else
                            wFlg = False
                        End If

                    End With
                End If
            Else
                wFlg = False
            End If
        End With
        fnc削除処理 = wFlg
    End Function

    Private Sub txtCYOUAICD_LostFocus(sender As Object, e As EventArgs) Handles txtCYOUAICD.LostFocus
        ' Skipped once when focus moves to the search dialog, as the code field's check is.
        If mblnChk_Cancel = True Then
            mblnChk_Cancel = False
            Exit Sub
        End If

        ' An empty box is treated as 0, which the next branch turns into the supplier's own code.
        If Trim(txtCYOUAICD.Text) = "" Then
            txtCYOUAICD.Text = "0"
        End If

        Dim pintChouAiCd As Integer
        ' CInt raises on non-numeric text, so the box must hold digits or be empty.
        pintChouAiCd = CInt(Trim(txtCYOUAICD.Text))

        lblCYOUAINM.Text = ""
        ' With txtCD "15" and a blank or 0 entry, the box becomes "15" and the label reads as its
        ' own supplier; typing 15 directly gives the same label without a lookup.
        If pintChouAiCd = 0 Then
            txtCYOUAICD.Text = Format(CInt(Trim(txtCD.Text)), "0")
            lblCYOUAINM.Text = " 自仕入先　"
        ElseIf pintChouAiCd = CInt(Trim(txtCD.Text)) Then
            lblCYOUAINM.Text = " 自仕入先　"
        Else
            ' The lookup writes company and code onto the shared gobjSiire, overwriting whatever
            ' those members held before.
            With gobjSiire
                .mintKAISYA = gintIni会社
                .mintCD = pintChouAiCd
                If .fncSIIRE帳合_Check = True Then
                    lblCYOUAINM.Text = .mstrSIIRE_Name
                Else
                    MsgBox("この帳合先は、登録されていません。")
                    ' On a miss the label stays empty and focus returns to the box, so the check
                    ' runs again when it next loses focus.
                    txtCYOUAICD.Focus()
                End If
            End With
        End If
    End Sub


    ''' <summary>
    ''' Opens the postal dialog in mode 1, prefilled with the hyphen-free zip (for example
    ''' "123-4567" becomes 1234567) and both address lines.
    ''' </summary>
    Private Sub Sub郵便番号新規()

        gobjFrm郵便.intMODE = 1
        gobjFrm郵便.intZip_CD = Replace(txtSI6.Text, "-", "")
        gobjFrm郵便.strZip_Name_1 = txtSI7.Text
        gobjFrm郵便.strZip_Name_2 = txtSI8.Text
        gobjFrm郵便.ShowDialog()
        ' Both address boxes are overwritten with whatever the dialog holds after it closes, even
        ' if the user changed nothing.
        txtSI7.Text = gobjFrm郵便.strZip_Name_1
        txtSI8.Text = gobjFrm郵便.strZip_Name_2

    End Sub

#Region "構造体宣言"
    ''' <summary>
    ''' Every field is a String, and the numbered names follow the txtSI box numbers copied in
    ''' fnc変更処理, for example Xml仕入5 and txtSI5, or Xml掛率89 and txtSI89.
    ''' </summary>
    Public Structure XmlData
        Dim Xml名称 As String
        Dim Xml店舗 As String
        Dim XmlCD As String
        Dim XmlNM As String
        Dim XmlKANA As String
        Dim Xml仕入5 As String
        Dim Xml仕入6 As String
        Dim Xml仕入7 As String
        Dim Xml仕入8 As String
        Dim Xml仕入9 As String
        Dim Xml仕入10 As String
        Dim Xml仕入11 As String
        Dim Xml仕入12 As String
        Dim Xml仕入13 As String
        Dim Xml仕入14 As String
        Dim Xml仕入15 As String
        Dim Xml仕入16 As String
        Dim Xml仕入17 As String
        Dim Xml仕入18 As String
        Dim Xml仕入19 As String
        Dim Xml仕入20 As String
        Dim Xml仕入21 As String
        Dim Xml仕入22 As String
        Dim Xml仕入23 As String
        Dim Xml仕入24 As String
        Dim Xml仕入25 As String
        Dim Xml仕入26 As String
        Dim Xml仕入27 As String
        Dim Xml仕入28 As String
        Dim Xml仕入29 As String
        Dim Xml仕入30 As String
        Dim Xml仕入31 As String
        Dim Xml仕入32 As String
        Dim Xml仕入33 As String
        Dim Xml仕入34 As String
        Dim Xml仕入35 As String
        Dim Xml仕入36 As String
        Dim Xml仕入37 As String
        Dim Xml仕入38 As String
        Dim Xml仕入39 As String        'ＥＯＳ発注コード対応
        Dim Xml仕入40 As String
        Dim Xml仕入41 As String
        Dim Xml仕入42 As String
        Dim Xml仕入43 As String
        Dim Xml仕入44 As String
        Dim Xml仕入45 As String
        Dim Xml仕入46 As String
        Dim Xml仕入47 As String
        Dim Xml仕入48 As String
        Dim Xml仕入49 As String
        Dim Xml仕入50 As String
        Dim Xml仕入51 As String
        Dim Xml仕入52 As String
        Dim Xml仕入53 As String
        Dim Xml仕入54 As String
        Dim Xml仕入55 As String
        Dim Xml仕入56 As String
        Dim Xml帳合先 As String
        Dim Xml支払58 As String
        Dim Xml支払59 As String
        Dim Xml支払60 As String
        Dim Xml支払61 As String
        Dim Xml支払62 As String
        Dim Xml支払63 As String
        Dim Xml値引期間64 As String
        Dim Xml値引期間65 As String
        Dim Xml為替端数66 As String
        Dim Xml為替少数67 As String
        Dim Xml印字順83 As String
        Dim Xml原価端数84 As String
        Dim Xml売価端数85 As String
        Dim Xmlメモ1 As String
        Dim Xmlメモ2 As String
        Dim Xml掛率89 As String       'G5連動時に必要
        Dim Xml発注複税 As String   'G5発注仕入複数税
    End Structure
#End Region

#Region "構造体宣言"
    Public Structure 項目
        Dim mstrName As String
        Dim mintLevel As Integer
        Dim mintTag As Integer
        Dim mintLine As Integer
        Dim mintPos1 As Integer
        Dim mintPos2 As Integer
        Dim mintPos3 As Integer
        Dim mintPos4 As Integer
        Dim mintIndex As Integer
        Dim mintTabStop As Integer
        Dim mintHome As Integer
        Dim mstrNewSet As String
        Dim mstrMemo1 As String
        Dim mstrMemo2 As String
    End Structure
#End Region


End Class
