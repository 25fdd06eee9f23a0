' Shows one supplier record in the form's text boxes, fills kana fields from furigana events, and
' loads the screen-definition XML. The display routine reads only the first record held by the
' shared gobjSiire object. When the head-office code differs from the current code, it reuses that
' same object for a name lookup by overwriting its company and code keys. One helper converts
' appended kana to narrow width and cuts it to a Shift_JIS byte limit. The XML loader picks a
' path, then either deserializes the file or falls back, and maps the data to items in both cases.
Imports System.IO
Imports System.Xml.Serialization
Imports System.Text

Partial Public Class mFrmH1208MT
    Inherits System.Windows.Forms.Form

#Region "イベント定義"
#End Region

#Region "共通処理"
    ''' <summary>
    ''' 仕入先内容表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub sub仕入先内容表示()
        ' Every field comes from element 0 of mudtSIIRE. Numbers are formatted as text, so "00"
        ' turns 5 into "05". The "###,###" patterns used for the fees show a zero value as an
        ' empty box.
        With gobjSiire.mudtSIIRE(0)
            '------------------------------------------------------
            '仕入先マスタ
            '------------------------------------------------------
            'SIIRE.NM 仕入先名
            txtNM.Text = .mstrNM
            'SIIRE.KANA 仕入先カナ
            txtKANA.Text = .mstrKANA
            'SIIRE.DAIHY 代表者
            txtSI5.Text = .mstrDAIHY
            'SIIRE.ZIPCD 郵便コード
            txtSI6.Text = .mstrZIPCD
            'SIIRE.ADDR1 住所１
            txtSI7.Text = .mstrADDR1
            'SIIRE.ADDR2 住所２
            txtSI8.Text = .mstrADDR2
            'SIIRE.TEL 電話番号
            txtSI9.Text = .mstrTEL
            'SIIRE.FAX FAX番号
            txtSI10.Text = .mstrFAX
            'SIIRE.MAIL Email-address
            txtSI11.Text = .mstrMAIL
            'SIIRE.CHIKU 地区コード
            txtSI12.Text = Format(.mintCHIKU, "00")
            'SIIRE.BUBIK 部別区分
            txtSI13.Text = Format(.mdecBUBIK, "#0.#0")
            'SIIRE.SOUGAKU 与信枠
            txtSI14.Text = Format(.mintSOUGAKU, "0")
            'SIIRE.SIME1 締日１
            txtSI15.Text = Format(.mintSIME1, "00")
            'SIIRE.SIME2 締日２
            txtSI16.Text = Format(.mintSIME2, "00")
            'SIIRE.SIME3 締日３
            txtSI17.Text = Format(.mintSIME3, "00")
            'SIIRE.SIME4 締日４
            txtSI18.Text = Format(.mintSIME4, "00")
            'SIIRE.SIME5 締日５
            txtSI19.Text = Format(.mintSIME5, "00")
            'SIIRE.SIME6 締日６
            txtSI20.Text = Format(.mintSIME6, "00")
            'SIIRE.SAITO_TUKI 採用サイト月
            txtSI21.Text = Format(.mintSAITO_TUKI, "00")
            'SIIRE.SAITO_HI 採用サイト日
            txtSI22.Text = Format(.mintSAITO_HI, "00")
            'SIIRE.TAXKUBN 掛率区分
            txtSI23.Text = Format(.mintTAXKUBN, "0")
            'SIIRE.TAXCOMP 消費税計算単位
            txtSI24.Text = Format(.mintTAXCOMP, "0")
            'SIIRE.FBANK 振込先銀行名
            txtSI25.Text = .mstrFBANK
            'SIIRE.FBANKCD 振込先銀行コード
            txtSI26.Text = Format(.mintFBANKCD, "00000")
            'SIIRE.FSTEN 振込先支店名
            txtSI27.Text = .mstrFSTEN
            'SIIRE.FSTENCD 振込先支店コード
            txtSI28.Text = Format(.mintFSTENCD, "00000")
            'SIIRE.KKUBN 口座区分
            txtSI29.Text = Format(.mintKKUBN, "0")
            'SIIRE.FKOZA 振込先口座番号
            txtSI30.Text = Format(.mlngFKOZA, "0000000000")
            'SIIRE.FNAME 振込先名義
            txtSI31.Text = .mstrFNAME
            'SIIRE.FNAMEKANA 振込先名義ｶﾅ
            txtSI32.Text = .mstrFNAMEKANA
            'SIIRE.TESU1 振込手数料１
            txtSI33.Text = Format(.mintTESU1, "###,###")
            'SIIRE.TESU2 振込手数料２
            txtSI34.Text = Format(.mintTESU2, "###,###")
            'SIIRE.HAKUBN 発票区分
            txtSI35.Text = Format(.mintHAKUBN, "0")
            'SIIRE.HAHOU 発票方法
            txtSI36.Text = Format(.mintHAHOU, "0")
            'SIIRE.EOSTESU1 EOS手数料
            txtSI37.Text = Format(.mintEOSTESU1, "##,###,###")
            'SIIRE.EOSTESU2 EOS手数料%
            txtSI38.Text = Format(.mdecEOSTESU2, "#,##0.#0")
            'SIIRE.OHKBN 終了区分
            txtSI39.Text = Format(.mintOHKBN, "00")
            'SIIRE.WAREK 割勘
            txtSI40.Text = Format(.mintWAREK, "0")
            'SIIRE.JDOKUBN 事前読込区分
            txtSI41.Text = Format(.mintJDOKUBN, "0")
            'SIIRE.CYC1 支払ｻｲｸﾙ月1
            txtSI42.Text = Format(.mintCYCLE1, "0")
            'SIIRE.CYC2 支払ｻｲｸﾙ月2
            txtSI43.Text = Format(.mintCYCLE2, "0")
            'SIIRE.CYC3 支払ｻｲｸﾙ月3
            txtSI44.Text = Format(.mintCYCLE3, "0")
            'SIIRE.CYC4 支払ｻｲｸﾙ月4
            txtSI45.Text = Format(.mintCYCLE4, "0")
            'SIIRE.CYC5 支払ｻｲｸﾙ月5
            txtSI46.Text = Format(.mintCYCLE5, "0")
            'SIIRE.CYC6 支払ｻｲｸﾙ月6
            txtSI47.Text = Format(.mintCYCLE6, "0")
            'SIIRE.CYC7 支払ｻｲｸﾙ月7
            txtSI48.Text = Format(.mintCYCLE7, "0")
            'SIIRE.NCYC1 支払日１
            txtSI49.Text = Format(.mintNCYCLE1, "0")
            'SIIRE.NCYC2 支払日２
            txtSI50.Text = Format(.mintNCYCLE2, "0")
            'SIIRE.NCYC3 支払日３
            txtSI51.Text = Format(.mintNCYCLE3, "0")
            'SIIRE.NCYC4 支払日４
            txtSI52.Text = Format(.mintNCYCLE4, "0")
            'SIIRE.NCYC5 支払日５
            txtSI53.Text = Format(.mintNCYCLE5, "0")
            'SIIRE.NCYC6 支払日６
            txtSI54.Text = Format(.mintNCYCLE6, "0")
            'SIIRE.NCYC7 支払日７
            txtSI55.Text = Format(.mintNCYCLE7, "0")
            'SIIRE.HYUDENLINE 表示用電話状態
            txtSI56.Text = Format(.mintHYUDENLINE, "000")
            '------------------------------------------------------
            '仕入先Depマスタ
            '------------------------------------------------------
            'DEPSI.CYOUAI 本部仕入先ｺｰﾄﾞ
            txtCYOUAICD.Text = Format(.mintCYOUAI, "0")
            ' txtCD must hold an integer here, because CInt raises an error on empty or
            ' non-numeric text. A head-office code equal to the current code means the supplier is
            ' its own head office, so no lookup is done.
            If .mintCYOUAI = CInt(txtCD.Text) Then
                lblCYOUAINM.Text = " 自仕入先　"
            Else
                ' These assignments overwrite the lookup keys on the shared gobjSiire, the same
                ' object whose record is being displayed. Anything that later reads mintCD sees
                ' the head-office code.
                gobjSiire.mintKAISYA = gintIni会社
                gobjSiire.mintCD = .mintCYOUAI
                ' When the check fails the label is not assigned, so it keeps whatever text it had
                ' before.
                If gobjSiire.fncSIIRE_Check = True Then
                    lblCYOUAINM.Text = gobjSiire.mstrSIIRE_Name
                End If
            End If
            'DEPSI.SITE1
            txtSI58.Text = Format(.mintSITE1, "0")
            'DEPSI.SITE2
            txtSI59.Text = Format(.mintSITE2, "0")
            'DEPSI.SITE3
            txtSI60.Text = Format(.mintSITE3, "0")
            'DEPSI.SITE4
            txtSI61.Text = Format(.mintSITE4, "0")
            'DEPSI.SITE5
            txtSI62.Text = Format(.mintSITE5, "0")
            'DEPSI.SITE6
            txtSI63.Text = Format(.mintSITE6, "0")
            'DEPSI.NDATES
            txtSI64.Text = Format(.mintNDATES, "0000/00/00")
            'DEPSI.NDATEE
            txtSI65.Text = Format(.mintNDATEE, "0000/00/00")
            'DEPSI.ExComp
            txtSI66.Text = Format(.mintExComp, "0")
            'DEPSI.EXHasu
            txtSI67.Text = Format(.mintEXHasu, "0")
            'DEPSI.PRNKEY
            txtSI83.Text = Format(.mintPRNKEY, "0")
            'DEPSI.DKEI_COMP
            txtSI84.Text = Format(.mintDKEI_COMP, "0")
            'DEPSI.UKEI_COMP
            txtSI85.Text = Format(.mintUKEI_COMP, "0")
            'DEPSI.MEMO1
            txtMemo1.Text = .mstrMEMO1
            'DEPSI.MEMO2
            txtMemo2.Text = .mstrMEMO2
            'SHOHIRITU 消費税率
            txtSI89.Text = Format(.mdecRITU, "0")
            '2014.07.01　外税を加算
            'SIIRE.H_TAX 外税
            txtHTAX.Text = Format(.mintH_TAX, "0")

        End With

    End Sub

