' Stand-in for PFStop.exe, the stop helper that the search starts beside each scan. A scan goes
' on only while the flag file C:\Alrotro\PFStop.sni exists. The Stop button deletes it, and the
' helper closes itself once the file is gone, whether the scan ended or was stopped. Paths are
' taken from the working directory that the program shares with it.
Module PFStop

    ' Mono finds a relative path with backslashes only once it is made full.
    ReadOnly Flag As String = IO.Path.GetFullPath("C:\Alrotro\PFStop.sni")

    Sub Main()
        Dim window As New Form
        window.Text = "Stop the search"
        window.Width = 240
        window.Height = 90
        window.TopMost = True
        Dim bstop As New Button
        bstop.Text = "Stop"
        bstop.Dock = DockStyle.Fill
        AddHandler bstop.Click, Sub()
                                    If My.Computer.FileSystem.FileExists(Flag) Then My.Computer.FileSystem.DeleteFile(Flag)
                                End Sub
        window.Controls.Add(bstop)
        Dim twatch As New Timer
        twatch.Interval = 300
        AddHandler twatch.Tick, Sub()
                                    If Not My.Computer.FileSystem.FileExists(Flag) Then window.Close()
                                End Sub
        twatch.Start()
        Application.Run(window)
    End Sub

End Module
