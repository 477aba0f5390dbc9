''' <summary>
''' Settings dialog: Load copies stored preferences from My.Settings into its controls, and Bsave
''' writes them back, saves them and pushes them onto fMain. Colour choices are previewed on both
''' this form and fMain at once, so Bclose must restore fMain's stored colour when changes are
''' dropped. The view style is stored as an integer and mapped to and from the combo box text by two
''' mirrored tables in Load and Bsave, which must stay in step. Dragging the form keeps the grab
''' offset in the x and y fields and uses sys.Enabled as a flag between mouse down and mouse up.
''' </summary>
Public Class fSettings

    'Shortcuts
    Private Sub fSettings_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' F1 opens the same help as the Help button.
        If e.KeyCode = Keys.F1 Then ' F1 Key
            BHelp_Click(sender, e)
        End If
    End Sub

    'Load settings
    Private Sub fSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Pre-defined settings
        Me.BackColor = My.Settings.BackCLR
        chkload.Checked = My.Settings.AutoLoad
        chkSave.Checked = My.Settings.AutoSave

        'Check the Style option
        Dim val As Integer = My.Settings.style
        ' Style codes: 0 Large, 1 Detail, 2 Small, 3 List, 4 Tile; any other stored value shows
        ' Detail.
        If val = 1 Then
            cmbview.Text = "Detail"
        ElseIf val = 2 Then
            cmbview.Text = "Small"
        ElseIf val = 3 Then
            cmbview.Text = "List"
        ElseIf val = 4 Then
            cmbview.Text = "Tile"
        ElseIf val = 0 Then
            cmbview.Text = "Large"
        Else
            cmbview.Text = "Detail"
        End If

        ' Opacity is kept as a percentage; if the stored value is outside the control's Minimum to
        ' Maximum range, setting Value throws.
        nmOpacity.Value = My.Settings.Opacity
        chkGrid.Checked = My.Settings.Gridline
        chknoti.Checked = My.Settings.Notif

    End Sub

#Region "Moving tweaking"

    'Moving the application // Changing the location of the application
    Private Sub fSettings_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Stores the cursor's offset inside the form as text; a cursor at screen X 500 over a form
        ' whose Left is 300 stores 200.
        x.Text = MousePosition.X - Me.Left
        y.Text = MousePosition.Y - Me.Top
        Me.Cursor = Cursors.SizeAll
        ' False marks a drag in progress, so MouseUp moves the form only after a MouseDown on it.
        sys.Enabled = False 'This will made to warn the codes under mouse up
    End Sub
    Private Sub fSettings_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            ' The form moves once, on release: with offset 200 and the cursor released at X 650,
            ' Left becomes 450.
            Me.Left = MousePosition.X - x.Text
            Me.Top = MousePosition.Y - y.Text
            Me.Cursor = Cursors.Arrow
            sys.Enabled = True
        End If
    End Sub

