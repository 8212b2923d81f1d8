'sports master　sports master　sports master　sports master　sports master　sports master　sports master　sports master　sports master　sports master　sports master　sports master　sports master　sports master　sports master　sports master　sports master
Public Class Form1
    ''' <summary>
    ''' Improvement notes, one per weakness. Slot n belongs to the weakness at position n in
    ''' jyakulis. There are 501 slots (0 to 500), and kaizen.txt is read and written as exactly 501
    ''' lines.
    ''' </summary>
    Dim kaizen(500) As String '改善法
    ''' <summary>
    ''' Practice details, one per menu entry. Slot n belongs to the entry at position n in renlis.
    ''' Like kaizen, it is read and written to ren-syo.txt as exactly 501 lines.
    ''' </summary>
    Dim rensyu(500) As String '練習メニュー
    ''' <summary>
    ''' Shared loop counter used by Load, FormClosing, the remove and reorder handlers and the edit
    ''' menu. Inside Load's Else branch, a local array also named i hides it.
    ''' </summary>
    Dim i As Short
    ''' <summary>
    ''' Swap buffer. space(0) holds the value being swapped or shifted. space(1) keeps the removed
    ''' index, stored as a string, while the list shrinks.
    ''' </summary>
    Dim space(2) As String '入れ替え用

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim kazu(3) As Object
        ' Reads up to four lines. Missing lines come back as Nothing, and Nothing compares equal
        ' to an empty string, so a blank or empty file takes the first-run branch.
        Dim ref_1 As New System.IO.StreamReader(".\data\kazu.txt")
        kazu(0) = ref_1.ReadLine() '年の数
        kazu(1) = ref_1.ReadLine() '月の数
        kazu(2) = ref_1.ReadLine() '日の数
        kazu(3) = ref_1.ReadLine() '決まった数
        ref_1.Close()

        ' On first run, today's date is stored as three encoded numbers and no fourth line is
        ' written. For example, 2024-03-05 is written as 24388, 3802 and 21705.
        If kazu(0) = "" Then '初めての場合の初期設定「日記を読むとき学科やっていると間違える特徴とうまい具合」
            Dim kaki As New System.IO.StreamWriter(".\data\kazu.txt")
            kaki.WriteLine(Year(Now) * 12 + 100)
            kaki.WriteLine(Month(Now) * 1234 + 100)
            kaki.WriteLine(Day(Now) * 4321 + 100)
            kaki.Close()
        Else
            Dim j(3) As Object
            Dim i(3) As Object
            j(0) = Year(Now) : j(1) = Month(Now) : j(2) = Day(Now)
            ' Reverses the first-run encoding. For example, (24388-100)/12 = 2024. The / operator
            ' yields a Double, so the month comes out as 3.0, which still matches Case 3 below.
            i(0) = (kazu(0) - 100) / 12 : i(1) = (kazu(1) - 100) / 1234 : i(2) = (kazu(2) - 100) / 4321
            '閏年
            Select Case i(1)
                ' Turns the stored date into a day count from 2000 that ignores leap days. Each
                ' Case adds the days before that month in a 365-day year. For example, 2024-03-05
                ' gives 24*365+59+5 = 8824.
                Case 1
                    i(3) = (i(0) - 2000) * 365 + i(2)
                Case 2
                    i(3) = (i(0) - 2000) * 365 + 31 + i(2)
                Case 3
                    i(3) = (i(0) - 2000) * 365 + 59 + i(2)
                Case 4
                    i(3) = (i(0) - 2000) * 365 + 90 + i(2)
                Case 5
                    i(3) = (i(0) - 2000) * 365 + 120 + i(2)
                Case 6
                    i(3) = (i(0) - 2000) * 365 + 151 + i(2)
                Case 7
                    i(3) = (i(0) - 2000) * 365 + 181 + i(2)
                Case 8
                    i(3) = (i(0) - 2000) * 365 + 212 + i(2)
                Case 9
                    i(3) = (i(0) - 2000) * 365 + 243 + i(2)
                Case 10
                    i(3) = (i(0) - 2000) * 365 + 273 + i(2)
                Case 11
                    i(3) = (i(0) - 2000) * 365 + 304 + i(2)
                Case 12
                    i(3) = (i(0) - 2000) * 365 + 334 + i(2)
            End Select
            Select Case j(1)
                ' The same day count for today's date, so the two values can be subtracted.
                Case 1
                    j(3) = (j(0) - 2000) * 365 + j(2)
                Case 2
                    j(3) = (j(0) - 2000) * 365 + 31 + j(2)
                Case 3
                    j(3) = (j(0) - 2000) * 365 + 59 + j(2)
                Case 4
                    j(3) = (j(0) - 2000) * 365 + 90 + j(2)
                Case 5
                    j(3) = (j(0) - 2000) * 365 + 120 + j(2)
                Case 6
                    j(3) = (j(0) - 2000) * 365 + 151 + j(2)
                Case 7
                    j(3) = (j(0) - 2000) * 365 + 181 + j(2)
                Case 8
                    j(3) = (j(0) - 2000) * 365 + 212 + j(2)
                Case 9
                    j(3) = (j(0) - 2000) * 365 + 243 + j(2)
                Case 10
                    j(3) = (j(0) - 2000) * 365 + 273 + j(2)
                Case 11
                    j(3) = (j(0) - 2000) * 365 + 304 + j(2)
                Case 12
                    j(3) = (j(0) - 2000) * 365 + 334 + j(2)
            End Select
            ' When the fourth line equals this fixed string, no date check is made and the form
            ' stays fully enabled.
            If kazu(3) = "rtgrjwapoigjeragnhoerhrea" Then
            Else
                ' Passes only when today is 0 to 7 days after the stored date. For example, stored
                ' 8824 and today 8831 gives 7, which passes. Today 8832 gives 8, which falls
                ' through to the lock below.
                If (j(3) - i(3)) <= 7 And (j(3) - i(3)) >= 0 Then '7日ごとに繰りかえし(日付補正「ワイルドカード」を利用)
                Else
                    ' Shows the form before the modal dialog so it is visible behind it. The
                    ' navigation controls are then disabled while Dialog2 is open.
                    Me.Show()
                    MenuStrip1.Enabled = False
                    panel1.Enabled = False
                    Button1.Enabled = False
                    Button2.Enabled = False
                    Button3.Enabled = False
                    Button10.Enabled = False
                    Dialog2.ShowDialog()
                    Dim test(3) As Object
                    ' Rereads the file after Dialog2 closes. The controls are re-enabled only if
                    ' the fourth line now equals the fixed string. Otherwise they stay disabled
                    ' for the rest of the session.
                    Dim ref_twice As New System.IO.StreamReader(".\data\kazu.txt")
                    test(0) = ref_twice.ReadLine() '年の数
                    test(1) = ref_twice.ReadLine() '月の数
                    test(2) = ref_twice.ReadLine() '日の数
                    test(3) = ref_twice.ReadLine() '決まった数
                    ref_twice.Close()
                    If test(3) = "rtgrjwapoigjeragnhoerhrea" Then
                        MenuStrip1.Enabled = True
                        panel1.Enabled = True
                        Button1.Enabled = True
                        Button2.Enabled = True
                        Button3.Enabled = True
                        Button10.Enabled = True
                    End If
                End If
            End If
        End If

        ' Same start view as Button1_Click: the weakness panel is shown and the other two panels
        ' are hidden.
        da.Text = "技術＆弱点" '文字列一致
        panemoku.Visible = False
        panejyaku.Visible = True
        paneren.Visible = False

        ' Pressing Enter on this panel triggers Bjhenkou. Each panel switch below sets its own
        ' AcceptButton.
        AcceptButton = Bjhenkou

        '目標ファイルの読み出し・・・・・・・・・・・・・・・・
        Dim ref As New System.IO.StreamReader(".\data\data.txt")
        ' data.txt holds two lines: the current goal, then its supplementary text.
        mokuhyou.Text = ref.ReadLine()
        tuiki.Text = ref.ReadLine()
        ref.Close()
        '前の目標ファイル操作・・・・・・・・・・・・・・・・・
        Dim ref2 As New System.IO.StreamReader(".\data\mokuhyou.txt")
        ' Reads every line of mokuhyou.txt into the past-goals list.
        Do Until ref2.EndOfStream
            mokulis.Items.Add(ref2.ReadLine())
        Loop
        ref2.Close()
        '弱点ファイルの読み出し・・・・・・・・・・・・・・・・
        Dim jyakuten As New System.IO.StreamReader(".\data\jyakuten.txt")
        Do Until jyakuten.EndOfStream
            jyakulis.Items.Add(jyakuten.ReadLine())
        Loop
        jyakuten.Close()

        '弱点に関連した改善点の読み出し・・・・・・・・・・・
        Dim kaizenten As New System.IO.StreamReader(".\data\kaizen.txt")
        ' Always reads 501 lines. Lines past the end of the file become Nothing, so the slots
        ' beyond the file's length hold Nothing.
        For i = 0 To 500
            kaizen(i) = kaizenten.ReadLine()
        Next
        kaizenten.Close()
        '練習メニューの読み出し（弱点ファイルと同番号）・・・
        Dim rensyuu As New System.IO.StreamReader(".\data\ren-syu.txt")
        ' This local StreamReader shares its name with the rensyuu text box. Inside Load, rensyuu
        ' refers to the reader.
        Do Until rensyuu.EndOfStream
            renlis.Items.Add(rensyuu.ReadLine())
        Loop
        rensyuu.Close()

        '練習内容・・・・・・・・・・・・・・・・・・・・・・・
        Dim rensyo As New System.IO.StreamReader(".\data\ren-syo.txt")
        ' Mirrors the kaizen read so that rensyu slots line up with renlis positions.
        For i = 0 To 500
            rensyu(i) = rensyo.ReadLine()
        Next
        rensyo.Close()

    End Sub

    ''' <summary>
    ''' Saves the in-memory state that no other handler writes on each change: the kaizen and rensyu
    ''' arrays, and mokulis, so goal deletions persist. jyakuten.txt and ren-syu.txt are not written
    ''' here because every list change rewrites them immediately.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim jyaku_kai As New System.IO.StreamWriter(".\data\kaizen.txt", False)
        For i = 0 To 500
            jyaku_kai.WriteLine(kaizen(i))
        Next
        jyaku_kai.Close()
        Dim jyaku_ren As New System.IO.StreamWriter(".\data\ren-syo.txt", False)
        For i = 0 To 500
            jyaku_ren.WriteLine(rensyu(i))
        Next
        jyaku_ren.Close()
        ' This local writer hides the mokuhyou label for the rest of the method.
        Dim mokuhyou As New System.IO.StreamWriter(".\data\mokuhyou.txt", False)
        i = 0
        ' Writes each past goal in list order. An empty list leaves the file empty.
        Do Until i = mokulis.Items.Count
            mokuhyou.WriteLine(mokulis.Items(i).ToString)
            i = i + 1
        Loop
        mokuhyou.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Shows the nikki form without changing which of its panels is visible.
        nikki.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Switches to the goal panel, where Enter triggers Bmsettei.
        da.Text = "目標設定"
        panemoku.Visible = True
        panejyaku.Visible = False
        paneren.Visible = False

        AcceptButton = Bmsettei
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        da.Text = "技術＆弱点"
        panemoku.Visible = False
        panejyaku.Visible = True
        paneren.Visible = False

        AcceptButton = Bjhenkou

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Switches to the practice-menu panel, where Enter triggers Brhenkou.
        da.Text = "練習メニュー"
        panemoku.Visible = False
        panejyaku.Visible = False
        paneren.Visible = True

        AcceptButton = Brhenkou

    End Sub

    Private Sub Bmsettei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bmsettei.Click
        ' Makes the typed goal current. data.txt is overwritten with the two lines, the goal is
        ' also appended to the past-goals list and to mokuhyou.txt, so it survives even without a
        ' clean close.
        mokuhyou.Text = sinmoku.Text
        tuiki.Text = tuikiran.Text
        Dim kaki As New System.IO.StreamWriter(".\data\data.txt")
        kaki.WriteLine(mokuhyou.Text)
        kaki.WriteLine(tuiki.Text)
        kaki.Close()

        mokulis.Items.Add(sinmoku.Text)
        Dim kaki2 As New System.IO.StreamWriter(".\data\mokuhyou.txt", True)
        kaki2.WriteLine(mokuhyou.Text)
        kaki2.Close()

    End Sub

    Private Sub Bmtuiki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bmtuiki.Click
        ' Copies the current supplementary text into the edit box. It also selects the first past
        ' goal when one exists, so Bmzenmoku has a selection to copy.
        tuikiran.Text = tuiki.Text
        If mokulis.Items.Count > 0 Then mokulis.SelectedIndex = 0
    End Sub

    Private Sub Bmzenmoku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bmzenmoku.Click
        ' Copies the selected past goal's text into the new-goal box. With no selection, the list
        ' text is empty.
        sinmoku.Text = mokulis.Text
    End Sub

    Private Sub Bmsakujyo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bmsakujyo.Click
        Try
            ' With nothing selected, SelectedIndex is -1 and RemoveAt throws, which is caught to
            ' show the message. The removal reaches mokuhyou.txt only when the form closes or the
            ' edit menu rewrites the file.
            mokulis.Items.RemoveAt(mokulis.SelectedIndex)
        Catch
            MsgBox("選択されていません")
        End Try
    End Sub

    Private Sub Bjtuika_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bjtuika.Click
        ' The new weakness is appended to jyakuten.txt and to the list. Selecting it fires
        ' jyakulis_SelectedIndexChanged, which loads whatever kaizen holds at that index into
        ' sinkai.
        Dim kijyaku As New System.IO.StreamWriter(".\data\jyakuten.txt", True)
        kijyaku.WriteLine(sinjyaku.Text)
        kijyaku.Close()
        jyakulis.Items.Add(sinjyaku.Text)
        jyakulis.SelectedIndex = (jyakulis.Items.Count - 1)
        sinjyaku.Text = ""
    End Sub

    Private Sub Bjhenkou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bjhenkou.Click
        If jyakulis.SelectedIndex = -1 Then
            Exit Sub
        End If
        ' Changes only the in-memory note for the selected weakness. It is written to kaizen.txt
        ' on close or through the edit menu.
        kaizen(jyakulis.SelectedIndex) = sinkai.Text '変更
    End Sub

    Private Sub jyakulis_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jyakulis.SelectedIndexChanged
        Try
            ' When the selection is cleared, the index is -1, the array access throws, and the
            ' handler simply returns.
            sinkai.Text = kaizen(jyakulis.SelectedIndex)
        Catch
            Exit Sub
        End Try
    End Sub
    Private Sub Bju_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bju.Click
        ' Runs only when an item below the top is selected. For example, with index 3 selected,
        ' items 2 and 3 swap, kaizen(2) and kaizen(3) swap, and the selection moves to 2.
        If Not jyakulis.SelectedIndex = -1 And Not jyakulis.SelectedIndex = 0 Then
            space(0) = jyakulis.Items(jyakulis.SelectedIndex)
            jyakulis.Items.Item(jyakulis.SelectedIndex) = jyakulis.Items.Item(jyakulis.SelectedIndex - 1)
            jyakulis.Items.Item(jyakulis.SelectedIndex - 1) = space(0)

            ' Rewrites the whole weakness file so its line order matches the list.
            Dim kijyaku As New System.IO.StreamWriter(".\data\jyakuten.txt", False)
            For i = 0 To jyakulis.Items.Count - 1
                kijyaku.WriteLine(jyakulis.Items(i))
            Next
            kijyaku.Close()

            ' The notes are swapped before the selection moves. The SelectedIndexChanged fired by
            ' the next step then shows the note that travelled with the item.
            space(0) = kaizen(jyakulis.SelectedIndex)
            kaizen(jyakulis.SelectedIndex) = kaizen(jyakulis.SelectedIndex - 1)
            kaizen(jyakulis.SelectedIndex - 1) = space(0)

            jyakulis.SelectedIndex = jyakulis.SelectedIndex - 1
        End If
    End Sub

    Private Sub Bjd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bjd.Click
        ' Mirror of Bju_Click that moves the item down. It is blocked on the last item, so the
        ' index never goes past the end.
        If Not jyakulis.SelectedIndex = -1 And Not jyakulis.SelectedIndex = jyakulis.Items.Count - 1 Then
            space(0) = jyakulis.Items(jyakulis.SelectedIndex)
            jyakulis.Items.Item(jyakulis.SelectedIndex) = jyakulis.Items.Item(jyakulis.SelectedIndex + 1)
            jyakulis.Items.Item(jyakulis.SelectedIndex + 1) = space(0)

            Dim kijyaku As New System.IO.StreamWriter(".\data\jyakuten.txt", False)
            For i = 0 To jyakulis.Items.Count - 1
                kijyaku.WriteLine(jyakulis.Items(i))
            Next
            kijyaku.Close()

            ' Swaps the notes before the selection changes, for the same reason as in Bju_Click.
            space(0) = kaizen(jyakulis.SelectedIndex)
            kaizen(jyakulis.SelectedIndex) = kaizen(jyakulis.SelectedIndex + 1)
            kaizen(jyakulis.SelectedIndex + 1) = space(0)
            jyakulis.SelectedIndex = jyakulis.SelectedIndex + 1
        End If
    End Sub

    Private Sub Bjremove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bjremove.Click
        ' Keeps the notes aligned after a removal by shifting every later note up one slot and
        ' blanking the freed last slot.
        If Not jyakulis.SelectedIndex = -1 Then '選択されているとき
            space(1) = jyakulis.SelectedIndex
            jyakulis.Items.RemoveAt(jyakulis.SelectedIndex)
            Dim kijyaku As New System.IO.StreamWriter(".\data\jyakuten.txt", False)
            For i = 0 To jyakulis.Items.Count - 1
                kijyaku.WriteLine(jyakulis.Items(i))
            Next
            kijyaku.Close()
            ' For example, 5 items with index 1 removed leaves 4 items. The loop copies slots 2, 3
            ' and 4 into 1, 2 and 3, then slot 4 is set to "". Removing the last item skips the
            ' loop and blanks that slot.
            For i = space(1) To jyakulis.Items.Count - 1
                space(0) = kaizen(i + 1)
                kaizen(i) = space(0)
            Next
            kaizen(jyakulis.Items.Count) = ""
        End If

    End Sub
    '練習の追加(ren-syu.txt)
    Private Sub Brtuika_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Brtuika.Click
        ' Prefixes a marker according to the checked option: ier gives ☆, sotor gives ○, tar gives
        ' ◇. With none checked, no marker is added.
        If ier.Checked Then
            sinren.Text = "☆" & sinren.Text
        ElseIf sotor.Checked Then
            sinren.Text = "○" & sinren.Text
        ElseIf tar.Checked Then
            sinren.Text = "◇" & sinren.Text
        End If

        ' Appends to ren-syu.txt and to the list. Selecting the new entry loads its rensyu slot
        ' into the rensyuu text box.
        Dim rensyuu As New System.IO.StreamWriter(".\data\ren-syu.txt", True)
        rensyuu.WriteLine(sinren.Text)
        rensyuu.Close()

        renlis.Items.Add(sinren.Text)
        renlis.SelectedIndex = (renlis.Items.Count - 1)
        sinren.Text = ""
    End Sub

    Private Sub Brhenkou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Brhenkou.Click
        If renlis.SelectedIndex = -1 Then
            Exit Sub
        End If
        ' Stores the detail text in memory only. ren-syo.txt is written on close or through the
        ' edit menu.
        rensyu(renlis.SelectedIndex) = rensyuu.Text
    End Sub

    Private Sub renlis_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles renlis.SelectedIndexChanged
        Try
            ' A cleared selection gives index -1, and the resulting exception is swallowed.
            rensyuu.Text = rensyu(renlis.SelectedIndex)
        Catch
            Exit Sub
        End Try
    End Sub

    Private Sub Bru_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bru.Click
        ' Same as Bju_Click for the practice menu. The list swap is saved to ren-syu.txt, and the
        ' rensyu slots are swapped before the selection moves up.
        If Not renlis.SelectedIndex = -1 And Not renlis.SelectedIndex = 0 Then
            space(0) = renlis.Items(renlis.SelectedIndex)
            renlis.Items.Item(renlis.SelectedIndex) = renlis.Items.Item(renlis.SelectedIndex - 1)
            renlis.Items.Item(renlis.SelectedIndex - 1) = space(0)

            Dim kijyaku As New System.IO.StreamWriter(".\data\ren-syu.txt", False)
            For i = 0 To renlis.Items.Count - 1
                kijyaku.WriteLine(renlis.Items(i))
            Next
            kijyaku.Close()

            space(0) = rensyu(renlis.SelectedIndex)
            rensyu(renlis.SelectedIndex) = rensyu(renlis.SelectedIndex - 1)
            rensyu(renlis.SelectedIndex - 1) = space(0)

            renlis.SelectedIndex = renlis.SelectedIndex - 1
        End If
    End Sub

    Private Sub Brd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Brd.Click
        ' Same as Bjd_Click for the practice menu. It is blocked on the last entry.
        If Not renlis.SelectedIndex = -1 And Not renlis.SelectedIndex = renlis.Items.Count - 1 Then
            space(0) = renlis.Items(renlis.SelectedIndex)
            renlis.Items.Item(renlis.SelectedIndex) = renlis.Items.Item(renlis.SelectedIndex + 1)
            renlis.Items.Item(renlis.SelectedIndex + 1) = space(0)

            Dim kijyaku As New System.IO.StreamWriter(".\data\ren-syu.txt", False)
            For i = 0 To renlis.Items.Count - 1
                kijyaku.WriteLine(renlis.Items(i))
            Next
            kijyaku.Close()

            space(0) = rensyu(renlis.SelectedIndex)
            rensyu(renlis.SelectedIndex) = rensyu(renlis.SelectedIndex + 1)
            rensyu(renlis.SelectedIndex + 1) = space(0)
            renlis.SelectedIndex = renlis.SelectedIndex + 1
        End If
    End Sub

    Private Sub Brremove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Brremove.Click
        If Not renlis.SelectedIndex = -1 Then '選択されているとき
            ' Same shifting as Bjremove_Click, so each rensyu slot stays paired with its renlis
            ' position after the removal.
            space(1) = renlis.SelectedIndex
            renlis.Items.RemoveAt(renlis.SelectedIndex)
            Dim kijyaku As New System.IO.StreamWriter(".\data\ren-syu.txt", False)
            For i = 0 To renlis.Items.Count - 1
                kijyaku.WriteLine(renlis.Items(i))
            Next
            kijyaku.Close()
            For i = space(1) To renlis.Items.Count - 1
                space(0) = rensyu(i + 1)
                rensyu(i) = space(0)
            Next
            rensyu(renlis.Items.Count) = ""
        End If

    End Sub

    Private Sub 終了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem.Click
        ' Closing runs Form1_FormClosing, which saves the in-memory data.
        Me.Close()
    End Sub

    Private Sub 日記を書くToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 日記を書くToolStripMenuItem.Click
        ' Opens the nikki form with writep shown and readp hidden.
        nikki.writep.Visible = True
        nikki.readp.Visible = False
        nikki.Show()
    End Sub

    Private Sub 日記を読むToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 日記を読むToolStripMenuItem.Click
        nikki.Show()
    End Sub

    Private Sub バージョン情報ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub 編集ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 編集ToolStripMenuItem.Click
        ' Flushes the in-memory notes, details and past goals to disk first, so the fileedit
        ' dialog sees the current data.
        Dim jyaku_kai As New System.IO.StreamWriter(".\data\kaizen.txt", False)
        For i = 0 To 500
            jyaku_kai.WriteLine(kaizen(i))
        Next
        jyaku_kai.Close()
        Dim jyaku_ren As New System.IO.StreamWriter(".\data\ren-syo.txt", False)
        For i = 0 To 500
            jyaku_ren.WriteLine(rensyu(i))
        Next
        jyaku_ren.Close()
        Dim kakimoku As New System.IO.StreamWriter(".\data\mokuhyou.txt", False)
        i = 0
        Do Until i = mokulis.Items.Count
            kakimoku.WriteLine(mokulis.Items(i).ToString)
            i = i + 1
        Loop
        kakimoku.Close()
        ' Modal, so the reload below runs only after the dialog closes and picks up any edits made
        ' there.
        fileedit.ShowDialog()

        ' The lists are cleared before reloading so entries are not duplicated. The reload repeats
        ' Load's file reads, so a change to any file format must be made in both places.
        mokulis.Items.Clear()
        renlis.Items.Clear()
        jyakulis.Items.Clear()
        '目標ファイルの読み出し・・・・・・・・・・・・・・・・
        Dim ref As New System.IO.StreamReader(".\data\data.txt")
        mokuhyou.Text = ref.ReadLine()
        tuiki.Text = ref.ReadLine()
        ref.Close()
        '前の目標ファイル操作・・・・・・・・・・・・・・・・・
        Dim ref2 As New System.IO.StreamReader(".\data\mokuhyou.txt")
        Do Until ref2.EndOfStream
            mokulis.Items.Add(ref2.ReadLine())
        Loop
        ref2.Close()
        '弱点ファイルの読み出し・・・・・・・・・・・・・・・・
        Dim jyakuten As New System.IO.StreamReader(".\data\jyakuten.txt")
        Do Until jyakuten.EndOfStream
            jyakulis.Items.Add(jyakuten.ReadLine())
        Loop
        jyakuten.Close()

        '弱点に関連した改善点の読み出し・・・・・・・・・・・
        Dim kaizenten As New System.IO.StreamReader(".\data\kaizen.txt")
        ' The kaizen and rensyu arrays are overwritten slot by slot. Slots past the end of each
        ' file become Nothing, just as in Load.
        For i = 0 To 500
            kaizen(i) = kaizenten.ReadLine()
        Next
        kaizenten.Close()
        '練習メニューの読み出し（弱点ファイルと同番号）・・・
        Dim rensyuu As New System.IO.StreamReader(".\data\ren-syu.txt")
        Do Until rensyuu.EndOfStream
            renlis.Items.Add(rensyuu.ReadLine())
        Loop
        rensyuu.Close()
        '練習内容・・・・・・・・・・・・・・・・・・・・・・・
        Dim rensyo As New System.IO.StreamReader(".\data\ren-syo.txt")
        For i = 0 To 500
            rensyu(i) = rensyo.ReadLine()
        Next
        rensyo.Close()
    End Sub

    Private Sub 使い方ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 使い方ToolStripMenuItem.Click
        help.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Shows the calender form non-modally.
        calender.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Shows the form2 form non-modally.
        form2.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Shows the rec2 form non-modally.
        rec2.Show()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Shows the train form non-modally.
        train.Show()
    End Sub

End Class
