''' <summary>
''' Dialog that renames the file or folder at the path in tpath and updates the matching entry in
''' fMain's ListB. On load it labels itself by fMain's bfold state. Dragging the form body moves the
''' window. Button1 performs the rename, swaps the list item and closes the dialog.
''' </summary>
Public Class RenameD

    Private Sub RenameD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.BackCLR
        ' The label shows "Folder" when fMain's bfold control is enabled and "File" otherwise.
        If fMain.bfold.Enabled = True Then
            lfoD.Text = "Folder"
        Else
            lfoD.Text = "File"
        End If
        tnewname.SelectAll()
        tnewname.Focus()
    End Sub
    Private Sub RenameD_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown
        ' Stores the pointer's offset inside the form in the x and y text fields, and disables sys
        ' to mark a drag in progress.
        x.Text = MousePosition.X - Me.Left
        y.Text = MousePosition.Y - Me.Top
        Me.Cursor = Windows.Forms.Cursors.SizeAll
        sys.Enabled = False
    End Sub
    Private Sub RenameD_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            ' Puts the grabbed point back under the pointer: grabbed 40 px from the left edge and
            ' released at screen X 500 gives Left 460.
            Me.Left = MousePosition.X - x.Text
            Me.Top = MousePosition.Y - y.Text
            Me.Cursor = Windows.Forms.Cursors.Arrow
            sys.Enabled = True
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim groupf As New ListViewGroup("Files updated", HorizontalAlignment.Left)
        fMain.ListB.Groups.Add(groupf)
        Dim groupd As New ListViewGroup("Folders updated", HorizontalAlignment.Left)
        fMain.ListB.Groups.Add(groupd)

        'to check if it a file or folder
        If texten.Text = Nothing Then
            ' If the target name already exists, no rename or list change happens, but the dialog
            ' still closes.
            If My.Computer.FileSystem.DirectoryExists(tparent.Text & "\" & tnewname.Text & texten.Text) Then
            Else
                My.Computer.FileSystem.RenameDirectory(tpath.Text, tnewname.Text)
                Dim ist As Integer
                ' nmselectedindex gives the index of the old list item, which is removed; the
                ' replacement is added at the end.
                ist = Convert.ToInt32(fMain.nmselectedindex.Value)
                fMain.ListB.Items(ist).Remove()
                Dim item As ListViewItem
                item = New ListViewItem(tnewname.Text, 0, groupd)
                item.SubItems.Add(tparent.Text)
                fMain.ListB.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
                fMain.ListB.Items.AddRange(New ListViewItem() {item})
            End If
        Else
            If My.Computer.FileSystem.FileExists(tparent.Text & "\" & tnewname.Text & texten.Text) Then
            Else
                ' The icon is read from the old path before the rename, while that path still
                ' exists.
                fMain.fileicon = System.Drawing.Icon.ExtractAssociatedIcon(tpath.Text)
                My.Computer.FileSystem.RenameFile(tpath.Text, tnewname.Text & texten.Text)
                Dim ist As Integer
                ist = Convert.ToInt32(fMain.nmselectedindex.Value)
                fMain.ListB.Items(ist).Remove()

                fMain.sys.Image = fMain.fileicon.ToBitmap
                fMain.imageListSmall.Images.Add(fMain.sys.Image)
                fMain.imageListLarge.Images.Add(fMain.sys.Image)
                ' The new icon is the last image added, so its index is the count minus one.
                fMain.ximg = fMain.imageListLarge.Images.Count

                Dim item2 As ListViewItem
                item2 = New ListViewItem(tnewname.Text & texten.Text, fMain.ximg - 1, groupf)
                item2.SubItems.Add(tparent.Text)
                Dim fsize As Long
                fsize = My.Computer.FileSystem.GetFileInfo(tparent.Text & "\" & tnewname.Text & texten.Text).Length
                ' Size is bytes divided by 1000, so 2500 bytes shows as "2.5KB".
                item2.SubItems.Add(fsize / 1000 & "KB")

                fMain.ListB.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
                fMain.ListB.Items.AddRange(New ListViewItem() {item2})
            End If
        End If
        fMain.ListB.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
        ' Auto-sizing can make columns narrow, so each column is given a minimum width.
        If fMain.ListB.Columns(0).Width < 100 Then
            fMain.ListB.Columns(0).Width = 100
        End If
        If fMain.ListB.Columns(1).Width < 150 Then
            fMain.ListB.Columns(1).Width = 150
        End If
        If fMain.ListB.Columns(2).Width < 60 Then
            fMain.ListB.Columns(2).Width = 60
        End If
        Close()
    End Sub
End Class
