' Stand-in for the outside library frmSIIRE_Out (the maker's supplier search and output dialog),
' written from what H1208MT sets and reads. Mode 0 with mbln選択: a supplier search over a code
' range; the row chosen (double-click or Enter) goes to mblnOutFlag and mlngOutCD. Mode 1: the
' suppliers of the code range are written as a Shift_JIS CSV file into the CSV folder of the
' settings, one column for each item i whose mbln有効A(i) is set, headed by mudtItemNM(i).
' The caller hands it no connection, so it opens its own through clsCommDB and the settings.
Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports Npgsql

Namespace frmSIIRE_Out
    ''' <summary>
    ''' Lists the siire rows of company mintInKaisya with codes in the typed range, re-querying on
    ''' every change to either range box and selecting the first row. OnShown sets the startup path,
    ''' opens the connection, titles the form by mode and fills the list; a failed open shows a
    ''' message and closes the form, and OnFormClosed closes the connection. Range text goes through
    ''' Val, so text with no number reads as 0. The export reads each row again through clsSIIRE and
    ''' quotes every value, doubling any quote inside it.
    ''' </summary>
    Public Class mFrmSIIRE_OUT
        Inherits Form

        Public mintInMode As Integer
        Public mintInMaster As Integer
        Public mintInKaisya As Integer
        Public mblnInCond1_Flag As Boolean
        Public mstrInCond1_Name As String = ""
        Public mblnIn有効(90) As Boolean
        Public mbln有効A(90) As Boolean
        Public mudtItemNM(90) As String
        Public mbln選択 As Boolean
        Public mblnOutFlag As Boolean
        Public mlngOutCD As Long

        Private ReadOnly mobjCommDB As New clsCommDB.mclsCommDB
        Private ReadOnly lblCond As New Label With {.Left = 10, .Top = 12, .Width = 90}
        Private ReadOnly txtFrom As New TextBox With {.Name = "txtFrom", .Left = 100, .Top = 9, .Width = 90, .Text = "0"}
        Private ReadOnly txtTo As New TextBox With {.Name = "txtTo", .Left = 220, .Top = 9, .Width = 90, .Text = "999999"}
        Private ReadOnly btnOut As New Button With {.Name = "btnOut", .Text = "出力", .Left = 330, .Top = 7, .Width = 80, .Height = 30}
        Private ReadOnly lvwList As New ListView With {.Name = "lvwList", .View = View.Details, .FullRowSelect = True, .MultiSelect = False, .HideSelection = False, .Left = 10, .Top = 40, .Width = 540, .Height = 400}

        Public Sub New()
            ClientSize = New Drawing.Size(560, 450)
            StartPosition = FormStartPosition.CenterScreen
            KeyPreview = True
            lvwList.Columns.Add("コード", 100)
            lvwList.Columns.Add("名称", 300)
            Controls.AddRange({lblCond, txtFrom, New Label With {.Text = "～", .Left = 195, .Top = 12, .Width = 20}, txtTo, btnOut, lvwList})
            AddHandler txtFrom.TextChanged, Sub() subList()
            AddHandler txtTo.TextChanged, Sub() subList()
            AddHandler btnOut.Click, Sub() subOutput()
            AddHandler lvwList.DoubleClick, Sub() subChoose()
        End Sub

        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            mblnOutFlag = False
            mobjCommDB.mstrPATH = Application.StartupPath
            If Not (mobjCommDB.pfc共通開始(Nothing) AndAlso mobjCommDB.pfcDBOpen()) Then
                MsgBox("データベースに接続できませんでした。")
                Close()
                Exit Sub
            End If
            Text = If(mintInMode = 1, "仕入先 出力", "仕入先 検索")
            lblCond.Text = If(mblnInCond1_Flag, mstrInCond1_Name, "仕入先:")
            btnOut.Visible = (mintInMode = 1)
            subList()
        End Sub

        Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
            If mobjCommDB.mcnnMate IsNot Nothing Then mobjCommDB.mcnnMate.Close()
            MyBase.OnFormClosed(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Escape Then
                Close()
            ElseIf e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                subChoose()
            End If
        End Sub

        ' The codes of the range, with their names.
        Private Function fnc仕入先一覧() As List(Of (CD As Integer, NM As String))
            Dim lst As New List(Of (CD As Integer, NM As String))
            Using cmd As New NpgsqlCommand("SELECT cd, coalesce(nm, '') FROM siire WHERE kaisya = @kaisya AND cd BETWEEN @from AND @to ORDER BY cd", mobjCommDB.mcnnMate)
                cmd.Parameters.AddWithValue("kaisya", mintInKaisya)
                cmd.Parameters.AddWithValue("from", CInt(Val(txtFrom.Text)))
                cmd.Parameters.AddWithValue("to", CInt(Val(txtTo.Text)))
                Using rdr = cmd.ExecuteReader()
                    While rdr.Read()
                        lst.Add((rdr.GetInt32(0), rdr.GetString(1)))
                    End While
                End Using
            End Using
            Return lst
        End Function

        Private Sub subList()
            If mobjCommDB.mcnnMate Is Nothing Then Exit Sub
            lvwList.Items.Clear()
            For Each row In fnc仕入先一覧()
                lvwList.Items.Add(New ListViewItem({CStr(row.CD), row.NM}))
            Next
            If lvwList.Items.Count > 0 Then lvwList.Items(0).Selected = True
        End Sub

        Private Sub subChoose()
            If mintInMode <> 0 OrElse Not mbln選択 OrElse lvwList.SelectedItems.Count = 0 Then Exit Sub
            mlngOutCD = CLng(lvwList.SelectedItems(0).Text)
            mblnOutFlag = True
            Close()
        End Sub

        Private Sub subOutput()
            Dim objSiire As New clsSIIRE.mclsSIIRE With {.mcnnMate = mobjCommDB.mcnnMate}
            Dim strDir As String = mobjCommDB.Xml初期設定.XmlCSV_WRITE_PATH
            Directory.CreateDirectory(strDir)
            Dim strFile As String = Path.Combine(strDir, "仕入先_" & Now.ToString("yyyyMMddHHmmss") & ".csv")
            Dim lstItem As New List(Of Integer)
            For intI As Integer = 0 To UBound(mbln有効A)
                If mbln有効A(intI) Then lstItem.Add(intI)
            Next
            Dim lstRows = fnc仕入先一覧()
            Using objWriter As New StreamWriter(strFile, False, Encoding.GetEncoding("Shift_JIS"))
                objWriter.WriteLine(String.Join(",", lstItem.Select(Function(i) fncCSV(Trim(mudtItemNM(i))))))
                For Each row In lstRows
                    objSiire.mudtSIIRE(0) = New clsSIIRE.udtSIIRE With {.mintKAISYA = mintInKaisya, .mintCD = row.CD}
                    objSiire.fnc仕入先_get()
                    objWriter.WriteLine(String.Join(",", lstItem.Select(Function(i) fncCSV(CStr(objSiire.fnc項目値(i))))))
                Next
            End Using
            MsgBox(lstRows.Count & " 件を出力しました。" & vbCrLf & strFile)
        End Sub

        Private Shared Function fncCSV(ByVal strValue As String) As String
            Return """" & Replace(strValue, """", """""") & """"
        End Function
    End Class
End Namespace
