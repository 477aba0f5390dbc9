' A wizard form whose buttons close it, open the Customize dialog over the main form, or start
' Help.exe, and F1 acts like the help button. Every way of closing runs FormClosing, which saves
' the opposite of chkwarning into the wizard setting. Dragging moves the form: MouseDown records
' the cursor's offset and disables sys, and MouseUp places the form from that offset and enables
' sys again.
Imports System.Media
Public Class fWizard

    Private Sub fWizard_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A checked box stores False, so the setting stays True only while the box is unchecked.
        If chkwarning.Checked Then
            My.Settings.wizard = False
        Else
            My.Settings.wizard = True
        End If
        My.Settings.Save()
    End Sub

    Private Sub fWizard_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            bhelp_Click(sender, e)
        End If
    End Sub

    Private Sub fWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim f As Icon
        f = Icon.ExtractAssociatedIcon(Application.ExecutablePath)
        bsearch.BackgroundImage = f.ToBitmap
        Dim g As Icon
        ' ExtractAssociatedIcon throws if SetIcon.ico or Help.exe is missing beside the
        ' executable.
        g = Icon.ExtractAssociatedIcon(My.Computer.FileSystem.GetParentPath(Application.ExecutablePath) & "\SetIcon.ico")
        bcustom.BackgroundImage = g.ToBitmap
        Dim h As Icon
        h = Icon.ExtractAssociatedIcon(My.Computer.FileSystem.GetParentPath(Application.ExecutablePath) & "\Help.exe")
        bhelp.BackgroundImage = h.ToBitmap
    End Sub

    Private Sub fWizard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' With the cursor at 500 and Left at 420, the offset stored is 80.
        x.Text = Control.MousePosition.X - Me.Left
        y.Text = Control.MousePosition.Y - Me.Top
        Me.Cursor = Cursors.SizeAll
        sys.Enabled = False
    End Sub

    Private Sub fWizard_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' sys being disabled marks a drag that MouseDown started.
        If sys.Enabled = False Then
            ' With 80 stored and release at 600, Left becomes 520.
            Me.Left = Control.MousePosition.X - x.Text
            Me.Top = Control.MousePosition.Y - y.Text
            Me.Cursor = Cursors.Arrow
            sys.Enabled = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub bsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsearch.Click
        Me.Close()
    End Sub

    Private Sub bcustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bcustom.Click
        ' The form is hidden while Customize shows, and closes after it, which saves the choice.
        Me.Visible = False
        My.Forms.fCustomz.ShowDialog(My.Forms.fMain)
        Me.Close()
    End Sub

    Private Sub bhelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelp.Click
        ' The wizard stays open while Help.exe runs.
        Shell(My.Forms.fMain.CurrPath & "\Help.exe /start", AppWinStyle.MinimizedFocus)
    End Sub
End Class
