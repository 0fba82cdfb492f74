Partial Class WPS
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn2_hämta_en_grundmat As System.Windows.Forms.Button
    Friend WithEvents Btn1_hämta_en_grundmat As System.Windows.Forms.Button
    Friend WithEvents Btn1_hämta_asme_grundmat As System.Windows.Forms.Button
    Friend WithEvents Btn2_hämta_asme_grundmat As System.Windows.Forms.Button
    Friend WithEvents Btn3_hämta_asme_grundmat As System.Windows.Forms.Button
    Friend WithEvents EN_TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Btn3_Tillsats As System.Windows.Forms.Button
    Friend WithEvents Btn2_Tillsats As System.Windows.Forms.Button
    Friend WithEvents Btn1_Tillsats As System.Windows.Forms.Button
    Friend WithEvents Btn3_grundmat_clean As System.Windows.Forms.Button
    Friend WithEvents Btn2_grundmat_clean As System.Windows.Forms.Button
    Friend WithEvents Btn1_grundmat_clean As System.Windows.Forms.Button
    Friend WithEvents Btn3_tillsats_clean As System.Windows.Forms.Button
    Friend WithEvents Btn2_tillsats_clean As System.Windows.Forms.Button
    Friend WithEvents Btn1_tillsats_clean As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents cmb_Combo_grundmat1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents tb_TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents bt_Button1_mma_tig As System.Windows.Forms.Button
    Friend WithEvents bt_Button2_rörtråd As System.Windows.Forms.Button
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Grp_Förslag_tillsats As System.Windows.Forms.GroupBox
    Friend WithEvents tb7_TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents tb6_TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents tb5_TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents tb4_TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents tb3_TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents tb2_TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents tb1_TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents cmb_Combob_grundmat2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents btb2_Button_mma As System.Windows.Forms.Button
    Friend WithEvents tb40_TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents tb39_TextBox39 As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Btb_Close
        '
        Me.Btb_Close.Location = New System.Drawing.Point(660, 0)
        Me.Btb_Close.Size = New System.Drawing.Size(80, 23)
        Me.Btb_Close.Name = "Btb_Close"
        Me.Btb_Close.TabIndex = 6
        Me.Btb_Close.Text = "Stäng"
        Me.Btb_Close.UseVisualStyleBackColor = True
        '
        'Sök_En_material1
        '
        Me.Sök_En_material1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Sök_En_material1.Name = "Sök_En_material1"
        Me.Sök_En_material1.Size = New System.Drawing.Size(119, 22)
        Me.Sök_En_material1.Text = "Sök EN material"
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(6, 25)
        '
        'Sök_En_material
        '
        Me.Sök_En_material.Location = New System.Drawing.Point(162, 45)
        Me.Sök_En_material.Size = New System.Drawing.Size(120, 23)
        Me.Sök_En_material.Name = "Sök_En_material"
        Me.Sök_En_material.TabIndex = 3
        Me.Sök_En_material.Text = "Sök EN material"
        Me.Sök_En_material.UseVisualStyleBackColor = True
        '
        'Rensa_Sök_material_nr
        '
        Me.Rensa_Sök_material_nr.Location = New System.Drawing.Point(227, 46)
        Me.Rensa_Sök_material_nr.Size = New System.Drawing.Size(104, 23)
        Me.Rensa_Sök_material_nr.Name = "Rensa_Sök_material_nr"
        Me.Rensa_Sök_material_nr.TabIndex = 15
        Me.Rensa_Sök_material_nr.Text = "Rensa"
        Me.Rensa_Sök_material_nr.UseVisualStyleBackColor = True
        '
        'tb34_TextBox34
        '
        Me.tb34_TextBox34.Location = New System.Drawing.Point(534, 134)
        Me.tb34_TextBox34.Size = New System.Drawing.Size(172, 20)
        Me.tb34_TextBox34.Name = "tb34_TextBox34"
        Me.tb34_TextBox34.TabIndex = 35
        '
        'tb35_TextBox35
        '
        Me.tb35_TextBox35.Location = New System.Drawing.Point(534, 158)
        Me.tb35_TextBox35.Size = New System.Drawing.Size(172, 20)
        Me.tb35_TextBox35.Name = "tb35_TextBox35"
        Me.tb35_TextBox35.TabIndex = 36
        '
        'Förslag_tillsats
        '
        Me.Förslag_tillsats.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Förslag_tillsats.Name = "Förslag_tillsats"
        Me.Förslag_tillsats.Size = New System.Drawing.Size(126, 22)
        Me.Förslag_tillsats.Text = "Förslag tillsats"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Lab20)
        Me.TabPage3.Controls.Add(Me.Lab19)
        Me.TabPage3.Controls.Add(Me.Lab18)
        Me.TabPage3.Controls.Add(Me.Lab17)
        Me.TabPage3.Controls.Add(Me.Lab16)
        Me.TabPage3.Controls.Add(Me.Lab15)
        Me.TabPage3.Controls.Add(Me.Lab14)
        Me.TabPage3.Controls.Add(Me.Lab13)
        Me.TabPage3.Controls.Add(Me.Lab11)
        Me.TabPage3.Controls.Add(Me.Lab10)
        Me.TabPage3.Controls.Add(Me.Lab21)
        Me.TabPage3.Controls.Add(Me.Lab30)
        Me.TabPage3.Controls.Add(Me.Lab29)
        Me.TabPage3.Controls.Add(Me.Lab28)
        Me.TabPage3.Controls.Add(Me.Lab27)
        Me.TabPage3.Controls.Add(Me.Lab26)
        Me.TabPage3.Controls.Add(Me.Lab25)
        Me.TabPage3.Controls.Add(Me.Lab24)
        Me.TabPage3.Controls.Add(Me.Lab23)
        Me.TabPage3.Controls.Add(Me.Lab22)
        Me.TabPage3.Controls.Add(Me.TabPage2_Lab31)
        Me.TabPage3.Controls.Add(Me.Lab60)
        Me.TabPage3.Controls.Add(Me.Lab59)
        Me.TabPage3.Controls.Add(Me.Lab58)
        Me.TabPage3.Controls.Add(Me.Lab57)
        Me.TabPage3.Controls.Add(Me.Lab56)
        Me.TabPage3.Controls.Add(Me.Lab55)
        Me.TabPage3.Controls.Add(Me.Lab54)
        Me.TabPage3.Controls.Add(Me.Lab53)
        Me.TabPage3.Controls.Add(Me.Lab52)
        Me.TabPage3.Controls.Add(Me.Lab51)
        Me.TabPage3.Controls.Add(Me.Lab50)
        Me.TabPage3.Controls.Add(Me.Lab49)
        Me.TabPage3.Controls.Add(Me.Lab48)
        Me.TabPage3.Controls.Add(Me.Lab47)
        Me.TabPage3.Controls.Add(Me.Lab46)
        Me.TabPage3.Controls.Add(Me.Lab45)
        Me.TabPage3.Controls.Add(Me.Lab44)
        Me.TabPage3.Controls.Add(Me.Lab43)
        Me.TabPage3.Controls.Add(Me.Lab42)
        Me.TabPage3.Controls.Add(Me.Lab41)
        Me.TabPage3.Controls.Add(Me.TabPage3_Lab40)
        Me.TabPage3.Controls.Add(Me.TabPage3_Lab39)
        Me.TabPage3.Controls.Add(Me.TabPage3_Lab38)
        Me.TabPage3.Controls.Add(Me.TabPage3_Lab37)
        Me.TabPage3.Controls.Add(Me.TabPage3_Lab36)
        Me.TabPage3.Controls.Add(Me.TabPage3_Lab35)
        Me.TabPage3.Controls.Add(Me.TabPage3_Lab34)
        Me.TabPage3.Controls.Add(Me.TabPage3_Lab33)
        Me.TabPage3.Controls.Add(Me.TabPage3_Lab32)
        Me.TabPage3.Controls.Add(Me.Lab70)
        Me.TabPage3.Controls.Add(Me.Lab69)
        Me.TabPage3.Controls.Add(Me.Lab68)
        Me.TabPage3.Controls.Add(Me.Lab67)
        Me.TabPage3.Controls.Add(Me.Lab66)
        Me.TabPage3.Controls.Add(Me.Lab65)
        Me.TabPage3.Controls.Add(Me.Lab64)
        Me.TabPage3.Controls.Add(Me.Lab63)
        Me.TabPage3.Controls.Add(Me.Lab62)
        Me.TabPage3.Controls.Add(Me.Lab61)
        Me.TabPage3.Controls.Add(Me.Lab80)
        Me.TabPage3.Controls.Add(Me.Lab79)
        Me.TabPage3.Controls.Add(Me.Lab78)
        Me.TabPage3.Controls.Add(Me.Lab77)
        Me.TabPage3.Controls.Add(Me.Lab76)
        Me.TabPage3.Controls.Add(Me.Lab75)
        Me.TabPage3.Controls.Add(Me.Lab74)
        Me.TabPage3.Controls.Add(Me.Lab73)
        Me.TabPage3.Controls.Add(Me.Lab72)
        Me.TabPage3.Controls.Add(Me.Lab71)
        Me.TabPage3.Controls.Add(Me.Lab90)
        Me.TabPage3.Controls.Add(Me.Lab89)
        Me.TabPage3.Controls.Add(Me.Lab88)
        Me.TabPage3.Controls.Add(Me.Lab87)
        Me.TabPage3.Controls.Add(Me.Lab86)
        Me.TabPage3.Controls.Add(Me.Lab85)
        Me.TabPage3.Controls.Add(Me.Lab84)
        Me.TabPage3.Controls.Add(Me.Lab83)
        Me.TabPage3.Controls.Add(Me.Lab82)
        Me.TabPage3.Controls.Add(Me.Lab81)
        Me.TabPage3.Controls.Add(Me.Lab101)
        Me.TabPage3.Controls.Add(Me.Lab100)
        Me.TabPage3.Controls.Add(Me.Lab99)
        Me.TabPage3.Controls.Add(Me.Lab98)
        Me.TabPage3.Controls.Add(Me.Lab97)
        Me.TabPage3.Controls.Add(Me.Lab96)
        Me.TabPage3.Controls.Add(Me.Lab95)
        Me.TabPage3.Controls.Add(Me.Lab94)
        Me.TabPage3.Controls.Add(Me.Lab93)
        Me.TabPage3.Controls.Add(Me.Lab92)
        Me.TabPage3.Controls.Add(Me.Lab91)
        Me.TabPage3.Controls.Add(Me.Lab123)
        Me.TabPage3.Controls.Add(Me.Lab122)
        Me.TabPage3.Controls.Add(Me.Lab121)
        Me.TabPage3.Controls.Add(Me.Lab120)
        Me.TabPage3.Controls.Add(Me.Lab119)
        Me.TabPage3.Controls.Add(Me.Lab118)
        Me.TabPage3.Controls.Add(Me.Lab117)
        Me.TabPage3.Controls.Add(Me.Lab116)
        Me.TabPage3.Controls.Add(Me.Lab115)
        Me.TabPage3.Controls.Add(Me.Lab114)
        Me.TabPage3.Controls.Add(Me.Lab113)
        Me.TabPage3.Controls.Add(Me.Lab112)
        Me.TabPage3.Controls.Add(Me.Lab111)
        Me.TabPage3.Controls.Add(Me.Lab110)
        Me.TabPage3.Controls.Add(Me.Lab109)
        Me.TabPage3.Controls.Add(Me.Lab108)
        Me.TabPage3.Controls.Add(Me.Lab107)
        Me.TabPage3.Controls.Add(Me.Lab106)
        Me.TabPage3.Controls.Add(Me.Lab105)
        Me.TabPage3.Controls.Add(Me.Lab104)
        Me.TabPage3.Controls.Add(Me.Lab103)
        Me.TabPage3.Controls.Add(Me.Lab102)
        Me.TabPage3.Controls.Add(Me.Mat_Nr1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Size = New System.Drawing.Size(722, 394)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.TabIndex = 4
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Lab20
        '
        Me.Lab20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab20.Location = New System.Drawing.Point(4, 4)
        Me.Lab20.Size = New System.Drawing.Size(77, 28)
        Me.Lab20.Name = "Lab20"
        Me.Lab20.TabIndex = 0
        '
        'Lab19
        '
        Me.Lab19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab19.Location = New System.Drawing.Point(83, 4)
        Me.Lab19.Size = New System.Drawing.Size(77, 28)
        Me.Lab19.Name = "Lab19"
        Me.Lab19.TabIndex = 1
        '
        'Lab18
        '
        Me.Lab18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab18.Location = New System.Drawing.Point(162, 4)
        Me.Lab18.Size = New System.Drawing.Size(77, 28)
        Me.Lab18.Name = "Lab18"
        Me.Lab18.TabIndex = 2
        '
        'Lab17
        '
        Me.Lab17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab17.Location = New System.Drawing.Point(241, 4)
        Me.Lab17.Size = New System.Drawing.Size(77, 28)
        Me.Lab17.Name = "Lab17"
        Me.Lab17.TabIndex = 3
        '
        'Lab16
        '
        Me.Lab16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab16.Location = New System.Drawing.Point(320, 4)
        Me.Lab16.Size = New System.Drawing.Size(77, 28)
        Me.Lab16.Name = "Lab16"
        Me.Lab16.TabIndex = 4
        '
        'Lab15
        '
        Me.Lab15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab15.Location = New System.Drawing.Point(399, 4)
        Me.Lab15.Size = New System.Drawing.Size(77, 28)
        Me.Lab15.Name = "Lab15"
        Me.Lab15.TabIndex = 5
        '
        'Lab14
        '
        Me.Lab14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab14.Location = New System.Drawing.Point(478, 4)
        Me.Lab14.Size = New System.Drawing.Size(77, 28)
        Me.Lab14.Name = "Lab14"
        Me.Lab14.TabIndex = 6
        '
        'Lab13
        '
        Me.Lab13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab13.Location = New System.Drawing.Point(557, 4)
        Me.Lab13.Size = New System.Drawing.Size(77, 28)
        Me.Lab13.Name = "Lab13"
        Me.Lab13.TabIndex = 7
        '
        'Lab11
        '
        Me.Lab11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab11.Location = New System.Drawing.Point(636, 4)
        Me.Lab11.Size = New System.Drawing.Size(77, 28)
        Me.Lab11.Name = "Lab11"
        Me.Lab11.TabIndex = 8
        '
        'Lab10
        '
        Me.Lab10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab10.Location = New System.Drawing.Point(4, 34)
        Me.Lab10.Size = New System.Drawing.Size(77, 28)
        Me.Lab10.Name = "Lab10"
        Me.Lab10.TabIndex = 9
        '
        'Lab21
        '
        Me.Lab21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab21.Location = New System.Drawing.Point(83, 34)
        Me.Lab21.Size = New System.Drawing.Size(77, 28)
        Me.Lab21.Name = "Lab21"
        Me.Lab21.TabIndex = 10
        '
        'Lab30
        '
        Me.Lab30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab30.Location = New System.Drawing.Point(162, 34)
        Me.Lab30.Size = New System.Drawing.Size(77, 28)
        Me.Lab30.Name = "Lab30"
        Me.Lab30.TabIndex = 11
        '
        'Lab29
        '
        Me.Lab29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab29.Location = New System.Drawing.Point(241, 34)
        Me.Lab29.Size = New System.Drawing.Size(77, 28)
        Me.Lab29.Name = "Lab29"
        Me.Lab29.TabIndex = 12
        '
        'Lab28
        '
        Me.Lab28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab28.Location = New System.Drawing.Point(320, 34)
        Me.Lab28.Size = New System.Drawing.Size(77, 28)
        Me.Lab28.Name = "Lab28"
        Me.Lab28.TabIndex = 13
        '
        'Lab27
        '
        Me.Lab27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab27.Location = New System.Drawing.Point(399, 34)
        Me.Lab27.Size = New System.Drawing.Size(77, 28)
        Me.Lab27.Name = "Lab27"
        Me.Lab27.TabIndex = 14
        '
        'Lab26
        '
        Me.Lab26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab26.Location = New System.Drawing.Point(478, 34)
        Me.Lab26.Size = New System.Drawing.Size(77, 28)
        Me.Lab26.Name = "Lab26"
        Me.Lab26.TabIndex = 15
        '
        'Lab25
        '
        Me.Lab25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab25.Location = New System.Drawing.Point(557, 34)
        Me.Lab25.Size = New System.Drawing.Size(77, 28)
        Me.Lab25.Name = "Lab25"
        Me.Lab25.TabIndex = 16
        '
        'Lab24
        '
        Me.Lab24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab24.Location = New System.Drawing.Point(636, 34)
        Me.Lab24.Size = New System.Drawing.Size(77, 28)
        Me.Lab24.Name = "Lab24"
        Me.Lab24.TabIndex = 17
        '
        'Lab23
        '
        Me.Lab23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab23.Location = New System.Drawing.Point(4, 64)
        Me.Lab23.Size = New System.Drawing.Size(77, 28)
        Me.Lab23.Name = "Lab23"
        Me.Lab23.TabIndex = 18
        '
        'Lab22
        '
        Me.Lab22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab22.Location = New System.Drawing.Point(83, 64)
        Me.Lab22.Size = New System.Drawing.Size(77, 28)
        Me.Lab22.Name = "Lab22"
        Me.Lab22.TabIndex = 19
        '
        'TabPage2_Lab31
        '
        Me.TabPage2_Lab31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2_Lab31.Location = New System.Drawing.Point(162, 64)
        Me.TabPage2_Lab31.Size = New System.Drawing.Size(77, 28)
        Me.TabPage2_Lab31.Name = "TabPage2_Lab31"
        Me.TabPage2_Lab31.TabIndex = 20
        '
        'Lab60
        '
        Me.Lab60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab60.Location = New System.Drawing.Point(241, 64)
        Me.Lab60.Size = New System.Drawing.Size(77, 28)
        Me.Lab60.Name = "Lab60"
        Me.Lab60.TabIndex = 21
        '
        'Lab59
        '
        Me.Lab59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab59.Location = New System.Drawing.Point(320, 64)
        Me.Lab59.Size = New System.Drawing.Size(77, 28)
        Me.Lab59.Name = "Lab59"
        Me.Lab59.TabIndex = 22
        '
        'Lab58
        '
        Me.Lab58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab58.Location = New System.Drawing.Point(399, 64)
        Me.Lab58.Size = New System.Drawing.Size(77, 28)
        Me.Lab58.Name = "Lab58"
        Me.Lab58.TabIndex = 23
        '
        'Lab57
        '
        Me.Lab57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab57.Location = New System.Drawing.Point(478, 64)
        Me.Lab57.Size = New System.Drawing.Size(77, 28)
        Me.Lab57.Name = "Lab57"
        Me.Lab57.TabIndex = 24
        '
        'Lab56
        '
        Me.Lab56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab56.Location = New System.Drawing.Point(557, 64)
        Me.Lab56.Size = New System.Drawing.Size(77, 28)
        Me.Lab56.Name = "Lab56"
        Me.Lab56.TabIndex = 25
        '
        'Lab55
        '
        Me.Lab55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab55.Location = New System.Drawing.Point(636, 64)
        Me.Lab55.Size = New System.Drawing.Size(77, 28)
        Me.Lab55.Name = "Lab55"
        Me.Lab55.TabIndex = 26
        '
        'Lab54
        '
        Me.Lab54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab54.Location = New System.Drawing.Point(4, 94)
        Me.Lab54.Size = New System.Drawing.Size(77, 28)
        Me.Lab54.Name = "Lab54"
        Me.Lab54.TabIndex = 27
        '
        'Lab53
        '
        Me.Lab53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab53.Location = New System.Drawing.Point(83, 94)
        Me.Lab53.Size = New System.Drawing.Size(77, 28)
        Me.Lab53.Name = "Lab53"
        Me.Lab53.TabIndex = 28
        '
        'Lab52
        '
        Me.Lab52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab52.Location = New System.Drawing.Point(162, 94)
        Me.Lab52.Size = New System.Drawing.Size(77, 28)
        Me.Lab52.Name = "Lab52"
        Me.Lab52.TabIndex = 29
        '
        'Lab51
        '
        Me.Lab51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab51.Location = New System.Drawing.Point(241, 94)
        Me.Lab51.Size = New System.Drawing.Size(77, 28)
        Me.Lab51.Name = "Lab51"
        Me.Lab51.TabIndex = 30
        '
        'Lab50
        '
        Me.Lab50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab50.Location = New System.Drawing.Point(320, 94)
        Me.Lab50.Size = New System.Drawing.Size(77, 28)
        Me.Lab50.Name = "Lab50"
        Me.Lab50.TabIndex = 31
        '
        'Lab49
        '
        Me.Lab49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab49.Location = New System.Drawing.Point(399, 94)
        Me.Lab49.Size = New System.Drawing.Size(77, 28)
        Me.Lab49.Name = "Lab49"
        Me.Lab49.TabIndex = 32
        '
        'Lab48
        '
        Me.Lab48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab48.Location = New System.Drawing.Point(478, 94)
        Me.Lab48.Size = New System.Drawing.Size(77, 28)
        Me.Lab48.Name = "Lab48"
        Me.Lab48.TabIndex = 33
        '
        'Lab47
        '
        Me.Lab47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab47.Location = New System.Drawing.Point(557, 94)
        Me.Lab47.Size = New System.Drawing.Size(77, 28)
        Me.Lab47.Name = "Lab47"
        Me.Lab47.TabIndex = 34
        '
        'Lab46
        '
        Me.Lab46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab46.Location = New System.Drawing.Point(636, 94)
        Me.Lab46.Size = New System.Drawing.Size(77, 28)
        Me.Lab46.Name = "Lab46"
        Me.Lab46.TabIndex = 35
        '
        'Lab45
        '
        Me.Lab45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab45.Location = New System.Drawing.Point(4, 124)
        Me.Lab45.Size = New System.Drawing.Size(77, 28)
        Me.Lab45.Name = "Lab45"
        Me.Lab45.TabIndex = 36
        '
        'Lab44
        '
        Me.Lab44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab44.Location = New System.Drawing.Point(83, 124)
        Me.Lab44.Size = New System.Drawing.Size(77, 28)
        Me.Lab44.Name = "Lab44"
        Me.Lab44.TabIndex = 37
        '
        'Lab43
        '
        Me.Lab43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab43.Location = New System.Drawing.Point(162, 124)
        Me.Lab43.Size = New System.Drawing.Size(77, 28)
        Me.Lab43.Name = "Lab43"
        Me.Lab43.TabIndex = 38
        '
        'Lab42
        '
        Me.Lab42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab42.Location = New System.Drawing.Point(241, 124)
        Me.Lab42.Size = New System.Drawing.Size(77, 28)
        Me.Lab42.Name = "Lab42"
        Me.Lab42.TabIndex = 39
        '
        'Lab41
        '
        Me.Lab41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab41.Location = New System.Drawing.Point(320, 124)
        Me.Lab41.Size = New System.Drawing.Size(77, 28)
        Me.Lab41.Name = "Lab41"
        Me.Lab41.TabIndex = 40
        '
        'TabPage3_Lab40
        '
        Me.TabPage3_Lab40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3_Lab40.Location = New System.Drawing.Point(399, 124)
        Me.TabPage3_Lab40.Size = New System.Drawing.Size(77, 28)
        Me.TabPage3_Lab40.Name = "TabPage3_Lab40"
        Me.TabPage3_Lab40.TabIndex = 41
        '
        'TabPage3_Lab39
        '
        Me.TabPage3_Lab39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3_Lab39.Location = New System.Drawing.Point(478, 124)
        Me.TabPage3_Lab39.Size = New System.Drawing.Size(77, 28)
        Me.TabPage3_Lab39.Name = "TabPage3_Lab39"
        Me.TabPage3_Lab39.TabIndex = 42
        '
        'TabPage3_Lab38
        '
        Me.TabPage3_Lab38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3_Lab38.Location = New System.Drawing.Point(557, 124)
        Me.TabPage3_Lab38.Size = New System.Drawing.Size(77, 28)
        Me.TabPage3_Lab38.Name = "TabPage3_Lab38"
        Me.TabPage3_Lab38.TabIndex = 43
        '
        'TabPage3_Lab37
        '
        Me.TabPage3_Lab37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3_Lab37.Location = New System.Drawing.Point(636, 124)
        Me.TabPage3_Lab37.Size = New System.Drawing.Size(77, 28)
        Me.TabPage3_Lab37.Name = "TabPage3_Lab37"
        Me.TabPage3_Lab37.TabIndex = 44
        '
        'TabPage3_Lab36
        '
        Me.TabPage3_Lab36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3_Lab36.Location = New System.Drawing.Point(4, 154)
        Me.TabPage3_Lab36.Size = New System.Drawing.Size(77, 28)
        Me.TabPage3_Lab36.Name = "TabPage3_Lab36"
        Me.TabPage3_Lab36.TabIndex = 45
        '
        'TabPage3_Lab35
        '
        Me.TabPage3_Lab35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3_Lab35.Location = New System.Drawing.Point(83, 154)
        Me.TabPage3_Lab35.Size = New System.Drawing.Size(77, 28)
        Me.TabPage3_Lab35.Name = "TabPage3_Lab35"
        Me.TabPage3_Lab35.TabIndex = 46
        '
        'TabPage3_Lab34
        '
        Me.TabPage3_Lab34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3_Lab34.Location = New System.Drawing.Point(162, 154)
        Me.TabPage3_Lab34.Size = New System.Drawing.Size(77, 28)
        Me.TabPage3_Lab34.Name = "TabPage3_Lab34"
        Me.TabPage3_Lab34.TabIndex = 47
        '
        'TabPage3_Lab33
        '
        Me.TabPage3_Lab33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3_Lab33.Location = New System.Drawing.Point(241, 154)
        Me.TabPage3_Lab33.Size = New System.Drawing.Size(77, 28)
        Me.TabPage3_Lab33.Name = "TabPage3_Lab33"
        Me.TabPage3_Lab33.TabIndex = 48
        '
        'TabPage3_Lab32
        '
        Me.TabPage3_Lab32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3_Lab32.Location = New System.Drawing.Point(320, 154)
        Me.TabPage3_Lab32.Size = New System.Drawing.Size(77, 28)
        Me.TabPage3_Lab32.Name = "TabPage3_Lab32"
        Me.TabPage3_Lab32.TabIndex = 49
        '
        'Lab70
        '
        Me.Lab70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab70.Location = New System.Drawing.Point(399, 154)
        Me.Lab70.Size = New System.Drawing.Size(77, 28)
        Me.Lab70.Name = "Lab70"
        Me.Lab70.TabIndex = 50
        '
        'Lab69
        '
        Me.Lab69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab69.Location = New System.Drawing.Point(478, 154)
        Me.Lab69.Size = New System.Drawing.Size(77, 28)
        Me.Lab69.Name = "Lab69"
        Me.Lab69.TabIndex = 51
        '
        'Lab68
        '
        Me.Lab68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab68.Location = New System.Drawing.Point(557, 154)
        Me.Lab68.Size = New System.Drawing.Size(77, 28)
        Me.Lab68.Name = "Lab68"
        Me.Lab68.TabIndex = 52
        '
        'Lab67
        '
        Me.Lab67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab67.Location = New System.Drawing.Point(636, 154)
        Me.Lab67.Size = New System.Drawing.Size(77, 28)
        Me.Lab67.Name = "Lab67"
        Me.Lab67.TabIndex = 53
        '
        'Lab66
        '
        Me.Lab66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab66.Location = New System.Drawing.Point(4, 184)
        Me.Lab66.Size = New System.Drawing.Size(77, 28)
        Me.Lab66.Name = "Lab66"
        Me.Lab66.TabIndex = 54
        '
        'Lab65
        '
        Me.Lab65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab65.Location = New System.Drawing.Point(83, 184)
        Me.Lab65.Size = New System.Drawing.Size(77, 28)
        Me.Lab65.Name = "Lab65"
        Me.Lab65.TabIndex = 55
        '
        'Lab64
        '
        Me.Lab64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab64.Location = New System.Drawing.Point(162, 184)
        Me.Lab64.Size = New System.Drawing.Size(77, 28)
        Me.Lab64.Name = "Lab64"
        Me.Lab64.TabIndex = 56
        '
        'Lab63
        '
        Me.Lab63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab63.Location = New System.Drawing.Point(241, 184)
        Me.Lab63.Size = New System.Drawing.Size(77, 28)
        Me.Lab63.Name = "Lab63"
        Me.Lab63.TabIndex = 57
        '
        'Lab62
        '
        Me.Lab62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab62.Location = New System.Drawing.Point(320, 184)
        Me.Lab62.Size = New System.Drawing.Size(77, 28)
        Me.Lab62.Name = "Lab62"
        Me.Lab62.TabIndex = 58
        '
        'Lab61
        '
        Me.Lab61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab61.Location = New System.Drawing.Point(399, 184)
        Me.Lab61.Size = New System.Drawing.Size(77, 28)
        Me.Lab61.Name = "Lab61"
        Me.Lab61.TabIndex = 59
        '
        'Lab80
        '
        Me.Lab80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab80.Location = New System.Drawing.Point(478, 184)
        Me.Lab80.Size = New System.Drawing.Size(77, 28)
        Me.Lab80.Name = "Lab80"
        Me.Lab80.TabIndex = 60
        '
        'Lab79
        '
        Me.Lab79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab79.Location = New System.Drawing.Point(557, 184)
        Me.Lab79.Size = New System.Drawing.Size(77, 28)
        Me.Lab79.Name = "Lab79"
        Me.Lab79.TabIndex = 61
        '
        'Lab78
        '
        Me.Lab78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab78.Location = New System.Drawing.Point(636, 184)
        Me.Lab78.Size = New System.Drawing.Size(77, 28)
        Me.Lab78.Name = "Lab78"
        Me.Lab78.TabIndex = 62
        '
        'Lab77
        '
        Me.Lab77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab77.Location = New System.Drawing.Point(4, 214)
        Me.Lab77.Size = New System.Drawing.Size(77, 28)
        Me.Lab77.Name = "Lab77"
        Me.Lab77.TabIndex = 63
        '
        'Lab76
        '
        Me.Lab76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab76.Location = New System.Drawing.Point(83, 214)
        Me.Lab76.Size = New System.Drawing.Size(77, 28)
        Me.Lab76.Name = "Lab76"
        Me.Lab76.TabIndex = 64
        '
        'Lab75
        '
        Me.Lab75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab75.Location = New System.Drawing.Point(162, 214)
        Me.Lab75.Size = New System.Drawing.Size(77, 28)
        Me.Lab75.Name = "Lab75"
        Me.Lab75.TabIndex = 65
        '
        'Lab74
        '
        Me.Lab74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab74.Location = New System.Drawing.Point(241, 214)
        Me.Lab74.Size = New System.Drawing.Size(77, 28)
        Me.Lab74.Name = "Lab74"
        Me.Lab74.TabIndex = 66
        '
        'Lab73
        '
        Me.Lab73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab73.Location = New System.Drawing.Point(320, 214)
        Me.Lab73.Size = New System.Drawing.Size(77, 28)
        Me.Lab73.Name = "Lab73"
        Me.Lab73.TabIndex = 67
        '
        'Lab72
        '
        Me.Lab72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab72.Location = New System.Drawing.Point(399, 214)
        Me.Lab72.Size = New System.Drawing.Size(77, 28)
        Me.Lab72.Name = "Lab72"
        Me.Lab72.TabIndex = 68
        '
        'Lab71
        '
        Me.Lab71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab71.Location = New System.Drawing.Point(478, 214)
        Me.Lab71.Size = New System.Drawing.Size(77, 28)
        Me.Lab71.Name = "Lab71"
        Me.Lab71.TabIndex = 69
        '
        'Lab90
        '
        Me.Lab90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab90.Location = New System.Drawing.Point(557, 214)
        Me.Lab90.Size = New System.Drawing.Size(77, 28)
        Me.Lab90.Name = "Lab90"
        Me.Lab90.TabIndex = 70
        '
        'Lab89
        '
        Me.Lab89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab89.Location = New System.Drawing.Point(636, 214)
        Me.Lab89.Size = New System.Drawing.Size(77, 28)
        Me.Lab89.Name = "Lab89"
        Me.Lab89.TabIndex = 71
        '
        'Lab88
        '
        Me.Lab88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab88.Location = New System.Drawing.Point(4, 244)
        Me.Lab88.Size = New System.Drawing.Size(77, 28)
        Me.Lab88.Name = "Lab88"
        Me.Lab88.TabIndex = 72
        '
        'Lab87
        '
        Me.Lab87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab87.Location = New System.Drawing.Point(83, 244)
        Me.Lab87.Size = New System.Drawing.Size(77, 28)
        Me.Lab87.Name = "Lab87"
        Me.Lab87.TabIndex = 73
        '
        'Lab86
        '
        Me.Lab86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab86.Location = New System.Drawing.Point(162, 244)
        Me.Lab86.Size = New System.Drawing.Size(77, 28)
        Me.Lab86.Name = "Lab86"
        Me.Lab86.TabIndex = 74
        '
        'Lab85
        '
        Me.Lab85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab85.Location = New System.Drawing.Point(241, 244)
        Me.Lab85.Size = New System.Drawing.Size(77, 28)
        Me.Lab85.Name = "Lab85"
        Me.Lab85.TabIndex = 75
        '
        'Lab84
        '
        Me.Lab84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab84.Location = New System.Drawing.Point(320, 244)
        Me.Lab84.Size = New System.Drawing.Size(77, 28)
        Me.Lab84.Name = "Lab84"
        Me.Lab84.TabIndex = 76
        '
        'Lab83
        '
        Me.Lab83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab83.Location = New System.Drawing.Point(399, 244)
        Me.Lab83.Size = New System.Drawing.Size(77, 28)
        Me.Lab83.Name = "Lab83"
        Me.Lab83.TabIndex = 77
        '
        'Lab82
        '
        Me.Lab82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab82.Location = New System.Drawing.Point(478, 244)
        Me.Lab82.Size = New System.Drawing.Size(77, 28)
        Me.Lab82.Name = "Lab82"
        Me.Lab82.TabIndex = 78
        '
        'Lab81
        '
        Me.Lab81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab81.Location = New System.Drawing.Point(557, 244)
        Me.Lab81.Size = New System.Drawing.Size(77, 28)
        Me.Lab81.Name = "Lab81"
        Me.Lab81.TabIndex = 79
        '
        'Lab101
        '
        Me.Lab101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab101.Location = New System.Drawing.Point(636, 244)
        Me.Lab101.Size = New System.Drawing.Size(77, 28)
        Me.Lab101.Name = "Lab101"
        Me.Lab101.TabIndex = 80
        '
        'Lab100
        '
        Me.Lab100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab100.Location = New System.Drawing.Point(4, 274)
        Me.Lab100.Size = New System.Drawing.Size(77, 28)
        Me.Lab100.Name = "Lab100"
        Me.Lab100.TabIndex = 81
        '
        'Lab99
        '
        Me.Lab99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab99.Location = New System.Drawing.Point(83, 274)
        Me.Lab99.Size = New System.Drawing.Size(77, 28)
        Me.Lab99.Name = "Lab99"
        Me.Lab99.TabIndex = 82
        '
        'Lab98
        '
        Me.Lab98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab98.Location = New System.Drawing.Point(162, 274)
        Me.Lab98.Size = New System.Drawing.Size(77, 28)
        Me.Lab98.Name = "Lab98"
        Me.Lab98.TabIndex = 83
        '
        'Lab97
        '
        Me.Lab97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab97.Location = New System.Drawing.Point(241, 274)
        Me.Lab97.Size = New System.Drawing.Size(77, 28)
        Me.Lab97.Name = "Lab97"
        Me.Lab97.TabIndex = 84
        '
        'Lab96
        '
        Me.Lab96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab96.Location = New System.Drawing.Point(320, 274)
        Me.Lab96.Size = New System.Drawing.Size(77, 28)
        Me.Lab96.Name = "Lab96"
        Me.Lab96.TabIndex = 85
        '
        'Lab95
        '
        Me.Lab95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab95.Location = New System.Drawing.Point(399, 274)
        Me.Lab95.Size = New System.Drawing.Size(77, 28)
        Me.Lab95.Name = "Lab95"
        Me.Lab95.TabIndex = 86
        '
        'Lab94
        '
        Me.Lab94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab94.Location = New System.Drawing.Point(478, 274)
        Me.Lab94.Size = New System.Drawing.Size(77, 28)
        Me.Lab94.Name = "Lab94"
        Me.Lab94.TabIndex = 87
        '
        'Lab93
        '
        Me.Lab93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab93.Location = New System.Drawing.Point(557, 274)
        Me.Lab93.Size = New System.Drawing.Size(77, 28)
        Me.Lab93.Name = "Lab93"
        Me.Lab93.TabIndex = 88
        '
        'Lab92
        '
        Me.Lab92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab92.Location = New System.Drawing.Point(636, 274)
        Me.Lab92.Size = New System.Drawing.Size(77, 28)
        Me.Lab92.Name = "Lab92"
        Me.Lab92.TabIndex = 89
        '
        'Lab91
        '
        Me.Lab91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab91.Location = New System.Drawing.Point(4, 304)
        Me.Lab91.Size = New System.Drawing.Size(77, 28)
        Me.Lab91.Name = "Lab91"
        Me.Lab91.TabIndex = 90
        '
        'Lab123
        '
        Me.Lab123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab123.Location = New System.Drawing.Point(83, 304)
        Me.Lab123.Size = New System.Drawing.Size(77, 28)
        Me.Lab123.Name = "Lab123"
        Me.Lab123.TabIndex = 91
        '
        'Lab122
        '
        Me.Lab122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab122.Location = New System.Drawing.Point(162, 304)
        Me.Lab122.Size = New System.Drawing.Size(77, 28)
        Me.Lab122.Name = "Lab122"
        Me.Lab122.TabIndex = 92
        '
        'Lab121
        '
        Me.Lab121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab121.Location = New System.Drawing.Point(241, 304)
        Me.Lab121.Size = New System.Drawing.Size(77, 28)
        Me.Lab121.Name = "Lab121"
        Me.Lab121.TabIndex = 93
        '
        'Lab120
        '
        Me.Lab120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab120.Location = New System.Drawing.Point(320, 304)
        Me.Lab120.Size = New System.Drawing.Size(77, 28)
        Me.Lab120.Name = "Lab120"
        Me.Lab120.TabIndex = 94
        '
        'Lab119
        '
        Me.Lab119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab119.Location = New System.Drawing.Point(399, 304)
        Me.Lab119.Size = New System.Drawing.Size(77, 28)
        Me.Lab119.Name = "Lab119"
        Me.Lab119.TabIndex = 95
        '
        'Lab118
        '
        Me.Lab118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab118.Location = New System.Drawing.Point(478, 304)
        Me.Lab118.Size = New System.Drawing.Size(77, 28)
        Me.Lab118.Name = "Lab118"
        Me.Lab118.TabIndex = 96
        '
        'Lab117
        '
        Me.Lab117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab117.Location = New System.Drawing.Point(557, 304)
        Me.Lab117.Size = New System.Drawing.Size(77, 28)
        Me.Lab117.Name = "Lab117"
        Me.Lab117.TabIndex = 97
        '
        'Lab116
        '
        Me.Lab116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab116.Location = New System.Drawing.Point(636, 304)
        Me.Lab116.Size = New System.Drawing.Size(77, 28)
        Me.Lab116.Name = "Lab116"
        Me.Lab116.TabIndex = 98
        '
        'Lab115
        '
        Me.Lab115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab115.Location = New System.Drawing.Point(4, 334)
        Me.Lab115.Size = New System.Drawing.Size(77, 28)
        Me.Lab115.Name = "Lab115"
        Me.Lab115.TabIndex = 99
        '
        'Lab114
        '
        Me.Lab114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab114.Location = New System.Drawing.Point(83, 334)
        Me.Lab114.Size = New System.Drawing.Size(77, 28)
        Me.Lab114.Name = "Lab114"
        Me.Lab114.TabIndex = 100
        '
        'Lab113
        '
        Me.Lab113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab113.Location = New System.Drawing.Point(162, 334)
        Me.Lab113.Size = New System.Drawing.Size(77, 28)
        Me.Lab113.Name = "Lab113"
        Me.Lab113.TabIndex = 101
        '
        'Lab112
        '
        Me.Lab112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab112.Location = New System.Drawing.Point(241, 334)
        Me.Lab112.Size = New System.Drawing.Size(77, 28)
        Me.Lab112.Name = "Lab112"
        Me.Lab112.TabIndex = 102
        '
        'Lab111
        '
        Me.Lab111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab111.Location = New System.Drawing.Point(320, 334)
        Me.Lab111.Size = New System.Drawing.Size(77, 28)
        Me.Lab111.Name = "Lab111"
        Me.Lab111.TabIndex = 103
        '
        'Lab110
        '
        Me.Lab110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab110.Location = New System.Drawing.Point(399, 334)
        Me.Lab110.Size = New System.Drawing.Size(77, 28)
        Me.Lab110.Name = "Lab110"
        Me.Lab110.TabIndex = 104
        '
        'Lab109
        '
        Me.Lab109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab109.Location = New System.Drawing.Point(478, 334)
        Me.Lab109.Size = New System.Drawing.Size(77, 28)
        Me.Lab109.Name = "Lab109"
        Me.Lab109.TabIndex = 105
        '
        'Lab108
        '
        Me.Lab108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab108.Location = New System.Drawing.Point(557, 334)
        Me.Lab108.Size = New System.Drawing.Size(77, 28)
        Me.Lab108.Name = "Lab108"
        Me.Lab108.TabIndex = 106
        '
        'Lab107
        '
        Me.Lab107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab107.Location = New System.Drawing.Point(636, 334)
        Me.Lab107.Size = New System.Drawing.Size(77, 28)
        Me.Lab107.Name = "Lab107"
        Me.Lab107.TabIndex = 107
        '
        'Lab106
        '
        Me.Lab106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab106.Location = New System.Drawing.Point(4, 364)
        Me.Lab106.Size = New System.Drawing.Size(77, 28)
        Me.Lab106.Name = "Lab106"
        Me.Lab106.TabIndex = 108
        '
        'Lab105
        '
        Me.Lab105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab105.Location = New System.Drawing.Point(83, 364)
        Me.Lab105.Size = New System.Drawing.Size(77, 28)
        Me.Lab105.Name = "Lab105"
        Me.Lab105.TabIndex = 109
        '
        'Lab104
        '
        Me.Lab104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab104.Location = New System.Drawing.Point(162, 364)
        Me.Lab104.Size = New System.Drawing.Size(77, 28)
        Me.Lab104.Name = "Lab104"
        Me.Lab104.TabIndex = 110
        '
        'Lab103
        '
        Me.Lab103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab103.Location = New System.Drawing.Point(241, 364)
        Me.Lab103.Size = New System.Drawing.Size(77, 28)
        Me.Lab103.Name = "Lab103"
        Me.Lab103.TabIndex = 111
        '
        'Lab102
        '
        Me.Lab102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab102.Location = New System.Drawing.Point(320, 364)
        Me.Lab102.Size = New System.Drawing.Size(77, 28)
        Me.Lab102.Name = "Lab102"
        Me.Lab102.TabIndex = 112
        '
        'Mat_Nr1
        '
        Me.Mat_Nr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Mat_Nr1.Location = New System.Drawing.Point(399, 364)
        Me.Mat_Nr1.Size = New System.Drawing.Size(77, 28)
        Me.Mat_Nr1.Name = "Mat_Nr1"
        Me.Mat_Nr1.TabIndex = 113
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TabPage4_Label218)
        Me.TabPage4.Controls.Add(Me.TabPage4_Label217)
        Me.TabPage4.Controls.Add(Me.TabPage4_Label216)
        Me.TabPage4.Controls.Add(Me.TabPage4_Label215)
        Me.TabPage4.Controls.Add(Me.TabPage4_Label214)
        Me.TabPage4.Controls.Add(Me.TabPage4_Label213)
        Me.TabPage4.Controls.Add(Me.Label223)
        Me.TabPage4.Controls.Add(Me.Label224)
        Me.TabPage4.Controls.Add(Me.Label225)
        Me.TabPage4.Controls.Add(Me.Label226)
        Me.TabPage4.Controls.Add(Me.Label227)
        Me.TabPage4.Controls.Add(Me.Label228)
        Me.TabPage4.Controls.Add(Me.Label229)
        Me.TabPage4.Controls.Add(Me.Label230)
        Me.TabPage4.Controls.Add(Me.Label231)
        Me.TabPage4.Controls.Add(Me.Label232)
        Me.TabPage4.Controls.Add(Me.Label233)
        Me.TabPage4.Controls.Add(Me.Label234)
        Me.TabPage4.Controls.Add(Me.Label236)
        Me.TabPage4.Controls.Add(Me.Label237)
        Me.TabPage4.Controls.Add(Me.Label204)
        Me.TabPage4.Controls.Add(Me.Label203)
        Me.TabPage4.Controls.Add(Me.Label202)
        Me.TabPage4.Controls.Add(Me.Label201)
        Me.TabPage4.Controls.Add(Me.Label244A)
        Me.TabPage4.Controls.Add(Me.Label163)
        Me.TabPage4.Controls.Add(Me.Label164)
        Me.TabPage4.Controls.Add(Me.Label165)
        Me.TabPage4.Controls.Add(Me.Label166)
        Me.TabPage4.Controls.Add(Me.Label167)
        Me.TabPage4.Controls.Add(Me.Label168)
        Me.TabPage4.Controls.Add(Me.Label169)
        Me.TabPage4.Controls.Add(Me.Label170)
        Me.TabPage4.Controls.Add(Me.Label173)
        Me.TabPage4.Controls.Add(Me.Label174)
        Me.TabPage4.Controls.Add(Me.Label175)
        Me.TabPage4.Controls.Add(Me.Label176)
        Me.TabPage4.Controls.Add(Me.Label177)
        Me.TabPage4.Controls.Add(Me.Label178)
        Me.TabPage4.Controls.Add(Me.Label179)
        Me.TabPage4.Controls.Add(Me.Label180)
        Me.TabPage4.Controls.Add(Me.Label183)
        Me.TabPage4.Controls.Add(Me.Label184)
        Me.TabPage4.Controls.Add(Me.Label185)
        Me.TabPage4.Controls.Add(Me.Label186)
        Me.TabPage4.Controls.Add(Me.Label187)
        Me.TabPage4.Controls.Add(Me.Label188)
        Me.TabPage4.Controls.Add(Me.Label189)
        Me.TabPage4.Controls.Add(Me.Label190)
        Me.TabPage4.Controls.Add(Me.Label193)
        Me.TabPage4.Controls.Add(Me.Label194)
        Me.TabPage4.Controls.Add(Me.Label195)
        Me.TabPage4.Controls.Add(Me.Label196)
        Me.TabPage4.Controls.Add(Me.Label197)
        Me.TabPage4.Controls.Add(Me.Label198)
        Me.TabPage4.Controls.Add(Me.Label199)
        Me.TabPage4.Controls.Add(Me.Label200)
        Me.TabPage4.Controls.Add(Me.TabPage4_Label220)
        Me.TabPage4.Controls.Add(Me.TabPage4_Label219)
        Me.TabPage4.Controls.Add(Me.Label319)
        Me.TabPage4.Controls.Add(Me.Label320)
        Me.TabPage4.Controls.Add(Me.Label324)
        Me.TabPage4.Controls.Add(Me.Label325)
        Me.TabPage4.Controls.Add(Me.Label326)
        Me.TabPage4.Controls.Add(Me.Label327)
        Me.TabPage4.Controls.Add(Me.Label328)
        Me.TabPage4.Controls.Add(Me.Label329)
        Me.TabPage4.Controls.Add(Me.Label330)
        Me.TabPage4.Controls.Add(Me.Label334)
        Me.TabPage4.Controls.Add(Me.Label335)
        Me.TabPage4.Controls.Add(Me.Label336)
        Me.TabPage4.Controls.Add(Me.Label337)
        Me.TabPage4.Controls.Add(Me.Label338)
        Me.TabPage4.Controls.Add(Me.Label339)
        Me.TabPage4.Controls.Add(Me.Label340)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Size = New System.Drawing.Size(722, 394)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.TabIndex = 5
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label244A
        '
        Me.Label244A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label244A.Location = New System.Drawing.Point(478, 64)
        Me.Label244A.Size = New System.Drawing.Size(77, 28)
        Me.Label244A.Name = "Label244A"
        Me.Label244A.TabIndex = 24
        '
        'Label163
        '
        Me.Label163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label163.Location = New System.Drawing.Point(557, 64)
        Me.Label163.Size = New System.Drawing.Size(77, 28)
        Me.Label163.Name = "Label163"
        Me.Label163.TabIndex = 25
        '
        'Label164
        '
        Me.Label164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label164.Location = New System.Drawing.Point(636, 64)
        Me.Label164.Size = New System.Drawing.Size(77, 28)
        Me.Label164.Name = "Label164"
        Me.Label164.TabIndex = 26
        '
        'Label165
        '
        Me.Label165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label165.Location = New System.Drawing.Point(4, 94)
        Me.Label165.Size = New System.Drawing.Size(77, 28)
        Me.Label165.Name = "Label165"
        Me.Label165.TabIndex = 27
        '
        'Label166
        '
        Me.Label166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label166.Location = New System.Drawing.Point(83, 94)
        Me.Label166.Size = New System.Drawing.Size(77, 28)
        Me.Label166.Name = "Label166"
        Me.Label166.TabIndex = 28
        '
        'Label167
        '
        Me.Label167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label167.Location = New System.Drawing.Point(162, 94)
        Me.Label167.Size = New System.Drawing.Size(77, 28)
        Me.Label167.Name = "Label167"
        Me.Label167.TabIndex = 29
        '
        'Label168
        '
        Me.Label168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label168.Location = New System.Drawing.Point(241, 94)
        Me.Label168.Size = New System.Drawing.Size(77, 28)
        Me.Label168.Name = "Label168"
        Me.Label168.TabIndex = 30
        '
        'Label169
        '
        Me.Label169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label169.Location = New System.Drawing.Point(320, 94)
        Me.Label169.Size = New System.Drawing.Size(77, 28)
        Me.Label169.Name = "Label169"
        Me.Label169.TabIndex = 31
        '
        'Label170
        '
        Me.Label170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label170.Location = New System.Drawing.Point(399, 94)
        Me.Label170.Size = New System.Drawing.Size(77, 28)
        Me.Label170.Name = "Label170"
        Me.Label170.TabIndex = 32
        '
        'Label173
        '
        Me.Label173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label173.Location = New System.Drawing.Point(478, 94)
        Me.Label173.Size = New System.Drawing.Size(77, 28)
        Me.Label173.Name = "Label173"
        Me.Label173.TabIndex = 33
        '
        'Label174
        '
        Me.Label174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label174.Location = New System.Drawing.Point(557, 94)
        Me.Label174.Size = New System.Drawing.Size(77, 28)
        Me.Label174.Name = "Label174"
        Me.Label174.TabIndex = 34
        '
        'Label175
        '
        Me.Label175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label175.Location = New System.Drawing.Point(636, 94)
        Me.Label175.Size = New System.Drawing.Size(77, 28)
        Me.Label175.Name = "Label175"
        Me.Label175.TabIndex = 35
        '
        'Label176
        '
        Me.Label176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label176.Location = New System.Drawing.Point(4, 124)
        Me.Label176.Size = New System.Drawing.Size(77, 28)
        Me.Label176.Name = "Label176"
        Me.Label176.TabIndex = 36
        '
        'Label177
        '
        Me.Label177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label177.Location = New System.Drawing.Point(83, 124)
        Me.Label177.Size = New System.Drawing.Size(77, 28)
        Me.Label177.Name = "Label177"
        Me.Label177.TabIndex = 37
        '
        'Label178
        '
        Me.Label178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label178.Location = New System.Drawing.Point(162, 124)
        Me.Label178.Size = New System.Drawing.Size(77, 28)
        Me.Label178.Name = "Label178"
        Me.Label178.TabIndex = 38
        '
        'Label179
        '
        Me.Label179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label179.Location = New System.Drawing.Point(241, 124)
        Me.Label179.Size = New System.Drawing.Size(77, 28)
        Me.Label179.Name = "Label179"
        Me.Label179.TabIndex = 39
        '
        'Label180
        '
        Me.Label180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label180.Location = New System.Drawing.Point(320, 124)
        Me.Label180.Size = New System.Drawing.Size(77, 28)
        Me.Label180.Name = "Label180"
        Me.Label180.TabIndex = 40
        '
        'Label183
        '
        Me.Label183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label183.Location = New System.Drawing.Point(399, 124)
        Me.Label183.Size = New System.Drawing.Size(77, 28)
        Me.Label183.Name = "Label183"
        Me.Label183.TabIndex = 41
        '
        'Label184
        '
        Me.Label184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label184.Location = New System.Drawing.Point(478, 124)
        Me.Label184.Size = New System.Drawing.Size(77, 28)
        Me.Label184.Name = "Label184"
        Me.Label184.TabIndex = 42
        '
        'Label185
        '
        Me.Label185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label185.Location = New System.Drawing.Point(557, 124)
        Me.Label185.Size = New System.Drawing.Size(77, 28)
        Me.Label185.Name = "Label185"
        Me.Label185.TabIndex = 43
        '
        'Label186
        '
        Me.Label186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label186.Location = New System.Drawing.Point(636, 124)
        Me.Label186.Size = New System.Drawing.Size(77, 28)
        Me.Label186.Name = "Label186"
        Me.Label186.TabIndex = 44
        '
        'Label187
        '
        Me.Label187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label187.Location = New System.Drawing.Point(4, 154)
        Me.Label187.Size = New System.Drawing.Size(77, 28)
        Me.Label187.Name = "Label187"
        Me.Label187.TabIndex = 45
        '
        'Label188
        '
        Me.Label188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label188.Location = New System.Drawing.Point(83, 154)
        Me.Label188.Size = New System.Drawing.Size(77, 28)
        Me.Label188.Name = "Label188"
        Me.Label188.TabIndex = 46
        '
        'Label189
        '
        Me.Label189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label189.Location = New System.Drawing.Point(162, 154)
        Me.Label189.Size = New System.Drawing.Size(77, 28)
        Me.Label189.Name = "Label189"
        Me.Label189.TabIndex = 47
        '
        'Label190
        '
        Me.Label190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label190.Location = New System.Drawing.Point(241, 154)
        Me.Label190.Size = New System.Drawing.Size(77, 28)
        Me.Label190.Name = "Label190"
        Me.Label190.TabIndex = 48
        '
        'Label193
        '
        Me.Label193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label193.Location = New System.Drawing.Point(320, 154)
        Me.Label193.Size = New System.Drawing.Size(77, 28)
        Me.Label193.Name = "Label193"
        Me.Label193.TabIndex = 49
        '
        'Label194
        '
        Me.Label194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label194.Location = New System.Drawing.Point(399, 154)
        Me.Label194.Size = New System.Drawing.Size(77, 28)
        Me.Label194.Name = "Label194"
        Me.Label194.TabIndex = 50
        '
        'Label195
        '
        Me.Label195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label195.Location = New System.Drawing.Point(478, 154)
        Me.Label195.Size = New System.Drawing.Size(77, 28)
        Me.Label195.Name = "Label195"
        Me.Label195.TabIndex = 51
        '
        'Label196
        '
        Me.Label196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label196.Location = New System.Drawing.Point(557, 154)
        Me.Label196.Size = New System.Drawing.Size(77, 28)
        Me.Label196.Name = "Label196"
        Me.Label196.TabIndex = 52
        '
        'Label197
        '
        Me.Label197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label197.Location = New System.Drawing.Point(636, 154)
        Me.Label197.Size = New System.Drawing.Size(77, 28)
        Me.Label197.Name = "Label197"
        Me.Label197.TabIndex = 53
        '
        'Label198
        '
        Me.Label198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label198.Location = New System.Drawing.Point(4, 184)
        Me.Label198.Size = New System.Drawing.Size(77, 28)
        Me.Label198.Name = "Label198"
        Me.Label198.TabIndex = 54
        '
        'Label199
        '
        Me.Label199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label199.Location = New System.Drawing.Point(83, 184)
        Me.Label199.Size = New System.Drawing.Size(77, 28)
        Me.Label199.Name = "Label199"
        Me.Label199.TabIndex = 55
        '
        'Label200
        '
        Me.Label200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label200.Location = New System.Drawing.Point(162, 184)
        Me.Label200.Size = New System.Drawing.Size(77, 28)
        Me.Label200.Name = "Label200"
        Me.Label200.TabIndex = 56
        '
        'TabPage4_Label220
        '
        Me.TabPage4_Label220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4_Label220.Location = New System.Drawing.Point(241, 184)
        Me.TabPage4_Label220.Size = New System.Drawing.Size(77, 28)
        Me.TabPage4_Label220.Name = "TabPage4_Label220"
        Me.TabPage4_Label220.TabIndex = 57
        '
        'TabPage4_Label219
        '
        Me.TabPage4_Label219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4_Label219.Location = New System.Drawing.Point(320, 184)
        Me.TabPage4_Label219.Size = New System.Drawing.Size(77, 28)
        Me.TabPage4_Label219.Name = "TabPage4_Label219"
        Me.TabPage4_Label219.TabIndex = 58
        '
        'Label319
        '
        Me.Label319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label319.Location = New System.Drawing.Point(399, 184)
        Me.Label319.Size = New System.Drawing.Size(77, 28)
        Me.Label319.Name = "Label319"
        Me.Label319.TabIndex = 59
        '
        'Label320
        '
        Me.Label320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label320.Location = New System.Drawing.Point(478, 184)
        Me.Label320.Size = New System.Drawing.Size(77, 28)
        Me.Label320.Name = "Label320"
        Me.Label320.TabIndex = 60
        '
        'Label324
        '
        Me.Label324.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label324.Location = New System.Drawing.Point(557, 184)
        Me.Label324.Size = New System.Drawing.Size(77, 28)
        Me.Label324.Name = "Label324"
        Me.Label324.TabIndex = 61
        '
        'Label325
        '
        Me.Label325.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label325.Location = New System.Drawing.Point(636, 184)
        Me.Label325.Size = New System.Drawing.Size(77, 28)
        Me.Label325.Name = "Label325"
        Me.Label325.TabIndex = 62
        '
        'Label326
        '
        Me.Label326.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label326.Location = New System.Drawing.Point(4, 214)
        Me.Label326.Size = New System.Drawing.Size(77, 28)
        Me.Label326.Name = "Label326"
        Me.Label326.TabIndex = 63
        '
        'Label327
        '
        Me.Label327.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label327.Location = New System.Drawing.Point(83, 214)
        Me.Label327.Size = New System.Drawing.Size(77, 28)
        Me.Label327.Name = "Label327"
        Me.Label327.TabIndex = 64
        '
        'Label328
        '
        Me.Label328.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label328.Location = New System.Drawing.Point(162, 214)
        Me.Label328.Size = New System.Drawing.Size(77, 28)
        Me.Label328.Name = "Label328"
        Me.Label328.TabIndex = 65
        '
        'Label329
        '
        Me.Label329.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label329.Location = New System.Drawing.Point(241, 214)
        Me.Label329.Size = New System.Drawing.Size(77, 28)
        Me.Label329.Name = "Label329"
        Me.Label329.TabIndex = 66
        '
        'Label330
        '
        Me.Label330.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label330.Location = New System.Drawing.Point(320, 214)
        Me.Label330.Size = New System.Drawing.Size(77, 28)
        Me.Label330.Name = "Label330"
        Me.Label330.TabIndex = 67
        '
        'Label334
        '
        Me.Label334.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label334.Location = New System.Drawing.Point(399, 214)
        Me.Label334.Size = New System.Drawing.Size(77, 28)
        Me.Label334.Name = "Label334"
        Me.Label334.TabIndex = 68
        '
        'Label335
        '
        Me.Label335.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label335.Location = New System.Drawing.Point(478, 214)
        Me.Label335.Size = New System.Drawing.Size(77, 28)
        Me.Label335.Name = "Label335"
        Me.Label335.TabIndex = 69
        '
        'Label336
        '
        Me.Label336.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label336.Location = New System.Drawing.Point(557, 214)
        Me.Label336.Size = New System.Drawing.Size(77, 28)
        Me.Label336.Name = "Label336"
        Me.Label336.TabIndex = 70
        '
        'Label337
        '
        Me.Label337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label337.Location = New System.Drawing.Point(636, 214)
        Me.Label337.Size = New System.Drawing.Size(77, 28)
        Me.Label337.Name = "Label337"
        Me.Label337.TabIndex = 71
        '
        'Label338
        '
        Me.Label338.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label338.Location = New System.Drawing.Point(4, 244)
        Me.Label338.Size = New System.Drawing.Size(77, 28)
        Me.Label338.Name = "Label338"
        Me.Label338.TabIndex = 72
        '
        'Label339
        '
        Me.Label339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label339.Location = New System.Drawing.Point(83, 244)
        Me.Label339.Size = New System.Drawing.Size(77, 28)
        Me.Label339.Name = "Label339"
        Me.Label339.TabIndex = 73
        '
        'Label340
        '
        Me.Label340.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label340.Location = New System.Drawing.Point(162, 244)
        Me.Label340.Size = New System.Drawing.Size(77, 28)
        Me.Label340.Name = "Label340"
        Me.Label340.TabIndex = 74
        '
        'TabPage6_Label344
        '
        Me.TabPage6_Label344.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6_Label344.Location = New System.Drawing.Point(399, 34)
        Me.TabPage6_Label344.Size = New System.Drawing.Size(77, 28)
        Me.TabPage6_Label344.Name = "TabPage6_Label344"
        Me.TabPage6_Label344.TabIndex = 14
    End Sub

End Class
