' Opens and closes the program's shared database session for this form and loads start-up settings
' into globals. On load, the shared object is started, its connection is opened, and that one
' connection and object are handed to the other global master objects. Next, settings from the XML
' initial-settings object are copied into globals, and three values are read from the "other
' names" master. On close, three globals are written back into the settings object, the shared
' object is ended, the connection is closed and the global objects are released. Load must finish
' before those master objects are used.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.ControlChars

Partial Public Class mFrmH1208MT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents, so methods elsewhere in the class can attach to these text boxes'
    ''' events with Handles clauses.
    ''' </summary>
    Private WithEvents txtSI17 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI18 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI19 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI20 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI56 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI30 As NnsTextBox.NnsTextBox
    Private WithEvents txtCYOUAICD As NnsTextBox.NnsTextBox
    Private WithEvents txtSI63 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI62 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI61 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI60 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI59 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI58 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI64 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI65 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI66 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI67 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI83 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI84 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI85 As NnsTextBox.NnsTextBox
    Private WithEvents txtMemo1 As NnsTextBox.NnsTextBox
    Private WithEvents txtMemo2 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI89 As NnsTextBox.NnsTextBox
    Private WithEvents txtHTAX As NnsTextBox.NnsTextBox

    ''' <summary>
    ''' The settings are assigned before psb共通終了 and before the connection closes. The objects are
    ''' set to Nothing last, so any later use of them finds Nothing.
    ''' </summary>
    Private Sub mFrmH1208MT_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ''---- Iniファイルマスタ更新
        gobjCommDB.Xml初期設定.Xml担当者 = VB.Format(glngIni担当者, "00000")
        ' The "0" format writes the level as a plain integer string, e.g. 3 becomes "3".
        gobjCommDB.Xml初期設定.Xml担当Level = VB.Format(gintIni担当Level, "0")
        gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast = gstrIniCSV_WRITE_PATHLast
        gobjCommDB.psb共通終了()
        gobjCommDB.mcnnMate.Close()

        ''----
        gobjCommDB = Nothing
        gobjTenpo = Nothing
        gobjTanto = Nothing
        gobjSiire = Nothing
        gobjZIPMF = Nothing
        gobjSNAME = Nothing
        gobjMAKER = Nothing
        gFrmMs_Get = Nothing

    End Sub

    ''' <summary>
    ''' If either start-up call fails, a message is shown and End stops the process, so nothing
    ''' below runs without an open connection.
    ''' </summary>
    Private Sub mFrmH1208MT_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        'フォームのプロパティを設定
        gstrVER = "Ver " & ProductVersion
        ControlBox = False ''コントロールボックス
        Text = " "
        SizeGripStyle = Windows.Forms.SizeGripStyle.Hide ''サイズグリップ
        FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D ''フォームの枠

        gstrAPL_PATH = System.Windows.Forms.Application.StartupPath
        ' The start-up folder is given to the shared object before its start and open calls.
        gobjCommDB.mstrPATH = gstrAPL_PATH

        'DBオープン処理
        If gobjCommDB.pfc共通開始(Nothing) = False Then
            MsgBox("プログラム開始できませんでした。強制終了します。")
            End
        End If
        If gobjCommDB.pfcDBOpen() = False Then
            MsgBox("データベースに接続できませんでした。強制終了します。")
            End
        End If

        ' These seven objects reuse the connection opened by gobjCommDB rather than opening their
        ' own, so closing mcnnMate in the close handler closes it for all of them.
        gobjTenpo.mcnnMate = gobjCommDB.mcnnMate
        gobjTanto.mcnnMate = gobjCommDB.mcnnMate
        gobjSiire.mcnnMate = gobjCommDB.mcnnMate
        gobjZIPMF.mcnnMate = gobjCommDB.mcnnMate
        gFrmMs_Get.mcnnMate = gobjCommDB.mcnnMate
        gobjSNAME.mcnnMate = gobjCommDB.mcnnMate
        gobjMAKER.mcnnMate = gobjCommDB.mcnnMate

        ' gFrmMs_Get receives the shared object through mobjCmn, the others through mobjcommDB.
        gobjTenpo.mobjcommDB = gobjCommDB
        gobjTanto.mobjcommDB = gobjCommDB
        gobjSiire.mobjcommDB = gobjCommDB
        gobjZIPMF.mobjcommDB = gobjCommDB
        gFrmMs_Get.mobjCmn = gobjCommDB
        gobjSNAME.mobjcommDB = gobjCommDB
        gobjMAKER.mobjcommDB = gobjCommDB

        ' mintSYSDATE and mintSYSDATE_Time are read only after this call.
        gobjCommDB.pfcGetSysdate()
        gintSTART_Date = gobjCommDB.mintSYSDATE    ''システム日付
        gintSTART_Time = gobjCommDB.mintSYSDATE_Time    ''システム時刻

        ''INIでマスタチェック時に使用する会社コード
        gintIni会社 = gobjCommDB.Xml初期設定.Xml会社
        gintIni店舗 = gobjCommDB.Xml初期設定.Xml店舗
        gstrIni名称 = gobjCommDB.Xml初期設定.Xml名称
        gintIni端末 = gobjCommDB.Xml初期設定.Xml端末   ''メニュー選択rootに使用
        gstrIni端末名称 = gobjCommDB.Xml初期設定.Xml端末名称 ''起動後に更新
        glngIni担当者 = gobjCommDB.Xml初期設定.Xml担当者  ''メニュー選択時に設定
        gintIni複数起動 = gobjCommDB.Xml初期設定.Xml複数起動
        gstrIniオラクル = gobjCommDB.Xml初期設定.Xmlオラクル
        gstrIniCSV_READ_PATH = gobjCommDB.Xml初期設定.XmlCSV_READ_PATH
        gstrIniCSV_READ_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_READ_PATHLast
        gintIniCSV_READ_Last = gobjCommDB.Xml初期設定.XmlCSV_READ_Last

        gstrIniCSV_WRITE_PATH = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATH    ''csv出力先
        gstrIniCSV_WRITE_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast    ''前回csv出力先
        gintIniCSV_WRITE_Last = gobjCommDB.Xml初期設定.XmlCSV_WRITE_Last    ''最終csv出力

        gstrIniEXCEL_PATH = gobjCommDB.Xml初期設定.XmlEXCEL_PATH    ''EXCEL出力先
        gstrIniPDF_PATH = gobjCommDB.Xml初期設定.XmlPDF_PATH    ''PDF出力先
        gstrIniLOG_PATH = gobjCommDB.Xml初期設定.XmlLOG_PATH    ''LOG出力先
        gstrIniLOG = gobjCommDB.Xml初期設定.XmlLOG

        gintIni端末Level = gobjCommDB.Xml初期設定.Xml端末Level  ''起動後に更新
        gintIni担当Level = gobjCommDB.Xml初期設定.Xml担当Level   ''起動後に更新
        gintIniメンテMode = gobjCommDB.Xml初期設定.XmlメンテMode    ''マスタ更新時にパスワードチェックを行う。
        gblnIni実行chk = gobjCommDB.Xml初期設定.Xml実行チェック
        gintIniSuperPassWord = gobjCommDB.Xml初期設定.XmlSuperPassWord
        gintIniPrintNo = gobjCommDB.Xml初期設定.XmlPrintNo
        gintIni検索 = gobjCommDB.Xml初期設定.Xml検索

        ' Each lookup clears the name table, keys entry 0 by company, main code 999 and a sub
        ' code, and keeps the default 0 when fncその他名_get returns False. Here sub 348 fills
        ' gintSiire_To_maker. With Option Strict Off, the decimal mdecVALUE1 is converted
        ' implicitly to the integer global.
        gintSiire_To_maker = 0
        With gobjSNAME
            Call .subその他名_Clear_All()
            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 348
            If .fncその他名_get() Then
                gintSiire_To_maker = .mudtSNAME(0).mdecVALUE1
            End If
        End With

        ' Same lookup with sub 388; without a row, the default 0 stays in place.
        gintLastSiireDisp = 0	'0:出力する、1:出力しない
        With gobjSNAME
            Call .subその他名_Clear_All()
            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 388
            If .fncその他名_get() Then
                gintLastSiireDisp = .mudtSNAME(0).mdecVALUE1
            End If
        End With

        ' Same lookup with sub 163. gintDenpCutType stays 0 unless that row exists.
        gintDenpCutType = 0
        With gobjSNAME
            Call .subその他名_Clear_All()
            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 163
            If .fncその他名_get() Then
                gintDenpCutType = .mudtSNAME(0).mdecVALUE1
            End If
        End With

    End Sub

End Class
