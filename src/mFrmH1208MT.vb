' Declares the designer-side half of a Windows Forms form, with its Dispose override, its label
' controls and the shared state that the form's other code works on. That state includes a
' processing mode held as one of seven integer constants, arrays of item data and controls indexed
' by item number, function-key numbers, and XML screen-definition settings read through an
' XmlSerializer. The constructor only calls InitializeComponent, and it runs after every field
' initializer here has set its value.
Imports Microsoft.VisualBasic
Imports cntFkeyPanel
Imports cntFkeyPanel86
Imports cntHaedPanel
Imports cntHaedPanel86
Imports clsCommDB
Imports clsTENPO
Imports clsTANTO
Imports clsSIIRE
Imports clsZIPMF
Imports frmMASTER_GET
Imports H1060MT
Imports clsSNAME
Imports clsMAKER
Imports frmSIIRE_Out

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mFrmH1208MT
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only the designer container is disposed, and only when disposing is True; components
        ' stays Nothing when no designer component needed a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own window and resources are released.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the labels WithEvents lets Handles clauses in the form's code attach to their
    ''' events.
    ''' </summary>
    Friend WithEvents lbl2SI24 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI23 As System.Windows.Forms.Label
    Friend WithEvents lblSI56 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI14 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI35 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI40 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI41 As System.Windows.Forms.Label
    Friend WithEvents lblＮｻｲｸﾙ As System.Windows.Forms.Label
    Friend WithEvents lblCYOUAINM As System.Windows.Forms.Label
    Friend WithEvents lblCYOUAI As System.Windows.Forms.Label
    Friend WithEvents lbl2SI58 As System.Windows.Forms.Label
    Friend WithEvents lblSI58 As System.Windows.Forms.Label
    Friend WithEvents lblSI64 As System.Windows.Forms.Label
    Friend WithEvents lblSI65 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI66 As System.Windows.Forms.Label
    Friend WithEvents lblSI66 As System.Windows.Forms.Label
    Friend WithEvents lblSI67 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI36_石丸 As System.Windows.Forms.Label
    Friend WithEvents lblSI83 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI84 As System.Windows.Forms.Label
    Friend WithEvents lblSI84 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI85 As System.Windows.Forms.Label
    Friend WithEvents lblSI85 As System.Windows.Forms.Label
    Friend WithEvents lblLastDisp As System.Windows.Forms.Label
    Friend WithEvents lblLastSiireDate As System.Windows.Forms.Label
    Friend WithEvents lblMemo1 As System.Windows.Forms.Label
    Friend WithEvents lblMemo2 As System.Windows.Forms.Label
    Friend WithEvents lblSI89 As System.Windows.Forms.Label
    Friend WithEvents lblHTAX As System.Windows.Forms.Label
    Friend WithEvents lblHtaxMemo As System.Windows.Forms.Label

    ''' <summary>
    ''' Holds one of the mode constants below, from フリー (0) to 設定 (6).
    ''' </summary>
    Private mint処理区分 As Integer
    Private Const フリー As Integer = 0
    '新規
    Private Const 新規 As Integer = 1
    '変更
    Private Const 変更 As Integer = 2
    '削除
    Private Const 削除 As Integer = 3
    '出力
    Private Const 出力 As Integer = 4
    '印字
    Private Const 印字 As Integer = 5
    '設定
    Private Const 設定 As Integer = 6

    '項目構造体
    '項目最大数
    Private mintMax_項目 As Integer = 90
    ''' <summary>
    ''' VB array bounds are upper indices, so with mintMax_項目 at 90 this array and the others sized
    ''' by it hold 91 slots, indexed 0 through 90.
    ''' </summary>
    Private mudt項目Data(mintMax_項目) As 項目

    '項目用使用フラグ
    Public mbln有効(mintMax_項目) As Boolean


    Public mbln中止 As Boolean = False

    Private mstr画面定義_File As String = "\INI\H1208MT_仕入先ﾏｽﾀﾒﾝﾃ.xml"
    Private mstrXml画面定義_File As String

    ''' <summary>
    ''' The Shift_JIS encoding is fetched once per form instance rather than on each use.
    ''' </summary>
    Private Shift_JIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
    Public mXml画面定義 As New XmlData()
    ''' <summary>
    ''' This serializer is bound to XmlData, so it can only read or write that type, such as
    ''' mXml画面定義.
    ''' </summary>
    Private serializer As New System.Xml.Serialization.XmlSerializer(GetType(XmlData))

    ''' <summary>
    ''' These control arrays share the item index used by mudt項目Data and mbln有効.
    ''' </summary>
    Dim cntTextBox(mintMax_項目) As NnsTextBox.NnsTextBox
    Dim cntlbl(mintMax_項目) As Label
    Dim cntlbl2(mintMax_項目) As Label
    ''' <summary>
    ''' The bound of 24 gives 25 flags, indexed 0 through 24, which covers every function-key
    ''' constant below; the highest is 20.
    ''' </summary>
    Dim Fkey(24) As Boolean
    'コントロールがマウスに反応したかのフラグ
    Dim mblnChk_Cancel As Boolean   'MyBase.CancelClick使用
    Dim mblnERR_On As Boolean       'MyBase.TextERR_CHECK使用
    Dim mblnFButton_On As Boolean   'MyBase.FuncButtonClick
    Dim mconCONTROL As Control = New Control
    'マスターオープン処理区分
    Dim mlbl処理区分 As Label = New Label
    '引数_業者ｺｰﾄﾞ
    Private mintSIIRE As Integer
    '呼出元区分
    Private mblnMsgErrFlag As Boolean
    '最終入力コントロール番号
    Private mintLastControl As Integer

    'ファンクションキー
    Private Const F終了 As Integer = 1
    ''' <summary>
    ''' The key numbers are not contiguous, so a number such as 2, 4 or 10 has no constant here.
    ''' </summary>
    Private Const F中止 As Integer = 3
    Private Const Fフリー As Integer = 5
    Private Const F新規 As Integer = 6
    Private Const F変更 As Integer = 7
    Private Const F削除 As Integer = 8
    Private Const F出力 As Integer = 9
    Private Const F検索 As Integer = 11
    Private Const F実行 As Integer = 12
    Private Const F担当 As Integer = 13
    Private Const F設定 As Integer = 17
    Public Const F郵便 As Integer = 20

    '項目名定義
    Public mudtItemNM(mintMax_項目) As String

    ''' <summary>
    ''' Field initializers, including the array allocations, run before this body, so the arrays
    ''' already exist when InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
