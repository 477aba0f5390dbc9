' Manages the main form's result list and search controls. It stops a run and saves results, opens
' or previews a selected result, checks the search text, and lists the top-level folders of a
' drive. A marker file under C:\Alrotro links the stop button to the folder listing. The listing
' goes on only while the file exists, and the stop button removes it, as does a listing run with
' chkevery unchecked. Selecting items in ListB fills tselected and tselectedpath, and the
' double-click handler reads tselected when it falls back to the embedded browser.
Imports System.IO
Imports System.Text.RegularExpressions
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    Private Sub Bstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bstop.Click
        Try
            ' Errors from creating the folder are ignored, so the marker-file check below still
            ' runs.
            My.Computer.FileSystem.CreateDirectory("C:\Alrotro")
        Catch ex As Exception

        End Try

        ' If the marker file exists, deleting it is the whole stop action. Results are saved only
        ' when the file is absent.
        If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then
            My.Computer.FileSystem.DeleteFile("C:\Alrotro\PFStop.sni")
        Else
            Dim cont As Integer = 0
            Try
                ' The save folder is wiped and recreated so old results never mix with this save.
                ' If the folder is missing, the delete throws and the error is ignored.
                My.Computer.FileSystem.DeleteDirectory(My.Settings.savepath, FileIO.DeleteDirectoryOption.DeleteAllContents)
            Catch ex As Exception

            End Try
            My.Computer.FileSystem.CreateDirectory(My.Settings.savepath)
            ' A disabled list counts as having nothing to save, even when it holds items.
            If ListB.Items.Count = 0 Or ListB.Enabled = False Then
                status.tend.Interval = 2000
                status.WindowState = FormWindowState.Normal
                status.lstatus.Text = "No results saved"
                status.ShowDialog()
            Else
                status.tend.Interval = 2000
                status.WindowState = FormWindowState.Normal
                status.lstatus.Text = "Saving list..."
                ' ShowDialog is modal, so the files below are written only after the status window
                ' closes.
                status.ShowDialog()

                ' cont counts across all groups, so file numbers are unique for the whole save.
                ' Items in groups A, B, A become A\1.pfr, B\2.pfr, A\3.pfr. Each file holds the
                ' item's folder and name joined by a backslash.
                For Each lv As ListViewItem In ListB.Items
                    Dim typ As String = lv.Group.Header
                    Try
                        My.Computer.FileSystem.CreateDirectory(My.Settings.savepath & "\" & typ)
                        ' cont goes up only after the group folder exists, so a failed
                        ' CreateDirectory does not use up a number.
                        cont += 1
                        My.Computer.FileSystem.WriteAllText(My.Settings.savepath & "\" & typ & "\" & cont & ".pfr", lv.SubItems(1).Text & "\" & lv.Text, False)
                    Catch ex As Exception
                        MsgBox("Could not write files to this path", MsgBoxStyle.Critical, "Saving results")
                    End Try
                Next
            End If
        End If
        ' While prosearch is visible, the search inputs are stored with saved set to True and the
        ' application restarts. End then stops this instance.
        If prosearch.Visible Then
            My.Settings.ffolder = tfolder.Text
            My.Settings.fwaht = tfile.Text
            My.Settings.every = chkevery.Checked
            My.Settings.folders = chkfold.Checked
            My.Settings.saved = True
            My.Settings.Save()
            Application.Restart()
            End
        End If
    End Sub
    Private Sub ListB_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListB.MouseDoubleClick
        ' Column 1 holds the folder and the item text holds the name, the same join used when
        ' saving.
        Dim sel As String = ListB.SelectedItems(0).SubItems(1).Text & "\" & ListB.SelectedItems(0).Text
        ' An existing file opens with its associated program. Anything else is shown in the
        ' embedded browser.
        If My.Computer.FileSystem.FileExists(sel) Then
            Try
                Process.Start(sel)
            Catch ex As Exception
                If MsgBox("System cannot find a program to associate with rhis file. Do you want to select a program from computer?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "No program to open") = MsgBoxResult.Yes Then

                Else

                End If
            End Try
        Else
            ' Navigates to tselected.Text, which the MouseDown and selection handlers set, not to
            ' sel.
            web.Navigate(tselected.Text, False)
            pweb.Visible = True
            Plist.Visible = False
        End If
    End Sub

    Private Sub ListB_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListB.MouseDown
        ' Hit-tests the click position. A click on empty space leaves the fields unchanged but
        ' still disables bfold.
        Dim itmp As ListViewItem = ListB.GetItemAt(e.X, e.Y)
        bfold.Enabled = False
        If Not itmp Is Nothing Then
            nmselectedindex.Value = itmp.Index
            tselected.Text = itmp.SubItems(1).Text & "\" & itmp.Text
            tselectedpath.Text = itmp.SubItems(1).Text
            Try
                ' Only the first five characters of the group text are compared, so "Folders"
                ' matches "Folde". If the text is shorter, Remove throws and the Catch ignores it.
                If itmp.Group.ToString.Remove(5, itmp.Group.ToString.Length - 5) = "Folde" Then
                    bfind.Enabled = False
                    bfold.Enabled = True
                Else
                    ' The lower-cased extension is checked against a fixed list. Those types
                    ' disable bfind, and every other extension enables it. For example,
                    ' "Photo.JPG" gives ".jpg", which disables it.
                    Dim ext As String = My.Computer.FileSystem.GetFileInfo(tselected.Text).Extension
                    ext = ext.ToLower
                    If ext = ".jpg" Or ext = ".srt" Or ext = ".xml" Or ext = ".bmp" Or ext = ".zip" Or ext = ".htm" Or ext = ".png" Or ext = ".txt" Or ext = ".gif" Or ext = ".art" Or ext = ".xbm" Or ext = ".au" Then
                        bfind.Enabled = False
                    Else
                        bfind.Enabled = True
                    End If
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub
    Private Sub ListB_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListB.SelectedIndexChanged
        ' The list is rebuilt on every change so it matches the current multi-selection exactly.
        ListSelected.Items.Clear()
        For Each sel In ListB.SelectedItems
            Dim x As String = sel.Group.Header
            Try
                ListSelected.Items.Add(sel.SubItems(1).Text + "\" + sel.Text)
            Catch
            End Try
        Next

        ' Exactly one selected item fills the selection fields; zero or several items go through
        ' Bdisable_Click instead.
        If ListB.SelectedItems.Count = 1 Then
            nmselectedindex.Value = ListB.SelectedItems(0).Index
            tselected.Text = ListB.SelectedItems(0).SubItems(1).Text & "\" & ListB.SelectedItems(0).Text
            tselectedpath.Text = ListB.SelectedItems(0).SubItems(1).Text
            ' Uses the same five-character folder test and extension list as ListB_MouseDown,
            ' applied to the single selected item.
            If ListB.SelectedItems(0).Group.ToString.Remove(5, ListB.SelectedItems(0).Group.ToString.Length - 5) = "Folde" Then
                bfind.Enabled = False
                bfold.Enabled = True
            Else
                Dim ext As String = My.Computer.FileSystem.GetFileInfo(tselected.Text).Extension
                ext = ext.ToLower
                If ext = ".jpg" Or ext = ".srt" Or ext = ".xml" Or ext = ".bmp" Or ext = ".zip" Or ext = ".htm" Or ext = ".png" Or ext = ".txt" Or ext = ".gif" Or ext = ".art" Or ext = ".xbm" Or ext = ".au" Then
                    bfind.Enabled = False
                Else
                    bfind.Enabled = True
                End If

            End If
            Benable_Click(sender, e)
        Else
            Bdisable_Click(sender, e)
        End If
    End Sub

    Private Sub bresult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bresult.Click
        pweb.Visible = False
        ' Navigating to an empty address clears the browser before the result list is shown again.
        web.Navigate("")
        Plist.Visible = True
    End Sub

    Private Sub bfowad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bfowad.Click
        web.GoForward()
    End Sub
    Private Sub bback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bback.Click
        web.GoBack()
    End Sub

    Private Sub web_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles web.DocumentCompleted

    End Sub

    Private Sub bcheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bcheck.Click
        ' Every check starts with breset_Click, before any search is run.
        breset_Click(sender, e)
        ' An empty phrase means list everything. In normal mode the user must confirm, with No as
        ' the default button, and declining returns focus to the text box.
        If tfile.Text = Nothing Then
            If rbnormal.Checked Then
                Dim defButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button2
                If MsgBox("Do you want to list down all the files? It may take several minutes to complete...", MsgBoxStyle.YesNo + defButton + MsgBoxStyle.Information, "Ultra scan : Alrotro PathFinder") = MsgBoxResult.No Then
                    tfile.SelectAll()
                    tfile.Focus()
                Else
                    tfile.Text = "*"
                    bsearch_Click(sender, e)
                End If
            Else
                ' Outside normal mode, an empty phrase becomes the "*" wildcard without asking.
                tfile.Text = "*"
                bsearch_Click(sender, e)
            End If
        Else
            ' bcheck.Enabled serves as the validity flag, and any forbidden character clears it.
            ' One message appears per such character, so "a<b>" shows two.
            For Each sChar As Char In tfile.Text
                If sChar = "\" Or sChar = "/" Or sChar = "'" Or sChar = "<" Or sChar = ">" Or sChar = "|" Then
                    MsgBox("Search prase cannot contain illegal charactors")
                    tfile.SelectAll()
                    bcheck.Enabled = False
                End If
            Next
            If bcheck.Enabled Then
                bsearch_Click(sender, e)
            Else
                ' The search is skipped, and the button is enabled again so the corrected phrase
                ' can be checked.
                bcheck.Enabled = True
            End If
        End If
    End Sub

    Private Sub web_DocumentTitleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles web.DocumentTitleChanged
        bback.Enabled = True
        bfowad.Enabled = True
        ' A failed page carries the title "No page to display" and is replaced by the local file
        ' C:\fail.htm.
        If web.Document.Title = "No page to display" Then
            web.Navigate("C:\fail.htm")
        End If
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub rbnormal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnormal.CheckedChanged
        ' chkfold and chkread are usable only while rbnormal is checked.
        If rbnormal.Checked Then
            chkfold.Enabled = True
            chkread.Enabled = True
        Else
            chkfold.Enabled = False
            chkread.Enabled = False
        End If
    End Sub

    Friend Sub BmediaFiles_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BmediaFiles.Click
        ListF.Items.Clear()
        ' A length of three fits a drive root such as "C:\". Only then are its top-level folders
        ' listed, with the first three characters removed, so "C:\Windows" becomes "Windows". Any
        ' other folder adds one empty entry.
        If tfolder.Text.Length = 3 Then
            Try
                For Each fDir As String In My.Computer.FileSystem.GetDirectories(tfolder.Text, FileIO.SearchOption.SearchTopLevelOnly)
                    fDir = fDir.Remove(0, 3)
                    ListF.Items.Add(fDir)
                    ' The loop continues only while the marker file exists. Once Bstop_Click
                    ' deletes it, the listing stops after the current folder.
                    If Not My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then
                        Exit For
                    End If
                Next
            Catch ex As UnauthorizedAccessException

            Catch ex As Exception

            End Try
        Else
            ListF.Items.Add("")
        End If

        ' BMediaDIRs_Click runs whether or not any folders were listed.
        BMediaDIRs_Click(sender, e)
        ' Without chkevery the marker is removed here, so the next Bstop_Click finds none and
        ' saves results instead of only stopping.
        If Not chkevery.Checked Then
            If My.Computer.FileSystem.FileExists("C:\Alrotro\PFStop.sni") Then
                My.Computer.FileSystem.DeleteFile("C:\Alrotro\PFStop.sni")
            End If
        End If
    End Sub

End Class
