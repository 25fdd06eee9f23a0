''' <summary>
''' Covers changing the staff and opening the settings screen, both reached with Shift and an F-key,
''' and the postal code box with its lookup and its registration screen. Each answer is tagged with
''' the dialog class it is meant for, so a password dialog that opens when it should not is closed
''' as unanswered and leaves a message. Settings the program writes are read back after the Screen
''' is disposed.
''' </summary>
Public Class StaffPostalTests

    ''' <summary>
    ''' Staff 2, 佐藤, has password 1234 and level 10; staff 3, 鈴木, has 0 and level 1, going by what
    ''' the tests below expect of them.
    ''' </summary>
    Private Const 担当者 As String = "INSERT INTO tanto VALUES (1, 2, '佐藤', 1234, 10), (1, 3, '鈴木', 0, 1);"

    Private Shared Function Head(s As Screen) As String
        ' The header label, whose text ends with the current staff code and name.
        Return s.Form.Controls.Find("lblInfo", True)(0).Text
    End Function

    Private Shared Sub ShiftKey(s As Screen, key As Keys)
        ' Shift goes down as its own event before the key and comes up after it, so the form sees
        ' Shift held while the key arrives.
        s.KeyDown(Keys.ShiftKey Or Keys.Shift)
        s.Key(key Or Keys.Shift)
        s.KeyUp(Keys.ShiftKey)
    End Sub

    <Fact>
    Public Sub Staff_change_asks_the_password_and_applies_the_staff_level()
        Using s As New Screen(担当者)
            ' Staff 3 is taken with no password dialog; one would go unanswered and leave a
            ' message, which the later Empty check forbids.
            s.Answer(Screen.Choose("3"), "mfrmMASTER_GET")
            ShiftKey(s, Keys.F1)
            Assert.EndsWith("担当者: 3 鈴木", Head(s))
            Assert.True(s.Box("txtNM").Visible)
            s.Answer(Screen.Choose("2"), "mfrmMASTER_GET")
            ' Staff 2 needs the password, so 1234 is typed into that dialog and OK is pressed.
            s.Answer(Screen.TypeOK("txtPassWord", "1234"), "mFrmPassWord")
            ShiftKey(s, Keys.F1)
            Assert.Empty(s.Messages)
            Assert.EndsWith("担当者: 2 佐藤", Head(s))
            ' Staff level 10 is above the level 9 of the fields.
            Assert.False(s.Box("txtNM").Visible)
            Assert.True(s.Box("txtCD").Visible)
        End Using
        ' The chosen staff is saved to the settings as a five-digit code, 2 becoming 00002.
        Assert.Equal("00002", Screen.Settings("Xml担当者"))
    End Sub

    <Fact>
    Public Sub Wrong_staff_password_is_refused_and_the_search_opens_again()
        Using s As New Screen(担当者)
            s.Answer(Screen.Choose("2"), "mfrmMASTER_GET")
            s.Answer(Screen.TypeOK("txtPassWord", "1"), "mFrmPassWord")
            ' After the refusal the search opens again, and Esc ends it, leaving staff 1 from the
            ' settings in place and the name box visible.
            s.Answer(Screen.Escape, "mfrmMASTER_GET")
            ShiftKey(s, Keys.F1)
            ' The refusal is the only message shown.
            Assert.Equal({"パスワードが違います。担当者入力できません"}, s.Messages)
            Assert.True(s.Box("txtNM").Visible)
        End Using
        Assert.Equal("00001", Screen.Settings("Xml担当者"))
    End Sub

    <Fact>
    Public Sub Settings_screen_opens_with_the_super_password_and_closes_on_F1()
        Using s As New Screen()
            Dim blnKeys As Boolean
            s.Answer(Screen.TypeOK("txtPassWord", "1234"), "mFrmPassWord")
            s.Answer(Sub(f)
                         ' Records whether the settings screen's panel offers an enabled 終了 key
                         ' before F1 closes it.
                         blnKeys = f.Controls.Find("CntFP", True)(0).Controls.OfType(Of Button).Any(Function(b) b.Enabled AndAlso b.Text.Contains("終了"))
                         Screen.Press(Keys.F1)(f)
                     End Sub, "FrmH1208MT_設定")
            ShiftKey(s, Keys.F5)
            Assert.Empty(s.Messages)
            Assert.True(blnKeys)
            ' Only the main form is left open after F1.
            Assert.Equal(1, Application.OpenForms.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Settings_screen_closes_on_a_wrong_super_password()
        Using s As New Screen()
            s.Answer(Screen.TypeOK("txtPassWord", "1"), "mFrmPassWord")
            ShiftKey(s, Keys.F5)
            Assert.Equal({"パスワードが違います。処理を終了します。"}, s.Messages)
            ' A wrong super password ends with this one message and leaves no settings screen
            ' open.
            Assert.Equal(1, Application.OpenForms.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Leaving_the_postal_code_formats_it_and_fills_empty_address_lines()
        Using s As New Screen("INSERT INTO zipmf VALUES (1234567, '北海道札幌市', '中央区');")
            s.Key(Keys.F6)
            s.Enter("txtCD", "100")
            s.Enter("txtSI6", "1234567")
            ' Leaving the box formats 1234567 as 123-4567 and fills both empty address lines from
            ' zipmf.
            Assert.Equal("123-4567", s.Text("txtSI6"))
            Assert.Equal("北海道札幌市", s.Text("txtSI7"))
            Assert.Equal("中央区", s.Text("txtSI8"))
            s.Type("txtSI7", "札幌市北区")
            ' Entering the box again after the first line was typed over keeps the typed line,
            ' because only empty lines are filled.
            s.Enter("txtSI6")
            Assert.Equal("123-4567", s.Text("txtSI6"))
            Assert.Equal("札幌市北区", s.Text("txtSI7"))
            ' Four digits are refused and focus stays on the box.
            s.Enter("txtSI6", "1234")
            Assert.Equal("郵便番号は６桁以上です。", s.Messages.Last())
            Assert.Equal("txtSI6", s.Active())
            ' A blank postal code is passed with no message, and F3 on the postal box gives free mode.
            s.Enter("txtSI6", "")
            ' The count is still 1, so no new message showed, and Enter moves on to txtSI12.
            Assert.Equal(1, s.Messages.Count)
            Assert.Equal("txtSI12", s.Active())
            s.Type("txtSI6", "")
            s.Key(Keys.F3)
            ' F3 asks nothing: the mode label clears and focus goes back to the code box.
            Assert.Equal(1, s.Messages.Count)
            Assert.Equal("", s.Text("lbl処理区分"))
            Assert.Equal("txtCD", s.Active())
        End Using
    End Sub

    <Fact>
    Public Sub Unknown_postal_code_is_registered_on_the_postal_screen()
        Using s As New Screen()
            s.Key(Keys.F6)
            s.Enter("txtCD", "100")
            s.Enter("txtSI6", "7654321")
            ' 7654321 has no zipmf row, so a message shows and the entry goes on.
            Assert.Equal("郵便番号は未登録です。", s.Messages.Last())
            s.Type("txtSI7", "大阪府大阪市")
            s.KeyDown(Keys.ShiftKey Or Keys.Shift)
            ' Holding Shift after the failed lookup offers F8 to register the code.
            Assert.Contains("F8 郵便登録", s.FKeys())
            s.KeyUp(Keys.ShiftKey)
            s.Answer(Sub(f)
                         ' The registration screen gets the code with its hyphen and the first
                         ' line typed into txtSI7.
                         Assert.Equal("765-4321", f.Controls.Find("lblZip", True)(0).Text)
                         Assert.Equal("大阪府大阪市", f.Controls.Find("txtName1", True)(0).Text)
                         f.Controls.Find("txtName2", True)(0).Text = "北区梅田"
                         CType(f.Controls.Find("btnEntry", True)(0), Button).PerformClick()
                     End Sub, "frmH1060MT")
            ShiftKey(s, Keys.F8)
            ' The new zipmf row holds both lines as entered, and they come back into the address
            ' boxes.
            Assert.Equal("大阪府大阪市|北区梅田", Screen.Sql("SELECT nm1 || '|' || nm2 FROM zipmf WHERE cd = 7654321"))
            Assert.Equal("大阪府大阪市", s.Text("txtSI7"))
            Assert.Equal("北区梅田", s.Text("txtSI8"))
            s.KeyDown(Keys.ShiftKey Or Keys.Shift)
            ' Once the code is registered, F8 is no longer offered.
            Assert.DoesNotContain("郵便登録", s.FKeys())
            s.KeyUp(Keys.ShiftKey)
        End Using
    End Sub

End Class