#End Region

#Region "外部プロセス"
    ''' <summary>
    ''' 外部プロセスArgument漢字検索
    ''' </summary>
    ''' <param name="strFurigana"></param>
    ''' <remarks></remarks>
    Private Sub Txt漢字_NnsFurigana(ByVal strFurigana As String) Handles txtNM.NnsFurigana, txtSI31.NnsFurigana
        ' The Tag of the focused control picks the target: tag 3 sends furigana to the supplier
        ' kana box and tag 31 to the account-holder kana box. Any other tag leaves both boxes
        ' untouched.
        Select Case CInt(ActiveControl.Tag)
            Case 3
                ' Non-empty furigana is appended to the existing kana, so successive conversions
                ' build up the reading piece by piece; an empty value clears the box instead.
                If strFurigana <> "" Then
                    txtKANA.Text &= strFurigana
                    ' The supplier kana is limited to 40 Shift_JIS bytes.
                    txtKANA.Text = sub文字修正(txtKANA.Text, 40)
                Else
                    txtKANA.Text = ""
                End If
            Case 31
                If strFurigana <> "" Then
                    txtSI32.Text &= strFurigana
                    ' The account-holder kana is limited to 20 bytes, half the limit used for the
                    ' supplier kana.
                    txtSI32.Text = sub文字修正(txtSI32.Text, 20)
                Else
                    txtSI32.Text = ""
                End If
        End Select
    End Sub

#End Region

#Region "文字修正"
    ''' <summary>
    ''' 文字修正
    ''' </summary>
    ''' <param name="strWord">チェック対象文字列</param>
    ''' <param name="intByte">文字Byte数</param>
    ''' <returns>文字列</returns>
    ''' <remarks></remarks>
    Private Function sub文字修正(ByVal strWord As String, ByVal intByte As Integer) As String
        ' Full-width characters are first made narrow, which turns full-width katakana into
        ' one-byte half-width forms. Every character takes at least one byte, so keeping intByte
        ' characters gives an upper bound before the exact trim.
        strWord = Mid(StrConv(strWord, VbStrConv.Narrow), 1, intByte)

        ' Characters are removed from the end one at a time until the Shift_JIS byte count fits.
        ' For example, 15 kanji with a limit of 20 leave the Mid step as 30 bytes and are trimmed
        ' to 10 kanji, which is 20 bytes. An empty string comes back unchanged.
        Do While System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(strWord) > intByte
            strWord = Mid(strWord, 1, Len(strWord) - 1)
        Loop
        Return strWord
    End Function
