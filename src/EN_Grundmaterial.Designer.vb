<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EN_Grundmaterial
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
        Dim Material_nrLabel As System.Windows.Forms.Label
        Dim StandardLabel As System.Windows.Forms.Label
        Dim BeteckningLabel As System.Windows.Forms.Label
        Dim GruppLabel As System.Windows.Forms.Label
        Dim LeveranstillståndLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EN_Grundmaterial))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me._Databas_RENSALIXDataSet = New SelriLia._Databas_RENSALIXDataSet()
        Me.EN_grundmaterialBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EN_grundmaterialTableAdapter = New SelriLia._Databas_RENSALIXDataSetTableAdapters.EN_grundmaterialTableAdapter()
        Me.EN_grundmaterialBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.EN_grundmaterialBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.SeekToolStripTextBox1A = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.SeekToolStripTextBox2A = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.SeekToolStripTextBox3A = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.EN_grundmaterialDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.TextBox19B = New System.Windows.Forms.TextBox()
        Me.TextBox18B = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox9B = New System.Windows.Forms.TextBox()
        Me.TextBox5B = New System.Windows.Forms.TextBox()
        Me.TextBox6B = New System.Windows.Forms.TextBox()
        Me.TextBox7B = New System.Windows.Forms.TextBox()
        Me.TextBox8B = New System.Windows.Forms.TextBox()
        Me.TextBox10B = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox11B = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox12B = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox13B = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox14B = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox15B = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox16B = New System.Windows.Forms.TextBox()
        Me.TextBox17B = New System.Windows.Forms.TextBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.Material_NrTextBox = New System.Windows.Forms.TextBox()
        Me.StandardTextBox = New System.Windows.Forms.TextBox()
        Me.BeteckningTextBox = New System.Windows.Forms.TextBox()
        Me.GruppTextBox = New System.Windows.Forms.TextBox()
        Me.LeveranstillståndTextBox = New System.Windows.Forms.TextBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        IDLabel = New System.Windows.Forms.Label()
        Material_nrLabel = New System.Windows.Forms.Label()
        StandardLabel = New System.Windows.Forms.Label()
        BeteckningLabel = New System.Windows.Forms.Label()
        GruppLabel = New System.Windows.Forms.Label()
        LeveranstillståndLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        CType(Me._Databas_RENSALIXDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EN_grundmaterialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EN_grundmaterialBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EN_grundmaterialBindingNavigator.SuspendLayout()
        CType(Me.EN_grundmaterialDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(299, 414)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 653
        IDLabel.Text = "ID:"
        '
        'Material_nrLabel
        '
        Material_nrLabel.AutoSize = True
        Material_nrLabel.Location = New System.Drawing.Point(357, 414)
        Material_nrLabel.Name = "Material_nrLabel"
        Material_nrLabel.Size = New System.Drawing.Size(59, 13)
        Material_nrLabel.TabIndex = 655
        Material_nrLabel.Text = "Material nr:"
        '
        'StandardLabel
        '
        StandardLabel.AutoSize = True
        StandardLabel.Location = New System.Drawing.Point(464, 413)
        StandardLabel.Name = "StandardLabel"
        StandardLabel.Size = New System.Drawing.Size(53, 13)
        StandardLabel.TabIndex = 657
        StandardLabel.Text = "Standard:"
        '
        'BeteckningLabel
        '
        BeteckningLabel.AutoSize = True
        BeteckningLabel.Location = New System.Drawing.Point(596, 414)
        BeteckningLabel.Name = "BeteckningLabel"
        BeteckningLabel.Size = New System.Drawing.Size(64, 13)
        BeteckningLabel.TabIndex = 659
        BeteckningLabel.Text = "Beteckning:"
        '
        'GruppLabel
        '
        GruppLabel.AutoSize = True
        GruppLabel.Location = New System.Drawing.Point(728, 414)
        GruppLabel.Name = "GruppLabel"
        GruppLabel.Size = New System.Drawing.Size(39, 13)
        GruppLabel.TabIndex = 661
        GruppLabel.Text = "Grupp:"
        '
        'LeveranstillståndLabel
        '
        LeveranstillståndLabel.AutoSize = True
        LeveranstillståndLabel.Location = New System.Drawing.Point(784, 414)
        LeveranstillståndLabel.Name = "LeveranstillståndLabel"
        LeveranstillståndLabel.Size = New System.Drawing.Size(89, 13)
        LeveranstillståndLabel.TabIndex = 663
        LeveranstillståndLabel.Text = "Leveranstillstånd:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(332, 538)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(61, 13)
        Label2.TabIndex = 648
        Label2.Text = "Material Nr:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(438, 538)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(53, 13)
        Label3.TabIndex = 649
        Label3.Text = "Standard:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(563, 538)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(64, 13)
        Label4.TabIndex = 650
        Label4.Text = "Beteckning:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(706, 538)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(39, 13)
        Label5.TabIndex = 651
        Label5.Text = "Grupp:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(756, 538)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(89, 13)
        Label6.TabIndex = 652
        Label6.Text = "Leveranstillstånd:"
        '
        '_Databas_RENSALIXDataSet
        '
        Me._Databas_RENSALIXDataSet.DataSetName = "_Databas_RENSALIXDataSet"
        Me._Databas_RENSALIXDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EN_grundmaterialBindingSource
        '
        Me.EN_grundmaterialBindingSource.DataMember = "EN-grundmaterial"
        Me.EN_grundmaterialBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'EN_grundmaterialTableAdapter
        '
        Me.EN_grundmaterialTableAdapter.ClearBeforeFill = True
        '
        'EN_grundmaterialBindingNavigator
        '
        Me.EN_grundmaterialBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.EN_grundmaterialBindingNavigator.BindingSource = Me.EN_grundmaterialBindingSource
        Me.EN_grundmaterialBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.EN_grundmaterialBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.EN_grundmaterialBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.EN_grundmaterialBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.SeekToolStripTextBox1A, Me.ToolStripSeparator2, Me.ToolStripLabel2, Me.SeekToolStripTextBox2A, Me.ToolStripSeparator3, Me.ToolStripLabel3, Me.SeekToolStripTextBox3A, Me.ToolStripSeparator4, Me.ToolStripButton1, Me.ToolStripSeparator5, Me.ToolStripButton2, Me.ToolStripSeparator6})
        Me.EN_grundmaterialBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.EN_grundmaterialBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.EN_grundmaterialBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.EN_grundmaterialBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.EN_grundmaterialBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.EN_grundmaterialBindingNavigator.Name = "EN_grundmaterialBindingNavigator"
        Me.EN_grundmaterialBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.EN_grundmaterialBindingNavigator.Size = New System.Drawing.Size(1264, 25)
        Me.EN_grundmaterialBindingNavigator.TabIndex = 0
        Me.EN_grundmaterialBindingNavigator.Text = "BindingNavigator1"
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
        'EN_grundmaterialBindingNavigatorSaveItem
        '
        Me.EN_grundmaterialBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EN_grundmaterialBindingNavigatorSaveItem.Image = CType(resources.GetObject("EN_grundmaterialBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.EN_grundmaterialBindingNavigatorSaveItem.Name = "EN_grundmaterialBindingNavigatorSaveItem"
        Me.EN_grundmaterialBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.EN_grundmaterialBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(88, 22)
        Me.ToolStripLabel1.Text = "Sök material:Nr"
        '
        'SeekToolStripTextBox1A
        '
        Me.SeekToolStripTextBox1A.Name = "SeekToolStripTextBox1A"
        Me.SeekToolStripTextBox1A.Size = New System.Drawing.Size(100, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(88, 22)
        Me.ToolStripLabel2.Text = "Sök beteckning"
        '
        'SeekToolStripTextBox2A
        '
        Me.SeekToolStripTextBox2A.Name = "SeekToolStripTextBox2A"
        Me.SeekToolStripTextBox2A.Size = New System.Drawing.Size(100, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(61, 22)
        Me.ToolStripLabel3.Text = "Sök grupp"
        '
        'SeekToolStripTextBox3A
        '
        Me.SeekToolStripTextBox3A.Name = "SeekToolStripTextBox3A"
        Me.SeekToolStripTextBox3A.Size = New System.Drawing.Size(100, 25)
        KeepDesignedWidth(Me.SeekToolStripTextBox1A, Me.SeekToolStripTextBox2A, Me.SeekToolStripTextBox3A)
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
        Me.ToolStripButton1.Size = New System.Drawing.Size(112, 22)
        Me.ToolStripButton1.Text = "Kostnadsberäkning"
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
        Me.ToolStripButton2.Size = New System.Drawing.Size(60, 22)
        Me.ToolStripButton2.Text = "Wordpad"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'EN_grundmaterialDataGridView
        '
        Me.EN_grundmaterialDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EN_grundmaterialDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.EN_grundmaterialDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.EN_grundmaterialDataGridView.DataSource = Me.EN_grundmaterialBindingSource
        Me.EN_grundmaterialDataGridView.Location = New System.Drawing.Point(271, 61)
        Me.EN_grundmaterialDataGridView.Name = "EN_grundmaterialDataGridView"
        Me.EN_grundmaterialDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EN_grundmaterialDataGridView.Size = New System.Drawing.Size(641, 344)
        Me.EN_grundmaterialDataGridView.TabIndex = 1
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
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Material_Nr"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Material_Nr"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 95
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Standard"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Standard"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 95
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 96
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Beteckning"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Beteckning"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 170
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 173
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Grupp"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Grupp"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 45
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 47
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Leveranstillstånd"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Leveranstillstånd"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 110
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 111
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Silver
        Me.Button16.Location = New System.Drawing.Point(528, 492)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(138, 23)
        Me.Button16.TabIndex = 624
        Me.Button16.Text = "Beräkna svetslängd"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Silver
        Me.Button15.Location = New System.Drawing.Point(417, 492)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(105, 23)
        Me.Button15.TabIndex = 625
        Me.Button15.Text = "Till skyddsgaser"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Silver
        Me.Button14.Location = New System.Drawing.Point(280, 492)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(131, 23)
        Me.Button14.TabIndex = 626
        Me.Button14.Text = "Till värmebehandling"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Silver
        Me.Button13.Location = New System.Drawing.Point(672, 463)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(153, 23)
        Me.Button13.TabIndex = 630
        Me.Button13.Text = "Till jämförelse grundmaterial"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'TextBox19B
        '
        Me.TextBox19B.Location = New System.Drawing.Point(417, 555)
        Me.TextBox19B.Name = "TextBox19B"
        Me.TextBox19B.Size = New System.Drawing.Size(96, 20)
        Me.TextBox19B.TabIndex = 634
        Me.TextBox19B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18B
        '
        Me.TextBox18B.Location = New System.Drawing.Point(311, 555)
        Me.TextBox18B.Name = "TextBox18B"
        Me.TextBox18B.Size = New System.Drawing.Size(100, 20)
        Me.TextBox18B.TabIndex = 633
        Me.TextBox18B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Silver
        Me.Button12.Location = New System.Drawing.Point(528, 463)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(138, 23)
        Me.Button12.TabIndex = 629
        Me.Button12.Text = "Till beräkna heatinput"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Silver
        Me.Button11.Location = New System.Drawing.Point(417, 463)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(105, 23)
        Me.Button11.TabIndex = 628
        Me.Button11.Text = "Till tillsatsmaterial"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Lime
        Me.Button10.Location = New System.Drawing.Point(846, 491)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(100, 23)
        Me.Button10.TabIndex = 631
        Me.Button10.Text = "Till WPS sid1"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Silver
        Me.Button9.Location = New System.Drawing.Point(280, 463)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(131, 23)
        Me.Button9.TabIndex = 627
        Me.Button9.Text = "Till Asme grundmaterial"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Lime
        Me.Button8.Location = New System.Drawing.Point(846, 463)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(100, 23)
        Me.Button8.TabIndex = 632
        Me.Button8.Text = "Till WPS sid 2"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Lime
        Me.Button1.Location = New System.Drawing.Point(846, 519)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.TabIndex = 623
        Me.Button1.Text = "Skicka till WPS"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox9B
        '
        Me.TextBox9B.Location = New System.Drawing.Point(417, 580)
        Me.TextBox9B.Name = "TextBox9B"
        Me.TextBox9B.Size = New System.Drawing.Size(96, 20)
        Me.TextBox9B.TabIndex = 639
        Me.TextBox9B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5B
        '
        Me.TextBox5B.Location = New System.Drawing.Point(519, 555)
        Me.TextBox5B.Name = "TextBox5B"
        Me.TextBox5B.Size = New System.Drawing.Size(173, 20)
        Me.TextBox5B.TabIndex = 635
        Me.TextBox5B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6B
        '
        Me.TextBox6B.Location = New System.Drawing.Point(698, 554)
        Me.TextBox6B.Name = "TextBox6B"
        Me.TextBox6B.Size = New System.Drawing.Size(47, 20)
        Me.TextBox6B.TabIndex = 636
        Me.TextBox6B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7B
        '
        Me.TextBox7B.Location = New System.Drawing.Point(751, 554)
        Me.TextBox7B.Name = "TextBox7B"
        Me.TextBox7B.Size = New System.Drawing.Size(111, 20)
        Me.TextBox7B.TabIndex = 637
        Me.TextBox7B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8B
        '
        Me.TextBox8B.Location = New System.Drawing.Point(311, 580)
        Me.TextBox8B.Name = "TextBox8B"
        Me.TextBox8B.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8B.TabIndex = 638
        Me.TextBox8B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10B
        '
        Me.TextBox10B.Location = New System.Drawing.Point(519, 580)
        Me.TextBox10B.Name = "TextBox10B"
        Me.TextBox10B.Size = New System.Drawing.Size(173, 20)
        Me.TextBox10B.TabIndex = 640
        Me.TextBox10B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Red
        Me.Button7.Location = New System.Drawing.Point(919, 605)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 622
        Me.Button7.Text = "Rensa rad"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'TextBox11B
        '
        Me.TextBox11B.Location = New System.Drawing.Point(698, 580)
        Me.TextBox11B.Name = "TextBox11B"
        Me.TextBox11B.Size = New System.Drawing.Size(47, 20)
        Me.TextBox11B.TabIndex = 641
        Me.TextBox11B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Red
        Me.Button6.Location = New System.Drawing.Point(919, 579)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 620
        Me.Button6.Text = "Rensa rad"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'TextBox12B
        '
        Me.TextBox12B.Location = New System.Drawing.Point(751, 580)
        Me.TextBox12B.Name = "TextBox12B"
        Me.TextBox12B.Size = New System.Drawing.Size(111, 20)
        Me.TextBox12B.TabIndex = 642
        Me.TextBox12B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(919, 553)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 618
        Me.Button5.Text = "Rensa rad"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TextBox13B
        '
        Me.TextBox13B.Location = New System.Drawing.Point(311, 607)
        Me.TextBox13B.Name = "TextBox13B"
        Me.TextBox13B.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13B.TabIndex = 643
        Me.TextBox13B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Lime
        Me.Button4.Location = New System.Drawing.Point(881, 605)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(28, 23)
        Me.Button4.TabIndex = 621
        Me.Button4.Text = "3"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'TextBox14B
        '
        Me.TextBox14B.Location = New System.Drawing.Point(417, 606)
        Me.TextBox14B.Name = "TextBox14B"
        Me.TextBox14B.Size = New System.Drawing.Size(96, 20)
        Me.TextBox14B.TabIndex = 644
        Me.TextBox14B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Lime
        Me.Button3.Location = New System.Drawing.Point(881, 579)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(28, 23)
        Me.Button3.TabIndex = 619
        Me.Button3.Text = "2"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TextBox15B
        '
        Me.TextBox15B.Location = New System.Drawing.Point(519, 606)
        Me.TextBox15B.Name = "TextBox15B"
        Me.TextBox15B.Size = New System.Drawing.Size(173, 20)
        Me.TextBox15B.TabIndex = 645
        Me.TextBox15B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Lime
        Me.Button2.Location = New System.Drawing.Point(881, 553)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(28, 23)
        Me.Button2.TabIndex = 617
        Me.Button2.Text = "1"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TextBox16B
        '
        Me.TextBox16B.Location = New System.Drawing.Point(698, 606)
        Me.TextBox16B.Name = "TextBox16B"
        Me.TextBox16B.Size = New System.Drawing.Size(47, 20)
        Me.TextBox16B.TabIndex = 646
        Me.TextBox16B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17B
        '
        Me.TextBox17B.Location = New System.Drawing.Point(750, 606)
        Me.TextBox17B.Name = "TextBox17B"
        Me.TextBox17B.Size = New System.Drawing.Size(112, 20)
        Me.TextBox17B.TabIndex = 647
        Me.TextBox17B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EN_grundmaterialBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(286, 430)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(45, 20)
        Me.IDTextBox.TabIndex = 664
        '
        'Material_NrTextBox
        '
        Me.Material_NrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EN_grundmaterialBindingSource, "Material_Nr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Material_NrTextBox.Location = New System.Drawing.Point(337, 430)
        Me.Material_NrTextBox.Name = "Material_NrTextBox"
        Me.Material_NrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Material_NrTextBox.TabIndex = 666
        '
        'StandardTextBox
        '
        Me.StandardTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EN_grundmaterialBindingSource, "Standard", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StandardTextBox.Location = New System.Drawing.Point(443, 430)
        Me.StandardTextBox.Name = "StandardTextBox"
        Me.StandardTextBox.Size = New System.Drawing.Size(96, 20)
        Me.StandardTextBox.TabIndex = 668
        '
        'BeteckningTextBox
        '
        Me.BeteckningTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EN_grundmaterialBindingSource, "Beteckning", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BeteckningTextBox.Location = New System.Drawing.Point(545, 430)
        Me.BeteckningTextBox.Name = "BeteckningTextBox"
        Me.BeteckningTextBox.Size = New System.Drawing.Size(173, 20)
        Me.BeteckningTextBox.TabIndex = 670
        '
        'GruppTextBox
        '
        Me.GruppTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EN_grundmaterialBindingSource, "Grupp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GruppTextBox.Location = New System.Drawing.Point(724, 430)
        Me.GruppTextBox.Name = "GruppTextBox"
        Me.GruppTextBox.Size = New System.Drawing.Size(47, 20)
        Me.GruppTextBox.TabIndex = 672
        '
        'LeveranstillståndTextBox
        '
        Me.LeveranstillståndTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EN_grundmaterialBindingSource, "Leveranstillstånd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LeveranstillståndTextBox.Location = New System.Drawing.Point(777, 430)
        Me.LeveranstillståndTextBox.Name = "LeveranstillståndTextBox"
        Me.LeveranstillståndTextBox.Size = New System.Drawing.Size(111, 20)
        Me.LeveranstillståndTextBox.TabIndex = 674
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Silver
        Me.Button17.Location = New System.Drawing.Point(751, 492)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(74, 23)
        Me.Button17.TabIndex = 675
        Me.Button17.Text = "EXIT"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(514, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(178, 25)
        Me.Label1.TabIndex = 676
        Me.Label1.Text = "EN grundmaterial"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(919, 61)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(333, 344)
        Me.RichTextBox1.TabIndex = 677
        Me.RichTextBox1.Text = ""
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(919, 32)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(103, 23)
        Me.Button18.TabIndex = 678
        Me.Button18.Text = "Spara ny standard"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(1040, 32)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(100, 23)
        Me.Button19.TabIndex = 679
        Me.Button19.Text = "Öppna standarder"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(1160, 32)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(92, 23)
        Me.Button20.TabIndex = 680
        Me.Button20.Text = "Stäng ner"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Silver
        Me.Button21.Location = New System.Drawing.Point(672, 492)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(75, 23)
        Me.Button21.TabIndex = 681
        Me.Button21.Text = "Schaeffler"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'EN_Grundmaterial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(10, 50)
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1264, 784)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.Material_NrTextBox)
        Me.Controls.Add(Me.StandardTextBox)
        Me.Controls.Add(Me.BeteckningTextBox)
        Me.Controls.Add(Me.GruppTextBox)
        Me.Controls.Add(Me.LeveranstillståndTextBox)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Material_nrLabel)
        Me.Controls.Add(StandardLabel)
        Me.Controls.Add(BeteckningLabel)
        Me.Controls.Add(GruppLabel)
        Me.Controls.Add(LeveranstillståndLabel)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.TextBox19B)
        Me.Controls.Add(Me.TextBox18B)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox9B)
        Me.Controls.Add(Me.TextBox5B)
        Me.Controls.Add(Me.TextBox6B)
        Me.Controls.Add(Me.TextBox7B)
        Me.Controls.Add(Me.TextBox8B)
        Me.Controls.Add(Me.TextBox10B)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.TextBox11B)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.TextBox12B)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TextBox13B)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TextBox14B)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox15B)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox16B)
        Me.Controls.Add(Me.TextBox17B)
        Me.Controls.Add(Me.EN_grundmaterialDataGridView)
        Me.Controls.Add(Me.EN_grundmaterialBindingNavigator)
        Me.Name = "EN_Grundmaterial"
        Me.Text = "EN_Grundmaterial"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._Databas_RENSALIXDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EN_grundmaterialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EN_grundmaterialBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EN_grundmaterialBindingNavigator.ResumeLayout(False)
        Me.EN_grundmaterialBindingNavigator.PerformLayout()
        CType(Me.EN_grundmaterialDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _Databas_RENSALIXDataSet As SelriLia._Databas_RENSALIXDataSet
    Friend WithEvents EN_grundmaterialBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EN_grundmaterialTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.EN_grundmaterialTableAdapter
    Friend WithEvents EN_grundmaterialBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents EN_grundmaterialBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents EN_grundmaterialDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents TextBox19B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18B As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox9B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10B As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox11B As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox12B As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox13B As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox14B As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox15B As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox16B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17B As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SeekToolStripTextBox1A As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SeekToolStripTextBox2A As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SeekToolStripTextBox3A As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Material_NrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StandardTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BeteckningTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GruppTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LeveranstillståndTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
End Class
