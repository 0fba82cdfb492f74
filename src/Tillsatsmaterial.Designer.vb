<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tillsatsmaterial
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tillsatsmaterial))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim IDLabel As System.Windows.Forms.Label
        Dim TillverkareLabel As System.Windows.Forms.Label
        Dim BeteckningLabel As System.Windows.Forms.Label
        Dim Standard_klassifickationLabel As System.Windows.Forms.Label
        Dim Grupp_typLabel As System.Windows.Forms.Label
        Dim Tillsatsmaterial_behandlingLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me._Databas_RENSALIXDataSet = New SelriLia._Databas_RENSALIXDataSet
        Me.TillsatsmaterialBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TillsatsmaterialTableAdapter = New SelriLia._Databas_RENSALIXDataSetTableAdapters.TillsatsmaterialTableAdapter
        Me.TillsatsmaterialBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TillsatsmaterialBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.SeekToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.SeekToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.SeekToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.TillsatsmaterialDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.IDTextBox = New System.Windows.Forms.TextBox
        Me.TillverkareTextBox = New System.Windows.Forms.TextBox
        Me.BeteckningTextBox = New System.Windows.Forms.TextBox
        Me.Standard_klassifickationTextBox = New System.Windows.Forms.TextBox
        Me.Grupp_typTextBox = New System.Windows.Forms.TextBox
        Me.Tillsatsmaterial_behandlingTextBox = New System.Windows.Forms.TextBox
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox15A = New System.Windows.Forms.TextBox
        Me.TextBox14A = New System.Windows.Forms.TextBox
        Me.TextBox13A = New System.Windows.Forms.TextBox
        Me.TextBox12A = New System.Windows.Forms.TextBox
        Me.TextBox11A = New System.Windows.Forms.TextBox
        Me.TextBox10A = New System.Windows.Forms.TextBox
        Me.TextBox9A = New System.Windows.Forms.TextBox
        Me.TextBox8A = New System.Windows.Forms.TextBox
        Me.TextBox7A = New System.Windows.Forms.TextBox
        Me.TextBox6A = New System.Windows.Forms.TextBox
        Me.TextBox5A = New System.Windows.Forms.TextBox
        Me.TextBox4A = New System.Windows.Forms.TextBox
        Me.TextBox3A = New System.Windows.Forms.TextBox
        Me.TextBox2A = New System.Windows.Forms.TextBox
        Me.TextBox1A = New System.Windows.Forms.TextBox
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        IDLabel = New System.Windows.Forms.Label
        TillverkareLabel = New System.Windows.Forms.Label
        BeteckningLabel = New System.Windows.Forms.Label
        Standard_klassifickationLabel = New System.Windows.Forms.Label
        Grupp_typLabel = New System.Windows.Forms.Label
        Tillsatsmaterial_behandlingLabel = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        CType(Me._Databas_RENSALIXDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TillsatsmaterialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TillsatsmaterialBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TillsatsmaterialBindingNavigator.SuspendLayout()
        CType(Me.TillsatsmaterialDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(248, 505)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 111
        IDLabel.Text = "ID:"
        '
        'TillverkareLabel
        '
        TillverkareLabel.AutoSize = True
        TillverkareLabel.Location = New System.Drawing.Point(301, 505)
        TillverkareLabel.Name = "TillverkareLabel"
        TillverkareLabel.Size = New System.Drawing.Size(59, 13)
        TillverkareLabel.TabIndex = 113
        TillverkareLabel.Text = "Tillverkare:"
        '
        'BeteckningLabel
        '
        BeteckningLabel.AutoSize = True
        BeteckningLabel.Location = New System.Drawing.Point(413, 505)
        BeteckningLabel.Name = "BeteckningLabel"
        BeteckningLabel.Size = New System.Drawing.Size(64, 13)
        BeteckningLabel.TabIndex = 115
        BeteckningLabel.Text = "Beteckning:"
        '
        'Standard_klassifickationLabel
        '
        Standard_klassifickationLabel.AutoSize = True
        Standard_klassifickationLabel.Location = New System.Drawing.Point(540, 505)
        Standard_klassifickationLabel.Name = "Standard_klassifickationLabel"
        Standard_klassifickationLabel.Size = New System.Drawing.Size(122, 13)
        Standard_klassifickationLabel.TabIndex = 117
        Standard_klassifickationLabel.Text = "Standard klassifickation:"
        '
        'Grupp_typLabel
        '
        Grupp_typLabel.AutoSize = True
        Grupp_typLabel.Location = New System.Drawing.Point(714, 505)
        Grupp_typLabel.Name = "Grupp_typLabel"
        Grupp_typLabel.Size = New System.Drawing.Size(56, 13)
        Grupp_typLabel.TabIndex = 119
        Grupp_typLabel.Text = "Grupp typ:"
        '
        'Tillsatsmaterial_behandlingLabel
        '
        Tillsatsmaterial_behandlingLabel.AutoSize = True
        Tillsatsmaterial_behandlingLabel.Location = New System.Drawing.Point(825, 505)
        Tillsatsmaterial_behandlingLabel.Name = "Tillsatsmaterial_behandlingLabel"
        Tillsatsmaterial_behandlingLabel.Size = New System.Drawing.Size(133, 13)
        Tillsatsmaterial_behandlingLabel.TabIndex = 121
        Tillsatsmaterial_behandlingLabel.Text = "Tillsatsmaterial behandling:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(350, 618)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(64, 13)
        Label4.TabIndex = 155
        Label4.Text = "Beteckning:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(495, 618)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(122, 13)
        Label5.TabIndex = 156
        Label5.Text = "Standard klassifickation:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(774, 618)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(133, 13)
        Label6.TabIndex = 158
        Label6.Text = "Tillsatsmaterial behandling:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(242, 618)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(59, 13)
        Label3.TabIndex = 154
        Label3.Text = "Tillverkare:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(678, 618)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(56, 13)
        Label2.TabIndex = 157
        Label2.Text = "Grupp typ:"
        '
        '_Databas_RENSALIXDataSet
        '
        Me._Databas_RENSALIXDataSet.DataSetName = "_Databas_RENSALIXDataSet"
        Me._Databas_RENSALIXDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TillsatsmaterialBindingSource
        '
        Me.TillsatsmaterialBindingSource.DataMember = "Tillsatsmaterial"
        Me.TillsatsmaterialBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'TillsatsmaterialTableAdapter
        '
        Me.TillsatsmaterialTableAdapter.ClearBeforeFill = True
        '
        'TillsatsmaterialBindingNavigator
        '
        Me.TillsatsmaterialBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TillsatsmaterialBindingNavigator.BindingSource = Me.TillsatsmaterialBindingSource
        Me.TillsatsmaterialBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TillsatsmaterialBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TillsatsmaterialBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TillsatsmaterialBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.SeekToolStripTextBox1, Me.ToolStripSeparator2, Me.ToolStripLabel2, Me.SeekToolStripTextBox2, Me.ToolStripSeparator3, Me.ToolStripLabel3, Me.SeekToolStripTextBox3, Me.ToolStripSeparator4, Me.ToolStripButton1, Me.ToolStripSeparator5, Me.ToolStripButton2, Me.ToolStripSeparator6})
        Me.TillsatsmaterialBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TillsatsmaterialBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TillsatsmaterialBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TillsatsmaterialBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TillsatsmaterialBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TillsatsmaterialBindingNavigator.Name = "TillsatsmaterialBindingNavigator"
        Me.TillsatsmaterialBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TillsatsmaterialBindingNavigator.Size = New System.Drawing.Size(1264, 25)
        Me.TillsatsmaterialBindingNavigator.TabIndex = 0
        Me.TillsatsmaterialBindingNavigator.Text = "BindingNavigator1"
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
        'TillsatsmaterialBindingNavigatorSaveItem
        '
        Me.TillsatsmaterialBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TillsatsmaterialBindingNavigatorSaveItem.Image = CType(resources.GetObject("TillsatsmaterialBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TillsatsmaterialBindingNavigatorSaveItem.Name = "TillsatsmaterialBindingNavigatorSaveItem"
        Me.TillsatsmaterialBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TillsatsmaterialBindingNavigatorSaveItem.Text = "Save Data"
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
        Me.ToolStripLabel2.Size = New System.Drawing.Size(88, 22)
        Me.ToolStripLabel2.Text = "Sök beteckning"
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
        Me.ToolStripLabel3.Size = New System.Drawing.Size(83, 22)
        Me.ToolStripLabel3.Text = "Sök grupp/typ"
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
        'TillsatsmaterialDataGridView
        '
        Me.TillsatsmaterialDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TillsatsmaterialDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TillsatsmaterialDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.TillsatsmaterialDataGridView.DataSource = Me.TillsatsmaterialBindingSource
        Me.TillsatsmaterialDataGridView.Location = New System.Drawing.Point(230, 68)
        Me.TillsatsmaterialDataGridView.Name = "TillsatsmaterialDataGridView"
        Me.TillsatsmaterialDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TillsatsmaterialDataGridView.Size = New System.Drawing.Size(772, 425)
        Me.TillsatsmaterialDataGridView.TabIndex = 1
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
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 85
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 88
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Beteckning"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Beteckning"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 125
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 130
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Standard_klassifickation"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Standard_klassifickation"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 195
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Grupp_typ"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Grupp_typ"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 95
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 96
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Tillsatsmaterial_behandling"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Tillsatsmaterial_behandling"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 165
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 170
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(533, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 25)
        Me.Label1.TabIndex = 111
        Me.Label1.Text = "Tillsatsmaterial"
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TillsatsmaterialBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(234, 521)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(47, 20)
        Me.IDTextBox.TabIndex = 112
        '
        'TillverkareTextBox
        '
        Me.TillverkareTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TillsatsmaterialBindingSource, "Tillverkare", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TillverkareTextBox.Location = New System.Drawing.Point(287, 521)
        Me.TillverkareTextBox.Name = "TillverkareTextBox"
        Me.TillverkareTextBox.Size = New System.Drawing.Size(88, 20)
        Me.TillverkareTextBox.TabIndex = 114
        '
        'BeteckningTextBox
        '
        Me.BeteckningTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TillsatsmaterialBindingSource, "Beteckning", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BeteckningTextBox.Location = New System.Drawing.Point(381, 521)
        Me.BeteckningTextBox.Name = "BeteckningTextBox"
        Me.BeteckningTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BeteckningTextBox.TabIndex = 116
        '
        'Standard_klassifickationTextBox
        '
        Me.Standard_klassifickationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TillsatsmaterialBindingSource, "Standard_klassifickation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Standard_klassifickationTextBox.Location = New System.Drawing.Point(519, 521)
        Me.Standard_klassifickationTextBox.Name = "Standard_klassifickationTextBox"
        Me.Standard_klassifickationTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Standard_klassifickationTextBox.TabIndex = 118
        '
        'Grupp_typTextBox
        '
        Me.Grupp_typTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TillsatsmaterialBindingSource, "Grupp_typ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Grupp_typTextBox.Location = New System.Drawing.Point(724, 521)
        Me.Grupp_typTextBox.Name = "Grupp_typTextBox"
        Me.Grupp_typTextBox.Size = New System.Drawing.Size(96, 20)
        Me.Grupp_typTextBox.TabIndex = 120
        '
        'Tillsatsmaterial_behandlingTextBox
        '
        Me.Tillsatsmaterial_behandlingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TillsatsmaterialBindingSource, "Tillsatsmaterial_behandling", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Tillsatsmaterial_behandlingTextBox.Location = New System.Drawing.Point(825, 521)
        Me.Tillsatsmaterial_behandlingTextBox.Name = "Tillsatsmaterial_behandlingTextBox"
        Me.Tillsatsmaterial_behandlingTextBox.Size = New System.Drawing.Size(155, 20)
        Me.Tillsatsmaterial_behandlingTextBox.TabIndex = 122
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Silver
        Me.Button16.Location = New System.Drawing.Point(555, 580)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(156, 21)
        Me.Button16.TabIndex = 130
        Me.Button16.Text = "Beräkning svetslängd"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Silver
        Me.Button15.Location = New System.Drawing.Point(683, 553)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(152, 21)
        Me.Button15.TabIndex = 136
        Me.Button15.Text = "Till jämförelse grundmaterial"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Silver
        Me.Button14.Location = New System.Drawing.Point(397, 553)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(152, 21)
        Me.Button14.TabIndex = 134
        Me.Button14.Text = "Till värmebehandling"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Silver
        Me.Button13.Location = New System.Drawing.Point(555, 553)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(122, 21)
        Me.Button13.TabIndex = 135
        Me.Button13.Text = "Till beräkna heatinput"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Silver
        Me.Button12.Location = New System.Drawing.Point(397, 580)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(152, 21)
        Me.Button12.TabIndex = 131
        Me.Button12.Text = "Till skyddsgaser"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Silver
        Me.Button11.Location = New System.Drawing.Point(267, 580)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(124, 21)
        Me.Button11.TabIndex = 132
        Me.Button11.Text = "Till Asme grundmaterial"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Silver
        Me.Button10.Location = New System.Drawing.Point(267, 553)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(124, 21)
        Me.Button10.TabIndex = 133
        Me.Button10.Text = "Till EN grundmaterial"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Lime
        Me.Button9.Location = New System.Drawing.Point(920, 580)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(100, 21)
        Me.Button9.TabIndex = 137
        Me.Button9.Text = "Till WPS sid1"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Lime
        Me.Button8.Location = New System.Drawing.Point(920, 553)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(100, 21)
        Me.Button8.TabIndex = 138
        Me.Button8.Text = "Till WPS sid 2"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Lime
        Me.Button7.Location = New System.Drawing.Point(920, 607)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(100, 21)
        Me.Button7.TabIndex = 129
        Me.Button7.Text = "Skicka till WPS"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Red
        Me.Button6.Location = New System.Drawing.Point(955, 691)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 21)
        Me.Button6.TabIndex = 128
        Me.Button6.Text = "Rensa rad"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(955, 665)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 21)
        Me.Button5.TabIndex = 126
        Me.Button5.Text = "Rensa rad"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(955, 640)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 21)
        Me.Button4.TabIndex = 124
        Me.Button4.Text = "Rensa rad"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Lime
        Me.Button3.Location = New System.Drawing.Point(920, 691)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(28, 21)
        Me.Button3.TabIndex = 127
        Me.Button3.Text = "3"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Lime
        Me.Button2.Location = New System.Drawing.Point(920, 665)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(28, 21)
        Me.Button2.TabIndex = 125
        Me.Button2.Text = "2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Lime
        Me.Button1.Location = New System.Drawing.Point(920, 640)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(28, 21)
        Me.Button1.TabIndex = 123
        Me.Button1.Text = "1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox15A
        '
        Me.TextBox15A.Location = New System.Drawing.Point(758, 691)
        Me.TextBox15A.Name = "TextBox15A"
        Me.TextBox15A.Size = New System.Drawing.Size(155, 20)
        Me.TextBox15A.TabIndex = 153
        Me.TextBox15A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14A
        '
        Me.TextBox14A.Location = New System.Drawing.Point(658, 691)
        Me.TextBox14A.Name = "TextBox14A"
        Me.TextBox14A.Size = New System.Drawing.Size(96, 20)
        Me.TextBox14A.TabIndex = 152
        Me.TextBox14A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13A
        '
        Me.TextBox13A.Location = New System.Drawing.Point(454, 691)
        Me.TextBox13A.Name = "TextBox13A"
        Me.TextBox13A.Size = New System.Drawing.Size(200, 20)
        Me.TextBox13A.TabIndex = 151
        Me.TextBox13A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12A
        '
        Me.TextBox12A.Location = New System.Drawing.Point(320, 691)
        Me.TextBox12A.Name = "TextBox12A"
        Me.TextBox12A.Size = New System.Drawing.Size(130, 20)
        Me.TextBox12A.TabIndex = 150
        Me.TextBox12A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11A
        '
        Me.TextBox11A.Location = New System.Drawing.Point(228, 691)
        Me.TextBox11A.Name = "TextBox11A"
        Me.TextBox11A.Size = New System.Drawing.Size(88, 20)
        Me.TextBox11A.TabIndex = 149
        Me.TextBox11A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10A
        '
        Me.TextBox10A.Location = New System.Drawing.Point(758, 665)
        Me.TextBox10A.Name = "TextBox10A"
        Me.TextBox10A.Size = New System.Drawing.Size(155, 20)
        Me.TextBox10A.TabIndex = 148
        Me.TextBox10A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9A
        '
        Me.TextBox9A.Location = New System.Drawing.Point(658, 665)
        Me.TextBox9A.Name = "TextBox9A"
        Me.TextBox9A.Size = New System.Drawing.Size(96, 20)
        Me.TextBox9A.TabIndex = 147
        Me.TextBox9A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8A
        '
        Me.TextBox8A.Location = New System.Drawing.Point(454, 665)
        Me.TextBox8A.Name = "TextBox8A"
        Me.TextBox8A.Size = New System.Drawing.Size(200, 20)
        Me.TextBox8A.TabIndex = 146
        Me.TextBox8A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7A
        '
        Me.TextBox7A.Location = New System.Drawing.Point(320, 665)
        Me.TextBox7A.Name = "TextBox7A"
        Me.TextBox7A.Size = New System.Drawing.Size(130, 20)
        Me.TextBox7A.TabIndex = 145
        Me.TextBox7A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6A
        '
        Me.TextBox6A.Location = New System.Drawing.Point(228, 665)
        Me.TextBox6A.Name = "TextBox6A"
        Me.TextBox6A.Size = New System.Drawing.Size(88, 20)
        Me.TextBox6A.TabIndex = 144
        Me.TextBox6A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5A
        '
        Me.TextBox5A.Location = New System.Drawing.Point(758, 640)
        Me.TextBox5A.Name = "TextBox5A"
        Me.TextBox5A.Size = New System.Drawing.Size(155, 20)
        Me.TextBox5A.TabIndex = 143
        Me.TextBox5A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4A
        '
        Me.TextBox4A.Location = New System.Drawing.Point(658, 640)
        Me.TextBox4A.Name = "TextBox4A"
        Me.TextBox4A.Size = New System.Drawing.Size(96, 20)
        Me.TextBox4A.TabIndex = 142
        Me.TextBox4A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3A
        '
        Me.TextBox3A.Location = New System.Drawing.Point(454, 640)
        Me.TextBox3A.Name = "TextBox3A"
        Me.TextBox3A.Size = New System.Drawing.Size(200, 20)
        Me.TextBox3A.TabIndex = 141
        Me.TextBox3A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2A
        '
        Me.TextBox2A.Location = New System.Drawing.Point(320, 640)
        Me.TextBox2A.Name = "TextBox2A"
        Me.TextBox2A.Size = New System.Drawing.Size(130, 20)
        Me.TextBox2A.TabIndex = 140
        Me.TextBox2A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1A
        '
        Me.TextBox1A.Location = New System.Drawing.Point(228, 640)
        Me.TextBox1A.Name = "TextBox1A"
        Me.TextBox1A.Size = New System.Drawing.Size(88, 20)
        Me.TextBox1A.TabIndex = 139
        Me.TextBox1A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Silver
        Me.Button17.Location = New System.Drawing.Point(798, 580)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(75, 21)
        Me.Button17.TabIndex = 159
        Me.Button17.Text = "Exit"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Silver
        Me.Button18.Location = New System.Drawing.Point(717, 580)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(75, 21)
        Me.Button18.TabIndex = 160
        Me.Button18.Text = "Schaeffler"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Tillsatsmaterial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(10, 50)
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1264, 784)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.TextBox15A)
        Me.Controls.Add(Me.TextBox14A)
        Me.Controls.Add(Me.TextBox13A)
        Me.Controls.Add(Me.TextBox12A)
        Me.Controls.Add(Me.TextBox11A)
        Me.Controls.Add(Me.TextBox10A)
        Me.Controls.Add(Me.TextBox9A)
        Me.Controls.Add(Me.TextBox8A)
        Me.Controls.Add(Me.TextBox7A)
        Me.Controls.Add(Me.TextBox6A)
        Me.Controls.Add(Me.TextBox5A)
        Me.Controls.Add(Me.TextBox4A)
        Me.Controls.Add(Me.TextBox3A)
        Me.Controls.Add(Me.TextBox2A)
        Me.Controls.Add(Me.TextBox1A)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(TillverkareLabel)
        Me.Controls.Add(Me.TillverkareTextBox)
        Me.Controls.Add(BeteckningLabel)
        Me.Controls.Add(Me.BeteckningTextBox)
        Me.Controls.Add(Standard_klassifickationLabel)
        Me.Controls.Add(Me.Standard_klassifickationTextBox)
        Me.Controls.Add(Grupp_typLabel)
        Me.Controls.Add(Me.Grupp_typTextBox)
        Me.Controls.Add(Tillsatsmaterial_behandlingLabel)
        Me.Controls.Add(Me.Tillsatsmaterial_behandlingTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TillsatsmaterialDataGridView)
        Me.Controls.Add(Me.TillsatsmaterialBindingNavigator)
        Me.Name = "Tillsatsmaterial"
        Me.Text = "Tillsatsmaterial"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._Databas_RENSALIXDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TillsatsmaterialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TillsatsmaterialBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TillsatsmaterialBindingNavigator.ResumeLayout(False)
        Me.TillsatsmaterialBindingNavigator.PerformLayout()
        CType(Me.TillsatsmaterialDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _Databas_RENSALIXDataSet As Global.SelriLia._Databas_RENSALIXDataSet
    Friend WithEvents TillsatsmaterialBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TillsatsmaterialTableAdapter As Global.SelriLia._Databas_RENSALIXDataSetTableAdapters.TillsatsmaterialTableAdapter
    Friend WithEvents TillsatsmaterialBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TillsatsmaterialBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TillsatsmaterialDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TillverkareTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BeteckningTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Standard_klassifickationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Grupp_typTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tillsatsmaterial_behandlingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox15A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1A As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SeekToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SeekToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SeekToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button18 As System.Windows.Forms.Button
End Class
