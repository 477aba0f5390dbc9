''' <summary>
''' Each search mode as the user starts it: a folder, a phrase, a mode and the Search button.
''' </summary>
Public Class SearchTests

    Private Shared Function Listed(ByVal main As SollaTec.fMain) As List(Of String)
        ' Each row becomes "group:name", sorted ordinally, so a test's expectation does not depend
        ' on the order rows are added.
        Return main.ListB.Items.Cast(Of ListViewItem).Select(Function(i) i.Group.Header & ":" & i.Text).OrderBy(Function(t) t, StringComparer.Ordinal).ToList()
    End Function

    ''' <summary>
    ''' Each relative path gets its parent folders created. Every file holds the same text with
    ''' "needle" in it, so content searches match every readable file.
    ''' </summary>
    Private Shared Function Folder(ByVal ParamArray files As String()) As String
        Dim root = Ui.NewFolder()
        For Each name In files
            Dim full = Path.Combine(root, name)
            Directory.CreateDirectory(Path.GetDirectoryName(full))
            File.WriteAllText(full, "some text with a needle in it")
        Next
        Return root
    End Function

    <Fact>
    Public Sub NormalSearchListsMatchingFilesAndFoldersWithCounts()
        ' Only report.txt, sub/report-old.doc and the folder reports match "report" by name.
        ' other.txt does not, and neither does reports/keep.txt inside the matching folder.
        Dim root = Folder("report.txt", "sub/report-old.doc", "other.txt", "reports/keep.txt")
        Ui.Run(Sub()
                   Dim main = Ui.StartProgram()
                   Ui.Search(main, root, "report")
                   Assert.Equal({"Files:report-old.doc", "Files:report.txt", "Folders:reports"}, Listed(main))
                   ' ld counts folders, lf files and lt the total: 1 + 2 = 3.
                   Assert.Equal({"1", "2", "3"}, {main.ld.Text, main.lf.Text, main.lt.Text})
                   ' With chkfold off the folder is dropped, giving 0 folders, 2 files and a total
                   ' of 2.
                   main.chkfold.Checked = False
                   Ui.Search(main, root, "report")
                   Assert.Equal({"Files:report-old.doc", "Files:report.txt"}, Listed(main))
                   Assert.Equal({"0", "2", "2"}, {main.ld.Text, main.lf.Text, main.lt.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub ReadContentListsFilesWhoseContentHoldsThePhrase()
        Dim root = Folder("a.txt", "sub/b.log", "picture.jpg")
        File.WriteAllText(Path.Combine(root, "c.txt"), "nothing here")
        Ui.Run(Sub()
                   Dim main = Ui.StartProgram()
                   ' The fmemory warning is answered with Bsave. The handler is queued before
                   ' chkread is checked and the search runs, whichever of them raises the warning.
                   Ui.OnDialog(Of SollaTec.fmemory)(Sub(warning) warning.Bsave.PerformClick())
                   main.chkread.Checked = True
                   ' The uppercase phrase still finds the lowercase "needle". picture.jpg holds it
                   ' too but is not listed, and c.txt lacks it.
                   Ui.Search(main, root, "NEEDLE")
                   Assert.Equal({"Files wich has matching contents:a.txt", "Files wich has matching contents:b.log"}, Listed(main))
               End Sub)
    End Sub

    <Fact>
    Public Sub MediaSearchFindsEachKindByTheExtensionsInSettings()
        ' notes.txt belongs to none of the three kinds. tune.wav sits one folder down, so the
        ' media scan goes into subfolders.
        Dim root = Folder("song.mp3", "deep/tune.wav", "clip.avi", "photo.png", "notes.txt")
        Ui.Run(Sub()
                   Dim main = Ui.StartProgram()
                   main.rbmedia.Checked = True
                   For Each kind In {main.chkmusic, main.chkVDO, main.chkPic}
                       ' Exactly one kind is checked on each pass, so each pass lists only that
                       ' kind. The empty phrase lists every file of it.
                       main.chkmusic.Checked = kind Is main.chkmusic
                       main.chkVDO.Checked = kind Is main.chkVDO
                       main.chkPic.Checked = kind Is main.chkPic
                       Ui.Search(main, root, "")
                       Dim expected = If(kind Is main.chkmusic, {"Music Files:song.mp3", "Music Files:tune.wav"},
                                      If(kind Is main.chkVDO, {"Video Files:clip.avi"}, {"Picture Files:photo.png"}))
                       Assert.Equal(expected, Listed(main))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ProgramSearchFindsFilesByTheProgramExtensions()
        Dim root = Folder("tool.exe", "lib/helper.dll", "setup.ini", "readme.txt")
        ' A 3,000,000,000-byte sparse file, past Integer.MaxValue. Its size column is expected to
        ' read 3,000,000,000 / 1000 = "3000000KB".
        Ui.SparseFile(Path.Combine(root, "lib", "huge.exe"), 3000000000)
        Ui.Run(Sub()
                   Dim main = Ui.StartProgram()
                   main.Rbprograms.Checked = True
                   Ui.Search(main, root, "")
                   ' readme.txt is the only one of the five files left out; the .exe, .dll and
                   ' .ini files are listed.
                   Assert.Equal({"Program Files:helper.dll", "Program Files:huge.exe", "Program Files:setup.ini", "Program Files:tool.exe"}, Listed(main))
                   Assert.Equal("3000000KB", main.ListB.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "huge.exe").SubItems(2).Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachSearchSkipsWhatCannotBeReadAndListsTheRest()
        Dim root = Folder("notes.txt", "in/report.txt", "in/report.mp3", "in/report.exe", "in/reports/x.txt", "locked/report.txt")
        Ui.Run(Sub()
                   Dim main = Ui.StartProgram()
                   ' The locked folder and notes.txt are made unreadable after the files exist.
                   ' Every mode below must skip them and still list the readable matches.
                   Ui.Deny(Path.Combine(root, "locked"))
                   Ui.Deny(Path.Combine(root, "notes.txt"))
                   Ui.Search(main, root, "report")
                   Assert.Equal({"Files:report.exe", "Files:report.mp3", "Files:report.txt", "Folders:reports"}, Listed(main))
                   Ui.OnDialog(Of SollaTec.fmemory)(Sub(warning) warning.Bsave.PerformClick())
                   main.chkread.Checked = True
                   Ui.Search(main, root, "needle")
                   ' Only .txt files appear in the content search. report.mp3 and report.exe hold
                   ' the phrase too but are not listed, and the unreadable locked/report.txt and
                   ' notes.txt are skipped.
                   Assert.Equal({"Files wich has matching contents:report.txt", "Files wich has matching contents:x.txt"}, Listed(main))
                   main.chkread.Checked = False
                   main.rbmedia.Checked = True
                   Ui.Search(main, root, "report")
                   Assert.Equal({"Music Files:report.mp3"}, Listed(main))
                   main.Rbprograms.Checked = True
                   Ui.Search(main, root, "report")
                   Assert.Equal({"Program Files:report.exe"}, Listed(main))
               End Sub)
    End Sub

    <Fact>
    Public Sub PhraseWithIllegalCharacterIsRefusedAndUnmatchedPhraseFindsNothing()
        Dim root = Folder("report.txt")
        Ui.Run(Sub()
                   Dim main = Ui.StartProgram()
                   Dim messages As Integer = 0
                   Ui.OnMessageBox(Sub(box)
                                       messages += 1
                                       box.Close()
                                   End Sub)
                   ' With chkevery off the folder in tfolder is used. The phrase holds "|" and
                   ' "<", and two message boxes are expected before the check is refused.
                   main.chkevery.Checked = False
                   main.tfolder.Text = root
                   main.tfile.Text = "a|b<"
                   main.bcheck.PerformClick()
                   Assert.Equal(2, messages)
                   Assert.False(main.tstart.Enabled)
                   Assert.True(main.bcheck.Enabled)
                   Ui.Search(main, root, "zebra")
                   ' An unmatched phrase leaves a single placeholder row, and the list is disabled
                   ' so it cannot be acted on.
                   Assert.Equal({"(No results found)"}, main.ListB.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                   Assert.False(main.ListB.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub DeletingTheStopFlagEndsTheScanEarly()
        ' Ten media files give room to see the scan stop well before the end.
        Dim root = Folder(Enumerable.Range(1, 10).Select(Function(n) "track" & n & ".mp3").ToArray())
        Ui.Run(Sub()
                   Dim main = Ui.StartProgram()
                   main.rbmedia.Checked = True
                   ' tfnum changes as files are found. When it reaches "3" the stop-flag file is
                   ' deleted, and the scan is expected to end with exactly three rows.
                   AddHandler main.tfnum.TextChanged, Sub()
                                                          If main.tfnum.Text = "3" Then File.Delete(Path.Combine("C:", "Alrotro", "PFStop.sni"))
                                                      End Sub
                   Ui.Search(main, root, "")
                   Assert.Equal(3, main.ListB.Items.Count)
                   Assert.Equal("3", main.lf.Text)
               End Sub)
    End Sub
End Class
