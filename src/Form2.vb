''' <summary>
''' Animates a receive, toss and spike sequence: Timer1 advances one phase per tick and highlights
''' its label, and Timer2 moves and enlarges picture P for 20 ticks using the shared kazu value,
''' pausing Timer1 until it finishes. Button1 must start Timer1, and each full cycle adds one to
''' ltime.
''' </summary>
Public Class form2

    Dim turn1 As Short = 0
    Dim turn2 As Short = 0
    Dim kazu As Short
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        turn1 = turn1 + 1
        Randomize()
        Select Case turn1
            'input:レシーブ
            Case 1
                P.Width = 120
                P.Height = 120
                P.Top = Me.Height / 2 - 100
                P.Left = Me.Width / 2 - 60
                Lre.BackColor = Color.LightSkyBlue
            Case 2
                kazu = Int(Rnd() * 5) + 1
                If Ctu.Checked Then
                    If kazu = 4 Then
                        Lto.Text = "ツー"
                        ' Setting turn1 to 3 skips the spike phase: once Timer2 finishes, the next
                        ' Timer1 tick reaches phase 4 and resets.
                        turn1 = 3
                        Lto.BackColor = Color.LightGreen
                        Timer2.Enabled = True
                    End If
                End If
                Lto.BackColor = Color.LightGreen
            Case 3

                ' Int(Rnd() * 4) gives 0 to 3, so kazu is 3 to 6, each matching a movement case in
                ' Timer2.
                kazu = Int(Rnd() * 4) + 3
                If kazu = 4 Then
                    Lsp.Text = "フェイント"
                End If
                Timer2.Enabled = True
                Lsp.BackColor = Color.Gold
            Case 4
                turn1 = 0
                Lre.BackColor = Color.White
                Lto.BackColor = Color.White
                Lsp.BackColor = Color.White
                Lto.Text = "トス"
                Lsp.Text = "スパイク"
                ' The label text is converted to a number before adding, so "2" + 1 shows 3.
                ltime.Text = ltime.Text + 1
        End Select
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer1.Interval = Convert.ToInt32(Num1.Value)
        Timer1.Enabled = True
        ltime.Text = 0
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        turn2 += 1
        Timer1.Enabled = False
        Select Case kazu
            Case 5
                P.Top += 5
                P.Left += 5
                P.Width += 8
                P.Height += 8
            Case 6
                P.Top -= 10
                P.Left -= 4
                P.Width += 8
                P.Height += 8
            Case 3
                P.Top += 5
                P.Left -= 13
                P.Height += 8
                P.Width += 8
            Case 4
                P.Top += 8
        End Select
        ' The move lasts 20 ticks; for example, kazu 4 moves P down 8 each tick, 160 pixels in
        ' all, before Timer1 resumes.
        If turn2 = 20 Then
            turn2 = 0
            Timer1.Enabled = True
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        P.Width = 120
        P.Height = 120
        P.Top = Me.Height / 2 - 100
        P.Left = Me.Width / 2 - 60
    End Sub
End Class
