' Searches folders for media files by name and extension and lists every match in a grouped
' ListView, either for the folder chosen on the form or drive by drive across all drives.
' BMediaDIRs_Click builds one wildcard pattern per configured music, video and picture extension.
' When the folder is a drive root, it first scans that root's top-level files, then each ListF
' entry under that folder, adding each hit with its icon, folder and size. Every loop checks the
' marker file PFStop.sni and leaves as soon as it no longer exists, and bmediaevery_Click deletes
' it at the end. The progress bar, both icon lists, ximg and the tfnum counter are shared form
' state updated throughout the scan.
Imports System.IO
Imports Microsoft.VisualBasic.FileIO.FileSystem
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    Private Sub BMediaDIRs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BMediaDIRs.Click
        Dim MusicTitle As String
        ' When chkevery is set, tfolder holds a drive root, so Remove(1, 2) keeps only the letter:
        ' "D:\" gives "Music Files in D Drive".
        If chkevery.Checked = True Then
            MusicTitle = "Music Files in " & tfolder.Text.Remove(1, 2) & " Drive"
        Else
            MusicTitle = "Music Files"
        End If
        Dim VDOTitle As String
        If chkevery.Checked = True Then
            VDOTitle = "Video Files in " & tfolder.Text.Remove(1, 2) & " Drive"
        Else
            VDOTitle = "Video Files"
        End If
        Dim PicTitle As String
        If chkevery.Checked = True Then
            PicTitle = "Picture Files in " & tfolder.Text.Remove(1, 2) & " Drive"
        Else
            PicTitle = "Picture Files"
        End If
        ' Each call adds three new groups to ListB, and the items below are attached to these
        ' exact instances rather than looked up by title.
        Dim groupmusic As New ListViewGroup(MusicTitle, HorizontalAlignment.Left)
        ListB.Groups.Add(groupmusic)
        Dim groupVDO As New ListViewGroup(VDOTitle, HorizontalAlignment.Left)
        ListB.Groups.Add(groupVDO)
        Dim groupPic As New ListViewGroup(PicTitle, HorizontalAlignment.Left)
        ListB.Groups.Add(groupPic)
        ' In folder mode the bar counts extensions, not files: 4 music plus 3 picture extensions
        ' gives Maximum 7, and the value steps once per extension after all its folders are done.
        If chkevery.Checked = False Then
            ProgressBar1.Style = ProgressBarStyle.Continuous
            ProgressBar1.Maximum = 0
            If chkmusic.Checked = True Then ProgressBar1.Maximum = ProgressBar1.Maximum + My.Settings.MediaMusic.Count
            If chkVDO.Checked = True Then ProgressBar1.Maximum = ProgressBar1.Maximum + My.Settings.MediaVDO.Count
            If chkPic.Checked = True Then ProgressBar1.Maximum = ProgressBar1.Maximum + My.Settings.MediaPic.Count
            ProgressBar1.Value = 0
        End If
        ' i counts finished extensions across all three categories, so it reaches Maximum after
        ' the last picture extension.
        Dim i As Integer = 0
        If chkmusic.Checked = True Then
            For Each exmusic As String In My.Settings.MediaMusic
                ' The pattern matches any name containing tfile's text and ending with the
                ' extension entry: tfile "live" with ".mp3" gives "*live*.mp3".
                Dim FileMusic As String = "*" & tfile.Text & "*" & exmusic
                ' Scanning runs only while the marker file exists. Exit For leaves only the
                ' innermost loop, so a stop inside the file loop is passed outward by the checks
                ' in the folder and extension loops.
                If Not My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then Exit For
                ' A three-character folder is treated as a drive root like "C:\", and its
                ' top-level files are listed here; subfolders are reached through the ListF pass
                ' below.
                If tfolder.Text.Length = 3 Then
                    ' Any exception, such as an unreadable root, abandons the rest of this pass,
                    ' and the scan continues with the ListF folders.
                    Try
                        For Each ele As String In My.Computer.FileSystem.GetFiles(tfolder.Text, FileIO.SearchOption.SearchTopLevelOnly, FileMusic)
                            Dim Vfolder As String = tfolder.Text
                            ' Dropping the backslash turns "C:\" into "C:". Removing
                            ' Vfolder.Length + 1 characters then strips "C:\" from "C:\song.mp3",
                            ' leaving "song.mp3".
                            Vfolder = Vfolder.Remove(2, 1)
                            Dim Music As String = ele.Remove(0, Vfolder.Length + 1)
                            Dim Langth As Long = My.Computer.FileSystem.GetFileInfo(ele).Length
                            status.lstatus.Text = "Scanning in " & Vfolder & "    for " & exmusic & " files"
                            ' ShowDialog is modal, so the scan waits here until the status form
                            ' closes, once per match.
                            status.ShowDialog()
                            fileicon = Icon.ExtractAssociatedIcon(ele)
                            sys.Image = fileicon.ToBitmap
                            ' The icon goes into both image lists so their indexes stay aligned.
                            ' The item uses Count - 1, the index of the image just added to the
                            ' large list.
                            imageListSmall.Images.Add(sys.Image)
                            imageListLarge.Images.Add(sys.Image)
                            ximg = imageListLarge.Images.Count
                            Dim iLBItem As New ListViewItem(Music, ximg - 1, groupmusic)
                            iLBItem.SubItems.Add(Vfolder)
                            ' / is floating-point division and 1000 is taken as a kilobyte, so
                            ' 2500 bytes shows as "2.5KB".
                            iLBItem.SubItems.Add((Langth / 1000) & "KB")
                            ListB.Items.AddRange(New ListViewItem() {iLBItem})
                            ' tfnum holds the running match count as text. If it is not numeric,
                            ' CInt throws and the surrounding Catch ends this pass.
                            Dim numt As Integer = CInt(tfnum.Text)
                            tfnum.Text = numt + 1
                            If Not My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then Exit For
                        Next
                    Catch ex As Exception

                    End Try
                End If
                ' Each ListF entry is appended to tfolder's text with no separator, so "C:\" and
                ' "Music" give "C:\Music". Every path GetReadable yields for that folder and
                ' pattern is listed.
                For Each item As String In ListF.Items
                    If Not My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then Exit For
                    status.lstatus.Text = "Scanning in " & tfolder.Text & item & "    for " & exmusic & " files"
                    status.ShowDialog()
                    Try
                        For Each ele As String In GetReadable(tfolder.Text & item, True, FileMusic)
                            ' Here the folder column is the file's own parent, and the name is cut
                            ' after that parent path and its backslash, so nested matches show
                            ' where they were found.
                            Dim ExOut As String = My.Computer.FileSystem.GetParentPath(ele)
                            Dim Music As String = ele.Remove(0, ExOut.Length + 1)
                            Dim Langth As Long = My.Computer.FileSystem.GetFileInfo(ele).Length
                            fileicon = Icon.ExtractAssociatedIcon(ele)
                            sys.Image = fileicon.ToBitmap
                            imageListSmall.Images.Add(sys.Image)
                            imageListLarge.Images.Add(sys.Image)
                            ximg = imageListLarge.Images.Count
                            Dim iLBItem As New ListViewItem(Music, ximg - 1, groupmusic)
                            iLBItem.SubItems.Add(ExOut)
                            status.lstatus.Text = "Scanning in " & ExOut & "    for " & exmusic & " files"
                            status.ShowDialog()
                            iLBItem.SubItems.Add((Langth / 1000) & "KB")
                            ListB.Items.AddRange(New ListViewItem() {iLBItem})
                            Dim numt As Integer = CInt(tfnum.Text)
                            tfnum.Text = numt + 1
                            If Not My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then Exit For
                        Next
                    Catch ex As Exception

                    End Try
                Next
                ' Progress advances once per finished extension, and only in folder mode, matching
                ' the Maximum computed above.
                If chkevery.Checked = False Then
                    i = i + 1
                    ProgressBar1.Value = i
                End If
            Next
        End If
        ' The video pass repeats the music pass with MediaVDO and groupVDO, but checks the stop
        ' marker before building the pattern.
        If chkVDO.Checked = True Then
            For Each exDIOs As String In My.Settings.MediaVDO
                If Not My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then Exit For
                Dim FileVDO As String = "*" & tfile.Text & "*" & exDIOs
                If tfolder.Text.Length = 3 Then
                    Try
                        For Each ele As String In My.Computer.FileSystem.GetFiles(tfolder.Text, FileIO.SearchOption.SearchTopLevelOnly, FileVDO)
                            Dim Vfolder As String = tfolder.Text
                            Vfolder = Vfolder.Remove(2, 1)
                            Dim rVDO As String = ele.Remove(0, Vfolder.Length + 1)
                            Dim Langth As Long = My.Computer.FileSystem.GetFileInfo(ele).Length
                            status.lstatus.Text = "Scanning in " & Vfolder & "    for " & exDIOs & " files"
                            status.ShowDialog()
                            fileicon = Icon.ExtractAssociatedIcon(ele)
                            sys.Image = fileicon.ToBitmap
                            imageListSmall.Images.Add(sys.Image)
                            imageListLarge.Images.Add(sys.Image)
                            ximg = imageListLarge.Images.Count
                            Dim iLBItem As New ListViewItem(rVDO, ximg - 1, groupVDO)
                            iLBItem.SubItems.Add(Vfolder)
                            iLBItem.SubItems.Add((Langth / 1000) & "KB")
                            ListB.Items.AddRange(New ListViewItem() {iLBItem})
                            Dim numt As Integer = CInt(tfnum.Text)
                            tfnum.Text = numt + 1
                            If Not My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then Exit For
                        Next
                    Catch ex As Exception

                    End Try
                End If
                For Each item As String In ListF.Items
                    If Not My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then Exit For
                    status.lstatus.Text = "Scanning in " & tfolder.Text & item & "    for " & exDIOs & " files"
                    status.ShowDialog()
                    Try
                        For Each ele As String In GetReadable(tfolder.Text & item, True, FileVDO)
                            Dim ExOut As String = My.Computer.FileSystem.GetParentPath(ele)
                            Dim VDO As String = ele.Remove(0, ExOut.Length + 1)
                            Dim Langth As Long = My.Computer.FileSystem.GetFileInfo(ele).Length
                            status.lstatus.Text = "Scanning in " & ExOut & "    for " & exDIOs & " files"
                            status.ShowDialog()
                            fileicon = Icon.ExtractAssociatedIcon(ele)
                            sys.Image = fileicon.ToBitmap
                            imageListSmall.Images.Add(sys.Image)
                            imageListLarge.Images.Add(sys.Image)
                            ximg = imageListLarge.Images.Count
                            Dim iLBItem As New ListViewItem(VDO, ximg - 1, groupVDO)
                            iLBItem.SubItems.Add(ExOut)
                            iLBItem.SubItems.Add((Langth / 1000) & "KB")
                            ListB.Items.AddRange(New ListViewItem() {iLBItem})
                            Dim numt As Integer = CInt(tfnum.Text)
                            tfnum.Text = numt + 1
                            If Not My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then Exit For
                        Next
                    Catch ex As Exception

                    End Try
                Next
                If chkevery.Checked = False Then
                    i = i + 1
                    ProgressBar1.Value = i
                End If
            Next
        End If
        ' The picture pass mirrors the other two. It adds one more stop check after the progress
        ' step and afterwards puts the bar back to Marquee in folder mode.
        If chkPic.Checked = True Then
            For Each exPic As String In My.Settings.MediaPic
                If Not My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then Exit For
                Dim FilePic As String = "*" & tfile.Text & "*" & exPic
                If tfolder.Text.Length = 3 Then
                    Try
                        For Each ele As String In My.Computer.FileSystem.GetFiles(tfolder.Text, FileIO.SearchOption.SearchTopLevelOnly, FilePic)
                            Dim Vfolder As String = tfolder.Text
                            Vfolder = Vfolder.Remove(2, 1)
                            Dim Pic As String = ele.Remove(0, Vfolder.Length + 1)
                            Dim Langth As Long = My.Computer.FileSystem.GetFileInfo(ele).Length
                            status.lstatus.Text = "Scanning in " & Vfolder & "    for " & exPic & " files"
                            status.ShowDialog()
                            fileicon = Icon.ExtractAssociatedIcon(ele)
                            sys.Image = fileicon.ToBitmap
                            imageListSmall.Images.Add(sys.Image)
                            imageListLarge.Images.Add(sys.Image)
                            ximg = imageListLarge.Images.Count
                            Dim iLBItem As New ListViewItem(Pic, ximg - 1, groupPic)
                            iLBItem.SubItems.Add(Vfolder)
                            iLBItem.SubItems.Add((Langth / 1000) & "KB")
                            ListB.Items.AddRange(New ListViewItem() {iLBItem})
                            Dim numt As Integer = CInt(tfnum.Text)
                            tfnum.Text = numt + 1
                            If Not My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then Exit For
                        Next
                    Catch ex As Exception

                    End Try
                End If
                For Each item As String In ListF.Items
                    If Not My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then Exit For
                    status.lstatus.Text = "Scanning in " & tfolder.Text & item & "    for " & exPic & " files"
                    status.ShowDialog()
                    Try
                        For Each ele As String In GetReadable(tfolder.Text & item, True, FilePic)
                            Dim ExOut As String = My.Computer.FileSystem.GetParentPath(ele)
                            Dim Pic As String = ele.Remove(0, ExOut.Length + 1)
                            Dim Langth As Long = My.Computer.FileSystem.GetFileInfo(ele).Length
                            status.lstatus.Text = "Scanning in " & ExOut & "    for " & exPic & " files"
                            status.ShowDialog()
                            fileicon = Icon.ExtractAssociatedIcon(ele)
                            sys.Image = fileicon.ToBitmap
                            imageListSmall.Images.Add(sys.Image)
                            imageListLarge.Images.Add(sys.Image)
                            ximg = imageListLarge.Images.Count
                            Dim iLBItem As New ListViewItem(Pic, ximg - 1, groupPic)
                            iLBItem.SubItems.Add(ExOut)
                            iLBItem.SubItems.Add((Langth / 1000) & "KB")
                            ListB.Items.AddRange(New ListViewItem() {iLBItem})
                            Dim numt As Integer = CInt(tfnum.Text)
                            tfnum.Text = numt + 1
                            If Not My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then Exit For
                        Next
                    Catch ex As Exception

                    End Try
                Next
                If chkevery.Checked = False Then
                    i = i + 1
                    ProgressBar1.Value = i
                End If
                If Not My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then Exit For
            Next
            If chkevery.Checked = False Then ProgressBar1.Style = ProgressBarStyle.Marquee
        End If

        ' bfinish_Click runs at the end of every search, whether it completed or was stopped by
        ' the marker.
        bfinish_Click(sender, e)

    End Sub
