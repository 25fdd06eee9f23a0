Imports System.IO

''' <summary>
''' Tests drive the supplier screen through the Screen harness and check its opening state, its
''' stored screen-definition file, the Shift key set and the settings left behind by F1. Each test
''' opens its own Screen in a Using block. The definition file under AppDir/INI is shared between
''' tests: the first test deletes it so that it must be written again, and the second edits it and
''' then deletes it.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_shows_header_keys_and_fields_with_focus_on_the_supplier_code()
        ' Deleting the definition file first makes the Screen start without it, so the check after
        ' the Using block proves the file is written again.
        File.Delete(Path.Combine(Screen.AppDir, "INI", "H1208MT_仕入先ﾏｽﾀﾒﾝﾃ.xml"))
        Using s As New Screen()
            ' Joins the text of every control inside CntHP with "|" so the Contains checks can
            ' find the title, program id and the shop, terminal and staff line in any control
            ' order.
            Dim strHead As String = String.Join("|", s.Form.Controls.Find("CntHP", True)(0).Controls.Cast(Of Control).Select(Function(c) c.Text))
            Assert.Contains("仕入先マスタ メンテナンス", strHead)
            Assert.Contains("H1208MT", strHead)
            Assert.Contains("店舗番号: 1 端末番号: 1 担当者: 1 管理者", strHead)
            Assert.Equal("F1 終了|F3 中止|F5 フリー|F6 新規|F7 変更|F8 削除|F9 出力|F11 検索", s.FKeys())
            Assert.Equal("txtCD", s.Active())
            Assert.True(s.Box("txtNM").Visible)
            Assert.Equal("名称(漢字) :", s.Text("lblNM"))
            ' Level 0 rows (支払ｻｲﾄ遅れ月 and 日, 発注複税混在) stay hidden.
            Assert.False(s.Box("txtSI21").Visible)
            Assert.False(s.Box("txtHTAX").Visible)
        End Using
        Assert.True(File.Exists(Path.Combine(Screen.AppDir, "INI", "H1208MT_仕入先ﾏｽﾀﾒﾝﾃ.xml")))
    End Sub

    <Fact>
    Public Sub Start_reads_the_screen_definition_file_written_before()
        ' The empty Using block only makes sure the definition file exists before it is read and
        ' edited below.
        Using s As New Screen()
        End Using
        Dim strFile As String = Path.Combine(Screen.AppDir, "INI", "H1208MT_仕入先ﾏｽﾀﾒﾝﾃ.xml")
        Dim enc = Text.Encoding.GetEncoding("Shift_JIS")
        ' Rewriting the lblNM caption in the Shift_JIS file shows that the next Screen takes its
        ' label text from the file.
        File.WriteAllText(strFile, File.ReadAllText(strFile, enc).Replace("名称(漢字) :", "仕入先名 :"), enc)
        Using s As New Screen()
            Assert.Equal("仕入先名 :", s.Text("lblNM"))
        End Using
        File.Delete(strFile)
    End Sub

    <Fact>
    Public Sub Shift_shows_the_second_key_set_while_held()
        Using s As New Screen()
            ' KeyDown is given both ShiftKey and the Shift modifier flag, while KeyUp needs only
            ' ShiftKey to bring back the first key set.
            s.KeyDown(Keys.ShiftKey Or Keys.Shift)
            Assert.Equal("F1  担当者|F5  設定", s.FKeys())
            s.KeyUp(Keys.ShiftKey)
            Assert.StartsWith("F1 終了|F3 中止", s.FKeys())
        End Using
    End Sub

    <Fact>
    Public Sub F1_closes_and_the_settings_keep_staff_level_and_csv_path()
        ' The SQL raises every tanto row to level 3, and the setup lambda seeds staff "1" and a
        ' CSV path before the form opens.
        Using s As New Screen("UPDATE tanto SET level = 3;", Sub()
                                                                  Screen.SetSetting("Xml担当者", "1")
                                                                  Screen.SetSetting("XmlCSV_WRITE_PATHLast", "/tmp/H1208MT/前回")
                                                              End Sub)
            s.Key(Keys.F1)
            Assert.True(s.Form.IsDisposed)
        End Using
        ' Staff "1" comes back padded to five digits as "00001", the level is the 3 set in the
        ' table, and the CSV path is kept unchanged.
        Assert.Equal("00001", Screen.Settings("Xml担当者"))
        Assert.Equal("3", Screen.Settings("Xml担当Level"))
        Assert.Equal("/tmp/H1208MT/前回", Screen.Settings("XmlCSV_WRITE_PATHLast"))
    End Sub

End Class
