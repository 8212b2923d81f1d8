''' <summary>
''' Loads the help topic picked in L1 from .\data\help\&lt;topic&gt;.txt into T on each selection
''' change.
''' </summary>
Public Class help

    Private Sub help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub L1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L1.SelectedIndexChanged
        Try
            ' Any read error is swallowed, leaving T's previous text in place.
            Dim sr As New System.IO.StreamReader(".\data\help\" & L1.Text & ".txt")


            T.Text = sr.ReadToEnd()

            sr.Close()

        Catch ex As Exception

        End Try
    End Sub

End Class
