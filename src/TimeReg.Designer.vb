<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TimeReg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TimeReg))
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.NameSchemeTextBox = New System.Windows.Forms.TextBox()
        Me.DtSchemeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTimeScheme = New WindowsApplication1.dsTimeScheme()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Verwijderen = New System.Windows.Forms.Button()
        Me.opslaan_wr = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HrSChemeNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.SeSchemeNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.MnSchemeNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Sound_Scheme = New System.Windows.Forms.Label()
        Me.Time_Scheme = New System.Windows.Forms.Label()
        Me.Name_Scheme = New System.Windows.Forms.Label()
        Me.Controleren_wr = New System.Windows.Forms.Button()
        Me.Afsluiten_wr = New System.Windows.Forms.Button()
        Me.DtSchemeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TsSoundTextBox = New System.Windows.Forms.TextBox()
        Me.ButChangeSound = New System.Windows.Forms.Button()
        Me.ListSChemeSound = New System.Windows.Forms.ListBox()
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DtSchemeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTimeScheme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.HrSChemeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeSchemeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MnSchemeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DtSchemeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DtSchemeBindingNavigator.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.NameSchemeTextBox)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(13, 47)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(360, 81)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Naam tijdschema (niet meer dan 30 tekens) :"
        '
        'NameSchemeTextBox
        '
        Me.NameSchemeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DtSchemeBindingSource, "NameScheme", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NameSchemeTextBox.Location = New System.Drawing.Point(25, 26)
        Me.NameSchemeTextBox.Name = "NameSchemeTextBox"
        Me.NameSchemeTextBox.Size = New System.Drawing.Size(322, 27)
        Me.NameSchemeTextBox.TabIndex = 1
        '
        'DtSchemeBindingSource
        '
        Me.DtSchemeBindingSource.DataMember = "DtScheme"
        Me.DtSchemeBindingSource.DataSource = Me.DsTimeScheme
        '
        'DsTimeScheme
        '
        Me.DsTimeScheme.DataSetName = "dsTimeScheme"
        Me.DsTimeScheme.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Verwijderen)
        Me.GroupBox3.Controls.Add(Me.opslaan_wr)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(10, 498)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(360, 68)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Opslaan?"
        '
        'Verwijderen
        '
        Me.Verwijderen.Location = New System.Drawing.Point(188, 26)
        Me.Verwijderen.Name = "Verwijderen"
        Me.Verwijderen.Size = New System.Drawing.Size(162, 30)
        Me.Verwijderen.TabIndex = 10
        Me.Verwijderen.Text = "Verwijderen"
        Me.Verwijderen.UseVisualStyleBackColor = True
        '
        'opslaan_wr
        '
        Me.opslaan_wr.Location = New System.Drawing.Point(12, 26)
        Me.opslaan_wr.Name = "opslaan_wr"
        Me.opslaan_wr.Size = New System.Drawing.Size(157, 30)
        Me.opslaan_wr.TabIndex = 9
        Me.opslaan_wr.Text = "Opslaan"
        Me.opslaan_wr.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.HrSChemeNumericUpDown)
        Me.GroupBox1.Controls.Add(Me.SeSchemeNumericUpDown)
        Me.GroupBox1.Controls.Add(Me.MnSchemeNumericUpDown)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 134)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(361, 66)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tijd instellen :"
        '
        'GroupBox5
        '
        Me.GroupBox5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(0, 83)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(361, 52)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Tijd instellen :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(131, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 23)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = ":"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(208, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 23)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = ":"
        '
        'HrSChemeNumericUpDown
        '
        Me.HrSChemeNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DtSchemeBindingSource, "HrSCheme", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.HrSChemeNumericUpDown.Location = New System.Drawing.Point(69, 26)
        Me.HrSChemeNumericUpDown.Name = "HrSChemeNumericUpDown"
        Me.HrSChemeNumericUpDown.Size = New System.Drawing.Size(59, 27)
        Me.HrSChemeNumericUpDown.TabIndex = 3
        Me.HrSChemeNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SeSchemeNumericUpDown
        '
        Me.SeSchemeNumericUpDown.Cursor = System.Windows.Forms.Cursors.Default
        Me.SeSchemeNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DtSchemeBindingSource, "SeScheme", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SeSchemeNumericUpDown.Location = New System.Drawing.Point(224, 26)
        Me.SeSchemeNumericUpDown.Name = "SeSchemeNumericUpDown"
        Me.SeSchemeNumericUpDown.Size = New System.Drawing.Size(59, 27)
        Me.SeSchemeNumericUpDown.TabIndex = 5
        Me.SeSchemeNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MnSchemeNumericUpDown
        '
        Me.MnSchemeNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DtSchemeBindingSource, "MnScheme", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MnSchemeNumericUpDown.Location = New System.Drawing.Point(146, 26)
        Me.MnSchemeNumericUpDown.Name = "MnSchemeNumericUpDown"
        Me.MnSchemeNumericUpDown.Size = New System.Drawing.Size(59, 27)
        Me.MnSchemeNumericUpDown.TabIndex = 4
        Me.MnSchemeNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Sound_Scheme)
        Me.GroupBox2.Controls.Add(Me.Time_Scheme)
        Me.GroupBox2.Controls.Add(Me.Name_Scheme)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 377)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(358, 115)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Je keuze :"
        '
        'Sound_Scheme
        '
        Me.Sound_Scheme.AutoSize = True
        Me.Sound_Scheme.Location = New System.Drawing.Point(9, 83)
        Me.Sound_Scheme.Name = "Sound_Scheme"
        Me.Sound_Scheme.Size = New System.Drawing.Size(106, 19)
        Me.Sound_Scheme.TabIndex = 1
        Me.Sound_Scheme.Text = "Sound_Scheme"
        '
        'Time_Scheme
        '
        Me.Time_Scheme.AutoSize = True
        Me.Time_Scheme.Location = New System.Drawing.Point(9, 55)
        Me.Time_Scheme.Name = "Time_Scheme"
        Me.Time_Scheme.Size = New System.Drawing.Size(99, 19)
        Me.Time_Scheme.TabIndex = 0
        Me.Time_Scheme.Text = "Time_Scheme"
        '
        'Name_Scheme
        '
        Me.Name_Scheme.AutoSize = True
        Me.Name_Scheme.Location = New System.Drawing.Point(9, 23)
        Me.Name_Scheme.Name = "Name_Scheme"
        Me.Name_Scheme.Size = New System.Drawing.Size(105, 19)
        Me.Name_Scheme.TabIndex = 0
        Me.Name_Scheme.Text = "Name_Scheme"
        '
        'Controleren_wr
        '
        Me.Controleren_wr.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Controleren_wr.Location = New System.Drawing.Point(22, 340)
        Me.Controleren_wr.Name = "Controleren_wr"
        Me.Controleren_wr.Size = New System.Drawing.Size(338, 30)
        Me.Controleren_wr.TabIndex = 6
        Me.Controleren_wr.Text = "Controleren"
        Me.Controleren_wr.UseVisualStyleBackColor = True
        '
        'Afsluiten_wr
        '
        Me.Afsluiten_wr.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Afsluiten_wr.Location = New System.Drawing.Point(22, 572)
        Me.Afsluiten_wr.Name = "Afsluiten_wr"
        Me.Afsluiten_wr.Size = New System.Drawing.Size(338, 30)
        Me.Afsluiten_wr.TabIndex = 11
        Me.Afsluiten_wr.TabStop = False
        Me.Afsluiten_wr.Text = "Afsluiten"
        Me.Afsluiten_wr.UseVisualStyleBackColor = True
        '
        'DtSchemeBindingNavigator
        '
        Me.DtSchemeBindingNavigator.BindingSource = Me.DtSchemeBindingSource
        Me.DtSchemeBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DtSchemeBindingNavigator.DeleteItem = Nothing
        Me.DtSchemeBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.DtSchemeBindingNavigator.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtSchemeBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.DtSchemeBindingNavigator.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.DtSchemeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem})
        Me.DtSchemeBindingNavigator.Location = New System.Drawing.Point(3, 0)
        Me.DtSchemeBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DtSchemeBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DtSchemeBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DtSchemeBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DtSchemeBindingNavigator.Name = "DtSchemeBindingNavigator"
        Me.DtSchemeBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DtSchemeBindingNavigator.Size = New System.Drawing.Size(257, 31)
        Me.DtSchemeBindingNavigator.TabIndex = 9
        Me.DtSchemeBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorAddNewItem.ImageTransparentColor = System.Drawing.Color.White
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(28, 28)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 28)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveFirstItem.ImageTransparentColor = System.Drawing.Color.White
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(28, 28)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMovePreviousItem.ImageTransparentColor = System.Drawing.Color.White
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(28, 28)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 31)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveNextItem.ImageTransparentColor = System.Drawing.Color.White
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(28, 28)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveLastItem.ImageTransparentColor = System.Drawing.Color.White
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(28, 28)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 31)
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TsSoundTextBox)
        Me.GroupBox6.Controls.Add(Me.ButChangeSound)
        Me.GroupBox6.Controls.Add(Me.ListSChemeSound)
        Me.GroupBox6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(10, 206)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(363, 123)
        Me.GroupBox6.TabIndex = 12
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Keuze alarmmelodie :"
        '
        'TsSoundTextBox
        '
        Me.TsSoundTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DtSchemeBindingSource, "TsSound", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TsSoundTextBox.Location = New System.Drawing.Point(79, 30)
        Me.TsSoundTextBox.Name = "TsSoundTextBox"
        Me.TsSoundTextBox.Size = New System.Drawing.Size(198, 27)
        Me.TsSoundTextBox.TabIndex = 3
        Me.TsSoundTextBox.Text = "ts"
        '
        'ButChangeSound
        '
        Me.ButChangeSound.Location = New System.Drawing.Point(74, 69)
        Me.ButChangeSound.Name = "ButChangeSound"
        Me.ButChangeSound.Size = New System.Drawing.Size(207, 31)
        Me.ButChangeSound.TabIndex = 2
        Me.ButChangeSound.Text = "Andere melodie kiezen"
        Me.ButChangeSound.UseVisualStyleBackColor = True
        '
        'ListSChemeSound
        '
        Me.ListSChemeSound.FormattingEnabled = True
        Me.ListSChemeSound.ItemHeight = 19
        Me.ListSChemeSound.Items.AddRange(New Object() {"ambient", "heavy", "kerkklok", "luchtalarm", "piano", "sms"})
        Me.ListSChemeSound.Location = New System.Drawing.Point(71, 32)
        Me.ListSChemeSound.Name = "ListSChemeSound"
        Me.ListSChemeSound.Size = New System.Drawing.Size(213, 80)
        Me.ListSChemeSound.TabIndex = 0
        '
        'ToolStripContainer1
        '
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(362, 2)
        Me.ToolStripContainer1.Location = New System.Drawing.Point(8, 8)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.Size = New System.Drawing.Size(362, 33)
        Me.ToolStripContainer1.TabIndex = 13
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.DtSchemeBindingNavigator)
        '
        'TimeReg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 617)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Afsluiten_wr)
        Me.Controls.Add(Me.Controleren_wr)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TimeReg"
        Me.Text = "Tijdschema bewerken"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.DtSchemeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTimeScheme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.HrSChemeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeSchemeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MnSchemeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DtSchemeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DtSchemeBindingNavigator.ResumeLayout(False)
        Me.DtSchemeBindingNavigator.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents opslaan_wr As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Time_Scheme As System.Windows.Forms.Label
    Friend WithEvents Name_Scheme As System.Windows.Forms.Label
    Friend WithEvents Controleren_wr As System.Windows.Forms.Button
    Friend WithEvents Afsluiten_wr As System.Windows.Forms.Button
    Friend WithEvents NameSchemeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DtSchemeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsTimeScheme As WindowsApplication1.dsTimeScheme
    Friend WithEvents DtSchemeBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SeSchemeNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents MnSchemeNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents HrSChemeNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Verwijderen As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Sound_Scheme As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ListSChemeSound As System.Windows.Forms.ListBox
    Friend WithEvents ButChangeSound As System.Windows.Forms.Button
    Friend WithEvents TsSoundTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
End Class