#Region "Control"
    ''' <summary>
    ''' Scans all drives in turn: the bar's Maximum is the drive count, and each drive, ready or
    ''' not, advances it by one unless the scan is stopped.
    ''' </summary>
    Friend Sub bmediaevery_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bmediaevery.Click
        Dim CountDrives As Integer
        Dim getDrives As DriveInfo() = System.IO.DriveInfo.GetDrives
        For Each Drivefiles As DriveInfo In getDrives
            CountDrives = CountDrives + 1
        Next

        ProgressBar1.Style = ProgressBarStyle.Continuous
        ProgressBar1.Maximum = CountDrives
        ProgressBar1.Value = 0
        CountDrives = 0

        For Each Drivefiles As DriveInfo In getDrives
            status.tend.Interval = 2000
            status.WindowState = FormWindowState.Normal
            ' Dropping the backslash from the drive name shows "D:\" as "D:" in the modal banner
            ' shown before each drive.
            status.lstatus.Text = "Scanning in drive " & Drivefiles.Name.Remove(2, 1)
            status.ShowDialog()
            status.WindowState = FormWindowState.Minimized
            status.tend.Interval = 100
            ' Drives that are not ready are skipped but still counted. tfolder is set to the root,
            ' e.g. "D:\", before BmediaFiles_Click runs for that drive.
            If Drivefiles.IsReady Then
                tfolder.Text = Drivefiles.Name
                BmediaFiles_Click(sender, e)
                ' Stopping leaves the drive loop before the progress step, but the finishing steps
                ' below still run.
                If Not My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then Exit For
            End If
            CountDrives = CountDrives + 1
            ProgressBar1.Value = CountDrives
        Next
        ' These finishing steps run whether all drives were scanned or the loop was stopped early.
        bevery.Enabled = True
        bfinish_Click(sender, e)
        prosearch.Visible = False
        pfinish.Visible = True
        ' The stop marker is removed once the run ends, which also closes the stop helper.
        If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then My.Computer.FileSystem.DeleteFile("C:\Alrotro\PFStop.sni")
        lstatus.Text = "All tmedia scans were finished"
    End Sub
    Private Sub rbmedia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbmedia.CheckedChanged
        ' Category check boxes can be used only while the media option is selected. Turning it off
        ' disables them but leaves their checked state unchanged.
        If rbmedia.Checked = True Then
            chkmusic.Enabled = True
            chkVDO.Enabled = True
            chkPic.Enabled = True
        Else
            chkmusic.Enabled = False
            chkVDO.Enabled = False
            chkPic.Enabled = False
        End If
    End Sub
#End Region

    Private Sub pcontrol_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pcontrol.Paint

    End Sub
End Class