#End Region

    'Customize the colour
    Private Sub bcustom_Click(sender As Object, e As EventArgs) Handles bcustom.Click
        ' A custom colour is kept only if Save is pressed; otherwise Bclose restores fMain.
        If ClrD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            fMain.BackColor = ClrD.Color
            Me.BackColor = ClrD.Color
        End If
    End Sub

    'Save and apply
    Private Sub Bsave_Click(sender As Object, e As EventArgs) Handles Bsave.Click
        My.Settings.AutoLoad = chkload.Checked
        My.Settings.AutoSave = chkSave.Checked

        'Check the Style option
        Dim val As Integer, za As String
        ' Anything unrecognised, including no selection, falls back to 1 (Detail), matching Load's
        ' fallback.
        za = cmbview.SelectedItem
        If za = "Detail" Then
            val = 1
        ElseIf za = "Small" Then
            val = 2
        ElseIf za = "List" Then
            val = 3
        ElseIf za = "Tile" Then
            val = 4
        ElseIf za = "Large" Then
            val = 0
        Else
            val = 1
        End If
        My.Settings.style = val

        My.Settings.Opacity = nmOpacity.Value
        My.Settings.Gridline = chkGrid.Checked
        My.Settings.Notif = chknoti.Checked
        My.Settings.BackCLR = Me.BackColor

        ' Settings are persisted first, so the values read back below are the ones just written.
        My.Settings.Save()

        ' Apply the settings right way
        If My.Settings.style = 0 Then
            fMain.mLarge_Click(sender, e)
        End If
        If My.Settings.style = 1 Then
            fMain.mDetails_Click(sender, e)
        End If
        If My.Settings.style = 2 Then
            fMain.mSmall_Click(sender, e)
        End If
        If My.Settings.style = 3 Then
            fMain.mList_Click(sender, e)
        End If
        If My.Settings.style = 4 Then
            fMain.mTile_Click(sender, e)
        End If

        ' For example, a stored 80 gives fMain an opacity of 0.8.
        fMain.Opacity = My.Settings.Opacity / 100
        fMain.ListB.GridLines = My.Settings.Gridline
        fMain.BackColor = My.Settings.BackCLR

        'Close the window
        Me.Close()
    End Sub

    'Undo all the changes
    Private Sub Bclose_Click(sender As Object, e As EventArgs) Handles Bclose.Click
        ' Only the colour was previewed on fMain, so it is the only thing to undo; control values
        ' are simply dropped with the form.
        fMain.BackColor = My.Settings.BackCLR
        Me.Close()
    End Sub

    'Select the colous theme
    Private Sub bc1_Click(sender As Object, e As EventArgs) Handles bc1.Click
        ' Each preset button uses its own BackColor as the theme colour.
        Me.BackColor = bc1.BackColor
        fMain.BackColor = bc1.BackColor
    End Sub
    Private Sub bc2_Click(sender As Object, e As EventArgs) Handles bc2.Click
        Me.BackColor = bc2.BackColor
        fMain.BackColor = bc2.BackColor
    End Sub
    Private Sub bc3_Click(sender As Object, e As EventArgs) Handles bc3.Click
        Me.BackColor = bc3.BackColor
        fMain.BackColor = bc3.BackColor
    End Sub
    Private Sub bc4_Click(sender As Object, e As EventArgs) Handles bc4.Click
        Me.BackColor = bc4.BackColor
        fMain.BackColor = bc4.BackColor
    End Sub
    Private Sub bc5_Click(sender As Object, e As EventArgs) Handles bc5.Click
        Me.BackColor = bc5.BackColor
        fMain.BackColor = bc5.BackColor
    End Sub
    Private Sub bc6_Click(sender As Object, e As EventArgs) Handles bc6.Click
        Me.BackColor = bc6.BackColor
        fMain.BackColor = bc6.BackColor
    End Sub
    Private Sub bc7_Click(sender As Object, e As EventArgs) Handles bc7.Click
        Me.BackColor = bc7.BackColor
        fMain.BackColor = bc7.BackColor
    End Sub
    Private Sub bc8_Click(sender As Object, e As EventArgs) Handles bc8.Click
        Me.BackColor = bc8.BackColor
        fMain.BackColor = bc8.BackColor
    End Sub

    'Load defaults

    Private Sub bdefaults_Click(sender As Object, e As EventArgs) Handles bdefaults.Click
        ' Defaults only fill the controls; nothing is stored or applied until Save, and bc3's
        ' colour is the default theme.
        chkload.Checked = False
        chkSave.Checked = True
        cmbview.Text = "Detail"
        nmOpacity.Value = 100
        chkGrid.Checked = True
        chknoti.Checked = True
        Me.BackColor = bc3.BackColor
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Behaves the same as cancelling.
        Me.Bclose_Click(sender, e)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Disposing the default instance first makes ShowDialog open a fresh fCustomz form.
        fCustomz.Dispose()
        fCustomz.ShowDialog()
    End Sub

    Private Sub BHelp_Click(sender As Object, e As EventArgs) Handles BHelp.Click
        Dim app As String
        ' Help.exe is expected in fMain.CurrPath and gets the /settings argument; Shell starts it
        ' without waiting.
        app = fMain.CurrPath + "\Help.exe /settings"
        Shell(app)
    End Sub

End Class
