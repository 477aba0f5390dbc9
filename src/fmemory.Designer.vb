<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmemory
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmemory))
        Me.x = New System.Windows.Forms.TextBox()
        Me.sys = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.y = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BHelp = New System.Windows.Forms.Button()
        Me.Bclose = New System.Windows.Forms.Button()
        Me.Bsave = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkwarning = New System.Windows.Forms.CheckBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'x
        '
        Me.x.Location = New System.Drawing.Point(302, 8)
        Me.x.Name = "x"
        Me.x.Size = New System.Drawing.Size(14, 20)
        Me.x.TabIndex = 143
        Me.x.Visible = False
        '
        'sys
        '
        Me.sys.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sys.Location = New System.Drawing.Point(266, 6)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(30, 23)
        Me.sys.TabIndex = 145
        Me.sys.Text = "test"
        Me.sys.UseVisualStyleBackColor = False
        Me.sys.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(1, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(329, 18)
        Me.Label1.TabIndex = 141
        Me.Label1.Text = "Reading inside the files : Alrotro PathFinder"
        '
        'y
        '
        Me.y.Location = New System.Drawing.Point(228, 6)
        Me.y.Name = "y"
        Me.y.Size = New System.Drawing.Size(17, 20)
        Me.y.TabIndex = 144
        Me.y.Visible = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackgroundImage = Global.SollaTec.My.Resources.Resources.Bclose
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(445, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(21, 21)
        Me.Button1.TabIndex = 142
        Me.Button1.TabStop = False
        Me.ToolTip.SetToolTip(Me.Button1, "Close")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BHelp
        '
        Me.BHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BHelp.ForeColor = System.Drawing.Color.Black
        Me.BHelp.Location = New System.Drawing.Point(4, 154)
        Me.BHelp.Name = "BHelp"
        Me.BHelp.Size = New System.Drawing.Size(75, 25)
        Me.BHelp.TabIndex = 149
        Me.BHelp.Text = "&Help"
        Me.ToolTip.SetToolTip(Me.BHelp, "Get the help")
        Me.BHelp.UseVisualStyleBackColor = True
        '
        'Bclose
        '
        Me.Bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Bclose.ForeColor = System.Drawing.Color.Black
        Me.Bclose.Location = New System.Drawing.Point(279, 154)
        Me.Bclose.Name = "Bclose"
        Me.Bclose.Size = New System.Drawing.Size(75, 25)
        Me.Bclose.TabIndex = 148
        Me.Bclose.Text = "&Cancel"
        Me.ToolTip.SetToolTip(Me.Bclose, "Cancel read file content")
        Me.Bclose.UseVisualStyleBackColor = True
        '
        'Bsave
        '
        Me.Bsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsave.ForeColor = System.Drawing.Color.Black
        Me.Bsave.Location = New System.Drawing.Point(360, 154)
        Me.Bsave.Name = "Bsave"
        Me.Bsave.Size = New System.Drawing.Size(106, 25)
        Me.Bsave.TabIndex = 147
        Me.Bsave.Text = "C&ontinue"
        Me.ToolTip.SetToolTip(Me.Bsave, "Continue read file content")
        Me.Bsave.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(3, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(462, 75)
        Me.Label8.TabIndex = 150
        Me.Label8.Text = resources.GetString("Label8.Text")
        '
        'chkwarning
        '
        Me.chkwarning.AutoSize = True
        Me.chkwarning.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkwarning.ForeColor = System.Drawing.Color.White
        Me.chkwarning.Location = New System.Drawing.Point(6, 131)
        Me.chkwarning.Name = "chkwarning"
        Me.chkwarning.Size = New System.Drawing.Size(270, 17)
        Me.chkwarning.TabIndex = 151
        Me.chkwarning.Text = "Don't show this dialog again and ignore this warning"
        Me.chkwarning.UseVisualStyleBackColor = True
        '
        'fmemory
        '
        Me.AcceptButton = Me.Bclose
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGreen
        Me.CancelButton = Me.Bclose
        Me.ClientSize = New System.Drawing.Size(468, 191)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkwarning)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.BHelp)
        Me.Controls.Add(Me.Bclose)
        Me.Controls.Add(Me.Bsave)
        Me.Controls.Add(Me.x)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.y)
        Me.Controls.Add(Me.Button1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fmemory"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents x As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents y As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BHelp As System.Windows.Forms.Button
    Friend WithEvents Bclose As System.Windows.Forms.Button
    Friend WithEvents Bsave As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkwarning As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
