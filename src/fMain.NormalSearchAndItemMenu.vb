' Runs the normal file-name search and handles the result list's context menu and window buttons.
' bsearch_Click writes a stop-flag file, launches PFStop.exe and enables tstart; on its next tick
' tstart picks a search routine from the radio buttons and chkevery. bfold_Click fills ListB with
' matching folders and files, first at the top level of tfolder and then under each ListF entry.
' Every scan loop continues only while the flag file exists, so removing it stops the search.
' bfinish_Click then updates the counters, adds the no-results row and sets column widths; the
' menu handlers act on the path in tselected and the row index in nmselectedindex.
Imports System.IO
Imports Microsoft.Win32
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    Private Sub bfold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bfold.Click
        Dim ifolders, ifiles As String
        If chkevery.Checked = True Then
            ' In every-drive mode tfolder holds a drive root set by bevery_Click, so "D:\" with
            ' Remove(1, 2) leaves "D" and the header reads "Folders in D Drive".
            ifolders = "Folders in " + tfolder.Text.Remove(1, 2) + " Drive"
        Else
            ifolders = "Folders"
        End If
        If chkevery.Checked = True Then
            ifiles = "Files in " + tfolder.Text.Remove(1, 2) + " Drive"
        Else
            ifiles = "Files"
        End If
        ' New groups are added on each call, so an every-drive search gets a separate pair of
        ' groups for each drive.
        Dim folderG As New ListViewGroup(ifolders, HorizontalAlignment.Left)
        ListB.Groups.Add(folderG)
        Dim fileG As New ListViewGroup(ifiles, HorizontalAlignment.Left)
        ListB.Groups.Add(fileG)
        If chkfold.Checked = True Then
            Try
                ' Only the top level is scanned here. Subfolders come from the ListF loop below
                ' through GetReadable. An empty search text gives "**", which matches
                ' every name.
                For Each path In My.Computer.FileSystem.GetDirectories(tfolder.Text, FileIO.SearchOption.SearchTopLevelOnly, "*" & tfile.Text & "*")
                    Dim p As String = path
                    Dim ssp As String = tfolder.Text
                    ' Removing the character at index 2 keeps the length the same as tfolder.Text.
                    ' For "C:\" it gives "C:", and pp drops 3 characters, so "C:\Windows" shows as
                    ' "Windows". For "C:\Data" it gives "C:Data", and "C:\Data\Sub" shows as
                    ' "Sub".
                    ssp = ssp.Remove(2, 1)
                    Dim pp As String = p.Remove(0, ssp.Length + 1)
                    Dim dolly As New ListViewItem(pp, 0, folderG)
                    dolly.SubItems.Add(ssp)
                    status.lstatus.Text = "Scanning in " + ssp
                    ' ShowDialog is modal, so the scan waits for the status dialog to return
                    ' before each folder is added.
                    status.ShowDialog()
                    ListB.Items.AddRange(New ListViewItem() {dolly})
                    '===== Resizing of listview =====
                    ListB.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
                    ' After fitting to content, the name, location and size columns are held at
                    ' widths of at least 100, 150 and 60.
                    If ListB.Columns(0).Width < 100 Then
                        ListB.Columns(0).Width = 100
                    End If
                    If ListB.Columns(1).Width < 150 Then
                        ListB.Columns(1).Width = 150
                    End If
                    If ListB.Columns(2).Width < 60 Then
                        ListB.Columns(2).Width = 60
                    End If
                    '=======================
                    Dim idc As Integer
                    ' tdnum holds the running folder count as text; bsearch_Click resets it to "0"
                    ' and bfinish_Click reads it back.
                    idc = CInt(tdnum.Text)
                    tdnum.Text = idc + 1
                    ' The loop continues only while the flag file from bsearch_Click exists. Once
                    ' it is removed, this loop and the later ones exit.
                    If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = True Then
                    Else
                        Exit For
                    End If
                Next
            Catch ex As Exception

            End Try
        End If
        Try
            ' Files are listed even when chkfold is unchecked; that checkbox only controls the
            ' folder passes.
            For Each filepath In My.Computer.FileSystem.GetFiles(tfolder.Text, FileIO.SearchOption.SearchTopLevelOnly, "*" & tfile.Text & "*")
                Dim p As String = filepath
                Dim ssp As String = tfolder.Text
                ssp = ssp.Remove(2, 1)
                Dim pp As String = p.Remove(0, ssp.Length + 1)

                Dim flength As Long = My.Computer.FileSystem.GetFileInfo(filepath).Length
                fileicon = Icon.ExtractAssociatedIcon(filepath) 'get filepath into Icon
                sys.Image = fileicon.ToBitmap 'converting icon to bitmap and put it in picture box
                imageListSmall.Images.Add(sys.Image)
                imageListLarge.Images.Add(sys.Image)
                ' The item's image index is Count - 1, which is the bitmap just added. Both image
                ' lists get the same bitmap, so the index is valid in the small and large views.
                ximg = imageListLarge.Images.Count
                Dim pab As New ListViewItem(pp, ximg - 1, fileG)
                pab.SubItems.Add(ssp)
                ' The size is shown in thousands of bytes with no rounding; 2500 bytes shows as
                ' "2.5KB".
                pab.SubItems.Add(flength / 1000 & "KB")
                ListB.Items.AddRange(New ListViewItem() {pab})
                Dim idf As Integer
                idf = CInt(tfnum.Text)
                tfnum.Text = idf + 1
                If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = True Then
                Else
                    Exit For
                End If
            Next
        Catch ex As Exception
            ' Any exception in the top-level file pass ends that pass and shows fDenied with the
            ' search folder, and the scan then moves on to the ListF entries.
            fDenied.ldir.Text = tfolder.Text
            fDenied.ShowDialog()
        End Try
        ' The bar counts ListF entries only outside every-drive mode. In that mode bevery_Click
        ' uses the bar for drives.
        If chkevery.Checked = False Then
            Dim itemsnum As Integer
            itemsnum = ListF.Items.Count
            ProgressBar1.Style = ProgressBarStyle.Continuous
            ProgressBar1.Maximum = itemsnum
            ProgressBar1.Value = 0
        End If
        Dim progressvalue As Integer
        progressvalue = 0
        For Each item In ListF.Items
            Dim scann As String
            ' Each ListF entry is appended straight onto tfolder.Text, so the entries must be
            ' paths relative to the search folder.
            scann = CStr(item)
            status.lstatus.Text = "Scanning in " + tfolder.Text + scann
            status.ShowDialog()
            If chkfold.Checked = True Then
                imageListSmall.Images.Add(fileicon.ToBitmap)
                imageListLarge.Images.Add(fileicon.ToBitmap)
                Try
                    ' GetReadable is called with False here for folders and with True below for
                    ' files, using the same wildcard pattern.
                    For Each path In GetReadable(tfolder.Text & scann, False, "*" & tfile.Text & "*")
                        Dim parent As String = My.Computer.FileSystem.GetParentPath(path)
                        ' The display name is the path minus its parent and one separator;
                        ' "C:\A\B" with parent "C:\A" gives "B".
                        Dim mypath As String = path.Remove(0, parent.Length + 1)
                        Dim folder As New ListViewItem(mypath, 0, folderG)
                        status.lstatus.Text = "Scanning in " + parent
                        status.ShowDialog()
                        folder.SubItems.Add(parent)
                        ListB.Items.AddRange(New ListViewItem() {folder})
                        '===== Resizing of listview =====
                        ListB.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
                        If ListB.Columns(0).Width < 100 Then
                            ListB.Columns(0).Width = 100
                        End If
                        If ListB.Columns(1).Width < 150 Then
                            ListB.Columns(1).Width = 150
                        End If
                        If ListB.Columns(2).Width < 60 Then
                            ListB.Columns(2).Width = 60
                        End If
                        '=======================
                        Dim idc As Integer
                        idc = CInt(tdnum.Text)
                        tdnum.Text = idc + 1
                        If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = True Then
                        Else
                            Exit For
                        End If
                    Next
                Catch ex As Exception

                End Try
            End If
            Try
                ' If an exception occurs here, only the current ListF entry is abandoned. The
                ' outer loop still goes on to the next entry.
                For Each filepath In GetReadable(tfolder.Text & scann, True, "*" & tfile.Text & "*")
                    Dim parent As String = My.Computer.FileSystem.GetParentPath(filepath)
                    Dim mypath As String = filepath.Remove(0, parent.Length + 1)
                    Dim flength As Long = My.Computer.FileSystem.GetFileInfo(filepath).Length
                    fileicon = Icon.ExtractAssociatedIcon(filepath) 'get filepath into Icon
                    sys.Image = fileicon.ToBitmap 'converting icon to bitmap and put it in picture box
                    imageListSmall.Images.Add(sys.Image)
                    imageListLarge.Images.Add(sys.Image)
                    ximg = imageListLarge.Images.Count
                    Dim pab As New ListViewItem(mypath, ximg - 1, fileG)
                    pab.SubItems.Add(parent)
                    status.lstatus.Text = "Scanning in " + parent
                    status.ShowDialog()
                    pab.SubItems.Add(flength / 1000 & "KB")
                    ListB.Items.AddRange(New ListViewItem() {pab})
                    '===== Resizing of listview =====
                    ListB.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
                    If ListB.Columns(0).Width < 100 Then
                        ListB.Columns(0).Width = 100
                    End If
                    If ListB.Columns(1).Width < 150 Then
                        ListB.Columns(1).Width = 150
                    End If
                    If ListB.Columns(2).Width < 60 Then
                        ListB.Columns(2).Width = 60
                    End If
                    '=======================
                    Dim idf As Integer
                    idf = CInt(tfnum.Text)
                    tfnum.Text = idf + 1
                    If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = True Then
                    Else
                        Exit For
                    End If
                Next
            Catch ex As Exception
                fDenied.ldir.Text = tfolder.Text
                fDenied.ShowDialog()
            End Try
            If chkevery.Checked = False Then
                ' The bar advances once per ListF entry, which matches the Maximum set before the
                ' loop.
                progressvalue = progressvalue + 1
                ProgressBar1.Value = progressvalue
            End If
            ' This check lets a stop end the outer loop as well as the inner ones.
            If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = True Then
            Else
                Exit For
            End If
        Next
        If chkevery.Checked = False Then
            ProgressBar1.Style = ProgressBarStyle.Marquee
        End If
        ' When chkread is checked, this call is skipped and the results are not finished from
        ' here.
        If chkread.Checked = False Then
            bfinish_Click(sender, e)
        End If
    End Sub

    Private Sub bfolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bfolder.Click
        ' Cancelling the dialog leaves tfolder unchanged; either way focus returns to the search
        ' box with its text selected.
        FolderD.Description = "Select a folder to srart a search in..."
        If FolderD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            tfolder.Text = FolderD.SelectedPath
            ' Picking a folder turns off every-drive mode, which re-enables the folder box through
            ' chkevery_CheckedChanged.
            chkevery.Checked = False
        Else
        End If
        tfile.Focus()
        tfile.SelectAll()
    End Sub

    Private Sub bsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsearch.Click
        ' The folder is created first so that the flag file can be written into it.
        My.Computer.FileSystem.CreateDirectory("C:\Alrotro")
        bevery.Enabled = False
        ListB.Items.Clear()
        ListF.Items.Clear()
        ' The flag file must exist before any scan starts, because every scan loop exits as soon
        ' as it is missing.
        My.Computer.FileSystem.WriteAllText("C:\Alrotro\PFStop.sni", "Alrotro", False)

        Dim currentdire As String
        currentdire = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath)
        ' PFStop.exe is started from the folder that holds this executable.
        Shell(currentdire + "\PFStop.exe", AppWinStyle.NormalFocus)
        ListB.Items.Clear()
        Plist.Visible = True
        pweb.Visible = False

        prosearch.Visible = True
        pfinish.Visible = False
        ' The search itself is not started here; enabling tstart defers it to the timer's next
        ' tick.
        tstart.Enabled = True
        ListB.Enabled = True
        bren.Enabled = True
        bprop.Enabled = True
        bdel.Enabled = True
        BopenDIR.Enabled = True
        tdnum.Text = "0"
        tfnum.Text = "0"
        ListB.ContextMenuStrip = ItemMenu
        lstatus.Text = "Starting ultra scanning..."
        Me.Text = "Scanning... : Alrotro PathFinder"
    End Sub

    Private Sub tstart_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tstart.Tick
        ' Disabling the timer first makes each search request start a single scan.
        tstart.Enabled = False
        ' Each radio button is tested separately; the search type that is checked, combined with
        ' chkevery, chooses between a one-folder search and an all-drives search.
        If rbnormal.Checked = True Then
            If chkevery.Checked = True Then
                bevery_Click(sender, e)
            Else
                bfind_Click(sender, e)
            End If
        End If
        If rbmedia.Checked = True Then
            If chkevery.Checked = True Then
                bmediaevery_Click(sender, e)
            Else
                BmediaFiles_Click(sender, e)
            End If
        End If
        If Rbprograms.Checked = True Then
            If chkevery.Checked = True Then
                bProEvery_Click(sender, e)
            Else
                bProFiles_Click(sender, e)
            End If
        End If
    End Sub

    Friend Sub bfinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bfinish.Click
        If chkevery.Checked = False Then
            prosearch.Visible = False
            pfinish.Visible = True
        End If
        Dim noresults As New ListViewItem("(No results found)", 0)
        If ListB.Items.Count = 0 Then
            If chkevery.Checked = True Then
                ' During an all-drives search bevery stays disabled, so no placeholder row is
                ' added between drives. bevery_Click enables it again just before its final call
                ' here, so the placeholder appears only once, at the end.
                If bevery.Enabled = True Then
                    ListB.Items.AddRange(New ListViewItem() {noresults})
                    ListB.Enabled = False
                    bren.Enabled = False
                    bprop.Enabled = False
                    bdel.Enabled = False
                    BopenDIR.Enabled = False
                End If
            Else
                ' The placeholder row disables the list and the item buttons, so no action can be
                ' taken on it.
                ListB.Items.AddRange(New ListViewItem() {noresults})
                ListB.Enabled = False
                bren.Enabled = False
                bprop.Enabled = False
                bdel.Enabled = False
                BopenDIR.Enabled = False
            End If
        End If
        If chkfold.Checked = True Then
            ld.Text = tdnum.Text
        Else
            ld.Text = "0"
        End If
        lf.Text = tfnum.Text
        Dim folds, fils, itemsnum As Integer
        folds = CInt(tdnum.Text)
        fils = CInt(tfnum.Text)
        ' For example, 3 folders and 5 files give a total of 8, which is shown in lt.
        itemsnum = folds + fils
        ' nmselectedindex is capped at the total of folders and files found. The delete handlers read
        ' it as the list row to remove.
        nmselectedindex.Maximum = itemsnum
        lt.Text = itemsnum

        '===== Resizing of listview =====
        ListB.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
        If ListB.Columns(0).Width < 100 Then
            ListB.Columns(0).Width = 100
        End If
        If ListB.Columns(1).Width < 150 Then
            ListB.Columns(1).Width = 150
        End If
        If ListB.Columns(2).Width < 60 Then
            ListB.Columns(2).Width = 60
        End If
        ' In the Small view no column may stay narrower than an item (see mSmall_Click).
        If ListB.View = View.SmallIcon Then mSmall_Click(sender, e)
        '=======================
        If restore = True Then
            ' When restore is set, the default file types are restored once through fCustomz and
            ' saved, and then the flag is cleared so this does not run again.
            status.tend.Interval = 2000
            status.WindowState = FormWindowState.Normal
            status.lstatus.Text = "Restoring default file types..."
            status.ShowDialog()
            fCustomz.bdefaults_Click(sender, e)
            fCustomz.Bsave_Click(sender, e)
            restore = False
            My.Settings.Save()
        End If
        lstatus.Text = "Scans were finished"
        Me.Text = "Alrotro PathFinder"
    End Sub

    Private Sub tfile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tfile.TextChanged
        ' While the search text is being edited, Enter triggers bcheck.
        Me.AcceptButton = bcheck
    End Sub

    Private Sub pweb_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles pweb.VisibleChanged
        ' Both navigation buttons are disabled whenever the web panel is shown or hidden.
        bback.Enabled = False
        bfowad.Enabled = False
    End Sub

    Private Sub chkevery_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkevery.CheckedChanged
        If chkevery.Checked = True Then
            ' Every-drive mode sets tfolder to each drive root itself, so manual folder selection
            ' is blocked while the mode is on.
            tfolder.Enabled = False
            bfolder.Enabled = False
        Else
            tfolder.Enabled = True
            bfolder.Enabled = True
        End If
    End Sub

    Friend Sub bevery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bevery.Click
        Dim drives As System.IO.DriveInfo() = System.IO.DriveInfo.GetDrives
        Dim num As Integer = 0
        ' The drives are counted only to set the progress bar Maximum.
        For Each drive In drives
            num += 1
        Next

        ProgressBar1.Style = ProgressBarStyle.Continuous
        ProgressBar1.Maximum = num
        ProgressBar1.Value = 0
        num = 0
        For Each drive As System.IO.DriveInfo In drives '=== every drive ===
            status.tend.Interval = 2000
            status.WindowState = FormWindowState.Normal
            ' drive.Name is a root such as "D:\"; Remove(2, 1) shows it as "D:".
            status.lstatus.Text = "Scanning in drive " + drive.Name.Remove(2, 1)
            status.ShowDialog()
            ' The status dialog is minimized and its interval shortened, so the per-item dialogs
            ' in the drive scan are less intrusive.
            status.WindowState = FormWindowState.Minimized
            status.tend.Interval = 100
            ' Drives that are not ready are skipped but still advance the progress bar, so the bar
            ' still reaches Maximum.
            If drive.IsReady = True Then
                ' Setting tfolder to the drive root makes each drive scan work like a one-folder
                ' search.
                tfolder.Text = drive.Name
                bfind_Click(sender, e)

                If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = True Then
                Else
                    Exit For
                End If
            End If
            num += 1
            ProgressBar1.Value = num
        Next
        ProgressBar1.Style = ProgressBarStyle.Marquee
        ' bevery must be enabled before bfinish_Click runs so that the no-results row can be
        ' added.
        bevery.Enabled = True
        bfinish_Click(sender, e)
        prosearch.Visible = False
        pfinish.Visible = True
        ' The flag file is deleted only if a stop did not already remove it.
        If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = True Then
            My.Computer.FileSystem.DeleteFile("C:\Alrotro\PFStop.sni")
        End If
        lstatus.Text = "All the scans were finished"
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        If Me.WindowState = FormWindowState.Normal Then
            Me.WindowState = FormWindowState.Maximized
            ' The maximized state is stored in settings and saved right away.
            My.Settings.max = True
        Else
            Me.WindowState = FormWindowState.Normal
            My.Settings.max = False
        End If
        My.Settings.Save()
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        ' The current mode and folder are saved before the app exits.
        My.Settings.fwaht = ""
        My.Settings.every = chkevery.Checked
        My.Settings.folders = True
        My.Settings.ffolder = tfolder.Text
        My.Settings.Save()
        prosearch.Visible = False
        If My.Settings.AutoSave = True Then
            ' ListB is disabled only when the placeholder row is showing, so Bstop_Click runs only
            ' when the list has real results.
            If ListB.Enabled = True Then
                If ListB.Items.Count <> 0 Then
                    Bstop_Click(sender, e)
                End If
            End If
        End If
        End
    End Sub

    Private Sub OpenContainingFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenContainingFolderToolStripMenuItem.Click
        ' Passing the folder path to Process.Start opens it in the shell.
        Process.Start(tselectedpath.Text)
    End Sub

    Private Sub ExecuteItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExecuteItemToolStripMenuItem.Click
        ' Reusing the double-click handler keeps opening an item from the menu and from a
        ' double-click identical.
        ListB_DoubleClick(sender, e)
    End Sub

    Private Sub MenuDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuDel.Click
        Dim toDel As String = tselected.Text
        If My.Computer.FileSystem.DirectoryExists(toDel) = True Then
            ' With UICancelOption.DoNothing, cancelling the shell dialog does not raise an
            ' exception, and execution continues to the existence check below.
            My.Computer.FileSystem.DeleteDirectory(toDel, FileIO.UIOption.AllDialogs, FileIO.RecycleOption.SendToRecycleBin, FileIO.UICancelOption.DoNothing)
        Else
            If My.Computer.FileSystem.FileExists(toDel) = True Then
                My.Computer.FileSystem.DeleteFile(toDel, FileIO.UIOption.AllDialogs, FileIO.RecycleOption.SendToRecycleBin, FileIO.UICancelOption.DoNothing)
            End If
        End If
        ' The row is removed only when the path no longer exists, so a cancelled or failed delete
        ' leaves the list unchanged.
        If My.Computer.FileSystem.DirectoryExists(toDel) = True Then
        Else
            If My.Computer.FileSystem.FileExists(toDel) = True Then
            Else
                Dim myindex As Integer
                myindex = Convert.ToInt32(nmselectedindex.Value)
                ' nmselectedindex supplies the list row to remove; bfinish_Click then adds the
                ' placeholder if the list has become empty.
                ListB.Items.Item(myindex).Remove()
                bfinish_Click(sender, e)
                lstatus.Text = tselected.Text + " was deleted."
            End If
        End If
    End Sub

    Private Sub MenuXDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuXDel.Click
        Dim toDel As String = tselected.Text
        If My.Computer.FileSystem.DirectoryExists(toDel) = True Then
            ' This handler matches MenuDel_Click except that the item is deleted permanently
            ' instead of being sent to the Recycle Bin.
            My.Computer.FileSystem.DeleteDirectory(toDel, FileIO.UIOption.AllDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)
        Else
            If My.Computer.FileSystem.FileExists(toDel) = True Then
                My.Computer.FileSystem.DeleteFile(toDel, FileIO.UIOption.AllDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)
            End If
        End If
        If My.Computer.FileSystem.DirectoryExists(toDel) = True Then
        Else
            If My.Computer.FileSystem.FileExists(toDel) = True Then
            Else
                Dim myindex As Integer
                myindex = Convert.ToInt32(nmselectedindex.Value)
                ListB.Items.Item(myindex).Remove()
                bfinish_Click(sender, e)
                lstatus.Text = tselected.Text + " was deleted."
            End If
        End If
    End Sub

    Private Sub MenuRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuRename.Click
        RenameD.tpath.Text = tselected.Text
        ' The file name is tselected.Text minus the folder in tselectedpath and one separator. For
        ' example, "C:\A\b.txt" with "C:\A" gives "b.txt".
        Dim n As String = tselected.Text.Remove(0, tselectedpath.Text.Length + 1)
        ' The extension includes its dot, for example ".txt", and is passed to the dialog
        ' separately from the name.
        Dim ee As String = My.Computer.FileSystem.GetFileInfo(tselected.Text).Extension
        Dim ppa As String = My.Computer.FileSystem.GetFileInfo(tselected.Text).DirectoryName
        RenameD.tparent.Text = ppa
        RenameD.texten.Text = ee
        ' This strips the extension from the end; "b.txt" (5 characters) minus ".txt" (4) gives
        ' "b". A file with no extension has an empty extension, so nothing is removed.
        n = n.Remove(n.Length - ee.Length, ee.Length)
        RenameD.tnewname.Text = n
        RenameD.tnewname.Focus()
        RenameD.ShowDialog()
    End Sub

End Class
