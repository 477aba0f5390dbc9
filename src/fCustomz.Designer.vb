<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fCustomz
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fCustomz))
        Me.bdefaults = New System.Windows.Forms.Button
        Me.Bsave = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Bclose = New System.Windows.Forms.Button
        Me.sys = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.BHelp = New System.Windows.Forms.Button
        Me.x = New System.Windows.Forms.TextBox
        Me.ClrD = New System.Windows.Forms.ColorDialog
        Me.chkrestore = New System.Windows.Forms.CheckBox
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.TabPage = New System.Windows.Forms.TabControl
        Me.TabMusic = New System.Windows.Forms.TabPage
        Me.ListMusic = New System.Windows.Forms.ListBox
        Me.TabVideo = New System.Windows.Forms.TabPage
        Me.ListVideo = New System.Windows.Forms.ListBox
        Me.TabImages = New System.Windows.Forms.TabPage
        Me.ListImage = New System.Windows.Forms.ListBox
        Me.TabSystem = New System.Windows.Forms.TabPage
        Me.ListSys = New System.Windows.Forms.ListBox
        Me.y = New System.Windows.Forms.TextBox
        Me.chkthis = New System.Windows.Forms.CheckBox
        Me.TabPage.SuspendLayout()
        Me.TabMusic.SuspendLayout()
        Me.TabVideo.SuspendLayout()
        Me.TabImages.SuspendLayout()
        Me.TabSystem.SuspendLayout()
        Me.SuspendLayout()
        '
        'bdefaults
        '
        Me.bdefaults.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bdefaults.Location = New System.Drawing.Point(8, 382)
        Me.bdefaults.Name = "bdefaults"
        Me.bdefaults.Size = New System.Drawing.Size(114, 23)
        Me.bdefaults.TabIndex = 161
        Me.bdefaults.Text = "Load all defaults"
        Me.ToolTip.SetToolTip(Me.bdefaults, "Load default extensions for all features")
        Me.bdefaults.UseVisualStyleBackColor = True
        '
        'Bsave
        '
        Me.Bsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsave.Location = New System.Drawing.Point(300, 411)
        Me.Bsave.Name = "Bsave"
        Me.Bsave.Size = New System.Drawing.Size(75, 25)
        Me.Bsave.TabIndex = 154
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
        Me.Button1.Location = New System.Drawing.Point(354, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(21, 21)
        Me.Button1.TabIndex = 153
        Me.Button1.TabStop = False
        Me.ToolTip.SetToolTip(Me.Button1, "Close")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Bclose
        '
        Me.Bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Bclose.Location = New System.Drawing.Point(223, 411)
        Me.Bclose.Name = "Bclose"
        Me.Bclose.Size = New System.Drawing.Size(75, 25)
        Me.Bclose.TabIndex = 155
        Me.Bclose.Text = "&Close"
        Me.ToolTip.SetToolTip(Me.Bclose, "Close")
        Me.Bclose.UseVisualStyleBackColor = True
        '
        'sys
        '
        Me.sys.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sys.Location = New System.Drawing.Point(301, 6)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(30, 23)
        Me.sys.TabIndex = 159
        Me.sys.Text = "test"
        Me.sys.UseVisualStyleBackColor = False
        Me.sys.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(237, 18)
        Me.Label1.TabIndex = 152
        Me.Label1.Text = "Customize : Alrotro PathFinder"
        '
        'BHelp
        '
        Me.BHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BHelp.Location = New System.Drawing.Point(8, 411)
        Me.BHelp.Name = "BHelp"
        Me.BHelp.Size = New System.Drawing.Size(75, 25)
        Me.BHelp.TabIndex = 156
        Me.BHelp.Text = "&Help"
        Me.ToolTip.SetToolTip(Me.BHelp, "Get the Help")
        Me.BHelp.UseVisualStyleBackColor = True
        '
        'x
        '
        Me.x.Location = New System.Drawing.Point(193, 6)
        Me.x.Name = "x"
        Me.x.Size = New System.Drawing.Size(100, 20)
        Me.x.TabIndex = 157
        Me.x.Visible = False
        '
        'chkrestore
        '
        Me.chkrestore.AutoSize = True
        Me.chkrestore.BackColor = System.Drawing.Color.Transparent
        Me.chkrestore.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkrestore.Location = New System.Drawing.Point(8, 362)
        Me.chkrestore.Name = "chkrestore"
        Me.chkrestore.Size = New System.Drawing.Size(185, 17)
        Me.chkrestore.TabIndex = 151
        Me.chkrestore.Text = "Restore defaults after next search"
        Me.chkrestore.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.Location = New System.Drawing.Point(188, 21)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(150, 25)
        Me.Button10.TabIndex = 174
        Me.Button10.Text = "&Add"
        Me.ToolTip.SetToolTip(Me.Button10, "Add a extension")
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.Location = New System.Drawing.Point(188, 52)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(150, 25)
        Me.Button11.TabIndex = 175
        Me.Button11.Text = "&Edit"
        Me.ToolTip.SetToolTip(Me.Button11, "Edit selected")
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.Location = New System.Drawing.Point(188, 83)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(150, 25)
        Me.Button12.TabIndex = 176
        Me.Button12.Text = "&Remove"
        Me.ToolTip.SetToolTip(Me.Button12, "Remove selected")
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Location = New System.Drawing.Point(188, 221)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(150, 25)
        Me.Button6.TabIndex = 177
        Me.Button6.Text = "Load &defaults"
        Me.ToolTip.SetToolTip(Me.Button6, "Load defaults")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Location = New System.Drawing.Point(188, 221)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(150, 25)
        Me.Button7.TabIndex = 181
        Me.Button7.Text = "Load &defaults"
        Me.ToolTip.SetToolTip(Me.Button7, "Load defaults")
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Location = New System.Drawing.Point(188, 83)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(150, 25)
        Me.Button8.TabIndex = 180
        Me.Button8.Text = "&Remove"
        Me.ToolTip.SetToolTip(Me.Button8, "Remove selected")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.Location = New System.Drawing.Point(188, 52)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(150, 25)
        Me.Button9.TabIndex = 179
        Me.Button9.Text = "&Edit"
        Me.ToolTip.SetToolTip(Me.Button9, "Edit selected")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.Location = New System.Drawing.Point(188, 21)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(150, 25)
        Me.Button13.TabIndex = 178
        Me.Button13.Text = "&Add"
        Me.ToolTip.SetToolTip(Me.Button13, "Add a extension")
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(188, 221)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 25)
        Me.Button2.TabIndex = 181
        Me.Button2.Text = "Load &defaults"
        Me.ToolTip.SetToolTip(Me.Button2, "Load defaults")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(188, 83)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(150, 25)
        Me.Button3.TabIndex = 180
        Me.Button3.Text = "&Remove"
        Me.ToolTip.SetToolTip(Me.Button3, "Remove selected")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(188, 52)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(150, 25)
        Me.Button4.TabIndex = 179
        Me.Button4.Text = "&Edit"
        Me.ToolTip.SetToolTip(Me.Button4, "Edit selected")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(188, 21)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(150, 25)
        Me.Button5.TabIndex = 178
        Me.Button5.Text = "&Add"
        Me.ToolTip.SetToolTip(Me.Button5, "Add a extension")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.Location = New System.Drawing.Point(188, 221)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(150, 25)
        Me.Button14.TabIndex = 181
        Me.Button14.Text = "Load &defaults"
        Me.ToolTip.SetToolTip(Me.Button14, "Load defaults")
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.Location = New System.Drawing.Point(188, 83)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(150, 25)
        Me.Button15.TabIndex = 180
        Me.Button15.Text = "&Remove"
        Me.ToolTip.SetToolTip(Me.Button15, "Remove selected")
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.Location = New System.Drawing.Point(188, 52)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(150, 25)
        Me.Button16.TabIndex = 179
        Me.Button16.Text = "&Edit"
        Me.ToolTip.SetToolTip(Me.Button16, "Edit selected")
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.Location = New System.Drawing.Point(188, 21)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(150, 25)
        Me.Button17.TabIndex = 178
        Me.Button17.Text = "&Add"
        Me.ToolTip.SetToolTip(Me.Button17, "Add a extension")
        Me.Button17.UseVisualStyleBackColor = True
        '
        'TabPage
        '
        Me.TabPage.Controls.Add(Me.TabMusic)
        Me.TabPage.Controls.Add(Me.TabVideo)
        Me.TabPage.Controls.Add(Me.TabImages)
        Me.TabPage.Controls.Add(Me.TabSystem)
        Me.TabPage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabPage.Location = New System.Drawing.Point(8, 42)
        Me.TabPage.Name = "TabPage"
        Me.TabPage.SelectedIndex = 0
        Me.TabPage.Size = New System.Drawing.Size(364, 293)
        Me.TabPage.TabIndex = 167
        Me.ToolTip.SetToolTip(Me.TabPage, "Select your category")
        '
        'TabMusic
        '
        Me.TabMusic.Controls.Add(Me.Button6)
        Me.TabMusic.Controls.Add(Me.Button12)
        Me.TabMusic.Controls.Add(Me.Button11)
        Me.TabMusic.Controls.Add(Me.Button10)
        Me.TabMusic.Controls.Add(Me.ListMusic)
        Me.TabMusic.Location = New System.Drawing.Point(4, 22)
        Me.TabMusic.Name = "TabMusic"
        Me.TabMusic.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMusic.Size = New System.Drawing.Size(356, 267)
        Me.TabMusic.TabIndex = 0
        Me.TabMusic.Text = "Music files"
        Me.TabMusic.UseVisualStyleBackColor = True
        '
        'ListMusic
        '
        Me.ListMusic.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold)
        Me.ListMusic.FormattingEnabled = True
        Me.ListMusic.ItemHeight = 18
        Me.ListMusic.Location = New System.Drawing.Point(19, 21)
        Me.ListMusic.Name = "ListMusic"
        Me.ListMusic.Size = New System.Drawing.Size(163, 220)
        Me.ListMusic.TabIndex = 173
        '
        'TabVideo
        '
        Me.TabVideo.Controls.Add(Me.Button7)
        Me.TabVideo.Controls.Add(Me.Button8)
        Me.TabVideo.Controls.Add(Me.Button9)
        Me.TabVideo.Controls.Add(Me.Button13)
        Me.TabVideo.Controls.Add(Me.ListVideo)
        Me.TabVideo.Location = New System.Drawing.Point(4, 22)
        Me.TabVideo.Name = "TabVideo"
        Me.TabVideo.Padding = New System.Windows.Forms.Padding(3)
        Me.TabVideo.Size = New System.Drawing.Size(356, 267)
        Me.TabVideo.TabIndex = 1
        Me.TabVideo.Text = "Video files"
        Me.TabVideo.UseVisualStyleBackColor = True
        '
        'ListVideo
        '
        Me.ListVideo.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold)
        Me.ListVideo.FormattingEnabled = True
        Me.ListVideo.ItemHeight = 18
        Me.ListVideo.Location = New System.Drawing.Point(19, 21)
        Me.ListVideo.Name = "ListVideo"
        Me.ListVideo.Size = New System.Drawing.Size(163, 220)
        Me.ListVideo.TabIndex = 173
        '
        'TabImages
        '
        Me.TabImages.Controls.Add(Me.Button2)
        Me.TabImages.Controls.Add(Me.Button3)
        Me.TabImages.Controls.Add(Me.Button4)
        Me.TabImages.Controls.Add(Me.Button5)
        Me.TabImages.Controls.Add(Me.ListImage)
        Me.TabImages.Location = New System.Drawing.Point(4, 22)
        Me.TabImages.Name = "TabImages"
        Me.TabImages.Size = New System.Drawing.Size(356, 267)
        Me.TabImages.TabIndex = 2
        Me.TabImages.Text = "Image files"
        Me.TabImages.UseVisualStyleBackColor = True
        '
        'ListImage
        '
        Me.ListImage.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold)
        Me.ListImage.FormattingEnabled = True
        Me.ListImage.ItemHeight = 18
        Me.ListImage.Location = New System.Drawing.Point(19, 21)
        Me.ListImage.Name = "ListImage"
        Me.ListImage.Size = New System.Drawing.Size(163, 220)
        Me.ListImage.TabIndex = 173
        '
        'TabSystem
        '
        Me.TabSystem.Controls.Add(Me.Button14)
        Me.TabSystem.Controls.Add(Me.Button15)
        Me.TabSystem.Controls.Add(Me.Button16)
        Me.TabSystem.Controls.Add(Me.Button17)
        Me.TabSystem.Controls.Add(Me.ListSys)
        Me.TabSystem.Location = New System.Drawing.Point(4, 22)
        Me.TabSystem.Name = "TabSystem"
        Me.TabSystem.Size = New System.Drawing.Size(356, 267)
        Me.TabSystem.TabIndex = 3
        Me.TabSystem.Text = "System files"
        Me.TabSystem.UseVisualStyleBackColor = True
        '
        'ListSys
        '
        Me.ListSys.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListSys.FormattingEnabled = True
        Me.ListSys.ItemHeight = 18
        Me.ListSys.Location = New System.Drawing.Point(19, 21)
        Me.ListSys.Name = "ListSys"
        Me.ListSys.Size = New System.Drawing.Size(163, 220)
        Me.ListSys.TabIndex = 168
        '
        'y
        '
        Me.y.Location = New System.Drawing.Point(87, 6)
        Me.y.Name = "y"
        Me.y.Size = New System.Drawing.Size(100, 20)
        Me.y.TabIndex = 158
        Me.y.Visible = False
        '
        'chkthis
        '
        Me.chkthis.AutoSize = True
        Me.chkthis.BackColor = System.Drawing.Color.Transparent
        Me.chkthis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkthis.Location = New System.Drawing.Point(8, 343)
        Me.chkthis.Name = "chkthis"
        Me.chkthis.Size = New System.Drawing.Size(145, 17)
        Me.chkthis.TabIndex = 166
        Me.chkthis.Text = "Save only for this session"
        Me.chkthis.UseVisualStyleBackColor = False
        '
        'fCustomz
        '
        Me.AcceptButton = Me.Bsave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancelButton = Me.Bclose
        Me.ClientSize = New System.Drawing.Size(377, 440)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabPage)
        Me.Controls.Add(Me.bdefaults)
        Me.Controls.Add(Me.Bsave)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Bclose)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BHelp)
        Me.Controls.Add(Me.x)
        Me.Controls.Add(Me.chkrestore)
        Me.Controls.Add(Me.y)
        Me.Controls.Add(Me.chkthis)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fCustomz"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TabPage.ResumeLayout(False)
        Me.TabMusic.ResumeLayout(False)
        Me.TabVideo.ResumeLayout(False)
        Me.TabImages.ResumeLayout(False)
        Me.TabSystem.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bdefaults As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Bsave As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Bclose As System.Windows.Forms.Button
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BHelp As System.Windows.Forms.Button
    Friend WithEvents x As System.Windows.Forms.TextBox
    Friend WithEvents ClrD As System.Windows.Forms.ColorDialog
    Friend WithEvents chkrestore As System.Windows.Forms.CheckBox
    Friend WithEvents y As System.Windows.Forms.TextBox
    Friend WithEvents chkthis As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage As System.Windows.Forms.TabControl
    Friend WithEvents TabMusic As System.Windows.Forms.TabPage
    Friend WithEvents TabVideo As System.Windows.Forms.TabPage
    Friend WithEvents TabImages As System.Windows.Forms.TabPage
    Friend WithEvents TabSystem As System.Windows.Forms.TabPage
    Friend WithEvents ListSys As System.Windows.Forms.ListBox
    Friend WithEvents ListMusic As System.Windows.Forms.ListBox
    Friend WithEvents ListVideo As System.Windows.Forms.ListBox
    Friend WithEvents ListImage As System.Windows.Forms.ListBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
End Class
