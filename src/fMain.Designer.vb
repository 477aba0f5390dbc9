Partial Class fMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMain))
        Me.tselectedpath = New System.Windows.Forms.TextBox()
        Me.bfind = New System.Windows.Forms.Button()
        Me.chkfold = New System.Windows.Forms.CheckBox()
        Me.bfold = New System.Windows.Forms.Button()
        Me.ListF = New System.Windows.Forms.ListBox()
        Me.bsearch = New System.Windows.Forms.Button()
        Me.bfolder = New System.Windows.Forms.Button()
        Me.tfolder = New System.Windows.Forms.TextBox()
        Me.tfile = New System.Windows.Forms.TextBox()
        Me.tff = New System.Windows.Forms.Timer(Me.components)
        Me.FolderD = New System.Windows.Forms.FolderBrowserDialog()
        Me.tstart = New System.Windows.Forms.Timer(Me.components)
        Me.ItemMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ExecuteItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenContainingFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Lmlarge = New System.Windows.Forms.ToolStripMenuItem()
        Me.lmsmall = New System.Windows.Forms.ToolStripMenuItem()
        Me.lmtiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.lmlist = New System.Windows.Forms.ToolStripMenuItem()
        Me.lmdetails = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuXDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRename = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuProp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuSepe = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomizeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.pfinish = New System.Windows.Forms.Panel()
        Me.lt = New System.Windows.Forms.Label()
        Me.lf = New System.Windows.Forms.Label()
        Me.ld = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.bfinish = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.bclose = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.chkevery = New System.Windows.Forms.CheckBox()
        Me.bevery = New System.Windows.Forms.Button()
        Me.sys = New System.Windows.Forms.Button()
        Me.y = New System.Windows.Forms.TextBox()
        Me.x = New System.Windows.Forms.TextBox()
        Me.lstatus = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.prosearch = New System.Windows.Forms.Panel()
        Me.tdnum = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tfnum = New System.Windows.Forms.Label()
        Me.tselected = New System.Windows.Forms.TextBox()
        Me.nmselectedindex = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Bstop = New System.Windows.Forms.Button()
        Me.pweb = New System.Windows.Forms.Panel()
        Me.bfowad = New System.Windows.Forms.Button()
        Me.bback = New System.Windows.Forms.Button()
        Me.bresult = New System.Windows.Forms.Button()
        Me.web = New System.Windows.Forms.WebBrowser()
        Me.ListB = New System.Windows.Forms.ListView()
        Me.bcheck = New System.Windows.Forms.Button()
        Me.pcontrol = New System.Windows.Forms.Panel()
        Me.Bdisable = New System.Windows.Forms.Button()
        Me.Benable = New System.Windows.Forms.Button()
        Me.breset = New System.Windows.Forms.Button()
        Me.ListSelected = New System.Windows.Forms.ListBox()
        Me.bProDIR = New System.Windows.Forms.Button()
        Me.bProFiles = New System.Windows.Forms.Button()
        Me.bProEvery = New System.Windows.Forms.Button()
        Me.bDIRread = New System.Windows.Forms.Button()
        Me.bfileread = New System.Windows.Forms.Button()
        Me.BMediaDIRs = New System.Windows.Forms.Button()
        Me.BmediaFiles = New System.Windows.Forms.Button()
        Me.bmediaevery = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chkPic = New System.Windows.Forms.CheckBox()
        Me.chkVDO = New System.Windows.Forms.CheckBox()
        Me.chkmusic = New System.Windows.Forms.CheckBox()
        Me.Rbprograms = New System.Windows.Forms.RadioButton()
        Me.rbmedia = New System.Windows.Forms.RadioButton()
        Me.rbnormal = New System.Windows.Forms.RadioButton()
        Me.chkread = New System.Windows.Forms.CheckBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ResultToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StyleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mLarge = New System.Windows.Forms.ToolStripMenuItem()
        Me.mSmall = New System.Windows.Forms.ToolStripMenuItem()
        Me.mTile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mList = New System.Windows.Forms.ToolStripMenuItem()
        Me.mDetails = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArrangeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AToZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZToAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StyleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mLarge55 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Msmall55 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mtiles55 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mlist55 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mdetails55 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArrangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.maz = New System.Windows.Forms.ToolStripMenuItem()
        Me.mza = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnone = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FolderSaveD = New System.Windows.Forms.FolderBrowserDialog()
        Me.Plist = New System.Windows.Forms.Panel()
        Me.Bcheckall = New System.Windows.Forms.Button()
        Me.bren = New System.Windows.Forms.Button()
        Me.Buncheckall = New System.Windows.Forms.Button()
        Me.bdel = New System.Windows.Forms.Button()
        Me.bprop = New System.Windows.Forms.Button()
        Me.bcopyall = New System.Windows.Forms.Button()
        Me.bnewsearch = New System.Windows.Forms.Button()
        Me.brefresh = New System.Windows.Forms.Button()
        Me.BopenDIR = New System.Windows.Forms.Button()
        Me.bcopyselected = New System.Windows.Forms.Button()
        Me.bcopychecked = New System.Windows.Forms.Button()
        Me.b = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bsize = New System.Windows.Forms.Button()
        Me.ItemMenu.SuspendLayout()
        Me.pfinish.SuspendLayout()
        Me.prosearch.SuspendLayout()
        CType(Me.nmselectedindex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pweb.SuspendLayout()
        Me.pcontrol.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Plist.SuspendLayout()
        Me.SuspendLayout()
        '
        'tselectedpath
        '
        Me.tselectedpath.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tselectedpath.Location = New System.Drawing.Point(152, 10)
        Me.tselectedpath.Name = "tselectedpath"
        Me.tselectedpath.Size = New System.Drawing.Size(90, 21)
        Me.tselectedpath.TabIndex = 47
        Me.tselectedpath.Text = "location"
        '
        'bfind
        '
        Me.bfind.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bfind.Location = New System.Drawing.Point(89, 36)
        Me.bfind.Name = "bfind"
        Me.bfind.Size = New System.Drawing.Size(75, 23)
        Me.bfind.TabIndex = 32
        Me.bfind.Text = "Normalfiles"
        Me.bfind.UseVisualStyleBackColor = True
        '
        'chkfold
        '
        Me.chkfold.AutoSize = True
        Me.chkfold.Checked = True
        Me.chkfold.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkfold.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkfold.Enabled = False
        Me.chkfold.Location = New System.Drawing.Point(22, 41)
        Me.chkfold.Name = "chkfold"
        Me.chkfold.Size = New System.Drawing.Size(145, 17)
        Me.chkfold.TabIndex = 35
        Me.chkfold.Text = "Search with folder names"
        Me.chkfold.UseVisualStyleBackColor = True
        '
        'bfold
        '
        Me.bfold.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bfold.Location = New System.Drawing.Point(170, 36)
        Me.bfold.Name = "bfold"
        Me.bfold.Size = New System.Drawing.Size(72, 23)
        Me.bfold.TabIndex = 34
        Me.bfold.Text = "NormalDIR"
        Me.bfold.UseVisualStyleBackColor = True
        '
        'ListF
        '
        Me.ListF.FormattingEnabled = True
        Me.ListF.Location = New System.Drawing.Point(9, 172)
        Me.ListF.Name = "ListF"
        Me.ListF.Size = New System.Drawing.Size(108, 121)
        Me.ListF.TabIndex = 33
        '
        'bsearch
        '
        Me.bsearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bsearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bsearch.Location = New System.Drawing.Point(636, 315)
        Me.bsearch.Name = "bsearch"
        Me.bsearch.Size = New System.Drawing.Size(60, 27)
        Me.bsearch.TabIndex = 29
        Me.bsearch.Text = "Search"
        Me.bsearch.UseVisualStyleBackColor = True
        Me.bsearch.Visible = False
        '
        'bfolder
        '
        Me.bfolder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bfolder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bfolder.Location = New System.Drawing.Point(705, 292)
        Me.bfolder.Name = "bfolder"
        Me.bfolder.Size = New System.Drawing.Size(30, 24)
        Me.bfolder.TabIndex = 28
        Me.bfolder.Text = "..."
        Me.ToolTip.SetToolTip(Me.bfolder, "Select a folder")
        Me.bfolder.UseVisualStyleBackColor = True
        '
        'tfolder
        '
        Me.tfolder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tfolder.BackColor = System.Drawing.Color.GhostWhite
        Me.tfolder.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfolder.ForeColor = System.Drawing.Color.Black
        Me.tfolder.Location = New System.Drawing.Point(520, 294)
        Me.tfolder.Name = "tfolder"
        Me.tfolder.ReadOnly = True
        Me.tfolder.Size = New System.Drawing.Size(179, 22)
        Me.tfolder.TabIndex = 27
        Me.tfolder.Text = "C:\"
        '
        'tfile
        '
        Me.tfile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tfile.BackColor = System.Drawing.Color.FloralWhite
        Me.tfile.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfile.Location = New System.Drawing.Point(521, 342)
        Me.tfile.Name = "tfile"
        Me.tfile.Size = New System.Drawing.Size(214, 26)
        Me.tfile.TabIndex = 26
        '
        'tff
        '
        Me.tff.Interval = 2000
        '
        'FolderD
        '
        Me.FolderD.Description = "Select a folder to start a search in this computer or any other disk"
        Me.FolderD.RootFolder = System.Environment.SpecialFolder.MyComputer
        Me.FolderD.SelectedPath = "C:\"
        Me.FolderD.ShowNewFolderButton = False
        '
        'tstart
        '
        Me.tstart.Interval = 1000
        '
        'ItemMenu
        '
        Me.ItemMenu.BackColor = System.Drawing.Color.FloralWhite
        Me.ItemMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExecuteItemToolStripMenuItem, Me.OpenContainingFolderToolStripMenuItem, Me.ToolStripSeparator1, Me.ToolStripMenuItem1, Me.ToolStripMenuItem8, Me.ToolStripMenuItem2, Me.ToolStripSeparator2, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripSeparator6, Me.MenuDel, Me.MenuXDel, Me.MenuRename, Me.MenuProp, Me.ToolStripSeparator3, Me.MenuSepe, Me.CustomizeToolStripMenuItem1, Me.ToolStripMenuItem12, Me.ToolStripSeparator7})
        Me.ItemMenu.Name = "ItemMenu"
        Me.ItemMenu.ShowImageMargin = False
        Me.ItemMenu.Size = New System.Drawing.Size(234, 364)
        '
        'ExecuteItemToolStripMenuItem
        '
        Me.ExecuteItemToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExecuteItemToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ExecuteItemToolStripMenuItem.Name = "ExecuteItemToolStripMenuItem"
        Me.ExecuteItemToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.ExecuteItemToolStripMenuItem.Text = "Execute item"
        '
        'OpenContainingFolderToolStripMenuItem
        '
        Me.OpenContainingFolderToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.OpenContainingFolderToolStripMenuItem.Name = "OpenContainingFolderToolStripMenuItem"
        Me.OpenContainingFolderToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.OpenContainingFolderToolStripMenuItem.Text = "Open Containing folder..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(230, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem19, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21})
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(233, 22)
        Me.ToolStripMenuItem1.Text = "Arrange"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.BackColor = System.Drawing.Color.FloralWhite
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(114, 22)
        Me.ToolStripMenuItem19.Text = "&A to Z"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.BackColor = System.Drawing.Color.FloralWhite
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(114, 22)
        Me.ToolStripMenuItem20.Text = "&Z to A"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.BackColor = System.Drawing.Color.FloralWhite
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(114, 22)
        Me.ToolStripMenuItem21.Text = "&None"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Lmlarge, Me.lmsmall, Me.lmtiles, Me.lmlist, Me.lmdetails})
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(233, 22)
        Me.ToolStripMenuItem8.Text = "View"
        '
        'Lmlarge
        '
        Me.Lmlarge.BackColor = System.Drawing.Color.FloralWhite
        Me.Lmlarge.Name = "Lmlarge"
        Me.Lmlarge.ShowShortcutKeys = False
        Me.Lmlarge.Size = New System.Drawing.Size(99, 22)
        Me.Lmlarge.Text = "Large"
        '
        'lmsmall
        '
        Me.lmsmall.BackColor = System.Drawing.Color.FloralWhite
        Me.lmsmall.Name = "lmsmall"
        Me.lmsmall.ShowShortcutKeys = False
        Me.lmsmall.Size = New System.Drawing.Size(99, 22)
        Me.lmsmall.Text = "Small"
        '
        'lmtiles
        '
        Me.lmtiles.BackColor = System.Drawing.Color.FloralWhite
        Me.lmtiles.Name = "lmtiles"
        Me.lmtiles.ShowShortcutKeys = False
        Me.lmtiles.Size = New System.Drawing.Size(99, 22)
        Me.lmtiles.Text = "Tiles"
        '
        'lmlist
        '
        Me.lmlist.BackColor = System.Drawing.Color.FloralWhite
        Me.lmlist.Name = "lmlist"
        Me.lmlist.ShowShortcutKeys = False
        Me.lmlist.Size = New System.Drawing.Size(99, 22)
        Me.lmlist.Text = "List"
        '
        'lmdetails
        '
        Me.lmdetails.BackColor = System.Drawing.Color.FloralWhite
        Me.lmdetails.Name = "lmdetails"
        Me.lmdetails.ShowShortcutKeys = False
        Me.lmdetails.Size = New System.Drawing.Size(99, 22)
        Me.lmdetails.Text = "Details"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(233, 22)
        Me.ToolStripMenuItem2.Text = "Refresh"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(230, 6)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(233, 22)
        Me.ToolStripMenuItem9.Text = "Copy selected"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(233, 22)
        Me.ToolStripMenuItem10.Text = "Copy checked"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(233, 22)
        Me.ToolStripMenuItem11.Text = "Copy all"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(230, 6)
        '
        'MenuDel
        '
        Me.MenuDel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MenuDel.Name = "MenuDel"
        Me.MenuDel.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.MenuDel.Size = New System.Drawing.Size(233, 22)
        Me.MenuDel.Text = "Delete"
        Me.MenuDel.Visible = False
        '
        'MenuXDel
        '
        Me.MenuXDel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuXDel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MenuXDel.Name = "MenuXDel"
        Me.MenuXDel.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.MenuXDel.Size = New System.Drawing.Size(233, 22)
        Me.MenuXDel.Text = "Delete Permenantly"
        Me.MenuXDel.Visible = False
        '
        'MenuRename
        '
        Me.MenuRename.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuRename.ForeColor = System.Drawing.Color.Navy
        Me.MenuRename.Name = "MenuRename"
        Me.MenuRename.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.MenuRename.Size = New System.Drawing.Size(233, 22)
        Me.MenuRename.Text = "Rename"
        Me.MenuRename.Visible = False
        '
        'MenuProp
        '
        Me.MenuProp.ForeColor = System.Drawing.Color.Black
        Me.MenuProp.Name = "MenuProp"
        Me.MenuProp.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.MenuProp.Size = New System.Drawing.Size(233, 22)
        Me.MenuProp.Text = "Properties"
        Me.MenuProp.Visible = False
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(230, 6)
        '
        'MenuSepe
        '
        Me.MenuSepe.ForeColor = System.Drawing.Color.Black
        Me.MenuSepe.Name = "MenuSepe"
        Me.MenuSepe.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.MenuSepe.Size = New System.Drawing.Size(233, 22)
        Me.MenuSepe.Text = "New search"
        Me.MenuSepe.Visible = False
        '
        'CustomizeToolStripMenuItem1
        '
        Me.CustomizeToolStripMenuItem1.ForeColor = System.Drawing.Color.Black
        Me.CustomizeToolStripMenuItem1.Name = "CustomizeToolStripMenuItem1"
        Me.CustomizeToolStripMenuItem1.Size = New System.Drawing.Size(233, 22)
        Me.CustomizeToolStripMenuItem1.Text = "&Customize..."
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(233, 22)
        Me.ToolStripMenuItem12.Text = "E&xit"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(230, 6)
        '
        'pfinish
        '
        Me.pfinish.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pfinish.BackColor = System.Drawing.Color.Transparent
        Me.pfinish.Controls.Add(Me.lt)
        Me.pfinish.Controls.Add(Me.lf)
        Me.pfinish.Controls.Add(Me.ld)
        Me.pfinish.Controls.Add(Me.Label7)
        Me.pfinish.Controls.Add(Me.Label6)
        Me.pfinish.Controls.Add(Me.Label5)
        Me.pfinish.Controls.Add(Me.Label3)
        Me.pfinish.Controls.Add(Me.Label4)
        Me.pfinish.Location = New System.Drawing.Point(520, 415)
        Me.pfinish.Name = "pfinish"
        Me.pfinish.Size = New System.Drawing.Size(215, 136)
        Me.pfinish.TabIndex = 51
        Me.pfinish.Visible = False
        '
        'lt
        '
        Me.lt.AutoSize = True
        Me.lt.Font = New System.Drawing.Font("Calibri", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lt.Location = New System.Drawing.Point(92, 107)
        Me.lt.Name = "lt"
        Me.lt.Size = New System.Drawing.Size(39, 18)
        Me.lt.TabIndex = 8
        Me.lt.Text = "Total"
        Me.lt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lf
        '
        Me.lf.AutoSize = True
        Me.lf.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lf.Location = New System.Drawing.Point(93, 86)
        Me.lf.Name = "lf"
        Me.lf.Size = New System.Drawing.Size(37, 18)
        Me.lf.TabIndex = 7
        Me.lf.Text = "Files"
        Me.lf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ld
        '
        Me.ld.AutoSize = True
        Me.ld.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ld.Location = New System.Drawing.Point(93, 66)
        Me.ld.Name = "ld"
        Me.ld.Size = New System.Drawing.Size(54, 18)
        Me.ld.TabIndex = 6
        Me.ld.Text = "Folders"
        Me.ld.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(22, 107)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 18)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Total"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(23, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 18)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Files"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(23, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 18)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Folders"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Result..."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(63, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 33)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Finish"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(516, 250)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 18)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "Search where?"
        '
        'bfinish
        '
        Me.bfinish.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bfinish.Location = New System.Drawing.Point(152, 338)
        Me.bfinish.Name = "bfinish"
        Me.bfinish.Size = New System.Drawing.Size(93, 23)
        Me.bfinish.TabIndex = 56
        Me.bfinish.Text = "Finiish"
        Me.bfinish.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackgroundImage = My.Resources.Resources.Bmin
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Location = New System.Drawing.Point(675, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(21, 21)
        Me.Button7.TabIndex = 62
        Me.Button7.TabStop = False
        Me.ToolTip.SetToolTip(Me.Button7, "Minimize")
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.BackgroundImage = My.Resources.Resources.bmax
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Location = New System.Drawing.Point(697, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(21, 21)
        Me.Button8.TabIndex = 61
        Me.Button8.TabStop = False
        Me.ToolTip.SetToolTip(Me.Button8, "Full/Normal view")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = My.Resources.Resources.Bclose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.Location = New System.Drawing.Point(719, 2)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(21, 21)
        Me.bclose.TabIndex = 60
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(2, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(167, 23)
        Me.Label9.TabIndex = 59
        Me.Label9.Text = "Alrotro PathFinder"
        Me.ToolTip.SetToolTip(Me.Label9, "Alrotro PathFilder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Search everything in your computer faster than ever")
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(519, 319)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 18)
        Me.Label10.TabIndex = 64
        Me.Label10.Text = "Search what?"
        '
        'chkevery
        '
        Me.chkevery.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkevery.AutoSize = True
        Me.chkevery.BackColor = System.Drawing.Color.Transparent
        Me.chkevery.Checked = True
        Me.chkevery.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkevery.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkevery.Location = New System.Drawing.Point(521, 271)
        Me.chkevery.Name = "chkevery"
        Me.chkevery.Size = New System.Drawing.Size(192, 17)
        Me.chkevery.TabIndex = 65
        Me.chkevery.Text = "Search everywhere in my computer"
        Me.chkevery.UseVisualStyleBackColor = False
        '
        'bevery
        '
        Me.bevery.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bevery.Location = New System.Drawing.Point(9, 36)
        Me.bevery.Name = "bevery"
        Me.bevery.Size = New System.Drawing.Size(74, 23)
        Me.bevery.TabIndex = 66
        Me.bevery.Text = "NormEvery"
        Me.bevery.UseVisualStyleBackColor = True
        '
        'sys
        '
        Me.sys.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sys.Location = New System.Drawing.Point(235, 2)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(81, 23)
        Me.sys.TabIndex = 69
        Me.sys.Text = "test"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'y
        '
        Me.y.Location = New System.Drawing.Point(316, 5)
        Me.y.Name = "y"
        Me.y.Size = New System.Drawing.Size(100, 20)
        Me.y.TabIndex = 68
        Me.y.Visible = False
        '
        'x
        '
        Me.x.Location = New System.Drawing.Point(126, 4)
        Me.x.Name = "x"
        Me.x.Size = New System.Drawing.Size(100, 20)
        Me.x.TabIndex = 67
        Me.x.Visible = False
        '
        'lstatus
        '
        Me.lstatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstatus.BackColor = System.Drawing.Color.Transparent
        Me.lstatus.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstatus.ForeColor = System.Drawing.Color.Black
        Me.lstatus.Location = New System.Drawing.Point(8, 565)
        Me.lstatus.Name = "lstatus"
        Me.lstatus.Size = New System.Drawing.Size(714, 17)
        Me.lstatus.TabIndex = 70
        Me.lstatus.Text = "© 2009-2010. J. Doe. All rights reserved"
        Me.ToolTip.SetToolTip(Me.lstatus, "Currrent status")
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(21, 50)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(163, 10)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(38, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 29)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Searching..."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(62, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Please wait..."
        '
        'prosearch
        '
        Me.prosearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prosearch.BackColor = System.Drawing.Color.Transparent
        Me.prosearch.Controls.Add(Me.tdnum)
        Me.prosearch.Controls.Add(Me.Label12)
        Me.prosearch.Controls.Add(Me.Label11)
        Me.prosearch.Controls.Add(Me.tfnum)
        Me.prosearch.Controls.Add(Me.Label2)
        Me.prosearch.Controls.Add(Me.Label1)
        Me.prosearch.Controls.Add(Me.ProgressBar1)
        Me.prosearch.Location = New System.Drawing.Point(521, 418)
        Me.prosearch.Name = "prosearch"
        Me.prosearch.Size = New System.Drawing.Size(215, 136)
        Me.prosearch.TabIndex = 50
        Me.prosearch.Visible = False
        '
        'tdnum
        '
        Me.tdnum.AutoSize = True
        Me.tdnum.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdnum.Location = New System.Drawing.Point(97, 84)
        Me.tdnum.Name = "tdnum"
        Me.tdnum.Size = New System.Drawing.Size(33, 19)
        Me.tdnum.TabIndex = 78
        Me.tdnum.Text = "250"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(9, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(83, 15)
        Me.Label12.TabIndex = 77
        Me.Label12.Text = "Folders found"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(9, 109)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 15)
        Me.Label11.TabIndex = 75
        Me.Label11.Text = "Files found"
        '
        'tfnum
        '
        Me.tfnum.AutoSize = True
        Me.tfnum.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfnum.Location = New System.Drawing.Point(97, 106)
        Me.tfnum.Name = "tfnum"
        Me.tfnum.Size = New System.Drawing.Size(33, 19)
        Me.tfnum.TabIndex = 74
        Me.tfnum.Text = "250"
        '
        'tselected
        '
        Me.tselected.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tselected.Location = New System.Drawing.Point(9, 10)
        Me.tselected.Name = "tselected"
        Me.tselected.Size = New System.Drawing.Size(137, 21)
        Me.tselected.TabIndex = 72
        Me.tselected.Text = "fullfile"
        '
        'nmselectedindex
        '
        Me.nmselectedindex.Location = New System.Drawing.Point(458, 4)
        Me.nmselectedindex.Name = "nmselectedindex"
        Me.nmselectedindex.Size = New System.Drawing.Size(36, 20)
        Me.nmselectedindex.TabIndex = 73
        Me.nmselectedindex.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 15)
        Me.Label13.TabIndex = 74
        Me.Label13.Text = "Results"
        '
        'Bstop
        '
        Me.Bstop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bstop.Location = New System.Drawing.Point(7, 338)
        Me.Bstop.Name = "Bstop"
        Me.Bstop.Size = New System.Drawing.Size(75, 23)
        Me.Bstop.TabIndex = 75
        Me.Bstop.Text = "Stop, save"
        Me.Bstop.UseVisualStyleBackColor = True
        '
        'pweb
        '
        Me.pweb.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pweb.Controls.Add(Me.bfowad)
        Me.pweb.Controls.Add(Me.bback)
        Me.pweb.Controls.Add(Me.bresult)
        Me.pweb.Controls.Add(Me.web)
        Me.pweb.Location = New System.Drawing.Point(6, 38)
        Me.pweb.Name = "pweb"
        Me.pweb.Size = New System.Drawing.Size(509, 526)
        Me.pweb.TabIndex = 77
        Me.pweb.Visible = False
        '
        'bfowad
        '
        Me.bfowad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bfowad.Location = New System.Drawing.Point(65, 5)
        Me.bfowad.Name = "bfowad"
        Me.bfowad.Size = New System.Drawing.Size(58, 26)
        Me.bfowad.TabIndex = 59
        Me.bfowad.Text = "Foeward"
        Me.bfowad.UseVisualStyleBackColor = True
        '
        'bback
        '
        Me.bback.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bback.Location = New System.Drawing.Point(5, 5)
        Me.bback.Name = "bback"
        Me.bback.Size = New System.Drawing.Size(58, 26)
        Me.bback.TabIndex = 58
        Me.bback.Text = "Back"
        Me.bback.UseVisualStyleBackColor = True
        '
        'bresult
        '
        Me.bresult.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bresult.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bresult.Location = New System.Drawing.Point(394, 5)
        Me.bresult.Name = "bresult"
        Me.bresult.Size = New System.Drawing.Size(112, 26)
        Me.bresult.TabIndex = 57
        Me.bresult.Text = "Search Results"
        Me.bresult.UseVisualStyleBackColor = True
        '
        'web
        '
        Me.web.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.web.Location = New System.Drawing.Point(5, 34)
        Me.web.MinimumSize = New System.Drawing.Size(20, 20)
        Me.web.Name = "web"
        Me.web.Size = New System.Drawing.Size(498, 491)
        Me.web.TabIndex = 49
        '
        'ListB
        '
        Me.ListB.Alignment = System.Windows.Forms.ListViewAlignment.SnapToGrid
        Me.ListB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListB.BackColor = System.Drawing.Color.FloralWhite
        Me.ListB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListB.CausesValidation = False
        Me.ListB.CheckBoxes = True
        Me.ListB.GridLines = True
        Me.ListB.Location = New System.Drawing.Point(7, 38)
        Me.ListB.Name = "ListB"
        Me.ListB.ShowItemToolTips = True
        Me.ListB.Size = New System.Drawing.Size(502, 485)
        Me.ListB.TabIndex = 76
        Me.ListB.TileSize = New System.Drawing.Size(250, 45)
        Me.ListB.UseCompatibleStateImageBehavior = False
        '
        'bcheck
        '
        Me.bcheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bcheck.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bcheck.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bcheck.Location = New System.Drawing.Point(652, 372)
        Me.bcheck.Name = "bcheck"
        Me.bcheck.Size = New System.Drawing.Size(83, 40)
        Me.bcheck.TabIndex = 79
        Me.bcheck.Text = "Search"
        Me.ToolTip.SetToolTip(Me.bcheck, "Start ultra scan")
        Me.bcheck.UseVisualStyleBackColor = True
        '
        'pcontrol
        '
        Me.pcontrol.Controls.Add(Me.Bdisable)
        Me.pcontrol.Controls.Add(Me.Benable)
        Me.pcontrol.Controls.Add(Me.breset)
        Me.pcontrol.Controls.Add(Me.ListSelected)
        Me.pcontrol.Controls.Add(Me.bProDIR)
        Me.pcontrol.Controls.Add(Me.bProFiles)
        Me.pcontrol.Controls.Add(Me.bProEvery)
        Me.pcontrol.Controls.Add(Me.bDIRread)
        Me.pcontrol.Controls.Add(Me.bfileread)
        Me.pcontrol.Controls.Add(Me.BMediaDIRs)
        Me.pcontrol.Controls.Add(Me.BmediaFiles)
        Me.pcontrol.Controls.Add(Me.bmediaevery)
        Me.pcontrol.Controls.Add(Me.tselectedpath)
        Me.pcontrol.Controls.Add(Me.bfind)
        Me.pcontrol.Controls.Add(Me.bfinish)
        Me.pcontrol.Controls.Add(Me.bevery)
        Me.pcontrol.Controls.Add(Me.bfold)
        Me.pcontrol.Controls.Add(Me.Bstop)
        Me.pcontrol.Controls.Add(Me.ListF)
        Me.pcontrol.Controls.Add(Me.tselected)
        Me.pcontrol.Location = New System.Drawing.Point(218, 100)
        Me.pcontrol.Name = "pcontrol"
        Me.pcontrol.Size = New System.Drawing.Size(257, 372)
        Me.pcontrol.TabIndex = 81
        Me.pcontrol.Visible = False
        '
        'Bdisable
        '
        Me.Bdisable.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bdisable.Location = New System.Drawing.Point(167, 298)
        Me.Bdisable.Name = "Bdisable"
        Me.Bdisable.Size = New System.Drawing.Size(74, 23)
        Me.Bdisable.TabIndex = 87
        Me.Bdisable.Text = "Disable"
        Me.Bdisable.UseVisualStyleBackColor = True
        '
        'Benable
        '
        Me.Benable.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Benable.Location = New System.Drawing.Point(87, 298)
        Me.Benable.Name = "Benable"
        Me.Benable.Size = New System.Drawing.Size(74, 23)
        Me.Benable.TabIndex = 86
        Me.Benable.Text = "Enable"
        Me.Benable.UseVisualStyleBackColor = True
        '
        'breset
        '
        Me.breset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.breset.Location = New System.Drawing.Point(7, 299)
        Me.breset.Name = "breset"
        Me.breset.Size = New System.Drawing.Size(74, 23)
        Me.breset.TabIndex = 85
        Me.breset.Text = "Imagelist"
        Me.breset.UseVisualStyleBackColor = True
        '
        'ListSelected
        '
        Me.ListSelected.FormattingEnabled = True
        Me.ListSelected.Location = New System.Drawing.Point(123, 172)
        Me.ListSelected.Name = "ListSelected"
        Me.ListSelected.Size = New System.Drawing.Size(108, 121)
        Me.ListSelected.TabIndex = 84
        '
        'bProDIR
        '
        Me.bProDIR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bProDIR.Location = New System.Drawing.Point(168, 124)
        Me.bProDIR.Name = "bProDIR"
        Me.bProDIR.Size = New System.Drawing.Size(74, 23)
        Me.bProDIR.TabIndex = 83
        Me.bProDIR.Text = "ProDIR"
        Me.bProDIR.UseVisualStyleBackColor = True
        '
        'bProFiles
        '
        Me.bProFiles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bProFiles.Location = New System.Drawing.Point(90, 123)
        Me.bProFiles.Name = "bProFiles"
        Me.bProFiles.Size = New System.Drawing.Size(74, 23)
        Me.bProFiles.TabIndex = 82
        Me.bProFiles.Text = "ProFile"
        Me.bProFiles.UseVisualStyleBackColor = True
        '
        'bProEvery
        '
        Me.bProEvery.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bProEvery.Location = New System.Drawing.Point(9, 123)
        Me.bProEvery.Name = "bProEvery"
        Me.bProEvery.Size = New System.Drawing.Size(74, 23)
        Me.bProEvery.TabIndex = 81
        Me.bProEvery.Text = "ProEvery"
        Me.bProEvery.UseVisualStyleBackColor = True
        '
        'bDIRread
        '
        Me.bDIRread.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bDIRread.Location = New System.Drawing.Point(167, 64)
        Me.bDIRread.Name = "bDIRread"
        Me.bDIRread.Size = New System.Drawing.Size(75, 23)
        Me.bDIRread.TabIndex = 80
        Me.bDIRread.Text = "NDIRRead"
        Me.bDIRread.UseVisualStyleBackColor = True
        '
        'bfileread
        '
        Me.bfileread.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bfileread.Location = New System.Drawing.Point(89, 66)
        Me.bfileread.Name = "bfileread"
        Me.bfileread.Size = New System.Drawing.Size(75, 23)
        Me.bfileread.TabIndex = 79
        Me.bfileread.Text = "NFileread"
        Me.bfileread.UseVisualStyleBackColor = True
        '
        'BMediaDIRs
        '
        Me.BMediaDIRs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BMediaDIRs.Location = New System.Drawing.Point(168, 95)
        Me.BMediaDIRs.Name = "BMediaDIRs"
        Me.BMediaDIRs.Size = New System.Drawing.Size(74, 23)
        Me.BMediaDIRs.TabIndex = 78
        Me.BMediaDIRs.Text = "MediaDIR"
        Me.BMediaDIRs.UseVisualStyleBackColor = True
        '
        'BmediaFiles
        '
        Me.BmediaFiles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BmediaFiles.Location = New System.Drawing.Point(90, 94)
        Me.BmediaFiles.Name = "BmediaFiles"
        Me.BmediaFiles.Size = New System.Drawing.Size(74, 23)
        Me.BmediaFiles.TabIndex = 77
        Me.BmediaFiles.Text = "MediaFiles"
        Me.BmediaFiles.UseVisualStyleBackColor = True
        '
        'bmediaevery
        '
        Me.bmediaevery.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bmediaevery.Location = New System.Drawing.Point(9, 94)
        Me.bmediaevery.Name = "bmediaevery"
        Me.bmediaevery.Size = New System.Drawing.Size(74, 23)
        Me.bmediaevery.TabIndex = 76
        Me.bmediaevery.Text = "MediaEvery"
        Me.bmediaevery.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.chkPic)
        Me.GroupBox1.Controls.Add(Me.chkVDO)
        Me.GroupBox1.Controls.Add(Me.chkmusic)
        Me.GroupBox1.Controls.Add(Me.Rbprograms)
        Me.GroupBox1.Controls.Add(Me.rbmedia)
        Me.GroupBox1.Controls.Add(Me.rbnormal)
        Me.GroupBox1.Controls.Add(Me.chkread)
        Me.GroupBox1.Controls.Add(Me.chkfold)
        Me.GroupBox1.Location = New System.Drawing.Point(520, 67)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(215, 183)
        Me.GroupBox1.TabIndex = 82
        Me.GroupBox1.TabStop = False
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(-2, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(87, 18)
        Me.Label14.TabIndex = 135
        Me.Label14.Text = "Search How?"
        '
        'chkPic
        '
        Me.chkPic.AutoSize = True
        Me.chkPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPic.Enabled = False
        Me.chkPic.Location = New System.Drawing.Point(22, 140)
        Me.chkPic.Name = "chkPic"
        Me.chkPic.Size = New System.Drawing.Size(117, 17)
        Me.chkPic.TabIndex = 42
        Me.chkPic.Text = "Images and Photos"
        Me.chkPic.UseVisualStyleBackColor = True
        '
        'chkVDO
        '
        Me.chkVDO.AutoSize = True
        Me.chkVDO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkVDO.Enabled = False
        Me.chkVDO.Location = New System.Drawing.Point(22, 120)
        Me.chkVDO.Name = "chkVDO"
        Me.chkVDO.Size = New System.Drawing.Size(104, 17)
        Me.chkVDO.TabIndex = 41
        Me.chkVDO.Text = "Videos and Clips"
        Me.chkVDO.UseVisualStyleBackColor = True
        '
        'chkmusic
        '
        Me.chkmusic.AutoSize = True
        Me.chkmusic.Checked = True
        Me.chkmusic.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkmusic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkmusic.Enabled = False
        Me.chkmusic.Location = New System.Drawing.Point(22, 101)
        Me.chkmusic.Name = "chkmusic"
        Me.chkmusic.Size = New System.Drawing.Size(115, 17)
        Me.chkmusic.TabIndex = 40
        Me.chkmusic.Text = "Audios and Musics"
        Me.chkmusic.UseVisualStyleBackColor = True
        '
        'Rbprograms
        '
        Me.Rbprograms.AutoSize = True
        Me.Rbprograms.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rbprograms.Location = New System.Drawing.Point(6, 160)
        Me.Rbprograms.Name = "Rbprograms"
        Me.Rbprograms.Size = New System.Drawing.Size(133, 17)
        Me.Rbprograms.TabIndex = 39
        Me.Rbprograms.Text = "Programs (System files)"
        Me.Rbprograms.UseVisualStyleBackColor = True
        '
        'rbmedia
        '
        Me.rbmedia.AutoSize = True
        Me.rbmedia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbmedia.Location = New System.Drawing.Point(6, 83)
        Me.rbmedia.Name = "rbmedia"
        Me.rbmedia.Size = New System.Drawing.Size(75, 17)
        Me.rbmedia.TabIndex = 38
        Me.rbmedia.Text = "Media files"
        Me.rbmedia.UseVisualStyleBackColor = True
        '
        'rbnormal
        '
        Me.rbnormal.AutoSize = True
        Me.rbnormal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbnormal.Location = New System.Drawing.Point(6, 23)
        Me.rbnormal.Name = "rbnormal"
        Me.rbnormal.Size = New System.Drawing.Size(93, 17)
        Me.rbnormal.TabIndex = 37
        Me.rbnormal.Text = "Normal search"
        Me.rbnormal.UseVisualStyleBackColor = True
        '
        'chkread
        '
        Me.chkread.AutoSize = True
        Me.chkread.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkread.Enabled = False
        Me.chkread.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkread.Location = New System.Drawing.Point(22, 60)
        Me.chkread.Name = "chkread"
        Me.chkread.Size = New System.Drawing.Size(163, 17)
        Me.chkread.TabIndex = 36
        Me.chkread.Text = "Read all the file content"
        Me.chkread.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResultToolStripMenuItem1, Me.StyleToolStripMenuItem1, Me.ArrangeToolStripMenuItem1, Me.OtherToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(425, 42)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.ShowItemToolTips = True
        Me.MenuStrip1.Size = New System.Drawing.Size(314, 24)
        Me.MenuStrip1.TabIndex = 84
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ResultToolStripMenuItem1
        '
        Me.ResultToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem1, Me.ToolStripMenuItem13, Me.OpenToolStripMenuItem1, Me.toolStripSeparator9, Me.SaveToolStripMenuItem1, Me.SaveAsToolStripMenuItem1, Me.toolStripSeparator10, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.toolStripSeparator11, Me.ExitToolStripMenuItem1})
        Me.ResultToolStripMenuItem1.Name = "ResultToolStripMenuItem1"
        Me.ResultToolStripMenuItem1.Size = New System.Drawing.Size(53, 20)
        Me.ResultToolStripMenuItem1.Text = "&Result"
        '
        'NewToolStripMenuItem1
        '
        Me.NewToolStripMenuItem1.BackColor = System.Drawing.Color.FloralWhite
        Me.NewToolStripMenuItem1.Image = CType(resources.GetObject("NewToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripMenuItem1.Name = "NewToolStripMenuItem1"
        Me.NewToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem1.Size = New System.Drawing.Size(236, 22)
        Me.NewToolStripMenuItem1.Text = "&New search"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.BackColor = System.Drawing.Color.FloralWhite
        Me.ToolStripMenuItem13.Image = CType(resources.GetObject("ToolStripMenuItem13.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(236, 22)
        Me.ToolStripMenuItem13.Text = "Open &Last"
        '
        'OpenToolStripMenuItem1
        '
        Me.OpenToolStripMenuItem1.BackColor = System.Drawing.Color.FloralWhite
        Me.OpenToolStripMenuItem1.Image = CType(resources.GetObject("OpenToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripMenuItem1.Name = "OpenToolStripMenuItem1"
        Me.OpenToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem1.Size = New System.Drawing.Size(236, 22)
        Me.OpenToolStripMenuItem1.Text = "&Open result..."
        '
        'toolStripSeparator9
        '
        Me.toolStripSeparator9.Name = "toolStripSeparator9"
        Me.toolStripSeparator9.Size = New System.Drawing.Size(233, 6)
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.BackColor = System.Drawing.Color.FloralWhite
        Me.SaveToolStripMenuItem1.Image = CType(resources.GetObject("SaveToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(236, 22)
        Me.SaveToolStripMenuItem1.Text = "&Save result"
        '
        'SaveAsToolStripMenuItem1
        '
        Me.SaveAsToolStripMenuItem1.BackColor = System.Drawing.Color.FloralWhite
        Me.SaveAsToolStripMenuItem1.Name = "SaveAsToolStripMenuItem1"
        Me.SaveAsToolStripMenuItem1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveAsToolStripMenuItem1.Size = New System.Drawing.Size(236, 22)
        Me.SaveAsToolStripMenuItem1.Text = "Save result &As..."
        '
        'toolStripSeparator10
        '
        Me.toolStripSeparator10.Name = "toolStripSeparator10"
        Me.toolStripSeparator10.Size = New System.Drawing.Size(233, 6)
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.BackColor = System.Drawing.Color.FloralWhite
        Me.ToolStripMenuItem14.Image = My.Resources.Resources.F532029
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(236, 22)
        Me.ToolStripMenuItem14.Text = "Copy selected"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.BackColor = System.Drawing.Color.FloralWhite
        Me.ToolStripMenuItem15.Image = My.Resources.Resources.F643088
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(236, 22)
        Me.ToolStripMenuItem15.Text = "Copy checked"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.BackColor = System.Drawing.Color.FloralWhite
        Me.ToolStripMenuItem16.Image = My.Resources.Resources.F532039
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(236, 22)
        Me.ToolStripMenuItem16.Text = "Copy all"
        '
        'toolStripSeparator11
        '
        Me.toolStripSeparator11.Name = "toolStripSeparator11"
        Me.toolStripSeparator11.Size = New System.Drawing.Size(233, 6)
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.BackColor = System.Drawing.Color.FloralWhite
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(236, 22)
        Me.ExitToolStripMenuItem1.Text = "E&xit"
        '
        'StyleToolStripMenuItem1
        '
        Me.StyleToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mLarge, Me.mSmall, Me.mTile, Me.mList, Me.mDetails})
        Me.StyleToolStripMenuItem1.Name = "StyleToolStripMenuItem1"
        Me.StyleToolStripMenuItem1.Size = New System.Drawing.Size(46, 20)
        Me.StyleToolStripMenuItem1.Text = "&Style"
        '
        'mLarge
        '
        Me.mLarge.BackColor = System.Drawing.Color.FloralWhite
        Me.mLarge.Name = "mLarge"
        Me.mLarge.Size = New System.Drawing.Size(113, 22)
        Me.mLarge.Text = "Large"
        '
        'mSmall
        '
        Me.mSmall.BackColor = System.Drawing.Color.FloralWhite
        Me.mSmall.Name = "mSmall"
        Me.mSmall.Size = New System.Drawing.Size(113, 22)
        Me.mSmall.Text = "Small"
        '
        'mTile
        '
        Me.mTile.BackColor = System.Drawing.Color.FloralWhite
        Me.mTile.Name = "mTile"
        Me.mTile.Size = New System.Drawing.Size(113, 22)
        Me.mTile.Text = "Tile"
        '
        'mList
        '
        Me.mList.BackColor = System.Drawing.Color.FloralWhite
        Me.mList.Name = "mList"
        Me.mList.Size = New System.Drawing.Size(113, 22)
        Me.mList.Text = "List"
        '
        'mDetails
        '
        Me.mDetails.BackColor = System.Drawing.Color.FloralWhite
        Me.mDetails.Name = "mDetails"
        Me.mDetails.Size = New System.Drawing.Size(113, 22)
        Me.mDetails.Text = "Detail"
        '
        'ArrangeToolStripMenuItem1
        '
        Me.ArrangeToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AToZToolStripMenuItem, Me.ZToAToolStripMenuItem, Me.NoneToolStripMenuItem})
        Me.ArrangeToolStripMenuItem1.Name = "ArrangeToolStripMenuItem1"
        Me.ArrangeToolStripMenuItem1.Size = New System.Drawing.Size(63, 20)
        Me.ArrangeToolStripMenuItem1.Text = "&Arrange"
        '
        'AToZToolStripMenuItem
        '
        Me.AToZToolStripMenuItem.BackColor = System.Drawing.Color.FloralWhite
        Me.AToZToolStripMenuItem.Name = "AToZToolStripMenuItem"
        Me.AToZToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.AToZToolStripMenuItem.Text = "&A to Z"
        '
        'ZToAToolStripMenuItem
        '
        Me.ZToAToolStripMenuItem.BackColor = System.Drawing.Color.FloralWhite
        Me.ZToAToolStripMenuItem.Name = "ZToAToolStripMenuItem"
        Me.ZToAToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.ZToAToolStripMenuItem.Text = "&Z to A"
        '
        'NoneToolStripMenuItem
        '
        Me.NoneToolStripMenuItem.BackColor = System.Drawing.Color.FloralWhite
        Me.NoneToolStripMenuItem.Name = "NoneToolStripMenuItem"
        Me.NoneToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.NoneToolStripMenuItem.Text = "&None"
        '
        'OtherToolStripMenuItem1
        '
        Me.OtherToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem18, Me.ToolStripMenuItem17, Me.SettingsToolStripMenuItem1, Me.toolStripSeparator14, Me.ToolStripMenuItem3, Me.AboutToolStripMenuItem1, Me.HelpToolStripMenuItem1})
        Me.OtherToolStripMenuItem1.Name = "OtherToolStripMenuItem1"
        Me.OtherToolStripMenuItem1.Size = New System.Drawing.Size(52, 20)
        Me.OtherToolStripMenuItem1.Text = "&Other"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.BackColor = System.Drawing.Color.FloralWhite
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(157, 22)
        Me.ToolStripMenuItem18.Text = "&Quick wizard"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.BackColor = System.Drawing.Color.FloralWhite
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(157, 22)
        Me.ToolStripMenuItem17.Text = "&Customize"
        '
        'SettingsToolStripMenuItem1
        '
        Me.SettingsToolStripMenuItem1.BackColor = System.Drawing.Color.FloralWhite
        Me.SettingsToolStripMenuItem1.Name = "SettingsToolStripMenuItem1"
        Me.SettingsToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.SettingsToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.SettingsToolStripMenuItem1.Text = "&Settings"
        '
        'toolStripSeparator14
        '
        Me.toolStripSeparator14.Name = "toolStripSeparator14"
        Me.toolStripSeparator14.Size = New System.Drawing.Size(154, 6)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackColor = System.Drawing.Color.FloralWhite
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(157, 22)
        Me.ToolStripMenuItem3.Text = "&Go Online"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.BackColor = System.Drawing.Color.FloralWhite
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.AboutToolStripMenuItem1.Text = "&About"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.BackColor = System.Drawing.Color.FloralWhite
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.HelpToolStripMenuItem1.Text = "&Help"
        '
        'ResultToolStripMenuItem
        '
        Me.ResultToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.ToolStripMenuItem4, Me.OpenToolStripMenuItem, Me.toolStripSeparator, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator4, Me.ToolStripMenuItem6, Me.ToolStripMenuItem5, Me.ToolStripMenuItem7, Me.ToolStripSeparator5, Me.ExitToolStripMenuItem})
        Me.ResultToolStripMenuItem.Name = "ResultToolStripMenuItem"
        Me.ResultToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.ResultToolStripMenuItem.Text = "&Result"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.BackColor = System.Drawing.Color.FloralWhite
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.NewToolStripMenuItem.Text = "&New search"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackColor = System.Drawing.Color.FloralWhite
        Me.ToolStripMenuItem4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(251, 22)
        Me.ToolStripMenuItem4.Text = "&Open last"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.BackColor = System.Drawing.Color.FloralWhite
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.OpenToolStripMenuItem.Text = "&Open a result..."
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.BackColor = System.Drawing.Color.FloralWhite
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(248, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.BackColor = System.Drawing.Color.FloralWhite
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.BackColor = System.Drawing.Color.FloralWhite
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As.."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(248, 6)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.BackColor = System.Drawing.Color.FloralWhite
        Me.ToolStripMenuItem6.Image = My.Resources.Resources.F532029
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(251, 22)
        Me.ToolStripMenuItem6.Text = "&Copy Selected items"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.BackColor = System.Drawing.Color.FloralWhite
        Me.ToolStripMenuItem5.Image = My.Resources.Resources.F643088
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(251, 22)
        Me.ToolStripMenuItem5.Text = "&Copy Checked items"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.BackColor = System.Drawing.Color.FloralWhite
        Me.ToolStripMenuItem7.Image = My.Resources.Resources.F532039
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(251, 22)
        Me.ToolStripMenuItem7.Text = "&Copy all "
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(248, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.BackColor = System.Drawing.Color.FloralWhite
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'StyleToolStripMenuItem
        '
        Me.StyleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mLarge55, Me.Msmall55, Me.Mtiles55, Me.Mlist55, Me.Mdetails55})
        Me.StyleToolStripMenuItem.Name = "StyleToolStripMenuItem"
        Me.StyleToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.StyleToolStripMenuItem.Text = "&Style"
        '
        'mLarge55
        '
        Me.mLarge55.BackColor = System.Drawing.Color.FloralWhite
        Me.mLarge55.Name = "mLarge55"
        Me.mLarge55.ShowShortcutKeys = False
        Me.mLarge55.Size = New System.Drawing.Size(99, 22)
        Me.mLarge55.Text = "Large"
        '
        'Msmall55
        '
        Me.Msmall55.BackColor = System.Drawing.Color.FloralWhite
        Me.Msmall55.Name = "Msmall55"
        Me.Msmall55.ShowShortcutKeys = False
        Me.Msmall55.Size = New System.Drawing.Size(99, 22)
        Me.Msmall55.Text = "Small"
        '
        'Mtiles55
        '
        Me.Mtiles55.BackColor = System.Drawing.Color.FloralWhite
        Me.Mtiles55.Name = "Mtiles55"
        Me.Mtiles55.ShowShortcutKeys = False
        Me.Mtiles55.Size = New System.Drawing.Size(99, 22)
        Me.Mtiles55.Text = "Tiles"
        '
        'Mlist55
        '
        Me.Mlist55.BackColor = System.Drawing.Color.FloralWhite
        Me.Mlist55.Name = "Mlist55"
        Me.Mlist55.ShowShortcutKeys = False
        Me.Mlist55.Size = New System.Drawing.Size(99, 22)
        Me.Mlist55.Text = "List"
        '
        'Mdetails55
        '
        Me.Mdetails55.BackColor = System.Drawing.Color.FloralWhite
        Me.Mdetails55.Name = "Mdetails55"
        Me.Mdetails55.ShowShortcutKeys = False
        Me.Mdetails55.Size = New System.Drawing.Size(99, 22)
        Me.Mdetails55.Text = "Details"
        '
        'ArrangeToolStripMenuItem
        '
        Me.ArrangeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.maz, Me.mza, Me.mnone})
        Me.ArrangeToolStripMenuItem.Name = "ArrangeToolStripMenuItem"
        Me.ArrangeToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.ArrangeToolStripMenuItem.Text = "&Arrange"
        '
        'maz
        '
        Me.maz.BackColor = System.Drawing.Color.FloralWhite
        Me.maz.Name = "maz"
        Me.maz.Size = New System.Drawing.Size(114, 22)
        Me.maz.Text = "&A to Z"
        '
        'mza
        '
        Me.mza.BackColor = System.Drawing.Color.FloralWhite
        Me.mza.Name = "mza"
        Me.mza.Size = New System.Drawing.Size(114, 22)
        Me.mza.Text = "&Z to A"
        '
        'mnone
        '
        Me.mnone.BackColor = System.Drawing.Color.FloralWhite
        Me.mnone.Name = "mnone"
        Me.mnone.Size = New System.Drawing.Size(114, 22)
        Me.mnone.Text = "&None"
        '
        'OtherToolStripMenuItem
        '
        Me.OtherToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.CustomizeToolStripMenuItem, Me.toolStripSeparator8, Me.AboutToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.OtherToolStripMenuItem.Name = "OtherToolStripMenuItem"
        Me.OtherToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.OtherToolStripMenuItem.Text = "&Other"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.BackColor = System.Drawing.Color.FloralWhite
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.SettingsToolStripMenuItem.Text = "&Settings"
        '
        'CustomizeToolStripMenuItem
        '
        Me.CustomizeToolStripMenuItem.BackColor = System.Drawing.Color.FloralWhite
        Me.CustomizeToolStripMenuItem.Name = "CustomizeToolStripMenuItem"
        Me.CustomizeToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.CustomizeToolStripMenuItem.Text = "&Customize"
        '
        'toolStripSeparator8
        '
        Me.toolStripSeparator8.BackColor = System.Drawing.Color.FloralWhite
        Me.toolStripSeparator8.Name = "toolStripSeparator8"
        Me.toolStripSeparator8.Size = New System.Drawing.Size(131, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.BackColor = System.Drawing.Color.FloralWhite
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.BackColor = System.Drawing.Color.FloralWhite
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'FolderSaveD
        '
        Me.FolderSaveD.Description = "Select or create a folder to save these found results as result files. It will n" & _
            "ot save the original file."
        Me.FolderSaveD.RootFolder = System.Environment.SpecialFolder.DesktopDirectory
        Me.FolderSaveD.SelectedPath = "C:\"
        '
        'Plist
        '
        Me.Plist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Plist.Controls.Add(Me.Bcheckall)
        Me.Plist.Controls.Add(Me.bren)
        Me.Plist.Controls.Add(Me.Buncheckall)
        Me.Plist.Controls.Add(Me.bdel)
        Me.Plist.Controls.Add(Me.pcontrol)
        Me.Plist.Controls.Add(Me.bprop)
        Me.Plist.Controls.Add(Me.bcopyall)
        Me.Plist.Controls.Add(Me.bnewsearch)
        Me.Plist.Controls.Add(Me.brefresh)
        Me.Plist.Controls.Add(Me.BopenDIR)
        Me.Plist.Controls.Add(Me.bcopyselected)
        Me.Plist.Controls.Add(Me.ListB)
        Me.Plist.Controls.Add(Me.bcopychecked)
        Me.Plist.Location = New System.Drawing.Point(6, 37)
        Me.Plist.Name = "Plist"
        Me.Plist.Size = New System.Drawing.Size(509, 526)
        Me.Plist.TabIndex = 85
        '
        'Bcheckall
        '
        Me.Bcheckall.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Bcheckall.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcheckall.Location = New System.Drawing.Point(38, 6)
        Me.Bcheckall.Name = "Bcheckall"
        Me.Bcheckall.Size = New System.Drawing.Size(31, 29)
        Me.Bcheckall.TabIndex = 83
        Me.Bcheckall.TabStop = False
        Me.ToolTip.SetToolTip(Me.Bcheckall, "Check all items")
        Me.Bcheckall.UseVisualStyleBackColor = True
        '
        'bren
        '
        Me.bren.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bren.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bren.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bren.Location = New System.Drawing.Point(418, 6)
        Me.bren.Name = "bren"
        Me.bren.Size = New System.Drawing.Size(31, 29)
        Me.bren.TabIndex = 84
        Me.bren.TabStop = False
        Me.ToolTip.SetToolTip(Me.bren, "Rename")
        Me.bren.UseVisualStyleBackColor = True
        Me.bren.Visible = False
        '
        'Buncheckall
        '
        Me.Buncheckall.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Buncheckall.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Buncheckall.Location = New System.Drawing.Point(68, 6)
        Me.Buncheckall.Name = "Buncheckall"
        Me.Buncheckall.Size = New System.Drawing.Size(31, 29)
        Me.Buncheckall.TabIndex = 83
        Me.Buncheckall.TabStop = False
        Me.ToolTip.SetToolTip(Me.Buncheckall, "Uncheck all items")
        Me.Buncheckall.UseVisualStyleBackColor = True
        '
        'bdel
        '
        Me.bdel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bdel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bdel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bdel.Location = New System.Drawing.Point(448, 6)
        Me.bdel.Name = "bdel"
        Me.bdel.Size = New System.Drawing.Size(31, 29)
        Me.bdel.TabIndex = 83
        Me.bdel.TabStop = False
        Me.ToolTip.SetToolTip(Me.bdel, "Delete")
        Me.bdel.UseVisualStyleBackColor = True
        Me.bdel.Visible = False
        '
        'bprop
        '
        Me.bprop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bprop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bprop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bprop.Location = New System.Drawing.Point(479, 6)
        Me.bprop.Name = "bprop"
        Me.bprop.Size = New System.Drawing.Size(31, 29)
        Me.bprop.TabIndex = 82
        Me.ToolTip.SetToolTip(Me.bprop, "Properties")
        Me.bprop.UseVisualStyleBackColor = True
        Me.bprop.Visible = False
        '
        'bcopyall
        '
        Me.bcopyall.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bcopyall.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bcopyall.Location = New System.Drawing.Point(162, 6)
        Me.bcopyall.Name = "bcopyall"
        Me.bcopyall.Size = New System.Drawing.Size(31, 29)
        Me.bcopyall.TabIndex = 81
        Me.bcopyall.TabStop = False
        Me.ToolTip.SetToolTip(Me.bcopyall, "Copy all")
        Me.bcopyall.UseVisualStyleBackColor = True
        '
        'bnewsearch
        '
        Me.bnewsearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bnewsearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnewsearch.Location = New System.Drawing.Point(227, 6)
        Me.bnewsearch.Name = "bnewsearch"
        Me.bnewsearch.Size = New System.Drawing.Size(31, 29)
        Me.bnewsearch.TabIndex = 80
        Me.bnewsearch.TabStop = False
        Me.ToolTip.SetToolTip(Me.bnewsearch, "New search")
        Me.bnewsearch.UseVisualStyleBackColor = True
        '
        'brefresh
        '
        Me.brefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.brefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.brefresh.Location = New System.Drawing.Point(197, 6)
        Me.brefresh.Name = "brefresh"
        Me.brefresh.Size = New System.Drawing.Size(31, 29)
        Me.brefresh.TabIndex = 79
        Me.brefresh.TabStop = False
        Me.ToolTip.SetToolTip(Me.brefresh, "Refresh")
        Me.brefresh.UseVisualStyleBackColor = True
        '
        'BopenDIR
        '
        Me.BopenDIR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BopenDIR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BopenDIR.Enabled = False
        Me.BopenDIR.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BopenDIR.Location = New System.Drawing.Point(5, 6)
        Me.BopenDIR.Name = "BopenDIR"
        Me.BopenDIR.Size = New System.Drawing.Size(31, 29)
        Me.BopenDIR.TabIndex = 78
        Me.BopenDIR.TabStop = False
        Me.ToolTip.SetToolTip(Me.BopenDIR, "Open containing folder")
        Me.BopenDIR.UseVisualStyleBackColor = True
        '
        'bcopyselected
        '
        Me.bcopyselected.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bcopyselected.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bcopyselected.Location = New System.Drawing.Point(102, 6)
        Me.bcopyselected.Name = "bcopyselected"
        Me.bcopyselected.Size = New System.Drawing.Size(31, 29)
        Me.bcopyselected.TabIndex = 77
        Me.bcopyselected.TabStop = False
        Me.ToolTip.SetToolTip(Me.bcopyselected, "Copy selected")
        Me.bcopyselected.UseVisualStyleBackColor = True
        '
        'bcopychecked
        '
        Me.bcopychecked.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bcopychecked.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bcopychecked.Location = New System.Drawing.Point(132, 6)
        Me.bcopychecked.Name = "bcopychecked"
        Me.bcopychecked.Size = New System.Drawing.Size(31, 29)
        Me.bcopychecked.TabIndex = 57
        Me.bcopychecked.TabStop = False
        Me.ToolTip.SetToolTip(Me.bcopychecked, "Copy checked")
        Me.bcopychecked.UseVisualStyleBackColor = True
        '
        'b
        '
        Me.b.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b.Location = New System.Drawing.Point(194, 6)
        Me.b.Name = "b"
        Me.b.Size = New System.Drawing.Size(29, 26)
        Me.b.TabIndex = 84
        Me.b.TabStop = False
        Me.b.UseVisualStyleBackColor = True
        '
        'bsize
        '
        Me.bsize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bsize.BackColor = System.Drawing.Color.FloralWhite
        Me.bsize.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.bsize.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SaddleBrown
        Me.bsize.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bsize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bsize.Location = New System.Drawing.Point(726, 569)
        Me.bsize.Name = "bsize"
        Me.bsize.Size = New System.Drawing.Size(15, 11)
        Me.bsize.TabIndex = 134
        Me.bsize.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.bsize, "Resize the window size")
        Me.bsize.UseVisualStyleBackColor = False
        '
        'fMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(743, 583)
        Me.Controls.Add(Me.bsize)
        Me.Controls.Add(Me.bcheck)
        Me.Controls.Add(Me.nmselectedindex)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lstatus)
        Me.Controls.Add(Me.y)
        Me.Controls.Add(Me.x)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.chkevery)
        Me.Controls.Add(Me.tfile)
        Me.Controls.Add(Me.bsearch)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.bfolder)
        Me.Controls.Add(Me.tfolder)
        Me.Controls.Add(Me.prosearch)
        Me.Controls.Add(Me.Plist)
        Me.Controls.Add(Me.pweb)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pfinish)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(400, 510)
        Me.Name = "fMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prinovex PathFinder"
        Me.ItemMenu.ResumeLayout(False)
        Me.pfinish.ResumeLayout(False)
        Me.pfinish.PerformLayout()
        Me.prosearch.ResumeLayout(False)
        Me.prosearch.PerformLayout()
        CType(Me.nmselectedindex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pweb.ResumeLayout(False)
        Me.pcontrol.ResumeLayout(False)
        Me.pcontrol.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Plist.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
