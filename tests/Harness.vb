Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test as the program runs: on a UI thread of its own (so the default form instances
''' are new), with a fresh copy of the shipped data\ and pic\ as the working directory.
''' </summary>
Module Harness

    Sub RunApp(body As Action)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "sports-" & Guid.NewGuid().ToString("N"))
        For Each folder In {"data", "pic"}
            Dim source As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, folder)
            For Each file In Directory.GetFiles(source, "*", SearchOption.AllDirectories)
                Dim target As String = Path.Combine(dir, folder, file.Substring(source.Length + 1))
                Directory.CreateDirectory(Path.GetDirectoryName(target))
                IO.File.Copy(file, target)
            Next
        Next
        Dim old As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = dir
        Dim failure As Exception = Nothing
        Dim ui As New Thread(Sub()
                                 Try
                                     body()
                                 Catch ex As Exception
                                     failure = ex
                                 Finally
                                     For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                         f.Dispose()
                                     Next
                                 End Try
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ui.Join()
        Environment.CurrentDirectory = old
        Directory.Delete(dir, True)
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The main window as My.Application creates it, shown (Form1_Load runs).</summary>
    Function StartMain() As sports.Form1
        Dim main As sports.Form1 = sports.My.MyProject.Forms.Form1
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Answers the next modal form (a dialog or a MsgBox) while the caller's action blocks.</summary>
    Sub WhenModal(answer As Action(Of Form))
        Dim poll As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  Dim shown As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                                  If shown Is Nothing Then Return
                                  poll.Dispose()
                                  answer(shown)
                              End Sub
        poll.Start()
    End Sub

    ''' <summary>Runs action, which opens a MsgBox, closes the box as a user would and returns its text.</summary>
    Function MessageOf(action As Action) As String
        Dim text As String = Nothing
        WhenModal(Sub(box)
                      text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                      box.Close()
                  End Sub)
        action()
        Return text
    End Function

    Sub PumpUntil(done As Func(Of Boolean), seconds As Integer)
        Dim limit As Date = Now.AddSeconds(seconds)
        Do Until done() OrElse Now > limit
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        Assert.True(done(), "timed out")
    End Sub

    Function Lines(relative As String) As String()
        Return IO.File.ReadAllLines(relative)
    End Function
End Module
