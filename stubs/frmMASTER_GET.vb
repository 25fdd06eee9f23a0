' Stand-in for the outside library frmMASTER_GET (the maker's master search dialog), written from
' what H1208MT sets and reads. It lists the rows of master mintInMaster (14 staff, 8 suppliers,
' 24 postal codes, 81 suppliers as 帳合先) for company mintInKaisya, narrowed by the code ranges of
' the condition rows that are on. A row is chosen by double-click or Enter; Esc closes.
Imports System.Windows.Forms
Imports Npgsql

Namespace frmMASTER_GET
    Public Class mfrmMASTER_GET
        Inherits Form

        Public mcnnMate As NpgsqlConnection
        Public mobjCmn As clsCommDB.mclsCommDB
        Public mintInMaster As Integer
        Public mintInKaisya As Integer
        Public mblnInCond1_Flag As Boolean
        Public mstrInCond1_Name As String = ""
        Public mlngInCond1_From As Long
        Public mlngInCond1_To As Long
        Public mblnInCond2_Flag As Boolean
        Public mstrInCond2_Name As String = ""
        Public mlngInCond2_From As Long
        Public mlngInCond2_To As Long
        Public mblnOutFlag As Boolean
        Public mlngOutCD As Long
        Public mstrOutNM As String = ""
        Public mstrOutNM2 As String = ""

        Private ReadOnly lvwList As New ListView With {.Name = "lvwList", .View = View.Details, .FullRowSelect = True, .MultiSelect = False, .HideSelection = False, .Dock = DockStyle.Fill}
        Private ReadOnly pnlCond(2) As Panel
        Private ReadOnly lblCond(2) As Label
        Private ReadOnly txtFrom(2) As TextBox
        Private ReadOnly txtTo(2) As TextBox

        Public Sub New()
            Text = "マスタ検索"
            ClientSize = New Drawing.Size(560, 450)
            StartPosition = FormStartPosition.CenterScreen
            KeyPreview = True
            lvwList.Columns.Add("コード", 100)
            lvwList.Columns.Add("名称", 220)
            lvwList.Columns.Add("", 220)
            Controls.Add(lvwList)
            For intI As Integer = 2 To 1 Step -1
                pnlCond(intI) = New Panel With {.Dock = DockStyle.Top, .Height = 25}
                lblCond(intI) = New Label With {.Left = 10, .Top = 4, .Width = 100}
                txtFrom(intI) = New TextBox With {.Name = "txtFrom" & intI, .Left = 110, .Top = 1, .Width = 90}
                txtTo(intI) = New TextBox With {.Name = "txtTo" & intI, .Left = 230, .Top = 1, .Width = 90}
                AddHandler txtFrom(intI).TextChanged, Sub() subList()
                AddHandler txtTo(intI).TextChanged, Sub() subList()
                pnlCond(intI).Controls.AddRange({lblCond(intI), txtFrom(intI), New Label With {.Text = "～", .Left = 205, .Top = 4, .Width = 20}, txtTo(intI)})
                Controls.Add(pnlCond(intI))
            Next
            AddHandler lvwList.DoubleClick, Sub() subChoose()
        End Sub

        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            mblnOutFlag = False
            Dim blnFlag() As Boolean = {False, mblnInCond1_Flag, mblnInCond2_Flag}
            Dim strName() As String = {"", mstrInCond1_Name, mstrInCond2_Name}
            Dim lngFrom() As Long = {0, mlngInCond1_From, mlngInCond2_From}
            Dim lngTo() As Long = {0, mlngInCond1_To, mlngInCond2_To}
            For intI As Integer = 1 To 2
                lblCond(intI).Text = strName(intI)
                txtFrom(intI).Text = CStr(lngFrom(intI))
                txtTo(intI).Text = CStr(lngTo(intI))
                pnlCond(intI).Visible = blnFlag(intI)
            Next
            subList()
            lvwList.Focus()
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

        Private Sub subList()
            If mcnnMate Is Nothing OrElse Not Visible Then Exit Sub
            Dim strSQL As String
            Select Case mintInMaster
                Case 14
                    strSQL = "SELECT cd, coalesce(nm, ''), '' FROM tanto WHERE kaisya = @kaisya"
                Case 24
                    strSQL = "SELECT cd, coalesce(nm1, ''), coalesce(nm2, '') FROM zipmf WHERE TRUE"
                Case Else
                    strSQL = "SELECT cd, coalesce(nm, ''), coalesce(kana, '') FROM siire WHERE kaisya = @kaisya"
            End Select
            Using cmd As New NpgsqlCommand("", mcnnMate)
                cmd.Parameters.AddWithValue("kaisya", mintInKaisya)
                For intI As Integer = 1 To 2
                    If {False, mblnInCond1_Flag, mblnInCond2_Flag}(intI) Then
                        strSQL &= " AND cd BETWEEN @from" & intI & " AND @to" & intI
                        cmd.Parameters.AddWithValue("from" & intI, CLng(Val(txtFrom(intI).Text)))
                        cmd.Parameters.AddWithValue("to" & intI, CLng(Val(txtTo(intI).Text)))
                    End If
                Next
                cmd.CommandText = strSQL & " ORDER BY cd"
                lvwList.Items.Clear()
                Using rdr = cmd.ExecuteReader()
                    While rdr.Read()
                        lvwList.Items.Add(New ListViewItem({CStr(rdr(0)), rdr.GetString(1), rdr.GetString(2)}))
                    End While
                End Using
            End Using
            If lvwList.Items.Count > 0 Then
                lvwList.Items(0).Selected = True
                lvwList.Items(0).Focused = True
            End If
        End Sub

        Private Sub subChoose()
            If lvwList.SelectedItems.Count = 0 Then Exit Sub
            With lvwList.SelectedItems(0)
                mlngOutCD = CLng(.SubItems(0).Text)
                mstrOutNM = .SubItems(1).Text
                mstrOutNM2 = .SubItems(2).Text
            End With
            mblnOutFlag = True
            Close()
        End Sub
    End Class
End Namespace
