Imports SollaTec.My

''' <summary>
''' Settings, file types, the read-content warning, the window buttons and the wizard, through the
''' dialogs' own handlers as the main window opens them.
''' </summary>
Public Class DialogTests

    Private Shared Sub OpenSettings(ByVal main As SollaTec.fMain, ByVal answer As Action(Of SollaTec.fSettings))
        Ui.OnDialog(Of SollaTec.fSettings)(answer)
        main.IndexToolStripMenuItem1.PerformClick()
    End Sub

    <Fact>
    Public Sub SettingsSaveStoresAndAppliesTheValues()
        Ui.Run(Sub()
                   Dim main = Ui.StartProgram()
                   OpenSettings(main, Sub(settings)
                                          settings.chkload.Checked = True
                                          settings.chkSave.Checked = False
                                          settings.cmbview.SelectedItem = "Tile"
                                          settings.nmOpacity.Value = 80
                                          settings.chkGrid.Checked = False
                                          settings.bc5.PerformClick()
                                          settings.Bsave.PerformClick()
                                      End Sub)
                   Dim saved = MySettings.Default
                   Assert.Equal({True, False, False}, {saved.AutoLoad, saved.AutoSave, saved.Gridline})
                   Assert.Equal({4, 80}, {saved.style, saved.Opacity})
                   Assert.Equal(Drawing.Color.Honeydew, saved.BackCLR)
                   Assert.Equal(View.Tile, main.ListB.View)
                   Assert.Equal(0.8, main.Opacity, 2)
                   Assert.False(main.ListB.GridLines)
                   Assert.Equal(Drawing.Color.Honeydew, main.BackColor)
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
                                          settings.bc6.PerformClick()
                                          shown = main.BackColor
                                          settings.Bclose.PerformClick()
                                      End Sub)
                   Assert.Equal(Drawing.Color.AliceBlue, shown)
                   Assert.Equal(MySettings.Default.BackCLR, main.BackColor)
                   MySettings.Default.AutoLoad = True
                   MySettings.Default.Opacity = 50
                   MySettings.Default.style = 3
                   MySettings.Default.BackCLR = Drawing.Color.Lavender
                   Dim customizeShown As Boolean = False
                   OpenSettings(main, Sub(settings)
                                          settings.bdefaults.PerformClick()
                                          Ui.OnDialog(Of SollaTec.fCustomz)(Sub(customize)
                                                                                customizeShown = True
                                                                                customize.Bclose.PerformClick()
                                                                            End Sub)
                                          settings.Button2.PerformClick()
                                          settings.Bsave.PerformClick()
                                      End Sub)
                   Dim saved = MySettings.Default
                   Assert.True(customizeShown)
                   Assert.Equal({False, True, True, True}, {saved.AutoLoad, saved.AutoSave, saved.Gridline, saved.Notif})
                   Assert.Equal({1, 100}, {saved.style, saved.Opacity})
                   Assert.Equal(Drawing.Color.FromArgb(255, 224, 192).ToArgb(), saved.BackCLR.ToArgb())
               End Sub)
    End Sub
End Class
