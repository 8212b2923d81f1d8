''' <summary>The goal, weak-point and practice-menu panels of the main window, and saving on close.</summary>
Public Class PanelTests

    <Fact>
    Sub Goals_SetCopyBackAndRemove()
        RunApp(Sub()
                   Dim main = StartMain()
                   ' Bmsettei copies both text boxes into the labels and writes them as the two
                   ' lines of data.txt. It also appends the goal to mokulis and mokuhyou.txt,
                   ' which start with the single entry 目標.
                   main.Button2.PerformClick()
                   main.sinmoku.Text = "全国大会"
                   main.tuikiran.Text = "毎日練習"
                   main.Bmsettei.PerformClick()
                   Assert.Equal("全国大会", main.mokuhyou.Text)
                   Assert.Equal("毎日練習", main.tuiki.Text)
                   Assert.Equal({"全国大会", "毎日練習"}, Lines("data/data.txt"))
                   Assert.Equal({"目標", "全国大会"}, main.mokulis.Items.Cast(Of String)())
                   Assert.Equal({"目標", "全国大会"}, Lines("data/mokuhyou.txt"))

                   ' With tuikiran emptied, Bmtuiki refills it from the tuiki label.
                   main.tuikiran.Text = ""
                   main.Bmtuiki.PerformClick()
                   Assert.Equal("毎日練習", main.tuikiran.Text)
                   ' Bmzenmoku copies the selected history entry back into sinmoku.
                   main.mokulis.SelectedIndex = 0
                   main.Bmzenmoku.PerformClick()
                   Assert.Equal("目標", main.sinmoku.Text)

                   ' With no selection, Bmsakujyo only shows the message and removes nothing.
                   main.mokulis.SelectedIndex = -1
                   Assert.Equal("選択されていません", MessageOf(AddressOf main.Bmsakujyo.PerformClick))
                   Assert.Equal(2, main.mokulis.Items.Count)
                   main.mokulis.SelectedIndex = 0
                   main.Bmsakujyo.PerformClick()
                   Assert.Equal({"全国大会"}, main.mokulis.Items.Cast(Of String)())

                   ' After the last history entry is removed, Bmtuiki still restores the text, so
                   ' it relies on the label and not on the list.
                   main.mokulis.SelectedIndex = 0
                   main.Bmsakujyo.PerformClick()
                   main.tuikiran.Text = ""
                   main.Bmtuiki.PerformClick()
                   Assert.Equal("毎日練習", main.tuikiran.Text)
               End Sub)
    End Sub

    <Fact>
    Sub WeakPoints_AddChangeMoveUpAndRemoveKeepDetailsAligned()
        RunApp(Sub()
                   Dim main = StartMain()
                   ' Each add selects the new item, as the SelectedIndex of 2 after three adds
                   ' shows, so Bjhenkou stores the detail against the item just added.
                   For Each name In {"サーブ", "レシーブ", "スパイク"}
                       main.sinjyaku.Text = name
                       main.Bjtuika.PerformClick()
                       main.sinkai.Text = name & "の改善"
                       main.Bjhenkou.PerformClick()
                   Next
                   Assert.Equal({"サーブ", "レシーブ", "スパイク"}, Lines("data/jyakuten.txt"))
                   Assert.Equal(2, main.jyakulis.SelectedIndex)
                   main.jyakulis.SelectedIndex = 1
                   Assert.Equal("レシーブの改善", main.sinkai.Text)

                   ' Bju moves the selected item up one place and rewrites jyakuten.txt. The
                   ' selection and the stored detail move with the item: index 1 goes to 0, and
                   ' the detail of サーブ now sits at 1.
                   main.Bju.PerformClick()
                   Assert.Equal({"レシーブ", "サーブ", "スパイク"}, main.jyakulis.Items.Cast(Of String)())
                   Assert.Equal({"レシーブ", "サーブ", "スパイク"}, Lines("data/jyakuten.txt"))
                   Assert.Equal(0, main.jyakulis.SelectedIndex)
                   Assert.Equal("レシーブの改善", main.sinkai.Text)
                   main.jyakulis.SelectedIndex = 1
                   Assert.Equal("サーブの改善", main.sinkai.Text)

                   ' After index 0 is removed, the details shift with the names. スパイク, formerly at
                   ' 2, is now at 1 and still shows its own detail.
                   main.jyakulis.SelectedIndex = 0
                   main.Bjremove.PerformClick()
                   Assert.Equal({"サーブ", "スパイク"}, Lines("data/jyakuten.txt"))
                   main.jyakulis.SelectedIndex = 1
                   Assert.Equal("スパイクの改善", main.sinkai.Text)
               End Sub)
    End Sub

    <Fact>
    Sub PracticeMenu_AddWithMarksChangeMoveDownAndRemoveKeepDetailsAligned()
        RunApp(Sub()
                   Dim main = StartMain()
                   main.Button10.PerformClick()
                   ' Each radio button marks the new entry with its own prefix: ier gives ☆, sotor
                   ' gives ○ and tar gives ◇. The saved names in ren-syu.txt carry these prefixes.
                   For Each entry In {(main.ier, "素振り"), (main.sotor, "ランニング"), (main.tar, "ストレッチ")}
                       entry.Item1.Checked = True
                       main.sinren.Text = entry.Item2
                       main.Brtuika.PerformClick()
                       main.rensyuu.Text = entry.Item2 & "の詳細"
                       main.Brhenkou.PerformClick()
                   Next
                   Assert.Equal({"☆素振り", "○ランニング", "◇ストレッチ"}, Lines("data/ren-syu.txt"))

                   main.renlis.SelectedIndex = 0
                   ' Brd moves the selected entry down one place. The file, the selection and the
                   ' detail follow it from index 0 to index 1.
                   main.Brd.PerformClick()
                   Assert.Equal({"○ランニング", "☆素振り", "◇ストレッチ"}, Lines("data/ren-syu.txt"))
                   Assert.Equal(1, main.renlis.SelectedIndex)
                   Assert.Equal("素振りの詳細", main.rensyuu.Text)

                   main.renlis.SelectedIndex = 0
                   ' Removing index 0 drops ○ランニング from the list and the file alike. ストレッチ moves
                   ' up to index 1 and keeps its own detail.
                   main.Brremove.PerformClick()
                   Assert.Equal({"☆素振り", "◇ストレッチ"}, main.renlis.Items.Cast(Of String)())
                   Assert.Equal({"☆素振り", "◇ストレッチ"}, Lines("data/ren-syu.txt"))
                   main.renlis.SelectedIndex = 1
                   Assert.Equal("ストレッチの詳細", main.rensyuu.Text)
               End Sub)
    End Sub

    <Fact>
    Sub ClosingSavesDetailsAndGoalHistory_NextStartShowsThem()
        RunApp(Sub()
                   Dim main = StartMain()
                   main.sinjyaku.Text = "サーブ"
                   main.Bjtuika.PerformClick()
                   main.sinkai.Text = "トスを高く"
                   main.Bjhenkou.PerformClick()
                   main.Button10.PerformClick()
                   main.sinren.Text = "壁打ち"
                   main.Brtuika.PerformClick()
                   main.rensyuu.Text = "100回"
                   main.Brhenkou.PerformClick()
                   main.Button2.PerformClick()
                   main.mokulis.SelectedIndex = 0
                   main.Bmsakujyo.PerformClick()
                   ' Closing through the 終了 item saves kaizen.txt and ren-syo.txt with 501 lines
                   ' each, even though only one item exists. The first line of each holds that
                   ' item's detail.
                   main.終了ToolStripMenuItem.PerformClick()

                   Dim kaizen = Lines("data/kaizen.txt")
                   Assert.Equal(501, kaizen.Length)
                   Assert.Equal("トスを高く", kaizen(0))
                   Dim rensyo = Lines("data/ren-syo.txt")
                   Assert.Equal(501, rensyo.Length)
                   Assert.Equal("100回", rensyo(0))
                   ' Removing the only history entry leaves mokuhyou.txt empty. The next start
                   ' then shows no entry at all, not the 目標 default that a first start shows.
                   Assert.Empty(Lines("data/mokuhyou.txt"))

                   ' The default instance gives a new Form1 after the close, so Form1_Load reads
                   ' the saved files again.
                   main = StartMain()
                   Assert.Empty(main.mokulis.Items)
                   main.jyakulis.SelectedIndex = 0
                   Assert.Equal("トスを高く", main.sinkai.Text)
                   main.renlis.SelectedIndex = 0
                   Assert.Equal("100回", main.rensyuu.Text)
               End Sub)
    End Sub
End Class
