<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fSettings))
        Me.bdefaults = New System.Windows.Forms.Button()
        Me.x = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkload = New System.Windows.Forms.CheckBox()
        Me.sys = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ClrD = New System.Windows.Forms.ColorDialog()
        Me.chknoti = New System.Windows.Forms.CheckBox()
        Me.nmOpacity = New System.Windows.Forms.NumericUpDown()
        Me.y = New System.Windows.Forms.TextBox()
        Me.cmbview = New System.Windows.Forms.ComboBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.BHelp = New System.Windows.Forms.Button()
        Me.Bclose = New System.Windows.Forms.Button()
        Me.Bsave = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.bcustom = New System.Windows.Forms.Button()
        Me.bc8 = New System.Windows.Forms.Button()
        Me.bc7 = New System.Windows.Forms.Button()
        Me.bc6 = New System.Windows.Forms.Button()
        Me.bc5 = New System.Windows.Forms.Button()
        Me.bc4 = New System.Windows.Forms.Button()
        Me.bc2 = New System.Windows.Forms.Button()
        Me.bc3 = New System.Windows.Forms.Button()
        Me.bc1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkSave = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkGrid = New System.Windows.Forms.CheckBox()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nmOpacity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'bdefaults
        '
        Me.bdefaults.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bdefaults.Location = New System.Drawing.Point(123, 380)
        Me.bdefaults.Name = "bdefaults"
        Me.bdefaults.Size = New System.Drawing.Size(114, 23)
        Me.bdefaults.TabIndex = 143
        Me.bdefaults.Text = "Load defaults"
        Me.ToolTip.SetToolTip(Me.bdefaults, "Load default settings")
        Me.bdefaults.UseVisualStyleBackColor = True
        '
        'x
        '
        Me.x.Location = New System.Drawing.Point(193, 5)
        Me.x.Name = "x"
        Me.x.Size = New System.Drawing.Size(100, 20)
        Me.x.TabIndex = 138
        Me.x.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.chkload)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(363, 76)
        Me.GroupBox2.TabIndex = 141
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Startup"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(8, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(349, 31)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "NOTICE: This is going to view the last result when you run PathFinder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               Everytime. It will take some time to load files."
        '
        'chkload
        '
        Me.chkload.AutoSize = True
        Me.chkload.BackColor = System.Drawing.Color.Transparent
        Me.chkload.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkload.Location = New System.Drawing.Point(11, 18)
        Me.chkload.Name = "chkload"
        Me.chkload.Size = New System.Drawing.Size(176, 17)
        Me.chkload.TabIndex = 146
        Me.chkload.Text = "Automatically load the last result"
        Me.chkload.UseVisualStyleBackColor = False
        '
        'sys
        '
        Me.sys.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sys.Location = New System.Drawing.Point(301, 5)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(30, 23)
        Me.sys.TabIndex = 140
        Me.sys.Text = "test"
        Me.sys.UseVisualStyleBackColor = False
        Me.sys.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(221, 18)
        Me.Label1.TabIndex = 133
        Me.Label1.Text = "Settings : Alrotro PathFinder"
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(8, 380)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(114, 23)
        Me.Button2.TabIndex = 147
        Me.Button2.Text = "Manage extensions"
        Me.ToolTip.SetToolTip(Me.Button2, "Go to customize and manage search extensions")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'chknoti
        '
        Me.chknoti.AutoSize = True
        Me.chknoti.BackColor = System.Drawing.Color.Transparent
        Me.chknoti.Checked = True
        Me.chknoti.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chknoti.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chknoti.Location = New System.Drawing.Point(8, 361)
        Me.chknoti.Name = "chknoti"
        Me.chknoti.Size = New System.Drawing.Size(272, 17)
        Me.chknoti.TabIndex = 124
        Me.chknoti.Text = "Show the notifications while the searching is running"
        Me.chknoti.UseVisualStyleBackColor = False
        '
        'nmOpacity
        '
        Me.nmOpacity.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nmOpacity.Location = New System.Drawing.Point(117, 46)
        Me.nmOpacity.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nmOpacity.Name = "nmOpacity"
        Me.nmOpacity.Size = New System.Drawing.Size(52, 20)
        Me.nmOpacity.TabIndex = 58
        Me.nmOpacity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip.SetToolTip(Me.nmOpacity, "Transparancy level")
        Me.nmOpacity.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'y
        '
        Me.y.Location = New System.Drawing.Point(87, 5)
        Me.y.Name = "y"
        Me.y.Size = New System.Drawing.Size(100, 20)
        Me.y.TabIndex = 139
        Me.y.Visible = False
        '
        'cmbview
        '
        Me.cmbview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbview.FormattingEnabled = True
        Me.cmbview.Items.AddRange(New Object() {"Large", "Small", "Tile", "List", "Detail"})
        Me.cmbview.Location = New System.Drawing.Point(117, 19)
        Me.cmbview.Name = "cmbview"
        Me.cmbview.Size = New System.Drawing.Size(163, 21)
        Me.cmbview.TabIndex = 0
        Me.cmbview.Text = "Detail"
        Me.ToolTip.SetToolTip(Me.cmbview, "View style")
        '
        'BHelp
        '
        Me.BHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BHelp.Location = New System.Drawing.Point(8, 410)
        Me.BHelp.Name = "BHelp"
        Me.BHelp.Size = New System.Drawing.Size(75, 25)
        Me.BHelp.TabIndex = 137
        Me.BHelp.Text = "&Help"
        Me.ToolTip.SetToolTip(Me.BHelp, "Get the Help")
        Me.BHelp.UseVisualStyleBackColor = True
        '
        'Bclose
        '
        Me.Bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Bclose.Location = New System.Drawing.Point(223, 410)
        Me.Bclose.Name = "Bclose"
        Me.Bclose.Size = New System.Drawing.Size(75, 25)
        Me.Bclose.TabIndex = 136
        Me.Bclose.Text = "&Close"
        Me.ToolTip.SetToolTip(Me.Bclose, "Close")
        Me.Bclose.UseVisualStyleBackColor = True
        '
        'Bsave
        '
        Me.Bsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsave.Location = New System.Drawing.Point(300, 410)
        Me.Bsave.Name = "Bsave"
        Me.Bsave.Size = New System.Drawing.Size(75, 25)
        Me.Bsave.TabIndex = 135
        Me.Bsave.Text = "&Save"
        Me.ToolTip.SetToolTip(Me.Bsave, "Save Settings")
        Me.Bsave.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackgroundImage = My.Resources.Resources.Bclose
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(354, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(21, 21)
        Me.Button1.TabIndex = 134
        Me.Button1.TabStop = False
        Me.ToolTip.SetToolTip(Me.Button1, "Close")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'bcustom
        '
        Me.bcustom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bcustom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bcustom.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bcustom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bcustom.Location = New System.Drawing.Point(273, 32)
        Me.bcustom.Name = "bcustom"
        Me.bcustom.Size = New System.Drawing.Size(86, 22)
        Me.bcustom.TabIndex = 146
        Me.bcustom.TabStop = False
        Me.bcustom.Text = "Custom"
        Me.ToolTip.SetToolTip(Me.bcustom, "Select a custome colour")
        Me.bcustom.UseVisualStyleBackColor = True
        '
        'bc8
        '
        Me.bc8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bc8.BackColor = System.Drawing.Color.LavenderBlush
        Me.bc8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bc8.Font = New System.Drawing.Font("AMALEE", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bc8.Location = New System.Drawing.Point(184, 35)
        Me.bc8.Name = "bc8"
        Me.bc8.Size = New System.Drawing.Size(19, 19)
        Me.bc8.TabIndex = 147
        Me.bc8.TabStop = False
        Me.ToolTip.SetToolTip(Me.bc8, "Select this colour")
        Me.bc8.UseVisualStyleBackColor = False
        '
        'bc7
        '
        Me.bc7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bc7.BackColor = System.Drawing.Color.Lavender
        Me.bc7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bc7.Font = New System.Drawing.Font("AMALEE", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bc7.Location = New System.Drawing.Point(159, 35)
        Me.bc7.Name = "bc7"
        Me.bc7.Size = New System.Drawing.Size(19, 19)
        Me.bc7.TabIndex = 145
        Me.bc7.TabStop = False
        Me.ToolTip.SetToolTip(Me.bc7, "Select this colour")
        Me.bc7.UseVisualStyleBackColor = False
        '
        'bc6
        '
        Me.bc6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bc6.BackColor = System.Drawing.Color.AliceBlue
        Me.bc6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bc6.Font = New System.Drawing.Font("AMALEE", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bc6.Location = New System.Drawing.Point(134, 35)
        Me.bc6.Name = "bc6"
        Me.bc6.Size = New System.Drawing.Size(19, 19)
        Me.bc6.TabIndex = 144
        Me.bc6.TabStop = False
        Me.ToolTip.SetToolTip(Me.bc6, "Select this colour")
        Me.bc6.UseVisualStyleBackColor = False
        '
        'bc5
        '
        Me.bc5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bc5.BackColor = System.Drawing.Color.Honeydew
        Me.bc5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bc5.Font = New System.Drawing.Font("AMALEE", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bc5.Location = New System.Drawing.Point(109, 35)
        Me.bc5.Name = "bc5"
        Me.bc5.Size = New System.Drawing.Size(19, 19)
        Me.bc5.TabIndex = 143
        Me.bc5.TabStop = False
        Me.ToolTip.SetToolTip(Me.bc5, "Select this colour")
        Me.bc5.UseVisualStyleBackColor = False
        '
        'bc4
        '
        Me.bc4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bc4.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.bc4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bc4.Font = New System.Drawing.Font("AMALEE", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bc4.Location = New System.Drawing.Point(84, 35)
        Me.bc4.Name = "bc4"
        Me.bc4.Size = New System.Drawing.Size(19, 19)
        Me.bc4.TabIndex = 142
        Me.bc4.TabStop = False
        Me.ToolTip.SetToolTip(Me.bc4, "Select this colour")
        Me.bc4.UseVisualStyleBackColor = False
        '
        'bc2
        '
        Me.bc2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bc2.BackColor = System.Drawing.Color.LavenderBlush
        Me.bc2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bc2.Font = New System.Drawing.Font("AMALEE", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bc2.Location = New System.Drawing.Point(35, 35)
        Me.bc2.Name = "bc2"
        Me.bc2.Size = New System.Drawing.Size(19, 19)
        Me.bc2.TabIndex = 141
        Me.bc2.TabStop = False
        Me.ToolTip.SetToolTip(Me.bc2, "Select this colour")
        Me.bc2.UseVisualStyleBackColor = False
        '
        'bc3
        '
        Me.bc3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bc3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bc3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bc3.Font = New System.Drawing.Font("AMALEE", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bc3.Location = New System.Drawing.Point(59, 35)
        Me.bc3.Name = "bc3"
        Me.bc3.Size = New System.Drawing.Size(19, 19)
        Me.bc3.TabIndex = 140
        Me.bc3.TabStop = False
        Me.ToolTip.SetToolTip(Me.bc3, "Select this colour")
        Me.bc3.UseVisualStyleBackColor = False
        '
        'bc1
        '
        Me.bc1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bc1.BackColor = System.Drawing.SystemColors.Control
        Me.bc1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bc1.Font = New System.Drawing.Font("AMALEE", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bc1.Location = New System.Drawing.Point(10, 35)
        Me.bc1.Name = "bc1"
        Me.bc1.Size = New System.Drawing.Size(19, 19)
        Me.bc1.TabIndex = 139
        Me.bc1.TabStop = False
        Me.ToolTip.SetToolTip(Me.bc1, "Select this colour")
        Me.bc1.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.nmOpacity)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmbview)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 195)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(363, 74)
        Me.GroupBox1.TabIndex = 144
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Default view style"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(27, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 57
        Me.Label3.Text = "Transparency"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(27, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 13)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "View Style"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(140, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 16)
        Me.Label6.TabIndex = 59
        Me.Label6.Text = "%"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.chkSave)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 113)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(363, 72)
        Me.GroupBox4.TabIndex = 148
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "End"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(8, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(349, 30)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = "NOTICE: This is going to save your search result automatically when" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                you try to close the application. It will be very important"
        '
        'chkSave
        '
        Me.chkSave.AutoSize = True
        Me.chkSave.BackColor = System.Drawing.Color.Transparent
        Me.chkSave.Checked = True
        Me.chkSave.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkSave.Location = New System.Drawing.Point(11, 18)
        Me.chkSave.Name = "chkSave"
        Me.chkSave.Size = New System.Drawing.Size(160, 17)
        Me.chkSave.TabIndex = 146
        Me.chkSave.Text = "Automatically save the result"
        Me.chkSave.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.bc8)
        Me.GroupBox3.Controls.Add(Me.bcustom)
        Me.GroupBox3.Controls.Add(Me.bc7)
        Me.GroupBox3.Controls.Add(Me.bc6)
        Me.GroupBox3.Controls.Add(Me.bc5)
        Me.GroupBox3.Controls.Add(Me.bc4)
        Me.GroupBox3.Controls.Add(Me.bc2)
        Me.GroupBox3.Controls.Add(Me.bc3)
        Me.GroupBox3.Controls.Add(Me.bc1)
        Me.GroupBox3.Location = New System.Drawing.Point(5, 275)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(365, 61)
        Me.GroupBox3.TabIndex = 149
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Colour theme"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(8, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(197, 13)
        Me.Label7.TabIndex = 148
        Me.Label7.Text = "Select a colour theme for the application"
        '
        'chkGrid
        '
        Me.chkGrid.AutoSize = True
        Me.chkGrid.BackColor = System.Drawing.Color.Transparent
        Me.chkGrid.Checked = True
        Me.chkGrid.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGrid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkGrid.Location = New System.Drawing.Point(8, 342)
        Me.chkGrid.Name = "chkGrid"
        Me.chkGrid.Size = New System.Drawing.Size(246, 17)
        Me.chkGrid.TabIndex = 150
        Me.chkGrid.Text = "Show grid lines with results (only in Detail view)"
        Me.chkGrid.UseVisualStyleBackColor = False
        '
        'fSettings
        '
        Me.AcceptButton = Me.Bsave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancelButton = Me.Bclose
        Me.ClientSize = New System.Drawing.Size(377, 440)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkGrid)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.chknoti)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.bdefaults)
        Me.Controls.Add(Me.x)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.y)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BHelp)
        Me.Controls.Add(Me.Bclose)
        Me.Controls.Add(Me.Bsave)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fSettings"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.nmOpacity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bdefaults As System.Windows.Forms.Button
    Friend WithEvents x As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ClrD As System.Windows.Forms.ColorDialog
    Friend WithEvents chknoti As System.Windows.Forms.CheckBox
    Friend WithEvents nmOpacity As System.Windows.Forms.NumericUpDown
    Friend WithEvents y As System.Windows.Forms.TextBox
    Friend WithEvents cmbview As System.Windows.Forms.ComboBox
    Friend WithEvents chkload As System.Windows.Forms.CheckBox
    Friend WithEvents BHelp As System.Windows.Forms.Button
    Friend WithEvents Bclose As System.Windows.Forms.Button
    Friend WithEvents Bsave As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkSave As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents bc8 As System.Windows.Forms.Button
    Friend WithEvents bcustom As System.Windows.Forms.Button
    Friend WithEvents bc7 As System.Windows.Forms.Button
    Friend WithEvents bc6 As System.Windows.Forms.Button
    Friend WithEvents bc5 As System.Windows.Forms.Button
    Friend WithEvents bc4 As System.Windows.Forms.Button
    Friend WithEvents bc2 As System.Windows.Forms.Button
    Friend WithEvents bc3 As System.Windows.Forms.Button
    Friend WithEvents bc1 As System.Windows.Forms.Button
    Friend WithEvents chkGrid As System.Windows.Forms.CheckBox
End Class
