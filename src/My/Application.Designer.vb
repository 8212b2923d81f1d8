Namespace My

    ' The compiler's My template supplies Sub Main and the rest of MyApplication; this part names
    ' the main form.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.sports.Form1
        End Sub
    End Class
End Namespace
