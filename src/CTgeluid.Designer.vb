<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CTgeluid
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTgeluid))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SoundBox1 = New System.Windows.Forms.ListBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.name_music = New System.Windows.Forms.Label()
        Me.start_stop = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.annuleren_s = New System.Windows.Forms.Button()
        Me.opslaan_s = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.name_music_now = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SoundBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 76)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 161)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Alarm melodie beschikbaar :"
        '
        'SoundBox1
        '
        Me.SoundBox1.FormattingEnabled = True
        Me.SoundBox1.ItemHeight = 19
        Me.SoundBox1.Items.AddRange(New Object() {"ambient", "heavy", "kerkklok", "luchtalarm", "piano", "sms"})
        Me.SoundBox1.Location = New System.Drawing.Point(11, 24)
        Me.SoundBox1.Name = "SoundBox1"
        Me.SoundBox1.Size = New System.Drawing.Size(302, 118)
        Me.SoundBox1.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.name_music)
        Me.GroupBox2.Controls.Add(Me.start_stop)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 243)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 95)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Test alarm melodie"
        '
        'name_music
        '
        Me.name_music.AutoSize = True
        Me.name_music.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.name_music.Location = New System.Drawing.Point(142, 20)
        Me.name_music.Name = "name_music"
        Me.name_music.Size = New System.Drawing.Size(69, 26)
        Me.name_music.TabIndex = 1
        Me.name_music.Text = "Label1"
        '
        'start_stop
        '
        Me.start_stop.Location = New System.Drawing.Point(114, 54)
        Me.start_stop.Name = "start_stop"
        Me.start_stop.Size = New System.Drawing.Size(135, 32)
        Me.start_stop.TabIndex = 0
        Me.start_stop.Text = "Button1"
        Me.start_stop.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.annuleren_s)
        Me.GroupBox3.Controls.Add(Me.opslaan_s)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 343)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(332, 93)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Opslaan en gebruiken"
        '
        'annuleren_s
        '
        Me.annuleren_s.Location = New System.Drawing.Point(175, 26)
        Me.annuleren_s.Name = "annuleren_s"
        Me.annuleren_s.Size = New System.Drawing.Size(140, 48)
        Me.annuleren_s.TabIndex = 1
        Me.annuleren_s.Text = "Annuleren"
        Me.annuleren_s.UseVisualStyleBackColor = True
        '
        'opslaan_s
        '
        Me.opslaan_s.Location = New System.Drawing.Point(12, 26)
        Me.opslaan_s.Name = "opslaan_s"
        Me.opslaan_s.Size = New System.Drawing.Size(157, 48)
        Me.opslaan_s.TabIndex = 0
        Me.opslaan_s.Text = "Opslaan en gebruiken"
        Me.opslaan_s.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.name_music_now)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(8, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(330, 58)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Alarm melodie nu :"
        '
        'name_music_now
        '
        Me.name_music_now.AutoSize = True
        Me.name_music_now.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.name_music_now.Location = New System.Drawing.Point(143, 23)
        Me.name_music_now.Name = "name_music_now"
        Me.name_music_now.Size = New System.Drawing.Size(69, 26)
        Me.name_music_now.TabIndex = 0
        Me.name_music_now.Text = "Label1"
        '
        'CTgeluid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(349, 445)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CTgeluid"
        Me.Text = "Alarmmelodie kiezen"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents start_stop As Button
    Friend WithEvents name_music As Label
    Public WithEvents SoundBox1 As ListBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents opslaan_s As Button
    Friend WithEvents annuleren_s As Button
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents name_music_now As Label
End Class
