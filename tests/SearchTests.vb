Imports System.IO

''' <summary>
''' Drives the main form's searches end to end over a fixed set of suppliers. Each test queues the
''' answer for the dialog a key will open, presses the key, and then checks the form's boxes, the
''' messages shown, the saved row or the written CSV file. An Assert that fails inside an answer is
''' caught by Screen and recorded as a message, which is why most tests also check that Messages
''' stays empty.
''' </summary>
Public Class SearchTests

    ''' <summary>
    ''' Company 1 has codes 200, 300 and 400, and company 2 reuses 300, so a search or export that
    ''' crossed companies would show 300 twice or count one row too many.
    ''' </summary>
    Private Const 仕入先 As String = "INSERT INTO siire (kaisya, cd, nm, kana, cyouai) VALUES (1, 200, '山田商店', 'ﾔﾏﾀﾞ', 200), (1, 300, '鈴木商会', 'ｽｽﾞｷ', 300), (1, 400, '佐藤屋', 'ｻﾄｳ', 400), (2, 300, '別会社', '', 300);"

    <Fact>
    Public Sub F11_search_loads_the_supplier_chosen_for_change()
        Using s As New Screen(仕入先)
            s.Answer(Sub(f)
                         ' Four rows are inserted but only company 1's three are listed, in code
                         ' order.
                         Assert.Equal("200|300|400", String.Join("|", CType(f.Controls.Find("lvwList", True)(0), ListView).Items.Cast(Of ListViewItem).Select(Function(i) i.Text)))
                         Screen.Choose("300")(f)
                     End Sub)
            s.Key(Keys.F11)
            Assert.Empty(s.Messages)
            ' Choosing an existing code through F11 puts the form in change mode and loads the
            ' stored name.
            Assert.Equal("[ 変更処理 ]", s.Text("lbl処理区分"))
            Assert.Equal("鈴木商会", s.Text("txtNM"))
        End Using
    End Sub

    <Fact>
    Public Sub Home_on_the_code_with_search_setting_1_uses_the_supplier_search_dialog()
        ' subBefore writes the setting after the settings file is reset and before the main form
        ' is made.
        Using s As New Screen(仕入先, Sub() Screen.SetSetting("Xml検索", "1"))
            s.Answer(Sub(f)
                         ' With setting 1, Home on the code opens the supplier dialog instead of
                         ' the general search that F11 opens.
                         Assert.Equal("frmSIIRE_Out.mFrmSIIRE_OUT", f.GetType().FullName)
                         Screen.Choose("400")(f)
                     End Sub)
            s.Key(Keys.Home)
            Assert.Empty(s.Messages)
            Assert.Equal("佐藤屋", s.Text("txtNM"))
        End Using
    End Sub

    <Fact>
    Public Sub Home_on_the_postal_code_fills_the_code_and_both_address_lines()
        Using s As New Screen("INSERT INTO zipmf VALUES (1000001, '東京都千代田区', '千代田'), (1234567, '北海道札幌市', '中央区');")
            s.Key(Keys.F6)
            s.Enter("txtCD", "100")
            ' Code 100 is in no row; typing an empty string focuses and clears the postal box so
            ' that Home acts on it.
            s.Type("txtSI6", "")
            s.Answer(Screen.Choose("1234567"))
            s.Key(Keys.Home)
            ' A code picked from the search stays as seven bare digits, while a typed one is given
            ' a hyphen when the box is left.
            Assert.Equal("1234567", s.Text("txtSI6"))
            Assert.Equal("北海道札幌市", s.Text("txtSI7"))
            Assert.Equal("中央区", s.Text("txtSI8"))
        End Using
    End Sub

    <Fact>
    Public Sub Home_on_the_billing_supplier_fills_its_code_and_name()
        Using s As New Screen(仕入先)
            s.Key(Keys.F6)
            s.Enter("txtCD", "100")
            s.Type("txtCYOUAICD", "")
            s.Answer(Screen.Choose("200"))
            s.Key(Keys.Home)
            Assert.Equal("200", s.Text("txtCYOUAICD"))
            ' The search fills both the code box and the name label beside it.
            Assert.Equal("山田商店", s.Text("lblCYOUAINM"))
        End Using
    End Sub

    <Fact>
    Public Sub Billing_supplier_and_postal_code_are_still_checked_after_a_search()
        Using s As New Screen(仕入先 & "INSERT INTO zipmf VALUES (1000001, '東京都千代田区', '千代田');")
            ' Code 300 exists, so this edits a stored supplier.
            s.Enter("txtCD", "300")
            s.Type("txtCYOUAICD", "")
            s.Answer(Screen.Choose("200"))
            s.Key(Keys.Home)
            ' A code typed after a search is checked again: 777 is in no row, so the message shows
            ' and focus stays on the box.
            s.Enter("txtCYOUAICD", "777")
            Assert.Equal("この帳合先は、登録されていません。", s.Messages.Last())
            Assert.Equal("txtCYOUAICD", s.Active())
            s.Enter("txtCYOUAICD", "400")
            s.Enter("txtSI6", "1000001")
            Assert.Equal("東京都千代田区", s.Text("txtSI7"))
            s.Key(Keys.F12)
            ' F12 saves the row: the postal code is stored with its hyphen, 1000001 becoming
            ' 100-0001, and the billing supplier as 400, not the 200 chosen earlier.
            Assert.Equal("100-0001|400", Screen.Sql("SELECT zipcd || '|' || cyouai FROM siire WHERE kaisya = 1 AND cd = 300"))
        End Using
    End Sub

    <Fact>
    Public Sub A_search_closed_without_a_choice_changes_nothing()
        Using s As New Screen(仕入先)
            Dim strOpened As String = ""
            s.Answer(Sub(f)
                         strOpened = f.GetType().Name
                         Screen.Escape(f)
                     End Sub)
            s.Key(Keys.F11)
            Assert.Equal("mfrmMASTER_GET", strOpened)
            ' Esc leaves the search with no choice made: no code, no mode label, and the code box
            ' still open for input.
            Assert.Equal("", s.Text("txtCD"))
            Assert.Equal("", s.Text("lbl処理区分"))
            Assert.True(s.Box("txtCD").Enabled)
            Assert.Empty(s.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub F9_writes_the_suppliers_of_the_range_under_the_enabled_item_names()
        ' The folder is emptied first so that Single finds just the file this test writes; it has
        ' to be the CSV folder of the test settings.
        Dim strDir As String = "/tmp/H1208MT/CSV"
        If Directory.Exists(strDir) Then Directory.Delete(strDir, True)
        Using s As New Screen(仕入先)
            s.Answer(Sub(f)
                         ' Each range box re-lists the dialog as it changes; 250 to 400 holds only
                         ' codes 300 and 400 of company 1.
                         f.Controls.Find("txtFrom", True)(0).Text = "250"
                         f.Controls.Find("txtTo", True)(0).Text = "400"
                         CType(f.Controls.Find("btnOut", True)(0), Button).PerformClick()
                         ' The count message shows and is answered during PerformClick; Close then
                         ' ends the dialog with no supplier chosen.
                         f.Close()
                     End Sub)
            s.Key(Keys.F9)
            Assert.StartsWith("2 件を出力しました。", s.Messages.Single())
        End Using
        Dim strLines() As String = File.ReadAllLines(Directory.GetFiles(strDir).Single(), Text.Encoding.GetEncoding("Shift_JIS"))
        ' One header line plus the two suppliers.
        Assert.Equal(3, strLines.Length)
        Assert.StartsWith("""ｺｰﾄﾞ"",""仕入先名"",""カナ"",""代表者"",""郵便番号""", strLines(0))
        ' Only items whose flag is set get a column, so ｻｲﾄ遅れ月 is left out.
        Assert.DoesNotContain("ｻｲﾄ遅れ月", strLines(0))
        ' Every value is quoted, so the empty 代表者 of code 300 comes out as a pair of quote marks.
        Assert.StartsWith("""300"",""鈴木商会"",""ｽｽﾞｷ"",""""", strLines(1))
        Assert.StartsWith("""400"",""佐藤屋""", strLines(2))
    End Sub

End Class
