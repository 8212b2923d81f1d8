' Keeps a dated diary under .\data\nikki, with hi.txt listing saved entry names one per line. Load
' fills ComboBox1 from hi.txt; choosing a name shows that entry in readt, and button3 saves writet
' under day plus TextBox1's title. writeb and readb swap the write and read panels.
Imports System.IO
Public Class nikki
    ''' <summary>
    ''' Set once per form instance as yyyy-MM-dd, with no path separator; it prefixes every entry
    ''' name.
    ''' </summary>
    Dim day As String = Format(Today, "yyyy-MM-dd")
    Private Sub nikki_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' hi.txt must already exist, since a missing file throws here and Load has no Try.
        Dim sr As New StreamReader(".\data\nikki\hi.txt")
        While sr.EndOfStream = False
            ComboBox1.Items.Add(sr.ReadLine)
        End While
        sr.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            Dim sr As New StreamReader(".\data\nikki\" & ComboBox1.Text & ".txt")
            readt.Text = sr.ReadToEnd()
            sr.Close()
        Catch ex As Exception
            readt.Text = ""
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button3.Click
        'textを書き込み
        Dim str(0) As String
        Dim dai(0) As String
        dai(0) = TextBox1.Text
        str(0) = writet.Text

        Try
            ' The name is day directly followed by the title with no separator, so title Trip
            ' gives <day>Trip.txt; the dai folder copy holds only the title.
            File.WriteAllLines(".\data\nikki\" & day & dai(0) & ".txt", str)


            File.WriteAllLines(".\data\nikki\dai\" & day & dai(0) & ".txt", dai)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' This check keeps hi.txt free of duplicates when an entry is saved again on the same day,
        ' so a second save only overwrites the two files.
        If ComboBox1.Items.Contains(day & dai(0)) = False Then
            ComboBox1.Items.Add(day & dai(0))

            Dim sw As New StreamWriter(".\data\nikki\hi.txt", True)
            sw.WriteLine(day & dai(0))
            sw.Close()
        End If
    End Sub

    Private Sub writeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles writeb.Click
        writep.Visible = True
        readp.Visible = False

    End Sub

    Private Sub readb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles readb.Click
        writep.Visible = False
        readp.Visible = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
