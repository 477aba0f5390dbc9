''' <summary>
''' Lets the user edit four lists of file extensions (music, video, image and system files) that are
''' kept in My.Settings, plus two restore check boxes. Load copies each settings collection into its
''' list box. Bsave copies the list boxes back, saves and closes, while any other close drops the
''' edits. Add and edit buttons open the fextension form as a dialog, then read this form's accept
''' and ext fields to decide whether and what to store. Reset buttons refill one list with fixed
''' entries, and bdefaults runs all four resets.
''' </summary>
Public Class fCustomz
    Friend accept As Boolean = False
    Friend ext As String = ""

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes without writing anything back, the same as Bclose.
        Bclose_Click(sender, e)
    End Sub

    Private Sub fCustomz_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            Call BHelp_Click(sender, e)
        End If
    End Sub

    Private Sub fCustomz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The status window is shown and repainted by hand because the loading below runs on the
        ' UI thread, so the label change would not otherwise be drawn before the work finishes.
        status.tend.Interval = 10000
        status.Show()
        status.WindowState = FormWindowState.Normal
        status.Refresh()
        status.lstatus.Text = "Loading file types..."
        status.Refresh()

        Me.BackColor = My.Settings.BackCLR

        ' Each settings collection is copied in its stored order, and duplicates are kept, so
        ' saving without edits writes back the same lists.
        For Each item As String In My.Settings.MediaMusic
            ListMusic.Items.Add(item)
        Next

        For Each item As String In My.Settings.MediaPic
            ListImage.Items.Add(item)
        Next

        For Each item As String In My.Settings.MediaVDO
            ListVideo.Items.Add(item)
        Next

        For Each item As String In My.Settings.ProFiles
            ListSys.Items.Add(item)
        Next

        chkthis.Checked = My.Settings.restore
        ' chkthis mirrors a saved setting, but chkrestore mirrors only fMain's in-memory field,
        ' which Bsave sets and does not persist.
        chkrestore.Checked = fMain.restore

        fMain.lstatus.Text = "Ready"
        status.Close()
    End Sub

    Private Sub fCustomz_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        ' Starts a manual drag by storing the cursor's offset from the form's top-left corner in x
        ' and y. For example, a form at Left 100 clicked at screen X 130 stores 30. Disabling sys
        ' marks that a drag is in progress.
        x.Text = Control.MousePosition.X - Me.Left
        y.Text = Control.MousePosition.Y - Me.Top
        Me.Cursor = Cursors.SizeAll
        sys.Enabled = False
    End Sub

    Private Sub fCustomz_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If (sys.Enabled = False) Then
            ' Places the form so the stored offset holds at the release point, relying on implicit
            ' text-to-number conversion. With an offset of 30 and a release at X 400, Left becomes
            ' 370.
            Me.Left = Control.MousePosition.X - x.Text
            Me.Top = Control.MousePosition.Y - y.Text
            Me.Cursor = Cursors.Arrow
            sys.Enabled = True
        End If
    End Sub

    Friend Sub Bsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bsave.Click
        ' Each collection is cleared and then refilled from its list box, so the saved settings
        ' match the on-screen lists exactly, in the same order.
        My.Settings.MediaMusic.Clear()
        For Each item As String In ListMusic.Items
            My.Settings.MediaMusic.Add(item)
        Next

        My.Settings.MediaVDO.Clear()
        For Each item As String In ListVideo.Items
            My.Settings.MediaVDO.Add(item)
        Next

        My.Settings.MediaPic.Clear()
        For Each item As String In ListImage.Items
            My.Settings.MediaPic.Add(item)
        Next

        My.Settings.ProFiles.Clear()
        For Each item As String In ListSys.Items
            My.Settings.ProFiles.Add(item)
        Next

        My.Settings.restore = chkthis.Checked
        fMain.restore = chkrestore.Checked

        ' Only My.Settings is written to storage here, and the form closes only after the save.
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub Bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bclose.Click
        Me.Close()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Disposing the default instance first means the next access creates a fresh fextension,
        ' so the dialog opens with empty input and none of the state left from its last use.
        fextension.Dispose()
        fextension.ltitle.Text = "Add a extension"
        fextension.ShowDialog()
        If accept = True Then
            ' Trim removes dots from both ends, and one dot is then added back at the front.
            ' Typing "mp3" or "..mp3." both store ".mp3".
            ext = ext.Trim("."c)
            ListMusic.Items.Add("." & ext)
        End If
    End Sub
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Try
            ' When nothing is selected, SelectedItem is Nothing. Any exception from Remove is
            ' swallowed, so the click then does nothing.
            ListMusic.Items.Remove(ListMusic.SelectedItem)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Editing needs a selection. The dialog is then opened with the current entry filled in.
        If ListMusic.SelectedItem = Nothing Then Exit Sub
        fextension.Dispose()
        fextension.ltitle.Text = "Edit a extension"
        fextension.tInput.Text = ListMusic.SelectedItem.ToString
        fextension.ShowDialog()
        If accept = True Then
            ext = ext.Trim("."c)
            Dim index As Integer = ListMusic.SelectedIndex
            ' Inserting first keeps the edited entry at the old position. The old value, now just
            ' after it, is then removed by its position, so an equal entry elsewhere stays.
            ListMusic.Items.Insert(index, "." & ext)
            ListMusic.Items.RemoveAt(index + 1)
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ListMusic.Items.Clear()
        ' Replaces the whole music list with these defaults. The change is saved only if Bsave is
        ' pressed afterwards.
        ListMusic.Items.Add(".mp3")
        ListMusic.Items.Add(".wav")
        ListMusic.Items.Add(".wma")
        ListMusic.Items.Add(".au")
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        fextension.Dispose()
        fextension.ltitle.Text = "Add a extension"
        fextension.ShowDialog()
        If accept = True Then
            ext = ext.Trim("."c)
            ' Same flow as adding a music extension, but the entry goes into the video list.
            ListVideo.Items.Add("." & ext)
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If ListVideo.SelectedItem = Nothing Then Exit Sub
        fextension.Dispose()
        fextension.ltitle.Text = "Edit a extension"
        fextension.tInput.Text = ListVideo.SelectedItem.ToString
        fextension.ShowDialog()
        ' Same edit flow as for music: the new value is inserted at the selected index, and the
        ' old value, which is now one place lower, is removed by index.
        If accept Then
            ext = ext.Trim("."c)
            Dim index As Integer = ListVideo.SelectedIndex
            ListVideo.Items.Insert(index, "." & ext)
            ListVideo.Items.RemoveAt(index + 1)
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Try
            ListVideo.Items.Remove(ListVideo.SelectedItem)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ListVideo.Items.Clear()
        ' Fixed video defaults. They replace the current list and are not saved until Bsave.
        ListVideo.Items.Add(".mpg")
        ListVideo.Items.Add(".wmv")
        ListVideo.Items.Add(".avi")
        ListVideo.Items.Add(".dat")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        fextension.Dispose()
        fextension.ltitle.Text = "Add a extension"
        fextension.ShowDialog()
        If accept Then
            ext = ext.Trim("."c)
            ' Same add flow, with the entry going into the image list.
            ListImage.Items.Add("." & ext)
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If ListImage.SelectedItem = Nothing Then Exit Sub
        fextension.Dispose()
        fextension.ltitle.Text = "Edit a extension"
        fextension.tInput.Text = ListImage.SelectedItem.ToString
        fextension.ShowDialog()
        If accept Then
            ext = ext.Trim("."c)
            Dim index As Integer = ListImage.SelectedIndex
            ' Insert then RemoveAt(index + 1) keeps the edited image entry at its old position.
            ListImage.Items.Insert(index, "." & ext)
            ListImage.Items.RemoveAt(index + 1)
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ListImage.Items.Remove(ListImage.SelectedItem)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ListImage.Items.Clear()
        ' Fixed image defaults, replacing the current list.
        ListImage.Items.Add(".jpg")
        ListImage.Items.Add(".bmp")
        ListImage.Items.Add(".png")
        ListImage.Items.Add(".gif")
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        fextension.Dispose()
        fextension.ltitle.Text = "Add a extension"
        fextension.ShowDialog()
        If accept Then
            ext = ext.Trim("."c)
            ' Same add flow, with the entry going into the system list.
            ListSys.Items.Add("." & ext)
        End If
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        If ListSys.SelectedItem = Nothing Then Exit Sub
        fextension.Dispose()
        fextension.ltitle.Text = "Edit a extension"
        fextension.tInput.Text = ListSys.SelectedItem.ToString
        fextension.ShowDialog()
        If accept Then
            ext = ext.Trim("."c)
            Dim index As Integer = ListSys.SelectedIndex
            ' Same in-place replace as in the other edit handlers, applied to the system list.
            ListSys.Items.Insert(index, "." & ext)
            ListSys.Items.RemoveAt(index + 1)
        End If
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Try
            ListSys.Items.Remove(ListSys.SelectedItem)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ListSys.Items.Clear()
        ' System-file defaults: five entries, where the other lists have four.
        ListSys.Items.Add(".exe")
        ListSys.Items.Add(".dll")
        ListSys.Items.Add(".inf")
        ListSys.Items.Add(".ini")
        ListSys.Items.Add(".msi")
    End Sub

    Friend Sub bdefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bdefaults.Click
        ' Calls the four reset handlers in turn. They ignore sender and e, so passing them on is
        ' harmless. Nothing is saved until Bsave.
        Button6_Click(sender, e)
        Button7_Click(sender, e)
        Button2_Click(sender, e)
        Button14_Click(sender, e)
    End Sub

    Private Sub BHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHelp.Click
        ' Runs Help.exe from fMain.CurrPath with the /customize argument. The F1 handler in
        ' KeyDown also reaches this through BHelp_Click.
        Shell(fMain.CurrPath & "\Help.exe /customize")
    End Sub
End Class
