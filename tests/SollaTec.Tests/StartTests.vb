Imports SollaTec.My

Public Class StartTests

    <Fact>
    Public Sub MainWindowLoadsWithItsColumnsAndSavedView()
        Ui.Run(Sub()
                   ' Style 4 is View.Tile, so the window should open in the Tile view read from
                   ' settings.
                   MySettings.Default.style = 4
                   Dim main = Ui.StartProgram()
                   ' The list opens with these three column headers in this order.
                   Assert.Equal({"File Name", "Location", "Size"}, main.ListB.Columns.Cast(Of ColumnHeader).Select(Function(c) c.Text))
                   Assert.Equal(View.Tile, main.ListB.View)
               End Sub)
    End Sub

    <Fact>
    Public Sub FolderOnCommandLineBecomesSearchFolderAndSkipsWizard()
        Ui.Run(Sub()
                   ' With wizard on, fWizard would show at start. The handler records whether it
                   ' did and closes it, so StartProgram cannot hang.
                   MySettings.Default.wizard = True
                   Dim wizardShown As Boolean = False
                   Ui.OnDialog(Of SollaTec.fWizard)(Sub(w)
                                                        wizardShown = True
                                                        w.Close()
                                                    End Sub)
                   ' The folder contains a space yet arrives whole in tfolder, and chkevery is
                   ' turned off so that folder is the one searched.
                   Dim main = Ui.StartProgram("/tmp/some folder")
                   Assert.Equal("/tmp/some folder", main.tfolder.Text)
                   Assert.False(main.chkevery.Checked)
                   Assert.False(wizardShown)
               End Sub)
    End Sub

    <Fact>
    Public Sub WizardShowsAtStartWithoutCommandLine()
        Ui.Run(Sub()
                   MySettings.Default.wizard = True
                   Dim wizardShown As Boolean = False
                   Ui.OnDialog(Of SollaTec.fWizard)(Sub(w)
                                                        wizardShown = True
                                                        ' bsearch is clicked so the wizard closes and
                                                        ' StartProgram can go on.
                                                        w.bsearch.PerformClick()
                                                    End Sub)
                   Ui.StartProgram()
                   Assert.True(wizardShown)
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTitleVersionCopyrightAndMemory()
        Ui.Run(Sub()
                   Dim main = Ui.StartProgram()
                   ' The four labels are read inside the handler, before bclose closes the box.
                   Dim title As String = "", version As String = "", copyright As String = "", memory As String = ""
                   Ui.OnDialog(Of SollaTec.fAbout)(Sub(about)
                                                       title = about.lpname.Text
                                                       version = about.lversion.Text
                                                       copyright = about.lcopyr.Text
                                                       memory = about.lmem.Text
                                                       about.bclose.PerformClick()
                                                   End Sub)
                   main.AboutToolStripMenuItem1.PerformClick()
                   Assert.Equal(": Alrotro PathFinder", title)
                   Assert.Equal(": 1.0.0.0", version)
                   Assert.Equal("© 2009-2010. J. Doe. All rights reserved", copyright)
                   ' The memory label is ": ", then digits with dots or commas, then a KB, MB or
                   ' GB unit.
                   Assert.Matches("^: [0-9.,]+ (KB|MB|GB)$", memory)
               End Sub)
    End Sub
End Class
