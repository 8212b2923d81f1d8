''' <summary>
''' Button1 opens the tracir countdown dialog modally through its default form instance.
''' </summary>
Public Class train

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        tracir.ShowDialog()
    End Sub
End Class
