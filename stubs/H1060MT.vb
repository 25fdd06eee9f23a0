' Stand-in for H1060MT.frmH1060MT, the postal-code registration screen of another program of the
' same system, written from what H1208MT sets and reads. With intMODE 1 it opens on intZip_CD and
' the two lines; 登録 writes the postal-code row and hands the registered lines back in
' strZip_Name_1 and strZip_Name_2. Closed without registering, they stay as they came.
' The caller hands it no connection, so it opens its own through clsCommDB and the settings.
Imports System.Windows.Forms
Imports Npgsql

Namespace H1060MT
    Public Class frmH1060MT
        Inherits Form

        Public intMODE As Integer
        Public intZip_CD As Integer
        Public strZip_Name_1 As String = ""
        Public strZip_Name_2 As String = ""

        Private ReadOnly lblZip As New Label With {.Name = "lblZip", .Left = 100, .Top = 12, .Width = 120}
        Private ReadOnly txtName1 As New TextBox With {.Name = "txtName1", .Left = 100, .Top = 40, .Width = 360, .MaxLength = 50}
        Private ReadOnly txtName2 As New TextBox With {.Name = "txtName2", .Left = 100, .Top = 68, .Width = 360, .MaxLength = 50}
        Private ReadOnly btnEntry As New Button With {.Name = "btnEntry", .Text = "登録", .Left = 300, .Top = 100, .Width = 80, .Height = 30}
        Private ReadOnly btnClose As New Button With {.Name = "btnClose", .Text = "閉じる", .Left = 385, .Top = 100, .Width = 80, .Height = 30}

        Public Sub New()
            Text = "郵便番号 登録"
            ClientSize = New Drawing.Size(480, 140)
            StartPosition = FormStartPosition.CenterScreen
            Controls.AddRange({New Label With {.Text = "郵便番号:", .Left = 10, .Top = 12, .Width = 90}, lblZip,
                               New Label With {.Text = "住所1:", .Left = 10, .Top = 43, .Width = 90}, txtName1,
                               New Label With {.Text = "住所2:", .Left = 10, .Top = 71, .Width = 90}, txtName2,
                               btnEntry, btnClose})
            CancelButton = btnClose
            AddHandler btnEntry.Click, Sub() sub登録()
            AddHandler btnClose.Click, Sub() Close()
        End Sub

        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            lblZip.Text = Format(intZip_CD, "000-0000")
            txtName1.Text = strZip_Name_1
            txtName2.Text = strZip_Name_2
            txtName1.Focus()
        End Sub

        Private Sub sub登録()
            Dim objCommDB As New clsCommDB.mclsCommDB With {.mstrPATH = Application.StartupPath}
            If Not (objCommDB.pfc共通開始(Nothing) AndAlso objCommDB.pfcDBOpen()) Then
                MsgBox("データベースに接続できませんでした。")
                Exit Sub
            End If
            Using objCommDB.mcnnMate
                Using cmd As New NpgsqlCommand("INSERT INTO zipmf (cd, nm1, nm2) VALUES (@cd, @nm1, @nm2) ON CONFLICT (cd) DO UPDATE SET nm1 = @nm1, nm2 = @nm2", objCommDB.mcnnMate)
                    cmd.Parameters.AddWithValue("cd", intZip_CD)
                    cmd.Parameters.AddWithValue("nm1", Trim(txtName1.Text))
                    cmd.Parameters.AddWithValue("nm2", Trim(txtName2.Text))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            strZip_Name_1 = Trim(txtName1.Text)
            strZip_Name_2 = Trim(txtName2.Text)
            Close()
        End Sub
    End Class
End Namespace
