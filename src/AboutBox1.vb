Public NotInheritable Class AboutBox1

    ' Title, version and description come from the assembly attributes set in sports.vbproj.
    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = My.Application.Info.Title & " のバージョン情報"
        LabelTitle.Text = My.Application.Info.Title
        LabelVersion.Text = "バージョン " & My.Application.Info.Version.ToString
        TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
