Imports System.IO
Imports System.IO.File
Imports System.ComponentModel
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the search once for each extension in My.Settings.ProFiles, and only when chkmusic is
    ''' ticked. Every match goes into ListB under one new group, the found-count box is raised by
    ''' one per match, and bfinish_Click always runs at the end. The scan goes on only while the
    ''' file C:\Alrotro\PFStop.sni exists. If that file is gone at any check, the current loop ends,
    ''' so deleting it stops the scan at the next match, folder or extension.
    ''' </summary>
    Private Sub bProDIR_Click(sender As System.Object, e As System.EventArgs) Handles bProDIR.Click
        Dim vereverywhere As String
        If chkevery.Checked = True Then
            ' Remove(1, 2) keeps just the drive letter. "D:\" becomes "D", giving the header
            ' "Program Files in D Drive". tfolder must hold at least three characters, or Remove
            ' throws.
            vereverywhere = "Program Files in " & tfolder.Text.Remove(1, 2) & " Drive"
        Else
            vereverywhere = "Program Files"
        End If
        ' A new group is added on every call, so running the search twice gives two groups, each
        ' holding its own run's items.
        Dim groupp1 As New ListViewGroup(vereverywhere, HorizontalAlignment.Left)
        ListB.Groups.Add(groupp1)
        ' Progress is counted in extensions, not files. Maximum is the number of entries in
        ' ProFiles, and one step is taken after each extension's folders are searched.
        If chkevery.Checked = False Then
            ProgressBar1.Style = ProgressBarStyle.Continuous
            ProgressBar1.Maximum = My.Settings.ProFiles.Count
            ProgressBar1.Value = 0
        End If
        Dim scanned As Integer = 0
        If chkmusic.Checked = True Then
            For Each itm As String In My.Settings.ProFiles
                ' The pattern wraps the search text in wildcards and ends with the extension. For
                ' example, tfile "report" with item ".pdf" gives "*report*.pdf".
                Dim search As String = "*" & tfile.Text & "*" & itm
                If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then

                Else
                    Exit For
                End If
                ' A length of 3 means tfolder is a drive root such as "C:\". Only then are the
                ' root's own files searched, top level only, before the folders listed in ListF.
                If tfolder.Text.Length = 3 Then
                    ' Any exception from the enumeration or from handling one file is caught
                    ' below. That abandons the rest of this root search without a message, and the
                    ' ListF folders are still searched.
                    Try
                        For Each foundFile As String In My.Computer.FileSystem.GetFiles(tfolder.Text, _
                                     FileIO.SearchOption.SearchTopLevelOnly, search)
                            Dim newparent As String = tfolder.Text
                            ' "C:\" becomes "C:". Removing that length plus one strips "C:\" from
                            ' "C:\a.txt" to leave "a.txt". Storing "C:" as the parent lets the
                            ' copy handlers rebuild the path as parent & "\" & name.
                            newparent = newparent.Remove(2, 1)
                            Dim filename As String = foundFile.Remove(0, newparent.Length + 1)
                            Dim filebytes As Long = My.Computer.FileSystem.GetFileInfo(foundFile).Length
                            status.lstatus.Text = "Scanning in " & newparent & "    for " & itm & " files"
                            ' The icon is added to both image lists so their indexes stay aligned.
                            ' ximg becomes the new count, so ximg - 1 is the index just added. For
                            ' example, five images grow to six, and the item uses index 5.
                            fileicon = Icon.ExtractAssociatedIcon(foundFile)
                            sys.Image = fileicon.ToBitmap()
                            imageListSmall.Images.Add(sys.Image)
                            imageListLarge.Images.Add(sys.Image)
                            ximg = imageListLarge.Images.Count
                            Dim lvi As New ListViewItem(filename, ximg - 1, groupp1)
                            lvi.SubItems.Add(newparent)
                            ' The size is divided by 1000, not 1024, and keeps its decimals, so
                            ' 2500 bytes shows as "2.5KB".
                            lvi.SubItems.Add(filebytes / 1000 & "KB")
                            ListB.Items.AddRange(New ListViewItem() {lvi})
                            ' The running total lives as text in tfnum and is converted to Integer
                            ' and back for each match.
                            Dim x100 As Integer = tfnum.Text
                            tfnum.Text = x100 + 1
                            If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then

                            Else
                                Exit For
                            End If
                        Next
                    Catch ex As Exception
                    End Try
                End If
                ' Each ListF entry is appended to tfolder with no separator added. "C:\" and
                ' "Program Files" give "C:\Program Files", so entries must fit that join.
                For Each itm2 As String In ListF.Items
                    If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then

                    Else
                        Exit For
                    End If
                    status.lstatus.Text = "Scanning in " & tfolder.Text & itm2 & "    for " & itm & " files"
                    ' ShowDialog is modal. The search of this folder starts only after the status
                    ' form closes, and this happens once per folder for every extension.
                    status.ShowDialog()
                    Try
                        ' An exception anywhere in this folder's enumeration ends only this
                        ' folder. The loop then moves on to the next ListF entry.
                        For Each foundFile As String In GetReadable(tfolder.Text & itm2, True, search)
                            ' The parent comes from the full path, and the name is what follows it
                            ' and its separator. "C:\Program Files\App\x.exe" gives the parent
                            ' "C:\Program Files\App" and the name "x.exe", and subitem 1 holds the
                            ' parent for the copy handlers.
                            Dim parentF As String = My.Computer.FileSystem.GetParentPath(foundFile)
                            Dim filename As String = foundFile.Remove(0, parentF.Length + 1)
                            Dim filebytes As Long = My.Computer.FileSystem.GetFileInfo(foundFile).Length
                            status.lstatus.Text = "Scanning in " & parentF & "    for " & itm & " files"
                            fileicon = Icon.ExtractAssociatedIcon(foundFile)
                            sys.Image = fileicon.ToBitmap()
                            imageListSmall.Images.Add(sys.Image)
                            imageListLarge.Images.Add(sys.Image)
                            ximg = imageListLarge.Images.Count
                            Dim lvi As New ListViewItem(filename, ximg - 1, groupp1)
                            lvi.SubItems.Add(parentF)
                            lvi.SubItems.Add(filebytes / 1000 & "KB")
                            ListB.Items.AddRange(New ListViewItem() {lvi})
                            Dim x100 As Integer = tfnum.Text
                            tfnum.Text = x100 + 1
                            If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then

                            Else
                                Exit For
                            End If
                        Next
                    Catch ex As Exception
                    End Try
                Next
                ' After the last extension, Value equals Maximum unless the stop file ended the
                ' scan early.
                If chkevery.Checked = False Then
                    scanned += 1
                    ProgressBar1.Value = scanned
                End If

                If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then

                Else
                    Exit For
                End If
            Next

        End If

        ' The bar is put back to Marquee once the scan is over, matching the style it was switched
        ' from at the start.
        If chkevery.Checked = False Then
            ProgressBar1.Style = ProgressBarStyle.Marquee
        End If
        ' bfinish_Click runs even when chkmusic is unticked or the scan stopped early, so the
        ' finishing step never depends on whether anything was found.
        bfinish_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Three menu items share each sort handler. ListView sorting compares the item text, which is
    ''' the file name.
    ''' </summary>
    Private Sub AToZToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles maz.Click, AToZToolStripMenuItem.Click, ToolStripMenuItem19.Click
        ListB.Sorting = Windows.Forms.SortOrder.Ascending
    End Sub

    Private Sub ZToAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles mza.Click, ZToAToolStripMenuItem.Click, ToolStripMenuItem20.Click
        ListB.Sorting = Windows.Forms.SortOrder.Descending
    End Sub

    Private Sub NoneToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles mnone.Click, NoneToolStripMenuItem.Click, ToolStripMenuItem21.Click
        ListB.Sorting = Windows.Forms.SortOrder.None
    End Sub

    ''' <summary>
    ''' Reopens the results in the saved folder only if that folder still exists. The list is
    ''' emptied first, so nothing from the current search stays once Fadd has been shown.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem4.Click
        If My.Computer.FileSystem.DirectoryExists(My.Settings.savepath) Then
            ListB.Items.Clear()
            Fadd.ShowDialog()
            lstatus.Text = "Opened result from the folder " & My.Settings.savepath
        Else
            MsgBox("Loading error", MsgBoxStyle.Critical, "Open last")
        End If
    End Sub


    Private Sub ToolStripMenuItem12_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem12.Click
        bclose_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Refresh only repaints the list. It does not run the search again.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ListB.Refresh()
    End Sub

    ''' <summary>
    ''' The context-menu view items just forward to the main view handlers, which keep both menus'
    ''' checks in step.
    ''' </summary>
    Private Sub Lmlarge_Click(sender As System.Object, e As System.EventArgs) Handles Lmlarge.Click
        mLarge_Click(sender, e)
    End Sub

    Private Sub lmsmall_Click(sender As System.Object, e As System.EventArgs) Handles lmsmall.Click
        mSmall_Click(sender, e)
    End Sub

    Private Sub lmtiles_Click(sender As System.Object, e As System.EventArgs) Handles lmtiles.Click
        mTile_Click(sender, e)
    End Sub

    Private Sub lmlist_Click(sender As System.Object, e As System.EventArgs) Handles lmlist.Click
        mList_Click(sender, e)
    End Sub


    Private Sub lmdetails_Click(sender As System.Object, e As System.EventArgs) Handles lmdetails.Click
        mDetails_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Puts the paths held in ListSelected on the clipboard as a file drop list, so they can be
    ''' pasted as files. SetFileDropList throws on an empty collection, so with nothing listed the
    ''' catch takes it and the clipboard is not set.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem14.Click

        Try
            Dim MyFiles As New Specialized.StringCollection
            For Each tm As String In ListSelected.Items
                MyFiles.Add(tm)
            Next
            If ListB.Enabled = True Then
                My.Computer.Clipboard.SetFileDropList(MyFiles)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' ListSelected is cleared and refilled with the checked items, so after this it holds only
    ''' those paths. Each path is rebuilt from subitem 1 and the name: "C:\Docs" and "a.txt" give
    ''' "C:\Docs\a.txt". tm is late bound, and an item with no group throws on Group.Header, ending
    ''' the copy before the clipboard is set.
    ''' </summary>
    Private Sub ToolStripMenuItem15_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem15.Click
        Try
            ListSelected.Items.Clear()
            For Each tm As Object In ListB.CheckedItems
                Dim vereverywhere As String = tm.Group.Header
                If ListB.Enabled = True Then
                    ListSelected.Items.Add(tm.SubItems(1).Text + "\" + tm.Text)
                End If
            Next
            Dim MyFiles As New Specialized.StringCollection
            For Each tm As String In ListSelected.Items
                MyFiles.Add(tm)
            Next
            My.Computer.Clipboard.SetFileDropList(MyFiles)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same as copying the checked items, but it takes every item whatever its check state, and it
    ''' leaves ListSelected holding all their paths.
    ''' </summary>
    Private Sub ToolStripMenuItem16_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem16.Click
        Try
            ListSelected.Items.Clear()
            For Each tm As Object In ListB.Items
                Dim vereverywhere As String = tm.Group.Header
                ListSelected.Items.Add(tm.SubItems(1).Text + "\" + tm.Text)
            Next
            Dim MyFiles As New Specialized.StringCollection
            For Each tm As String In ListSelected.Items
                MyFiles.Add(tm)
            Next
            My.Computer.Clipboard.SetFileDropList(MyFiles)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        bclose_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Clearing the context menu means right-clicking the list shows nothing until a menu is
    ''' attached again. Hiding pfinish and focusing tfile leave the form ready for a new search
    ''' text.
    ''' </summary>
    Private Sub NewToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles NewToolStripMenuItem1.Click
        ListB.Items.Clear()
        ListB.ContextMenuStrip = Nothing
        pfinish.Visible = False
        tfile.Clear()
        tfile.Focus()

    End Sub

    ''' <summary>
    ''' savepath is switched to the chosen folder only while Fadd runs and the status line is
    ''' written. It is restored at the end even after a cancel or failure, so the stored save folder
    ''' never changes here.
    ''' </summary>
    Private Sub OpenToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem1.Click
        Dim remember As String = My.Settings.savepath
        FolderD.Description = "Select an exiting folder which you have saved results.."
        If FolderD.ShowDialog() = DialogResult.OK Then
            My.Settings.savepath = FolderD.SelectedPath
            ListB.Items.Clear()
            Try
                Fadd.ShowDialog()
                lstatus.Text = "Opened result from the folder " & My.Settings.savepath
            Catch ex As Exception
                ' The status form is given a 2-second interval and a normal window to show the
                ' message. Both are set back to 100 and Minimized after it closes, the values the
                ' form is left with otherwise.
                status.tend.Interval = 2000
                status.WindowState = FormWindowState.Normal
                status.lstatus.Text = "No results found in this folder."
                status.ShowDialog()
                status.WindowState = FormWindowState.Minimized
                status.tend.Interval = 100
            End Try
        End If

        My.Settings.savepath = remember

    End Sub

    ''' <summary>
    ''' Saving needs an enabled list with at least one item. Bstop_Click does the work, and the
    ''' status line reports My.Settings.savepath as the target.
    ''' </summary>
    Private Sub SaveToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles SaveToolStripMenuItem1.Click
        If ListB.Enabled = True Then
            If ListB.Items.Count = 0 Then
            Else
                Bstop_Click(sender, e)
                lstatus.Text = "Results saved to the folder " & My.Settings.savepath
            End If
        End If

    End Sub

    ''' <summary>
    ''' Like Save, but into a folder picked for this one save. The stored savepath is restored
    ''' afterwards, whether the dialog was confirmed or not.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles SaveAsToolStripMenuItem1.Click
        Dim remember As String = My.Settings.savepath
        If ListB.Enabled = True Then
            If ListB.Items.Count = 0 Then
            ElseIf FolderSaveD.ShowDialog() = DialogResult.OK Then
                My.Settings.savepath = FolderSaveD.SelectedPath
                Bstop_Click(sender, e)
                lstatus.Text = "Results saved to the folder " & My.Settings.savepath
            End If
        End If
        My.Settings.savepath = remember
    End Sub

    ''' <summary>
    ''' Reloads results from the current savepath without asking for a folder. Any exception while
    ''' Fadd runs is shown in the status form as a missing temporary folder.
    ''' </summary>
    Private Sub ToolStripMenuItem13_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem13.Click

        ListB.Items.Clear()
        Try

            Fadd.ShowDialog()
            lstatus.Text = "Opened result from the folder " & My.Settings.savepath

        Catch ex As Exception
            status.tend.Interval = 2000
            status.WindowState = FormWindowState.Normal
            status.lstatus.Text = "Cannot find the temporary folder"
            status.ShowDialog()
            status.WindowState = FormWindowState.Minimized
            status.tend.Interval = 100
        End Try
    End Sub

    ''' <summary>
    ''' The menu-bar copy items forward to the same three copy routines as the context menu.
    ''' </summary>
    Private Sub ToolStripMenuItem9_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem9.Click
        ToolStripMenuItem14_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem10_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem10.Click
        ToolStripMenuItem15_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem11_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem11.Click
        ToolStripMenuItem16_Click(sender, e)
    End Sub

    Private Sub MenuSepe_Click(sender As System.Object, e As System.EventArgs) Handles MenuSepe.Click
        NewToolStripMenuItem1_Click(sender, e)
    End Sub

    Private Sub ContentsToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub CustomizeToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CustomizeToolStripMenuItem1.Click
        ToolStripMenuItem17_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Each view handler sets ListB.View and ticks its own item in both the m and lm menus. It
    ''' stores a style number: 0 large, 1 details, 2 small, 3 list, 4 tile.
    ''' </summary>
    Friend Sub mDetails_Click(sender As System.Object, e As System.EventArgs) Handles mDetails.Click
        ListB.View = View.Details
        mLarge.Checked = False
        mSmall.Checked = False
        mTile.Checked = False
        mList.Checked = False
        mDetails.Checked = True

        Lmlarge.Checked = False
        lmsmall.Checked = False
        lmtiles.Checked = False
        lmlist.Checked = False
        lmdetails.Checked = True
        My.Settings.style = 1
        ' View was set just above, so this turns check boxes on for every view except Tile.
        If ListB.View = View.Tile Then
        Else
            ListB.CheckBoxes = True
        End If

    End Sub

    Friend Sub mList_Click(sender As System.Object, e As System.EventArgs) Handles mList.Click
        ListB.View = View.List
        mLarge.Checked = False
        mSmall.Checked = False
        mTile.Checked = False
        mList.Checked = True
        mDetails.Checked = False

        Lmlarge.Checked = False
        lmsmall.Checked = False
        lmtiles.Checked = False
        lmlist.Checked = True
        lmdetails.Checked = False
        My.Settings.style = 3
        If ListB.View = View.Tile Then
        Else
            ListB.CheckBoxes = True
        End If
    End Sub

    Friend Sub mTile_Click(sender As System.Object, e As System.EventArgs) Handles mTile.Click
        ' Check boxes are turned off before switching to Tile, because the ListView does not allow
        ' them in Tile view. Doing it the other way round would fail.
        ListB.CheckBoxes = False
        ListB.View = View.Tile

        mLarge.Checked = False
        mSmall.Checked = False
        mTile.Checked = True
        mList.Checked = False
        mDetails.Checked = False

        Lmlarge.Checked = False
        lmsmall.Checked = False
        lmtiles.Checked = True
        lmlist.Checked = False
        lmdetails.Checked = False
        My.Settings.style = 4

        If ListB.View = View.Tile Then
        Else
            ListB.CheckBoxes = True
        End If
    End Sub


    ''' <summary>
    ''' mLarge_Click runs first for its column auto-size. The checks and the style value it sets are
    ''' then overwritten below with the Small ones.
    ''' </summary>
    Friend Sub mSmall_Click(sender As System.Object, e As System.EventArgs) Handles mSmall.Click
        mLarge_Click(sender, e)
        ' Mono sets the Small icons in cells as wide as the narrowest column, and a column still to
        ' be fitted to its content (-1) gets its width only in the Detail view. So the widths are
        ' fitted there first, and no column is left narrower than an item.
        ListB.View = View.Details
        ListB.View = View.SmallIcon
        For Each column As ColumnHeader In ListB.Columns
            ' A column is widened to the first item's width when that is larger. Width 80 with an
            ' item 120 wide becomes 120, and with no items the widths stay as they are.
            If ListB.Items.Count > 0 Then column.Width = Math.Max(column.Width, ListB.Items(0).Bounds.Width)
        Next
        mLarge.Checked = False
        mSmall.Checked = True
        mTile.Checked = False
        mList.Checked = False
        mDetails.Checked = False

        Lmlarge.Checked = False
        lmsmall.Checked = True
        lmtiles.Checked = False
        lmlist.Checked = False
        lmdetails.Checked = False
        My.Settings.style = 2
        If ListB.View = View.Tile Then
        Else
            ListB.CheckBoxes = True
        End If
    End Sub

    Friend Sub mLarge_Click(sender As System.Object, e As System.EventArgs) Handles mLarge.Click
        ListB.View = View.LargeIcon
        ' ColumnContent fits every column to its longest entry. The Small icon handler relies on
        ' this through its call.
        ListB.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
        mLarge.Checked = True
        mSmall.Checked = False
        mTile.Checked = False
        mList.Checked = False
        mDetails.Checked = False

        Lmlarge.Checked = True
        lmsmall.Checked = False
        lmtiles.Checked = False
        lmlist.Checked = False
        lmdetails.Checked = False
        My.Settings.style = 0
        If ListB.View = View.Tile Then
        Else
            ListB.CheckBoxes = True
        End If
    End Sub

    Private Sub ListB_DoubleClick(sender As Object, e As MouseEventArgs) Handles ListB.MouseDoubleClick

    End Sub

    ''' <summary>
    ''' Checking every item is what the copy-checked command reads. In Tile view, check boxes are
    ''' off, so the ticks don't show.
    ''' </summary>
    Private Sub Bcheckall_Click(sender As System.Object, e As System.EventArgs) Handles Bcheckall.Click
        For Each itm As ListViewItem In ListB.Items
            itm.Checked = True
        Next
    End Sub

    Private Sub Buncheckall_Click(sender As System.Object, e As System.EventArgs) Handles Buncheckall.Click
        For Each itm As ListViewItem In ListB.Items
            itm.Checked = False
        Next
    End Sub

    ''' <summary>
    ''' The toolbar buttons forward to the same handlers as the matching menu items, so changes need
    ''' to be made only there.
    ''' </summary>
    Private Sub bcopyselected_Click(sender As System.Object, e As System.EventArgs) Handles bcopyselected.Click
        ToolStripMenuItem14_Click(sender, e)
    End Sub

    Private Sub bcopychecked_Click(sender As System.Object, e As System.EventArgs) Handles bcopychecked.Click
        ToolStripMenuItem15_Click(sender, e)
    End Sub

    Private Sub bcopyall_Click(sender As System.Object, e As System.EventArgs) Handles bcopyall.Click
        ToolStripMenuItem16_Click(sender, e)
    End Sub

    Private Sub brefresh_Click(sender As System.Object, e As System.EventArgs) Handles brefresh.Click
        ToolStripMenuItem2_Click(sender, e)
    End Sub

    Private Sub bnewsearch_Click(sender As System.Object, e As System.EventArgs) Handles bnewsearch.Click
        NewToolStripMenuItem1_Click(sender, e)
    End Sub

    Private Sub bren_Click(sender As System.Object, e As System.EventArgs) Handles bren.Click
        MenuRename_Click(sender, e)
    End Sub

    Private Sub bdel_Click(sender As System.Object, e As System.EventArgs) Handles bdel.Click
        MenuDel_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Disposing first gives a fresh properties form on each opening, as with the other dialogs.
    ''' </summary>
    Private Sub MenuProp_Click(sender As System.Object, e As System.EventArgs) Handles MenuProp.Click
        fproperties.Dispose()
        fproperties.ShowDialog()
    End Sub

    Private Sub bprop_Click(sender As System.Object, e As System.EventArgs) Handles bprop.Click
        MenuProp_Click(sender, e)
    End Sub

    Private Sub BopenDIR_Click(sender As System.Object, e As System.EventArgs) Handles BopenDIR.Click
        OpenContainingFolderToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Both image lists are emptied and given the folder icon at index 0. The next file icon added
    ''' therefore lands at index 1, and ximg is set again from the count then.
    ''' </summary>
    Private Sub breset_Click(sender As System.Object, e As System.EventArgs) Handles breset.Click
        imageListSmall.Images.Clear()
        imageListLarge.Images.Clear()
        ximg = 0
        fileicon = My.Resources.Folder1
        imageListSmall.Images.Add(fileicon.ToBitmap())
        imageListLarge.Images.Add(fileicon.ToBitmap())
        ximg = 0
    End Sub

    Private Sub bsize_Click(sender As System.Object, e As System.EventArgs) Handles bsize.Click

    End Sub
End Class
