''' <summary>
''' Checks a first start and then a second start in one working copy. The first start writes
''' kazu.txt from today's date and fills Form1's lists from the data files. The second start finds
''' that file and leaves every control enabled.
''' </summary>
Public Class StartTests

    <Fact>
    Sub FirstRunStoresTodayAndLoadsData_SecondRunStaysOpen()
        RunApp(Sub()
                   IO.File.WriteAllLines("data/jyakuten.txt", {"サーブ", "レシーブ"})
                   IO.File.WriteAllLines("data/ren-syu.txt", {"☆素振り"})
                   Dim main = StartMain()
                   ' Each of the three lines comes from today's year, month or day by its own
                   ' formula; for example, day 5 gives 5 * 4321 + 100 = 21705.
                   Assert.Equal({CStr(Today.Year * 12 + 100), CStr(Today.Month * 1234 + 100), CStr(Today.Day * 4321 + 100)}, Lines("data/kazu.txt"))
                   Assert.Equal("目標", main.mokuhyou.Text)
                   Assert.Equal("追記", main.tuiki.Text)
                   Assert.Equal({"目標"}, main.mokulis.Items.Cast(Of String)())
                   Assert.Equal({"サーブ", "レシーブ"}, main.jyakulis.Items.Cast(Of String)())
                   Assert.Equal({"☆素振り"}, main.renlis.Items.Cast(Of String)())
                   main.Close()

                   main = StartMain()
                   Assert.True(main.MenuStrip1.Enabled And main.panel1.Enabled And main.Button1.Enabled And main.Button2.Enabled And main.Button3.Enabled And main.Button10.Enabled)
                   ' The second start reads the stored date and adds no fourth line, so the file
                   ' still holds exactly three lines.
                   Assert.Equal(3, Lines("data/kazu.txt").Length)
               End Sub)
    End Sub
End Class
