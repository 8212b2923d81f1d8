Imports System.Reflection
Imports sports

''' <summary>The drills, each opened from its button on Form1.</summary>
Public Class DrillTests

    <Fact>
    Sub Receive_CuesLightBallMovesRallyCountGoesUp()
        RunApp(Sub()
                   Dim main = StartMain()
                   main.Button4.PerformClick()
                   Dim receive = Global.sports.My.MyProject.Forms.form2
                   receive.Num1.Value = 100
                   receive.Button1.PerformClick()
                   ' The order is checked one step at a time, with at most 5 seconds per step. Lre
                   ' turns LightSkyBlue, then Lsp turns Gold, then P moves, then ltime reads 1.
                   PumpUntil(Function() receive.Lre.BackColor = Color.LightSkyBlue, 5)
                   ' P's position is taken after the first cue, so any later move of P satisfies
                   ' the next wait.
                   Dim start As Rectangle = receive.P.Bounds
                   PumpUntil(Function() receive.Lsp.BackColor = Color.Gold, 5)
                   PumpUntil(Function() receive.P.Bounds <> start, 5)
                   PumpUntil(Function() receive.ltime.Text = "1", 10)
                   ' Once the count reaches 1, Lre must already be White again, so the cue colour
                   ' is reset within each rally.
                   Assert.Equal(Color.White, receive.Lre.BackColor)
               End Sub)
    End Sub

    <Fact>
    Sub Reaction_25RalliesWithResult_WrongDirectionCountsOneMiss()
        RunApp(Sub()
                   Dim main = StartMain()
                   main.Button5.PerformClick()
                   Dim drill = Global.sports.My.MyProject.Forms.rec2
                   drill.Num1.Value = 100
                   ' Timer2 is cut to 1 ms so that all 25 rallies can finish within the 90-second
                   ' wait below.
                   drill.Timer2.Interval = 1
                   Dim boxes As Integer = 0
                   ' Every modal form is counted and closed; the check at the end that boxes is 0
                   ' proves the run ended without any MsgBox or dialog.
                   WhenModal(Sub(box)
                                 boxes += 1
                                 box.Close()
                             End Sub)
                   drill.Button1.PerformClick()

                   PumpUntil(Function() drill.Timer2.Enabled, 5)
                   ' The private Short field kazu is read by reflection once Timer2 is running.
                   ' Its value, 6, 4, 5 or 3, picks which of the four buttons in the dictionary is
                   ' the right answer.
                   Dim spike = CShort(GetType(rec2).GetField("kazu", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(drill))
                   Dim buttons As New Dictionary(Of Short, Windows.Forms.Button) From {{6S, drill.Button2}, {4S, drill.Button4}, {5S, drill.Button5}, {3S, drill.Button3}}
                   ' A wrong button, the right one, another wrong button and then the Down key are
                   ' pressed. OnKeyDown is protected on Form, so it is invoked by reflection. Of
                   ' all these presses, exactly one miss is expected in Label7.
                   buttons.First(Function(b) b.Key <> spike).Value.PerformClick()
                   buttons(spike).PerformClick()
                   buttons.First(Function(b) b.Key <> spike).Value.PerformClick()
                   GetType(Windows.Forms.Form).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(drill, {New Windows.Forms.KeyEventArgs(Windows.Forms.Keys.Down)})

                   PumpUntil(Function() drill.Panel4.Visible, 90)
                   Assert.Equal("25", drill.ltime.Text)
                   Assert.Equal(drill.time.Text, drill.Label6.Text)
                   Assert.Equal("1", drill.Label7.Text)
                   ' The average is (500 - time) / 25 as a Double turned into a string; for
                   ' example, time 440 gives "2.4".
                   Assert.Equal(CStr((500 - CInt(drill.time.Text)) / 25), drill.Label9.Text)
                   Assert.Equal("タイム" & drill.Label6.Text & "ミス1平均カットタイム" & drill.Label9.Text, drill.T.Text)
                   Assert.Equal(0, boxes)
               End Sub)
    End Sub

    <Fact>
    Sub Circuit_CountsDownFrom30_StopsOnStop_StartsAgainAt30()
        RunApp(Sub()
                   ' Digit n is drawn n + 1 pixels wide, so the shown number can be read back.
                   For n = 0 To 9
                       Using digit As New Bitmap(n + 1, 1)
                           ' The files go into the test's temporary copy of pic, so the shipped
                           ' images stay as they are. The read-back at 138 depends on tracir
                           ' taking each digit's image from these files.
                           digit.Save(Path.Combine("pic", n & ".bmp"), Imaging.ImageFormat.Bmp)
                       End Using
                   Next
                   Dim main = StartMain()
                   main.Button13.PerformClick()
                   Dim training = Global.sports.My.MyProject.Forms.train
                   Dim seen As New List(Of String)
                   Dim firstTick As String = Nothing
                   Dim stopped As Boolean
                   ' training.Button1 at 152 opens tracir modally, so this handler drives the
                   ' whole countdown while that click blocks.
                   WhenModal(Sub(shown)
                                 Dim circuit = DirectCast(shown, tracir)
                                 Dim shownNumber = Function() CStr(circuit.P10.Image.Width - 1) & CStr(circuit.P1.Image.Width - 1)
                                 ' This handler is added after the form's own Tick handler, so it
                                 ' records the number after each tick has redrawn it.
                                 AddHandler circuit.Timer1.Tick, Sub() seen.Add(shownNumber())
                                 circuit.Button1.PerformClick()
                                 PumpUntil(Function() seen.Count = 1, 3)
                                 firstTick = seen(0)
                                 circuit.Button2.PerformClick()
                                 ' If Button2 had not stopped Timer1, a tick during this pause
                                 ' would push seen past one entry.
                                 Threading.Thread.Sleep(1200)
                                 Windows.Forms.Application.DoEvents()
                                 stopped = seen.Count = 1
                                 circuit.Timer1.Interval = 10
                                 circuit.Button1.PerformClick()
                                 ' Ticking at 10 ms yields 32 ticks well within 10 seconds. The
                                 ' restart continues from 29, so seen(k) is 29 - k down to
                                 ' seen(28) = "01". The next tick shows 30 again, not 00.
                                 PumpUntil(Function() seen.Count >= 32, 10)
                                 circuit.OK_Button.PerformClick()
                             End Sub)
                   training.Button1.PerformClick()
                   Assert.Equal("29", firstTick)
                   Assert.True(stopped)
                   Assert.Equal("28", seen(1))
                   Assert.Equal("01", seen(28))
                   Assert.Equal("30", seen(29))
                   Assert.Equal("29", seen(30))
               End Sub)
    End Sub
End Class
