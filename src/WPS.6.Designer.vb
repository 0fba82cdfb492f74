Partial Class WPS
    Inherits System.Windows.Forms.Form

    Friend WithEvents BindingNavigatorSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TillsatsmaterialBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TillsatsmaterialBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TillsatsmaterialTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.TillsatsmaterialTableAdapter
    Friend WithEvents TillsatsmaterialDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TillverkareTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BeteckningTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Standard_klassifickationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Grupp_typTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tillsatsmaterial_behandlingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btn_stäng As System.Windows.Forms.Button
    Friend WithEvents btn_Load As System.Windows.Forms.Button
    Friend WithEvents btn_Spara As System.Windows.Forms.Button
    Friend WithEvents Tbt_material_standard As System.Windows.Forms.TextBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Sök_material_grupp As System.Windows.Forms.TextBox
    Friend WithEvents Sök_material_beteckning As System.Windows.Forms.TextBox
    Friend WithEvents Sök_material_nr As System.Windows.Forms.TextBox
    Friend WithEvents tbt_Sök_EN As System.Windows.Forms.TextBox
    Friend WithEvents tbt_Sök_composition As System.Windows.Forms.TextBox
    Friend WithEvents tbt_Sök_Uns As System.Windows.Forms.TextBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents tbt_Sök_grupp As System.Windows.Forms.TextBox
    Friend WithEvents tbt_Sök_elektrod_beteckning As System.Windows.Forms.TextBox
    Friend WithEvents tbt_Sök_tillverkare As System.Windows.Forms.TextBox
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents btn_Close_EN As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_jämförelse_grundmat As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_Material_std As System.Windows.Forms.ToolStripButton
    Friend WithEvents btb_Open_EN_grundmat As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_Open_Asme_grundmat As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_Close_jämförelse_grund_mat As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Till_En_grundmaterial As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_Close_Asme As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_Close_Grp_tillsats As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_Till_En_grundmaterial As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_Till_asme_grundmaterial As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_Open_tillsats As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator33 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_Öppna_tillsats As System.Windows.Forms.ToolStripButton
    Friend WithEvents Btn3_hämta_en_grundmat As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Grp_ASME
        '
        Me.Grp_ASME.Controls.Add(Me.LeveranstillståndTextBox1)
        Me.Grp_ASME.Controls.Add(Me.Grupp_ENTextBox)
        Me.Grp_ASME.Controls.Add(Me.Nominal_compositionTextBox)
        Me.Grp_ASME.Controls.Add(Me.Typ_or_gradeTextBox)
        Me.Grp_ASME.Controls.Add(Me.Uns_numberTextBox)
        Me.Grp_ASME.Controls.Add(Me.IDTextBox1)
        Me.Grp_ASME.Location = New System.Drawing.Point(7, 104)
        Me.Grp_ASME.Size = New System.Drawing.Size(670, 60)
        Me.Grp_ASME.Name = "Grp_ASME"
        Me.Grp_ASME.TabIndex = 1
        Me.Grp_ASME.TabStop = False
        Me.Grp_ASME.Text = "ASME material"
        Me.Grp_ASME.Visible = False
        '
        'LeveranstillståndTextBox1
        '
        Me.LeveranstillståndTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ASME_grundmaterialBindingSource, "Leveranstillstånd", True))
        Me.LeveranstillståndTextBox1.Location = New System.Drawing.Point(531, 18)
        Me.LeveranstillståndTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LeveranstillståndTextBox1.Name = "LeveranstillståndTextBox1"
        Me.LeveranstillståndTextBox1.TabIndex = 0
        '
        'Grupp_ENTextBox
        '
        Me.Grupp_ENTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ASME_grundmaterialBindingSource, "Grupp_EN", True))
        Me.Grupp_ENTextBox.Location = New System.Drawing.Point(426, 18)
        Me.Grupp_ENTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Grupp_ENTextBox.Name = "Grupp_ENTextBox"
        Me.Grupp_ENTextBox.TabIndex = 1
        '
        'Nominal_compositionTextBox
        '
        Me.Nominal_compositionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ASME_grundmaterialBindingSource, "Nominal_composition", True))
        Me.Nominal_compositionTextBox.Location = New System.Drawing.Point(321, 18)
        Me.Nominal_compositionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Nominal_compositionTextBox.Name = "Nominal_compositionTextBox"
        Me.Nominal_compositionTextBox.TabIndex = 2
        '
        'Typ_or_gradeTextBox
        '
        Me.Typ_or_gradeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ASME_grundmaterialBindingSource, "Typ_or_grade", True))
        Me.Typ_or_gradeTextBox.Location = New System.Drawing.Point(216, 18)
        Me.Typ_or_gradeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Typ_or_gradeTextBox.Name = "Typ_or_gradeTextBox"
        Me.Typ_or_gradeTextBox.TabIndex = 3
        '
        'Uns_numberTextBox
        '
        Me.Uns_numberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ASME_grundmaterialBindingSource, "Uns_number", True))
        Me.Uns_numberTextBox.Location = New System.Drawing.Point(111, 18)
        Me.Uns_numberTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Uns_numberTextBox.Name = "Uns_numberTextBox"
        Me.Uns_numberTextBox.TabIndex = 4
        '
        'IDTextBox1
        '
        Me.IDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ASME_grundmaterialBindingSource, "ID", True))
        Me.IDTextBox1.Location = New System.Drawing.Point(6, 18)
        Me.IDTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox1.Name = "IDTextBox1"
        Me.IDTextBox1.TabIndex = 5
        '
        'ASME_grundmaterialDataGridView
        '
        Me.ASME_grundmaterialDataGridView.AutoGenerateColumns = False
        Me.ASME_grundmaterialDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ASME_grundmaterialDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.ASME_grundmaterialDataGridView.DataSource = Me.ASME_grundmaterialBindingSource
        Me.ASME_grundmaterialDataGridView.Location = New System.Drawing.Point(7, 104)
        Me.ASME_grundmaterialDataGridView.Size = New System.Drawing.Size(670, 788)
        Me.ASME_grundmaterialDataGridView.Name = "ASME_grundmaterialDataGridView"
        Me.ASME_grundmaterialDataGridView.TabIndex = 2
        '
        'Grp_tillsatsmat2
        '
        Me.Grp_tillsatsmat2.Controls.Add(Me.IDTextBox2)
        Me.Grp_tillsatsmat2.Controls.Add(Me.TillverkareTextBox)
        Me.Grp_tillsatsmat2.Controls.Add(Me.BeteckningTextBox1)
        Me.Grp_tillsatsmat2.Controls.Add(Me.Standard_klassifickationTextBox)
        Me.Grp_tillsatsmat2.Controls.Add(Me.Grupp_typTextBox)
        Me.Grp_tillsatsmat2.Controls.Add(Me.Tillsatsmaterial_behandlingTextBox)
        Me.Grp_tillsatsmat2.Location = New System.Drawing.Point(7, 100)
        Me.Grp_tillsatsmat2.Size = New System.Drawing.Size(725, 60)
        Me.Grp_tillsatsmat2.Name = "Grp_tillsatsmat2"
        Me.Grp_tillsatsmat2.TabIndex = 0
        Me.Grp_tillsatsmat2.TabStop = False
        Me.Grp_tillsatsmat2.Text = "Tillsatsmaterial"
        Me.Grp_tillsatsmat2.Visible = False
        '
        'Tillsatsmat_BindingNavigator1
        '
        Me.Tillsatsmat_BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem3
        Me.Tillsatsmat_BindingNavigator1.BindingSource = Me.TillsatsmaterialBindingSource
        Me.Tillsatsmat_BindingNavigator1.CountItem = Me.BindingNavigatorCountItem3
        Me.Tillsatsmat_BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem3
        Me.Tillsatsmat_BindingNavigator1.Dock = System.Windows.Forms.DockStyle.None
        Me.Tillsatsmat_BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem3, Me.BindingNavigatorMovePreviousItem3, Me.BindingNavigatorSeparator9, Me.BindingNavigatorPositionItem3, Me.BindingNavigatorCountItem3, Me.BindingNavigatorSeparator10, Me.BindingNavigatorMoveNextItem3, Me.BindingNavigatorMoveLastItem3, Me.BindingNavigatorSeparator11, Me.BindingNavigatorAddNewItem3, Me.BindingNavigatorDeleteItem3, Me.TillsatsmaterialBindingNavigatorSaveItem, Me.ToolStripSeparator28, Me.btn_Close_Grp_tillsats, Me.ToolStripSeparator29, Me.btn_Öppna_tillsats, Me.ToolStripSeparator31, Me.ToolStripSeparator36})
        Me.Tillsatsmat_BindingNavigator1.Location = New System.Drawing.Point(3, 16)
        Me.Tillsatsmat_BindingNavigator1.Size = New System.Drawing.Size(744, 25)
        Me.Tillsatsmat_BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem3
        Me.Tillsatsmat_BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem3
        Me.Tillsatsmat_BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem3
        Me.Tillsatsmat_BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem3
        Me.Tillsatsmat_BindingNavigator1.Name = "Tillsatsmat_BindingNavigator1"
        Me.Tillsatsmat_BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem3
        Me.Tillsatsmat_BindingNavigator1.TabIndex = 1
        Me.Tillsatsmat_BindingNavigator1.Text = "Tillsatsmat_BindingNavigator1"
        '
        'BindingNavigatorAddNewItem3
        '
        Me.BindingNavigatorAddNewItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem3.Name = "BindingNavigatorAddNewItem3"
        Me.BindingNavigatorAddNewItem3.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem3.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem3.Text = "+"
        Me.BindingNavigatorAddNewItem3.ToolTipText = "Add new"
        '
        'BindingNavigatorCountItem3
        '
        Me.BindingNavigatorCountItem3.Name = "BindingNavigatorCountItem3"
        Me.BindingNavigatorCountItem3.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem3.Text = "of {0}"
        Me.BindingNavigatorCountItem3.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem3
        '
        Me.BindingNavigatorDeleteItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem3.Name = "BindingNavigatorDeleteItem3"
        Me.BindingNavigatorDeleteItem3.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem3.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem3.Text = "X"
        Me.BindingNavigatorDeleteItem3.ToolTipText = "Delete"
        '
        'BindingNavigatorMoveFirstItem3
        '
        Me.BindingNavigatorMoveFirstItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem3.Name = "BindingNavigatorMoveFirstItem3"
        Me.BindingNavigatorMoveFirstItem3.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem3.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem3.Text = "|<"
        Me.BindingNavigatorMoveFirstItem3.ToolTipText = "Move first"
        '
        'BindingNavigatorMovePreviousItem3
        '
        Me.BindingNavigatorMovePreviousItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem3.Name = "BindingNavigatorMovePreviousItem3"
        Me.BindingNavigatorMovePreviousItem3.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem3.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem3.Text = "<"
        Me.BindingNavigatorMovePreviousItem3.ToolTipText = "Move previous"
        '
        'BindingNavigatorSeparator9
        '
        Me.BindingNavigatorSeparator9.Name = "BindingNavigatorSeparator9"
        Me.BindingNavigatorSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem3
        '
        Me.BindingNavigatorPositionItem3.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem3.AutoSize = False
        Me.BindingNavigatorPositionItem3.Name = "BindingNavigatorPositionItem3"
        Me.BindingNavigatorPositionItem3.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem3.Text = "0"
        Me.BindingNavigatorPositionItem3.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator10
        '
        Me.BindingNavigatorSeparator10.Name = "BindingNavigatorSeparator10"
        Me.BindingNavigatorSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem3
        '
        Me.BindingNavigatorMoveNextItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem3.Name = "BindingNavigatorMoveNextItem3"
        Me.BindingNavigatorMoveNextItem3.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem3.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem3.Text = ">"
        Me.BindingNavigatorMoveNextItem3.ToolTipText = "Move next"
        '
        'BindingNavigatorMoveLastItem3
        '
        Me.BindingNavigatorMoveLastItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem3.Name = "BindingNavigatorMoveLastItem3"
        Me.BindingNavigatorMoveLastItem3.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem3.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem3.Text = ">|"
        Me.BindingNavigatorMoveLastItem3.ToolTipText = "Move last"
        '
        'BindingNavigatorSeparator11
        '
        Me.BindingNavigatorSeparator11.Name = "BindingNavigatorSeparator11"
        Me.BindingNavigatorSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'TillsatsmaterialBindingNavigatorSaveItem
        '
        Me.TillsatsmaterialBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TillsatsmaterialBindingNavigatorSaveItem.Name = "TillsatsmaterialBindingNavigatorSaveItem"
        Me.TillsatsmaterialBindingNavigatorSaveItem.Size = New System.Drawing.Size(84, 22)
        Me.TillsatsmaterialBindingNavigatorSaveItem.Text = "Spara data"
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
        'TillsatsmaterialDataGridView
        '
        Me.TillsatsmaterialDataGridView.AutoGenerateColumns = False
        Me.TillsatsmaterialDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TillsatsmaterialDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23})
        Me.TillsatsmaterialDataGridView.DataSource = Me.TillsatsmaterialBindingSource
        Me.TillsatsmaterialDataGridView.Location = New System.Drawing.Point(7, 100)
        Me.TillsatsmaterialDataGridView.Size = New System.Drawing.Size(725, 320)
        Me.TillsatsmaterialDataGridView.Name = "TillsatsmaterialDataGridView"
        Me.TillsatsmaterialDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn18.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Tillverkare"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Tillverkare"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Beteckning"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Beteckning"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Standard_klassifickation"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Standard_klassifickation"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Grupp_typ"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Grupp_typ"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Tillsatsmaterial_behandling"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Tillsatsmaterial_behandling"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'IDTextBox2
        '
        Me.IDTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TillsatsmaterialBindingSource, "ID", True))
        Me.IDTextBox2.Location = New System.Drawing.Point(6, 18)
        Me.IDTextBox2.Size = New System.Drawing.Size(112, 20)
        Me.IDTextBox2.Name = "IDTextBox2"
        Me.IDTextBox2.TabIndex = 0
        '
        'TillverkareTextBox
        '
        Me.TillverkareTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TillsatsmaterialBindingSource, "Tillverkare", True))
        Me.TillverkareTextBox.Location = New System.Drawing.Point(124, 18)
        Me.TillverkareTextBox.Size = New System.Drawing.Size(112, 20)
        Me.TillverkareTextBox.Name = "TillverkareTextBox"
        Me.TillverkareTextBox.TabIndex = 1
        '
        'BeteckningTextBox1
        '
        Me.BeteckningTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TillsatsmaterialBindingSource, "Beteckning", True))
        Me.BeteckningTextBox1.Location = New System.Drawing.Point(242, 18)
        Me.BeteckningTextBox1.Size = New System.Drawing.Size(112, 20)
        Me.BeteckningTextBox1.Name = "BeteckningTextBox1"
        Me.BeteckningTextBox1.TabIndex = 2
        '
        'Standard_klassifickationTextBox
        '
        Me.Standard_klassifickationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TillsatsmaterialBindingSource, "Standard_klassifickation", True))
        Me.Standard_klassifickationTextBox.Location = New System.Drawing.Point(360, 18)
        Me.Standard_klassifickationTextBox.Size = New System.Drawing.Size(112, 20)
        Me.Standard_klassifickationTextBox.Name = "Standard_klassifickationTextBox"
        Me.Standard_klassifickationTextBox.TabIndex = 3
        '
        'Grupp_typTextBox
        '
        Me.Grupp_typTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TillsatsmaterialBindingSource, "Grupp_typ", True))
        Me.Grupp_typTextBox.Location = New System.Drawing.Point(478, 18)
        Me.Grupp_typTextBox.Size = New System.Drawing.Size(112, 20)
        Me.Grupp_typTextBox.Name = "Grupp_typTextBox"
        Me.Grupp_typTextBox.TabIndex = 4
        '
        'Tillsatsmaterial_behandlingTextBox
        '
        Me.Tillsatsmaterial_behandlingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TillsatsmaterialBindingSource, "Tillsatsmaterial_behandling", True))
        Me.Tillsatsmaterial_behandlingTextBox.Location = New System.Drawing.Point(596, 18)
        Me.Tillsatsmaterial_behandlingTextBox.Size = New System.Drawing.Size(112, 20)
        Me.Tillsatsmaterial_behandlingTextBox.Name = "Tillsatsmaterial_behandlingTextBox"
        Me.Tillsatsmaterial_behandlingTextBox.TabIndex = 5
        '
        'btn_stäng
        '
        Me.btn_stäng.Location = New System.Drawing.Point(187, 212)
        Me.btn_stäng.Size = New System.Drawing.Size(84, 25)
        Me.btn_stäng.Name = "btn_stäng"
        Me.btn_stäng.TabIndex = 0
        Me.btn_stäng.Text = "Stäng"
        Me.btn_stäng.UseVisualStyleBackColor = True
        '
        'btn_Load
        '
        Me.btn_Load.Location = New System.Drawing.Point(7, 212)
        Me.btn_Load.Size = New System.Drawing.Size(84, 25)
        Me.btn_Load.Name = "btn_Load"
        Me.btn_Load.TabIndex = 1
        Me.btn_Load.Text = "Hämta"
        Me.btn_Load.UseVisualStyleBackColor = True
        '
        'btn_Spara
        '
        Me.btn_Spara.Location = New System.Drawing.Point(97, 212)
        Me.btn_Spara.Size = New System.Drawing.Size(84, 25)
        Me.btn_Spara.Name = "btn_Spara"
        Me.btn_Spara.TabIndex = 2
        Me.btn_Spara.Text = "Spara"
        Me.btn_Spara.UseVisualStyleBackColor = True
        '
        'Tbt_material_standard
        '
        Me.Tbt_material_standard.Multiline = True
        Me.Tbt_material_standard.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Tbt_material_standard.Location = New System.Drawing.Point(7, 20)
        Me.Tbt_material_standard.Size = New System.Drawing.Size(650, 185)
        Me.Tbt_material_standard.Name = "Tbt_material_standard"
        Me.Tbt_material_standard.TabIndex = 3
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(7, 71)
        Me.Label129.Size = New System.Drawing.Size(104, 21)
        Me.Label129.Name = "Label129"
        Me.Label129.TabIndex = 3
        Me.Label129.Text = "Sök grupp"
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(337, 46)
        Me.Label128.Size = New System.Drawing.Size(104, 21)
        Me.Label128.Name = "Label128"
        Me.Label128.TabIndex = 4
        Me.Label128.Text = "Sök beteckning"
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(7, 46)
        Me.Label126.Size = New System.Drawing.Size(104, 21)
        Me.Label126.Name = "Label126"
        Me.Label126.TabIndex = 5
        Me.Label126.Text = "Sök material nr"
        '
        'Sök_material_grupp
        '
        Me.Sök_material_grupp.Location = New System.Drawing.Point(117, 71)
        Me.Sök_material_grupp.Size = New System.Drawing.Size(104, 21)
        Me.Sök_material_grupp.Name = "Sök_material_grupp"
        Me.Sök_material_grupp.TabIndex = 6
        '
        'Sök_material_beteckning
        '
        Me.Sök_material_beteckning.Location = New System.Drawing.Point(447, 46)
        Me.Sök_material_beteckning.Size = New System.Drawing.Size(104, 21)
        Me.Sök_material_beteckning.Name = "Sök_material_beteckning"
        Me.Sök_material_beteckning.TabIndex = 7
        '
        'Sök_material_nr
        '
        Me.Sök_material_nr.Location = New System.Drawing.Point(117, 46)
        Me.Sök_material_nr.Size = New System.Drawing.Size(104, 21)
        Me.Sök_material_nr.Name = "Sök_material_nr"
        Me.Sök_material_nr.TabIndex = 8
        '
        'tbt_Sök_EN
        '
        Me.tbt_Sök_EN.Location = New System.Drawing.Point(557, 46)
        Me.tbt_Sök_EN.Size = New System.Drawing.Size(104, 21)
        Me.tbt_Sök_EN.Name = "tbt_Sök_EN"
        Me.tbt_Sök_EN.TabIndex = 3
        '
        'tbt_Sök_composition
        '
        Me.tbt_Sök_composition.Location = New System.Drawing.Point(337, 46)
        Me.tbt_Sök_composition.Size = New System.Drawing.Size(104, 21)
        Me.tbt_Sök_composition.Name = "tbt_Sök_composition"
        Me.tbt_Sök_composition.TabIndex = 4
        '
        'tbt_Sök_Uns
        '
        Me.tbt_Sök_Uns.Location = New System.Drawing.Point(117, 46)
        Me.tbt_Sök_Uns.Size = New System.Drawing.Size(104, 21)
        Me.tbt_Sök_Uns.Name = "tbt_Sök_Uns"
        Me.tbt_Sök_Uns.TabIndex = 5
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(447, 46)
        Me.Label134.Size = New System.Drawing.Size(104, 21)
        Me.Label134.Name = "Label134"
        Me.Label134.TabIndex = 6
        Me.Label134.Text = "Sök grupp EN"
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(227, 46)
        Me.Label133.Size = New System.Drawing.Size(104, 21)
        Me.Label133.Name = "Label133"
        Me.Label133.TabIndex = 7
        Me.Label133.Text = "Sök composition"
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(7, 46)
        Me.Label132.Size = New System.Drawing.Size(104, 21)
        Me.Label132.Name = "Label132"
        Me.Label132.TabIndex = 8
        Me.Label132.Text = "Sök UNS"
        '
        'tbt_Sök_grupp
        '
        Me.tbt_Sök_grupp.Location = New System.Drawing.Point(607, 46)
        Me.tbt_Sök_grupp.Size = New System.Drawing.Size(114, 21)
        Me.tbt_Sök_grupp.Name = "tbt_Sök_grupp"
        Me.tbt_Sök_grupp.TabIndex = 3
        '
        'tbt_Sök_elektrod_beteckning
        '
        Me.tbt_Sök_elektrod_beteckning.Location = New System.Drawing.Point(367, 46)
        Me.tbt_Sök_elektrod_beteckning.Size = New System.Drawing.Size(114, 21)
        Me.tbt_Sök_elektrod_beteckning.Name = "tbt_Sök_elektrod_beteckning"
        Me.tbt_Sök_elektrod_beteckning.TabIndex = 4
        '
        'tbt_Sök_tillverkare
        '
        Me.tbt_Sök_tillverkare.Location = New System.Drawing.Point(127, 46)
        Me.tbt_Sök_tillverkare.Size = New System.Drawing.Size(114, 21)
        Me.tbt_Sök_tillverkare.Name = "tbt_Sök_tillverkare"
        Me.tbt_Sök_tillverkare.TabIndex = 5
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(487, 46)
        Me.Label153.Size = New System.Drawing.Size(114, 21)
        Me.Label153.Name = "Label153"
        Me.Label153.TabIndex = 6
        Me.Label153.Text = "Sök grupp"
        '
        'Label147
        '
        Me.Label147.Location = New System.Drawing.Point(247, 46)
        Me.Label147.Size = New System.Drawing.Size(114, 21)
        Me.Label147.Name = "Label147"
        Me.Label147.TabIndex = 7
        Me.Label147.Text = "Sök beteckning"
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(7, 46)
        Me.Label136.Size = New System.Drawing.Size(114, 21)
        Me.Label136.Name = "Label136"
        Me.Label136.TabIndex = 8
        Me.Label136.Text = "Sök tillverkare"
        '
        'btn_Close_EN
        '
        Me.btn_Close_EN.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btn_Close_EN.Name = "btn_Close_EN"
        Me.btn_Close_EN.Size = New System.Drawing.Size(49, 22)
        Me.btn_Close_EN.Text = "Stäng"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(6, 25)
        '
        'btn_jämförelse_grundmat
        '
        Me.btn_jämförelse_grundmat.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btn_jämförelse_grundmat.Name = "btn_jämförelse_grundmat"
        Me.btn_jämförelse_grundmat.Size = New System.Drawing.Size(182, 22)
        Me.btn_jämförelse_grundmat.Text = "Jämförelse grundmaterial"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 25)
        '
        'btn_Material_std
        '
        Me.btn_Material_std.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btn_Material_std.Name = "btn_Material_std"
        Me.btn_Material_std.Size = New System.Drawing.Size(126, 22)
        Me.btn_Material_std.Text = "Materialstandard"
        '
        'btb_Open_EN_grundmat
        '
        Me.btb_Open_EN_grundmat.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btb_Open_EN_grundmat.Name = "btb_Open_EN_grundmat"
        Me.btb_Open_EN_grundmat.Size = New System.Drawing.Size(126, 22)
        Me.btb_Open_EN_grundmat.Text = "EN grundmaterial"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(6, 25)
        '
        'btn_Open_Asme_grundmat
        '
        Me.btn_Open_Asme_grundmat.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btn_Open_Asme_grundmat.Name = "btn_Open_Asme_grundmat"
        Me.btn_Open_Asme_grundmat.Size = New System.Drawing.Size(140, 22)
        Me.btn_Open_Asme_grundmat.Text = "ASME grundmaterial"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(6, 25)
        '
        'btn_Close_jämförelse_grund_mat
        '
        Me.btn_Close_jämförelse_grund_mat.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btn_Close_jämförelse_grund_mat.Name = "btn_Close_jämförelse_grund_mat"
        Me.btn_Close_jämförelse_grund_mat.Size = New System.Drawing.Size(49, 22)
        Me.btn_Close_jämförelse_grund_mat.Text = "Stäng"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(6, 25)
        '
        'Till_En_grundmaterial
        '
        Me.Till_En_grundmaterial.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Till_En_grundmaterial.Name = "Till_En_grundmaterial"
        Me.Till_En_grundmaterial.Size = New System.Drawing.Size(161, 22)
        Me.Till_En_grundmaterial.Text = "Till EN grundmaterial"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(6, 25)
        '
        'btn_Close_Asme
        '
        Me.btn_Close_Asme.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btn_Close_Asme.Name = "btn_Close_Asme"
        Me.btn_Close_Asme.Size = New System.Drawing.Size(49, 22)
        Me.btn_Close_Asme.Text = "Stäng"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(6, 25)
        '
        'btn_Close_Grp_tillsats
        '
        Me.btn_Close_Grp_tillsats.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btn_Close_Grp_tillsats.Name = "btn_Close_Grp_tillsats"
        Me.btn_Close_Grp_tillsats.Size = New System.Drawing.Size(49, 22)
        Me.btn_Close_Grp_tillsats.Text = "Stäng"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(6, 25)
        '
        'btn_Till_En_grundmaterial
        '
        Me.btn_Till_En_grundmaterial.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btn_Till_En_grundmaterial.Name = "btn_Till_En_grundmaterial"
        Me.btn_Till_En_grundmaterial.Size = New System.Drawing.Size(161, 22)
        Me.btn_Till_En_grundmaterial.Text = "Till EN grundmaterial"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(6, 25)
        '
        'btn_Till_asme_grundmaterial
        '
        Me.btn_Till_asme_grundmaterial.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btn_Till_asme_grundmaterial.Name = "btn_Till_asme_grundmaterial"
        Me.btn_Till_asme_grundmaterial.Size = New System.Drawing.Size(175, 22)
        Me.btn_Till_asme_grundmaterial.Text = "Till ASME grundmaterial"
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(6, 25)
        '
        'btn_Open_tillsats
        '
        Me.btn_Open_tillsats.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btn_Open_tillsats.Name = "btn_Open_tillsats"
        Me.btn_Open_tillsats.Size = New System.Drawing.Size(126, 22)
        Me.btn_Open_tillsats.Text = "Tillsatsmaterial"
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(6, 25)
        '
        'btn_Öppna_tillsats
        '
        Me.btn_Öppna_tillsats.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btn_Öppna_tillsats.Name = "btn_Öppna_tillsats"
        Me.btn_Öppna_tillsats.Size = New System.Drawing.Size(112, 22)
        Me.btn_Öppna_tillsats.Text = "Öppna tillsats"
        '
        'Btn3_hämta_en_grundmat
        '
        Me.Btn3_hämta_en_grundmat.Location = New System.Drawing.Point(207, 96)
        Me.Btn3_hämta_en_grundmat.Size = New System.Drawing.Size(96, 23)
        Me.Btn3_hämta_en_grundmat.Name = "Btn3_hämta_en_grundmat"
        Me.Btn3_hämta_en_grundmat.TabIndex = 9
        Me.Btn3_hämta_en_grundmat.Text = "Hämta 3"
        Me.Btn3_hämta_en_grundmat.UseVisualStyleBackColor = True
        Me.Btn3_hämta_en_grundmat.Visible = False
        '
        'Btn2_hämta_en_grundmat
        '
        Me.Btn2_hämta_en_grundmat.Location = New System.Drawing.Point(107, 96)
        Me.Btn2_hämta_en_grundmat.Size = New System.Drawing.Size(96, 23)
        Me.Btn2_hämta_en_grundmat.Name = "Btn2_hämta_en_grundmat"
        Me.Btn2_hämta_en_grundmat.TabIndex = 10
        Me.Btn2_hämta_en_grundmat.Text = "Hämta 2"
        Me.Btn2_hämta_en_grundmat.UseVisualStyleBackColor = True
        Me.Btn2_hämta_en_grundmat.Visible = False
        '
        'Btn1_hämta_en_grundmat
        '
        Me.Btn1_hämta_en_grundmat.Location = New System.Drawing.Point(7, 96)
        Me.Btn1_hämta_en_grundmat.Size = New System.Drawing.Size(96, 23)
        Me.Btn1_hämta_en_grundmat.Name = "Btn1_hämta_en_grundmat"
        Me.Btn1_hämta_en_grundmat.TabIndex = 11
        Me.Btn1_hämta_en_grundmat.Text = "Hämta 1"
        Me.Btn1_hämta_en_grundmat.UseVisualStyleBackColor = True
        Me.Btn1_hämta_en_grundmat.Visible = False
        '
        'Btn1_hämta_asme_grundmat
        '
        Me.Btn1_hämta_asme_grundmat.Location = New System.Drawing.Point(7, 74)
        Me.Btn1_hämta_asme_grundmat.Size = New System.Drawing.Size(96, 23)
        Me.Btn1_hämta_asme_grundmat.Name = "Btn1_hämta_asme_grundmat"
        Me.Btn1_hämta_asme_grundmat.TabIndex = 9
        Me.Btn1_hämta_asme_grundmat.Text = "Hämta 1"
        Me.Btn1_hämta_asme_grundmat.UseVisualStyleBackColor = True
        Me.Btn1_hämta_asme_grundmat.Visible = False
        '
        'Btn2_hämta_asme_grundmat
        '
        Me.Btn2_hämta_asme_grundmat.Location = New System.Drawing.Point(107, 74)
        Me.Btn2_hämta_asme_grundmat.Size = New System.Drawing.Size(96, 23)
        Me.Btn2_hämta_asme_grundmat.Name = "Btn2_hämta_asme_grundmat"
        Me.Btn2_hämta_asme_grundmat.TabIndex = 10
        Me.Btn2_hämta_asme_grundmat.Text = "Hämta 2"
        Me.Btn2_hämta_asme_grundmat.UseVisualStyleBackColor = True
        Me.Btn2_hämta_asme_grundmat.Visible = False
        '
        'Btn3_hämta_asme_grundmat
        '
        Me.Btn3_hämta_asme_grundmat.Location = New System.Drawing.Point(207, 74)
        Me.Btn3_hämta_asme_grundmat.Size = New System.Drawing.Size(96, 23)
        Me.Btn3_hämta_asme_grundmat.Name = "Btn3_hämta_asme_grundmat"
        Me.Btn3_hämta_asme_grundmat.TabIndex = 11
        Me.Btn3_hämta_asme_grundmat.Text = "Hämta 3"
        Me.Btn3_hämta_asme_grundmat.UseVisualStyleBackColor = True
        Me.Btn3_hämta_asme_grundmat.Visible = False
        '
        'EN_TextBox1
        '
        Me.EN_TextBox1.Location = New System.Drawing.Point(7, 46)
        Me.EN_TextBox1.Size = New System.Drawing.Size(150, 20)
        Me.EN_TextBox1.Name = "EN_TextBox1"
        Me.EN_TextBox1.TabIndex = 2
        '
        'Btn3_Tillsats
        '
        Me.Btn3_Tillsats.Location = New System.Drawing.Point(227, 72)
        Me.Btn3_Tillsats.Size = New System.Drawing.Size(104, 23)
        Me.Btn3_Tillsats.Name = "Btn3_Tillsats"
        Me.Btn3_Tillsats.TabIndex = 9
        Me.Btn3_Tillsats.Text = "Tillsats 3"
        Me.Btn3_Tillsats.UseVisualStyleBackColor = True
        Me.Btn3_Tillsats.Visible = False
        '
        'Btn2_Tillsats
        '
        Me.Btn2_Tillsats.Location = New System.Drawing.Point(117, 72)
        Me.Btn2_Tillsats.Size = New System.Drawing.Size(104, 23)
        Me.Btn2_Tillsats.Name = "Btn2_Tillsats"
        Me.Btn2_Tillsats.TabIndex = 10
        Me.Btn2_Tillsats.Text = "Tillsats 2"
        Me.Btn2_Tillsats.UseVisualStyleBackColor = True
        Me.Btn2_Tillsats.Visible = False
        '
        'Btn1_Tillsats
        '
        Me.Btn1_Tillsats.Location = New System.Drawing.Point(7, 72)
        Me.Btn1_Tillsats.Size = New System.Drawing.Size(104, 23)
        Me.Btn1_Tillsats.Name = "Btn1_Tillsats"
        Me.Btn1_Tillsats.TabIndex = 11
        Me.Btn1_Tillsats.Text = "Tillsats 1"
        Me.Btn1_Tillsats.UseVisualStyleBackColor = True
        Me.Btn1_Tillsats.Visible = False
        '
        'Btn3_grundmat_clean
        '
        Me.Btn3_grundmat_clean.Location = New System.Drawing.Point(507, 96)
        Me.Btn3_grundmat_clean.Size = New System.Drawing.Size(96, 23)
        Me.Btn3_grundmat_clean.Name = "Btn3_grundmat_clean"
        Me.Btn3_grundmat_clean.TabIndex = 12
        Me.Btn3_grundmat_clean.Text = "Rensa 3"
        Me.Btn3_grundmat_clean.UseVisualStyleBackColor = True
        '
        'Btn2_grundmat_clean
        '
        Me.Btn2_grundmat_clean.Location = New System.Drawing.Point(407, 96)
        Me.Btn2_grundmat_clean.Size = New System.Drawing.Size(96, 23)
        Me.Btn2_grundmat_clean.Name = "Btn2_grundmat_clean"
        Me.Btn2_grundmat_clean.TabIndex = 13
        Me.Btn2_grundmat_clean.Text = "Rensa 2"
        Me.Btn2_grundmat_clean.UseVisualStyleBackColor = True
        '
        'Btn1_grundmat_clean
        '
        Me.Btn1_grundmat_clean.Location = New System.Drawing.Point(307, 96)
        Me.Btn1_grundmat_clean.Size = New System.Drawing.Size(96, 23)
        Me.Btn1_grundmat_clean.Name = "Btn1_grundmat_clean"
        Me.Btn1_grundmat_clean.TabIndex = 14
        Me.Btn1_grundmat_clean.Text = "Rensa 1"
        Me.Btn1_grundmat_clean.UseVisualStyleBackColor = True
        '
        'Btn3_tillsats_clean
        '
        Me.Btn3_tillsats_clean.Location = New System.Drawing.Point(557, 72)
        Me.Btn3_tillsats_clean.Size = New System.Drawing.Size(104, 23)
        Me.Btn3_tillsats_clean.Name = "Btn3_tillsats_clean"
        Me.Btn3_tillsats_clean.TabIndex = 12
        Me.Btn3_tillsats_clean.Text = "Rensa 3"
        Me.Btn3_tillsats_clean.UseVisualStyleBackColor = True
        '
        'Btn2_tillsats_clean
        '
        Me.Btn2_tillsats_clean.Location = New System.Drawing.Point(447, 72)
        Me.Btn2_tillsats_clean.Size = New System.Drawing.Size(104, 23)
        Me.Btn2_tillsats_clean.Name = "Btn2_tillsats_clean"
        Me.Btn2_tillsats_clean.TabIndex = 13
        Me.Btn2_tillsats_clean.Text = "Rensa 2"
        Me.Btn2_tillsats_clean.UseVisualStyleBackColor = True
        '
        'Btn1_tillsats_clean
        '
        Me.Btn1_tillsats_clean.Location = New System.Drawing.Point(337, 72)
        Me.Btn1_tillsats_clean.Size = New System.Drawing.Size(104, 23)
        Me.Btn1_tillsats_clean.Name = "Btn1_tillsats_clean"
        Me.Btn1_tillsats_clean.TabIndex = 14
        Me.Btn1_tillsats_clean.Text = "Rensa 1"
        Me.Btn1_tillsats_clean.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(848, 972)
        Me.Button45.Size = New System.Drawing.Size(90, 20)
        Me.Button45.Name = "Button45"
        Me.Button45.TabIndex = 348
        Me.Button45.Text = "Hämta text"
        Me.Button45.UseVisualStyleBackColor = True
        Me.Button45.Visible = False
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(754, 972)
        Me.Button36.Size = New System.Drawing.Size(90, 20)
        Me.Button36.Name = "Button36"
        Me.Button36.TabIndex = 349
        Me.Button36.Text = "Rensa text"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Label154
        '
        Me.Label154.Location = New System.Drawing.Point(200, 2)
        Me.Label154.Size = New System.Drawing.Size(2, 2)
        Me.Label154.Name = "Label154"
        Me.Label154.TabIndex = 0
        '
        'Label146
        '
        Me.Label146.Location = New System.Drawing.Point(670, 146)
        Me.Label146.Size = New System.Drawing.Size(2, 2)
        Me.Label146.Name = "Label146"
        Me.Label146.TabIndex = 15
        '
        'Label145
        '
        Me.Label145.Location = New System.Drawing.Point(670, 126)
        Me.Label145.Size = New System.Drawing.Size(2, 2)
        Me.Label145.Name = "Label145"
        Me.Label145.TabIndex = 16
        '
        'Label144
        '
        Me.Label144.Location = New System.Drawing.Point(670, 106)
        Me.Label144.Size = New System.Drawing.Size(2, 2)
        Me.Label144.Name = "Label144"
        Me.Label144.TabIndex = 17
        '
        'Label143
        '
        Me.Label143.Location = New System.Drawing.Point(670, 86)
        Me.Label143.Size = New System.Drawing.Size(2, 2)
        Me.Label143.Name = "Label143"
        Me.Label143.TabIndex = 18
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(670, 66)
        Me.Label142.Size = New System.Drawing.Size(2, 2)
        Me.Label142.Name = "Label142"
        Me.Label142.TabIndex = 19
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(670, 46)
        Me.Label141.Size = New System.Drawing.Size(2, 2)
        Me.Label141.Name = "Label141"
        Me.Label141.TabIndex = 20
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(530, 0)
        Me.Button47.Size = New System.Drawing.Size(86, 23)
        Me.Button47.Name = "Button47"
        Me.Button47.TabIndex = 1
        Me.Button47.Text = "Button47"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(440, 0)
        Me.Button46.Size = New System.Drawing.Size(86, 23)
        Me.Button46.Name = "Button46"
        Me.Button46.TabIndex = 2
        Me.Button46.Text = "Button46"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Label156
        '
        Me.Label156.Location = New System.Drawing.Point(240, 2)
        Me.Label156.Size = New System.Drawing.Size(2, 2)
        Me.Label156.Name = "Label156"
        Me.Label156.TabIndex = 3
        '
        'Label155
        '
        Me.Label155.Location = New System.Drawing.Point(220, 2)
        Me.Label155.Size = New System.Drawing.Size(2, 2)
        Me.Label155.Name = "Label155"
        Me.Label155.TabIndex = 4
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(5, 20)
        Me.TabControl1.Size = New System.Drawing.Size(730, 420)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.TabIndex = 5
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.cmb_Combo_grundmat1)
        Me.TabPage1.Controls.Add(Me.Label157)
        Me.TabPage1.Controls.Add(Me.tb_TextBox7)
        Me.TabPage1.Controls.Add(Me.tb_TextBox6)
        Me.TabPage1.Controls.Add(Me.tb_TextBox5)
        Me.TabPage1.Controls.Add(Me.tb_TextBox4)
        Me.TabPage1.Controls.Add(Me.tb_TextBox3)
        Me.TabPage1.Controls.Add(Me.tb_TextBox2)
        Me.TabPage1.Controls.Add(Me.tb_TextBox1)
        Me.TabPage1.Controls.Add(Me.tb_TextBox29)
        Me.TabPage1.Controls.Add(Me.tb_TextBox28)
        Me.TabPage1.Controls.Add(Me.tb_TextBox27)
        Me.TabPage1.Controls.Add(Me.tb_TextBox26)
        Me.TabPage1.Controls.Add(Me.tb_TextBox25)
        Me.TabPage1.Controls.Add(Me.tb_TextBox24)
        Me.TabPage1.Controls.Add(Me.tb_TextBox23)
        Me.TabPage1.Controls.Add(Me.tb_TextBox18)
        Me.TabPage1.Controls.Add(Me.tb_TextBox17)
        Me.TabPage1.Controls.Add(Me.tb_TextBox16)
        Me.TabPage1.Controls.Add(Me.tb_TextBox15)
        Me.TabPage1.Controls.Add(Me.tb_TextBox14)
        Me.TabPage1.Controls.Add(Me.tb_TextBox13)
        Me.TabPage1.Controls.Add(Me.tb_TextBox12)
        Me.TabPage1.Controls.Add(Me.tb_TextBox40)
        Me.TabPage1.Controls.Add(Me.tb_TextBox39)
        Me.TabPage1.Controls.Add(Me.tb_TextBox38)
        Me.TabPage1.Controls.Add(Me.tb_TextBox37)
        Me.TabPage1.Controls.Add(Me.tb_TextBox36)
        Me.TabPage1.Controls.Add(Me.tb_TextBox35)
        Me.TabPage1.Controls.Add(Me.tb_TextBox34)
        Me.TabPage1.Controls.Add(Me.bt_Button1_mma_tig)
        Me.TabPage1.Controls.Add(Me.bt_Button2_rörtråd)
        Me.TabPage1.Controls.Add(Me.Label158)
        Me.TabPage1.Controls.Add(Me.tb_TextBox41)
        Me.TabPage1.Controls.Add(Me.tb_TextBox30)
        Me.TabPage1.Controls.Add(Me.tb_TextBox19)
        Me.TabPage1.Controls.Add(Me.tb_TextBox8)
        Me.TabPage1.Controls.Add(Me.Label_ESAB_12)
        Me.TabPage1.Controls.Add(Me.Label_ESAB_11)
        Me.TabPage1.Controls.Add(Me.Label_ESAB_10)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Size = New System.Drawing.Size(722, 394)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "ESAB"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'cmb_Combo_grundmat1
        '
        Me.cmb_Combo_grundmat1.FormattingEnabled = True
        Me.cmb_Combo_grundmat1.Items.AddRange(New Object() {"EN 10025-2", "EN 10025-3", "EN 10025-4", "EN 10025-5", "EN 10025-6", "Weldox/Optim 900-1100", "EN 10028-2/10216-2", "Hardox/Raex", "Rostfritt 304/316", "Rostfritt 317L/904L/SMO", "Duplex", "Aluminium", "Gjutjärn/övrigt", "Olegerat mot rostfritt", "Svårsvetsade stål"})
        Me.cmb_Combo_grundmat1.Location = New System.Drawing.Point(100, 6)
        Me.cmb_Combo_grundmat1.Size = New System.Drawing.Size(260, 21)
        Me.cmb_Combo_grundmat1.Name = "cmb_Combo_grundmat1"
        Me.cmb_Combo_grundmat1.TabIndex = 0
        '
        'Label157
        '
        Me.Label157.Location = New System.Drawing.Point(6, 8)
        Me.Label157.Size = New System.Drawing.Size(90, 20)
        Me.Label157.Name = "Label157"
        Me.Label157.TabIndex = 1
        Me.Label157.Text = "Grundmaterial"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.tb7_TextBox7)
        Me.TabPage2.Controls.Add(Me.tb6_TextBox6)
        Me.TabPage2.Controls.Add(Me.tb5_TextBox5)
        Me.TabPage2.Controls.Add(Me.tb4_TextBox4)
        Me.TabPage2.Controls.Add(Me.tb3_TextBox3)
        Me.TabPage2.Controls.Add(Me.tb2_TextBox2)
        Me.TabPage2.Controls.Add(Me.tb1_TextBox1)
        Me.TabPage2.Controls.Add(Me.Label160)
        Me.TabPage2.Controls.Add(Me.cmb_Combob_grundmat2)
        Me.TabPage2.Controls.Add(Me.Label159)
        Me.TabPage2.Controls.Add(Me.btb2_Button_mma)
        Me.TabPage2.Controls.Add(Me.tb40_TextBox40)
        Me.TabPage2.Controls.Add(Me.tb39_TextBox39)
        Me.TabPage2.Controls.Add(Me.tb38_TextBox38)
        Me.TabPage2.Controls.Add(Me.tb37_TextBox37)
        Me.TabPage2.Controls.Add(Me.tb36_TextBox36)
        Me.TabPage2.Controls.Add(Me.tb29_TextBox29)
        Me.TabPage2.Controls.Add(Me.tb28_TextBox28)
        Me.TabPage2.Controls.Add(Me.tb27_TextBox27)
        Me.TabPage2.Controls.Add(Me.tb26_TextBox26)
        Me.TabPage2.Controls.Add(Me.tb25_TextBox25)
        Me.TabPage2.Controls.Add(Me.tb24_TextBox24)
        Me.TabPage2.Controls.Add(Me.tb23_TextBox23)
        Me.TabPage2.Controls.Add(Me.tb18_TextBox18)
        Me.TabPage2.Controls.Add(Me.tb17_TextBox17)
        Me.TabPage2.Controls.Add(Me.tb16_TextBox16)
        Me.TabPage2.Controls.Add(Me.tb15_TextBox15)
        Me.TabPage2.Controls.Add(Me.tb14_TextBox14)
        Me.TabPage2.Controls.Add(Me.tb13_TextBox13)
        Me.TabPage2.Controls.Add(Me.tb12_TextBox12)
        Me.TabPage2.Controls.Add(Me.btb3_Button_rörtråd)
        Me.TabPage2.Controls.Add(Me.tb41_TextBox41)
        Me.TabPage2.Controls.Add(Me.tb30_TextBox30)
        Me.TabPage2.Controls.Add(Me.tb19_TextBox19)
        Me.TabPage2.Controls.Add(Me.tb8_TextBox8)
        Me.TabPage2.Controls.Add(Me.tb34_TextBox34)
        Me.TabPage2.Controls.Add(Me.tb35_TextBox35)
        Me.TabPage2.Controls.Add(Me.Label_Elga_10)
        Me.TabPage2.Controls.Add(Me.Label_Elga_12)
        Me.TabPage2.Controls.Add(Me.Label_Elga_11)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Size = New System.Drawing.Size(722, 394)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "Elga"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'tb_TextBox7
        '
        Me.tb_TextBox7.Location = New System.Drawing.Point(6, 278)
        Me.tb_TextBox7.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox7.Name = "tb_TextBox7"
        Me.tb_TextBox7.TabIndex = 2
        '
        'tb_TextBox6
        '
        Me.tb_TextBox6.Location = New System.Drawing.Point(6, 254)
        Me.tb_TextBox6.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox6.Name = "tb_TextBox6"
        Me.tb_TextBox6.TabIndex = 3
        '
        'tb_TextBox5
        '
        Me.tb_TextBox5.Location = New System.Drawing.Point(6, 230)
        Me.tb_TextBox5.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox5.Name = "tb_TextBox5"
        Me.tb_TextBox5.TabIndex = 4
        '
        'tb_TextBox4
        '
        Me.tb_TextBox4.Location = New System.Drawing.Point(6, 206)
        Me.tb_TextBox4.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox4.Name = "tb_TextBox4"
        Me.tb_TextBox4.TabIndex = 5
        '
        'tb_TextBox3
        '
        Me.tb_TextBox3.Location = New System.Drawing.Point(6, 182)
        Me.tb_TextBox3.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox3.Name = "tb_TextBox3"
        Me.tb_TextBox3.TabIndex = 6
        '
        'tb_TextBox2
        '
        Me.tb_TextBox2.Location = New System.Drawing.Point(6, 158)
        Me.tb_TextBox2.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox2.Name = "tb_TextBox2"
        Me.tb_TextBox2.TabIndex = 7
        '
        'tb_TextBox1
        '
        Me.tb_TextBox1.Location = New System.Drawing.Point(6, 134)
        Me.tb_TextBox1.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox1.Name = "tb_TextBox1"
        Me.tb_TextBox1.TabIndex = 8
        '
        'tb_TextBox29
        '
        Me.tb_TextBox29.Location = New System.Drawing.Point(358, 278)
        Me.tb_TextBox29.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox29.Name = "tb_TextBox29"
        Me.tb_TextBox29.TabIndex = 9
        '
        'tb_TextBox28
        '
        Me.tb_TextBox28.Location = New System.Drawing.Point(358, 254)
        Me.tb_TextBox28.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox28.Name = "tb_TextBox28"
        Me.tb_TextBox28.TabIndex = 10
        '
        'tb_TextBox27
        '
        Me.tb_TextBox27.Location = New System.Drawing.Point(358, 230)
        Me.tb_TextBox27.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox27.Name = "tb_TextBox27"
        Me.tb_TextBox27.TabIndex = 11
        '
        'tb_TextBox26
        '
        Me.tb_TextBox26.Location = New System.Drawing.Point(358, 206)
        Me.tb_TextBox26.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox26.Name = "tb_TextBox26"
        Me.tb_TextBox26.TabIndex = 12
        '
        'tb_TextBox25
        '
        Me.tb_TextBox25.Location = New System.Drawing.Point(358, 182)
        Me.tb_TextBox25.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox25.Name = "tb_TextBox25"
        Me.tb_TextBox25.TabIndex = 13
        '
        'tb_TextBox24
        '
        Me.tb_TextBox24.Location = New System.Drawing.Point(358, 158)
        Me.tb_TextBox24.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox24.Name = "tb_TextBox24"
        Me.tb_TextBox24.TabIndex = 14
        '
        'tb_TextBox23
        '
        Me.tb_TextBox23.Location = New System.Drawing.Point(358, 134)
        Me.tb_TextBox23.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox23.Name = "tb_TextBox23"
        Me.tb_TextBox23.TabIndex = 15
        '
        'tb_TextBox18
        '
        Me.tb_TextBox18.Location = New System.Drawing.Point(182, 278)
        Me.tb_TextBox18.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox18.Name = "tb_TextBox18"
        Me.tb_TextBox18.TabIndex = 16
        '
        'tb_TextBox17
        '
        Me.tb_TextBox17.Location = New System.Drawing.Point(182, 254)
        Me.tb_TextBox17.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox17.Name = "tb_TextBox17"
        Me.tb_TextBox17.TabIndex = 17
        '
        'tb_TextBox16
        '
        Me.tb_TextBox16.Location = New System.Drawing.Point(182, 230)
        Me.tb_TextBox16.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox16.Name = "tb_TextBox16"
        Me.tb_TextBox16.TabIndex = 18
        '
        'tb_TextBox15
        '
        Me.tb_TextBox15.Location = New System.Drawing.Point(182, 206)
        Me.tb_TextBox15.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox15.Name = "tb_TextBox15"
        Me.tb_TextBox15.TabIndex = 19
        '
        'tb_TextBox14
        '
        Me.tb_TextBox14.Location = New System.Drawing.Point(182, 182)
        Me.tb_TextBox14.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox14.Name = "tb_TextBox14"
        Me.tb_TextBox14.TabIndex = 20
        '
        'tb_TextBox13
        '
        Me.tb_TextBox13.Location = New System.Drawing.Point(182, 158)
        Me.tb_TextBox13.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox13.Name = "tb_TextBox13"
        Me.tb_TextBox13.TabIndex = 21
        '
        'tb_TextBox12
        '
        Me.tb_TextBox12.Location = New System.Drawing.Point(182, 134)
        Me.tb_TextBox12.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox12.Name = "tb_TextBox12"
        Me.tb_TextBox12.TabIndex = 22
        '
        'tb_TextBox40
        '
        Me.tb_TextBox40.Location = New System.Drawing.Point(534, 278)
        Me.tb_TextBox40.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox40.Name = "tb_TextBox40"
        Me.tb_TextBox40.TabIndex = 23
        '
        'tb_TextBox39
        '
        Me.tb_TextBox39.Location = New System.Drawing.Point(534, 254)
        Me.tb_TextBox39.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox39.Name = "tb_TextBox39"
        Me.tb_TextBox39.TabIndex = 24
        '
        'tb_TextBox38
        '
        Me.tb_TextBox38.Location = New System.Drawing.Point(534, 230)
        Me.tb_TextBox38.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox38.Name = "tb_TextBox38"
        Me.tb_TextBox38.TabIndex = 25
        '
        'tb_TextBox37
        '
        Me.tb_TextBox37.Location = New System.Drawing.Point(534, 206)
        Me.tb_TextBox37.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox37.Name = "tb_TextBox37"
        Me.tb_TextBox37.TabIndex = 26
        '
        'tb_TextBox36
        '
        Me.tb_TextBox36.Location = New System.Drawing.Point(534, 182)
        Me.tb_TextBox36.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox36.Name = "tb_TextBox36"
        Me.tb_TextBox36.TabIndex = 27
        '
        'tb_TextBox35
        '
        Me.tb_TextBox35.Location = New System.Drawing.Point(534, 158)
        Me.tb_TextBox35.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox35.Name = "tb_TextBox35"
        Me.tb_TextBox35.TabIndex = 28
        '
        'tb_TextBox34
        '
        Me.tb_TextBox34.Location = New System.Drawing.Point(534, 134)
        Me.tb_TextBox34.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox34.Name = "tb_TextBox34"
        Me.tb_TextBox34.TabIndex = 29
        '
        'bt_Button1_mma_tig
        '
        Me.bt_Button1_mma_tig.Location = New System.Drawing.Point(370, 5)
        Me.bt_Button1_mma_tig.Size = New System.Drawing.Size(110, 23)
        Me.bt_Button1_mma_tig.Name = "bt_Button1_mma_tig"
        Me.bt_Button1_mma_tig.TabIndex = 30
        Me.bt_Button1_mma_tig.Text = "MMA/MIG/TIG"
        Me.bt_Button1_mma_tig.UseVisualStyleBackColor = True
        '
        'bt_Button2_rörtråd
        '
        Me.bt_Button2_rörtråd.Location = New System.Drawing.Point(486, 5)
        Me.bt_Button2_rörtråd.Size = New System.Drawing.Size(110, 23)
        Me.bt_Button2_rörtråd.Name = "bt_Button2_rörtråd"
        Me.bt_Button2_rörtråd.TabIndex = 31
        Me.bt_Button2_rörtråd.Text = "Rörtråd"
        Me.bt_Button2_rörtråd.UseVisualStyleBackColor = True
        '
        'Label158
        '
        Me.Label158.Location = New System.Drawing.Point(6, 34)
        Me.Label158.Size = New System.Drawing.Size(706, 60)
        Me.Label158.Name = "Label158"
        Me.Label158.TabIndex = 32
        '
        'Grp_Förslag_tillsats
        '
        Me.Grp_Förslag_tillsats.Controls.Add(Me.Label154)
        Me.Grp_Förslag_tillsats.Controls.Add(Me.Button47)
        Me.Grp_Förslag_tillsats.Controls.Add(Me.Button46)
        Me.Grp_Förslag_tillsats.Controls.Add(Me.Label156)
        Me.Grp_Förslag_tillsats.Controls.Add(Me.Label155)
        Me.Grp_Förslag_tillsats.Controls.Add(Me.TabControl1)
        Me.Grp_Förslag_tillsats.Controls.Add(Me.Btb_Close)
        Me.Grp_Förslag_tillsats.Controls.Add(Me.Button57)
        Me.Grp_Förslag_tillsats.Controls.Add(Me.Button58)
        Me.Grp_Förslag_tillsats.Location = New System.Drawing.Point(995, 500)
        Me.Grp_Förslag_tillsats.Size = New System.Drawing.Size(750, 455)
        Me.Grp_Förslag_tillsats.Name = "Grp_Förslag_tillsats"
        Me.Grp_Förslag_tillsats.TabIndex = 17
        Me.Grp_Förslag_tillsats.TabStop = False
        Me.Grp_Förslag_tillsats.Text = "Förslag tillsatsmaterial"
        Me.Grp_Förslag_tillsats.Visible = False
        '
        'tb7_TextBox7
        '
        Me.tb7_TextBox7.Location = New System.Drawing.Point(6, 278)
        Me.tb7_TextBox7.Size = New System.Drawing.Size(172, 20)
        Me.tb7_TextBox7.Name = "tb7_TextBox7"
        Me.tb7_TextBox7.TabIndex = 0
        '
        'tb6_TextBox6
        '
        Me.tb6_TextBox6.Location = New System.Drawing.Point(6, 254)
        Me.tb6_TextBox6.Size = New System.Drawing.Size(172, 20)
        Me.tb6_TextBox6.Name = "tb6_TextBox6"
        Me.tb6_TextBox6.TabIndex = 1
        '
        'tb5_TextBox5
        '
        Me.tb5_TextBox5.Location = New System.Drawing.Point(6, 230)
        Me.tb5_TextBox5.Size = New System.Drawing.Size(172, 20)
        Me.tb5_TextBox5.Name = "tb5_TextBox5"
        Me.tb5_TextBox5.TabIndex = 2
        '
        'tb4_TextBox4
        '
        Me.tb4_TextBox4.Location = New System.Drawing.Point(6, 206)
        Me.tb4_TextBox4.Size = New System.Drawing.Size(172, 20)
        Me.tb4_TextBox4.Name = "tb4_TextBox4"
        Me.tb4_TextBox4.TabIndex = 3
        '
        'tb3_TextBox3
        '
        Me.tb3_TextBox3.Location = New System.Drawing.Point(6, 182)
        Me.tb3_TextBox3.Size = New System.Drawing.Size(172, 20)
        Me.tb3_TextBox3.Name = "tb3_TextBox3"
        Me.tb3_TextBox3.TabIndex = 4
        '
        'tb2_TextBox2
        '
        Me.tb2_TextBox2.Location = New System.Drawing.Point(6, 158)
        Me.tb2_TextBox2.Size = New System.Drawing.Size(172, 20)
        Me.tb2_TextBox2.Name = "tb2_TextBox2"
        Me.tb2_TextBox2.TabIndex = 5
        '
        'tb1_TextBox1
        '
        Me.tb1_TextBox1.Location = New System.Drawing.Point(6, 134)
        Me.tb1_TextBox1.Size = New System.Drawing.Size(172, 20)
        Me.tb1_TextBox1.Name = "tb1_TextBox1"
        Me.tb1_TextBox1.TabIndex = 6
        '
        'Label160
        '
        Me.Label160.Location = New System.Drawing.Point(6, 34)
        Me.Label160.Size = New System.Drawing.Size(706, 60)
        Me.Label160.Name = "Label160"
        Me.Label160.TabIndex = 7
        '
        'cmb_Combob_grundmat2
        '
        Me.cmb_Combob_grundmat2.FormattingEnabled = True
        Me.cmb_Combob_grundmat2.Items.AddRange(New Object() {"Sträckgräns 235-275", "Sträckgräns 235-355 (väderbeständigt)", "Sträckgräns 355", "Sträckgräns 420", "Sträckgräns 460", "Sträckgräns 500", "Sträckgräns 690", "Austenitiska rostfria stål", "Duplex stål", "Ferritiska rostfria stål", "Nickellegeringar", "Kombinationer"})
        Me.cmb_Combob_grundmat2.Location = New System.Drawing.Point(100, 6)
        Me.cmb_Combob_grundmat2.Size = New System.Drawing.Size(260, 21)
        Me.cmb_Combob_grundmat2.Name = "cmb_Combob_grundmat2"
        Me.cmb_Combob_grundmat2.TabIndex = 8
        '
        'Label159
        '
        Me.Label159.Location = New System.Drawing.Point(6, 8)
        Me.Label159.Size = New System.Drawing.Size(90, 20)
        Me.Label159.Name = "Label159"
        Me.Label159.TabIndex = 9
        Me.Label159.Text = "Grundmaterial"
        '
        'btb2_Button_mma
        '
        Me.btb2_Button_mma.Location = New System.Drawing.Point(370, 5)
        Me.btb2_Button_mma.Size = New System.Drawing.Size(110, 23)
        Me.btb2_Button_mma.Name = "btb2_Button_mma"
        Me.btb2_Button_mma.TabIndex = 10
        Me.btb2_Button_mma.Text = "MMA/MIG/TIG"
        Me.btb2_Button_mma.UseVisualStyleBackColor = True
        '
        'tb40_TextBox40
        '
        Me.tb40_TextBox40.Location = New System.Drawing.Point(534, 278)
        Me.tb40_TextBox40.Size = New System.Drawing.Size(172, 20)
        Me.tb40_TextBox40.Name = "tb40_TextBox40"
        Me.tb40_TextBox40.TabIndex = 11
        '
        'tb39_TextBox39
        '
        Me.tb39_TextBox39.Location = New System.Drawing.Point(534, 254)
        Me.tb39_TextBox39.Size = New System.Drawing.Size(172, 20)
        Me.tb39_TextBox39.Name = "tb39_TextBox39"
        Me.tb39_TextBox39.TabIndex = 12
        '
        'tb38_TextBox38
        '
        Me.tb38_TextBox38.Location = New System.Drawing.Point(534, 230)
        Me.tb38_TextBox38.Size = New System.Drawing.Size(172, 20)
        Me.tb38_TextBox38.Name = "tb38_TextBox38"
        Me.tb38_TextBox38.TabIndex = 13
        '
        'tb37_TextBox37
        '
        Me.tb37_TextBox37.Location = New System.Drawing.Point(534, 206)
        Me.tb37_TextBox37.Size = New System.Drawing.Size(172, 20)
        Me.tb37_TextBox37.Name = "tb37_TextBox37"
        Me.tb37_TextBox37.TabIndex = 14
        '
        'tb36_TextBox36
        '
        Me.tb36_TextBox36.Location = New System.Drawing.Point(534, 182)
        Me.tb36_TextBox36.Size = New System.Drawing.Size(172, 20)
        Me.tb36_TextBox36.Name = "tb36_TextBox36"
        Me.tb36_TextBox36.TabIndex = 15
        '
        'tb29_TextBox29
        '
        Me.tb29_TextBox29.Location = New System.Drawing.Point(358, 278)
        Me.tb29_TextBox29.Size = New System.Drawing.Size(172, 20)
        Me.tb29_TextBox29.Name = "tb29_TextBox29"
        Me.tb29_TextBox29.TabIndex = 16
        '
        'tb28_TextBox28
        '
        Me.tb28_TextBox28.Location = New System.Drawing.Point(358, 254)
        Me.tb28_TextBox28.Size = New System.Drawing.Size(172, 20)
        Me.tb28_TextBox28.Name = "tb28_TextBox28"
        Me.tb28_TextBox28.TabIndex = 17
        '
        'tb27_TextBox27
        '
        Me.tb27_TextBox27.Location = New System.Drawing.Point(358, 230)
        Me.tb27_TextBox27.Size = New System.Drawing.Size(172, 20)
        Me.tb27_TextBox27.Name = "tb27_TextBox27"
        Me.tb27_TextBox27.TabIndex = 18
        '
        'tb26_TextBox26
        '
        Me.tb26_TextBox26.Location = New System.Drawing.Point(358, 206)
        Me.tb26_TextBox26.Size = New System.Drawing.Size(172, 20)
        Me.tb26_TextBox26.Name = "tb26_TextBox26"
        Me.tb26_TextBox26.TabIndex = 19
        '
        'tb25_TextBox25
        '
        Me.tb25_TextBox25.Location = New System.Drawing.Point(358, 182)
        Me.tb25_TextBox25.Size = New System.Drawing.Size(172, 20)
        Me.tb25_TextBox25.Name = "tb25_TextBox25"
        Me.tb25_TextBox25.TabIndex = 20
        '
        'tb24_TextBox24
        '
        Me.tb24_TextBox24.Location = New System.Drawing.Point(358, 158)
        Me.tb24_TextBox24.Size = New System.Drawing.Size(172, 20)
        Me.tb24_TextBox24.Name = "tb24_TextBox24"
        Me.tb24_TextBox24.TabIndex = 21
        '
        'tb23_TextBox23
        '
        Me.tb23_TextBox23.Location = New System.Drawing.Point(358, 134)
        Me.tb23_TextBox23.Size = New System.Drawing.Size(172, 20)
        Me.tb23_TextBox23.Name = "tb23_TextBox23"
        Me.tb23_TextBox23.TabIndex = 22
        '
        'tb18_TextBox18
        '
        Me.tb18_TextBox18.Location = New System.Drawing.Point(182, 278)
        Me.tb18_TextBox18.Size = New System.Drawing.Size(172, 20)
        Me.tb18_TextBox18.Name = "tb18_TextBox18"
        Me.tb18_TextBox18.TabIndex = 23
        '
        'tb17_TextBox17
        '
        Me.tb17_TextBox17.Location = New System.Drawing.Point(182, 254)
        Me.tb17_TextBox17.Size = New System.Drawing.Size(172, 20)
        Me.tb17_TextBox17.Name = "tb17_TextBox17"
        Me.tb17_TextBox17.TabIndex = 24
        '
        'tb16_TextBox16
        '
        Me.tb16_TextBox16.Location = New System.Drawing.Point(182, 230)
        Me.tb16_TextBox16.Size = New System.Drawing.Size(172, 20)
        Me.tb16_TextBox16.Name = "tb16_TextBox16"
        Me.tb16_TextBox16.TabIndex = 25
        '
        'tb15_TextBox15
        '
        Me.tb15_TextBox15.Location = New System.Drawing.Point(182, 206)
        Me.tb15_TextBox15.Size = New System.Drawing.Size(172, 20)
        Me.tb15_TextBox15.Name = "tb15_TextBox15"
        Me.tb15_TextBox15.TabIndex = 26
        '
        'tb14_TextBox14
        '
        Me.tb14_TextBox14.Location = New System.Drawing.Point(182, 182)
        Me.tb14_TextBox14.Size = New System.Drawing.Size(172, 20)
        Me.tb14_TextBox14.Name = "tb14_TextBox14"
        Me.tb14_TextBox14.TabIndex = 27
        '
        'tb13_TextBox13
        '
        Me.tb13_TextBox13.Location = New System.Drawing.Point(182, 158)
        Me.tb13_TextBox13.Size = New System.Drawing.Size(172, 20)
        Me.tb13_TextBox13.Name = "tb13_TextBox13"
        Me.tb13_TextBox13.TabIndex = 28
        '
        'tb12_TextBox12
        '
        Me.tb12_TextBox12.Location = New System.Drawing.Point(182, 134)
        Me.tb12_TextBox12.Size = New System.Drawing.Size(172, 20)
        Me.tb12_TextBox12.Name = "tb12_TextBox12"
        Me.tb12_TextBox12.TabIndex = 29
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Material_Nr"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Material_Nr"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Standard"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Standard"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Beteckning"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Beteckning"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Grupp"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Grupp"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Leveranstillstånd"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Leveranstillstånd"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn7.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "UNS"
        Me.DataGridViewTextBoxColumn8.HeaderText = "UNS"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ALSI"
        Me.DataGridViewTextBoxColumn9.HeaderText = "ALSI"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "EN"
        Me.DataGridViewTextBoxColumn10.HeaderText = "EN"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Grupp_EN"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Grupp_EN"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'tb_TextBox41
        '
        Me.tb_TextBox41.Location = New System.Drawing.Point(534, 302)
        Me.tb_TextBox41.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox41.Name = "tb_TextBox41"
        Me.tb_TextBox41.TabIndex = 33
        '
        'tb_TextBox30
        '
        Me.tb_TextBox30.Location = New System.Drawing.Point(358, 302)
        Me.tb_TextBox30.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox30.Name = "tb_TextBox30"
        Me.tb_TextBox30.TabIndex = 34
        '
        'tb_TextBox19
        '
        Me.tb_TextBox19.Location = New System.Drawing.Point(182, 302)
        Me.tb_TextBox19.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox19.Name = "tb_TextBox19"
        Me.tb_TextBox19.TabIndex = 35
        '
        'tb_TextBox8
        '
        Me.tb_TextBox8.Location = New System.Drawing.Point(6, 302)
        Me.tb_TextBox8.Size = New System.Drawing.Size(172, 20)
        Me.tb_TextBox8.Name = "tb_TextBox8"
        Me.tb_TextBox8.TabIndex = 36
        '
        'btb3_Button_rörtråd
        '
        Me.btb3_Button_rörtråd.Location = New System.Drawing.Point(486, 5)
        Me.btb3_Button_rörtråd.Size = New System.Drawing.Size(110, 23)
        Me.btb3_Button_rörtråd.Name = "btb3_Button_rörtråd"
        Me.btb3_Button_rörtråd.TabIndex = 30
        Me.btb3_Button_rörtråd.Text = "Rörtråd"
        Me.btb3_Button_rörtråd.UseVisualStyleBackColor = True
        '
        'tb41_TextBox41
        '
        Me.tb41_TextBox41.Location = New System.Drawing.Point(534, 302)
        Me.tb41_TextBox41.Size = New System.Drawing.Size(172, 20)
        Me.tb41_TextBox41.Name = "tb41_TextBox41"
        Me.tb41_TextBox41.TabIndex = 31
        '
        'tb30_TextBox30
        '
        Me.tb30_TextBox30.Location = New System.Drawing.Point(358, 302)
        Me.tb30_TextBox30.Size = New System.Drawing.Size(172, 20)
        Me.tb30_TextBox30.Name = "tb30_TextBox30"
        Me.tb30_TextBox30.TabIndex = 32
        '
        'tb19_TextBox19
        '
        Me.tb19_TextBox19.Location = New System.Drawing.Point(182, 302)
        Me.tb19_TextBox19.Size = New System.Drawing.Size(172, 20)
        Me.tb19_TextBox19.Name = "tb19_TextBox19"
        Me.tb19_TextBox19.TabIndex = 33
        '
        'tb8_TextBox8
        '
        Me.tb8_TextBox8.Location = New System.Drawing.Point(6, 302)
        Me.tb8_TextBox8.Size = New System.Drawing.Size(172, 20)
        Me.tb8_TextBox8.Name = "tb8_TextBox8"
        Me.tb8_TextBox8.TabIndex = 34
    End Sub

End Class
