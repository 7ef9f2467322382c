<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CountdownTimer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CountdownTimer))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.hr_l = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.se_l = New System.Windows.Forms.Label()
        Me.mn_l = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.NameSound = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.reset_b = New System.Windows.Forms.Button()
        Me.NameScheme = New System.Windows.Forms.Label()
        Me.set_b = New System.Windows.Forms.Button()
        Me.se = New System.Windows.Forms.NumericUpDown()
        Me.mn = New System.Windows.Forms.NumericUpDown()
        Me.hr = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.alarm_uit = New System.Windows.Forms.Button()
        Me.stop_b = New System.Windows.Forms.Button()
        Me.start_pause_continue_b = New System.Windows.Forms.Button()
        Me.counter = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TijdschemaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TijdschemabewerkenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TijdschemakiezenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AfsluitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstellenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeluidKiezenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrootSchermToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.se, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.hr_l)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.se_l)
        Me.GroupBox1.Controls.Add(Me.mn_l)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(333, 125)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tijd"
        '
        'hr_l
        '
        Me.hr_l.AutoSize = True
        Me.hr_l.Font = New System.Drawing.Font("Calibri", 39.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hr_l.Location = New System.Drawing.Point(18, 32)
        Me.hr_l.Name = "hr_l"
        Me.hr_l.Size = New System.Drawing.Size(82, 64)
        Me.hr_l.TabIndex = 0
        Me.hr_l.Text = "00"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 39.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(88, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 64)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = ":"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 39.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(196, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 64)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = ":"
        '
        'se_l
        '
        Me.se_l.AutoSize = True
        Me.se_l.Font = New System.Drawing.Font("Calibri", 39.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.se_l.Location = New System.Drawing.Point(228, 32)
        Me.se_l.Name = "se_l"
        Me.se_l.Size = New System.Drawing.Size(82, 64)
        Me.se_l.TabIndex = 2
        Me.se_l.Text = "00"
        '
        'mn_l
        '
        Me.mn_l.AutoSize = True
        Me.mn_l.Font = New System.Drawing.Font("Calibri", 39.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn_l.Location = New System.Drawing.Point(120, 32)
        Me.mn_l.Name = "mn_l"
        Me.mn_l.Size = New System.Drawing.Size(82, 64)
        Me.mn_l.TabIndex = 1
        Me.mn_l.Text = "00"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.NameSound)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.reset_b)
        Me.GroupBox2.Controls.Add(Me.NameScheme)
        Me.GroupBox2.Controls.Add(Me.set_b)
        Me.GroupBox2.Controls.Add(Me.se)
        Me.GroupBox2.Controls.Add(Me.mn)
        Me.GroupBox2.Controls.Add(Me.hr)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(15, 175)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(329, 136)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tijd instellen"
        '
        'NameSound
        '
        Me.NameSound.AutoSize = True
        Me.NameSound.Location = New System.Drawing.Point(8, 48)
        Me.NameSound.Name = "NameSound"
        Me.NameSound.Size = New System.Drawing.Size(94, 19)
        Me.NameSound.TabIndex = 8
        Me.NameSound.Text = "Name_Sound"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(79, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 23)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = ":"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(159, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 23)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = ":"
        '
        'reset_b
        '
        Me.reset_b.Location = New System.Drawing.Point(249, 49)
        Me.reset_b.Name = "reset_b"
        Me.reset_b.Size = New System.Drawing.Size(64, 27)
        Me.reset_b.TabIndex = 5
        Me.reset_b.Text = "Reset"
        Me.reset_b.UseVisualStyleBackColor = True
        '
        'NameScheme
        '
        Me.NameScheme.AutoSize = True
        Me.NameScheme.Location = New System.Drawing.Point(8, 22)
        Me.NameScheme.Name = "NameScheme"
        Me.NameScheme.Size = New System.Drawing.Size(105, 19)
        Me.NameScheme.TabIndex = 4
        Me.NameScheme.Text = "Name_Scheme"
        '
        'set_b
        '
        Me.set_b.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set_b.Location = New System.Drawing.Point(249, 85)
        Me.set_b.Name = "set_b"
        Me.set_b.Size = New System.Drawing.Size(66, 27)
        Me.set_b.TabIndex = 3
        Me.set_b.Text = "OK"
        Me.set_b.UseVisualStyleBackColor = True
        '
        'se
        '
        Me.se.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.se.Location = New System.Drawing.Point(176, 85)
        Me.se.Name = "se"
        Me.se.Size = New System.Drawing.Size(61, 27)
        Me.se.TabIndex = 2
        Me.se.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mn
        '
        Me.mn.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn.Location = New System.Drawing.Point(96, 85)
        Me.mn.Name = "mn"
        Me.mn.Size = New System.Drawing.Size(61, 27)
        Me.mn.TabIndex = 1
        Me.mn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hr
        '
        Me.hr.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hr.Location = New System.Drawing.Point(17, 85)
        Me.hr.Name = "hr"
        Me.hr.Size = New System.Drawing.Size(60, 27)
        Me.hr.TabIndex = 0
        Me.hr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.alarm_uit)
        Me.GroupBox3.Controls.Add(Me.stop_b)
        Me.GroupBox3.Controls.Add(Me.start_pause_continue_b)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(17, 317)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(326, 133)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Knoppen"
        '
        'alarm_uit
        '
        Me.alarm_uit.BackColor = System.Drawing.Color.Red
        Me.alarm_uit.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alarm_uit.Location = New System.Drawing.Point(13, 39)
        Me.alarm_uit.Name = "alarm_uit"
        Me.alarm_uit.Size = New System.Drawing.Size(298, 76)
        Me.alarm_uit.TabIndex = 2
        Me.alarm_uit.Text = "Alarm uitzetten"
        Me.alarm_uit.UseVisualStyleBackColor = False
        '
        'stop_b
        '
        Me.stop_b.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stop_b.Location = New System.Drawing.Point(13, 86)
        Me.stop_b.Name = "stop_b"
        Me.stop_b.Size = New System.Drawing.Size(300, 29)
        Me.stop_b.TabIndex = 1
        Me.stop_b.Text = "Stop"
        Me.stop_b.UseVisualStyleBackColor = True
        '
        'start_pause_continue_b
        '
        Me.start_pause_continue_b.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.start_pause_continue_b.Location = New System.Drawing.Point(13, 39)
        Me.start_pause_continue_b.Name = "start_pause_continue_b"
        Me.start_pause_continue_b.Size = New System.Drawing.Size(300, 30)
        Me.start_pause_continue_b.TabIndex = 0
        Me.start_pause_continue_b.Text = "Start"
        Me.start_pause_continue_b.UseVisualStyleBackColor = True
        '
        'counter
        '
        Me.counter.Interval = 1000
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TijdschemaToolStripMenuItem, Me.InstellenToolStripMenuItem, Me.GrootSchermToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(357, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TijdschemaToolStripMenuItem
        '
        Me.TijdschemaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TijdschemabewerkenToolStripMenuItem, Me.TijdschemakiezenToolStripMenuItem, Me.ToolStripMenuItem1, Me.AfsluitenToolStripMenuItem})
        Me.TijdschemaToolStripMenuItem.Name = "TijdschemaToolStripMenuItem"
        Me.TijdschemaToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.TijdschemaToolStripMenuItem.Text = "Tijdschema"
        '
        'TijdschemabewerkenToolStripMenuItem
        '
        Me.TijdschemabewerkenToolStripMenuItem.Name = "TijdschemabewerkenToolStripMenuItem"
        Me.TijdschemabewerkenToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.TijdschemabewerkenToolStripMenuItem.Text = "Tijdschema &bewerken"
        '
        'TijdschemakiezenToolStripMenuItem
        '
        Me.TijdschemakiezenToolStripMenuItem.Name = "TijdschemakiezenToolStripMenuItem"
        Me.TijdschemakiezenToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.TijdschemakiezenToolStripMenuItem.Text = "Tijdschema &kiezen"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(186, 6)
        '
        'AfsluitenToolStripMenuItem
        '
        Me.AfsluitenToolStripMenuItem.Name = "AfsluitenToolStripMenuItem"
        Me.AfsluitenToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AfsluitenToolStripMenuItem.Text = "&Afsluiten"
        '
        'InstellenToolStripMenuItem
        '
        Me.InstellenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeluidKiezenToolStripMenuItem})
        Me.InstellenToolStripMenuItem.Name = "InstellenToolStripMenuItem"
        Me.InstellenToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.InstellenToolStripMenuItem.Text = "Instellingen"
        '
        'GeluidKiezenToolStripMenuItem
        '
        Me.GeluidKiezenToolStripMenuItem.Name = "GeluidKiezenToolStripMenuItem"
        Me.GeluidKiezenToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.GeluidKiezenToolStripMenuItem.Text = "Melodie alarm kiezen"
        '
        'GrootSchermToolStripMenuItem
        '
        Me.GrootSchermToolStripMenuItem.Name = "GrootSchermToolStripMenuItem"
        Me.GrootSchermToolStripMenuItem.Size = New System.Drawing.Size(88, 20)
        Me.GrootSchermToolStripMenuItem.Text = "Groot scherm"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.InfoToolStripMenuItem.Text = "&Info"
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        'CountdownTimer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(357, 473)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CountdownTimer"
        Me.Text = "Countdown Timer"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.se, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents se_l As System.Windows.Forms.Label
    Friend WithEvents mn_l As System.Windows.Forms.Label
    Friend WithEvents hr_l As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents set_b As System.Windows.Forms.Button
    Friend WithEvents se As System.Windows.Forms.NumericUpDown
    Friend WithEvents mn As System.Windows.Forms.NumericUpDown
    Friend WithEvents hr As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents stop_b As System.Windows.Forms.Button
    Friend WithEvents start_pause_continue_b As System.Windows.Forms.Button
    Friend WithEvents counter As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TijdschemaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TijdschemabewerkenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TijdschemakiezenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AfsluitenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstellenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeluidKiezenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrootSchermToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameScheme As System.Windows.Forms.Label
    Friend WithEvents reset_b As System.Windows.Forms.Button
    Friend WithEvents alarm_uit As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FileSystemWatcher1 As System.IO.FileSystemWatcher
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents NameSound As System.Windows.Forms.Label

End Class
