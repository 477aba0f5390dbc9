Public Class fmemory

    Private Sub fmemory_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' KeyPreview is on, so F1 reaches the form even when a child control has focus.
        If e.KeyCode = Keys.F1 Then ' If user press F1 with focusing in Form3 then
            BHelp_Click(sender, e)
        End If
    End Sub

    Private Sub fmemory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chkwarning.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Stores the cursor's offset inside the form, and marks a move as in progress through sys.
    ''' </summary>
    Private Sub fmemory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        x.Text = MousePosition.X - Me.Left
        y.Text = MousePosition.Y - Me.Top
        Me.Cursor = Cursors.SizeAll
        sys.Enabled = False
    End Sub

    Private Sub fmemory_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If sys.Enabled = False Then
            ' Keeps that offset. If it was clicked 20,10 inside and released at 300,200, the form
            ' moves to Left 280, Top 190.
            Me.Left = (MousePosition.X - (x.Text))
            Me.Top = (MousePosition.Y - (y.Text))
            Me.Cursor = Cursors.Arrow
            sys.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter and Escape both trigger this button, and so does Button1. The setting is saved only
    ''' when the box is ticked.
    ''' </summary>
    Private Sub Bclose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bclose.Click
        If chkwarning.Checked = True Then
            My.Settings.warning = False
            My.Settings.Save()
        End If
        fMain.chkread.Checked = False ' Because the system has to waste the time for "read files content" feature, it is better to warn the user before read (Low performance).
        Me.Close()
    End Sub

    Private Sub Bsave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bsave.Click
        If chkwarning.Checked = True Then
            My.Settings.warning = False
            My.Settings.Save()
        End If
        ' chkread stays ticked here, so reading file contents stays on.
        Me.Close() ' Close the Form after the user done the option lists.
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Bclose_Click(sender, e)
    End Sub

    Private Sub BHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHelp.Click
        Shell(fMain.CurrPath & "\Help.exe" & " /memory", AppWinStyle.MinimizedFocus)
    End Sub
End Class
