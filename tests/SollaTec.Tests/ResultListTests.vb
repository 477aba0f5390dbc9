Imports SollaTec.My

''' <summary>
''' The jobs on a search's results, through the program's own menus, buttons and dialogs.
''' </summary>
Public Class ResultListTests

    ''' <summary>
    ''' A folder with item1.txt, item2.txt and the folder itemdir (holding 2000 bytes), searched for
    ''' "item" as the user does.
    ''' </summary>
    Private Shared Function SearchedFolder(ByRef main As SollaTec.fMain) As String
        ' Name lengths and byte counts are chosen for later checks. item1.txt sorts before
        ' item2.txt, which sorts before itemdir, because "1" < "2" < "d" ordinally. item2.txt's 6
        ' bytes and itemdir's 2000 bytes are the sizes the properties test expects.
        Dim root = Ui.NewFolder()
        File.WriteAllText(Path.Combine(root, "item1.txt"), "abc")
        File.WriteAllText(Path.Combine(root, "item2.txt"), "abcdef")
        Directory.CreateDirectory(Path.Combine(root, "itemdir"))
        File.WriteAllText(Path.Combine(root, "itemdir", "inside.dat"), New String("x"c, 2000))
        ' The form comes back to the caller through the ByRef parameter and the root folder
        ' through the return value. Tests that only need the form ignore the return value.
        main = Ui.StartProgram()
        Ui.Search(main, root, "item")
        Return root
    End Function

    Private Shared Function Row(ByVal main As SollaTec.fMain, ByVal name As String) As ListViewItem
        ' FirstOrDefault gives Nothing for a name no longer listed. The delete test relies on this
        ' with Assert.Null.
        Return main.ListB.Items.Cast(Of ListViewItem).FirstOrDefault(Function(i) i.Text = name)
    End Function

    Private Shared Sub SelectRow(ByVal main As SollaTec.fMain, ByVal name As String)
        ' Clearing first leaves only the named row selected, so each menu action works on that
        ' single row.
        main.ListB.SelectedItems.Clear()
        ' Throws a NullReferenceException if the name is not listed, failing the test at the
        ' selection step.
        Row(main, name).Selected = True
    End Sub

    ''' <summary>
    ''' The search runs in the Small view, the saved style, and every switch to Small comes from
    ''' another view; each time every row has its own place.
    ''' </summary>
    <Fact>
    Public Sub ViewsFromStyleMenuAndItemMenuAreKeptInSettings()
        Ui.Run(Sub()
                   Dim main As SollaTec.fMain = Nothing
                   ' Style 2 matches View.SmallIcon in the table below, so the search starts in
                   ' the Small view.
                   MySettings.Default.style = 2
                   SearchedFolder(main)
                   Dim rows = main.ListB.Items.Cast(Of ListViewItem)
                   ' "apart" is true when no two rows have intersecting Bounds. rows is a lazy
                   ' query, so each call reads the current items and their current positions.
                   Dim apart = Function() Not rows.Any(Function(a) rows.Any(Function(b) b IsNot a AndAlso b.Bounds.IntersectsWith(a.Bounds)))
                   Assert.True(apart())
                   ' Each tuple holds the menu-bar item, the item-menu item, the expected View,
                   ' and the number expected in the style setting.
                   Dim views = {Tuple.Create(main.mLarge, main.Lmlarge, View.LargeIcon, 0), Tuple.Create(main.mDetails, main.lmdetails, View.Details, 1),
                                Tuple.Create(main.mSmall, main.lmsmall, View.SmallIcon, 2), Tuple.Create(main.mList, main.lmlist, View.List, 3),
                                Tuple.Create(main.mTile, main.lmtiles, View.Tile, 4)}
                   For Each v In views
                       For Each item In {v.Item1, v.Item2}
                           ' Switching to Details first makes every click below a real change of
                           ' view. For Details itself (style 1), Tile is clicked afterwards so
                           ' that the Details click also changes something.
                           main.mDetails.PerformClick()
                           If v.Item4 = 1 Then main.mTile.PerformClick()
                           item.PerformClick()
                           Assert.Equal(v.Item3, main.ListB.View)
                           Assert.Equal(v.Item4, MySettings.Default.style)
                           ' Both menus must show the same check mark whichever of them was
                           ' clicked.
                           Assert.True(v.Item1.Checked AndAlso v.Item2.Checked)
                           If v.Item3 = View.SmallIcon Then Assert.True(apart())
                       Next
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ArrangeFromMenuBarAndItemMenuSortsTheList()
        Ui.Run(Sub()
                   Dim main As SollaTec.fMain = Nothing
                   SearchedFolder(main)
                   Dim arrange = {Tuple.Create(main.AToZToolStripMenuItem, main.ToolStripMenuItem19, SortOrder.Ascending),
                                  Tuple.Create(main.ZToAToolStripMenuItem, main.ToolStripMenuItem20, SortOrder.Descending),
                                  Tuple.Create(main.NoneToolStripMenuItem, main.ToolStripMenuItem21, SortOrder.None)}
                   For Each a In arrange
                       For Each item In {a.Item1, a.Item2}
                           ' Sorting is set to a different order before each click, so the
                           ' assertion sees the click's effect and not the previous state.
                           ' Ascending starts from Descending; the other two start from Ascending.
                           main.ListB.Sorting = If(a.Item3 = SortOrder.Ascending, SortOrder.Descending, SortOrder.Ascending)
                           item.PerformClick()
                           Assert.Equal(a.Item3, main.ListB.Sorting)
                       Next
                   Next
                   main.AToZToolStripMenuItem.PerformClick()
                   ' Ascending puts item1.txt first and descending puts itemdir first, following
                   ' the ordinal order of the three names.
                   Assert.Equal("item1.txt", main.ListB.Items(0).Text)
                   main.ZToAToolStripMenuItem.PerformClick()
                   Assert.Equal("itemdir", main.ListB.Items(0).Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpeningAFolderShowsTheBrowserAndSearchResultsBringsTheListBack()
        Ui.Run(Sub()
                   Dim main As SollaTec.fMain = Nothing
                   SearchedFolder(main)
                   SelectRow(main, "itemdir")
                   ' bback is enabled by hand so the assertion below can show that executing a
                   ' folder disables it.
                   main.bback.Enabled = True
                   ' itemdir is a folder, so executing it swaps the Plist panel for the pweb
                   ' panel.
                   main.ExecuteItemToolStripMenuItem.PerformClick()
                   Assert.True(main.pweb.Visible)
                   Assert.False(main.Plist.Visible)
                   Assert.False(main.bback.Enabled)
                   main.bresult.PerformClick()
                   Assert.True(main.Plist.Visible)
                   Assert.False(main.pweb.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' A stand-in xdg-open, first on PATH, writes down what each opener hands it.
    ''' </summary>
    <Fact>
    Public Sub ExecuteOpenContainingFolderAndGoOnlineHandTheirTargetToTheOpener()
        ' The script appends its first argument as one line to the "handed" file. It is made
        ' executable with chmod, since the opener is run as a command found on PATH.
        Dim opener = Ui.NewFolder()
        Dim handed = Path.Combine(opener, "handed")
        File.WriteAllText(Path.Combine(opener, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & handed & """" & vbLf)
        Diagnostics.Process.Start("chmod", "+x """ & Path.Combine(opener, "xdg-open") & """").WaitForExit()
        Dim systemPath = Environment.GetEnvironmentVariable("PATH")
        ' The opener folder goes in front of the system PATH so its xdg-open is found first. The
        ' Finally block restores PATH even if the test fails.
        Environment.SetEnvironmentVariable("PATH", opener & ":" & systemPath)
        Try
            Ui.Run(Sub()
                       Dim main As SollaTec.fMain = Nothing
                       Dim root = SearchedFolder(main)
                       Dim boxes As Integer = 0
                       ' Every message box is counted and closed. Expecting zero shows that none
                       ' of the three actions reported an error.
                       Ui.OnMessageBox(Sub(box)
                                           boxes += 1
                                           box.Close()
                                       End Sub)
                       SelectRow(main, "item1.txt")
                       main.ExecuteItemToolStripMenuItem.PerformClick()
                       main.OpenContainingFolderToolStripMenuItem.PerformClick()
                       main.ToolStripMenuItem3.PerformClick()
                       ' The openers may run after PerformClick returns, so the test waits until
                       ' all three lines have been written.
                       Ui.WaitFor(Function() File.Exists(handed) AndAlso File.ReadAllLines(handed).Length = 3)
                       ' Lines are ordered by descending length. The file path is always longer
                       ' than root; the expected order also assumes root is longer than the web
                       ' address.
                       Assert.Equal({root & "/item1.txt", root, "http://creations.example"}, File.ReadAllLines(handed).OrderByDescending(Function(l) l.Length))
                       Assert.Equal(0, boxes)
                       Assert.True(main.Visible)
                   End Sub)
        Finally
            Environment.SetEnvironmentVariable("PATH", systemPath)
        End Try
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheFileAndItsRowAndAFailedDeleteKeepsTheRow()
        Ui.Run(Sub()
                   Dim main As SollaTec.fMain = Nothing
                   Dim root = SearchedFolder(main)
                   SelectRow(main, "item1.txt")
                   ' MenuDel removes the file and its row; MenuXDel is used for the folder below.
                   main.MenuDel.PerformClick()
                   Assert.False(File.Exists(Path.Combine(root, "item1.txt")))
                   Assert.Null(Row(main, "item1.txt"))
                   SelectRow(main, "itemdir")
                   main.MenuXDel.PerformClick()
                   Assert.False(Directory.Exists(Path.Combine(root, "itemdir")))
                   Assert.Null(Row(main, "itemdir"))
                   Dim locked = Path.Combine(root, "item2.txt")
                   ' chattr +i makes item2.txt immutable, so deleting it fails even with root's
                   ' rights. The exception leaves PerformClick, and both the file and its row
                   ' remain. The Finally block clears the flag, or the file could not be removed
                   ' afterwards.
                   Diagnostics.Process.Start("chattr", "+i """ & locked & """").WaitForExit()
                   Try
                       SelectRow(main, "item2.txt")
                       Assert.ThrowsAny(Of Exception)(Sub() main.MenuXDel.PerformClick())
                       Assert.True(File.Exists(locked))
                       Assert.NotNull(Row(main, "item2.txt"))
                   Finally
                       Diagnostics.Process.Start("chattr", "-i """ & locked & """").WaitForExit()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub RenameRenamesAFileAndAFolderButNotOntoAnExistingName()
        Ui.Run(Sub()
                   Dim main As SollaTec.fMain = Nothing
                   Dim root = SearchedFolder(main)
                   ' The handler is queued before MenuRename opens RenameD. It types the new name
                   ' and clicks Button1. The name is given without an extension, and the file
                   ' keeps its own: "renamed" becomes renamed.txt.
                   Dim rename = Sub(name As String, newName As String)
                                    SelectRow(main, name)
                                    Ui.OnDialog(Of SollaTec.RenameD)(Sub(dialog)
                                                                         dialog.tnewname.Text = newName
                                                                         dialog.Button1.PerformClick()
                                                                     End Sub)
                                    main.MenuRename.PerformClick()
                                End Sub
                   rename("item1.txt", "renamed")
                   Assert.True(File.Exists(Path.Combine(root, "renamed.txt")))
                   ' A renamed row moves to the "Files updated" or "Folders updated" group and
                   ' keeps its location.
                   Assert.Equal({"Files updated", root}, {Row(main, "renamed.txt").Group.Header, Row(main, "renamed.txt").SubItems(1).Text})
                   rename("itemdir", "newdir")
                   Assert.True(Directory.Exists(Path.Combine(root, "newdir")))
                   Assert.Equal({"Folders updated", root}, {Row(main, "newdir").Group.Header, Row(main, "newdir").SubItems(1).Text})
                   Directory.CreateDirectory(Path.Combine(root, "taken"))
                   ' Both targets already exist: renamed.txt from the first rename and the "taken"
                   ' folder. Both renames are refused. renamed.txt still holds item1's "abc",
                   ' which shows it was not overwritten.
                   rename("item2.txt", "renamed")
                   rename("newdir", "taken")
                   Assert.True(File.Exists(Path.Combine(root, "item2.txt")) AndAlso Directory.Exists(Path.Combine(root, "newdir")))
                   Assert.Equal("abc", File.ReadAllText(Path.Combine(root, "renamed.txt")))
                   Assert.NotNull(Row(main, "item2.txt"))
                   Assert.NotNull(Row(main, "newdir"))
                   ' The sparse file is 3,000,000,000 bytes, more than Integer.MaxValue
                   ' (2,147,483,647). The new search lists it, and after the rename its size reads
                   ' 3,000,000,000 / 1000 = "3000000KB".
                   Ui.SparseFile(Path.Combine(root, "itembig.bin"), 3000000000)
                   Ui.Search(main, root, "item")
                   rename("itembig.bin", "bigger")
                   Assert.Equal({"bigger.bin", "3000000KB"}, {Row(main, "bigger.bin").Text, Row(main, "bigger.bin").SubItems(2).Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub PropertiesShowAFileAndAFolderAndSaveWritesTheAttribute()
        Ui.Run(Sub()
                   Dim main As SollaTec.fMain = Nothing
                   Dim root = SearchedFolder(main)
                   Dim shown As String() = Nothing
                   SelectRow(main, "item2.txt")
                   Ui.OnDialog(Of SollaTec.fproperties)(Sub(dialog)
                                                            ' The labels are read while the dialog is open. Both
                                                            ' boxes are then checked and Bsave writes the
                                                            ' attributes; only ReadOnly is asserted afterwards.
                                                            shown = {dialog.lName.Text, dialog.Lpath.Text, dialog.lffsize.Text, dialog.lfilemodfy.Text}
                                                            dialog.ChkHidden.Checked = True
                                                            dialog.chkReadOnly.Checked = True
                                                            dialog.Bsave.PerformClick()
                                                        End Sub)
                   main.MenuProp.PerformClick()
                   Dim item2 = Path.Combine(root, "item2.txt")
                   ' The modified time is compared in DateTime.ToString's default format, and six
                   ' bytes show as "6 B".
                   Assert.Equal({"item2.txt", root, "6 B", File.GetLastWriteTime(item2).ToString()}, shown)
                   Assert.True(File.GetAttributes(item2).HasFlag(FileAttributes.ReadOnly))
                   SelectRow(main, "itemdir")
                   Dim showFolder = Sub()
                                        shown = Nothing
                                        Ui.OnDialog(Of SollaTec.fproperties)(Sub(dialog)
                                                                                 ' The folder size is found in the background.
                                                                                 ' tupdate is disabled once that work ends, so the
                                                                                 ' labels are read only after that.
                                                                                 Ui.WaitFor(Function() Not dialog.tupdate.Enabled)
                                                                                 shown = {dialog.lName.Text, dialog.lffsize.Text}
                                                                                 dialog.Bclose.PerformClick()
                                                                             End Sub)
                                        main.MenuProp.PerformClick()
                                    End Sub
                   ' With CheckForIllegalCrossThreadCalls on, WinForms throws when a control is
                   ' touched from a worker thread. This run therefore also checks that the size
                   ' reaches the labels on the UI thread. The setting is switched off again
                   ' afterwards.
                   Control.CheckForIllegalCrossThreadCalls = True
                   Try
                       showFolder()
                   Finally
                       Control.CheckForIllegalCrossThreadCalls = False
                   End Try
                   ' The properties dialog divides by 1024: 2000 / 1024 = 1.953125, shown as
                   ' "1.953 KB". The list instead divides by 1000.
                   Assert.Equal({"itemdir", "1.953 KB"}, shown)
                   ' The dialog's worker keeps root's rights here, so only the dialog's own listing is denied.
                   Directory.CreateDirectory(Path.Combine(root, "itemdir", "locked"))
                   Ui.Deny(Path.Combine(root, "itemdir", "locked"))
                   showFolder()
                   ' With an unreadable subfolder inside, the dialog must still open and show the
                   ' folder's name; its size is not checked.
                   Assert.Equal("itemdir", shown(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub CopyPutsSelectedCheckedOrAllPathsOnTheClipboard()
        Ui.Run(Sub()
                   Dim main As SollaTec.fMain = Nothing
                   Dim root = SearchedFolder(main)
                   ' The file-drop list is sorted ordinally, so comparisons do not depend on the
                   ' order the program adds paths.
                   Dim copied = Function() Clipboard.GetFileDropList().Cast(Of String).OrderBy(Function(p) p, StringComparer.Ordinal).ToArray()
                   ' The paths are joined with a backslash. They are also in ordinal order, since
                   ' "1" < "2" < "d".
                   Dim all = {root & "\item1.txt", root & "\item2.txt", root & "\itemdir"}
                   SelectRow(main, "item2.txt")
                   ' ToolStripMenuItem14 copies the selected rows, ToolStripMenuItem15 the checked
                   ' rows, and ToolStripMenuItem16 every row.
                   main.ToolStripMenuItem14.PerformClick()
                   Assert.Equal({root & "\item2.txt"}, copied())
                   main.Bcheckall.PerformClick()
                   Assert.True(main.ListB.Items.Cast(Of ListViewItem).All(Function(i) i.Checked))
                   main.ToolStripMenuItem15.PerformClick()
                   Assert.Equal(all, copied())
                   main.Buncheckall.PerformClick()
                   Assert.Empty(main.ListB.CheckedItems)
                   ' Checking only itemdir shows that ToolStripMenuItem15 follows the checked
                   ' rows, not the earlier check-all.
                   Row(main, "itemdir").Checked = True
                   main.ToolStripMenuItem15.PerformClick()
                   Assert.Equal({root & "\itemdir"}, copied())
                   main.ToolStripMenuItem16.PerformClick()
                   Assert.Equal(all, copied())
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveAsIntoAChosenFolderThenOpenResultFromItAndNewSearch()
        Ui.Run(Sub()
                   Dim main As SollaTec.fMain = Nothing
                   SearchedFolder(main)
                   Dim found = main.ListB.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToList()
                   Dim chosen = Path.Combine(Ui.NewFolder(), "chosen")
                   ' SelectedPath is set and the folder dialog is answered with OK before Save As
                   ' opens it. The results therefore go to "chosen", which does not exist yet.
                   main.FolderSaveD.SelectedPath = chosen
                   Ui.OnFolderDialog(DialogResult.OK)
                   main.SaveAsToolStripMenuItem1.PerformClick()
                   ' Three .pfr files are expected anywhere beneath the chosen folder, the same
                   ' count as the three listed rows.
                   Assert.Equal(3, Directory.GetFiles(chosen, "*.pfr", SearchOption.AllDirectories).Length)
                   main.NewToolStripMenuItem1.PerformClick()
                   Assert.Empty(main.ListB.Items)
                   ' New also hides the pfinish panel, not only the rows.
                   Assert.False(main.pfinish.Visible)
                   main.FolderD.SelectedPath = chosen
                   Ui.OnFolderDialog(DialogResult.OK)
                   main.OpenToolStripMenuItem1.PerformClick()
                   Ui.WaitFor(Function() Not Application.OpenForms.OfType(Of SollaTec.Fadd).Any(Function(f) f.Visible))
                   Assert.Equal(found, main.ListB.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToList())
                   Assert.Equal("Opened result from the folder " & chosen, main.lstatus.Text)
                   Dim other = Path.Combine(Ui.NewFolder(), "cancelled")
                   main.FolderSaveD.SelectedPath = other
                   ' With Cancel nothing is written, so the path set on the dialog is never
                   ' created.
                   Ui.OnFolderDialog(DialogResult.Cancel)
                   main.SaveAsToolStripMenuItem1.PerformClick()
                   Assert.False(Directory.Exists(other))
               End Sub)
    End Sub
End Class
