''' <summary>
''' Shows an about window with the application's metadata, an icon read from the folder in
''' fMain.CurrPath, and the process working set in B, KB, MB or GB. The tmem timer keeps the memory
''' figure current. Pressing on the form stores the cursor offset in x and y and disables sys.
''' Releasing the button moves the form by that offset and re-enables sys. F1 starts Help.exe.
''' </summary>
Public Class fAbout
    Private Sub fAbout_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' Shell starts the help program with the /about switch and returns without waiting for
            ' it.
            Shell(fMain.CurrPath & "\Help.exe /about")
        End If
    End Sub

    Private Sub fAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        BackColor = My.Settings.BackCLR
        With picon
            ' Asking for a 4 by 4 size makes Icon pick the closest image stored in the file.
            Dim ico As New Icon(fMain.CurrPath & "\Icon.ico", 4, 4)
            Dim bit As Bitmap
            bit = ico.ToBitmap
            .BackgroundImage = bit
        End With
        ldescr.Text = My.Application.Info.Description
        lpname.Text = ": " & My.Application.Info.Title
        lversion.Text = ": " & My.Application.Info.Version.ToString
        ' WorkingSet is a byte count, so the number becomes text here and CDbl parses it back
        ' below.
        lmem.Text = My.Application.Info.WorkingSet
        lcopyr.Text = My.Application.Info.Copyright
        ' The thresholds are decimal but the divisors are binary. For 5,000,000 bytes, the MB
        ' branch gives 4.76837158203125, which is cut to "4.768 MB".
        If CDbl(lmem.Text) > 1000000000 Then
            lmem.Text = CDbl(lmem.Text) / 1073741824
            If lmem.Text.Length > 5 Then
                ' Remove keeps the first five characters, including the decimal point, so the
                ' value is cut off, not rounded.
                lmem.Text = lmem.Text.Remove(5, lmem.Text.Length - 5) & " " & "GB"
            Else
                lmem.Text = lmem.Text & " " & "GB"
            End If
        ElseIf CDbl(lmem.Text) > 1000000 Then
            lmem.Text = CDbl(lmem.Text) / 1048576
            If lmem.Text.Length > 5 Then
                lmem.Text = lmem.Text.Remove(5, lmem.Text.Length - 5) & " " & "MB"
            Else
                lmem.Text = lmem.Text & " " & "MB"
            End If
        ElseIf CDbl(lmem.Text) > 1000 Then
            lmem.Text = CDbl(lmem.Text) / 1024
            If lmem.Text.Length > 5 Then
                lmem.Text = lmem.Text.Remove(5, lmem.Text.Length - 5) & " " & "KB"
            Else
                lmem.Text = lmem.Text & " " & "KB"
            End If
        Else
            lmem.Text = lmem.Text
            If lmem.Text.Length > 5 Then
                lmem.Text = lmem.Text.Remove(5, lmem.Text.Length - 5) & " " & "B"
            Else
                lmem.Text = lmem.Text & " " & "B"
            End If
        End If
        ' The ": " prefix is added after the unit so it does not count toward the five-character
        ' cut.
        lmem.Text = ": " & lmem.Text
    End Sub

    Private Sub fAbout_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' The cursor offset from the form's top-left corner is kept as text, and MouseUp reads it
        ' back with CDbl.
        x.Text = MousePosition.X - Me.Left
        y.Text = MousePosition.Y - Me.Top
        Me.Cursor = Cursors.SizeAll
        ' A disabled sys marks a drag in progress, which MouseUp checks.
        sys.Enabled = False
    End Sub


    Private Sub fAbout_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            ' The form moves only on release, keeping the same offset. A press at 30,10 inside the
            ' form and a release at 500,400 give Left 470 and Top 390.
            Me.Left = MousePosition.X - CDbl(x.Text)
            Me.Top = MousePosition.Y - CDbl(y.Text)
            Me.Cursor = Cursors.Arrow
            sys.Enabled = True
        End If
    End Sub

    Private Sub ToolTip1_Popup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup
       
    End Sub

    Private Sub tmem_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmem.Tick
        ' This repeats the formatting done on load, so the label follows the current working set
        ' on each tick.
        lmem.Text = My.Application.Info.WorkingSet
        If CDbl(lmem.Text) > 1000000000 Then
            lmem.Text = CDbl(lmem.Text) / 1073741824
            If lmem.Text.Length > 5 Then
                lmem.Text = lmem.Text.Remove(5, lmem.Text.Length - 5) & " " & "GB"
            Else
                lmem.Text = lmem.Text & " " & "GB"
            End If
        ElseIf CDbl(lmem.Text) > 1000000 Then
            lmem.Text = CDbl(lmem.Text) / 1048576
            If lmem.Text.Length > 5 Then
                lmem.Text = lmem.Text.Remove(5, lmem.Text.Length - 5) & " " & "MB"
            Else
                lmem.Text = lmem.Text & " " & "MB"
            End If
        ElseIf CDbl(lmem.Text) > 1000 Then
            lmem.Text = CDbl(lmem.Text) / 1024
            If lmem.Text.Length > 5 Then
                lmem.Text = lmem.Text.Remove(5, lmem.Text.Length - 5) & " " & "KB"
            Else
                lmem.Text = lmem.Text & " " & "KB"
            End If
        Else
            lmem.Text = lmem.Text
            If lmem.Text.Length > 5 Then
                lmem.Text = lmem.Text.Remove(5, lmem.Text.Length - 5) & " " & "B"
            Else
                lmem.Text = lmem.Text & " " & "B"
            End If
        End If
        lmem.Text = ": " & lmem.Text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        ' Reuses Button2_Click so that both buttons close and dispose the form.
        Button2_Click(sender, e)
    End Sub
End Class
