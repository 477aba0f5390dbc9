' Shows a properties dialog for the path in fMain.tselected: its name, parent folder, type,
' timestamps, size and hidden, read-only and system attributes, and Save writes the attributes
' back. A file's size is read at once and formatted by blength_Click. For a folder, ListB is
' filled with the folder and its readable entries, and BackgroundSearch adds up file lengths into
' xlength. Meanwhile the tupdate timer copies xlength to the label and reformats it, and sizef
' reports an access failure to it. RunWorkerCompleted shows the last total and stops the timer.
Imports System.IO

Public Class fproperties

    ''' <summary>
    ''' Path captured at load; Bsave writes attributes to this path, not to whatever fMain selects
    ''' later.
    ''' </summary>
    Private selected As String
    ''' <summary>
    ''' Running byte total, written on the worker thread and read by the timer on the dialog's
    ''' thread.
    ''' </summary>
    Private xlength As Long
    ''' <summary>
    ''' Set when listing a folder throws; the next tick then shows "Access Failed" instead of a
    ''' number.
    ''' </summary>
    Private sizef As Boolean = False
    ''' <summary>
    ''' When False, the worker's inner loop stops after the first file of each folder.
    ''' </summary>
    Private calc As Boolean = False
    Friend fileicon As Icon

    Private Sub fproperties_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F1 does the same as the Help button.
        If e.KeyCode = Keys.F1 Then BHelp_Click(sender, e)
    End Sub

    Private Sub fproperties_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.BackCLR
        ldrtpic.BackgroundImage = My.Resources.Folder1.ToBitmap
        ListB.Items.Clear()
        selected = (fMain.tselected.Text)
        lName.Text = My.Computer.FileSystem.GetFileInfo(selected).Name
        Lpath.Text = My.Computer.FileSystem.GetParentPath(selected)
        If My.Computer.FileSystem.FileExists(selected) Then
            fileicon = Icon.ExtractAssociatedIcon(fMain.tselected.Text)
            ldrtpic.BackgroundImage = fileicon.ToBitmap
            Dim ddon As String = selected
            If My.Computer.FileSystem.FileExists(ddon) Then
                tupdate.Enabled = False
                ltype.Text = My.Computer.FileSystem.GetFileInfo(ddon).Directory.ToString
                ' The extension key's default value names a class key, whose own default value,
                ' read next, is the readable type name shown in ltype.
                Dim xtension As String = My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\" & My.Computer.FileSystem.GetFileInfo(ddon).Extension, "", Nothing)
                xtension = My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\" & xtension, "", Nothing)
                ltype.Text = xtension
                Dim ic As Icon = System.Drawing.SystemIcons.WinLogo
                ic = Icon.ExtractAssociatedIcon(ddon)
                ldrtpic.BackgroundImage = ic.ToBitmap
            End If
            Dim addf As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(selected)
            lfileacced.Text = addf.LastAccessTime.ToString
            lfilecreated.Text = addf.CreationTime.ToString
            lfilemodfy.Text = addf.LastWriteTime.ToString
            ' The raw byte count is written first, then blength_Click turns it into a unit string,
            ' e.g. 2048 becomes "2 KB".
            lffsize.Text = addf.Length
            blength_Click(sender, e)
        Else
            Dim addf As IO.DirectoryInfo = My.Computer.FileSystem.GetDirectoryInfo(selected)
            lfileacced.Text = addf.LastAccessTime.ToString
            lfilecreated.Text = addf.CreationTime.ToString
            lfilemodfy.Text = addf.LastWriteTime.ToString
            blength_Click(sender, e)
            ListB.Items.Clear()
            ' The folder comes first, so its own top-level files are counted, then each entry from
            ' GetReadable adds its length (file) or its top-level files (folder).
            ListB.Items.Add(selected)
            For Each d As String In fMain.GetReadable(selected, False, "*")
                ListB.Items.Add(d)
            Next
            ' If an earlier run is still busy, calc is cleared so its loop ends early; otherwise a
            ' fresh run starts with calc set.
            BackgroundSearch.CancelAsync()
            If BackgroundSearch.IsBusy Then
                calc = False
                BackgroundSearch.CancelAsync()
            Else
                calc = True
                BackgroundSearch.RunWorkerAsync()
            End If
            ' The timer refreshes the size label while the worker is running.
            tupdate.Enabled = True
        End If
        ' GetAttr returns combined flags; each checkbox mirrors one bit.
        Dim attr = GetAttr(selected)
        If (attr And vbHidden) = vbHidden Then
            ChkHidden.Checked = True
        Else
            ChkHidden.Checked = False
        End If
        If (attr And vbReadOnly) = vbReadOnly Then
            chkReadOnly.Checked = True
        Else
            chkReadOnly.Checked = False
        End If

        If (attr And vbSystem) = vbSystem Then
            chkSystem.Checked = True
        Else
            chkSystem.Checked = False
        End If
    End Sub

    Private Sub fproperties_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' The cursor's offset inside the form is kept in the x and y labels, and a disabled sys
        ' marks a drag in progress.
        x.Text = MousePosition.X - Me.Left
        y.Text = MousePosition.Y - Me.Top
        Me.Cursor = Cursors.SizeAll
        sys.Enabled = False
    End Sub

    Private Sub fproperties_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            ' E.g. grabbed at offset 40,10 and released at screen 500,300 gives Left 460 and Top
            ' 290, so the grabbed point stays under the cursor.
            Me.Left = MousePosition.X - x.Text
            Me.Top = MousePosition.Y - y.Text
            Me.Cursor = Cursors.Arrow
            sys.Enabled = True
        End If
    End Sub


    Private Sub Bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bclose.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Bclose_Click(sender, e)
    End Sub


    Private Sub BackgroundSearch_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundSearch.DoWork
        ' Reset so each run counts from zero.
        sizef = False
        xlength = 0
        ' The label belongs to the dialog's thread, so its colour is set there.
        lffsize.Invoke(New MethodInvoker(Sub() lffsize.ForeColor = Color.DarkGreen))
        For Each i As String In ListB.Items
            If My.Computer.FileSystem.FileExists(i) Then
                xlength += My.Computer.FileSystem.GetFileInfo(i).Length
            Else
                Try
                    For Each f As String In My.Computer.FileSystem.GetFiles(i, Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly)
                        xlength += My.Computer.FileSystem.GetFileInfo(f).Length
                        If calc = False Then
                            Exit For
                        End If
                    Next
                Catch ex As Exception
                    ' One failing folder flags the whole total; lengths added before it stay in
                    ' xlength.
                    sizef = True
                End Try
            End If
        Next
    End Sub

    Private Sub tupdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tupdate.Tick
        If sizef = True Then
            lffsize.Text = "Access Failed"
            lffsize.ForeColor = Color.Maroon
            tupdate.Enabled = False
        Else
            ' Written raw each tick so blength_Click always converts a plain number, never an
            ' earlier "KB" string.
            lffsize.Text = xlength
            blength_Click(sender, e)
        End If
    End Sub

    Private Sub blength_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles blength.Click
        ' The thresholds are decimal but the divisors binary, e.g. 1,500,000 bytes passes
        ' 1,000,000 and gives 1500000 / 1048576 = 1.43051..., cut to "1.430 MB". The comparisons
        ' rely on VB converting the label text to a number.
        If lffsize.Text > 1000000000 Then
            lffsize.Text = (lffsize.Text / 1073741824)
            ' Characters past the fifth are cut off, not rounded.
            If lffsize.Text.Length > 5 Then lffsize.Text = lffsize.Text.Remove(5, lffsize.Text.Length - 5) & " GB" Else lffsize.Text = lffsize.Text & " GB"
        ElseIf lffsize.Text > 1000000 Then
            lffsize.Text = (lffsize.Text / 1048576)
            If lffsize.Text.Length > 5 Then lffsize.Text = lffsize.Text.Remove(5, lffsize.Text.Length - 5) & " MB" Else lffsize.Text = lffsize.Text & " MB"
        ElseIf lffsize.Text > 1000 Then
            lffsize.Text = (lffsize.Text / 1024)
            If lffsize.Text.Length > 5 Then lffsize.Text = lffsize.Text.Remove(5, lffsize.Text.Length - 5) & " KB" Else lffsize.Text = lffsize.Text & " KB"
        Else : lffsize.Text = lffsize.Text
            ' Up to 1000 bytes the number stays as is, e.g. "512 B".
            If lffsize.Text.Length > 5 Then lffsize.Text = lffsize.Text.Remove(5, lffsize.Text.Length - 5) & " B" Else lffsize.Text = lffsize.Text & " B"

        End If
    End Sub

    ''' <summary>
    ''' Shows the final total once more, since the worker can end before the timer's first tick,
    ''' then stops the timer, so that total stays in place.
    ''' </summary>
    Private Sub BackgroundSearch_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundSearch.RunWorkerCompleted
        tupdate_Tick(sender, e)
        tupdate.Enabled = False
        ' Undoes the dark green set when counting started.
        lffsize.ForeColor = Color.Black
    End Sub


    ''' <summary>
    ''' Every ticked attribute is written. SetAttr replaces all attributes with that value, so
    ''' Archive is carried over as it was, and the unticked ones are cleared.
    ''' </summary>
    Private Sub Bsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bsave.Click
        ' Attributes are written only when their group is shown; Close runs either way.
        If Me.Gattributes.Visible = True Then
            Dim xfile As String = selected
            Dim regul = GetAttr(xfile) And vbArchive
            If Me.ChkHidden.CheckState = CheckState.Checked Then regul = regul Or vbHidden
            If Me.chkReadOnly.CheckState = CheckState.Checked Then regul = regul Or vbReadOnly
            If Me.chkSystem.CheckState = CheckState.Checked Then regul = regul Or vbSystem
            SetAttr(xfile, regul)
        End If
        Me.Close()
    End Sub

    Private Sub BHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHelp.Click
        ' Help.exe is started from fMain.CurrPath with the /properties switch.
        Shell(fMain.CurrPath & "\Help.exe /properties")
    End Sub

End Class
