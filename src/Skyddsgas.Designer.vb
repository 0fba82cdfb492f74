<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Skyddsgas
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim IDLabel As System.Windows.Forms.Label
        Dim TillverkareLabel As System.Windows.Forms.Label
        Dim SkyddsgasLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Skyddsgas))
        Me.Label6 = New System.Windows.Forms.Label()
        Me._Databas_RENSALIXDataSet = New SelriLia._Databas_RENSALIXDataSet()
        Me.SkyddsgasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SkyddsgasTableAdapter = New SelriLia._Databas_RENSALIXDataSetTableAdapters.SkyddsgasTableAdapter()
        Me.SkyddsgasBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.SkyddsgasBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.SeekToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.SeekToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.SkyddsgasDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.TillverkareTextBox = New System.Windows.Forms.TextBox()
        Me.SkyddsgasTextBox = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TextBox2D = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1D = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        IDLabel = New System.Windows.Forms.Label()
        TillverkareLabel = New System.Windows.Forms.Label()
        SkyddsgasLabel = New System.Windows.Forms.Label()
        CType(Me._Databas_RENSALIXDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SkyddsgasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SkyddsgasBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SkyddsgasBindingNavigator.SuspendLayout()
        CType(Me.SkyddsgasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(420, 374)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 55
        IDLabel.Text = "ID:"
        '
        'TillverkareLabel
        '
        TillverkareLabel.AutoSize = True
        TillverkareLabel.Location = New System.Drawing.Point(505, 374)
        TillverkareLabel.Name = "TillverkareLabel"
        TillverkareLabel.Size = New System.Drawing.Size(59, 13)
        TillverkareLabel.TabIndex = 57
        TillverkareLabel.Text = "Tillverkare:"
        '
        'SkyddsgasLabel
        '
        SkyddsgasLabel.AutoSize = True
        SkyddsgasLabel.Location = New System.Drawing.Point(690, 374)
        SkyddsgasLabel.Name = "SkyddsgasLabel"
        SkyddsgasLabel.Size = New System.Drawing.Size(62, 13)
        SkyddsgasLabel.TabIndex = 59
        SkyddsgasLabel.Text = "Skyddsgas:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(547, 99)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 24)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = "Skyddsgaser"
        '
        '_Databas_RENSALIXDataSet
        '
        Me._Databas_RENSALIXDataSet.DataSetName = "_Databas_RENSALIXDataSet"
        Me._Databas_RENSALIXDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SkyddsgasBindingSource
        '
        Me.SkyddsgasBindingSource.DataMember = "Skyddsgas"
        Me.SkyddsgasBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'SkyddsgasTableAdapter
        '
        Me.SkyddsgasTableAdapter.ClearBeforeFill = True
        '
        'SkyddsgasBindingNavigator
        '
        Me.SkyddsgasBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.SkyddsgasBindingNavigator.BindingSource = Me.SkyddsgasBindingSource
        Me.SkyddsgasBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SkyddsgasBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.SkyddsgasBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.SkyddsgasBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.SeekToolStripTextBox1, Me.ToolStripSeparator2, Me.ToolStripLabel2, Me.SeekToolStripTextBox2})
        Me.SkyddsgasBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SkyddsgasBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SkyddsgasBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SkyddsgasBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SkyddsgasBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SkyddsgasBindingNavigator.Name = "SkyddsgasBindingNavigator"
        Me.SkyddsgasBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SkyddsgasBindingNavigator.Size = New System.Drawing.Size(1264, 25)
        Me.SkyddsgasBindingNavigator.TabIndex = 55
        Me.SkyddsgasBindingNavigator.Text = "BindingNavigator1"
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
        'SkyddsgasBindingNavigatorSaveItem
        '
        Me.SkyddsgasBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SkyddsgasBindingNavigatorSaveItem.Image = CType(resources.GetObject("SkyddsgasBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.SkyddsgasBindingNavigatorSaveItem.Name = "SkyddsgasBindingNavigatorSaveItem"
        Me.SkyddsgasBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.SkyddsgasBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripLabel1.Text = "Sök tillverkare"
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
        Me.ToolStripLabel2.Size = New System.Drawing.Size(83, 22)
        Me.ToolStripLabel2.Text = "Sök skyddsgas"
        '
        'SeekToolStripTextBox2
        '
        Me.SeekToolStripTextBox2.Name = "SeekToolStripTextBox2"
        Me.SeekToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        KeepDesignedWidth(Me.SeekToolStripTextBox1, Me.SeekToolStripTextBox2)
        '
        'SkyddsgasDataGridView
        '
        Me.SkyddsgasDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SkyddsgasDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.SkyddsgasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.SkyddsgasDataGridView.DataSource = Me.SkyddsgasBindingSource
        Me.SkyddsgasDataGridView.Location = New System.Drawing.Point(384, 139)
        Me.SkyddsgasDataGridView.Name = "SkyddsgasDataGridView"
        Me.SkyddsgasDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SkyddsgasDataGridView.Size = New System.Drawing.Size(486, 220)
        Me.SkyddsgasDataGridView.TabIndex = 55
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
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Tillverkare"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Tillverkare"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 145
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Skyddsgas"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Skyddsgas"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 200
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 218
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SkyddsgasBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(408, 390)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(45, 20)
        Me.IDTextBox.TabIndex = 56
        '
        'TillverkareTextBox
        '
        Me.TillverkareTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SkyddsgasBindingSource, "Tillverkare", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TillverkareTextBox.Location = New System.Drawing.Point(459, 390)
        Me.TillverkareTextBox.Name = "TillverkareTextBox"
        Me.TillverkareTextBox.Size = New System.Drawing.Size(150, 20)
        Me.TillverkareTextBox.TabIndex = 58
        '
        'SkyddsgasTextBox
        '
        Me.SkyddsgasTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SkyddsgasBindingSource, "Skyddsgas", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SkyddsgasTextBox.Location = New System.Drawing.Point(615, 390)
        Me.SkyddsgasTextBox.Name = "SkyddsgasTextBox"
        Me.SkyddsgasTextBox.Size = New System.Drawing.Size(209, 20)
        Me.SkyddsgasTextBox.TabIndex = 60
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Silver
        Me.Button12.Location = New System.Drawing.Point(761, 569)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(140, 23)
        Me.Button12.TabIndex = 72
        Me.Button12.Text = "Till utdragslängd elektrod"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'TextBox2D
        '
        Me.TextBox2D.Location = New System.Drawing.Point(694, 509)
        Me.TextBox2D.Name = "TextBox2D"
        Me.TextBox2D.Size = New System.Drawing.Size(43, 20)
        Me.TextBox2D.TabIndex = 66
        Me.TextBox2D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.LightGray
        Me.Label3.Location = New System.Drawing.Point(531, 516)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 13)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "Plasmagas fyll i antal L/Min"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Lime
        Me.Button10.Location = New System.Drawing.Point(344, 511)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(181, 23)
        Me.Button10.TabIndex = 65
        Me.Button10.Text = "Skicka plasmagas till WPS"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Silver
        Me.Button11.Location = New System.Drawing.Point(761, 540)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(140, 23)
        Me.Button11.TabIndex = 71
        Me.Button11.Text = "Till värmebehandling"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.Location = New System.Drawing.Point(531, 486)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(157, 13)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "  Rotskyddsgas fyll i antal L/Min"
        '
        'TextBox1D
        '
        Me.TextBox1D.BackColor = System.Drawing.Color.White
        Me.TextBox1D.Location = New System.Drawing.Point(694, 483)
        Me.TextBox1D.Name = "TextBox1D"
        Me.TextBox1D.Size = New System.Drawing.Size(43, 20)
        Me.TextBox1D.TabIndex = 64
        Me.TextBox1D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Lime
        Me.Button9.Location = New System.Drawing.Point(344, 452)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(181, 23)
        Me.Button9.TabIndex = 62
        Me.Button9.Text = "Skicka svetsgas metod 2 till WPS"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Silver
        Me.Button8.Location = New System.Drawing.Point(761, 452)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(140, 23)
        Me.Button8.TabIndex = 68
        Me.Button8.Text = "Till ASME grundmaterial"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Lime
        Me.Button7.Location = New System.Drawing.Point(543, 452)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(84, 23)
        Me.Button7.TabIndex = 74
        Me.Button7.Text = "Till WPS sid2"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Silver
        Me.Button6.Location = New System.Drawing.Point(761, 481)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(140, 23)
        Me.Button6.TabIndex = 69
        Me.Button6.Text = "Till beräkning heatinput"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Silver
        Me.Button5.Location = New System.Drawing.Point(761, 423)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(140, 23)
        Me.Button5.TabIndex = 67
        Me.Button5.Text = "Till EN grundmaterial"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Silver
        Me.Button4.Location = New System.Drawing.Point(761, 511)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(140, 23)
        Me.Button4.TabIndex = 70
        Me.Button4.Text = "Till tillsatsmaterial"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Lime
        Me.Button3.Location = New System.Drawing.Point(543, 424)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(85, 23)
        Me.Button3.TabIndex = 73
        Me.Button3.Text = "Till WPS sid1"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Lime
        Me.Button2.Location = New System.Drawing.Point(344, 481)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(181, 23)
        Me.Button2.TabIndex = 63
        Me.Button2.Text = "Skicka rotskyddsgas till WPS"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Lime
        Me.Button1.Location = New System.Drawing.Point(344, 425)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(181, 21)
        Me.Button1.TabIndex = 61
        Me.Button1.Text = "Skicka svetsgas metod 1 till WPS"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Silver
        Me.Button13.Location = New System.Drawing.Point(761, 599)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(140, 23)
        Me.Button13.TabIndex = 77
        Me.Button13.Text = "Kostnadsberäkning"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Skyddsgas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(10, 50)
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1264, 752)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.TextBox2D)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1D)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(TillverkareLabel)
        Me.Controls.Add(Me.TillverkareTextBox)
        Me.Controls.Add(SkyddsgasLabel)
        Me.Controls.Add(Me.SkyddsgasTextBox)
        Me.Controls.Add(Me.SkyddsgasDataGridView)
        Me.Controls.Add(Me.SkyddsgasBindingNavigator)
        Me.Controls.Add(Me.Label6)
        Me.Name = "Skyddsgas"
        Me.Text = "Skyddsgas"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._Databas_RENSALIXDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SkyddsgasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SkyddsgasBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SkyddsgasBindingNavigator.ResumeLayout(False)
        Me.SkyddsgasBindingNavigator.PerformLayout()
        CType(Me.SkyddsgasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents _Databas_RENSALIXDataSet As SelriLia._Databas_RENSALIXDataSet
    Friend WithEvents SkyddsgasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SkyddsgasTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.SkyddsgasTableAdapter
    Friend WithEvents SkyddsgasBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents SkyddsgasBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents SkyddsgasDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SeekToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SeekToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TillverkareTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SkyddsgasTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents TextBox2D As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1D As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
