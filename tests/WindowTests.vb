Imports sports

''' <summary>The windows opened from Form1's menus: file editing, diary, calendar, help and version information.</summary>
Public Class WindowTests

    <Fact>
    Sub FileEdit_SavedEditsAppearInForm1()
        RunApp(Sub()
                   IO.File.WriteAllLines("data/jyakuten.txt", {"サーブ", "レシーブ"})
                   Dim main = StartMain()
                   Dim shownText As String = Nothing
                   WhenModal(Sub(shown)
                                 Dim editor = DirectCast(shown, fileedit)
                                 ' Selecting by item text fires L1_SelectedIndexChanged, which
                                 ' loads the file into T. The original text is captured before it
                                 ' is replaced.
                                 editor.L1.SelectedItem = "jyakuten.txt"
                                 shownText = editor.T.Text
                                 editor.T.Text = "サーブ改" & vbCrLf & "ブロック"
                                 ' Bhozon overwrites the selected file with T, and Button1 closes
                                 ' the editor. Only then does the menu click at 466 return.
                                 editor.Bhozon.PerformClick()
                                 editor.Button1.PerformClick()
                             End Sub)
                   main.編集ToolStripMenuItem.PerformClick()
                   Assert.Equal({"サーブ", "レシーブ"}, shownText.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries))
                   ' Form1 reloads jyakulis from the edited file, while mokulis keeps only its
                   ' first-start entry.
                   Assert.Equal({"サーブ改", "ブロック"}, main.jyakulis.Items.Cast(Of String)())
                   Assert.Equal({"目標"}, main.mokulis.Items.Cast(Of String)())
               End Sub)
    End Sub

    <Fact>
    Sub Diary_WrittenEntryIsSavedListedAndReadBack()
        RunApp(Sub()
                   Dim main = StartMain()
                   main.日記を書くToolStripMenuItem.PerformClick()
                   Dim diary = Global.sports.My.MyProject.Forms.nikki
                   diary.TextBox1.Text = "練習"
                   diary.writet.Text = "今日はよく動けた"
                   diary.button3.PerformClick()

                   ' The entry name is the date in yyyy-MM-dd followed by the title. The text is
                   ' saved under nikki, the title under nikki/dai, and the name is appended to
                   ' hi.txt and the combo box.
                   Dim entry As String = Format(Today, "yyyy-MM-dd") & "練習"
                   Assert.Equal({"今日はよく動けた"}, Lines("data/nikki/" & entry & ".txt"))
                   Assert.Equal({"練習"}, Lines("data/nikki/dai/" & entry & ".txt"))
                   Assert.Equal({entry}, Lines("data/nikki/hi.txt"))
                   Assert.Contains(entry, diary.ComboBox1.Items.Cast(Of String)())

                   ' readb switches to reading, and selecting the entry fills readt. TrimEnd drops
                   ' the line break that ends the saved text.
                   diary.readb.PerformClick()
                   diary.ComboBox1.SelectedItem = entry
                   Assert.Equal("今日はよく動けた", diary.readt.Text.TrimEnd())

                   ' A title with a slash cannot be saved, and a listed entry may have no file.
                   diary.writeb.PerformClick()
                   diary.TextBox1.Text = "1/2"
                   Assert.NotEmpty(MessageOf(AddressOf diary.button3.PerformClick))
                   ' The failed save adds nothing: hi.txt and the combo box still hold only the
                   ' first entry.
                   Assert.Equal({entry}, Lines("data/nikki/hi.txt"))
                   Assert.Equal(1, diary.ComboBox1.Items.Count)
                   diary.readb.PerformClick()
                   ' なし is added only to the list, with no file behind it. Selecting it shows a
                   ' message and leaves readt empty.
                   diary.ComboBox1.Items.Add("なし")
                   Assert.NotEmpty(MessageOf(Sub() diary.ComboBox1.SelectedItem = "なし"))
                   Assert.Equal("", diary.readt.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Calendar_AddsToEachListAndRemovesOnlyTheSelected()
        RunApp(Sub()
                   Dim main = StartMain()
                   main.ToolStripMenuItem1.PerformClick()
                   Dim cal = Global.sports.My.MyProject.Forms.calender
                   ' Entries are written as the date turned into a string in the current culture,
                   ' then a space, then the text. The expected values are built the same way.
                   Dim day As New Date(2026, 12, 20)
                   cal.C.SetDate(day)
                   cal.T1.Text = "県大会"
                   ' R1 sends the entry to siai.txt and L1, and R2 sends it to sonota.txt and L2.
                   cal.R1.Checked = True
                   cal.Button2.PerformClick()
                   cal.T1.Text = "ミーティング"
                   cal.R2.Checked = True
                   cal.Button2.PerformClick()
                   Assert.Equal({day & " 県大会"}, Lines("data/calender/siai.txt"))
                   Assert.Equal({day & " 県大会"}, cal.L1.Items.Cast(Of String)())
                   Assert.Equal({day & " ミーティング"}, Lines("data/calender/sonota.txt"))
                   Assert.Equal({day & " ミーティング"}, cal.L2.Items.Cast(Of String)())

                   ' With nothing selected in L1, Bs1 shows the message and L1 keeps its item.
                   Assert.Equal("選択されていません", MessageOf(AddressOf cal.Bs1.PerformClick))
                   Assert.Equal(1, cal.L1.Items.Count)
                   cal.L2.SelectedIndex = 0
                   ' Bs2 removes the selected L2 entry and rewrites sonota.txt empty, while
                   ' siai.txt keeps its line.
                   cal.Bs2.PerformClick()
                   Assert.Empty(cal.L2.Items)
                   Assert.Empty(Lines("data/calender/sonota.txt"))
                   Assert.Equal(1, Lines("data/calender/siai.txt").Length)
               End Sub)
    End Sub

    <Fact>
    Sub Help_EachTopicShowsItsFile()
        RunApp(Sub()
                   Dim main = StartMain()
                   main.使い方ToolStripMenuItem.PerformClick()
                   Dim helpForm = Global.sports.My.MyProject.Forms.help
                   ' The list holds six topics, and each topic name N is shown from
                   ' data/help/N.txt.
                   Assert.Equal(6, helpForm.L1.Items.Count)
                   For i = 0 To helpForm.L1.Items.Count - 1
                       helpForm.L1.SelectedIndex = i
                       Dim expected = IO.File.ReadAllText("data/help/" & helpForm.L1.Text & ".txt")
                       Assert.NotEmpty(expected)
                       ' Line endings are made the same on both sides before comparing, so only
                       ' the text itself must match.
                       Assert.Equal(expected.Replace(vbCrLf, vbLf), helpForm.T.Text.Replace(vbCrLf, vbLf))
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub Version_ShowsAssemblyTitleAndVersion()
        RunApp(Sub()
                   Dim main = StartMain()
                   main.バージョン情報ToolStripMenuItem.PerformClick()
                   Dim about = Global.sports.My.MyProject.Forms.AboutBox1
                   Assert.True(about.Visible)
                   ' AboutBox1_Load takes these values from the assembly information. The version
                   ' label is バージョン followed by the four-part Version string.
                   Assert.Equal("sports master", about.LabelTitle.Text)
                   Assert.Equal("バージョン 1.0.0.0", about.LabelVersion.Text)
                   Assert.StartsWith("目標", about.TextBoxDescription.Text)
               End Sub)
    End Sub
End Class
