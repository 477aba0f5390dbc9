<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fWizard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fWizard))
        Me.chkwarning = New System.Windows.Forms.CheckBox
        Me.x = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.y = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.bsearch = New System.Windows.Forms.Button
        Me.bcustom = New System.Windows.Forms.Button
        Me.bhelp = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'chkwarning
        '
        Me.chkwarning.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkwarning.AutoSize = True
        Me.chkwarning.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkwarning.ForeColor = System.Drawing.Color.White
        Me.chkwarning.Location = New System.Drawing.Point(4, 164)
        Me.chkwarning.Name = "chkwarning"
        Me.chkwarning.Size = New System.Drawing.Size(158, 17)
        Me.chkwarning.TabIndex = 161
        Me.chkwarning.Text = "Don't show this dialog again"
        Me.chkwarning.UseVisualStyleBackColor = True
        '
        'x
        '
        Me.x.Location = New System.Drawing.Point(302, 9)
        Me.x.Name = "x"
        Me.x.Size = New System.Drawing.Size(14, 20)
        Me.x.TabIndex = 154
        Me.x.Visible = False
        '
        'sys
        '
        Me.sys.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sys.Location = New System.Drawing.Point(266, 7)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(30, 23)
        Me.sys.TabIndex = 156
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
        Me.Label1.Location = New System.Drawing.Point(1, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(253, 18)
        Me.Label1.TabIndex = 152
        Me.Label1.Text = "Quick wizard : Alrotro PathFinder"
        '
        'y
        '
        Me.y.Location = New System.Drawing.Point(228, 7)
        Me.y.Name = "y"
        Me.y.Size = New System.Drawing.Size(17, 20)
        Me.y.TabIndex = 155
        Me.y.Visible = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackgroundImage = Global.SollaTec.My.Resources.Resources.Bclose
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(414, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(21, 21)
        Me.Button1.TabIndex = 153
        Me.Button1.TabStop = False
        Me.ToolTip.SetToolTip(Me.Button1, "Close")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'bsearch
        '
        Me.bsearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bsearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bsearch.Location = New System.Drawing.Point(30, 50)
        Me.bsearch.Name = "bsearch"
        Me.bsearch.Size = New System.Drawing.Size(77, 70)
        Me.bsearch.TabIndex = 162
        Me.ToolTip.SetToolTip(Me.bsearch, "Start searching files and folders." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Also you can right click on any fold" & _
                "er or drive by selecting" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "'Search with PathFinder', you can search in" & _
                " that path.")
        Me.bsearch.UseVisualStyleBackColor = True
        '
        'bcustom
        '
        Me.bcustom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bcustom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bcustom.Location = New System.Drawing.Point(177, 50)
        Me.bcustom.Name = "bcustom"
        Me.bcustom.Size = New System.Drawing.Size(77, 70)
        Me.bcustom.TabIndex = 163
        Me.ToolTip.SetToolTip(Me.bcustom, "You can change your file types(extensions) wich comes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "under searching" & _
                " categories.")
        Me.bcustom.UseVisualStyleBackColor = True
        '
        'bhelp
        '
        Me.bhelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bhelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bhelp.Location = New System.Drawing.Point(324, 50)
        Me.bhelp.Name = "bhelp"
        Me.bhelp.Size = New System.Drawing.Size(77, 70)
        Me.bhelp.TabIndex = 164
        Me.ToolTip.SetToolTip(Me.bhelp, "Get more tips and learn about Alrotro PathFinder." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You can get the maximum u" & _
                "sage if you follow help documentation.")
        Me.bhelp.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(-12, 122)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 32)
        Me.Label8.TabIndex = 165
        Me.Label8.Text = "Start searching"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(121, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(189, 32)
        Me.Label2.TabIndex = 166
        Me.Label2.Text = "Customize search file types"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(282, 122)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 32)
        Me.Label3.TabIndex = 167
        Me.Label3.Text = "Get the help"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGreen
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(437, 193)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.bhelp)
        Me.Controls.Add(Me.bcustom)
        Me.Controls.Add(Me.bsearch)
        Me.Controls.Add(Me.chkwarning)
        Me.Controls.Add(Me.x)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.y)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fWizard"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkwarning As System.Windows.Forms.CheckBox
    Friend WithEvents x As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents y As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents bsearch As System.Windows.Forms.Button
    Friend WithEvents bcustom As System.Windows.Forms.Button
    Friend WithEvents bhelp As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
