''' <summary>
''' Counts a two-digit value down from 30, one step per Timer1 tick, and shows each digit as a
''' bitmap; Button1 starts the countdown, Button2 pauses it, and it repeats.
''' </summary>
Public Class tracir

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private time10 As Short = 3
    Private time1 As Short = 0

    ''' <summary>
    ''' Ones borrow from tens, so 30 becomes 29 on the first tick. On reaching 00 it beeps if Check
    ''' is ticked and resets to 30 at once, so 00 is never displayed.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If time1 = 0 Then
            time1 = 9
            time10 = time10 - 1
        Else
            time1 = time1 - 1
        End If
        If time10 = 0 Then
            If time1 = 0 Then
                If Check.Checked = True Then
                    '音を鳴らす
                    Beep()
                End If
                time10 = 3
                time1 = 0
            End If
        End If

        ' For example, time1 = 7 loads pic\7.bmp, relative to the working directory.
        P1.Image = System.Drawing.Image.FromFile(IO.Path.Combine("pic", time1 & ".bmp"))
        P10.Image = System.Drawing.Image.FromFile(IO.Path.Combine("pic", time10 & ".bmp"))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer1.Enabled = True

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Timer1.Enabled = False
    End Sub
End Class
