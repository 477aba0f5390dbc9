' Handles the main form's corner resize button, switches the file-action buttons on or off, and
' opens the auxiliary dialogs, help and a web page. Resizing spans two events: MouseDown stores
' the pointer's screen position in the x and y controls and disables sys, and MouseUp applies the
' drag distance only while sys is still disabled. Each dialog opener disposes the default form
' instance before ShowDialog, so the next access to that default instance creates a new form.
Imports System.Drawing.Drawing2D
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    
    ''' <summary>
    ''' Setting sys.Enabled to False marks a resize in progress, and MouseUp checks for it.
    ''' </summary>
    Private Sub bsize_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bsize.MouseDown
        x.Text = MousePosition.X
        y.Text = MousePosition.Y
        Me.Cursor = Cursors.SizeNWSE
        sys.Enabled = False
    End Sub

    Private Sub bsize_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bsize.MouseUp
        If sys.Enabled = False Then
            ' The stored text is converted implicitly. For example, pressing at X=500 and
            ' releasing at X=560 widens the form by 60, and a leftward drag narrows it.
            Me.Width = CInt(MousePosition.X - (x.Text)) + Me.Width
            Me.Height = CInt(MousePosition.Y - (y.Text)) + Me.Height
            Me.Cursor = Cursors.Arrow
            sys.Enabled = True
        End If
    End Sub

    Private Sub Benable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Benable.Click
        BopenDIR.Enabled = True
        bren.Visible = True
        bdel.Visible = True
        bprop.Visible = True
    End Sub

    Private Sub Bdisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bdisable.Click
        BopenDIR.Enabled = False
        bren.Visible = False
        bdel.Visible = False
        bprop.Visible = False
    End Sub

    Private Sub ItemMenu_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ItemMenu.Opening
        ' These menu items follow bdel, which Benable and Bdisable show or hide, so the context
        ' menu offers only the actions the buttons currently offer.
        MenuDel.Visible = bdel.Visible
        MenuXDel.Visible = bdel.Visible
        MenuRename.Visible = bdel.Visible
        MenuProp.Visible = bdel.Visible
        MenuSepe.Visible = bdel.Visible
    End Sub

    Private Sub SettingsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem1.Click
        fSettings.Dispose()
        fSettings.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        fCustomz.Dispose()
        fCustomz.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Process.Start("http://creations.example")
    End Sub

    Private Sub chkread_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkread.CheckedChanged
        ' Unchecking the box never prompts. When the box is checked, the warning appears only
        ' while the saved setting is on, and fmemory can turn that setting off or uncheck chkread
        ' again.
        If chkread.Checked = True Then
            If My.Settings.warning = True Then
                fmemory.Dispose()
                fmemory.ShowDialog()
            End If
        End If
    End Sub

    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        fWizard.Dispose()
        fWizard.ShowDialog()
    End Sub

    Friend Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        ' fmemory launches the same Help.exe from CurrPath with /memory instead of /main.
        Shell(CurrPath & "\Help.exe" & " /main", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        fAbout.Dispose()
        fAbout.ShowDialog()
    End Sub
End Class
