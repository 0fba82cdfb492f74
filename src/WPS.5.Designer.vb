Partial Class WPS
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox184 As System.Windows.Forms.TextBox
    Friend WithEvents BytLogotypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Grp_EN_grundmat As System.Windows.Forms.GroupBox
    Friend WithEvents EN_grundmaterial_BindingNavigator1 As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Grp_jämförelse_grundmat As System.Windows.Forms.GroupBox
    Friend WithEvents Jämförelse_BindingNavigator2 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Grp_materialstandard As System.Windows.Forms.GroupBox
    Friend WithEvents EN_grundmaterialBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents JämförelseBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Grp_ASME_grundmat As System.Windows.Forms.GroupBox
    Friend WithEvents ASME_BindingNavigator3 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ASME_grundmaterialBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Grp_tillsats As System.Windows.Forms.GroupBox
    Friend WithEvents EN_grundmaterialBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EN_grundmaterialTableAdapter As Global.SelriLia._Databas_RENSALIXDataSetTableAdapters.EN_grundmaterialTableAdapter
    Friend WithEvents EN_grundmaterialDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Grp_EN_Material As System.Windows.Forms.GroupBox
    Friend WithEvents StandardTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LeveranstillståndTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GruppTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Material_NrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BeteckningTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JämförelseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JämförelseTableAdapter As Global.SelriLia._Databas_RENSALIXDataSetTableAdapters.JämförelseTableAdapter
    Friend WithEvents JämförelseDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ASME_grundmaterialBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ASME_grundmaterialTableAdapter As Global.SelriLia._Databas_RENSALIXDataSetTableAdapters.ASME_grundmaterialTableAdapter
    Friend WithEvents Grp_ASME As System.Windows.Forms.GroupBox
    Friend WithEvents LeveranstillståndTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Grupp_ENTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nominal_compositionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Typ_or_gradeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Uns_numberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ASME_grundmaterialDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Grp_tillsatsmat2 As System.Windows.Forms.GroupBox
    Friend WithEvents Tillsatsmat_BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem3 As System.Windows.Forms.ToolStripButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'SaveFileDialog1
        '
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(103, 140)
        Me.Button18.Size = New System.Drawing.Size(94, 24)
        Me.Button18.Name = "Button18"
        Me.Button18.TabIndex = 3
        Me.Button18.Text = "Paint"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Location = New System.Drawing.Point(10, 11)
        Me.PictureBox2.Size = New System.Drawing.Size(240, 74)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabIndex = 325
        Me.PictureBox2.TabStop = False
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(6, 122)
        Me.Button19.Size = New System.Drawing.Size(94, 23)
        Me.Button19.Name = "Button19"
        Me.Button19.TabIndex = 3
        Me.Button19.Text = "Rensa former"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(248, 200)
        Me.CheckBox5.Size = New System.Drawing.Size(116, 21)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.TabIndex = 23
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Label131
        '
        Me.Label131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label131.Location = New System.Drawing.Point(134, 972)
        Me.Label131.Size = New System.Drawing.Size(120, 20)
        Me.Label131.Name = "Label131"
        Me.Label131.TabIndex = 326
        Me.Label131.Visible = False
        '
        'Label130
        '
        Me.Label130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label130.Location = New System.Drawing.Point(10, 972)
        Me.Label130.Size = New System.Drawing.Size(120, 20)
        Me.Label130.Name = "Label130"
        Me.Label130.TabIndex = 327
        Me.Label130.Visible = False
        '
        'ComboBox23
        '
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {".........WPQR........."})
        Me.ComboBox23.Location = New System.Drawing.Point(250, 50)
        Me.ComboBox23.Size = New System.Drawing.Size(185, 21)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.TabIndex = 328
        '
        'ComboBox24
        '
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"12", "15", "111", "114", "121", "131", "132", "133", "135", "136", "137", "138", "141", "142", "143", "145", "146", "147"})
        Me.ComboBox24.Location = New System.Drawing.Point(135, 701)
        Me.ComboBox24.Size = New System.Drawing.Size(45, 20)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.TabIndex = 329
        '
        'ComboBox26
        '
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"12", "15", "111", "114", "121", "131", "132", "133", "135", "136", "137", "138", "141", "142", "143", "145", "146", "147"})
        Me.ComboBox26.Location = New System.Drawing.Point(135, 741)
        Me.ComboBox26.Size = New System.Drawing.Size(45, 20)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.TabIndex = 330
        '
        'ComboBox25
        '
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"12", "15", "111", "114", "121", "131", "132", "133", "135", "136", "137", "138", "141", "142", "143", "145", "146", "147"})
        Me.ComboBox25.Location = New System.Drawing.Point(135, 721)
        Me.ComboBox25.Size = New System.Drawing.Size(45, 20)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.TabIndex = 331
        '
        'ComboBox29
        '
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"12", "15", "111", "114", "121", "131", "132", "133", "135", "136", "137", "138", "141", "142", "143", "145", "146", "147"})
        Me.ComboBox29.Location = New System.Drawing.Point(135, 801)
        Me.ComboBox29.Size = New System.Drawing.Size(45, 20)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.TabIndex = 332
        '
        'ComboBox28
        '
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"12", "15", "111", "114", "121", "131", "132", "133", "135", "136", "137", "138", "141", "142", "143", "145", "146", "147"})
        Me.ComboBox28.Location = New System.Drawing.Point(135, 781)
        Me.ComboBox28.Size = New System.Drawing.Size(45, 20)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.TabIndex = 333
        '
        'ComboBox27
        '
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {"12", "15", "111", "114", "121", "131", "132", "133", "135", "136", "137", "138", "141", "142", "143", "145", "146", "147"})
        Me.ComboBox27.Location = New System.Drawing.Point(135, 761)
        Me.ComboBox27.Size = New System.Drawing.Size(45, 20)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.TabIndex = 334
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(942, 972)
        Me.Button37.Size = New System.Drawing.Size(90, 20)
        Me.Button37.Name = "Button37"
        Me.Button37.TabIndex = 335
        Me.Button37.Text = "Heat input"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.Location = New System.Drawing.Point(138, 18)
        Me.RadioButton10.Size = New System.Drawing.Size(126, 22)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.TabIndex = 0
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "Av"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.Location = New System.Drawing.Point(8, 18)
        Me.RadioButton9.Size = New System.Drawing.Size(126, 22)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.TabIndex = 1
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "Skriv av WPQR"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'TextBox150
        '
        Me.TextBox150.Location = New System.Drawing.Point(135, 801)
        Me.TextBox150.Size = New System.Drawing.Size(45, 20)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.TabIndex = 336
        '
        'TextBox134
        '
        Me.TextBox134.Location = New System.Drawing.Point(135, 781)
        Me.TextBox134.Size = New System.Drawing.Size(45, 20)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.TabIndex = 337
        '
        'TextBox118
        '
        Me.TextBox118.Location = New System.Drawing.Point(135, 761)
        Me.TextBox118.Size = New System.Drawing.Size(45, 20)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.TabIndex = 338
        '
        'TextBox102
        '
        Me.TextBox102.Location = New System.Drawing.Point(135, 741)
        Me.TextBox102.Size = New System.Drawing.Size(45, 20)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.TabIndex = 339
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(135, 721)
        Me.TextBox86.Size = New System.Drawing.Size(45, 20)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.TabIndex = 340
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(135, 701)
        Me.TextBox70.Size = New System.Drawing.Size(45, 20)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.TabIndex = 341
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(458, 44)
        Me.Button43.Size = New System.Drawing.Size(86, 23)
        Me.Button43.Name = "Button43"
        Me.Button43.TabIndex = 0
        Me.Button43.Text = "Button43"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(368, 44)
        Me.Button42.Size = New System.Drawing.Size(86, 23)
        Me.Button42.Name = "Button42"
        Me.Button42.TabIndex = 1
        Me.Button42.Text = "Button42"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(278, 44)
        Me.Button41.Size = New System.Drawing.Size(86, 23)
        Me.Button41.Name = "Button41"
        Me.Button41.TabIndex = 2
        Me.Button41.Text = "Button41"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(188, 44)
        Me.Button40.Size = New System.Drawing.Size(86, 23)
        Me.Button40.Name = "Button40"
        Me.Button40.TabIndex = 3
        Me.Button40.Text = "Button40"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(98, 44)
        Me.Button39.Size = New System.Drawing.Size(86, 23)
        Me.Button39.Name = "Button39"
        Me.Button39.TabIndex = 4
        Me.Button39.Text = "Button39"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(8, 44)
        Me.Button38.Size = New System.Drawing.Size(86, 23)
        Me.Button38.Name = "Button38"
        Me.Button38.TabIndex = 5
        Me.Button38.Text = "Button38"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label95.Location = New System.Drawing.Point(268, 105)
        Me.Label95.Size = New System.Drawing.Size(205, 20)
        Me.Label95.Name = "Label95"
        Me.Label95.TabIndex = 342
        '
        'Label135
        '
        Me.Label135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label135.Location = New System.Drawing.Point(10, 881)
        Me.Label135.Size = New System.Drawing.Size(250, 22)
        Me.Label135.Name = "Label135"
        Me.Label135.TabIndex = 343
        Me.Label135.Text = "Värmetillförsel beräknad enl:1011-1"
        '
        'Label137
        '
        Me.Label137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label137.Location = New System.Drawing.Point(258, 972)
        Me.Label137.Size = New System.Drawing.Size(120, 20)
        Me.Label137.Name = "Label137"
        Me.Label137.TabIndex = 344
        Me.Label137.Text = "2"
        '
        'Label138
        '
        Me.Label138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label138.Location = New System.Drawing.Point(382, 972)
        Me.Label138.Size = New System.Drawing.Size(120, 20)
        Me.Label138.Name = "Label138"
        Me.Label138.TabIndex = 345
        Me.Label138.Text = "Sida2:Nr"
        '
        'TextBox174
        '
        Me.TextBox174.Location = New System.Drawing.Point(458, 18)
        Me.TextBox174.Size = New System.Drawing.Size(86, 22)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.TabIndex = 6
        '
        'TextBox199
        '
        Me.TextBox199.Location = New System.Drawing.Point(548, 18)
        Me.TextBox199.Size = New System.Drawing.Size(86, 22)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.TabIndex = 7
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(188, 18)
        Me.Label140.Size = New System.Drawing.Size(86, 22)
        Me.Label140.Name = "Label140"
        Me.Label140.TabIndex = 8
        Me.Label140.Text = "till"
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(8, 18)
        Me.Label139.Size = New System.Drawing.Size(86, 22)
        Me.Label139.Name = "Label139"
        Me.Label139.TabIndex = 9
        Me.Label139.Text = "Flytta rad:nr"
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(368, 18)
        Me.Button44.Size = New System.Drawing.Size(86, 23)
        Me.Button44.Name = "Button44"
        Me.Button44.TabIndex = 10
        Me.Button44.Text = "Flytta"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button43)
        Me.GroupBox6.Controls.Add(Me.Button42)
        Me.GroupBox6.Controls.Add(Me.Button41)
        Me.GroupBox6.Controls.Add(Me.Button40)
        Me.GroupBox6.Controls.Add(Me.Button39)
        Me.GroupBox6.Controls.Add(Me.Button38)
        Me.GroupBox6.Controls.Add(Me.TextBox174)
        Me.GroupBox6.Controls.Add(Me.TextBox199)
        Me.GroupBox6.Controls.Add(Me.Label140)
        Me.GroupBox6.Controls.Add(Me.Label139)
        Me.GroupBox6.Controls.Add(Me.Button44)
        Me.GroupBox6.Controls.Add(Me.TextBox201)
        Me.GroupBox6.Controls.Add(Me.TextBox200)
        Me.GroupBox6.Controls.Add(Me.Button54)
        Me.GroupBox6.Location = New System.Drawing.Point(10, 820)
        Me.GroupBox6.Size = New System.Drawing.Size(760, 75)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabIndex = 6
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Flytta rader"
        Me.GroupBox6.Visible = False
        '
        'TextBox201
        '
        Me.TextBox201.Location = New System.Drawing.Point(278, 18)
        Me.TextBox201.Size = New System.Drawing.Size(86, 22)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.TabIndex = 11
        '
        'TextBox200
        '
        Me.TextBox200.Location = New System.Drawing.Point(98, 18)
        Me.TextBox200.Size = New System.Drawing.Size(86, 22)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.TabIndex = 12
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SvenskaToolStripMenuItem, Me.ToolStripSeparator35, Me.EngelskaToolStripMenuItem})
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripDropDownButton1.Text = "Språk"
        '
        'SvenskaToolStripMenuItem
        '
        Me.SvenskaToolStripMenuItem.Name = "SvenskaToolStripMenuItem"
        Me.SvenskaToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SvenskaToolStripMenuItem.Text = "Svenska"
        '
        'EngelskaToolStripMenuItem
        '
        Me.EngelskaToolStripMenuItem.Name = "EngelskaToolStripMenuItem"
        Me.EngelskaToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.EngelskaToolStripMenuItem.Text = "Engelska"
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HämtaföretagslogoToolStripMenuItem, Me.BytLogotypeToolStripMenuItem, Me.ToolStripSeparator5, Me.TabortlogoToolStripMenuItem, Me.ToolStripSeparator4, Me.SkickalogotillPaintToolStripMenuItem})
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(42, 22)
        Me.ToolStripDropDownButton2.Text = "Logo"
        '
        'HämtaföretagslogoToolStripMenuItem
        '
        Me.HämtaföretagslogoToolStripMenuItem.Name = "HämtaföretagslogoToolStripMenuItem"
        Me.HämtaföretagslogoToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.HämtaföretagslogoToolStripMenuItem.Text = "Hämta företagslogo"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HämtaXMLfilerWPSToolStripMenuItem, Me.VisasparadePDFfilerToolStripMenuItem, Me.ToolStripSeparator6, Me.HämtafogarToolStripMenuItem, Me.WordpadToolStripMenuItem})
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripDropDownButton3.Text = "Hämta"
        '
        'HämtaXMLfilerWPSToolStripMenuItem
        '
        Me.HämtaXMLfilerWPSToolStripMenuItem.Name = "HämtaXMLfilerWPSToolStripMenuItem"
        Me.HämtaXMLfilerWPSToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.HämtaXMLfilerWPSToolStripMenuItem.Text = "Hämta XML-filer WPS"
        '
        'VisasparadePDFfilerToolStripMenuItem
        '
        Me.VisasparadePDFfilerToolStripMenuItem.Name = "VisasparadePDFfilerToolStripMenuItem"
        Me.VisasparadePDFfilerToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.VisasparadePDFfilerToolStripMenuItem.Text = "Visa sparade PDF-filer"
        '
        'HämtafogarToolStripMenuItem
        '
        Me.HämtafogarToolStripMenuItem.Name = "HämtafogarToolStripMenuItem"
        Me.HämtafogarToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.HämtafogarToolStripMenuItem.Text = "Hämta fogar"
        '
        'WordpadToolStripMenuItem
        '
        Me.WordpadToolStripMenuItem.Name = "WordpadToolStripMenuItem"
        Me.WordpadToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.WordpadToolStripMenuItem.Text = "Wordpad"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripDropDownButton5
        '
        Me.ToolStripDropDownButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeräkningheatinputToolStripMenuItem, Me.VärmebehandlingToolStripMenuItem, Me.KostnadsberäkningToolStripMenuItem, Me.SchafflerdiagramToolStripMenuItem})
        Me.ToolStripDropDownButton5.Name = "ToolStripDropDownButton5"
        Me.ToolStripDropDownButton5.Size = New System.Drawing.Size(63, 22)
        Me.ToolStripDropDownButton5.Text = "Verktyg"
        '
        'BeräkningheatinputToolStripMenuItem
        '
        Me.BeräkningheatinputToolStripMenuItem.Name = "BeräkningheatinputToolStripMenuItem"
        Me.BeräkningheatinputToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.BeräkningheatinputToolStripMenuItem.Text = "Beräkning heat input"
        '
        'VärmebehandlingToolStripMenuItem
        '
        Me.VärmebehandlingToolStripMenuItem.Name = "VärmebehandlingToolStripMenuItem"
        Me.VärmebehandlingToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.VärmebehandlingToolStripMenuItem.Text = "Värmebehandling"
        '
        'KostnadsberäkningToolStripMenuItem
        '
        Me.KostnadsberäkningToolStripMenuItem.Name = "KostnadsberäkningToolStripMenuItem"
        Me.KostnadsberäkningToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.KostnadsberäkningToolStripMenuItem.Text = "Kostnadsberäkning"
        '
        'SchafflerdiagramToolStripMenuItem
        '
        Me.SchafflerdiagramToolStripMenuItem.Name = "SchafflerdiagramToolStripMenuItem"
        Me.SchafflerdiagramToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SchafflerdiagramToolStripMenuItem.Text = "Schaffler diagram"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RadioButton10)
        Me.GroupBox10.Controls.Add(Me.RadioButton9)
        Me.GroupBox10.Controls.Add(Me.Button33)
        Me.GroupBox10.Location = New System.Drawing.Point(10, 820)
        Me.GroupBox10.Size = New System.Drawing.Size(760, 75)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabIndex = 7
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Skriv av WPQR"
        Me.GroupBox10.Visible = False
        '
        'ToolStripDropDownButton6
        '
        Me.ToolStripDropDownButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SparaWPSxmlfilToolStripMenuItem, Me.SparabildToolStripMenuItem})
        Me.ToolStripDropDownButton6.Name = "ToolStripDropDownButton6"
        Me.ToolStripDropDownButton6.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripDropDownButton6.Text = "Spara"
        '
        'SparaWPSxmlfilToolStripMenuItem
        '
        Me.SparaWPSxmlfilToolStripMenuItem.Name = "SparaWPSxmlfilToolStripMenuItem"
        Me.SparaWPSxmlfilToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SparaWPSxmlfilToolStripMenuItem.Text = "Spara WPS xml-fil"
        '
        'SparabildToolStripMenuItem
        '
        Me.SparabildToolStripMenuItem.Name = "SparabildToolStripMenuItem"
        Me.SparabildToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SparabildToolStripMenuItem.Text = "Spara bild"
        '
        'ToolStripDropDownButton7
        '
        Me.ToolStripDropDownButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem, Me.FörhandsgranskaToolStripMenuItem})
        Me.ToolStripDropDownButton7.Name = "ToolStripDropDownButton7"
        Me.ToolStripDropDownButton7.Size = New System.Drawing.Size(70, 22)
        Me.ToolStripDropDownButton7.Text = "Skriv ut"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'FörhandsgranskaToolStripMenuItem
        '
        Me.FörhandsgranskaToolStripMenuItem.Name = "FörhandsgranskaToolStripMenuItem"
        Me.FörhandsgranskaToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.FörhandsgranskaToolStripMenuItem.Text = "Förhandsgranska"
        '
        'ToolStripDropDownButton8
        '
        Me.ToolStripDropDownButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RensaWPSsid1ToolStripMenuItem, Me.RensaSid1ochsid2ToolStripMenuItem})
        Me.ToolStripDropDownButton8.Name = "ToolStripDropDownButton8"
        Me.ToolStripDropDownButton8.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripDropDownButton8.Text = "Rensa"
        '
        'RensaWPSsid1ToolStripMenuItem
        '
        Me.RensaWPSsid1ToolStripMenuItem.Name = "RensaWPSsid1ToolStripMenuItem"
        Me.RensaWPSsid1ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.RensaWPSsid1ToolStripMenuItem.Text = "Rensa WPS sid 1"
        '
        'RensaSid1ochsid2ToolStripMenuItem
        '
        Me.RensaSid1ochsid2ToolStripMenuItem.Name = "RensaSid1ochsid2ToolStripMenuItem"
        Me.RensaSid1ochsid2ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.RensaSid1ochsid2ToolStripMenuItem.Text = "Rensa sid 1 och sid 2"
        '
        'ToolStripDropDownButton9
        '
        Me.ToolStripDropDownButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SparainfowpsToolStripMenuItem, Me.SökinfoomwpsToolStripMenuItem, Me.ToolStripSeparator13, Me.TabortbilderToolStripMenuItem})
        Me.ToolStripDropDownButton9.Name = "ToolStripDropDownButton9"
        Me.ToolStripDropDownButton9.Size = New System.Drawing.Size(98, 22)
        Me.ToolStripDropDownButton9.Text = "WPS-register"
        '
        'SparainfowpsToolStripMenuItem
        '
        Me.SparainfowpsToolStripMenuItem.Name = "SparainfowpsToolStripMenuItem"
        Me.SparainfowpsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SparainfowpsToolStripMenuItem.Text = "Spara info wps"
        '
        'SökinfoomwpsToolStripMenuItem
        '
        Me.SökinfoomwpsToolStripMenuItem.Name = "SökinfoomwpsToolStripMenuItem"
        Me.SökinfoomwpsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SökinfoomwpsToolStripMenuItem.Text = "Sök info om wps"
        '
        'TabortbilderToolStripMenuItem
        '
        Me.TabortbilderToolStripMenuItem.Name = "TabortbilderToolStripMenuItem"
        Me.TabortbilderToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.TabortbilderToolStripMenuItem.Text = "Ta bort bilder"
        '
        'ToolStripDropDownButton10
        '
        Me.ToolStripDropDownButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EgenkontrollsvetsToolStripMenuItem, Me.ChecklistorToolStripMenuItem})
        Me.ToolStripDropDownButton10.Name = "ToolStripDropDownButton10"
        Me.ToolStripDropDownButton10.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripDropDownButton10.Text = "Listor"
        '
        'EgenkontrollsvetsToolStripMenuItem
        '
        Me.EgenkontrollsvetsToolStripMenuItem.Name = "EgenkontrollsvetsToolStripMenuItem"
        Me.EgenkontrollsvetsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.EgenkontrollsvetsToolStripMenuItem.Text = "Egenkontroll svets"
        '
        'ChecklistorToolStripMenuItem
        '
        Me.ChecklistorToolStripMenuItem.Name = "ChecklistorToolStripMenuItem"
        Me.ChecklistorToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ChecklistorToolStripMenuItem.Text = "Checklistor"
        '
        'ToolStripDropDownButton14
        '
        Me.ToolStripDropDownButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton14.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FlyttaRaderSvetsparametrarToolStripMenuItem, Me.ToolStripSeparator14, Me.ToolStripSeparator15})
        Me.ToolStripDropDownButton14.Name = "ToolStripDropDownButton14"
        Me.ToolStripDropDownButton14.Size = New System.Drawing.Size(119, 22)
        Me.ToolStripDropDownButton14.Text = "Svetsparametrar"
        '
        'FlyttaRaderSvetsparametrarToolStripMenuItem
        '
        Me.FlyttaRaderSvetsparametrarToolStripMenuItem.Name = "FlyttaRaderSvetsparametrarToolStripMenuItem"
        Me.FlyttaRaderSvetsparametrarToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.FlyttaRaderSvetsparametrarToolStripMenuItem.Text = "Flytta rader svetsparametrar"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(28, 22)
        Me.ToolStripButton2.Text = "Om"
        '
        'TabortlogoToolStripMenuItem
        '
        Me.TabortlogoToolStripMenuItem.Name = "TabortlogoToolStripMenuItem"
        Me.TabortlogoToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.TabortlogoToolStripMenuItem.Text = "Ta bort logo"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(103, 56)
        Me.Button28.Size = New System.Drawing.Size(94, 24)
        Me.Button28.Name = "Button28"
        Me.Button28.TabIndex = 4
        Me.Button28.Text = "Ny skiss"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(5, 56)
        Me.Button23.Size = New System.Drawing.Size(94, 24)
        Me.Button23.Name = "Button23"
        Me.Button23.TabIndex = 5
        Me.Button23.Text = "Hämta fog"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'SkickalogotillPaintToolStripMenuItem
        '
        Me.SkickalogotillPaintToolStripMenuItem.Name = "SkickalogotillPaintToolStripMenuItem"
        Me.SkickalogotillPaintToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SkickalogotillPaintToolStripMenuItem.Text = "Skicka logo till Paint"
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(638, 18)
        Me.Button54.Size = New System.Drawing.Size(86, 23)
        Me.Button54.Name = "Button54"
        Me.Button54.TabIndex = 13
        Me.Button54.Text = "Stäng"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.RadioButton6)
        Me.Panel3.Controls.Add(Me.RadioButton8)
        Me.Panel3.Controls.Add(Me.RadioButton7)
        Me.Panel3.Controls.Add(Me.Button18)
        Me.Panel3.Controls.Add(Me.Button28)
        Me.Panel3.Controls.Add(Me.Button23)
        Me.Panel3.Controls.Add(Me.Label151)
        Me.Panel3.Controls.Add(Me.Label150)
        Me.Panel3.Controls.Add(Me.Label149)
        Me.Panel3.Controls.Add(Me.Label148)
        Me.Panel3.Controls.Add(Me.TextBox9)
        Me.Panel3.Controls.Add(Me.Button24)
        Me.Panel3.Controls.Add(Me.Button26)
        Me.Panel3.Controls.Add(Me.Button25)
        Me.Panel3.Controls.Add(Me.Button29)
        Me.Panel3.Controls.Add(Me.Button35)
        Me.Panel3.Location = New System.Drawing.Point(785, 28)
        Me.Panel3.Size = New System.Drawing.Size(205, 250)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.TabIndex = 8
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(155, 5)
        Me.Label151.Size = New System.Drawing.Size(46, 20)
        Me.Label151.Name = "Label151"
        Me.Label151.TabIndex = 6
        Me.Label151.Text = "Text"
        '
        'Label150
        '
        Me.Label150.Location = New System.Drawing.Point(5, 5)
        Me.Label150.Size = New System.Drawing.Size(46, 20)
        Me.Label150.Name = "Label150"
        Me.Label150.TabIndex = 7
        Me.Label150.Text = "V-fog"
        '
        'Label149
        '
        Me.Label149.Location = New System.Drawing.Point(55, 5)
        Me.Label149.Size = New System.Drawing.Size(46, 20)
        Me.Label149.Name = "Label149"
        Me.Label149.TabIndex = 8
        Me.Label149.Text = "X/K-fog"
        '
        'Label148
        '
        Me.Label148.Location = New System.Drawing.Point(105, 5)
        Me.Label148.Size = New System.Drawing.Size(46, 20)
        Me.Label148.Name = "Label148"
        Me.Label148.TabIndex = 9
        Me.Label148.Text = "Kälfog"
        '
        'btn_Curve
        '
        Me.btn_Curve.Location = New System.Drawing.Point(104, 44)
        Me.btn_Curve.Size = New System.Drawing.Size(94, 23)
        Me.btn_Curve.Name = "btn_Curve"
        Me.btn_Curve.TabIndex = 4
        Me.btn_Curve.Text = "Kurva"
        Me.btn_Curve.UseVisualStyleBackColor = True
        '
        'btn_Ellipse
        '
        Me.btn_Ellipse.Location = New System.Drawing.Point(6, 44)
        Me.btn_Ellipse.Size = New System.Drawing.Size(94, 23)
        Me.btn_Ellipse.Name = "btn_Ellipse"
        Me.btn_Ellipse.TabIndex = 5
        Me.btn_Ellipse.Text = "Ellips"
        Me.btn_Ellipse.UseVisualStyleBackColor = True
        '
        'btn_Rect
        '
        Me.btn_Rect.Location = New System.Drawing.Point(104, 18)
        Me.btn_Rect.Size = New System.Drawing.Size(94, 23)
        Me.btn_Rect.Name = "btn_Rect"
        Me.btn_Rect.TabIndex = 6
        Me.btn_Rect.Text = "Rektangel"
        Me.btn_Rect.UseVisualStyleBackColor = True
        '
        'btn_Line
        '
        Me.btn_Line.Location = New System.Drawing.Point(6, 18)
        Me.btn_Line.Size = New System.Drawing.Size(94, 23)
        Me.btn_Line.Name = "btn_Line"
        Me.btn_Line.TabIndex = 7
        Me.btn_Line.Text = "Linje"
        Me.btn_Line.UseVisualStyleBackColor = True
        '
        'btn_Exit
        '
        Me.btn_Exit.Location = New System.Drawing.Point(6, 96)
        Me.btn_Exit.Size = New System.Drawing.Size(94, 23)
        Me.btn_Exit.Name = "btn_Exit"
        Me.btn_Exit.TabIndex = 8
        Me.btn_Exit.Text = "Avsluta ritning"
        Me.btn_Exit.UseVisualStyleBackColor = True
        '
        'btn_Color
        '
        Me.btn_Color.Location = New System.Drawing.Point(104, 70)
        Me.btn_Color.Size = New System.Drawing.Size(94, 23)
        Me.btn_Color.Name = "btn_Color"
        Me.btn_Color.TabIndex = 9
        Me.btn_Color.Text = "Färg"
        Me.btn_Color.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(5, 172)
        Me.TextBox9.Size = New System.Drawing.Size(190, 20)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.TabIndex = 10
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(104, 96)
        Me.btnClear.Size = New System.Drawing.Size(94, 23)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.TabIndex = 10
        Me.btnClear.Text = "Rensa"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {360, 0, 0, -2147483648})
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.NumericUpDown1.Location = New System.Drawing.Point(70, 194)
        Me.NumericUpDown1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.TabIndex = 11
        '
        'ImageComboBox1
        '
        Me.ImageComboBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ImageComboBox1.FormattingEnabled = True
        Me.ImageComboBox1.Items.AddRange(New Object() {New SelriLia.ImageComboBoxItem("Kälsvets", Global.SelriLia.My.Resources.Resources.clear), New SelriLia.ImageComboBoxItem("I-fog", Global.SelriLia.My.Resources.Resources.clear), New SelriLia.ImageComboBoxItem("V-fog", Global.SelriLia.My.Resources.Resources.clear), New SelriLia.ImageComboBoxItem("Halv V-fog", Global.SelriLia.My.Resources.Resources.clear), New SelriLia.ImageComboBoxItem("Y-fog", Global.SelriLia.My.Resources.Resources.clear), New SelriLia.ImageComboBoxItem("U-fog", Global.SelriLia.My.Resources.Resources.clear), New SelriLia.ImageComboBoxItem("X-fog", Global.SelriLia.My.Resources.Resources.clear), New SelriLia.ImageComboBoxItem("K-fog", Global.SelriLia.My.Resources.Resources.clear), New SelriLia.ImageComboBoxItem("Rotsträng", Global.SelriLia.My.Resources.Resources.clear), New SelriLia.ImageComboBoxItem("Plan yta", Global.SelriLia.My.Resources.Resources.clear), New SelriLia.ImageComboBoxItem("Konvex yta", Global.SelriLia.My.Resources.Resources.clear), New SelriLia.ImageComboBoxItem("Konkav yta", Global.SelriLia.My.Resources.Resources.clear), New SelriLia.ImageComboBoxItem("Runtomsvets", Global.SelriLia.My.Resources.Resources.clear), New SelriLia.ImageComboBoxItem("Montagesvets", Global.SelriLia.My.Resources.Resources.clear)})
        Me.ImageComboBox1.Location = New System.Drawing.Point(70, 222)
        Me.ImageComboBox1.Size = New System.Drawing.Size(125, 21)
        Me.ImageComboBox1.Name = "ImageComboBox1"
        Me.ImageComboBox1.TabIndex = 12
        '
        'Label152
        '
        Me.Label152.Location = New System.Drawing.Point(6, 222)
        Me.Label152.Size = New System.Drawing.Size(60, 20)
        Me.Label152.Name = "Label152"
        Me.Label152.TabIndex = 13
        Me.Label152.Text = "Symbol"
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(6, 194)
        Me.Label109.Size = New System.Drawing.Size(60, 20)
        Me.Label109.Name = "Label109"
        Me.Label109.TabIndex = 14
        Me.Label109.Text = "Vrid"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(350, 206)
        Me.PictureBox1.Size = New System.Drawing.Size(356, 230)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabIndex = 346
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.WaitOnLoad = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(103, 84)
        Me.Button24.Size = New System.Drawing.Size(94, 24)
        Me.Button24.Name = "Button24"
        Me.Button24.TabIndex = 11
        Me.Button24.Text = "Spara bild"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(103, 112)
        Me.Button26.Size = New System.Drawing.Size(94, 24)
        Me.Button26.Name = "Button26"
        Me.Button26.TabIndex = 12
        Me.Button26.Text = "Spara bild"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(5, 112)
        Me.Button25.Size = New System.Drawing.Size(94, 24)
        Me.Button25.Name = "Button25"
        Me.Button25.TabIndex = 13
        Me.Button25.Text = "Spara bild"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(5, 84)
        Me.Button29.Size = New System.Drawing.Size(94, 24)
        Me.Button29.Name = "Button29"
        Me.Button29.TabIndex = 14
        Me.Button29.Text = "Spara skiss"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(6, 174)
        Me.Button30.Size = New System.Drawing.Size(94, 23)
        Me.Button30.Name = "Button30"
        Me.Button30.TabIndex = 15
        Me.Button30.Text = "Sträck"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label103)
        Me.Panel4.Controls.Add(Me.Button31)
        Me.Panel4.Controls.Add(Me.ComboBox30)
        Me.Panel4.Controls.Add(Me.Label98)
        Me.Panel4.Controls.Add(Me.Button34)
        Me.Panel4.Location = New System.Drawing.Point(785, 282)
        Me.Panel4.Size = New System.Drawing.Size(205, 60)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.TabIndex = 9
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(5, 32)
        Me.Button31.Size = New System.Drawing.Size(62, 23)
        Me.Button31.Name = "Button31"
        Me.Button31.TabIndex = 1
        Me.Button31.Text = "Hjälp"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'ComboBox30
        '
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "16", "18", "20", "24"})
        Me.ComboBox30.Location = New System.Drawing.Point(100, 5)
        Me.ComboBox30.Size = New System.Drawing.Size(91, 22)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.TabIndex = 2
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(5, 5)
        Me.Label98.Size = New System.Drawing.Size(91, 22)
        Me.Label98.Name = "Label98"
        Me.Label98.TabIndex = 3
        Me.Label98.Text = "Textstorlek"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(8, 18)
        Me.Button32.Size = New System.Drawing.Size(90, 23)
        Me.Button32.Name = "Button32"
        Me.Button32.TabIndex = 0
        Me.Button32.Text = "Button32"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Skriv_av_wpqr
        '
        Me.Skriv_av_wpqr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Skriv_av_wpqr.Name = "Skriv_av_wpqr"
        Me.Skriv_av_wpqr.Size = New System.Drawing.Size(105, 22)
        Me.Skriv_av_wpqr.Text = "Skriv av WPQR"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 25)
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(268, 18)
        Me.Button33.Size = New System.Drawing.Size(126, 23)
        Me.Button33.Name = "Button33"
        Me.Button33.TabIndex = 2
        Me.Button33.Text = "Stäng"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(71, 32)
        Me.Button34.Size = New System.Drawing.Size(62, 23)
        Me.Button34.Name = "Button34"
        Me.Button34.TabIndex = 4
        Me.Button34.Text = "Hjälp"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button21)
        Me.GroupBox4.Controls.Add(Me.Button20)
        Me.GroupBox4.Controls.Add(Me.Button22)
        Me.GroupBox4.Controls.Add(Me.Button19)
        Me.GroupBox4.Controls.Add(Me.btn_Curve)
        Me.GroupBox4.Controls.Add(Me.btn_Ellipse)
        Me.GroupBox4.Controls.Add(Me.btn_Rect)
        Me.GroupBox4.Controls.Add(Me.btn_Line)
        Me.GroupBox4.Controls.Add(Me.btn_Exit)
        Me.GroupBox4.Controls.Add(Me.btn_Color)
        Me.GroupBox4.Controls.Add(Me.btnClear)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox4.Controls.Add(Me.ImageComboBox1)
        Me.GroupBox4.Controls.Add(Me.Label152)
        Me.GroupBox4.Controls.Add(Me.Label109)
        Me.GroupBox4.Controls.Add(Me.Button30)
        Me.GroupBox4.Controls.Add(Me.Btn_Erase)
        Me.GroupBox4.Location = New System.Drawing.Point(785, 346)
        Me.GroupBox4.Size = New System.Drawing.Size(205, 260)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabIndex = 10
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ritverktyg"
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(5, 140)
        Me.Button35.Size = New System.Drawing.Size(94, 24)
        Me.Button35.Name = "Button35"
        Me.Button35.TabIndex = 15
        Me.Button35.Text = "Spara bild"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(63, 22)
        Me.ToolStripButton1.Text = "Wordpad"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 25)
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button32)
        Me.GroupBox5.Location = New System.Drawing.Point(10, 740)
        Me.GroupBox5.Size = New System.Drawing.Size(760, 75)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabIndex = 11
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "WPQR"
        Me.GroupBox5.Visible = False
        '
        'TextBox184
        '
        Me.TextBox184.Multiline = True
        Me.TextBox184.Location = New System.Drawing.Point(350, 925)
        Me.TextBox184.Size = New System.Drawing.Size(375, 26)
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.TabIndex = 347
        Me.TextBox184.Text = "Enl:"
        '
        'BytLogotypeToolStripMenuItem
        '
        Me.BytLogotypeToolStripMenuItem.Name = "BytLogotypeToolStripMenuItem"
        Me.BytLogotypeToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.BytLogotypeToolStripMenuItem.Text = "Byt logotype"
        '
        'Grp_EN_grundmat
        '
        Me.Grp_EN_grundmat.Controls.Add(Me.EN_grundmaterial_BindingNavigator1)
        Me.Grp_EN_grundmat.Controls.Add(Me.EN_grundmaterialDataGridView)
        Me.Grp_EN_grundmat.Controls.Add(Me.Grp_EN_Material)
        Me.Grp_EN_grundmat.Controls.Add(Me.Label129)
        Me.Grp_EN_grundmat.Controls.Add(Me.Label128)
        Me.Grp_EN_grundmat.Controls.Add(Me.Label126)
        Me.Grp_EN_grundmat.Controls.Add(Me.Sök_material_grupp)
        Me.Grp_EN_grundmat.Controls.Add(Me.Sök_material_beteckning)
        Me.Grp_EN_grundmat.Controls.Add(Me.Sök_material_nr)
        Me.Grp_EN_grundmat.Controls.Add(Me.Btn3_hämta_en_grundmat)
        Me.Grp_EN_grundmat.Controls.Add(Me.Btn2_hämta_en_grundmat)
        Me.Grp_EN_grundmat.Controls.Add(Me.Btn1_hämta_en_grundmat)
        Me.Grp_EN_grundmat.Controls.Add(Me.Btn3_grundmat_clean)
        Me.Grp_EN_grundmat.Controls.Add(Me.Btn2_grundmat_clean)
        Me.Grp_EN_grundmat.Controls.Add(Me.Btn1_grundmat_clean)
        Me.Grp_EN_grundmat.Controls.Add(Me.Rensa_Sök_material_nr)
        Me.Grp_EN_grundmat.Controls.Add(Me.Label213)
        Me.Grp_EN_grundmat.Controls.Add(Me.Label214)
        Me.Grp_EN_grundmat.Controls.Add(Me.Rensa_Materialbeteckning)
        Me.Grp_EN_grundmat.Controls.Add(Me.Rensa_materialgrupp)
        Me.Grp_EN_grundmat.Controls.Add(Me.Label216)
        Me.Grp_EN_grundmat.Location = New System.Drawing.Point(995, 50)
        Me.Grp_EN_grundmat.Size = New System.Drawing.Size(670, 700)
        Me.Grp_EN_grundmat.Name = "Grp_EN_grundmat"
        Me.Grp_EN_grundmat.TabIndex = 12
        Me.Grp_EN_grundmat.TabStop = False
        Me.Grp_EN_grundmat.Text = "EN grundmaterial"
        Me.Grp_EN_grundmat.Visible = False
        '
        'EN_grundmaterial_BindingNavigator1
        '
        Me.EN_grundmaterial_BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.EN_grundmaterial_BindingNavigator1.BindingSource = Me.EN_grundmaterialBindingSource
        Me.EN_grundmaterial_BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.EN_grundmaterial_BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.EN_grundmaterial_BindingNavigator1.Dock = System.Windows.Forms.DockStyle.None
        Me.EN_grundmaterial_BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.EN_grundmaterialBindingNavigatorSaveItem, Me.ToolStripSeparator16, Me.btn_Close_EN, Me.ToolStripSeparator19, Me.btn_jämförelse_grundmat, Me.ToolStripSeparator20, Me.btn_Material_std, Me.ToolStripSeparator30, Me.btn_Till_asme_grundmaterial})
        Me.EN_grundmaterial_BindingNavigator1.Location = New System.Drawing.Point(3, 16)
        Me.EN_grundmaterial_BindingNavigator1.Size = New System.Drawing.Size(664, 25)
        Me.EN_grundmaterial_BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.EN_grundmaterial_BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.EN_grundmaterial_BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.EN_grundmaterial_BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.EN_grundmaterial_BindingNavigator1.Name = "EN_grundmaterial_BindingNavigator1"
        Me.EN_grundmaterial_BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.EN_grundmaterial_BindingNavigator1.TabIndex = 0
        Me.EN_grundmaterial_BindingNavigator1.Text = "EN_grundmaterial_BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "+"
        Me.BindingNavigatorAddNewItem.ToolTipText = "Add new"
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
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "X"
        Me.BindingNavigatorDeleteItem.ToolTipText = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "|<"
        Me.BindingNavigatorMoveFirstItem.ToolTipText = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "<"
        Me.BindingNavigatorMovePreviousItem.ToolTipText = "Move previous"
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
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
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = ">"
        Me.BindingNavigatorMoveNextItem.ToolTipText = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = ">|"
        Me.BindingNavigatorMoveLastItem.ToolTipText = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Grp_jämförelse_grundmat
        '
        Me.Grp_jämförelse_grundmat.Controls.Add(Me.Jämförelse_BindingNavigator2)
        Me.Grp_jämförelse_grundmat.Controls.Add(Me.JämförelseDataGridView)
        Me.Grp_jämförelse_grundmat.Controls.Add(Me.EN_TextBox1)
        Me.Grp_jämförelse_grundmat.Controls.Add(Me.Sök_En_material)
        Me.Grp_jämförelse_grundmat.Location = New System.Drawing.Point(995, 755)
        Me.Grp_jämförelse_grundmat.Size = New System.Drawing.Size(650, 300)
        Me.Grp_jämförelse_grundmat.Name = "Grp_jämförelse_grundmat"
        Me.Grp_jämförelse_grundmat.TabIndex = 13
        Me.Grp_jämförelse_grundmat.TabStop = False
        Me.Grp_jämförelse_grundmat.Text = "Jämförelse grundmaterial"
        Me.Grp_jämförelse_grundmat.Visible = False
        '
        'Jämförelse_BindingNavigator2
        '
        Me.Jämförelse_BindingNavigator2.AddNewItem = Me.BindingNavigatorAddNewItem1
        Me.Jämförelse_BindingNavigator2.BindingSource = Me.JämförelseBindingSource
        Me.Jämförelse_BindingNavigator2.CountItem = Me.BindingNavigatorCountItem1
        Me.Jämförelse_BindingNavigator2.DeleteItem = Me.BindingNavigatorDeleteItem1
        Me.Jämförelse_BindingNavigator2.Dock = System.Windows.Forms.DockStyle.None
        Me.Jämförelse_BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem1, Me.BindingNavigatorDeleteItem1, Me.JämförelseBindingNavigatorSaveItem, Me.ToolStripSeparator17, Me.btn_Close_jämförelse_grund_mat, Me.ToolStripSeparator25, Me.Till_En_grundmaterial, Me.ToolStripSeparator26, Me.Sök_En_material1})
        Me.Jämförelse_BindingNavigator2.Location = New System.Drawing.Point(3, 16)
        Me.Jämförelse_BindingNavigator2.Size = New System.Drawing.Size(644, 25)
        Me.Jämförelse_BindingNavigator2.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.Jämförelse_BindingNavigator2.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.Jämförelse_BindingNavigator2.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.Jämförelse_BindingNavigator2.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.Jämförelse_BindingNavigator2.Name = "Jämförelse_BindingNavigator2"
        Me.Jämförelse_BindingNavigator2.PositionItem = Me.BindingNavigatorPositionItem1
        Me.Jämförelse_BindingNavigator2.TabIndex = 0
        Me.Jämförelse_BindingNavigator2.Text = "Jämförelse_BindingNavigator2"
        '
        'BindingNavigatorAddNewItem1
        '
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        Me.BindingNavigatorAddNewItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem1.Text = "+"
        Me.BindingNavigatorAddNewItem1.ToolTipText = "Add new"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem1.Text = "X"
        Me.BindingNavigatorDeleteItem1.ToolTipText = "Delete"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem1.Text = "|<"
        Me.BindingNavigatorMoveFirstItem1.ToolTipText = "Move first"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem1.Text = "<"
        Me.BindingNavigatorMovePreviousItem1.ToolTipText = "Move previous"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem1.Text = ">"
        Me.BindingNavigatorMoveNextItem1.ToolTipText = "Move next"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem1.Text = ">|"
        Me.BindingNavigatorMoveLastItem1.ToolTipText = "Move last"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'Grp_materialstandard
        '
        Me.Grp_materialstandard.Controls.Add(Me.btn_stäng)
        Me.Grp_materialstandard.Controls.Add(Me.btn_Load)
        Me.Grp_materialstandard.Controls.Add(Me.btn_Spara)
        Me.Grp_materialstandard.Controls.Add(Me.Tbt_material_standard)
        Me.Grp_materialstandard.Location = New System.Drawing.Point(995, 755)
        Me.Grp_materialstandard.Size = New System.Drawing.Size(670, 250)
        Me.Grp_materialstandard.Name = "Grp_materialstandard"
        Me.Grp_materialstandard.TabIndex = 14
        Me.Grp_materialstandard.TabStop = False
        Me.Grp_materialstandard.Text = "Materialstandard"
        Me.Grp_materialstandard.Visible = False
        '
        'EN_grundmaterialBindingNavigatorSaveItem
        '
        Me.EN_grundmaterialBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.EN_grundmaterialBindingNavigatorSaveItem.Name = "EN_grundmaterialBindingNavigatorSaveItem"
        Me.EN_grundmaterialBindingNavigatorSaveItem.Size = New System.Drawing.Size(84, 22)
        Me.EN_grundmaterialBindingNavigatorSaveItem.Text = "Spara data"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 25)
        '
        'JämförelseBindingNavigatorSaveItem
        '
        Me.JämförelseBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.JämförelseBindingNavigatorSaveItem.Name = "JämförelseBindingNavigatorSaveItem"
        Me.JämförelseBindingNavigatorSaveItem.Size = New System.Drawing.Size(84, 22)
        Me.JämförelseBindingNavigatorSaveItem.Text = "Spara data"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(6, 25)
        '
        'Grp_ASME_grundmat
        '
        Me.Grp_ASME_grundmat.Controls.Add(Me.ASME_BindingNavigator3)
        Me.Grp_ASME_grundmat.Controls.Add(Me.Grp_ASME)
        Me.Grp_ASME_grundmat.Controls.Add(Me.ASME_grundmaterialDataGridView)
        Me.Grp_ASME_grundmat.Controls.Add(Me.tbt_Sök_EN)
        Me.Grp_ASME_grundmat.Controls.Add(Me.tbt_Sök_composition)
        Me.Grp_ASME_grundmat.Controls.Add(Me.tbt_Sök_Uns)
        Me.Grp_ASME_grundmat.Controls.Add(Me.Label134)
        Me.Grp_ASME_grundmat.Controls.Add(Me.Label133)
        Me.Grp_ASME_grundmat.Controls.Add(Me.Label132)
        Me.Grp_ASME_grundmat.Controls.Add(Me.Btn1_hämta_asme_grundmat)
        Me.Grp_ASME_grundmat.Controls.Add(Me.Btn2_hämta_asme_grundmat)
        Me.Grp_ASME_grundmat.Controls.Add(Me.Btn3_hämta_asme_grundmat)
        Me.Grp_ASME_grundmat.Location = New System.Drawing.Point(995, 50)
        Me.Grp_ASME_grundmat.Size = New System.Drawing.Size(690, 900)
        Me.Grp_ASME_grundmat.Name = "Grp_ASME_grundmat"
        Me.Grp_ASME_grundmat.TabIndex = 15
        Me.Grp_ASME_grundmat.TabStop = False
        Me.Grp_ASME_grundmat.Text = "ASME grundmaterial"
        Me.Grp_ASME_grundmat.Visible = False
        '
        'ASME_BindingNavigator3
        '
        Me.ASME_BindingNavigator3.AddNewItem = Me.BindingNavigatorAddNewItem2
        Me.ASME_BindingNavigator3.BindingSource = Me.ASME_grundmaterialBindingSource
        Me.ASME_BindingNavigator3.CountItem = Me.BindingNavigatorCountItem2
        Me.ASME_BindingNavigator3.DeleteItem = Me.BindingNavigatorDeleteItem2
        Me.ASME_BindingNavigator3.Dock = System.Windows.Forms.DockStyle.None
        Me.ASME_BindingNavigator3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem2, Me.BindingNavigatorMovePreviousItem2, Me.BindingNavigatorSeparator6, Me.BindingNavigatorPositionItem2, Me.BindingNavigatorCountItem2, Me.BindingNavigatorSeparator7, Me.BindingNavigatorMoveNextItem2, Me.BindingNavigatorMoveLastItem2, Me.BindingNavigatorSeparator8, Me.BindingNavigatorAddNewItem2, Me.BindingNavigatorDeleteItem2, Me.ASME_grundmaterialBindingNavigatorSaveItem, Me.ToolStripSeparator18, Me.btn_Close_Asme, Me.ToolStripSeparator27, Me.btn_Till_En_grundmaterial})
        Me.ASME_BindingNavigator3.Location = New System.Drawing.Point(3, 16)
        Me.ASME_BindingNavigator3.Size = New System.Drawing.Size(684, 25)
        Me.ASME_BindingNavigator3.MoveFirstItem = Me.BindingNavigatorMoveFirstItem2
        Me.ASME_BindingNavigator3.MoveLastItem = Me.BindingNavigatorMoveLastItem2
        Me.ASME_BindingNavigator3.MoveNextItem = Me.BindingNavigatorMoveNextItem2
        Me.ASME_BindingNavigator3.MovePreviousItem = Me.BindingNavigatorMovePreviousItem2
        Me.ASME_BindingNavigator3.Name = "ASME_BindingNavigator3"
        Me.ASME_BindingNavigator3.PositionItem = Me.BindingNavigatorPositionItem2
        Me.ASME_BindingNavigator3.TabIndex = 0
        Me.ASME_BindingNavigator3.Text = "ASME_BindingNavigator3"
        '
        'BindingNavigatorAddNewItem2
        '
        Me.BindingNavigatorAddNewItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem2.Name = "BindingNavigatorAddNewItem2"
        Me.BindingNavigatorAddNewItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem2.Text = "+"
        Me.BindingNavigatorAddNewItem2.ToolTipText = "Add new"
        '
        'BindingNavigatorCountItem2
        '
        Me.BindingNavigatorCountItem2.Name = "BindingNavigatorCountItem2"
        Me.BindingNavigatorCountItem2.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem2.Text = "of {0}"
        Me.BindingNavigatorCountItem2.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem2
        '
        Me.BindingNavigatorDeleteItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem2.Name = "BindingNavigatorDeleteItem2"
        Me.BindingNavigatorDeleteItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem2.Text = "X"
        Me.BindingNavigatorDeleteItem2.ToolTipText = "Delete"
        '
        'BindingNavigatorMoveFirstItem2
        '
        Me.BindingNavigatorMoveFirstItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem2.Name = "BindingNavigatorMoveFirstItem2"
        Me.BindingNavigatorMoveFirstItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem2.Text = "|<"
        Me.BindingNavigatorMoveFirstItem2.ToolTipText = "Move first"
        '
        'BindingNavigatorMovePreviousItem2
        '
        Me.BindingNavigatorMovePreviousItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem2.Name = "BindingNavigatorMovePreviousItem2"
        Me.BindingNavigatorMovePreviousItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem2.Text = "<"
        Me.BindingNavigatorMovePreviousItem2.ToolTipText = "Move previous"
        '
        'BindingNavigatorSeparator6
        '
        Me.BindingNavigatorSeparator6.Name = "BindingNavigatorSeparator6"
        Me.BindingNavigatorSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem2
        '
        Me.BindingNavigatorPositionItem2.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem2.AutoSize = False
        Me.BindingNavigatorPositionItem2.Name = "BindingNavigatorPositionItem2"
        Me.BindingNavigatorPositionItem2.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem2.Text = "0"
        Me.BindingNavigatorPositionItem2.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator7
        '
        Me.BindingNavigatorSeparator7.Name = "BindingNavigatorSeparator7"
        Me.BindingNavigatorSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem2
        '
        Me.BindingNavigatorMoveNextItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem2.Name = "BindingNavigatorMoveNextItem2"
        Me.BindingNavigatorMoveNextItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem2.Text = ">"
        Me.BindingNavigatorMoveNextItem2.ToolTipText = "Move next"
        '
        'BindingNavigatorMoveLastItem2
        '
        Me.BindingNavigatorMoveLastItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem2.Name = "BindingNavigatorMoveLastItem2"
        Me.BindingNavigatorMoveLastItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem2.Text = ">|"
        Me.BindingNavigatorMoveLastItem2.ToolTipText = "Move last"
        '
        'BindingNavigatorSeparator8
        '
        Me.BindingNavigatorSeparator8.Name = "BindingNavigatorSeparator8"
        Me.BindingNavigatorSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'ASME_grundmaterialBindingNavigatorSaveItem
        '
        Me.ASME_grundmaterialBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ASME_grundmaterialBindingNavigatorSaveItem.Name = "ASME_grundmaterialBindingNavigatorSaveItem"
        Me.ASME_grundmaterialBindingNavigatorSaveItem.Size = New System.Drawing.Size(84, 22)
        Me.ASME_grundmaterialBindingNavigatorSaveItem.Text = "Spara data"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(6, 25)
        '
        'Grp_tillsats
        '
        Me.Grp_tillsats.Controls.Add(Me.Grp_tillsatsmat2)
        Me.Grp_tillsats.Controls.Add(Me.Tillsatsmat_BindingNavigator1)
        Me.Grp_tillsats.Controls.Add(Me.TillsatsmaterialDataGridView)
        Me.Grp_tillsats.Controls.Add(Me.tbt_Sök_grupp)
        Me.Grp_tillsats.Controls.Add(Me.tbt_Sök_elektrod_beteckning)
        Me.Grp_tillsats.Controls.Add(Me.tbt_Sök_tillverkare)
        Me.Grp_tillsats.Controls.Add(Me.Label153)
        Me.Grp_tillsats.Controls.Add(Me.Label147)
        Me.Grp_tillsats.Controls.Add(Me.Label136)
        Me.Grp_tillsats.Controls.Add(Me.Btn3_Tillsats)
        Me.Grp_tillsats.Controls.Add(Me.Btn2_Tillsats)
        Me.Grp_tillsats.Controls.Add(Me.Btn1_Tillsats)
        Me.Grp_tillsats.Controls.Add(Me.Btn3_tillsats_clean)
        Me.Grp_tillsats.Controls.Add(Me.Btn2_tillsats_clean)
        Me.Grp_tillsats.Controls.Add(Me.Btn1_tillsats_clean)
        Me.Grp_tillsats.Controls.Add(Me.Label146)
        Me.Grp_tillsats.Controls.Add(Me.Label145)
        Me.Grp_tillsats.Controls.Add(Me.Label144)
        Me.Grp_tillsats.Controls.Add(Me.Label143)
        Me.Grp_tillsats.Controls.Add(Me.Label142)
        Me.Grp_tillsats.Controls.Add(Me.Label141)
        Me.Grp_tillsats.Location = New System.Drawing.Point(995, 50)
        Me.Grp_tillsats.Size = New System.Drawing.Size(750, 440)
        Me.Grp_tillsats.Name = "Grp_tillsats"
        Me.Grp_tillsats.TabIndex = 16
        Me.Grp_tillsats.TabStop = False
        Me.Grp_tillsats.Text = "Tillsatsmaterial"
        Me.Grp_tillsats.Visible = False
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
        'EN_grundmaterialDataGridView
        '
        Me.EN_grundmaterialDataGridView.AutoGenerateColumns = False
        Me.EN_grundmaterialDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EN_grundmaterialDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.EN_grundmaterialDataGridView.DataSource = Me.EN_grundmaterialBindingSource
        Me.EN_grundmaterialDataGridView.Location = New System.Drawing.Point(7, 143)
        Me.EN_grundmaterialDataGridView.Size = New System.Drawing.Size(655, 550)
        Me.EN_grundmaterialDataGridView.Name = "EN_grundmaterialDataGridView"
        Me.EN_grundmaterialDataGridView.TabIndex = 1
        '
        'Grp_EN_Material
        '
        Me.Grp_EN_Material.Controls.Add(Me.StandardTextBox)
        Me.Grp_EN_Material.Controls.Add(Me.LeveranstillståndTextBox)
        Me.Grp_EN_Material.Controls.Add(Me.IDTextBox)
        Me.Grp_EN_Material.Controls.Add(Me.GruppTextBox)
        Me.Grp_EN_Material.Controls.Add(Me.Material_NrTextBox)
        Me.Grp_EN_Material.Controls.Add(Me.BeteckningTextBox)
        Me.Grp_EN_Material.Location = New System.Drawing.Point(7, 143)
        Me.Grp_EN_Material.Size = New System.Drawing.Size(655, 100)
        Me.Grp_EN_Material.Name = "Grp_EN_Material"
        Me.Grp_EN_Material.TabIndex = 2
        Me.Grp_EN_Material.TabStop = False
        Me.Grp_EN_Material.Text = "EN material"
        Me.Grp_EN_Material.Visible = False
        '
        'StandardTextBox
        '
        Me.StandardTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EN_grundmaterialBindingSource, "Standard", True))
        Me.StandardTextBox.Location = New System.Drawing.Point(216, 18)
        Me.StandardTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StandardTextBox.Name = "StandardTextBox"
        Me.StandardTextBox.TabIndex = 0
        '
        'LeveranstillståndTextBox
        '
        Me.LeveranstillståndTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EN_grundmaterialBindingSource, "Leveranstillstånd", True))
        Me.LeveranstillståndTextBox.Location = New System.Drawing.Point(531, 18)
        Me.LeveranstillståndTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LeveranstillståndTextBox.Name = "LeveranstillståndTextBox"
        Me.LeveranstillståndTextBox.TabIndex = 1
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EN_grundmaterialBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(6, 18)
        Me.IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.TabIndex = 2
        '
        'GruppTextBox
        '
        Me.GruppTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EN_grundmaterialBindingSource, "Grupp", True))
        Me.GruppTextBox.Location = New System.Drawing.Point(426, 18)
        Me.GruppTextBox.Size = New System.Drawing.Size(100, 20)
        Me.GruppTextBox.Name = "GruppTextBox"
        Me.GruppTextBox.TabIndex = 3
        '
        'Material_NrTextBox
        '
        Me.Material_NrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EN_grundmaterialBindingSource, "Material_Nr", True))
        Me.Material_NrTextBox.Location = New System.Drawing.Point(111, 18)
        Me.Material_NrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Material_NrTextBox.Name = "Material_NrTextBox"
        Me.Material_NrTextBox.TabIndex = 4
        '
        'BeteckningTextBox
        '
        Me.BeteckningTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EN_grundmaterialBindingSource, "Beteckning", True))
        Me.BeteckningTextBox.Location = New System.Drawing.Point(321, 18)
        Me.BeteckningTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BeteckningTextBox.Name = "BeteckningTextBox"
        Me.BeteckningTextBox.TabIndex = 5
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
        'JämförelseDataGridView
        '
        Me.JämförelseDataGridView.AutoGenerateColumns = False
        Me.JämförelseDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.JämförelseDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.JämförelseDataGridView.DataSource = Me.JämförelseBindingSource
        Me.JämförelseDataGridView.Location = New System.Drawing.Point(7, 72)
        Me.JämförelseDataGridView.Size = New System.Drawing.Size(540, 220)
        Me.JämförelseDataGridView.Name = "JämförelseDataGridView"
        Me.JämförelseDataGridView.TabIndex = 1
        '
        'ASME_grundmaterialBindingSource
        '
        Me.ASME_grundmaterialBindingSource.DataMember = "ASME_grundmaterial"
        Me.ASME_grundmaterialBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'ASME_grundmaterialTableAdapter
        '
        Me.ASME_grundmaterialTableAdapter.ClearBeforeFill = True
    End Sub

End Class
