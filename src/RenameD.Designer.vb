<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RenameD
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RenameD))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.tnewname = New System.Windows.Forms.TextBox
        Me.lfoD = New System.Windows.Forms.Label
        Me.texten = New System.Windows.Forms.TextBox
        Me.tpath = New System.Windows.Forms.TextBox
        Me.tparent = New System.Windows.Forms.TextBox
        Me.y = New System.Windows.Forms.TextBox
        Me.x = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(268, 62)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(68, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "&Ok"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button6.Location = New System.Drawing.Point(339, 62)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(68, 23)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "&Cancel"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(4, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(82, 18)
        Me.Label9.TabIndex = 83
        Me.Label9.Text = "Rename a "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(4, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 16)
        Me.Label12.TabIndex = 84
        Me.Label12.Text = "Enter new name"
        '
        'tnewname
        '
        Me.tnewname.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnewname.Location = New System.Drawing.Point(110, 32)
        Me.tnewname.Name = "tnewname"
        Me.tnewname.Size = New System.Drawing.Size(294, 21)
        Me.tnewname.TabIndex = 1
        '
        'lfoD
        '
        Me.lfoD.AutoSize = True
        Me.lfoD.BackColor = System.Drawing.Color.Transparent
        Me.lfoD.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lfoD.Location = New System.Drawing.Point(83, 5)
        Me.lfoD.Name = "lfoD"
        Me.lfoD.Size = New System.Drawing.Size(54, 18)
        Me.lfoD.TabIndex = 85
        Me.lfoD.Text = "Folder"
        '
        'texten
        '
        Me.texten.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texten.Location = New System.Drawing.Point(155, 2)
        Me.texten.Name = "texten"
        Me.texten.Size = New System.Drawing.Size(134, 21)
        Me.texten.TabIndex = 86
        Me.texten.TabStop = False
        Me.texten.Visible = False
        '
        'tpath
        '
        Me.tpath.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpath.Location = New System.Drawing.Point(7, 51)
        Me.tpath.Name = "tpath"
        Me.tpath.Size = New System.Drawing.Size(178, 21)
        Me.tpath.TabIndex = 87
        Me.tpath.TabStop = False
        Me.tpath.Visible = False
        '
        'tparent
        '
        Me.tparent.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tparent.Location = New System.Drawing.Point(7, 70)
        Me.tparent.Name = "tparent"
        Me.tparent.Size = New System.Drawing.Size(178, 21)
        Me.tparent.TabIndex = 88
        Me.tparent.TabStop = False
        Me.tparent.Visible = False
        '
        'y
        '
        Me.y.Location = New System.Drawing.Point(318, 3)
        Me.y.Name = "y"
        Me.y.Size = New System.Drawing.Size(18, 20)
        Me.y.TabIndex = 102
        Me.y.Visible = False
        '
        'x
        '
        Me.x.Location = New System.Drawing.Point(304, 2)
        Me.x.Name = "x"
        Me.x.Size = New System.Drawing.Size(10, 20)
        Me.x.TabIndex = 101
        Me.x.Visible = False
        '
        'sys
        '
        Me.sys.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sys.Location = New System.Drawing.Point(339, 5)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(32, 23)
        Me.sys.TabIndex = 103
        Me.sys.Text = "test"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'RenameD
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancelButton = Me.Button6
        Me.ClientSize = New System.Drawing.Size(413, 90)
        Me.ControlBox = False
        Me.Controls.Add(Me.y)
        Me.Controls.Add(Me.x)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.tparent)
        Me.Controls.Add(Me.tpath)
        Me.Controls.Add(Me.texten)
        Me.Controls.Add(Me.lfoD)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.tnewname)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RenameD"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tnewname As System.Windows.Forms.TextBox
    Friend WithEvents lfoD As System.Windows.Forms.Label
    Friend WithEvents texten As System.Windows.Forms.TextBox
    Friend WithEvents tpath As System.Windows.Forms.TextBox
    Friend WithEvents tparent As System.Windows.Forms.TextBox
    Friend WithEvents y As System.Windows.Forms.TextBox
    Friend WithEvents x As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
End Class
