Public Class status

    Private Sub tend_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tend.Tick
        fMain.BringToFront()
        fMain.Focus()
        ' Stop the timer before closing so Tick cannot fire again.
        tend.Enabled = False
        Me.Close()
    End Sub

    Private Sub status_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.BackCLR

        fMain.lstatus.Text = Me.lstatus.Text & " ..."

        ' Repaint these controls now instead of waiting for the message loop.
        fMain.lstatus.Refresh()
        fMain.prosearch.Refresh()
        fMain.ListB.Refresh()

        ' Put the window three quarters down the screen, e.g. a 1080-high screen gives Top 810.
        Me.Top = My.Computer.Screen.Bounds.Height / 4 * 3

        Me.Width = 262
        Me.Height = 28

        If My.Settings.Notif = True Then
            tend.Enabled = True
        Else
            ' Closed once Load has returned: Mono disposes a form that closes while Show is still
            ' showing it, and the caller's next step then fails.
            BeginInvoke(New MethodInvoker(AddressOf Close))
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Shell("PathFinder.exe", AppWinStyle.NormalFocus)
        End
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
