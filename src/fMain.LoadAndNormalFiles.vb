' Runs a file search window: bfind_Click scans the folder typed in tfolder for folders and files
' whose names contain the text in tfile, and adds them to ListB under "Folders" and "Files" groups
' while counting them in tdnum and tfnum. GetReadable does the recursive listing and skips folders
' that cannot be read. Each scan loop keeps going only while a stop marker file exists. FMain_Load
' applies saved settings, builds the list columns and image lists with the folder icon at index 0,
' and reads command-line folders. MouseDown and MouseUp move the form by dragging it, and use
' sys.Enabled as the drag-in-progress flag.
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finishes a drag begun in fMain_MouseDown by placing the form's corner at the cursor minus
    ''' the saved offset; with the cursor at 500 and an offset of 120, Left becomes 380.
    ''' </summary>
    Private Sub fMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            Me.Left = MousePosition.X - Me.x.Text
            Me.Top = MousePosition.Y - Me.y.Text
            Me.Cursor = Cursors.Arrow
            sys.Enabled = True
        End If
    End Sub

   ''' <summary>
   ''' Every call adds two more groups to ListB. A drive root is listed into ListF and passed to
   ''' bfold_Click; any other folder is searched recursively. After either path, the optional file
   ''' read and then bfinish_Click run.
   ''' </summary>
   Friend Sub bfind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bfind.Click
        ListF.Items.Clear()
        Dim g As New ListViewGroup("Folders", HorizontalAlignment.Left)
        ListB.Groups.Add(g)
        Dim gf As String
        Dim gfold As String
        Dim gfolder As String

        Dim gfile As ListViewItem

        Dim gfsize As Long
        Dim gfnum As Integer

        Dim gfile2 As New ListViewGroup("Files", HorizontalAlignment.Left)
        ListB.Groups.Add(gfile2)
        Dim gf2 As String
        Dim gfile3 As ListViewItem


        ' A length of 3 matches a drive root such as "D:\"; removing three characters turns
        ' "D:\Games" into "Games".
        If tfolder.Text.Length = 3 Then
            'if folder is root;

            Try

                For Each foundfile In My.Computer.FileSystem.GetDirectories(tfolder.Text, FileIO.SearchOption.SearchTopLevelOnly, "*")
                    gf = foundfile
                    gf = gf.Remove(0, 3)
                    ListF.Items.Add(gf)

                    ' The loop continues only while the stop marker file exists; once it is gone,
                    ' the loop ends after the current item.
                    If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = False Then

                        Exit For

                    End If

                Next

            Catch ex As UnauthorizedAccessException
                ' Other exceptions are swallowed, and bfold_Click runs in either case.
                MsgBox("Access Denied " & ex.ToString)
            Catch ex As Exception
            End Try

            bfold_Click(sender, e)
        Else
            'Begin scan from the folder below the root

            Try
                If chkfold.Checked = True Then
                    ' Wrapping tfile's text in wildcards matches any name containing it, so "log"
                    ' finds "changelog".
                    For Each foundfile In GetReadable(tfolder.Text, False, "*" & tfile.Text & "*")
                        gf = foundfile
                        gfolder = My.Computer.FileSystem.GetParentPath(gf)
                        ' The name is the path minus its parent and the separator: for "C:\a\b"
                        ' the parent "C:\a" has length 4, so removing 5 characters leaves "b".
                        gfold = gf.Remove(0, gfolder.Length + 1)
                        gfile = New ListViewItem(gfold, 0, g)

                        gfile.SubItems.Add(gfolder)

                        status.lstatus.Text = "Scanning in " & gf
                        ' The status dialog is modal, so each folder waits until it closes before
                        ' being added.
                        status.ShowDialog()
                        ListB.Items.AddRange(New ListViewItem() {gfile})
                        ' If tdnum does not hold a number, CInt throws and the generic handler
                        ' below shows fDenied.
                        gfnum = CInt(tdnum.Text)
                        tdnum.Text = CStr(gfnum + 1)
                        If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = False Then

                            Exit For
                        End If
                    Next

                End If

                For Each foundfile In GetReadable(tfolder.Text, True, "*" & tfile.Text & "*")
                    gf2 = foundfile
                    gfolder = My.Computer.FileSystem.GetParentPath(gf2)
                    gfold = gf2.Remove(0, gfolder.Length + 1)

                    gfsize = My.Computer.FileSystem.GetFileInfo(gf2).Length

                    ' Each file's icon goes into both image lists, so they grow in step. ximg - 1
                    ' is then the index of the image just added in either view.
                    fileicon = System.Drawing.Icon.ExtractAssociatedIcon(gf2)
                    Me.sys.Image = fileicon.ToBitmap()
                    imageListSmall.Images.Add(Me.sys.Image)
                    Me.imageListLarge.Images.Add(Me.sys.Image)
                    Me.ximg = imageListLarge.Images.Count

                    gfile3 = New ListViewItem(gfold, ximg - 1, gfile2)

                    gfile3.SubItems.Add(gfolder)

                    ' Sizes are divided by 1000, so 2500 bytes shows as "2.5KB".
                    gfile3.SubItems.Add(CStr(gfsize / 1000) + "KB")
                    ListB.Items.AddRange(New ListViewItem() {gfile3})
                    gfnum = CInt(tfnum.Text)
                    tfnum.Text = CStr(gfnum + 1)
                    If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = False Then

                        Exit For
                    End If
                Next

            Catch ex As UnauthorizedAccessException

            Catch ex As Exception
                ' Any error other than access denied shows fDenied with the starting folder, then
                ' a message box.
                fDenied.ldir.Text = tfolder.Text
                fDenied.ShowDialog()
                MsgBox("eRROR")


            End Try

        End If

        If chkread.Checked = True Then bfileread_Click(sender, e)

        If chkevery.Checked = False Then

            ' With chkevery unchecked the marker is deleted, so a later scan stops after the first
            ' item of each loop unless the marker is created again.
            If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") = True Then
                My.Computer.FileSystem.DeleteFile("C:\Alrotro\PFStop.sni")
            End If

        End If

        bfinish_Click(sender, e)



    End Sub

    ''' <summary>
    ''' Lists what My.Computer.FileSystem lists with SearchAllSubDirectories: the files, or else the
    ''' folders, that match the pattern in the folder and in every folder below it. A folder that
    ''' cannot be read is named in the access denied notice and skipped, so the folders beside it
    ''' are still listed.
    ''' </summary>
    Friend Function GetReadable(ByVal folder As String, ByVal files As Boolean, ByVal pattern As String) As List(Of String)
        ' Results come in depth-first order: this folder's matches, then each subfolder's. Only
        ' the caller's subfolders are searched unfiltered, so every folder below is visited
        ' whatever the pattern.
        Dim found As New List(Of String)
        Try
            If files = True Then
                found.AddRange(My.Computer.FileSystem.GetFiles(folder, FileIO.SearchOption.SearchTopLevelOnly, pattern))
            Else
                found.AddRange(My.Computer.FileSystem.GetDirectories(folder, FileIO.SearchOption.SearchTopLevelOnly, pattern))
            End If
            For Each subfolder In My.Computer.FileSystem.GetDirectories(folder)
                found.AddRange(GetReadable(subfolder, files, pattern))
            Next
        Catch ex As UnauthorizedAccessException
            ' The notice shows the folder from the status text, after "Scanning in ".
            status.lstatus.Text = "Scanning in " & folder
            ' An exception here keeps any matches this level already added. Errors inside a
            ' subfolder are caught by that subfolder's own call, so the other subfolders continue.
            fDenied.ShowDialog()
        End Try
        Return found
    End Function


    Friend Sub FMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The splash dialog is modal and must close before any setting is applied.
        splash.ShowDialog()

        If My.Settings.max = True Then
            Me.WindowState = FormWindowState.Maximized


        End If
        My.Settings.warning = True
        ' Styles 0 to 4 pick the view through the menu handlers; any other value leaves the view
        ' as designed.
        If My.Settings.style = 0 Then
            mLarge_Click(sender, e)
        End If
        If My.Settings.style = 1 Then
            mDetails_Click(sender, e)
        End If
        If My.Settings.style = 2 Then
            mSmall_Click(sender, e)

        End If
        If My.Settings.style = 3 Then
            mList_Click(sender, e)

        End If
        If My.Settings.style = 4 Then
            mTile_Click(sender, e)

        End If

        ' Opacity is stored as a percentage, so a setting of 80 gives 0.8.
        Me.Opacity = My.Settings.Opacity / 100
        ListB.GridLines = My.Settings.Gridline

        Me.BackColor = My.Settings.BackCLR
        ListB.GridLines = My.Settings.Gridline

        ListB.Columns.Add("File Name", 100, HorizontalAlignment.Left)
        ListB.Columns.Add("Location", 150, HorizontalAlignment.Left)
        ListB.Columns.Add("Size", 60, HorizontalAlignment.Right)


        ' This folder icon becomes image 0 in both lists, which is the index bfind_Click gives to
        ' folder items.
        fileicon = My.Resources.Folder1


        imageListSmall.Images.Add(fileicon.ToBitmap())
        imageListLarge.Images.Add(fileicon.ToBitmap())

        ListB.LargeImageList = imageListLarge
        ListB.SmallImageList = imageListSmall

        Plist.Controls.Add(ListB)
        rbnormal.Checked = True

        ' Fadd is shown once, and the flag is cleared and saved so it does not appear on the next
        ' start.
        If My.Settings.saved = True Then
            Fadd.ShowDialog()
            My.Settings.saved = False
            My.Settings.Save()
        End If

        ' Each Icon constructor asks its resource for the variant closest to 4 by 4 pixels.
        Dim foldicon As New Icon(My.Resources.Folder, 4, 4)
        BopenDIR.Image = foldicon.ToBitmap
        Dim copyicon As New Icon(My.Resources.copy2, 4, 4)
        bcopyselected.Image = copyicon.ToBitmap
        Dim copyiconresel As New Icon(My.Resources.copy3, 4, 4)
        bcopychecked.Image = copyiconresel.ToBitmap
        Dim copyall As New Icon(My.Resources.copy, 4, 4)

        bcopyall.BackgroundImage = copyall.ToBitmap
        Dim Brefr As Icon

        Brefr = New Icon(My.Resources.refresh, 4, 4)

        brefresh.BackgroundImage = Brefr.ToBitmap
        Dim nsearchicon As Icon
        nsearchicon = New Icon(My.Resources.new_search, 4, 4)
        bnewsearch.BackgroundImage = nsearchicon.ToBitmap

        Dim renameicon As Icon
        renameicon = New Icon(My.Resources.Rename, 4, 4)
        bren.BackgroundImage = renameicon.ToBitmap

        Dim delicon As Icon
        delicon = New Icon(My.Resources.Del, 4, 4)
        bdel.BackgroundImage = delicon.ToBitmap

        Dim propicon As Icon
        propicon = New Icon(My.Resources.properties, 4, 4)
        bprop.BackgroundImage = propicon.ToBitmap

        Dim chkallicon As Icon
        chkallicon = New Icon(My.Resources.chkall, 4, 4)
        Bcheckall.BackgroundImage = chkallicon.ToBitmap


        Dim unchkallicon As Icon
        unchkallicon = New Icon(My.Resources.unchkall, 4, 4)
        Buncheckall.BackgroundImage = unchkallicon.ToBitmap


        If My.Settings.AutoLoad = True Then ToolStripMenuItem13_Click(sender, e)

        accepted = False


        ' Each argument overwrites tfolder, so with several arguments the last one is used. Any
        ' argument sets accepted, which skips the wizard.
        For Each say As String In My.Application.CommandLineArgs
            tfolder.Text = say

            chkevery.Checked = False
            lstatus.Text = "Ready to scan in " & say
            accepted = True
        Next




        If accepted = False Then
            If My.Settings.wizard = True Then
                Me.Visible = True
                Me.BringToFront()
                fWizard.ShowDialog()

            End If


        End If

        If My.Settings.restore = True Then
            ' The status dialog gets a 2000 ms timer interval before it is shown modally with the
            ' restore message.
            status.tend.Interval = 2000
            status.WindowState = FormWindowState.Normal
            status.lstatus.Text = "Restoring default file types..."
            status.ShowDialog()
            restore = False

            ' Defaults are loaded into fCustomz first and then saved, so the saved file types are
            ' the defaults.
            fCustomz.bdefaults_Click(sender, e)

            fCustomz.Bsave_Click(sender, e)

            My.Settings.Save()


        End If

    End Sub


    Private Sub fMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Stores the cursor's offset inside the form for MouseUp; with Left at 300 and the cursor
        ' at 420, x becomes 120.
        x.Text = MousePosition.X - Me.Left
        y.Text = MousePosition.Y - Me.Top
        Me.Cursor = Cursors.SizeAll
        sys.Enabled = False
    End Sub
End Class