#End Region

#Region "カーソルフォーカス時"
    ''' <summary>
    ''' カーソルフォーカス時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CntFP_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CntFP.MouseEnter
    End Sub
#End Region

#Region "入力定義XMLデータ読込関数"
    ''' <summary>
    ''' When gintSYS_TYPE is 1, the definition file is looked for in the system directory first, and
    ''' the application path is used only if the file is missing there. Any other system type goes
    ''' straight to the application path.
    ''' </summary>
    Private Sub subXml_画面定義_Read()
        Dim objFileStream As StreamReader
        With gobjCommDB
            If .gintSYS_TYPE = 1 Then
                mstrXml画面定義_File = .mstrSYSTEM_DIR & mstr画面定義_File
                If File.Exists(mstrXml画面定義_File) = False Then
                    mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File
                End If
            Else
                mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File
            End If
        End With

        ' The reader is closed by hand on both the success and failure paths because it is not
        ' wrapped in Using. On success it is closed before the data is mapped to items.
        If File.Exists(mstrXml画面定義_File) Then
            objFileStream = New StreamReader(mstrXml画面定義_File, Shift_JIS)
            Try
                mXml画面定義 = CType(serializer.Deserialize(objFileStream), XmlData)
                objFileStream.Close()
                subXml_to_項目Data()
            Catch ex As Exception
                ' A file that exists but cannot be deserialized is fatal: the exception message is
                ' shown and the form is closed.
                objFileStream.Close()
                MsgBox("画面定義ファイルを読み込めませんでした。終了します。" & vbCrLf & vbCrLf & ex.Message, , "エラー")
                Me.Close()
                Exit Sub
            End Try
        Else
            ' With no file, subXML_NoFile runs first and subXml_to_項目Data still follows, the same
            ' mapping step that ends the success path.
            subXML_NoFile()
            subXml_to_項目Data()
        End If
    End Sub

#End Region

End Class
