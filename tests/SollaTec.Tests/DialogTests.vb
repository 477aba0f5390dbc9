Imports SollaTec.My

''' <summary>
''' Settings, file types, the read-content warning, the window buttons and the wizard, through the
''' dialogs' own handlers as the main window opens them.
''' </summary>
Public Class DialogTests

    ''' <summary>
    ''' The answer is registered before the menu click so that it is ready when the click opens the
    ''' settings dialog; the tests below depend on this order.
    ''' </summary>
    Private Shared Sub OpenSettings(ByVal main As SollaTec.fMain, ByVal answer As Action(Of SollaTec.fSettings))
        Ui.OnDialog(Of SollaTec.fSettings)(answer)
        main.SettingsToolStripMenuItem1.PerformClick()
    End Sub

    <Fact>
    Public Sub SettingsSaveStoresAndAppliesTheValues()
        Ui.Run(Sub()
                   Dim main = Ui.StartProgram()
                   OpenSettings(main, Sub(settings)
                                          settings.chkload.Checked = True
                                          settings.chkSave.Checked = False
                                          ' The asserts below expect Tile to be stored as style 4
                                          ' and the bc5 colour button to give Honeydew.
                                          settings.cmbview.SelectedItem = "Tile"
                                          settings.nmOpacity.Value = 80
                                          settings.chkGrid.Checked = False
                                          settings.bc5.PerformClick()
                                          settings.Bsave.PerformClick()
                                      End Sub)
                   ' Read only after the dialog has closed, when Bsave has stored the values.
                   Dim saved = MySettings.Default
                   Assert.Equal({True, False, False}, {saved.AutoLoad, saved.AutoSave, saved.Gridline})
                   Assert.Equal({4, 80}, {saved.style, saved.Opacity})
                   Assert.Equal(Drawing.Color.Honeydew, saved.BackCLR)
                   Assert.Equal(View.Tile, main.ListB.View)
                   ' Opacity 80 becomes 0.8 on the form; the third argument compares to two
                   ' decimal places.
                   Assert.Equal(0.8, main.Opacity, 2)
                   Assert.False(main.ListB.GridLines)
                   Assert.Equal(Drawing.Color.Honeydew, main.BackColor)
                   ' Opening and saving again with no changes still gives style 4, so the dialog
                   ' starts from the stored view rather than a fixed one.
                   OpenSettings(main, Sub(settings) settings.Bsave.PerformClick())
                   Assert.Equal(4, MySettings.Default.style)
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsColourShowsOnTheMainWindowUntilCloseAndDefaultsResetTheValues()
        Ui.Run(Sub()
                   Dim main = Ui.StartProgram()
                   Dim shown As Drawing.Color
                   OpenSettings(main, Sub(settings)
                                          ' bc6 previews AliceBlue on the main window; the colour
                                          ' is captured before Bclose so the preview itself can be
                                          ' checked.
                                          settings.bc6.PerformClick()
                                          shown = main.BackColor
                                          settings.Bclose.PerformClick()
                                      End Sub)
                   Assert.Equal(Drawing.Color.AliceBlue, shown)
                   ' After Bclose the main window is back to the stored colour, so closing drops
                   ' the preview.
                   Assert.Equal(MySettings.Default.BackCLR, main.BackColor)
                   ' Values unlike the defaults are set first, so the reset below is visible in
                   ' every field.
                   MySettings.Default.AutoLoad = True
                   MySettings.Default.Opacity = 50
                   MySettings.Default.style = 3
                   MySettings.Default.BackCLR = Drawing.Color.Lavender
                   Dim customizeShown As Boolean = False
                   OpenSettings(main, Sub(settings)
                                          settings.bdefaults.PerformClick()
                                          ' Registered inside the settings answer because the
                                          ' customize dialog opens from within the settings
                                          ' dialog, through Button2.
                                          Ui.OnDialog(Of SollaTec.fCustomz)(Sub(customize)
                                                                                customizeShown = True
                                                                                customize.Bclose.PerformClick()
                                                                            End Sub)
                                          settings.Button2.PerformClick()
                                          settings.Bsave.PerformClick()
                                      End Sub)
                   Dim saved = MySettings.Default
                   Assert.True(customizeShown)
                   ' The defaults are AutoLoad off and AutoSave, grid lines and notifications on.
                   Assert.Equal({False, True, True, True}, {saved.AutoLoad, saved.AutoSave, saved.Gridline, saved.Notif})
                   Assert.Equal({1, 100}, {saved.style, saved.Opacity})
                   ' Compared by ARGB value because a named colour and one built from numbers are
                   ' not Equal even when their channels match.
                   Assert.Equal(Drawing.Color.FromArgb(255, 224, 192).ToArgb(), saved.BackCLR.ToArgb())
               End Sub)
    End Sub

    <Fact>
    Public Sub CustomizeAddsEditsRemovesAndResetsEachListAndSaveStoresThem()
        Ui.Run(Sub()
                   Dim main = Ui.StartProgram()
                   Ui.OnDialog(Of SollaTec.fCustomz)(
                       Sub(customize)
                           ' Each tuple holds a list and then its add, edit, remove and defaults
                           ' buttons, in that order.
                           Dim lists = {Tuple.Create(customize.ListMusic, customize.Button10, customize.Button11, customize.Button12, customize.Button6),
                                        Tuple.Create(customize.ListVideo, customize.Button13, customize.Button9, customize.Button8, customize.Button7),
                                        Tuple.Create(customize.ListImage, customize.Button5, customize.Button4, customize.Button3, customize.Button2),
                                        Tuple.Create(customize.ListSys, customize.Button17, customize.Button16, customize.Button15, customize.Button14)}
                           For Each l In lists
                               Dim page = CType(l.Item1.Parent, TabPage)
                               ' The tab that holds the list is brought forward before its buttons
                               ' are pressed.
                               CType(page.Parent, TabControl).SelectedTab = page
                               Dim defaults = l.Item1.Items.Cast(Of String).ToList()
                               ' Answers the extension input dialog with the given text, then
                               ' presses the button that opens it.
                               Dim type = Sub(button As Button, typed As String)
                                              Ui.OnDialog(Of SollaTec.fextension)(Sub(extension)
                                                                                      extension.tInput.Text = typed
                                                                                      extension.bOK.PerformClick()
                                                                                  End Sub)
                                              button.PerformClick()
                                          End Sub
                               ' "abc" and "..xyz" are stored as ".abc" and ".xyz", so any leading
                               ' dots become exactly one.
                               type(l.Item2, "abc")
                               type(l.Item2, "..xyz")
                               l.Item1.SelectedIndex = 0
                               ' Edit replaces the selected first entry with ".new".
                               type(l.Item3, "new")
                               l.Item1.SelectedIndex = 1
                               ' Remove takes out the selected second entry.
                               l.Item4.PerformClick()
                               ' Traced with defaults d0, d1, d2…: the adds give d0, d1, d2…,
                               ' .abc, .xyz; the edit turns d0 into .new; removing index 1 leaves
                               ' .new, d2…, .abc, .xyz.
                               Assert.Equal({".new"}.Concat(defaults.Skip(2)).Concat({".abc", ".xyz"}), l.Item1.Items.Cast(Of String))
                               l.Item5.PerformClick()
                               ' The defaults button brings back exactly the list the dialog
                               ' opened with.
                               Assert.Equal(defaults, l.Item1.Items.Cast(Of String))
                               ' Each list is saved as its defaults plus ".zz".
                               type(l.Item2, "zz")
                           Next
                           customize.Bsave.PerformClick()
                       End Sub)
                   ' This menu item opens the customize dialog whose answer is registered above.
                   main.ToolStripMenuItem17.PerformClick()
                   Dim saved = MySettings.Default
                   ' The music defaults have four entries and the system-file defaults five.
                   Assert.Equal({".mp3", ".wav", ".wma", ".au", ".zz"}, saved.MediaMusic.Cast(Of String))
                   Assert.Equal({".mpg", ".wmv", ".avi", ".dat", ".zz"}, saved.MediaVDO.Cast(Of String))
                   Assert.Equal({".jpg", ".bmp", ".png", ".gif", ".zz"}, saved.MediaPic.Cast(Of String))
                   Assert.Equal({".exe", ".dll", ".inf", ".ini", ".msi", ".zz"}, saved.ProFiles.Cast(Of String))
               End Sub)
    End Sub

    <Fact>
    Public Sub CustomizeCloseDropsTheEditsAndDefaultsResetAllLists()
        Ui.Run(Sub()
                   Dim main = Ui.StartProgram()
                   ' The stored lists are changed directly so that a later reset has something to
                   ' undo.
                   MySettings.Default.MediaPic.Clear()
                   MySettings.Default.ProFiles.Add(".bat")
                   Ui.OnDialog(Of SollaTec.fCustomz)(Sub(customize)
                                                         customize.bdefaults.PerformClick()
                                                         ' Close after defaults discards them, so MediaPic
                                                         ' stays empty.
                                                         customize.Bclose.PerformClick()
                                                     End Sub)
                   main.ToolStripMenuItem17.PerformClick()
                   Assert.Empty(MySettings.Default.MediaPic)
                   Ui.OnDialog(Of SollaTec.fCustomz)(Sub(customize)
                                                         customize.bdefaults.PerformClick()
                                                         ' Defaults followed by Save rewrites every list,
                                                         ' which also drops the added ".bat".
                                                         customize.Bsave.PerformClick()
                                                     End Sub)
                   main.ToolStripMenuItem17.PerformClick()
                   Assert.Equal({".jpg", ".bmp", ".png", ".gif"}, MySettings.Default.MediaPic.Cast(Of String))
                   Assert.Equal({".exe", ".dll", ".inf", ".ini", ".msi"}, MySettings.Default.ProFiles.Cast(Of String))
               End Sub)
    End Sub

    <Fact>
    Public Sub RestoreDefaultsOnNextStartAndAfterNextSearch()
        ' An empty folder to search, so the search itself finds nothing.
        Dim root = Ui.NewFolder()
        Ui.Run(Sub()
                   Dim main = Ui.StartProgram()
                   ' Empties the music list and ticks exactly one of the two restore boxes:
                   ' chkthis when restoreOnStart is True, chkrestore otherwise.
                   Dim customizeWith = Sub(restoreOnStart As Boolean)
                                           Ui.OnDialog(Of SollaTec.fCustomz)(Sub(customize)
                                                                                 customize.ListMusic.Items.Clear()
                                                                                 customize.chkthis.Checked = restoreOnStart
                                                                                 customize.chkrestore.Checked = Not restoreOnStart
                                                                                 customize.Bsave.PerformClick()
                                                                             End Sub)
                                           main.ToolStripMenuItem17.PerformClick()
                                       End Sub
                   ' With chkrestore ticked the emptied list stays until the next search.
                   customizeWith(False)
                   Assert.Empty(MySettings.Default.MediaMusic)
                   Ui.Search(main, root, "x")
                   ' After the search the four default music extensions are back and the form's
                   ' restore flag is cleared.
                   Assert.Equal(4, MySettings.Default.MediaMusic.Count)
                   Assert.False(main.restore)
                   customizeWith(True)
                   ' With chkthis ticked, the stored restore setting stays True until the program
                   ' starts again.
                   Assert.True(MySettings.Default.restore)
                   main = Ui.Restart()
                   ' The restart brings back the defaults and clears the stored flag.
                   Assert.Equal(4, MySettings.Default.MediaMusic.Count)
                   Assert.False(MySettings.Default.restore)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReadContentWarningCancelUnticksOkKeepsAndItsBoxTurnsItOff()
        Ui.Run(Sub()
                   Dim main = Ui.StartProgram()
                   Dim text As String = ""
                   ' Bclose on the warning is expected to untick the box that opened it; the label
                   ' text is captured for the check below.
                   Ui.OnDialog(Of SollaTec.fmemory)(Sub(warning)
                                                        text = warning.Label8.Text
                                                        warning.Bclose.PerformClick()
                                                    End Sub)
                   main.chkread.Checked = True
                   Assert.False(main.chkread.Checked)
                   Assert.Contains("much slower than a search by name", text)
                   Ui.OnDialog(Of SollaTec.fmemory)(Sub(warning)
                                                        ' Ticking the warning box and pressing Bsave keeps
                                                        ' the read option on and turns the stored warning
                                                        ' setting off.
                                                        warning.chkwarning.Checked = True
                                                        warning.Bsave.PerformClick()
                                                    End Sub)
                   main.chkread.Checked = True
                   Assert.True(main.chkread.Checked)
                   Assert.False(MySettings.Default.warning)
                   main.chkread.Checked = False
                   Dim shown As Boolean = False
                   ' With the warning setting off the dialog must not open, so shown stays False.
                   Ui.OnDialog(Of SollaTec.fmemory)(Sub(warning)
                                                        shown = True
                                                        warning.Bsave.PerformClick()
                                                    End Sub)
                   main.chkread.Checked = True
                   Assert.False(shown)
               End Sub)
    End Sub

    ''' <summary>
    ''' Without a window manager under Xvfb, Mono reads every window back as Normal, so only the
    ''' kept setting is seen here.
    ''' </summary>
    <Fact>
    Public Sub MaximiseIsKeptInSettings()
        Ui.Run(Sub()
                   Dim main = Ui.StartProgram()
                   ' Button8 stores max as True.
                   main.Button8.PerformClick()
                   Assert.True(MySettings.Default.max)
                   ' After Button7 the stored value still reads True.
                   main.Button7.PerformClick()
                   Assert.True(MySettings.Default.max)
               End Sub)
    End Sub

    <Fact>
    Public Sub QuickWizardOpensFromTheMenuAndItsBoxTurnsTheStartWizardOff()
        Ui.Run(Sub()
                   Dim main = Ui.StartProgram()
                   ' Set to True first so that its change to False shows the box took effect.
                   MySettings.Default.wizard = True
                   Ui.OnDialog(Of SollaTec.fWizard)(Sub(wizard)
                                                        wizard.chkwarning.Checked = True
                                                        ' Button1 closes the wizard with its box ticked; the
                                                        ' menu item below opens it.
                                                        wizard.Button1.PerformClick()
                                                    End Sub)
                   main.ToolStripMenuItem18.PerformClick()
                   Assert.False(MySettings.Default.wizard)
               End Sub)
    End Sub
End Class
