<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutBox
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
        Me.name_program = New System.Windows.Forms.Label()
        Me.version_program = New System.Windows.Forms.Label()
        Me.sluiten_b = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'name_program
        '
        Me.name_program.AutoSize = True
        Me.name_program.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.name_program.Location = New System.Drawing.Point(12, 15)
        Me.name_program.Name = "name_program"
        Me.name_program.Size = New System.Drawing.Size(69, 26)
        Me.name_program.TabIndex = 0
        Me.name_program.Text = "Label1"
        '
        'version_program
        '
        Me.version_program.AutoSize = True
        Me.version_program.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.version_program.Location = New System.Drawing.Point(14, 52)
        Me.version_program.Name = "version_program"
        Me.version_program.Size = New System.Drawing.Size(50, 19)
        Me.version_program.TabIndex = 1
        Me.version_program.Text = "Label2"
        '
        'sluiten_b
        '
        Me.sluiten_b.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sluiten_b.Location = New System.Drawing.Point(182, 88)
        Me.sluiten_b.Name = "sluiten_b"
        Me.sluiten_b.Size = New System.Drawing.Size(90, 30)
        Me.sluiten_b.TabIndex = 2
        Me.sluiten_b.Text = "Sluiten"
        Me.sluiten_b.UseVisualStyleBackColor = True
        '
        'AboutBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 130)
        Me.Controls.Add(Me.sluiten_b)
        Me.Controls.Add(Me.version_program)
        Me.Controls.Add(Me.name_program)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutBox"
        Me.ShowInTaskbar = False
        Me.Text = "Info"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents name_program As System.Windows.Forms.Label
    Friend WithEvents version_program As System.Windows.Forms.Label
    Friend WithEvents sluiten_b As System.Windows.Forms.Button
End Class
