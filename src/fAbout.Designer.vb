<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fAbout
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
   
    <System.Diagnostics.DebuggerNoNUserCode()> _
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fAbout))
        Me.ldescr = New System.Windows.Forms.Label
        Me.lversion = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button2 = New System.Windows.Forms.Button
        Me.bclose = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.tmem = New System.Windows.Forms.Timer(Me.components)
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lmem = New System.Windows.Forms.Label
        Me.lauthor = New System.Windows.Forms.Label
        Me.lpname = New System.Windows.Forms.Label
        Me.lcopyr = New System.Windows.Forms.Label
        Me.picon = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.sys = New System.Windows.Forms.Button
        Me.y = New System.Windows.Forms.TextBox
        Me.x = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.picon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ldescr
        '
        Me.ldescr.BackColor = System.Drawing.Color.Transparent
        Me.ldescr.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldescr.Location = New System.Drawing.Point(83, 72)
        Me.ldescr.Name = "ldescr"
        Me.ldescr.Size = New System.Drawing.Size(310, 25)
        Me.ldescr.TabIndex = 199
        Me.ldescr.Text = "ldescriptin"
        '
        'lversion
        '
        Me.lversion.AutoSize = True
        Me.lversion.BackColor = System.Drawing.Color.Transparent
        Me.lversion.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lversion.Location = New System.Drawing.Point(99, 140)
        Me.lversion.Name = "lversion"
        Me.lversion.Size = New System.Drawing.Size(44, 15)
        Me.lversion.TabIndex = 197
        Me.lversion.Text = "Vesion"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(10, 177)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 15)
        Me.Label12.TabIndex = 196
        Me.Label12.Text = "Deployment"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 15)
        Me.Label2.TabIndex = 198
        Me.Label2.Text = "Version"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(331, 217)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 179
        Me.Button2.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.Button2, "Accept")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = Global.SollaTec.My.Resources.Resources.Bclose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(387, 3)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(21, 21)
        Me.bclose.TabIndex = 180
        Me.ToolTip1.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(99, 177)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(185, 15)
        Me.Label14.TabIndex = 195
        Me.Label14.Text = ": From 22:01:2008 to 16:07:2009"
        '
        'tmem
        '
        Me.tmem.Enabled = True
        Me.tmem.Interval = 1000
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(10, 158)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(87, 15)
        Me.Label15.TabIndex = 194
        Me.Label15.Text = "Memory usage"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(10, 122)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 15)
        Me.Label16.TabIndex = 193
        Me.Label16.Text = "Author"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(10, 104)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(84, 15)
        Me.Label17.TabIndex = 192
        Me.Label17.Text = "Product Name"
        '
        'lmem
        '
        Me.lmem.AutoSize = True
        Me.lmem.BackColor = System.Drawing.Color.Transparent
        Me.lmem.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lmem.Location = New System.Drawing.Point(99, 158)
        Me.lmem.Name = "lmem"
        Me.lmem.Size = New System.Drawing.Size(84, 15)
        Me.lmem.TabIndex = 191
        Me.lmem.Text = "Menory usage"
        '
        'lauthor
        '
        Me.lauthor.AutoSize = True
        Me.lauthor.BackColor = System.Drawing.Color.Transparent
        Me.lauthor.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lauthor.Location = New System.Drawing.Point(99, 122)
        Me.lauthor.Name = "lauthor"
        Me.lauthor.Size = New System.Drawing.Size(118, 15)
        Me.lauthor.TabIndex = 190
        Me.lauthor.Text = ": J. Doe"
        '
        'lpname
        '
        Me.lpname.AutoSize = True
        Me.lpname.BackColor = System.Drawing.Color.Transparent
        Me.lpname.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lpname.Location = New System.Drawing.Point(99, 104)
        Me.lpname.Name = "lpname"
        Me.lpname.Size = New System.Drawing.Size(84, 15)
        Me.lpname.TabIndex = 189
        Me.lpname.Text = "Product Name"
        '
        'lcopyr
        '
        Me.lcopyr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lcopyr.AutoSize = True
        Me.lcopyr.BackColor = System.Drawing.Color.Transparent
        Me.lcopyr.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcopyr.Location = New System.Drawing.Point(2, 225)
        Me.lcopyr.Name = "lcopyr"
        Me.lcopyr.Size = New System.Drawing.Size(57, 14)
        Me.lcopyr.TabIndex = 188
        Me.lcopyr.Text = "Copyright"
        '
        'picon
        '
        Me.picon.BackColor = System.Drawing.Color.Transparent
        Me.picon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picon.Location = New System.Drawing.Point(19, 34)
        Me.picon.Name = "picon"
        Me.picon.Size = New System.Drawing.Size(59, 46)
        Me.picon.TabIndex = 187
        Me.picon.TabStop = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Brush Script MT", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(78, 34)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(133, 46)
        Me.Label10.TabIndex = 185
        Me.Label10.Text = "Alrotro"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(206, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 24)
        Me.Label11.TabIndex = 186
        Me.Label11.Text = "PathFinder"
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(351, 5)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(30, 23)
        Me.sys.TabIndex = 184
        Me.sys.Text = "test"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'y
        '
        Me.y.Location = New System.Drawing.Point(248, 0)
        Me.y.Name = "y"
        Me.y.Size = New System.Drawing.Size(100, 20)
        Me.y.TabIndex = 183
        Me.y.Visible = False
        '
        'x
        '
        Me.x.Location = New System.Drawing.Point(142, 0)
        Me.x.Name = "x"
        Me.x.Size = New System.Drawing.Size(100, 20)
        Me.x.TabIndex = 182
        Me.x.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 18)
        Me.Label1.TabIndex = 181
        Me.Label1.Text = "About"
        '
        'fAbout
        '
        Me.AcceptButton = Me.Button2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancelButton = Me.bclose
        Me.ClientSize = New System.Drawing.Size(413, 248)
        Me.ControlBox = False
        Me.Controls.Add(Me.ldescr)
        Me.Controls.Add(Me.lversion)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lmem)
        Me.Controls.Add(Me.lauthor)
        Me.Controls.Add(Me.lpname)
        Me.Controls.Add(Me.lcopyr)
        Me.Controls.Add(Me.picon)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.y)
        Me.Controls.Add(Me.x)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.bclose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fAbout"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.picon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ldescr As System.Windows.Forms.Label
    Friend WithEvents lversion As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tmem As System.Windows.Forms.Timer
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lmem As System.Windows.Forms.Label
    Friend WithEvents lauthor As System.Windows.Forms.Label
    Friend WithEvents lpname As System.Windows.Forms.Label
    Friend WithEvents lcopyr As System.Windows.Forms.Label
    Friend WithEvents picon As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents y As System.Windows.Forms.TextBox
    Friend WithEvents x As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
