<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fextension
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fextension))
        Me.bOK = New System.Windows.Forms.Button()
        Me.bcan = New System.Windows.Forms.Button()
        Me.ltitle = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tInput = New System.Windows.Forms.TextBox()
        Me.y = New System.Windows.Forms.TextBox()
        Me.x = New System.Windows.Forms.TextBox()
        Me.sys = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'bOK
        '
        Me.bOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOK.Location = New System.Drawing.Point(131, 61)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(68, 23)
        Me.bOK.TabIndex = 2
        Me.bOK.Text = "&OK"
        Me.bOK.UseVisualStyleBackColor = True
        '
        'bcan
        '
        Me.bcan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bcan.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bcan.Location = New System.Drawing.Point(202, 61)
        Me.bcan.Name = "bcan"
        Me.bcan.Size = New System.Drawing.Size(68, 23)
        Me.bcan.TabIndex = 3
        Me.bcan.Text = "&Cancel"
        Me.bcan.UseVisualStyleBackColor = True
        '
        'ltitle
        '
        Me.ltitle.AutoSize = True
        Me.ltitle.BackColor = System.Drawing.Color.Transparent
        Me.ltitle.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ltitle.Location = New System.Drawing.Point(5, 4)
        Me.ltitle.Name = "ltitle"
        Me.ltitle.Size = New System.Drawing.Size(121, 18)
        Me.ltitle.TabIndex = 92
        Me.ltitle.Text = "Add a extension"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 33)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(121, 16)
        Me.Label12.TabIndex = 93
        Me.Label12.Text = "Enter the extension"
        '
        'tInput
        '
        Me.tInput.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tInput.Location = New System.Drawing.Point(131, 29)
        Me.tInput.Name = "tInput"
        Me.tInput.Size = New System.Drawing.Size(139, 21)
        Me.tInput.TabIndex = 1
        '
        'y
        '
        Me.y.Location = New System.Drawing.Point(217, 2)
        Me.y.Name = "y"
        Me.y.Size = New System.Drawing.Size(18, 20)
        Me.y.TabIndex = 99
        Me.y.Visible = False
        '
        'x
        '
        Me.x.Location = New System.Drawing.Point(203, 1)
        Me.x.Name = "x"
        Me.x.Size = New System.Drawing.Size(10, 20)
        Me.x.TabIndex = 98
        Me.x.Visible = False
        '
        'sys
        '
        Me.sys.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sys.Location = New System.Drawing.Point(238, 4)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(32, 23)
        Me.sys.TabIndex = 100
        Me.sys.Text = "test"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'fextension
        '
        Me.AcceptButton = Me.bOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancelButton = Me.bcan
        Me.ClientSize = New System.Drawing.Size(274, 90)
        Me.ControlBox = False
        Me.Controls.Add(Me.y)
        Me.Controls.Add(Me.x)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.bOK)
        Me.Controls.Add(Me.bcan)
        Me.Controls.Add(Me.ltitle)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.tInput)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fextension"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bOK As System.Windows.Forms.Button
    Friend WithEvents bcan As System.Windows.Forms.Button
    Friend WithEvents ltitle As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tInput As System.Windows.Forms.TextBox
    Friend WithEvents y As System.Windows.Forms.TextBox
    Friend WithEvents x As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
End Class
