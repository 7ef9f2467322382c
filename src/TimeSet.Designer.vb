<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TimeSet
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TimeSet))
        Me.DtSchemeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.DtSchemeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTimeScheme = New WindowsApplication1.dsTimeScheme()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.NameSchemeLabel1 = New System.Windows.Forms.Label()
        Me.HrSChemeLabel1 = New System.Windows.Forms.Label()
        Me.MnSchemeLabel1 = New System.Windows.Forms.Label()
        Me.SeSchemeLabel1 = New System.Windows.Forms.Label()
        Me.TsSoundLabel1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TsGebruiken = New System.Windows.Forms.Button()
        Me.TsAfsluiten = New System.Windows.Forms.Button()
        CType(Me.DtSchemeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DtSchemeBindingNavigator.SuspendLayout()
        CType(Me.DtSchemeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTimeScheme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'DtSchemeBindingNavigator
        '
        Me.DtSchemeBindingNavigator.AddNewItem = Nothing
        Me.DtSchemeBindingNavigator.BindingSource = Me.DtSchemeBindingSource
        Me.DtSchemeBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DtSchemeBindingNavigator.DeleteItem = Nothing
        Me.DtSchemeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.DtSchemeBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DtSchemeBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DtSchemeBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DtSchemeBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DtSchemeBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DtSchemeBindingNavigator.Name = "DtSchemeBindingNavigator"
        Me.DtSchemeBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DtSchemeBindingNavigator.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtSchemeBindingNavigator.Size = New System.Drawing.Size(320, 31)
        Me.DtSchemeBindingNavigator.TabIndex = 0
        Me.DtSchemeBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        'NameSchemeLabel1
        '
        Me.NameSchemeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DtSchemeBindingSource, "NameScheme", True))
        Me.NameSchemeLabel1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameSchemeLabel1.Location = New System.Drawing.Point(15, 31)
        Me.NameSchemeLabel1.Name = "NameSchemeLabel1"
        Me.NameSchemeLabel1.Size = New System.Drawing.Size(275, 23)
        Me.NameSchemeLabel1.TabIndex = 2
        Me.NameSchemeLabel1.Text = "Label1"
        '
        'HrSChemeLabel1
        '
        Me.HrSChemeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DtSchemeBindingSource, "HrSCheme", True))
        Me.HrSChemeLabel1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HrSChemeLabel1.Location = New System.Drawing.Point(86, 29)
        Me.HrSChemeLabel1.Name = "HrSChemeLabel1"
        Me.HrSChemeLabel1.Size = New System.Drawing.Size(41, 23)
        Me.HrSChemeLabel1.TabIndex = 4
        Me.HrSChemeLabel1.Text = "Label1"
        Me.HrSChemeLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MnSchemeLabel1
        '
        Me.MnSchemeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DtSchemeBindingSource, "MnScheme", True))
        Me.MnSchemeLabel1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MnSchemeLabel1.Location = New System.Drawing.Point(141, 29)
        Me.MnSchemeLabel1.Name = "MnSchemeLabel1"
        Me.MnSchemeLabel1.Size = New System.Drawing.Size(41, 23)
        Me.MnSchemeLabel1.TabIndex = 6
        Me.MnSchemeLabel1.Text = "Label1"
        Me.MnSchemeLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SeSchemeLabel1
        '
        Me.SeSchemeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DtSchemeBindingSource, "SeScheme", True))
        Me.SeSchemeLabel1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeSchemeLabel1.Location = New System.Drawing.Point(197, 29)
        Me.SeSchemeLabel1.Name = "SeSchemeLabel1"
        Me.SeSchemeLabel1.Size = New System.Drawing.Size(41, 23)
        Me.SeSchemeLabel1.TabIndex = 8
        Me.SeSchemeLabel1.Text = "Label1"
        Me.SeSchemeLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TsSoundLabel1
        '
        Me.TsSoundLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DtSchemeBindingSource, "TsSound", True))
        Me.TsSoundLabel1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TsSoundLabel1.Location = New System.Drawing.Point(31, 30)
        Me.TsSoundLabel1.Name = "TsSoundLabel1"
        Me.TsSoundLabel1.Size = New System.Drawing.Size(100, 23)
        Me.TsSoundLabel1.TabIndex = 10
        Me.TsSoundLabel1.Text = "Label1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NameSchemeLabel1)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(296, 70)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Naam schema :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.HrSChemeLabel1)
        Me.GroupBox2.Controls.Add(Me.MnSchemeLabel1)
        Me.GroupBox2.Controls.Add(Me.SeSchemeLabel1)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 119)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(296, 70)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tijd schema :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(180, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 26)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = ":"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(120, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 26)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = ":"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TsSoundLabel1)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 195)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(296, 70)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Alarm melodie :"
        '
        'TsGebruiken
        '
        Me.TsGebruiken.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TsGebruiken.Location = New System.Drawing.Point(12, 271)
        Me.TsGebruiken.Name = "TsGebruiken"
        Me.TsGebruiken.Size = New System.Drawing.Size(141, 50)
        Me.TsGebruiken.TabIndex = 14
        Me.TsGebruiken.Text = "Schema gebruiken"
        Me.TsGebruiken.UseVisualStyleBackColor = True
        '
        'TsAfsluiten
        '
        Me.TsAfsluiten.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TsAfsluiten.Location = New System.Drawing.Point(170, 270)
        Me.TsAfsluiten.Name = "TsAfsluiten"
        Me.TsAfsluiten.Size = New System.Drawing.Size(138, 50)
        Me.TsAfsluiten.TabIndex = 15
        Me.TsAfsluiten.Text = "Afsluiten"
        Me.TsAfsluiten.UseVisualStyleBackColor = True
        '
        'TimeSet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 332)
        Me.Controls.Add(Me.TsAfsluiten)
        Me.Controls.Add(Me.TsGebruiken)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DtSchemeBindingNavigator)
        Me.Name = "TimeSet"
        Me.Text = "TimeSet"
        CType(Me.DtSchemeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DtSchemeBindingNavigator.ResumeLayout(False)
        Me.DtSchemeBindingNavigator.PerformLayout()
        CType(Me.DtSchemeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTimeScheme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsTimeScheme As WindowsApplication1.dsTimeScheme
    Friend WithEvents DtSchemeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtSchemeBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NameSchemeLabel1 As System.Windows.Forms.Label
    Friend WithEvents HrSChemeLabel1 As System.Windows.Forms.Label
    Friend WithEvents MnSchemeLabel1 As System.Windows.Forms.Label
    Friend WithEvents SeSchemeLabel1 As System.Windows.Forms.Label
    Friend WithEvents TsSoundLabel1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TsGebruiken As System.Windows.Forms.Button
    Friend WithEvents TsAfsluiten As System.Windows.Forms.Button
End Class
