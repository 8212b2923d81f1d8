Imports sports

Public Class TrialTests

    <Fact>
    Sub ExpiredTrial_LocksAndShowsDialog2_CancelStoresNothing_WrongCodeStaysLocked()
        RunApp(Sub()
                   ' The first-run date is put 30 days back and written with the same formulas
                   ' that a first start uses, as StartTests checks.
                   Dim first As Date = Today.AddDays(-30)
                   Dim stored = {CStr(first.Year * 12 + 100), CStr(first.Month * 1234 + 100), CStr(first.Day * 4321 + 100)}
                   IO.File.WriteAllLines("data/kazu.txt", stored)

                   Dim lockedBehindDialog As Boolean
                   ' This check runs while Dialog2 is showing, so Form1 must already be disabled
                   ' before the dialog appears. If some other modal form came first, TryCast would
                   ' yield Nothing and the flag would stay False.
                   WhenModal(Sub(shown)
                                 Dim dialog = TryCast(shown, Dialog2)
                                 Dim locked = Global.sports.My.MyProject.Forms.Form1
                                 lockedBehindDialog = dialog IsNot Nothing AndAlso Not (locked.MenuStrip1.Enabled Or locked.panel1.Enabled Or locked.Button1.Enabled Or locked.Button2.Enabled Or locked.Button3.Enabled Or locked.Button10.Enabled)
                                 dialog.TextBox1.Text = "abc"
                                 ' Cancel_Button writes nothing, so kazu.txt keeps exactly the
                                 ' three stored lines.
                                 dialog.Cancel_Button.PerformClick()
                             End Sub)
                   Dim main = StartMain()
                   Assert.True(lockedBehindDialog)
                   Assert.Equal(stored, Lines("data/kazu.txt"))
                   Assert.False(main.MenuStrip1.Enabled Or main.panel1.Enabled Or main.Button13.Enabled)
                   main.Close()

                   WhenModal(Sub(shown)
                                 Dim dialog = DirectCast(shown, Dialog2)
                                 dialog.TextBox1.Text = "wrong-code"
                                 ' OK_Button rewrites kazu.txt as the three date lines plus the
                                 ' typed text. Form1 then reads the file again and stays disabled,
                                 ' because this code is not accepted.
                                 dialog.OK_Button.PerformClick()
                             End Sub)
                   main = StartMain()
                   Assert.Equal(stored.Concat({"wrong-code"}), Lines("data/kazu.txt"))
                   Assert.False(main.MenuStrip1.Enabled Or main.panel1.Enabled Or main.Button1.Enabled Or main.Button2.Enabled Or main.Button3.Enabled Or main.Button10.Enabled)
               End Sub)
    End Sub
End Class
