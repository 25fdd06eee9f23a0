' Holds the program-wide state for H1208MT: its identity strings, settings fields, mode captions
' with matching input-box colours, and shared instances of the imported classes. These instances
' are created together with the module, so every form in the program uses the same objects. It
' also provides a helper that shortens a string to a Shift_JIS byte length without leaving half of
' a two-byte character at the end.
Option Strict On
Option Explicit On

Imports cntHaedPanel
Imports cntFkeyPanel
Imports cls共通
Imports clsTANTO
Imports clsTENPO
Imports clsSIIRE
Imports clsZIPMF
Imports H1060MT
Imports frmMASTER_GET
Imports clsSNAME
Imports clsMAKER

Module ModH1208MT_Main
    Public gstrName As String = "NNS_MATE"
    Public gstrVER As String = ""
    ''' <summary>
    ''' Program ID string, kept beside gstrName and gstrVER as this program's identity.
    ''' </summary>
    Public gstrPGMID As String = "H1208MT"
    '-->2021/05/12 仕入先住所継承
    Public gintSiire_To_maker As Integer
    '<--2021/05/12 仕入先住所継承
    '-->2021/07/26 摘要欄追加
    Public gintLastSiireDisp As Integer
    '<--2021/07/26 摘要欄追加
    '-->2022/01/31 支払先予備コード削除ボタン追加
    Public gintDenpCutType As Integer
    '<--2022/01/31 支払先予備コード削除ボタン追加

#Region " INI項目 "
    ''' <summary>
    ''' Settings fields start at their type defaults (0, Nothing or False) until something assigns
    ''' them.
    ''' </summary>
    Public gintIni会社 As Integer
    Public gintIni店舗 As Integer
    Public gstrIni名称 As String
    Public gintIni端末 As Integer
    Public gstrIni端末名称 As String
    Public glngIni担当者 As Long
    Public gintIni複数起動 As Integer
    Public gstrIniオラクル As String
    Public gstrIniCSV_READ_PATH As String
    Public gstrIniCSV_READ_PATHLast As String
    Public gintIniCSV_READ_Last As Integer
    Public gstrIniCSV_WRITE_PATH As String
    Public gstrIniCSV_WRITE_PATHLast As String
    Public gintIniCSV_WRITE_Last As Integer
    Public gstrIniEXCEL_PATH As String
    Public gstrIniPDF_PATH As String
    Public gstrIniLOG_PATH As String
    Public gstrIniLOG As String
    Public gintIni端末Level As Integer                  '//INI ='9' MENU MODE C_ AND D_ DESIGN 
    Public gintIni担当Level As Integer
    Public gintIniメンテMode As Integer
    Public gblnIni実行chk As Boolean                   '//非表示メニューPG実行可
    Public gintIniSuperPassWord As Integer              '// 0:入力無 1:パスワード入力有
    Public gintIniPrintNo As Integer                    '//intIniPrintNo 初期値プリンターNo()

    Public gintIni検索 As Integer
    Public gintLastNns As Integer
#End Region

    ''' <summary>
    ''' Returns strDATA cut so that its Shift_JIS encoding is at most intBYTE bytes. Text that
    ''' already fits comes back unchanged.
    ''' </summary>
    Public Function gFncバイトカット(strDATA As String, intBYTE As Integer) As String

        Dim enc As System.Text.Encoding
        Dim rtn As String = ""
        Dim intByteCount As Integer
        enc = System.Text.Encoding.GetEncoding("Shift_JIS")
        ' Compared with = in VB, an empty string also equals Nothing, so both null and empty input
        ' return an empty string.
        If strDATA = Nothing Then Return rtn
        intByteCount = enc.GetByteCount(strDATA)
        If intByteCount <= intBYTE Then
            rtn = strDATA
        Else    '// カット処理
            '' １バイトづつのバイト配列を作成する
            Dim byteArr As Byte() = enc.GetBytes(strDATA)
            ' Get部分No による全角バイト削除
            rtn = enc.GetString(byteArr, 0, intBYTE)
            ''" Get部分No による全角１バイトカット（削除する）
            If rtn.EndsWith("・") Then
                ' Cutting at a fixed byte count can split a two-byte character, and a trailing ・
                ' is taken as that sign, so the text is decoded one byte shorter. For example,
                ' three full-width characters take 6 bytes; with intBYTE 5, the fifth byte is half
                ' of the third character, and decoding 4 bytes leaves the first two characters
                ' whole.
                rtn = enc.GetString(byteArr, 0, intBYTE - 1)
            End If

        End If
        Return (rtn)

    End Function

    Public gstrAPL_PATH As String
    Public gintSTART_Date As Integer
    Public gintSTART_Time As Integer

    ''' <summary>
    ''' Mode captions, one per processing mode; each lines up with the foreground and background
    ''' colour fields of the same suffix below.
    ''' </summary>
    Public gstrフリー処理 As String = ""
    Public gstr新規処理 As String = "[ 新規処理 ]"
    Public gstr変更処理 As String = "[ 変更処理 ]"
    Public gstr削除処理 As String = "[ 削除処理 ]"
    Public gstr印字処理 As String = "[ 出力処理 ]"

#Region " 色定義 "
    ''' <summary>
    ''' Each mode has a foreground colour here and a matching background colour below, and both
    ''' apply to input boxes.
    ''' </summary>
    Public gcolFフリー As Color = Color.Black           '// 入力ボックス Forecolor　フリー
    Public gcolF新規 As Color = Color.Blue              '// 入力ボックス Forecolor　新規処理
    Public gcolF変更 As Color = Color.FromArgb(255, 130, 0)                '// 入力ボックス Forecolor　変更処理
    Public gcolF削除 As Color = Color.FromArgb(255, 0, 130)                '// 入力ボックス Forecolor　削除処理
    Public gcolF印字 As Color = Color.FromArgb(0, 130, 255)                '// 入力ボックス Forecolor　印字処理

    Public gcolBフリー As Color = Color.FromArgb(235, 235, 235)            '// 入力ボックス BackColor　フリー
    Public gcolB新規 As Color = Color.LightCyan         '// 入力ボックス Backcolor　新規処理
    Public gcolB変更 As Color = Color.FromArgb(255, 255, 190)              '// 入力ボックス Backcolor　変更処理
    Public gcolB削除 As Color = Color.FromArgb(255, 190, 255)              '// 入力ボックス Backcolor　削除処理
    Public gcolB印字 As Color = Color.FromArgb(190, 255, 255)              '// 入力ボックス Backcolor　印字処理
#End Region

#Region " クラスＩｎｓｔａｎｃｅ "

    ''' <summary>
    ''' Created when the module initialises, so each of these objects is shared by every caller for
    ''' the whole run.
    ''' </summary>
    Public gobjCommDB As New clsCommDB.mclsCommDB
    Public gobjTenpo As New clsTENPO.mclsTENPO
    Public gobjTanto As New clsTANTO.mclsTANTO
    Public gobjSiire As New clsSIIRE.mclsSIIRE
    Public gobjZIPMF As New clsZIPMF.mclsZIPMF

    '----------------------< Added >------------------------- START --->>>>
    ' MODIFY 2015/11/25 -------------------------------------------- START
    Public gobjPassWord As New cls共通.mFrmPassWord
    ' MODIFY 2015/11/25 -------------------------------------------- E N D
    Public gFrmMs_Get As New frmMASTER_GET.mfrmMASTER_GET
    Public gobjFrm郵便 As New H1060MT.frmH1060MT
    Public gobjSNAME As New clsSNAME.mclsSNAME
    Public gobjMAKER As New clsMAKER.mclsMAKER
    '----------------------< Added >------------------------- END ---<<<<

    Public gudtItmNM(90) As String
    ''' <summary>
    ''' Declared with upper bound 90, so this array and gudtItmNM each hold 91 slots, numbered 0 to
    ''' 90.
    ''' </summary>
    Public gudtItmID(90) As String

    ''' <summary>
    ''' Created up front, so it is never Nothing, but it starts with no columns or rows.
    ''' </summary>
    Public gdtbKKUBN As New DataTable       '//H1000採用

#End Region


End Module
