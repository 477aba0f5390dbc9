Imports System.Reflection
Imports System.Threading
Imports SollaTec.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on a new STA thread, where the program's forms get fresh default instances, the
''' same ones its own code reaches through My.Forms.
''' </summary>
Friend Module Ui

    Private ReadOnly folders As New List(Of String)

    ''' <summary>
    ''' Runs the steps from default settings, with the status messages and the wizard off.
    ''' </summary>
    Friend Sub Run(ByVal steps As Action)
        MySettings.Default.Reset()
        MySettings.Default.Notif = False
        MySettings.Default.wizard = False
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         steps()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                             open.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
        For Each folder As String In folders
            Directory.Delete(folder, True)
        Next
        folders.Clear()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Starts the program as its Sub Main does, with the given command line.
    ''' </summary>
    Friend Function StartProgram(ByVal ParamArray args As String()) As SollaTec.fMain
        Dim commandLine As PropertyInfo = GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.Instance Or BindingFlags.NonPublic)
        commandLine.SetValue(MyProject.Application, New ObjectModel.ReadOnlyCollection(Of String)(args))
        Dim main As SollaTec.fMain = MyProject.Forms.fMain
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' Lets the message loop run, with its timers, until the condition holds.
    ''' </summary>
    Friend Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 60)
        Dim limit As Date = Now.AddSeconds(seconds)
        Do Until condition()
            If Now > limit Then Throw New TimeoutException("Condition not met in " & seconds & " s")
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Answers the next dialog of type T that opens, such as one that ShowDialog holds open, from a
    ''' timer on this thread.
    ''' </summary>
    Friend Sub OnDialog(Of T As Form)(ByVal answer As Action(Of T))
        Dim watch As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler watch.Tick, Sub()
                                   Dim dialog As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) f.Visible)
                                   If dialog Is Nothing Then Return
                                   watch.Stop()
                                   answer(dialog)
                               End Sub
        watch.Start()
    End Sub

    ''' <summary>
    ''' Answers each message box (MsgBox) that opens from now on, with its text and buttons.
    ''' </summary>
    Friend Sub OnMessageBox(ByVal answer As Action(Of Form))
        Dim watch As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler watch.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible AndAlso f.GetType().Name = "MessageBoxForm").ToList()
                                       answer(box)
                                   Next
                               End Sub
        watch.Start()
    End Sub

    ''' <summary>
    ''' Searches a folder as the user does: "Search everywhere" unticked, a folder, a phrase and the
    ''' Search button. It returns once the scan has finished.
    ''' </summary>
    Friend Sub Search(ByVal main As SollaTec.fMain, ByVal folder As String, ByVal phrase As String)
        main.chkevery.Checked = False
        main.tfolder.Text = folder
        main.tfile.Text = phrase
        main.bcheck.PerformClick()
        WaitFor(Function() main.Text = "Alrotro PathFinder" AndAlso Not main.tstart.Enabled)
    End Sub

    ''' <summary>
    ''' A new empty folder for one test, deleted when the test ends.
    ''' </summary>
    Friend Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "sollatec-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        folders.Add(folder)
        Return folder
    End Function
End Module
