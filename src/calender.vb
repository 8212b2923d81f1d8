' Keeps two line lists: L1 is stored in siai.txt and L2 in sonota.txt, both under .\data\calender
' relative to the working directory. Loading fills each list box from its file. Button2 adds one
' new line to the file chosen by R1 and to the matching list. Bs1 and Bs2 remove the selected line
' and rewrite that file from what remains in the list box.
Imports System.IO
Public Class calender

    ''' <summary>
    ''' The second index is the list's current Items.Count, which is the next free slot; with 3
    ''' lines loaded, the next line goes to index 3.
    ''' </summary>
    Dim item(3, 100000) As String
    ''' <summary>
    ''' Class-level counter reused by both delete loops.
    ''' </summary>
    Dim i As Short
    Private Sub calender_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim s As StreamReader = New StreamReader(".\data\calender\siai.txt")
        Dim str As String
        While Not s.EndOfStream
            str = s.ReadLine
            item(0, L1.Items.Count) = str
            L1.Items.Add(str)
        End While
        s.Close()
        s = New StreamReader(".\data\calender\sonota.txt")
        While Not s.EndOfStream
            str = s.ReadLine
            item(0, L2.Items.Count) = str
            L2.Items.Add(str)
        End While
        s.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If R1.Checked Then
            ' The entry is the calendar's selected start date, a space, then T1's text;
            ' Items.Count still names the free slot because the list grows only after the file
            ' write.
            item(0, (L1.Items.Count)) = C.SelectionStart & " " & T1.Text
            ' True opens the file for appending, so existing lines stay and the new line goes
            ' last.
            Dim s As StreamWriter = New StreamWriter(".\data\calender\siai.txt", True)
            s.WriteLine(item(0, (L1.Items.Count)))
            s.Close()
            L1.Items.Add(item(0, (L1.Items.Count)))
        Else
            item(1, (L2.Items.Count)) = C.SelectionStart & " " & T1.Text
            Dim s As StreamWriter = New StreamWriter(".\data\calender\sonota.txt", True)
            s.WriteLine(item(1, (L2.Items.Count)))
            s.Close()
            L2.Items.Add(item(1, (L2.Items.Count)))
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Bs1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bs1.Click
        If L1.SelectedIndex = -1 Then
            MsgBox("選択されていません")
        Else
            L1.Items.RemoveAt(L1.SelectedIndex)
            ' Without the append flag the file is emptied and then rebuilt from the remaining list
            ' items.
            Dim s As StreamWriter = New StreamWriter(".\data\calender\siai.txt")
            ' Rewrites the whole file in sorted list order.
            For i = 0 To L1.Items.Count - 1
                s.WriteLine(L1.Items(i))
            Next
            s.Close()
        End If
    End Sub

    Private Sub Bs2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bs2.Click
        If L2.SelectedIndex = -1 Then
            MsgBox("選択されていません")
        Else
            L2.Items.RemoveAt(L2.SelectedIndex)
            Dim s As StreamWriter = New StreamWriter(".\data\calender\sonota.txt")
            For i = 0 To L2.Items.Count - 1
                s.WriteLine(L2.Items(i))
            Next
            s.Close()
        End If
    End Sub
End Class
