<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fadd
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
        Me.tend = New System.Windows.Forms.Timer(Me.components)
        Me.lstatus = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'tend
        '
        Me.tend.Interval = 1000
        '
        'lstatus
        '
        Me.lstatus.BackColor = System.Drawing.Color.Transparent
        Me.lstatus.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstatus.Location = New System.Drawing.Point(9, 4)
        Me.lstatus.Name = "lstatus"
        Me.lstatus.Size = New System.Drawing.Size(239, 20)
        Me.lstatus.TabIndex = 0
        Me.lstatus.Text = "Loading results..."
        Me.lstatus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Fadd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(260, 26)
        Me.ControlBox = False
        Me.Controls.Add(Me.lstatus)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Fadd"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tend As System.Windows.Forms.Timer
    Friend WithEvents lstatus As System.Windows.Forms.Label
End Class
