''' <summary>
''' Reads back what fMain.Bstop_Click saved under My.Settings.savepath: one folder per result
''' group, named by the group header, and one N.pfr file per item that holds the item's folder &
''' "\" & name. The items go into fMain.ListB as the scans put them there.
''' </summary>
Public Class Fadd

    ''' <summary>
    ''' The results are read before the window shows, so any error, such as a savepath that is
    ''' missing or holds no results, reaches the caller.
    ''' </summary>
    Public Shadows Function ShowDialog() As DialogResult
        Dim saved As New List(Of String)(My.Computer.FileSystem.GetFiles(My.Settings.savepath, FileIO.SearchOption.SearchAllSubDirectories, "*.pfr"))
        If saved.Count = 0 Then Throw New IO.FileNotFoundException("No results in " & My.Settings.savepath)
        ' The numbers run across all groups, so sorting by them gives back the saved order: 1, 2, 10.
        saved.Sort(Function(a, b) CInt(IO.Path.GetFileNameWithoutExtension(a)).CompareTo(CInt(IO.Path.GetFileNameWithoutExtension(b))))
        Dim groups As New Dictionary(Of String, ListViewGroup)
        Dim folds, fils As Integer
        For Each pfr As String In saved
            Dim header As String = My.Computer.FileSystem.GetName(My.Computer.FileSystem.GetParentPath(pfr))
            If Not groups.ContainsKey(header) Then
                groups.Add(header, New ListViewGroup(header, HorizontalAlignment.Left))
                fMain.ListB.Groups.Add(groups(header))
            End If
            Dim full As String = My.Computer.FileSystem.ReadAllText(pfr)
            Dim parent As String = full.Remove(full.LastIndexOf("\"))
            Dim item As ListViewItem
            If My.Computer.FileSystem.FileExists(full) Then
                ' Files get their own icon and size, as in the scans; anything else is shown as
                ' a folder, with image index 0.
                fMain.fileicon = Icon.ExtractAssociatedIcon(full)
                fMain.imageListSmall.Images.Add(fMain.fileicon.ToBitmap)
                fMain.imageListLarge.Images.Add(fMain.fileicon.ToBitmap)
                fMain.ximg = fMain.imageListLarge.Images.Count
                item = New ListViewItem(full.Remove(0, parent.Length + 1), fMain.ximg - 1, groups(header))
                item.SubItems.Add(parent)
                item.SubItems.Add(My.Computer.FileSystem.GetFileInfo(full).Length / 1000 & "KB")
                fils += 1
            Else
                item = New ListViewItem(full.Remove(0, parent.Length + 1), 0, groups(header))
                item.SubItems.Add(parent)
                folds += 1
            End If
            fMain.ListB.Items.Add(item)
        Next
        ' The list then works as after a search: its item menu, its counts and its row indexes.
        fMain.tdnum.Text = folds
        fMain.tfnum.Text = fils
        fMain.ListB.Enabled = True
        fMain.ListB.ContextMenuStrip = fMain.ItemMenu
        fMain.Plist.Visible = True
        fMain.pweb.Visible = False
        fMain.bfinish_Click(Me, EventArgs.Empty)
        Return MyBase.ShowDialog()
    End Function

    Private Sub Fadd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.BackCLR
        lstatus.Text = fMain.ListB.Items.Count & " results loaded"
        tend.Enabled = True
    End Sub

    Private Sub tend_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tend.Tick
        tend.Enabled = False
        Me.Close()
    End Sub
End Class
