<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BigForm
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
        Me.BigLab_hr = New System.Windows.Forms.Label()
        Me.Biglab_mn = New System.Windows.Forms.Label()
        Me.Biglab_se = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.counter2 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'BigLab_hr
        '
        Me.BigLab_hr.AutoSize = True
        Me.BigLab_hr.Font = New System.Drawing.Font("Calibri", 80.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BigLab_hr.Location = New System.Drawing.Point(136, 87)
        Me.BigLab_hr.Name = "BigLab_hr"
        Me.BigLab_hr.Size = New System.Drawing.Size(163, 131)
        Me.BigLab_hr.TabIndex = 0
        Me.BigLab_hr.Text = "00"
        '
        'Biglab_mn
        '
        Me.Biglab_mn.AutoSize = True
        Me.Biglab_mn.Font = New System.Drawing.Font("Calibri", 80.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Biglab_mn.Location = New System.Drawing.Point(395, 87)
        Me.Biglab_mn.Name = "Biglab_mn"
        Me.Biglab_mn.Size = New System.Drawing.Size(163, 131)
        Me.Biglab_mn.TabIndex = 1
        Me.Biglab_mn.Text = "00"
        '
        'Biglab_se
        '
        Me.Biglab_se.AutoSize = True
        Me.Biglab_se.Font = New System.Drawing.Font("Calibri", 80.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Biglab_se.Location = New System.Drawing.Point(654, 87)
        Me.Biglab_se.Name = "Biglab_se"
        Me.Biglab_se.Size = New System.Drawing.Size(163, 131)
        Me.Biglab_se.TabIndex = 2
        Me.Biglab_se.Text = "00"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 80.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(305, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 131)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = ":"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 80.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(564, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 131)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = ":"
        '
        'counter2
        '
        Me.counter2.Interval = 1000
        '
        'BigForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(948, 417)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Biglab_se)
        Me.Controls.Add(Me.Biglab_mn)
        Me.Controls.Add(Me.BigLab_hr)
        Me.Name = "BigForm"
        Me.Text = "Form4"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BigLab_hr As Label
    Friend WithEvents Biglab_mn As Label
    Friend WithEvents Biglab_se As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents counter2 As Timer
End Class
