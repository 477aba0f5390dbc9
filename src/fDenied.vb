''' <summary>
''' Shows a brief notice holding the status label's text minus its first 12 characters, then closes
''' at once, or, with Notif on, on Timer1's first tick.
''' </summary>
Public Class fDenied

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Close()

    End Sub

    Private Sub fDenied_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.BackCLR

        ' Remove throws if that text has fewer than 12 characters.
        ldir.Text = status.lstatus.Text.Remove(0, 12)
        Try

        Catch ex As Exception

        End Try
        If My.Settings.Notif = True Then
            Timer1.Enabled = True
        Else
            Me.Close()
        End If
        Top = ((My.Computer.Screen.Bounds.Height / 4) * 1)


    End Sub

    Private Sub ldir_Click(sender As Object, e As EventArgs) Handles ldir.Click

    End Sub
End Class
