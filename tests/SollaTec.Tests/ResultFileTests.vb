Imports SollaTec.My

Public Class ResultFileTests

    <Fact>
    Public Sub SavedResultsComeBackThroughOpenLast()
        ' The search for "notes" below should match three rows: the folder "notes dir", the 5-byte
        ' notes.txt, and sub/notes2.txt one level down. The assertion on the count checks exactly
        ' that.
        Dim folder = Ui.NewFolder()
        Directory.CreateDirectory(Path.Combine(folder, "notes dir"))
        File.WriteAllText(Path.Combine(folder, "notes.txt"), "12345")
        Directory.CreateDirectory(Path.Combine(folder, "sub"))
        File.WriteAllText(Path.Combine(folder, "sub", "notes2.txt"), "1")
        Ui.Run(Sub()
                   ' The save path points at a "results" folder that does not exist yet, inside a
                   ' fresh folder. This keeps each run's saved results apart from every other run.
                   MySettings.Default.savepath = Path.Combine(Ui.NewFolder(), "results")
                   Dim main = Ui.StartProgram()
                   Ui.Search(main, folder, "notes")
                   ' Each row is reduced to group header, name and location, in list order. The
                   ' reopened list must then match on all three and in the same order.
                   Dim found = main.ListB.Items.Cast(Of ListViewItem).Select(Function(i) i.Group.Header & "|" & i.Text & "|" & i.SubItems(1).Text).ToList()
                   Assert.Equal(3, found.Count)
                   main.SaveToolStripMenuItem1.PerformClick()
                   ' New empties the list, so any rows present after ToolStripMenuItem13 can only
                   ' come from the saved results.
                   main.NewToolStripMenuItem1.PerformClick()
                   Assert.Equal(0, main.ListB.Items.Count)
                   main.ToolStripMenuItem13.PerformClick()
                   ' Reopening shows an Fadd window while it works. Reading the list before every
                   ' Fadd is hidden would compare a list that is still filling.
                   Ui.WaitFor(Function() Not Application.OpenForms.OfType(Of SollaTec.Fadd).Any(Function(f) f.Visible))
                   Assert.Equal(found, main.ListB.Items.Cast(Of ListViewItem).Select(Function(i) i.Group.Header & "|" & i.Text & "|" & i.SubItems(1).Text).ToList())
                   Dim file = main.ListB.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "notes.txt")
                   ' The size column shows bytes divided by 1000 with a KB suffix: 5 / 1000 gives
                   ' "0.005KB".
                   Assert.Equal("0.005KB", file.SubItems(2).Text)
                   Assert.Same(main.ItemMenu, main.ListB.ContextMenuStrip)
                   Assert.StartsWith("Opened result from the folder", main.lstatus.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenLastWithoutResultsShowsTheCallersMessage()
        Ui.Run(Sub()
                   ' The save path is a fresh empty folder, so there are no saved results to open.
                   MySettings.Default.savepath = Ui.NewFolder()
                   Dim main = Ui.StartProgram()
                   main.ToolStripMenuItem13.PerformClick()
                   Assert.Equal("Cannot find the temporary folder ...", main.lstatus.Text)
                   Assert.Equal(0, main.ListB.Items.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub ResultsSavedBeforeARestartComeBackAtStart()
        Dim folder = Ui.NewFolder()
        File.WriteAllText(Path.Combine(folder, "kept.txt"), "1")
        Ui.Run(Sub()
                   MySettings.Default.savepath = Path.Combine(Ui.NewFolder(), "results")
                   Dim main = Ui.StartProgram()
                   Ui.Search(main, folder, "kept")
                   main.SaveToolStripMenuItem1.PerformClick()
                   ' Setting saved before the restart marks the results as waiting to be restored.
                   ' After the restart the rows are back and the flag has been cleared.
                   MySettings.Default.saved = True
                   main = Ui.Restart()
                   Assert.Equal({"kept.txt"}, main.ListB.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                   Assert.False(MySettings.Default.saved)
               End Sub)
    End Sub
End Class
