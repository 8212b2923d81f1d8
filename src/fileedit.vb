Public Class fileedit

    ' The list holds the file names under data; the chosen file's text is shown in T.
    Private Sub L1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L1.SelectedIndexChanged
        T.Text = System.IO.File.ReadAllText(".\data\" & L1.Text)
    End Sub

    Private Sub Bhozon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bhozon.Click
        If L1.SelectedIndex = -1 Then
            Exit Sub
        End If
        System.IO.File.WriteAllText(".\data\" & L1.Text, T.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
