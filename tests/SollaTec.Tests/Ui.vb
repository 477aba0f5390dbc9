Imports System.Reflection
Imports System.Threading
Imports SollaTec.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test on one STA thread, as the program runs on one: Mono hands the results of
''' background work to the first thread that made a form. Visual styles are on, as the program
''' turns them on, so the result list shows its groups. Between tests the program's forms, its
''' My.Forms default instances and the tests' dialog timers are thrown away.
''' </summary>
Friend Module Ui

    Private ReadOnly folders As New List(Of String)
    Private ReadOnly timers As New List(Of Windows.Forms.Timer)
    Private ReadOnly work As New Concurrent.BlockingCollection(Of Action)
    Private uiThread As Thread
    Private rights As CapabilityData()

    Private Structure CapabilityHeader
        Public Version As Integer
        Public Pid As Integer
    End Structure

    Private Structure CapabilityData
        Public Effective As Integer
        Public Permitted As Integer
        Public Inheritable As Integer
    End Structure

    Private Declare Function capget Lib "libc" (ByRef header As CapabilityHeader, <Runtime.InteropServices.In, Runtime.InteropServices.Out> ByVal data As CapabilityData()) As Integer
    Private Declare Function capset Lib "libc" (ByRef header As CapabilityHeader, ByVal data As CapabilityData()) As Integer
    Private Declare Function chmod Lib "libc" (ByVal path As String, ByVal mode As Integer) As Integer

    ''' <summary>
    ''' Runs the steps from default settings, with the status messages and the wizard off.
    ''' </summary>
    Friend Sub Run(ByVal steps As Action)
        MySettings.Default.Reset()
        MySettings.Default.Notif = False
        MySettings.Default.wizard = False
        If uiThread Is Nothing Then
            uiThread = New Thread(Sub()
                                      Windows.Forms.Application.EnableVisualStyles()
                                      SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                                      For Each task As Action In work.GetConsumingEnumerable()
                                          task()
                                      Next
                                  End Sub)
            uiThread.IsBackground = True
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         steps()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         If rights IsNot Nothing Then capset(New CapabilityHeader With {.Version = &H20080522}, rights)
                         rights = Nothing
                         ThrowAwayForms()
                         done.Set()
                     End Try
                 End Sub)
        done.Wait()
        For Each folder As String In folders
            Directory.Delete(folder, True)
        Next
        folders.Clear()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Friend Sub ThrowAwayForms()
        For Each watch In timers
            watch.Dispose()
        Next
        timers.Clear()
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            open.Dispose()
        Next
        For Each field As FieldInfo In GetType(MyProject.MyForms).GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
            If GetType(Form).IsAssignableFrom(field.FieldType) Then
                Dim instance = CType(field.GetValue(MyProject.Forms), Form)
                If instance IsNot Nothing Then instance.Dispose()
                field.SetValue(MyProject.Forms, Nothing)
            End If
        Next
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
    ''' Starts the program again, as a new process would: with new forms and the saved settings.
    ''' </summary>
    Friend Function Restart(ByVal ParamArray args As String()) As SollaTec.fMain
        ThrowAwayForms()
        Return StartProgram(args)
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
    ''' timer on this thread. The answer waits until the dialog has shown for a moment, as a user's
    ''' would, since Mono runs timers while a dialog's Load is still going on.
    ''' </summary>
    Friend Sub OnDialog(Of T As Form)(ByVal answer As Action(Of T), Optional ByVal typeName As String = Nothing)
        Dim watch As New Windows.Forms.Timer With {.Interval = 50}
        timers.Add(watch)
        Dim seen As T = Nothing
        Dim seenAt As Date
        AddHandler watch.Tick, Sub()
                                   Dim dialog As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) f.Visible AndAlso (typeName Is Nothing OrElse f.GetType().Name = typeName))
                                   If dialog Is Nothing Then Return
                                   If dialog IsNot seen Then
                                       seen = dialog
                                       seenAt = Now
                                   ElseIf Now > seenAt.AddMilliseconds(300) Then
                                       watch.Stop()
                                       answer(dialog)
                                   End If
                               End Sub
        watch.Start()
    End Sub

    ''' <summary>
    ''' Answers the next folder dialog (FolderBrowserDialog) that opens, as its OK or Cancel button
    ''' does, keeping the folder that its SelectedPath holds.
    ''' </summary>
    Friend Sub OnFolderDialog(ByVal answer As DialogResult)
        OnDialog(Of Form)(Sub(dialog) dialog.DialogResult = answer, "DialogForm")
    End Sub

    ''' <summary>
    ''' Answers each message box (MsgBox) that opens from now on, with its text and buttons.
    ''' </summary>
    Friend Sub OnMessageBox(ByVal answer As Action(Of Form))
        Dim watch As New Windows.Forms.Timer With {.Interval = 50}
        timers.Add(watch)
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
    ''' Takes every right on the file or folder away, and on this thread takes away root's power to
    ''' read past them (CAP_DAC_OVERRIDE, CAP_DAC_READ_SEARCH) until the test ends, so it cannot be
    ''' read, as for a user without rights to it.
    ''' </summary>
    Friend Sub Deny(ByVal item As String)
        chmod(item, 0)
        If rights IsNot Nothing Then Return
        Dim header As New CapabilityHeader With {.Version = &H20080522}
        rights = New CapabilityData(1) {}
        capget(header, rights)
        Dim fewer As CapabilityData() = CType(rights.Clone(), CapabilityData())
        fewer(0).Effective = fewer(0).Effective And Not 6
        capset(header, fewer)
    End Sub

    ''' <summary>
    ''' A file of the given size that takes no room on the disk.
    ''' </summary>
    Friend Sub SparseFile(ByVal file As String, ByVal size As Long)
        Using stream As FileStream = IO.File.Create(file)
            stream.SetLength(size)
        End Using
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
