<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Jämförelse_grundmaterial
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
        Dim Grupp_ENLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Jämförelse_grundmaterial))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ENLabel As System.Windows.Forms.Label
        Dim UNSLabel As System.Windows.Forms.Label
        Dim ALSILabel As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Me._Databas_RENSALIXDataSet = New SelriLia._Databas_RENSALIXDataSet()
        Me.JämförelseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JämförelseTableAdapter = New SelriLia._Databas_RENSALIXDataSetTableAdapters.JämförelseTableAdapter()
        Me.JämförelseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.JämförelseBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.JämförelseDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.UNSTextBox = New System.Windows.Forms.TextBox()
        Me.ALSITextBox = New System.Windows.Forms.TextBox()
        Me.ENTextBox = New System.Windows.Forms.TextBox()
        Me.Grupp_ENTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Grupp_ENLabel = New System.Windows.Forms.Label()
        ENLabel = New System.Windows.Forms.Label()
        UNSLabel = New System.Windows.Forms.Label()
        ALSILabel = New System.Windows.Forms.Label()
        IDLabel = New System.Windows.Forms.Label()
        CType(Me._Databas_RENSALIXDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JämförelseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JämförelseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JämförelseBindingNavigator.SuspendLayout()
        CType(Me.JämförelseDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grupp_ENLabel
        '
        Grupp_ENLabel.AutoSize = True
        Grupp_ENLabel.ForeColor = System.Drawing.Color.Silver
        Grupp_ENLabel.Location = New System.Drawing.Point(121, 323)
        Grupp_ENLabel.Name = "Grupp_ENLabel"
        Grupp_ENLabel.Size = New System.Drawing.Size(57, 13)
        Grupp_ENLabel.TabIndex = 11
        Grupp_ENLabel.Text = "Grupp EN:"
        '
        'ENLabel
        '
        ENLabel.AutoSize = True
        ENLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ENLabel.Location = New System.Drawing.Point(514, 480)
        ENLabel.Name = "ENLabel"
        ENLabel.Size = New System.Drawing.Size(98, 16)
        ENLabel.TabIndex = 9
        ENLabel.Text = "EN: Material Nr"
        '
        'UNSLabel
        '
        UNSLabel.AutoSize = True
        UNSLabel.ForeColor = System.Drawing.Color.Silver
        UNSLabel.Location = New System.Drawing.Point(134, 245)
        UNSLabel.Name = "UNSLabel"
        UNSLabel.Size = New System.Drawing.Size(33, 13)
        UNSLabel.TabIndex = 5
        UNSLabel.Text = "UNS:"
        '
        'ALSILabel
        '
        ALSILabel.AutoSize = True
        ALSILabel.ForeColor = System.Drawing.Color.Silver
        ALSILabel.Location = New System.Drawing.Point(134, 271)
        ALSILabel.Name = "ALSILabel"
        ALSILabel.Size = New System.Drawing.Size(33, 13)
        ALSILabel.TabIndex = 7
        ALSILabel.Text = "ALSI:"
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.ForeColor = System.Drawing.Color.Silver
        IDLabel.Location = New System.Drawing.Point(134, 219)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 3
        IDLabel.Text = "ID:"
        '
        '_Databas_RENSALIXDataSet
        '
        Me._Databas_RENSALIXDataSet.DataSetName = "_Databas_RENSALIXDataSet"
        Me._Databas_RENSALIXDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'JämförelseBindingSource
        '
        Me.JämförelseBindingSource.DataMember = "Jämförelse"
        Me.JämförelseBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'JämförelseTableAdapter
        '
        Me.JämförelseTableAdapter.ClearBeforeFill = True
        '
        'JämförelseBindingNavigator
        '
        Me.JämförelseBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.JämförelseBindingNavigator.BindingSource = Me.JämförelseBindingSource
        Me.JämförelseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.JämförelseBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.JämförelseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.JämförelseBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripTextBox1, Me.ToolStripSeparator2, Me.ToolStripLabel2, Me.ToolStripTextBox2, Me.ToolStripSeparator3, Me.ToolStripLabel3, Me.ToolStripTextBox3, Me.ToolStripSeparator4, Me.ToolStripLabel4, Me.ToolStripTextBox4, Me.ToolStripSeparator5, Me.ToolStripButton1, Me.ToolStripSeparator6, Me.ToolStripButton2, Me.ToolStripSeparator7, Me.ToolStripButton3, Me.ToolStripSeparator8})
        Me.JämförelseBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.JämförelseBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.JämförelseBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.JämförelseBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.JämförelseBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.JämförelseBindingNavigator.Name = "JämförelseBindingNavigator"
        Me.JämförelseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.JämförelseBindingNavigator.Size = New System.Drawing.Size(1264, 25)
        Me.JämförelseBindingNavigator.TabIndex = 0
        Me.JämförelseBindingNavigator.Text = "BindingNavigator1"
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
        'JämförelseBindingNavigatorSaveItem
        '
        Me.JämförelseBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.JämförelseBindingNavigatorSaveItem.Image = CType(resources.GetObject("JämförelseBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.JämförelseBindingNavigatorSaveItem.Name = "JämförelseBindingNavigatorSaveItem"
        Me.JämförelseBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.JämförelseBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(72, 22)
        Me.ToolStripLabel1.Text = "Sök Material"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(71, 22)
        Me.ToolStripLabel2.Text = "Sök ALSI: Nr"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(63, 22)
        Me.ToolStripLabel3.Text = "Sök EN: Nr"
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(61, 22)
        Me.ToolStripLabel4.Text = "Sök:grupp"
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(100, 25)
        KeepDesignedWidth(Me.ToolStripTextBox1, Me.ToolStripTextBox2, Me.ToolStripTextBox3, Me.ToolStripTextBox4)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(54, 22)
        Me.ToolStripButton1.Text = "Till WPS"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(104, 22)
        Me.ToolStripButton2.Text = "EN:grundmaterial"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(120, 19)
        Me.ToolStripButton3.Text = "ASME:grundmaterial"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'JämförelseDataGridView
        '
        Me.JämförelseDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.JämförelseDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.JämförelseDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.JämförelseDataGridView.DataSource = Me.JämförelseBindingSource
        Me.JämförelseDataGridView.Location = New System.Drawing.Point(393, 69)
        Me.JämförelseDataGridView.Name = "JämförelseDataGridView"
        Me.JämförelseDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.JämförelseDataGridView.Size = New System.Drawing.Size(510, 342)
        Me.JämförelseDataGridView.TabIndex = 1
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
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "UNS"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Material"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 115
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 120
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ALSI"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ALSI"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 115
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "EN"
        Me.DataGridViewTextBoxColumn4.HeaderText = "EN"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 95
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Grupp_EN"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Grupp_EN"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 55
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 60
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(525, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(254, 25)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Jämförelse grundmaterial"
        '
        'IDTextBox
        '
        Me.IDTextBox.BackColor = System.Drawing.Color.Silver
        Me.IDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JämförelseBindingSource, "ID", True))
        Me.IDTextBox.ForeColor = System.Drawing.Color.Silver
        Me.IDTextBox.Location = New System.Drawing.Point(197, 216)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(100, 13)
        Me.IDTextBox.TabIndex = 4
        '
        'UNSTextBox
        '
        Me.UNSTextBox.BackColor = System.Drawing.Color.Silver
        Me.UNSTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UNSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JämförelseBindingSource, "UNS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UNSTextBox.ForeColor = System.Drawing.Color.Silver
        Me.UNSTextBox.Location = New System.Drawing.Point(197, 242)
        Me.UNSTextBox.Name = "UNSTextBox"
        Me.UNSTextBox.Size = New System.Drawing.Size(100, 13)
        Me.UNSTextBox.TabIndex = 6
        '
        'ALSITextBox
        '
        Me.ALSITextBox.BackColor = System.Drawing.Color.Silver
        Me.ALSITextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ALSITextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JämförelseBindingSource, "ALSI", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ALSITextBox.ForeColor = System.Drawing.Color.Silver
        Me.ALSITextBox.Location = New System.Drawing.Point(197, 268)
        Me.ALSITextBox.Name = "ALSITextBox"
        Me.ALSITextBox.Size = New System.Drawing.Size(100, 13)
        Me.ALSITextBox.TabIndex = 8
        '
        'ENTextBox
        '
        Me.ENTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JämförelseBindingSource, "EN", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ENTextBox.Location = New System.Drawing.Point(630, 476)
        Me.ENTextBox.Name = "ENTextBox"
        Me.ENTextBox.Size = New System.Drawing.Size(121, 20)
        Me.ENTextBox.TabIndex = 10
        '
        'Grupp_ENTextBox
        '
        Me.Grupp_ENTextBox.BackColor = System.Drawing.Color.Silver
        Me.Grupp_ENTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Grupp_ENTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JämförelseBindingSource, "Grupp_EN", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Grupp_ENTextBox.ForeColor = System.Drawing.Color.Silver
        Me.Grupp_ENTextBox.Location = New System.Drawing.Point(197, 320)
        Me.Grupp_ENTextBox.Name = "Grupp_ENTextBox"
        Me.Grupp_ENTextBox.Size = New System.Drawing.Size(100, 13)
        Me.Grupp_ENTextBox.TabIndex = 12
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(619, 513)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(146, 57)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Sök material Nr i" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EN_Grundmaterial" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dat" & _
            "abas"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Jämförelse_grundmaterial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(10, 50)
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1264, 752)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(UNSLabel)
        Me.Controls.Add(Me.UNSTextBox)
        Me.Controls.Add(ALSILabel)
        Me.Controls.Add(Me.ALSITextBox)
        Me.Controls.Add(ENLabel)
        Me.Controls.Add(Me.ENTextBox)
        Me.Controls.Add(Grupp_ENLabel)
        Me.Controls.Add(Me.Grupp_ENTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.JämförelseDataGridView)
        Me.Controls.Add(Me.JämförelseBindingNavigator)
        Me.Name = "Jämförelse_grundmaterial"
        Me.Text = "Jämförelse_grundmaterial"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._Databas_RENSALIXDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JämförelseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JämförelseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JämförelseBindingNavigator.ResumeLayout(False)
        Me.JämförelseBindingNavigator.PerformLayout()
        CType(Me.JämförelseDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _Databas_RENSALIXDataSet As SelriLia._Databas_RENSALIXDataSet
    Friend WithEvents JämförelseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JämförelseTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.JämförelseTableAdapter
    Friend WithEvents JämförelseBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents JämförelseBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents JämförelseDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UNSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ALSITextBox As System.Windows.Forms.TextBox
    Friend WithEvents ENTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Grupp_ENTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
