<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ASME_Grundmaterial
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim IDLabel As System.Windows.Forms.Label
        Dim Uns_numberLabel As System.Windows.Forms.Label
        Dim Typ_or_gradeLabel As System.Windows.Forms.Label
        Dim Nominal_compositionLabel As System.Windows.Forms.Label
        Dim Grupp_ENLabel As System.Windows.Forms.Label
        Dim LeveranstillståndLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim CompositionLabel As System.Windows.Forms.Label
        Dim Typ_GradeLabel As System.Windows.Forms.Label
        Dim ASTM_spec_nrLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ASME_Grundmaterial))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me._Databas_RENSALIXDataSet = New SelriLia._Databas_RENSALIXDataSet()
        Me.ASME_grundmaterialBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ASME_grundmaterialTableAdapter = New SelriLia._Databas_RENSALIXDataSetTableAdapters.ASME_grundmaterialTableAdapter()
        Me.ASME_grundmaterialBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ASME_grundmaterialBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.SeekToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.SeekToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.SeekToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ASME_grundmaterialDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.Uns_numberTextBox = New System.Windows.Forms.TextBox()
        Me.Typ_or_gradeTextBox = New System.Windows.Forms.TextBox()
        Me.Nominal_compositionTextBox = New System.Windows.Forms.TextBox()
        Me.Grupp_ENTextBox = New System.Windows.Forms.TextBox()
        Me.LeveranstillståndTextBox = New System.Windows.Forms.TextBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.TextBox19C = New System.Windows.Forms.TextBox()
        Me.TextBox18C = New System.Windows.Forms.TextBox()
        Me.TextBox9C = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox5C = New System.Windows.Forms.TextBox()
        Me.TextBox6C = New System.Windows.Forms.TextBox()
        Me.TextBox7C = New System.Windows.Forms.TextBox()
        Me.TextBox8C = New System.Windows.Forms.TextBox()
        Me.TextBox17C = New System.Windows.Forms.TextBox()
        Me.TextBox10C = New System.Windows.Forms.TextBox()
        Me.TextBox16C = New System.Windows.Forms.TextBox()
        Me.TextBox13C = New System.Windows.Forms.TextBox()
        Me.TextBox11C = New System.Windows.Forms.TextBox()
        Me.TextBox14C = New System.Windows.Forms.TextBox()
        Me.TextBox15C = New System.Windows.Forms.TextBox()
        Me.TextBox12C = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button17 = New System.Windows.Forms.Button()
        IDLabel = New System.Windows.Forms.Label()
        Uns_numberLabel = New System.Windows.Forms.Label()
        Typ_or_gradeLabel = New System.Windows.Forms.Label()
        Nominal_compositionLabel = New System.Windows.Forms.Label()
        Grupp_ENLabel = New System.Windows.Forms.Label()
        LeveranstillståndLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        CompositionLabel = New System.Windows.Forms.Label()
        Typ_GradeLabel = New System.Windows.Forms.Label()
        ASTM_spec_nrLabel = New System.Windows.Forms.Label()
        CType(Me._Databas_RENSALIXDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ASME_grundmaterialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ASME_grundmaterialBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ASME_grundmaterialBindingNavigator.SuspendLayout()
        CType(Me.ASME_grundmaterialDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(319, 441)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 2
        IDLabel.Text = "ID:"
        '
        'Uns_numberLabel
        '
        Uns_numberLabel.AutoSize = True
        Uns_numberLabel.Location = New System.Drawing.Point(374, 441)
        Uns_numberLabel.Name = "Uns_numberLabel"
        Uns_numberLabel.Size = New System.Drawing.Size(67, 13)
        Uns_numberLabel.TabIndex = 4
        Uns_numberLabel.Text = "Uns number:"
        '
        'Typ_or_gradeLabel
        '
        Typ_or_gradeLabel.AutoSize = True
        Typ_or_gradeLabel.Location = New System.Drawing.Point(479, 441)
        Typ_or_gradeLabel.Name = "Typ_or_gradeLabel"
        Typ_or_gradeLabel.Size = New System.Drawing.Size(70, 13)
        Typ_or_gradeLabel.TabIndex = 6
        Typ_or_gradeLabel.Text = "Typ or grade:"
        '
        'Nominal_compositionLabel
        '
        Nominal_compositionLabel.AutoSize = True
        Nominal_compositionLabel.Location = New System.Drawing.Point(602, 441)
        Nominal_compositionLabel.Name = "Nominal_compositionLabel"
        Nominal_compositionLabel.Size = New System.Drawing.Size(107, 13)
        Nominal_compositionLabel.TabIndex = 8
        Nominal_compositionLabel.Text = "Nominal composition:"
        '
        'Grupp_ENLabel
        '
        Grupp_ENLabel.AutoSize = True
        Grupp_ENLabel.Location = New System.Drawing.Point(742, 441)
        Grupp_ENLabel.Name = "Grupp_ENLabel"
        Grupp_ENLabel.Size = New System.Drawing.Size(57, 13)
        Grupp_ENLabel.TabIndex = 10
        Grupp_ENLabel.Text = "Grupp EN:"
        '
        'LeveranstillståndLabel
        '
        LeveranstillståndLabel.AutoSize = True
        LeveranstillståndLabel.Location = New System.Drawing.Point(810, 441)
        LeveranstillståndLabel.Name = "LeveranstillståndLabel"
        LeveranstillståndLabel.Size = New System.Drawing.Size(89, 13)
        LeveranstillståndLabel.TabIndex = 12
        LeveranstillståndLabel.Text = "Leveranstillstånd:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(764, 573)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(89, 13)
        Label2.TabIndex = 634
        Label2.Text = "Leveranstillstånd:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(708, 573)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(39, 13)
        Label3.TabIndex = 633
        Label3.Text = "Grupp:"
        '
        'CompositionLabel
        '
        CompositionLabel.AutoSize = True
        CompositionLabel.Location = New System.Drawing.Point(571, 573)
        CompositionLabel.Name = "CompositionLabel"
        CompositionLabel.Size = New System.Drawing.Size(67, 13)
        CompositionLabel.TabIndex = 632
        CompositionLabel.Text = "Composition:"
        '
        'Typ_GradeLabel
        '
        Typ_GradeLabel.AutoSize = True
        Typ_GradeLabel.Location = New System.Drawing.Point(432, 573)
        Typ_GradeLabel.Name = "Typ_GradeLabel"
        Typ_GradeLabel.Size = New System.Drawing.Size(60, 13)
        Typ_GradeLabel.TabIndex = 631
        Typ_GradeLabel.Text = "Typ Grade:"
        '
        'ASTM_spec_nrLabel
        '
        ASTM_spec_nrLabel.AutoSize = True
        ASTM_spec_nrLabel.Location = New System.Drawing.Point(320, 573)
        ASTM_spec_nrLabel.Name = "ASTM_spec_nrLabel"
        ASTM_spec_nrLabel.Size = New System.Drawing.Size(68, 13)
        ASTM_spec_nrLabel.TabIndex = 630
        ASTM_spec_nrLabel.Text = "UNS number"
        '
        '_Databas_RENSALIXDataSet
        '
        Me._Databas_RENSALIXDataSet.DataSetName = "_Databas_RENSALIXDataSet"
        Me._Databas_RENSALIXDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ASME_grundmaterialBindingSource
        '
        Me.ASME_grundmaterialBindingSource.DataMember = "ASME_grundmaterial"
        Me.ASME_grundmaterialBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'ASME_grundmaterialTableAdapter
        '
        Me.ASME_grundmaterialTableAdapter.ClearBeforeFill = True
        '
        'ASME_grundmaterialBindingNavigator
        '
        Me.ASME_grundmaterialBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ASME_grundmaterialBindingNavigator.BindingSource = Me.ASME_grundmaterialBindingSource
        Me.ASME_grundmaterialBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ASME_grundmaterialBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ASME_grundmaterialBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ASME_grundmaterialBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.SeekToolStripTextBox1, Me.ToolStripSeparator2, Me.ToolStripLabel2, Me.SeekToolStripTextBox2, Me.ToolStripSeparator3, Me.ToolStripLabel3, Me.SeekToolStripTextBox3, Me.ToolStripSeparator4, Me.ToolStripButton1, Me.ToolStripSeparator5, Me.ToolStripButton2, Me.ToolStripSeparator6})
        Me.ASME_grundmaterialBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ASME_grundmaterialBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ASME_grundmaterialBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ASME_grundmaterialBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ASME_grundmaterialBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ASME_grundmaterialBindingNavigator.Name = "ASME_grundmaterialBindingNavigator"
        Me.ASME_grundmaterialBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ASME_grundmaterialBindingNavigator.Size = New System.Drawing.Size(1264, 25)
        Me.ASME_grundmaterialBindingNavigator.TabIndex = 0
        Me.ASME_grundmaterialBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ASME_grundmaterialBindingNavigatorSaveItem
        '
        Me.ASME_grundmaterialBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ASME_grundmaterialBindingNavigatorSaveItem.Image = CType(resources.GetObject("ASME_grundmaterialBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ASME_grundmaterialBindingNavigatorSaveItem.Name = "ASME_grundmaterialBindingNavigatorSaveItem"
        Me.ASME_grundmaterialBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ASME_grundmaterialBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripLabel1.Text = "Sök Uns number"
        '
        'SeekToolStripTextBox1
        '
        Me.SeekToolStripTextBox1.Name = "SeekToolStripTextBox1"
        Me.SeekToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(145, 22)
        Me.ToolStripLabel2.Text = "Sök Nominal composition"
        '
        'SeekToolStripTextBox2
        '
        Me.SeekToolStripTextBox2.Name = "SeekToolStripTextBox2"
        Me.SeekToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(77, 22)
        Me.ToolStripLabel3.Text = "Sök En grupp"
        '
        'SeekToolStripTextBox3
        '
        Me.SeekToolStripTextBox3.Name = "SeekToolStripTextBox3"
        Me.SeekToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        KeepDesignedWidth(Me.SeekToolStripTextBox1, Me.SeekToolStripTextBox2, Me.SeekToolStripTextBox3)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(60, 22)
        Me.ToolStripButton1.Text = "Wordpad"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripButton2.Text = "Exit"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ASME_grundmaterialDataGridView
        '
        Me.ASME_grundmaterialDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ASME_grundmaterialDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ASME_grundmaterialDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.ASME_grundmaterialDataGridView.DataSource = Me.ASME_grundmaterialBindingSource
        Me.ASME_grundmaterialDataGridView.Location = New System.Drawing.Point(291, 61)
        Me.ASME_grundmaterialDataGridView.Name = "ASME_grundmaterialDataGridView"
        Me.ASME_grundmaterialDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ASME_grundmaterialDataGridView.Size = New System.Drawing.Size(665, 358)
        Me.ASME_grundmaterialDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 40
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 45
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Uns_number"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Uns_number"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 95
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Typ_or_grade"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Typ_or_grade"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 95
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 96
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Nominal_composition"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Nominal_composition"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 170
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 173
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Grupp_EN"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Grupp_EN"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 61
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Leveranstillstånd"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Leveranstillstånd"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 110
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 111
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ASME_grundmaterialBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(308, 457)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(45, 20)
        Me.IDTextBox.TabIndex = 3
        '
        'Uns_numberTextBox
        '
        Me.Uns_numberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ASME_grundmaterialBindingSource, "Uns_number", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Uns_numberTextBox.Location = New System.Drawing.Point(359, 457)
        Me.Uns_numberTextBox.Name = "Uns_numberTextBox"
        Me.Uns_numberTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Uns_numberTextBox.TabIndex = 5
        '
        'Typ_or_gradeTextBox
        '
        Me.Typ_or_gradeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ASME_grundmaterialBindingSource, "Typ_or_grade", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Typ_or_gradeTextBox.Location = New System.Drawing.Point(465, 457)
        Me.Typ_or_gradeTextBox.Name = "Typ_or_gradeTextBox"
        Me.Typ_or_gradeTextBox.Size = New System.Drawing.Size(96, 20)
        Me.Typ_or_gradeTextBox.TabIndex = 7
        '
        'Nominal_compositionTextBox
        '
        Me.Nominal_compositionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ASME_grundmaterialBindingSource, "Nominal_composition", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Nominal_compositionTextBox.Location = New System.Drawing.Point(567, 457)
        Me.Nominal_compositionTextBox.Name = "Nominal_compositionTextBox"
        Me.Nominal_compositionTextBox.Size = New System.Drawing.Size(173, 20)
        Me.Nominal_compositionTextBox.TabIndex = 9
        '
        'Grupp_ENTextBox
        '
        Me.Grupp_ENTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ASME_grundmaterialBindingSource, "Grupp_EN", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Grupp_ENTextBox.Location = New System.Drawing.Point(746, 457)
        Me.Grupp_ENTextBox.Name = "Grupp_ENTextBox"
        Me.Grupp_ENTextBox.Size = New System.Drawing.Size(47, 20)
        Me.Grupp_ENTextBox.TabIndex = 11
        '
        'LeveranstillståndTextBox
        '
        Me.LeveranstillståndTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ASME_grundmaterialBindingSource, "Leveranstillstånd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LeveranstillståndTextBox.Location = New System.Drawing.Point(799, 457)
        Me.LeveranstillståndTextBox.Name = "LeveranstillståndTextBox"
        Me.LeveranstillståndTextBox.Size = New System.Drawing.Size(111, 20)
        Me.LeveranstillståndTextBox.TabIndex = 13
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Silver
        Me.Button16.Location = New System.Drawing.Point(570, 518)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(134, 23)
        Me.Button16.TabIndex = 606
        Me.Button16.Text = "Till skyddsgaser"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Silver
        Me.Button15.Location = New System.Drawing.Point(711, 489)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(134, 23)
        Me.Button15.TabIndex = 612
        Me.Button15.Text = "Beräkna svetslängd"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Silver
        Me.Button14.Location = New System.Drawing.Point(570, 489)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(134, 23)
        Me.Button14.TabIndex = 611
        Me.Button14.Text = "Till värmebehandling"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'TextBox19C
        '
        Me.TextBox19C.Location = New System.Drawing.Point(413, 590)
        Me.TextBox19C.Name = "TextBox19C"
        Me.TextBox19C.Size = New System.Drawing.Size(100, 20)
        Me.TextBox19C.TabIndex = 616
        Me.TextBox19C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18C
        '
        Me.TextBox18C.Location = New System.Drawing.Point(307, 590)
        Me.TextBox18C.Name = "TextBox18C"
        Me.TextBox18C.Size = New System.Drawing.Size(100, 20)
        Me.TextBox18C.TabIndex = 615
        Me.TextBox18C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9C
        '
        Me.TextBox9C.Location = New System.Drawing.Point(414, 617)
        Me.TextBox9C.Name = "TextBox9C"
        Me.TextBox9C.Size = New System.Drawing.Size(100, 20)
        Me.TextBox9C.TabIndex = 621
        Me.TextBox9C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Red
        Me.Button11.Location = New System.Drawing.Point(902, 641)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 604
        Me.Button11.Text = "Rensa rad"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Red
        Me.Button10.Location = New System.Drawing.Point(902, 614)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 602
        Me.Button10.Text = "Rensa rad"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Red
        Me.Button9.Location = New System.Drawing.Point(902, 587)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 600
        Me.Button9.Text = "Rensa rad"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Lime
        Me.Button8.Location = New System.Drawing.Point(871, 641)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(26, 23)
        Me.Button8.TabIndex = 603
        Me.Button8.Text = "3"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Lime
        Me.Button7.Location = New System.Drawing.Point(871, 614)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(26, 23)
        Me.Button7.TabIndex = 601
        Me.Button7.Text = "2"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Lime
        Me.Button6.Location = New System.Drawing.Point(871, 587)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(25, 23)
        Me.Button6.TabIndex = 599
        Me.Button6.Text = "1"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'TextBox5C
        '
        Me.TextBox5C.Location = New System.Drawing.Point(520, 590)
        Me.TextBox5C.Name = "TextBox5C"
        Me.TextBox5C.Size = New System.Drawing.Size(179, 20)
        Me.TextBox5C.TabIndex = 617
        Me.TextBox5C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6C
        '
        Me.TextBox6C.Location = New System.Drawing.Point(705, 590)
        Me.TextBox6C.Name = "TextBox6C"
        Me.TextBox6C.Size = New System.Drawing.Size(42, 20)
        Me.TextBox6C.TabIndex = 618
        Me.TextBox6C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7C
        '
        Me.TextBox7C.Location = New System.Drawing.Point(753, 590)
        Me.TextBox7C.Name = "TextBox7C"
        Me.TextBox7C.Size = New System.Drawing.Size(111, 20)
        Me.TextBox7C.TabIndex = 619
        Me.TextBox7C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8C
        '
        Me.TextBox8C.Location = New System.Drawing.Point(307, 617)
        Me.TextBox8C.Name = "TextBox8C"
        Me.TextBox8C.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8C.TabIndex = 620
        Me.TextBox8C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17C
        '
        Me.TextBox17C.Location = New System.Drawing.Point(753, 644)
        Me.TextBox17C.Name = "TextBox17C"
        Me.TextBox17C.Size = New System.Drawing.Size(111, 20)
        Me.TextBox17C.TabIndex = 629
        Me.TextBox17C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10C
        '
        Me.TextBox10C.Location = New System.Drawing.Point(521, 617)
        Me.TextBox10C.Name = "TextBox10C"
        Me.TextBox10C.Size = New System.Drawing.Size(178, 20)
        Me.TextBox10C.TabIndex = 622
        Me.TextBox10C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16C
        '
        Me.TextBox16C.Location = New System.Drawing.Point(705, 644)
        Me.TextBox16C.Name = "TextBox16C"
        Me.TextBox16C.Size = New System.Drawing.Size(42, 20)
        Me.TextBox16C.TabIndex = 628
        Me.TextBox16C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13C
        '
        Me.TextBox13C.Location = New System.Drawing.Point(307, 644)
        Me.TextBox13C.Name = "TextBox13C"
        Me.TextBox13C.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13C.TabIndex = 625
        Me.TextBox13C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11C
        '
        Me.TextBox11C.Location = New System.Drawing.Point(705, 617)
        Me.TextBox11C.Name = "TextBox11C"
        Me.TextBox11C.Size = New System.Drawing.Size(42, 20)
        Me.TextBox11C.TabIndex = 623
        Me.TextBox11C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14C
        '
        Me.TextBox14C.Location = New System.Drawing.Point(413, 644)
        Me.TextBox14C.Name = "TextBox14C"
        Me.TextBox14C.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14C.TabIndex = 626
        Me.TextBox14C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15C
        '
        Me.TextBox15C.Location = New System.Drawing.Point(521, 644)
        Me.TextBox15C.Name = "TextBox15C"
        Me.TextBox15C.Size = New System.Drawing.Size(178, 20)
        Me.TextBox15C.TabIndex = 627
        Me.TextBox15C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12C
        '
        Me.TextBox12C.Location = New System.Drawing.Point(753, 617)
        Me.TextBox12C.Name = "TextBox12C"
        Me.TextBox12C.Size = New System.Drawing.Size(111, 20)
        Me.TextBox12C.TabIndex = 624
        Me.TextBox12C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Lime
        Me.Button13.Location = New System.Drawing.Point(870, 489)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(87, 23)
        Me.Button13.TabIndex = 614
        Me.Button13.Text = "Till WPS sid 2"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Silver
        Me.Button12.Location = New System.Drawing.Point(293, 518)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(146, 23)
        Me.Button12.TabIndex = 608
        Me.Button12.Text = "Till jämförelse grundmaterial"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Silver
        Me.Button5.Location = New System.Drawing.Point(445, 518)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(119, 23)
        Me.Button5.TabIndex = 607
        Me.Button5.Text = "Till beräkna heatinput"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Silver
        Me.Button4.Location = New System.Drawing.Point(445, 489)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(119, 23)
        Me.Button4.TabIndex = 610
        Me.Button4.Text = "Till tillsatsmaterial"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Lime
        Me.Button3.Location = New System.Drawing.Point(870, 518)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(87, 23)
        Me.Button3.TabIndex = 613
        Me.Button3.Text = "Till WPS sid1"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Silver
        Me.Button2.Location = New System.Drawing.Point(293, 489)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(146, 23)
        Me.Button2.TabIndex = 609
        Me.Button2.Text = "Till EN grundmaterial"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Lime
        Me.Button1.Location = New System.Drawing.Point(870, 547)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 23)
        Me.Button1.TabIndex = 605
        Me.Button1.Text = "Skicka till WPS"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(517, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 24)
        Me.Label1.TabIndex = 635
        Me.Label1.Text = "ASME grundmaterial"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Silver
        Me.Button17.Location = New System.Drawing.Point(711, 518)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(134, 23)
        Me.Button17.TabIndex = 636
        Me.Button17.Text = "Kostnadsberäkning"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'ASME_Grundmaterial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(10, 50)
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1264, 752)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.TextBox19C)
        Me.Controls.Add(Me.TextBox18C)
        Me.Controls.Add(Me.TextBox9C)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(CompositionLabel)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Typ_GradeLabel)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(ASTM_spec_nrLabel)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.TextBox5C)
        Me.Controls.Add(Me.TextBox6C)
        Me.Controls.Add(Me.TextBox7C)
        Me.Controls.Add(Me.TextBox8C)
        Me.Controls.Add(Me.TextBox17C)
        Me.Controls.Add(Me.TextBox10C)
        Me.Controls.Add(Me.TextBox16C)
        Me.Controls.Add(Me.TextBox13C)
        Me.Controls.Add(Me.TextBox11C)
        Me.Controls.Add(Me.TextBox14C)
        Me.Controls.Add(Me.TextBox15C)
        Me.Controls.Add(Me.TextBox12C)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Uns_numberLabel)
        Me.Controls.Add(Me.Uns_numberTextBox)
        Me.Controls.Add(Typ_or_gradeLabel)
        Me.Controls.Add(Me.Typ_or_gradeTextBox)
        Me.Controls.Add(Nominal_compositionLabel)
        Me.Controls.Add(Me.Nominal_compositionTextBox)
        Me.Controls.Add(Grupp_ENLabel)
        Me.Controls.Add(Me.Grupp_ENTextBox)
        Me.Controls.Add(LeveranstillståndLabel)
        Me.Controls.Add(Me.LeveranstillståndTextBox)
        Me.Controls.Add(Me.ASME_grundmaterialDataGridView)
        Me.Controls.Add(Me.ASME_grundmaterialBindingNavigator)
        Me.Name = "ASME_Grundmaterial"
        Me.Text = "ASME_Grundmaterial"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._Databas_RENSALIXDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ASME_grundmaterialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ASME_grundmaterialBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ASME_grundmaterialBindingNavigator.ResumeLayout(False)
        Me.ASME_grundmaterialBindingNavigator.PerformLayout()
        CType(Me.ASME_grundmaterialDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _Databas_RENSALIXDataSet As SelriLia._Databas_RENSALIXDataSet
    Friend WithEvents ASME_grundmaterialBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ASME_grundmaterialTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.ASME_grundmaterialTableAdapter
    Friend WithEvents ASME_grundmaterialBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ASME_grundmaterialBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ASME_grundmaterialDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Uns_numberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Typ_or_gradeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nominal_compositionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Grupp_ENTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LeveranstillståndTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SeekToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SeekToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SeekToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents TextBox19C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9C As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox5C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12C As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator

End Class
