' Stand-in for the password dialog mFrmPassWord of the outside library cls共通, written from what
' H1208MT calls: the user types a number; when the dialog closes, mintPassWord holds it (0 when
' it was closed empty).
Imports System.Windows.Forms

Namespace cls共通
    Public Class mFrmPassWord
        Inherits Form

        Public mintPassWord As Integer

        Private ReadOnly txtPassWord As New TextBox With {.Name = "txtPassWord", .PasswordChar = "*"c, .MaxLength = 9}
        Private ReadOnly btnOK As New Button With {.Name = "btnOK", .Text = "OK", .DialogResult = DialogResult.OK}

        Public Sub New()
            Text = "パスワード"
            ClientSize = New Drawing.Size(260, 80)
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            Controls.Add(New Label With {.Text = "パスワード:", .Left = 10, .Top = 14, .Width = 80})
            txtPassWord.SetBounds(90, 10, 150, 22)
            btnOK.SetBounds(90, 44, 80, 26)
            Controls.AddRange({txtPassWord, btnOK})
            AcceptButton = btnOK
        End Sub

        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            txtPassWord.Text = ""
            txtPassWord.Focus()
        End Sub

        Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
            mintPassWord = CInt(Val(txtPassWord.Text))
            MyBase.OnFormClosed(e)
        End Sub
    End Class
End Namespace
