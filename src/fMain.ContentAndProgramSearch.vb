' Searches the contents of files under the folder in tfolder for the text in tfile. Each match is
' added to ListB with its icon, folder and size, and the match count is kept in tfnum. A
' three-character drive root is handled in two steps: its top-level folder names are first
' gathered in ListF, then its own files and each listed folder are scanned. The drive sweep sets
' tfolder to each ready drive in turn and hands it to bProFiles_Click. Every loop runs only while
' the marker file PFStop.sni exists, and stops as soon as it is gone.
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The length of tfolder.Text picks the path. A root such as "D:\" has its folder names
    ''' gathered and is then scanned by bDIRread_Click. Any other folder is scanned here in one
    ''' pass.
    ''' </summary>
    Private Sub bfileread_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bfileread.Click
        ListF.Items.Clear()
        Dim Gx As New ListViewGroup("Files wich has matching contents", HorizontalAlignment.Left)
        Me.ListB.Groups.Add(Gx)

        If tfolder.Text.Length = 3 Then
            ListF.Items.Clear()

            Try
                ' Icons are always added to both image lists together, so one index points to the
                ' same icon in either list.
                imageListSmall.Images.Add(fileicon.ToBitmap)
                imageListLarge.Images.Add(fileicon.ToBitmap)

                For Each FilePath In My.Computer.FileSystem.GetDirectories(tfolder.Text, FileIO.SearchOption.SearchTopLevelOnly, "*")

                    ' Removing three characters strips the root, so "D:\Music" becomes "Music",
                    ' which bDIRread_Click later joins back onto tfolder.Text.
                    FilePath = FilePath.Remove(0, 3)
                    ListF.Items.Add(FilePath)

                    ' The stop marker is checked after each item, so deleting the file ends the
                    ' loop at the next step.
                    If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = False Then
                        Exit For
                    End If
                Next

            Catch ex As UnauthorizedAccessException
                MsgBox("Access Denied " & ex.ToString)
                ' After the message, control goes to bfind_Click and then still reaches
                ' bDIRread_Click below.
                bfind_Click(sender, e)

            Catch ex As Exception
            End Try

            ''getting files
            bDIRread_Click(sender, e)

        Else

            Try

                For Each FilePath In GetReadable(tfolder.Text, True, "*")
                    Dim ext As String = My.Computer.FileSystem.GetFileInfo(FilePath).Extension.ToLower

                    ' Files with these extensions are skipped without being read; every other file
                    ' is read as text.
                    If ext = ".mp3" Or ext = ".wav" Or ext = ".wma" Or ext = ".mp4" Or ext = ".au" Or ext = ".mpg" Or _
                    ext = ".avi" Or ext = ".wmv" Or ext = ".dat" Or ext = ".vob" Or ext = ".jpg" Or ext = ".bmp" Or _
                    ext = ".png" Or ext = ".gif" Or ext = ".exe" Or ext = ".dll" Or ext = ".ico" Or ext = ".flp" Or _
                     ext = ".psd" Or ext = ".cab" Or ext = ".zip" Or ext = ".msi" Or ext = ".bin" Or ext = ".nrg" Or ext = ".iso" Then
                    Else

                        Dim filecon = ReadableText(FilePath)
                        ' The text and the search term are both lower-cased, so the match ignores
                        ' case.
                        If filecon.Contains(tfile.Text.ToLower) Then
                            Dim FileLocation As String
                            Dim filediv As String
                            Dim FileSize As Integer
                            status.lstatus.Text = "Scanning in content of " & FilePath
                            ' ShowDialog blocks until the status form closes, so the scan waits on
                            ' it for each matching file.
                            status.ShowDialog()
                            FileLocation = My.Computer.FileSystem.GetParentPath(FilePath)
                            ' The name is what follows the parent folder and its separator:
                            ' "D:\Docs\a.txt" has parent "D:\Docs" (7 characters), so removing 8
                            ' leaves "a.txt".
                            filediv = FilePath.Remove(0, FileLocation.Length + 1)
                            FileSize = My.Computer.FileSystem.GetFileInfo(FilePath).Length
                            fileicon = Icon.ExtractAssociatedIcon(FilePath)

                            sys.Image = fileicon.ToBitmap
                            imageListSmall.Images.Add(sys.Image)
                            imageListLarge.Images.Add(sys.Image)
                            ' The count taken after the add makes ximg - 1 the new icon's index;
                            ' for example, five icons give index 4.
                            ximg = imageListLarge.Images.Count
                            Dim lvi As New ListViewItem(filediv, ximg - 1, Gx)
                            lvi.SubItems.Add(FileLocation)
                            ' Size is bytes divided by 1000, so 2500 bytes shows as "2.5KB".
                            lvi.SubItems.Add(CStr(FileSize / 1000) & "KB")
                            ListB.Items.AddRange(New ListViewItem() {lvi})
                            ' tfnum holds the running match count as text; it is read as a number,
                            ' raised by one and written back.
                            Dim stnum As Integer = tfnum.Text
                            tfnum.Text = CStr(stnum + 1)

                        End If

                    End If
                    If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = False Then
                        Exit For
                    End If
                Next

            Catch ex As UnauthorizedAccessException

            Catch ex As Exception
                ' Any failure other than an access error ends this folder's scan and shows
                ' tfolder.Text in the fDenied dialog; access errors end it silently.
                fDenied.ldir.Text = tfolder.Text
                fDenied.ShowDialog()

            End Try
        End If


    End Sub


    ''' <summary>
    ''' Scans a drive root in two stages, first the files lying directly in tfolder.Text and then
    ''' each folder named in ListF, putting all matches into one new group.
    ''' </summary>
    Private Sub bDIRread_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bDIRread.Click

        Dim DirPath As String = tfolder.Text
        Dim bzvalue As Integer
        ' The opening message shows in a normal window with tend.Interval 2000; the per-file
        ' messages after it use a minimised window and 100.
        status.tend.Interval = 2000
        status.WindowState = FormWindowState.Normal
        status.lstatus.Text = "Starting reading files' contents in " & tfolder.Text
        status.ShowDialog()
        status.WindowState = FormWindowState.Minimized
        status.tend.Interval = 100
        ' The bar counts folders: its maximum is the number of ListF entries and it moves once per
        ' folder below. With chkevery checked it is left alone.
        If chkevery.Checked = False Then

            bzvalue = ListF.Items.Count
            ProgressBar1.Style = ProgressBarStyle.Continuous
            ProgressBar1.Maximum = bzvalue
            ProgressBar1.Value = 0
        End If
        bzvalue = Nothing

        'find files in top folder first

        Dim xu As Integer
        Dim gTitle As String
        If chkevery.Checked = True Then
            ' Remove(1, 2) keeps only the drive letter, so "D:\" gives a title ending "in D
            ' Drive".
            gTitle = "Files wich has matching contents in " & tfolder.Text.Remove(1, 2) & " Drive"
        Else
            gTitle = "Files wich has matching contents"
        End If
        Dim Gx As New ListViewGroup(gTitle, HorizontalAlignment.Left)
        ListB.Groups.Add(Gx)

        Try 'get files from top dir

            ' Top-level files are read with no extension filter, unlike the folder scan below.
            For Each FilePath In My.Computer.FileSystem.GetFiles(tfolder.Text, FileIO.SearchOption.SearchTopLevelOnly)
                Dim filecon As String = ReadableText(FilePath)
                status.lstatus.Text = "Scanning in content of " & FilePath
                status.ShowDialog()
                If filecon.Contains(tfile.Text.ToLower) Then
                    'find file size 
                    Dim filediv As String
                    Dim FileSize As Integer
                    DirPath = tfolder.Text
                    ' Dropping the backslash turns "D:\" into "D:". Removing that length plus one
                    ' from "D:\notes.txt" leaves "notes.txt", and "D:" becomes the shown location.
                    DirPath = DirPath.Remove(2, 1)
                    filediv = FilePath.Remove(0, DirPath.Length + 1)

                    FileSize = My.Computer.FileSystem.GetFileInfo(FilePath).Length
                    fileicon = Icon.ExtractAssociatedIcon(FilePath)
                    sys.Image = fileicon.ToBitmap
                    imageListSmall.Images.Add(sys.Image)
                    imageListLarge.Images.Add(sys.Image)
                    Me.ximg = imageListLarge.Images.Count
                    Dim lvi As New ListViewItem(filediv, ximg - 1, Gx)
                    lvi.SubItems.Add(DirPath)
                    lvi.SubItems.Add(CStr(FileSize / 1000) & "KB")
                    ListB.Items.AddRange(New ListViewItem() {lvi})
                    Dim stnum As Integer = tfnum.Text
                    tfnum.Text = CStr(stnum + 1)
                End If

                If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = False Then
                    filecon = ""
                    Exit For
                End If
            Next

        Catch ex As Exception
            fDenied.ldir.Text = tfolder.Text
            fDenied.ShowDialog()

        End Try

        For Each folder In ListF.Items

            ' Joining the root and a stored name rebuilds the full path; for example, "D:\" and
            ' "Music" give "D:\Music".
            Dim folderDir As String = tfolder.Text & folder
            ' Errors are caught per folder. A folder below that cannot be read is skipped, and any
            ' other failure in one folder's tree ends only that folder; the loop goes on with the
            ' next entry.
            Try
                Dim filext As String
                Dim filecon As String
                For Each FilePath In GetReadable(folderDir, True, "*")
                    filext = My.Computer.FileSystem.GetFileInfo(FilePath).Extension.ToLower

                    ' The same skip list as in bfileread_Click, with ".sys" added.
                    If filext = ".mp3" Or filext = ".wav" Or filext = ".wma" Or filext = ".mp4" Or filext = ".au" Or filext = ".mpg" Or _
                    filext = ".avi" Or filext = ".wmv" Or filext = ".dat" Or filext = ".vob" Or filext = ".jpg" Or filext = ".bmp" Or _
                    filext = ".png" Or filext = ".gif" Or filext = ".exe" Or filext = ".dll" Or filext = ".ico" Or filext = ".flp" Or _
                     filext = ".psd" Or filext = ".cab" Or filext = ".zip" Or filext = ".msi" Or filext = ".bin" Or filext = ".nrg" Or filext = ".iso" Or filext = ".sys" Then
                    Else
                        filecon = ReadableText(FilePath)
                        If filecon.Contains(tfile.Text.ToLower) Then
                            Dim FileLocation As String
                            Dim filediv As String
                            Dim FileSize As Integer
                            status.lstatus.Text = "Scanning in content of " & FilePath
                            status.ShowDialog()
                            FileLocation = My.Computer.FileSystem.GetParentPath(FilePath)
                            filediv = FilePath.Remove(0, FileLocation.Length + 1)
                            FileSize = My.Computer.FileSystem.GetFileInfo(FilePath).Length
                            fileicon = Icon.ExtractAssociatedIcon(FilePath)
                            sys.Image = fileicon.ToBitmap
                            imageListSmall.Images.Add(sys.Image)
                            imageListLarge.Images.Add(sys.Image)
                            Me.ximg = imageListLarge.Images.Count
                            Dim lvi As New ListViewItem(filediv, ximg - 1, Gx)
                            lvi.SubItems.Add(FileLocation)
                            lvi.SubItems.Add(CStr(FileSize / 1000) & "KB")
                            ListB.Items.AddRange(New ListViewItem() {lvi})
                            Dim stnum As Integer = tfnum.Text
                            tfnum.Text = CStr(stnum + 1)
                            filecon = ""
                        End If

                    End If
                    If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = False Then
                        filecon = ""
                        Exit For
                    End If

                Next

            Catch ex As Exception
                ' The dialog names the root in tfolder.Text, not the folder that failed.
                fDenied.ldir.Text = tfolder.Text
                fDenied.ShowDialog()

            End Try

            If chkevery.Checked = False Then
                ' xu counts visited folders, so the bar reaches its maximum only when every ListF
                ' entry has been scanned.
                xu += 1
                ProgressBar1.Value = xu
            End If

            If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = False Then
                Exit For
            End If

        Next
        If chkevery.Checked = False Then
            ProgressBar1.Style = ProgressBarStyle.Marquee
        End If

    End Sub


    ''' <summary>
    ''' The file's text in lower case. A file that cannot be read (no rights, or in use) gives "",
    ''' so the content search passes over it.
    ''' </summary>
    Private Function ReadableText(ByVal file As String) As String
        Try
            Return My.Computer.FileSystem.ReadAllText(file).ToLower
        Catch ex As UnauthorizedAccessException
        Catch ex As IO.IOException
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Sweeps all drives. Each ready drive's root goes into tfolder.Text and is scanned by
    ''' bProFiles_Click, and ProgressBar1 moves once per drive.
    ''' </summary>
    Friend Sub bProEvery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bProEvery.Click
        Dim allDrives() As System.IO.DriveInfo = System.IO.DriveInfo.GetDrives()

        Dim d As System.IO.DriveInfo, count As Integer
        ' This loop only counts drives, to size the bar.
        For Each d In allDrives
            count += 1
        Next

        ProgressBar1.Style = ProgressBarStyle.Continuous
        ProgressBar1.Maximum = count
        ProgressBar1.Value = 0
        count = 0

        For Each Drive As IO.DriveInfo In allDrives

            status.tend.Interval = 2000
            status.WindowState = FormWindowState.Normal
            ' Remove(2, 1) drops the trailing backslash, so "D:\" is shown as "D:".
            status.lstatus.Text = "Scanning in drive " & Drive.Name.Remove(2, 1)
            status.ShowDialog()
            status.WindowState = FormWindowState.Minimized
            status.tend.Interval = 100
            ' A drive that is not ready, such as an empty optical drive, is skipped but still
            ' moves the bar.
            If Drive.IsReady = True Then

                ' A drive name such as "D:\" is three characters long, so bProFiles_Click takes
                ' its root branch.
                tfolder.Text = Drive.Name
                bProFiles_Click(sender, e)

                ' The marker is checked only after a ready drive. If it is missing, the loop ends
                ' before the bar moves for that drive.
                If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = False Then
                    Exit For

                End If

            End If
            count += 1
            ProgressBar1.Value = count
        Next
        ' Whether the sweep finished or was stopped, it ends the same way: bevery is re-enabled,
        ' bfinish_Click runs, and the finish panel replaces the search panel.
        bevery.Enabled = True
        bfinish_Click(sender, e)
        prosearch.Visible = False
        pfinish.Visible = True
        ' The marker is deleted only after the drive loop, so the check after each drive still finds
        ' it while the scan goes on.
        If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = True Then My.Computer.FileSystem.DeleteFile("C:\Alrotro\PFStop.sni")
        lstatus.Text = "All tmedia scans were finished"
    End Sub

    ''' <summary>
    ''' Fills ListF with the folders to scan and hands on to bProDIR_Click.
    ''' </summary>
    Friend Sub bProFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bProFiles.Click

        ListF.Items.Clear()

        If tfolder.Text.Length = 3 Then

            Try
                For Each FilePath In My.Computer.FileSystem.GetDirectories(tfolder.Text, FileIO.SearchOption.SearchTopLevelOnly)
                    FilePath = FilePath.Remove(0, 3)
                    ListF.Items.Add(FilePath)

                    If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = False Then
                        Exit For
                    End If
                Next

            Catch ex As UnauthorizedAccessException

            Catch ex As Exception
            End Try
        Else
            ' A path that is not a drive root gets one empty entry instead of folder names, so
            ' ListF is never empty when bProDIR_Click runs.
            ListF.Items.Add("")
        End If
        ''getting files
        bProDIR_Click(sender, e)
        ' With chkevery checked the marker is kept, because bProEvery_Click still checks it after
        ' each drive and deletes it at the end.
        If chkevery.Checked = False Then
            If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = True Then My.Computer.FileSystem.DeleteFile("C:\Alrotro\PFStop.sni")
        End If
    End Sub

End Class
