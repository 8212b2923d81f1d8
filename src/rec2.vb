''' <summary>
''' Runs a timed reaction drill. Timer1 steps through receive, toss and spike phases, and at the
''' spike phase hands off to Timer2, which slides and grows the picture box toward one of four
''' directions for 20 ticks. The player answers with the matching arrow key or button, and the
''' shared fields kazu and lock decide whether a press scores or counts as a miss. Each unlocked
''' Timer2 tick adds to the time counters, so a faster correct press leaves a smaller time. After 25
''' rounds Timer1 stops and a results panel shows the totals.
''' </summary>
Public Class rec2

    Dim turn1 As Int16 = 0 'tmr1用
    Dim turn2 As Int16 = 0  'tmr2用
    Dim kazu As Int16
    ''' <summary>
    ''' The first correct press of a rally sets this, so later presses neither count as misses nor
    ''' stop the clock. Case 3 clears it with the spike cue, and Case 4 sets it again, so presses
    ''' before the cue count for nothing.
    ''' </summary>
    Dim lock As Boolean = True
    Dim miss As Int16 = 0

    

    ''''タイマーイベント''''
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        turn1 += 1
        ' Randomize reseeds Rnd from the system timer on each tick.
        Randomize()


        Select Case turn1
            Case 1
                P.Width = 120 : P.Height = 120 : P.Top = Me.Height / 2 - 100 : P.Left = Me.Width / 2 - 60 'pictureboxの初期化
                Lre.BackColor = Color.LightSkyBlue 'ラベルレシーブの点灯
                now.Text = 0 'スパイクタイム初期化
            Case 2
                kazu = Int(Rnd() * 5) + 1
                Lto.BackColor = Color.LightGreen 'ラベルトスの点灯
            Case 3
                ' Int(Rnd() * 4) + 3 yields 3 to 6, one value per direction; for example, Rnd 0.6
                ' gives Int(2.4) + 3 = 5, a rightward move.
                kazu = Int(Rnd() * 4) + 3
                If kazu = 4 Then
                    Lsp.Text = "フェイント"
                End If
                lock = False
                ' Timer2 turns Timer1 off on its first tick, so Case 4 waits until Timer2 has run
                ' its 20 ticks.
                Timer2.Enabled = True 'タイマー2ｵﾝ
                Lsp.BackColor = Color.Gold  'ラベルスパイクの点灯
            Case 4
                turn1 = 0 'カウント初期化
                Lre.BackColor = Color.White : Lto.BackColor = Color.White : Lsp.BackColor = Color.White 'ラベルの色初期化
                Lto.Text = "トス" : Lsp.Text = "スパイク"
                ' ltime counts completed rounds, and the label text is converted to a number for
                ' the addition.
                ltime.Text += 1 'タイマー1
                lock = True
        End Select

        ' This is checked on every tick, but ltime changes only in Case 4, so it fires right after
        ' the 25th round ends.
        If ltime.Text = 25 Then
            Timer1.Enabled = False
            P.Width = 120 : P.Height = 120 : P.Top = Me.Height / 2 - 100 : P.Left = Me.Width / 2 - 60
            Label6.Text = time.Text
            Label7.Text = miss
            ' 500 is 25 rounds times 20 Timer2 ticks, the largest possible time; for example, a
            ' time of 250 gives (500 - 250) / 25 = 10 ticks left per round on average.
            Label9.Text = (500 - time.Text) / 25

            Panel4.Visible = True
            T.Text = "タイム" & Label6.Text & "ミス" & Label7.Text & "平均カットタイム" & Label9.Text
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Num1 sets the length of each phase in milliseconds.
        Timer1.Interval = Convert.ToInt32(Num1.Value)
        Timer1.Enabled = True
        ltime.Text = 0
        time.Text = 0
        miss = 0
        Panel4.Visible = False
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        turn2 += 1
        Timer1.Enabled = False

        If lock = False Then
            ' Counting stops once a correct press sets lock, but the picture keeps moving until
            ' tick 20.
            time.Text += 1
            now.Text += 1
        End If

        Select Case kazu
            Case 5
                ' Each kazu matches an arrow: 5 is right, 6 is up, 3 is left and 4 is down; over
                ' 20 ticks, case 3 moves the picture 260 pixels left.
                P.Top += 5 : P.Left += 5 : P.Width += 8 : P.Height += 8
            Case 6
                P.Top -= 10 : P.Left -= 4 : P.Width += 8 : P.Height += 8
            Case 3
                P.Top += 5 : P.Left -= 13 : P.Height += 8 : P.Width += 8
            Case 4
                P.Top += 8 : P.Height += 1 : P.Width += 1
        End Select

        ' The 20 ticks are the window to answer, after which the phase cycle resumes at Case 4.
        If turn2 = 20 Then
            turn2 = 0
            Timer1.Enabled = True
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub rec2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This is the same placement as Case 1: centred horizontally and a little above the
        ' middle.
        P.Width = 120 : P.Height = 120 : P.Top = Me.Height / 2 - 100 : P.Left = Me.Width / 2 - 60 'pictureboxの初期化
    End Sub


    Private Sub 上６_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If lock = False Then
            If kazu <> 6 Then
                ' Every wrong press while unlocked counts, so several wrong presses in one rally
                ' add several misses.
                miss += 1
            Else : lock = True
            End If

        End If
    End Sub

    Private Sub 下４_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If lock = False Then
            If kazu <> 4 Then
                miss += 1
            Else : lock = True
            End If
        End If
    End Sub

    Private Sub 右５_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If lock = False Then
            If kazu <> 5 Then
                miss += 1
            Else : lock = True
            End If

        End If
    End Sub

  
    
    Private Sub 左３_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If lock = False Then
            If kazu <> 3 Then
                miss += 1
            Else : lock = True
            End If

        End If
    End Sub

  
    
    Private Sub rec2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' KeyPreview lets the form see the arrow keys before a focused button does.
        Select Case e.KeyCode
            ' The keys mirror the four button handlers, so keys and buttons score alike.
            Case Windows.Forms.Keys.Down
                If lock = False Then
                    If kazu <> 4 Then
                        miss += 1
                    Else : lock = True
                    End If
                End If
            Case Windows.Forms.Keys.Up
                If lock = False Then
                    If kazu <> 6 Then
                        miss += 1
                    Else : lock = True
                    End If
                End If
            Case Windows.Forms.Keys.Right
                If lock = False Then
                    If kazu <> 5 Then
                        miss += 1
                    Else : lock = True
                    End If
                End If
            Case Windows.Forms.Keys.Left
                If lock = False Then
                    If kazu <> 3 Then
                        miss += 1
                    Else : lock = True
                    End If
                End If
        End Select
    End Sub

    
   
End Class
