Public Class SupplierTests

    Private Const Maker有効 As String = "INSERT INTO sname (kaisya, main, sub, value1) VALUES (1, 999, 348, 1);"

    <Fact>
    Public Sub New_supplier_is_written_with_its_maker_and_the_screen_cleared()
        Using s As New Screen(Maker有効)
            s.Key(Keys.F6)
            s.Enter("txtCD", "100")
            Assert.Equal("100", s.Text("txtCYOUAICD"))
            Assert.Equal(" 自仕入先　", s.Text("lblCYOUAINM"))
            Assert.Equal("0", s.Text("txtSI15"))
            s.Enter("txtNM", "がぎぐげござじずぜぞだぢづでどばびぶべぼ")
            s.Enter("txtSI9", "03-1234-5678")
            s.Key(Keys.F12)
            Assert.Equal("", String.Join("|", s.Messages))
            Assert.Equal("がぎぐげござじずぜぞだぢづでどばびぶべぼ|ｶﾞｷﾞｸﾞｹﾞｺﾞｻﾞｼﾞｽﾞｾﾞｿﾞﾀﾞﾁﾞﾂﾞﾃﾞﾄﾞﾊﾞﾋﾞﾌﾞﾍﾞﾎﾞ|03-1234-5678|100|H1208MT", Screen.Sql("SELECT nm || '|' || kana || '|' || tel || '|' || cyouai || '|' || pgmid FROM siire WHERE kaisya = 1 AND cd = 100"))
            Assert.Equal("がぎぐげござじずぜぞだぢづでど|ｶﾞｷﾞｸﾞｹﾞｺﾞｻﾞｼﾞｽﾞｾﾞｿﾞ", Screen.Sql("SELECT nm || '|' || kana FROM maker WHERE kaisya = 1 AND cd = 100"))
            Assert.Contains("新規登録しました", String.Join("|", s.Form.Controls.Find("CntFP", True)(0).Controls.OfType(Of Label).Select(Function(l) l.Text)))
            Assert.Equal("", s.Text("txtCD"))
            Assert.Equal("", s.Text("txtNM"))
        End Using
    End Sub

End Class
