Imports System.IO

Public Class StartTests

    <Fact>
    Public Sub Start_shows_header_keys_and_fields_with_focus_on_the_supplier_code()
        File.Delete(Path.Combine(Screen.AppDir, "INI", "H1208MT_仕入先ﾏｽﾀﾒﾝﾃ.xml"))
        Using s As New Screen()
            Dim strHead As String = String.Join("|", s.Form.Controls.Find("CntHP", True)(0).Controls.Cast(Of Control).Select(Function(c) c.Text))
            Assert.Contains("仕入先マスタ メンテナンス", strHead)
            Assert.Contains("H1208MT", strHead)
            Assert.Contains("店舗番号: 1 端末番号: 1 担当者: 1 管理者", strHead)
            Dim strKeys As String = String.Join("|", s.Form.Controls.Find("CntFP", True)(0).Controls.OfType(Of Button).Where(Function(b) b.Enabled).Select(Function(b) b.Text.Replace(vbCrLf, " ")))
            Assert.Equal("F1 終了|F3 中止|F5 フリー|F6 新規|F7 変更|F8 削除|F9 出力|F11 検索", strKeys)
            Assert.Equal("txtCD", s.Active())
            Assert.True(s.Box("txtNM").Visible)
            Assert.Equal("名称(漢字) :", s.Text("lblNM"))
            ' Level 0 rows (支払ｻｲﾄ遅れ月 and 日, 発注複税混在) stay hidden.
            Assert.False(s.Box("txtSI21").Visible)
            Assert.False(s.Box("txtHTAX").Visible)
        End Using
        Assert.True(File.Exists(Path.Combine(Screen.AppDir, "INI", "H1208MT_仕入先ﾏｽﾀﾒﾝﾃ.xml")))
    End Sub

End Class
