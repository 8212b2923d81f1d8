Public Class Dialog2

    ''' <summary>
    ''' The first three lines of kazu.txt (the first-run date) are kept and the entered code is
    ''' written as the fourth line. Form1 reads the file again and decides.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim kazu(3) As String
        Dim ref As New System.IO.StreamReader(".\data\kazu.txt")
        kazu(0) = ref.ReadLine()
        kazu(1) = ref.ReadLine()
        kazu(2) = ref.ReadLine()
        ref.Close()
        kazu(3) = TextBox1.Text
        Dim kaki As New System.IO.StreamWriter(".\data\kazu.txt", False)
        For i As Integer = 0 To 3
            kaki.WriteLine(kazu(i))
        Next
        kaki.Close()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
