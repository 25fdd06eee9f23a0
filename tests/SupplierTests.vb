''' <summary>
''' Tests drive the supplier screen through the Screen harness in new (F6), change (F7), delete (F8)
''' and free (F5) modes. Each one seeds SQLite rows through the constructor, types codes and values,
''' presses F12 to write, and then checks the siire and maker tables with Screen.Sql. They also
''' check the on-screen messages and the focus. The refusal tests check that bad codes or values
''' leave the focus on the offending box and write nothing.
''' </summary>
Public Class SupplierTests

    ''' <summary>
    ''' Seeds the sname row (main 999, sub 348, value1 1). Tests add it whenever they expect a maker
    ''' row to be written alongside siire.
    ''' </summary>
    Private Const Maker有効 As String = "INSERT INTO sname (kaisya, main, sub, value1) VALUES (1, 999, 348, 1);"
    ''' <summary>
    ''' Supplier 200 with bubik 12.5, sime1 5, fkoza 123 and ndates 20260401. The change test reads
    ''' these back as 12.50, 05, 0000000123 and 2026/04/01.
    ''' </summary>
    Private Const 仕入先200 As String = "INSERT INTO siire (kaisya, cd, nm, kana, tel, bubik, sime1, fkoza, cyouai, ndates) VALUES (1, 200, '山田商店', 'ﾔﾏﾀﾞｼｮｳﾃﾝ', '011-111-1111', 12.5, 5, 123, 200, 20260401);"

    Private Shared Function Message(s As Screen) As String
        ' Joins every label in CntFP, so Contains finds the completion message whichever label
        ' holds it.
        Return String.Join("|", s.Form.Controls.Find("CntFP", True)(0).Controls.OfType(Of Label).Select(Function(l) l.Text))
    End Function

    <Fact>
    Public Sub New_supplier_is_written_with_its_maker_and_the_screen_cleared()
        Using s As New Screen(Maker有効)
            s.Key(Keys.F6)
            s.Enter("txtCD", "100")
            ' Entering code 100 in new mode defaults txtCYOUAICD to the supplier's own code, shows
            ' the self marker, and starts txtSI15 at 0.
            Assert.Equal("100", s.Text("txtCYOUAICD"))
            Assert.Equal(" 自仕入先　", s.Text("lblCYOUAINM"))
            Assert.Equal("0", s.Text("txtSI15"))
            s.Enter("txtNM", "がぎぐげござじずぜぞだぢづでどばびぶべぼ")
            s.Enter("txtSI9", "03-1234-5678")
            s.Key(Keys.F12)
            Assert.Empty(s.Messages)
            Assert.Equal("がぎぐげござじずぜぞだぢづでどばびぶべぼ|ｶﾞｷﾞｸﾞｹﾞｺﾞｻﾞｼﾞｽﾞｾﾞｿﾞﾀﾞﾁﾞﾂﾞﾃﾞﾄﾞﾊﾞﾋﾞﾌﾞﾍﾞﾎﾞ|03-1234-5678|100|H1208MT", Screen.Sql("SELECT nm || '|' || kana || '|' || tel || '|' || cyouai || '|' || pgmid FROM siire WHERE kaisya = 1 AND cd = 100"))
            ' The maker row is cut shorter than siire: nm keeps 15 of the 20 typed characters, and
            ' kana keeps 20 of the 40 half-width characters, which is ten voiced pairs.
            Assert.Equal("がぎぐげござじずぜぞだぢづでど|ｶﾞｷﾞｸﾞｹﾞｺﾞｻﾞｼﾞｽﾞｾﾞｿﾞ", Screen.Sql("SELECT nm || '|' || kana FROM maker WHERE kaisya = 1 AND cd = 100"))
            Assert.Contains("仕入先番号 : 100 を新規登録しました。", Message(s))
            ' After a successful write, the code and name boxes are empty again, ready for the
            ' next entry.
            Assert.Equal("", s.Text("txtCD"))
            Assert.Equal("", s.Text("txtNM"))
        End Using
    End Sub

    <Fact>
    Public Sub Free_mode_code_that_is_not_registered_starts_a_new_supplier()
        Using s As New Screen()
            ' With no mode key pressed, an unregistered code switches to new mode and leaves only
            ' F3 and F12.
            s.Enter("txtCD", "300")
            Assert.Equal("[ 新規処理 ]", s.Text("lbl処理区分"))
            Assert.Equal("F3 中止|F12 実行", s.FKeys())
        End Using
    End Sub

    <Fact>
    Public Sub Change_shows_the_record_and_writes_the_changed_field_and_the_maker()
        ' Supplier 200 has two siire_den dates, 20261101 and 20261201. The 20261214 row belongs to
        ' 201, so lblLastSiireDate must show 2026/12/01.
        Using s As New Screen(仕入先200 & Maker有効 & "INSERT INTO sname (kaisya, main, sub, value1) VALUES (1, 999, 388, 1); INSERT INTO siire_den VALUES (1, 200, 20261101), (1, 200, 20261201), (1, 201, 20261214);")
            s.Key(Keys.F7)
            s.Enter("txtCD", "200")
            Assert.Equal("[ 変更処理 ]", s.Text("lbl処理区分"))
            Assert.Equal("山田商店", s.Text("txtNM"))
            Assert.Equal("12.50", s.Text("txtSI13"))
            Assert.Equal("05", s.Text("txtSI15"))
            Assert.Equal("0000000123", s.Text("txtSI30"))
            Assert.Equal("2026/04/01", s.Text("txtSI64"))
            Assert.Equal(" 自仕入先　", s.Text("lblCYOUAINM"))
            Assert.Equal("2026/12/01", s.Text("lblLastSiireDate"))
            ' Once the record is loaded, the code box is locked, so only the other fields can
            ' change.
            Assert.False(s.Box("txtCD").Enabled)
            s.Enter("txtSI9", "022-222-2222")
            s.Key(Keys.F12)
            Assert.Empty(s.Messages)
            Assert.Equal("山田商店|022-222-2222|5|1", Screen.Sql("SELECT nm || '|' || tel || '|' || sime1 || '|' || tanto FROM siire WHERE cd = 200"))
            ' The setup has no maker row, so this first change inserts one with the supplier's
            ' name and kana.
            Assert.Equal("山田商店|ﾔﾏﾀﾞｼｮｳﾃﾝ", Screen.Sql("SELECT nm || '|' || kana FROM maker WHERE cd = 200"))
            Assert.Contains("を変更登録しました。", Message(s))
            ' A second change updates the maker row that the first one inserted.
            s.Key(Keys.F7)
            s.Enter("txtCD", "200")
            s.Enter("txtNM", "山田商会")
            s.Key(Keys.F12)
            Assert.Equal("山田商会", Screen.Sql("SELECT nm FROM maker WHERE cd = 200"))
        End Using
    End Sub

    <Fact>
    Public Sub Delete_removes_the_supplier_and_its_maker()
        ' The maker row is seeded so that the delete can be seen removing both tables' rows.
        Using s As New Screen(仕入先200 & Maker有効 & "INSERT INTO maker (kaisya, cd, nm) VALUES (1, 200, '山田商店');")
            s.Key(Keys.F8)
            s.Enter("txtCD", "200")
            Assert.Equal("[ 削除処理 ]", s.Text("lbl処理区分"))
            s.Key(Keys.F12)
            Assert.Equal(0L, Screen.Sql("SELECT count(*) FROM siire"))
            Assert.Equal(0L, Screen.Sql("SELECT count(*) FROM maker"))
            Assert.Contains("を削除しました。", Message(s))
        End Using
    End Sub

    <Fact>
    Public Sub Wrong_codes_and_values_are_refused_and_nothing_is_written()
        Using s As New Screen(仕入先200)
            s.Key(Keys.F6)
            s.Enter("txtCD", "200")
            ' New mode refuses a registered code and names it in lbl2CD, while change mode refuses
            ' an unknown one.
            Assert.Equal("すでに仕入先登録済みです。", s.Messages.Last())
            Assert.Equal("200 は登録済みです。", s.Text("lbl2CD"))
            s.Key(Keys.F7)
            s.Enter("txtCD", "201")
            Assert.Equal("仕入先は未登録です。", s.Messages.Last())
            s.Key(Keys.F6)
            s.Enter("txtCD", "202")
            ' 45 is outside 1-31 and 99, so the focus stays on txtSI15 and the following F12
            ' writes nothing.
            s.Enter("txtSI15", "45")
            Assert.Equal(" 入力は 1-31,と　99　です。", s.Messages.Last())
            Assert.Equal("txtSI15", s.Active())
            s.Key(Keys.F12)
            s.Enter("txtSI15", "99")
            ' txtSI14 accepts only 0 or 1, so 5 is refused and holds the focus there.
            s.Enter("txtSI14", "5")
            Assert.Equal("入力は 0, 1 です。", s.Messages.Last())
            Assert.Equal("txtSI14", s.Active())
            s.Key(Keys.F12)
            ' Only the seeded supplier 200 remains, so neither refused F12 wrote a row.
            Assert.Equal(1L, Screen.Sql("SELECT count(*) FROM siire"))
        End Using
    End Sub

    <Fact>
    Public Sub Code_lookups_still_work_after_a_refused_code()
        Using s As New Screen("INSERT INTO siire (kaisya, cd, nm, cyouai) VALUES (1, 501, '山田商店', 501), (1, 502, '鈴木商会', 502);")
            s.Key(Keys.F6)
            s.Enter("txtCD", "501")
            Assert.Equal("すでに仕入先登録済みです。", s.Messages.Last())
            ' After a refused code, F3 and then F8 put the focus back on txtCD. Later lookups of
            ' 502 and 501 must still fill the name.
            s.Key(Keys.F3)
            s.Key(Keys.F8)
            Assert.Equal("txtCD", s.Active())
            s.Enter("txtCD", "502")
            Assert.Equal("鈴木商会", s.Text("txtNM"))
            s.Key(Keys.F3)
            s.Enter("txtCD", "501")
            Assert.Equal("山田商店", s.Text("txtNM"))
        End Using
    End Sub

    <Fact>
    Public Sub F3_returns_to_the_starting_screen_and_F5_sets_free_mode()
        Using s As New Screen(仕入先200)
            s.Key(Keys.F7)
            s.Enter("txtCD", "200")
            s.Key(Keys.F3)
            ' Trim lets the check pass if the cleared name box holds padding spaces.
            Assert.Equal("", Trim(s.Text("txtNM")))
            Assert.True(s.Box("txtCD").Enabled)
            Assert.Equal("txtCD", s.Active())
            Assert.Equal("F1 終了|F3 中止|F5 フリー|F6 新規|F7 変更|F8 削除|F9 出力|F11 検索", s.FKeys())
            s.Key(Keys.F6)
            Assert.Equal("[ 新規処理 ]", s.Text("lbl処理区分"))
            Assert.Equal(Drawing.Color.Blue, s.Form.Controls.Find("lbl処理区分", True)(0).ForeColor)
            ' F5 clears the mode label. A registered code then opens change mode, just as an
            ' unregistered one opened new mode in the free-mode test.
            s.Key(Keys.F5)
            Assert.Equal("", s.Text("lbl処理区分"))
            s.Enter("txtCD", "200")
            Assert.Equal("[ 変更処理 ]", s.Text("lbl処理区分"))
        End Using
    End Sub

    <Fact>
    Public Sub Billing_supplier_shows_its_name_refuses_unknown_codes_and_defaults_to_itself()
        Using s As New Screen(仕入先200)
            s.Key(Keys.F6)
            s.Enter("txtCD", "100")
            s.Enter("txtCYOUAICD", "200")
            Assert.Equal("山田商店", s.Text("lblCYOUAINM"))
            Assert.True(s.Form.Controls.Find("lblCYOUAINM", True)(0).Visible)
            ' An unknown billing code is refused and keeps the focus. Blanking the box falls back
            ' to the supplier's own code, 100.
            s.Enter("txtCYOUAICD", "999")
            Assert.Equal("この帳合先は、登録されていません。", s.Messages.Last())
            Assert.Equal("txtCYOUAICD", s.Active())
            s.Enter("txtCYOUAICD", "")
            Assert.Equal("100", s.Text("txtCYOUAICD"))
            Assert.Equal(" 自仕入先　", s.Text("lblCYOUAINM"))
        End Using
    End Sub

    <Fact>
    Public Sub Typed_names_fill_their_kana_cut_to_the_kana_length()
        Using s As New Screen()
            s.Key(Keys.F6)
            s.Enter("txtCD", "100")
            ' Ten voiced hiragana give ten two-character half-width pairs, 20 characters in all.
            s.Enter("txtNM", "がぎぐげござじずぜぞ")
            Assert.Equal("ｶﾞｷﾞｸﾞｹﾞｺﾞｻﾞｼﾞｽﾞｾﾞｿﾞ", s.Text("txtKANA"))
            ' New kana is added after the existing kana, and the result is cut at 40 characters.
            ' The first 20 plus ten more pairs fill it, so ﾊﾟﾋﾟ from ぱぴ is dropped.
            s.Enter("txtNM", "だぢづでどばびぶべぼぱぴ")
            Assert.Equal("ｶﾞｷﾞｸﾞｹﾞｺﾞｻﾞｼﾞｽﾞｾﾞｿﾞﾀﾞﾁﾞﾂﾞﾃﾞﾄﾞﾊﾞﾋﾞﾌﾞﾍﾞﾎﾞ", s.Text("txtKANA"))
            s.Enter("txtSI31", "やまだたろうやまだはなこ")
            Assert.Equal("ﾔﾏﾀﾞﾀﾛｳﾔﾏﾀﾞﾊﾅｺ", s.Text("txtSI32"))
            s.Enter("txtSI31", "がぎぐげござじずぜぞ")
            ' The first name gives 14 characters, leaving room for only ｶﾞｷﾞｸﾞ in the 20-character
            ' result.
            Assert.Equal("ﾔﾏﾀﾞﾀﾛｳﾔﾏﾀﾞﾊﾅｺｶﾞｷﾞｸﾞ", s.Text("txtSI32"))
        End Using
    End Sub

    <Fact>
    Public Sub Account_types_come_from_the_code_names_or_default_to_two()
        Using s As New Screen()
            ' With no sname rows for main 45, the hint reads 0 and 1 and only those digits can be
            ' typed.
            Assert.Equal("0=普通 1=当座", s.Text("lbl2SI29"))
            Assert.Equal("01", s.Box("txtSI29").NnsOnlyChar)
        End Using
        Using s As New Screen("INSERT INTO sname (kaisya, main, sub, nm) VALUES (1, 45, 1, '普 通'), (1, 45, 2, '当座'), (1, 45, 4, '貯蓄');")
            ' Each sub code is listed with its name, with inner spaces removed, and only those
            ' codes can be typed, so 3 is dropped and 4 kept.
            Assert.Equal("1=普通 2=当座 4=貯蓄 ", s.Text("lbl2SI29"))
            s.Key(Keys.F6)
            s.Enter("txtCD", "100")
            s.Type("txtSI29", "3")
            Assert.Equal("", s.Text("txtSI29"))
            s.Type("txtSI29", "4")
            Assert.Equal("4", s.Text("txtSI29"))
        End Using
    End Sub

    <Fact>
    Public Sub Run_check_asks_with_the_mode_message_and_No_writes_nothing()
        ' The msg row supplies the question text and the setting turns the check on. No writes
        ' nothing and keeps the typed name, while Yes writes the row.
        Using s As New Screen("INSERT INTO msg VALUES (11, 11, '新規登録しますか？', '');", Sub() Screen.SetSetting("Xml実行チェック", "true"))
            s.Key(Keys.F6)
            s.Enter("txtCD", "100")
            s.Enter("txtNM", "山田商店")
            s.Answer(Screen.Click(DialogResult.No))
            s.Key(Keys.F12)
            Assert.Equal("新規登録しますか？", s.Messages.Last())
            Assert.Equal(0L, Screen.Sql("SELECT count(*) FROM siire"))
            Assert.Equal("山田商店", s.Text("txtNM"))
            s.Answer(Screen.Click(DialogResult.Yes))
            s.Key(Keys.F12)
            Assert.Equal(1L, Screen.Sql("SELECT count(*) FROM siire"))
        End Using
    End Sub

End Class
