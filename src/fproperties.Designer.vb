<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fproperties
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fproperties))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ltype = New System.Windows.Forms.Label
        Me.ListB = New System.Windows.Forms.ListBox
        Me.Lpath = New System.Windows.Forms.TextBox
        Me.Llocation = New System.Windows.Forms.Label
        Me.lName = New System.Windows.Forms.Label
        Me.lffsize = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ldrtpic = New System.Windows.Forms.PictureBox
        Me.x = New System.Windows.Forms.TextBox
        Me.chkReadOnly = New System.Windows.Forms.CheckBox
        Me.chkSystem = New System.Windows.Forms.CheckBox
        Me.Gattributes = New System.Windows.Forms.GroupBox
        Me.ChkHidden = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.tupdate = New System.Windows.Forms.Timer(Me.components)
        Me.blength = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.BHelp = New System.Windows.Forms.Button
        Me.Bclose = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Bsave = New System.Windows.Forms.Button
        Me.sys = New System.Windows.Forms.Button
        Me.y = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.lTitle = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.lfileacced = New System.Windows.Forms.Label
        Me.lfilecreated = New System.Windows.Forms.Label
        Me.lfilemodfy = New System.Windows.Forms.Label
        Me.GDates = New System.Windows.Forms.GroupBox
        Me.BackgroundSearch = New System.ComponentModel.BackgroundWorker
        Me.GroupBox1.SuspendLayout()
        CType(Me.ldrtpic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gattributes.SuspendLayout()
        Me.GDates.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ltype)
        Me.GroupBox1.Controls.Add(Me.ListB)
        Me.GroupBox1.Controls.Add(Me.Lpath)
        Me.GroupBox1.Controls.Add(Me.Llocation)
        Me.GroupBox1.Controls.Add(Me.lName)
        Me.GroupBox1.Controls.Add(Me.lffsize)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.ldrtpic)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(412, 143)
        Me.GroupBox1.TabIndex = 168
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Information"
        '
        'ltype
        '
        Me.ltype.AutoSize = True
        Me.ltype.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ltype.Location = New System.Drawing.Point(111, 46)
        Me.ltype.Name = "ltype"
        Me.ltype.Size = New System.Drawing.Size(0, 18)
        Me.ltype.TabIndex = 158
        '
        'ListB
        '
        Me.ListB.FormattingEnabled = True
        Me.ListB.Location = New System.Drawing.Point(217, 19)
        Me.ListB.Name = "ListB"
        Me.ListB.Size = New System.Drawing.Size(162, 82)
        Me.ListB.TabIndex = 157
        Me.ListB.Visible = False
        '
        'Lpath
        '
        Me.Lpath.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lpath.Location = New System.Drawing.Point(160, 78)
        Me.Lpath.Name = "Lpath"
        Me.Lpath.ReadOnly = True
        Me.Lpath.Size = New System.Drawing.Size(246, 23)
        Me.Lpath.TabIndex = 157
        Me.ToolTip.SetToolTip(Me.Lpath, "Path ")
        '
        'Llocation
        '
        Me.Llocation.AutoSize = True
        Me.Llocation.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Llocation.Location = New System.Drawing.Point(111, 80)
        Me.Llocation.Name = "Llocation"
        Me.Llocation.Size = New System.Drawing.Size(36, 18)
        Me.Llocation.TabIndex = 156
        Me.Llocation.Text = "Path"
        '
        'lName
        '
        Me.lName.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lName.Location = New System.Drawing.Point(111, 19)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(295, 27)
        Me.lName.TabIndex = 155
        Me.lName.Text = "Name"
        Me.ToolTip.SetToolTip(Me.lName, "Item name")
        '
        'lffsize
        '
        Me.lffsize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lffsize.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lffsize.Location = New System.Drawing.Point(64, 117)
        Me.lffsize.Name = "lffsize"
        Me.lffsize.Size = New System.Drawing.Size(342, 19)
        Me.lffsize.TabIndex = 154
        Me.lffsize.Text = "0"
        Me.ToolTip.SetToolTip(Me.lffsize, "Total size of the current items")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 117)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 19)
        Me.Label8.TabIndex = 153
        Me.Label8.Text = "Size"
        '
        'ldrtpic
        '
        Me.ldrtpic.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ldrtpic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ldrtpic.Location = New System.Drawing.Point(10, 19)
        Me.ldrtpic.Name = "ldrtpic"
        Me.ldrtpic.Size = New System.Drawing.Size(95, 86)
        Me.ldrtpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ldrtpic.TabIndex = 152
        Me.ldrtpic.TabStop = False
        Me.ToolTip.SetToolTip(Me.ldrtpic, "Identificational picture")
        '
        'x
        '
        Me.x.Location = New System.Drawing.Point(194, 5)
        Me.x.Name = "x"
        Me.x.Size = New System.Drawing.Size(100, 20)
        Me.x.TabIndex = 159
        Me.x.Visible = False
        '
        'chkReadOnly
        '
        Me.chkReadOnly.AutoSize = True
        Me.chkReadOnly.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkReadOnly.Location = New System.Drawing.Point(113, 26)
        Me.chkReadOnly.Name = "chkReadOnly"
        Me.chkReadOnly.Size = New System.Drawing.Size(91, 17)
        Me.chkReadOnly.TabIndex = 3
        Me.chkReadOnly.Text = "As Read Only"
        Me.chkReadOnly.UseVisualStyleBackColor = True
        '
        'chkSystem
        '
        Me.chkSystem.AutoSize = True
        Me.chkSystem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkSystem.Location = New System.Drawing.Point(225, 26)
        Me.chkSystem.Name = "chkSystem"
        Me.chkSystem.Size = New System.Drawing.Size(75, 17)
        Me.chkSystem.TabIndex = 2
        Me.chkSystem.Text = "As System"
        Me.chkSystem.UseVisualStyleBackColor = True
        '
        'Gattributes
        '
        Me.Gattributes.Controls.Add(Me.chkReadOnly)
        Me.Gattributes.Controls.Add(Me.chkSystem)
        Me.Gattributes.Controls.Add(Me.ChkHidden)
        Me.Gattributes.Controls.Add(Me.Label4)
        Me.Gattributes.Location = New System.Drawing.Point(6, 187)
        Me.Gattributes.Name = "Gattributes"
        Me.Gattributes.Size = New System.Drawing.Size(410, 75)
        Me.Gattributes.TabIndex = 166
        Me.Gattributes.TabStop = False
        Me.Gattributes.Text = "Atributes"
        '
        'ChkHidden
        '
        Me.ChkHidden.AutoSize = True
        Me.ChkHidden.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkHidden.Location = New System.Drawing.Point(17, 26)
        Me.ChkHidden.Name = "ChkHidden"
        Me.ChkHidden.Size = New System.Drawing.Size(75, 17)
        Me.ChkHidden.TabIndex = 1
        Me.ChkHidden.Text = "As Hidden"
        Me.ChkHidden.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(4, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(307, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Hidden/System files and folders will not inflict your search result."
        '
        'tupdate
        '
        Me.tupdate.Interval = 5
        '
        'blength
        '
        Me.blength.Location = New System.Drawing.Point(119, 377)
        Me.blength.Name = "blength"
        Me.blength.Size = New System.Drawing.Size(85, 27)
        Me.blength.TabIndex = 167
        Me.blength.Text = "length"
        Me.blength.UseVisualStyleBackColor = True
        Me.blength.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 19)
        Me.Label3.TabIndex = 154
        Me.Label3.Text = "Modified"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 19)
        Me.Label2.TabIndex = 153
        Me.Label2.Text = "Accessed"
        '
        'BHelp
        '
        Me.BHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BHelp.Location = New System.Drawing.Point(4, 377)
        Me.BHelp.Name = "BHelp"
        Me.BHelp.Size = New System.Drawing.Size(75, 25)
        Me.BHelp.TabIndex = 164
        Me.BHelp.Text = "&Help"
        Me.ToolTip.SetToolTip(Me.BHelp, "Get the help")
        Me.BHelp.UseVisualStyleBackColor = True
        '
        'Bclose
        '
        Me.Bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Bclose.Location = New System.Drawing.Point(264, 377)
        Me.Bclose.Name = "Bclose"
        Me.Bclose.Size = New System.Drawing.Size(75, 25)
        Me.Bclose.TabIndex = 163
        Me.Bclose.Text = "&Close"
        Me.ToolTip.SetToolTip(Me.Bclose, "Close")
        Me.Bclose.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 19)
        Me.Label1.TabIndex = 152
        Me.Label1.Text = "Created"
        '
        'Bsave
        '
        Me.Bsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsave.Location = New System.Drawing.Point(341, 377)
        Me.Bsave.Name = "Bsave"
        Me.Bsave.Size = New System.Drawing.Size(75, 25)
        Me.Bsave.TabIndex = 162
        Me.Bsave.Text = "&Save"
        Me.ToolTip.SetToolTip(Me.Bsave, "Save Attributes")
        Me.Bsave.UseVisualStyleBackColor = True
        '
        'sys
        '
        Me.sys.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sys.Location = New System.Drawing.Point(302, 5)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(30, 23)
        Me.sys.TabIndex = 161
        Me.sys.Text = "test"
        Me.sys.UseVisualStyleBackColor = False
        Me.sys.Visible = False
        '
        'y
        '
        Me.y.Location = New System.Drawing.Point(88, 5)
        Me.y.Name = "y"
        Me.y.Size = New System.Drawing.Size(100, 20)
        Me.y.TabIndex = 160
        Me.y.Visible = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackgroundImage = My.Resources.Resources.Bclose
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(395, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(21, 21)
        Me.Button1.TabIndex = 158
        Me.Button1.TabStop = False
        Me.ToolTip.SetToolTip(Me.Button1, "Close")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lTitle
        '
        Me.lTitle.AutoSize = True
        Me.lTitle.BackColor = System.Drawing.Color.Transparent
        Me.lTitle.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTitle.Location = New System.Drawing.Point(3, 5)
        Me.lTitle.Name = "lTitle"
        Me.lTitle.Size = New System.Drawing.Size(83, 18)
        Me.lTitle.TabIndex = 157
        Me.lTitle.Text = "Properties"
        '
        'lfileacced
        '
        Me.lfileacced.AutoSize = True
        Me.lfileacced.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lfileacced.Location = New System.Drawing.Point(94, 48)
        Me.lfileacced.Name = "lfileacced"
        Me.lfileacced.Size = New System.Drawing.Size(58, 13)
        Me.lfileacced.TabIndex = 150
        Me.lfileacced.Text = "Free Space"
        Me.ToolTip.SetToolTip(Me.lfileacced, "Date accessed")
        '
        'lfilecreated
        '
        Me.lfilecreated.AutoSize = True
        Me.lfilecreated.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lfilecreated.Location = New System.Drawing.Point(94, 23)
        Me.lfilecreated.Name = "lfilecreated"
        Me.lfilecreated.Size = New System.Drawing.Size(58, 13)
        Me.lfilecreated.TabIndex = 148
        Me.lfilecreated.Text = "Free Space"
        Me.ToolTip.SetToolTip(Me.lfilecreated, "Date created")
        '
        'lfilemodfy
        '
        Me.lfilemodfy.AutoSize = True
        Me.lfilemodfy.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lfilemodfy.Location = New System.Drawing.Point(94, 73)
        Me.lfilemodfy.Name = "lfilemodfy"
        Me.lfilemodfy.Size = New System.Drawing.Size(58, 13)
        Me.lfilemodfy.TabIndex = 151
        Me.lfilemodfy.Text = "Free Space"
        Me.ToolTip.SetToolTip(Me.lfilemodfy, "Date Modified")
        '
        'GDates
        '
        Me.GDates.Controls.Add(Me.Label3)
        Me.GDates.Controls.Add(Me.Label2)
        Me.GDates.Controls.Add(Me.Label1)
        Me.GDates.Controls.Add(Me.lfileacced)
        Me.GDates.Controls.Add(Me.lfilecreated)
        Me.GDates.Controls.Add(Me.lfilemodfy)
        Me.GDates.Location = New System.Drawing.Point(6, 268)
        Me.GDates.Name = "GDates"
        Me.GDates.Size = New System.Drawing.Size(410, 103)
        Me.GDates.TabIndex = 165
        Me.GDates.TabStop = False
        Me.GDates.Text = "Dates"
        '
        'BackgroundSearch
        '
        Me.BackgroundSearch.WorkerReportsProgress = True
        Me.BackgroundSearch.WorkerSupportsCancellation = True
        '
        'fproperties
        '
        Me.AcceptButton = Me.Bsave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancelButton = Me.Bclose
        Me.ClientSize = New System.Drawing.Size(418, 409)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.x)
        Me.Controls.Add(Me.Gattributes)
        Me.Controls.Add(Me.blength)
        Me.Controls.Add(Me.BHelp)
        Me.Controls.Add(Me.Bclose)
        Me.Controls.Add(Me.Bsave)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.y)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lTitle)
        Me.Controls.Add(Me.GDates)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fproperties"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ldrtpic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gattributes.ResumeLayout(False)
        Me.Gattributes.PerformLayout()
        Me.GDates.ResumeLayout(False)
        Me.GDates.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ltype As System.Windows.Forms.Label
    Friend WithEvents ListB As System.Windows.Forms.ListBox
    Friend WithEvents Lpath As System.Windows.Forms.TextBox
    Friend WithEvents Llocation As System.Windows.Forms.Label
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents lffsize As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ldrtpic As System.Windows.Forms.PictureBox
    Friend WithEvents x As System.Windows.Forms.TextBox
    Friend WithEvents chkReadOnly As System.Windows.Forms.CheckBox
    Friend WithEvents chkSystem As System.Windows.Forms.CheckBox
    Friend WithEvents Gattributes As System.Windows.Forms.GroupBox
    Friend WithEvents ChkHidden As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tupdate As System.Windows.Forms.Timer
    Friend WithEvents blength As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BHelp As System.Windows.Forms.Button
    Friend WithEvents Bclose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Bsave As System.Windows.Forms.Button
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents y As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lTitle As System.Windows.Forms.Label
    Friend WithEvents lfileacced As System.Windows.Forms.Label
    Friend WithEvents lfilecreated As System.Windows.Forms.Label
    Friend WithEvents lfilemodfy As System.Windows.Forms.Label
    Friend WithEvents GDates As System.Windows.Forms.GroupBox
    Friend WithEvents BackgroundSearch As System.ComponentModel.BackgroundWorker
End Class
