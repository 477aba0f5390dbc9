''' <summary>
''' Prompts for a text value for fCustomz: OK stores the input in fCustomz.ext and sets accept True,
''' Cancel sets accept False, and both close the form.
''' </summary>
Public Class fextension
    Private Sub fextension_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.BackCLR

    End Sub

    Private Sub fextension_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        ' Keeps the pointer's offset from the form's corner as text in x and y; disabling sys
        ' marks a drag in progress.
        x.Text = MousePosition.X - Left
        y.Text = MousePosition.Y - Top
        Cursor = Cursors.SizeAll
        sys.Enabled = False
    End Sub

    Private Sub fextension_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If sys.Enabled = False Then
            ' The form moves once, on release: clicked 10 px right of Left and released at X 300
            ' puts Left at 290.
            Me.Left = MousePosition.X - x.Text
            Me.Top = MousePosition.Y - y.Text
            Cursor = Cursors.Arrow
            sys.Enabled = True
        End If
    End Sub

    Private Sub tInput_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tInput.TextChanged

    End Sub

    Private Sub bOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOK.Click
        fCustomz.accept = True
        fCustomz.ext = tInput.Text
        Me.Close()
    End Sub

    Private Sub bcan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bcan.Click
        fCustomz.accept = False
        Me.Close()
    End Sub


End Class
