Partial Class WPS
    Inherits System.Windows.Forms.Form

    Friend WithEvents tb38_TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents tb37_TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents tb36_TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents tb29_TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents tb28_TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents tb27_TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents tb26_TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents tb25_TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents tb24_TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents tb23_TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents tb18_TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents tb17_TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents tb15_TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents tb14_TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents tb13_TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents tb12_TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tb_TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents tb_TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents btb3_Button_rörtråd As System.Windows.Forms.Button
    Friend WithEvents tb41_TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents tb30_TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents tb19_TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents tb8_TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Btb_Close As System.Windows.Forms.Button
    Friend WithEvents Sök_En_material1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator36 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Sök_En_material As System.Windows.Forms.Button
    Friend WithEvents Rensa_Sök_material_nr As System.Windows.Forms.Button
    Friend WithEvents tb34_TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents tb35_TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Förslag_tillsats As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Lab20 As System.Windows.Forms.Label
    Friend WithEvents Lab19 As System.Windows.Forms.Label
    Friend WithEvents Lab18 As System.Windows.Forms.Label
    Friend WithEvents Lab17 As System.Windows.Forms.Label
    Friend WithEvents Lab16 As System.Windows.Forms.Label
    Friend WithEvents Lab15 As System.Windows.Forms.Label
    Friend WithEvents Lab14 As System.Windows.Forms.Label
    Friend WithEvents Lab13 As System.Windows.Forms.Label
    Friend WithEvents Lab11 As System.Windows.Forms.Label
    Friend WithEvents Lab10 As System.Windows.Forms.Label
    Friend WithEvents Lab21 As System.Windows.Forms.Label
    Friend WithEvents Lab30 As System.Windows.Forms.Label
    Friend WithEvents Lab29 As System.Windows.Forms.Label
    Friend WithEvents Lab28 As System.Windows.Forms.Label
    Friend WithEvents Lab27 As System.Windows.Forms.Label
    Friend WithEvents Lab26 As System.Windows.Forms.Label
    Friend WithEvents Lab25 As System.Windows.Forms.Label
    Friend WithEvents Lab24 As System.Windows.Forms.Label
    Friend WithEvents Lab23 As System.Windows.Forms.Label
    Friend WithEvents Lab22 As System.Windows.Forms.Label
    Friend WithEvents TabPage2_Lab31 As System.Windows.Forms.Label
    Friend WithEvents Lab60 As System.Windows.Forms.Label
    Friend WithEvents Lab59 As System.Windows.Forms.Label
    Friend WithEvents Lab58 As System.Windows.Forms.Label
    Friend WithEvents Lab57 As System.Windows.Forms.Label
    Friend WithEvents Lab56 As System.Windows.Forms.Label
    Friend WithEvents Lab55 As System.Windows.Forms.Label
    Friend WithEvents Lab54 As System.Windows.Forms.Label
    Friend WithEvents Lab53 As System.Windows.Forms.Label
    Friend WithEvents Lab52 As System.Windows.Forms.Label
    Friend WithEvents Lab51 As System.Windows.Forms.Label
    Friend WithEvents Lab50 As System.Windows.Forms.Label
    Friend WithEvents Lab49 As System.Windows.Forms.Label
    Friend WithEvents Lab48 As System.Windows.Forms.Label
    Friend WithEvents Lab47 As System.Windows.Forms.Label
    Friend WithEvents Lab46 As System.Windows.Forms.Label
    Friend WithEvents Lab45 As System.Windows.Forms.Label
    Friend WithEvents Lab44 As System.Windows.Forms.Label
    Friend WithEvents Lab43 As System.Windows.Forms.Label
    Friend WithEvents Lab42 As System.Windows.Forms.Label
    Friend WithEvents Lab41 As System.Windows.Forms.Label
    Friend WithEvents TabPage3_Lab40 As System.Windows.Forms.Label
    Friend WithEvents TabPage3_Lab39 As System.Windows.Forms.Label
    Friend WithEvents TabPage3_Lab38 As System.Windows.Forms.Label
    Friend WithEvents TabPage3_Lab37 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'TabPage6_Label345
        '
        Me.TabPage6_Label345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6_Label345.Location = New System.Drawing.Point(478, 34)
        Me.TabPage6_Label345.Size = New System.Drawing.Size(77, 28)
        Me.TabPage6_Label345.Name = "TabPage6_Label345"
        Me.TabPage6_Label345.TabIndex = 15
        '
        'TabPage6_Label346
        '
        Me.TabPage6_Label346.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6_Label346.Location = New System.Drawing.Point(557, 34)
        Me.TabPage6_Label346.Size = New System.Drawing.Size(77, 28)
        Me.TabPage6_Label346.Name = "TabPage6_Label346"
        Me.TabPage6_Label346.TabIndex = 16
        '
        'TabPage6_Label347
        '
        Me.TabPage6_Label347.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6_Label347.Location = New System.Drawing.Point(636, 34)
        Me.TabPage6_Label347.Size = New System.Drawing.Size(77, 28)
        Me.TabPage6_Label347.Name = "TabPage6_Label347"
        Me.TabPage6_Label347.TabIndex = 17
        '
        'TabPage6_Label348
        '
        Me.TabPage6_Label348.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6_Label348.Location = New System.Drawing.Point(4, 64)
        Me.TabPage6_Label348.Size = New System.Drawing.Size(77, 28)
        Me.TabPage6_Label348.Name = "TabPage6_Label348"
        Me.TabPage6_Label348.TabIndex = 18
        '
        'TabPage6_Label349
        '
        Me.TabPage6_Label349.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6_Label349.Location = New System.Drawing.Point(83, 64)
        Me.TabPage6_Label349.Size = New System.Drawing.Size(77, 28)
        Me.TabPage6_Label349.Name = "TabPage6_Label349"
        Me.TabPage6_Label349.TabIndex = 19
        '
        'TabPage6_Label350
        '
        Me.TabPage6_Label350.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6_Label350.Location = New System.Drawing.Point(162, 64)
        Me.TabPage6_Label350.Size = New System.Drawing.Size(77, 28)
        Me.TabPage6_Label350.Name = "TabPage6_Label350"
        Me.TabPage6_Label350.TabIndex = 20
        '
        'Label354
        '
        Me.Label354.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label354.Location = New System.Drawing.Point(241, 64)
        Me.Label354.Size = New System.Drawing.Size(77, 28)
        Me.Label354.Name = "Label354"
        Me.Label354.TabIndex = 21
        '
        'Label355
        '
        Me.Label355.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label355.Location = New System.Drawing.Point(320, 64)
        Me.Label355.Size = New System.Drawing.Size(77, 28)
        Me.Label355.Name = "Label355"
        Me.Label355.TabIndex = 22
        '
        'Label356
        '
        Me.Label356.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label356.Location = New System.Drawing.Point(399, 64)
        Me.Label356.Size = New System.Drawing.Size(77, 28)
        Me.Label356.Name = "Label356"
        Me.Label356.TabIndex = 23
        '
        'Label357
        '
        Me.Label357.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label357.Location = New System.Drawing.Point(478, 64)
        Me.Label357.Size = New System.Drawing.Size(77, 28)
        Me.Label357.Name = "Label357"
        Me.Label357.TabIndex = 24
        '
        'Label358
        '
        Me.Label358.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label358.Location = New System.Drawing.Point(557, 64)
        Me.Label358.Size = New System.Drawing.Size(77, 28)
        Me.Label358.Name = "Label358"
        Me.Label358.TabIndex = 25
        '
        'Label359
        '
        Me.Label359.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label359.Location = New System.Drawing.Point(636, 64)
        Me.Label359.Size = New System.Drawing.Size(77, 28)
        Me.Label359.Name = "Label359"
        Me.Label359.TabIndex = 26
        '
        'Label360
        '
        Me.Label360.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label360.Location = New System.Drawing.Point(4, 94)
        Me.Label360.Size = New System.Drawing.Size(77, 28)
        Me.Label360.Name = "Label360"
        Me.Label360.TabIndex = 27
        '
        'Label361
        '
        Me.Label361.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label361.Location = New System.Drawing.Point(83, 94)
        Me.Label361.Size = New System.Drawing.Size(77, 28)
        Me.Label361.Name = "Label361"
        Me.Label361.TabIndex = 28
        '
        'Label362
        '
        Me.Label362.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label362.Location = New System.Drawing.Point(162, 94)
        Me.Label362.Size = New System.Drawing.Size(77, 28)
        Me.Label362.Name = "Label362"
        Me.Label362.TabIndex = 29
        '
        'Label363
        '
        Me.Label363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label363.Location = New System.Drawing.Point(241, 94)
        Me.Label363.Size = New System.Drawing.Size(77, 28)
        Me.Label363.Name = "Label363"
        Me.Label363.TabIndex = 30
        '
        'Label364
        '
        Me.Label364.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label364.Location = New System.Drawing.Point(320, 94)
        Me.Label364.Size = New System.Drawing.Size(77, 28)
        Me.Label364.Name = "Label364"
        Me.Label364.TabIndex = 31
        '
        'Label365
        '
        Me.Label365.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label365.Location = New System.Drawing.Point(399, 94)
        Me.Label365.Size = New System.Drawing.Size(77, 28)
        Me.Label365.Name = "Label365"
        Me.Label365.TabIndex = 32
        '
        'Label366
        '
        Me.Label366.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label366.Location = New System.Drawing.Point(478, 94)
        Me.Label366.Size = New System.Drawing.Size(77, 28)
        Me.Label366.Name = "Label366"
        Me.Label366.TabIndex = 33
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Laben61)
        Me.TabPage7.Controls.Add(Me.Laben60)
        Me.TabPage7.Controls.Add(Me.Laben59)
        Me.TabPage7.Controls.Add(Me.Laben58)
        Me.TabPage7.Controls.Add(Me.Laben57)
        Me.TabPage7.Controls.Add(Me.Laben56)
        Me.TabPage7.Controls.Add(Me.Laben55)
        Me.TabPage7.Controls.Add(Me.Laben54)
        Me.TabPage7.Controls.Add(Me.Laben53)
        Me.TabPage7.Controls.Add(Me.Laben52)
        Me.TabPage7.Controls.Add(Me.Laben50)
        Me.TabPage7.Controls.Add(Me.Laben70)
        Me.TabPage7.Controls.Add(Me.Laben69)
        Me.TabPage7.Controls.Add(Me.Laben68)
        Me.TabPage7.Controls.Add(Me.Laben67)
        Me.TabPage7.Controls.Add(Me.Laben66)
        Me.TabPage7.Controls.Add(Me.Laben65)
        Me.TabPage7.Controls.Add(Me.Laben64)
        Me.TabPage7.Controls.Add(Me.Laben63)
        Me.TabPage7.Controls.Add(Me.Laben62)
        Me.TabPage7.Controls.Add(Me.Laben40)
        Me.TabPage7.Controls.Add(Me.Laben39)
        Me.TabPage7.Controls.Add(Me.Laben38)
        Me.TabPage7.Controls.Add(Me.Laben37)
        Me.TabPage7.Controls.Add(Me.Laben49)
        Me.TabPage7.Controls.Add(Me.Laben48)
        Me.TabPage7.Controls.Add(Me.Laben47)
        Me.TabPage7.Controls.Add(Me.Laben46)
        Me.TabPage7.Controls.Add(Me.Laben45)
        Me.TabPage7.Controls.Add(Me.Laben44)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben36)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben35)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben34)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben33)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben32)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben31)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben30)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben29)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben28)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben27)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben26)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben25)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben24)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben23)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben22)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben21)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben20)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben19)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben18)
        Me.TabPage7.Controls.Add(Me.TabPage7_Laben17)
        Me.TabPage7.Controls.Add(Me.Laben43)
        Me.TabPage7.Controls.Add(Me.Laben42)
        Me.TabPage7.Controls.Add(Me.Laben41)
        Me.TabPage7.Controls.Add(Me.Laben16)
        Me.TabPage7.Controls.Add(Me.Laben15)
        Me.TabPage7.Controls.Add(Me.Laben14)
        Me.TabPage7.Controls.Add(Me.Laben13)
        Me.TabPage7.Controls.Add(Me.Laben12)
        Me.TabPage7.Controls.Add(Me.Laben11)
        Me.TabPage7.Controls.Add(Me.Laben10)
        Me.TabPage7.Controls.Add(Me.Label431)
        Me.TabPage7.Controls.Add(Me.Label432)
        Me.TabPage7.Controls.Add(Me.Label433)
        Me.TabPage7.Controls.Add(Me.Label434)
        Me.TabPage7.Controls.Add(Me.Label435)
        Me.TabPage7.Controls.Add(Me.Label436)
        Me.TabPage7.Controls.Add(Me.Laben51)
        Me.TabPage7.Controls.Add(Me.Laben71)
        Me.TabPage7.Controls.Add(Me.Laben81)
        Me.TabPage7.Controls.Add(Me.Laben80)
        Me.TabPage7.Controls.Add(Me.Laben79)
        Me.TabPage7.Controls.Add(Me.Laben78)
        Me.TabPage7.Controls.Add(Me.Laben77)
        Me.TabPage7.Controls.Add(Me.Laben76)
        Me.TabPage7.Controls.Add(Me.Laben75)
        Me.TabPage7.Controls.Add(Me.Laben74)
        Me.TabPage7.Controls.Add(Me.Laben73)
        Me.TabPage7.Controls.Add(Me.Laben72)
        Me.TabPage7.Controls.Add(Me.Laben90)
        Me.TabPage7.Controls.Add(Me.Laben89)
        Me.TabPage7.Controls.Add(Me.Laben88)
        Me.TabPage7.Controls.Add(Me.Laben87)
        Me.TabPage7.Controls.Add(Me.Laben86)
        Me.TabPage7.Controls.Add(Me.Laben85)
        Me.TabPage7.Controls.Add(Me.Laben84)
        Me.TabPage7.Controls.Add(Me.Laben83)
        Me.TabPage7.Controls.Add(Me.Laben82)
        Me.TabPage7.Controls.Add(Me.Label302)
        Me.TabPage7.Controls.Add(Me.Label301)
        Me.TabPage7.Controls.Add(Me.Label303)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Size = New System.Drawing.Size(722, 394)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Laben61
        '
        Me.Laben61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben61.Location = New System.Drawing.Point(4, 4)
        Me.Laben61.Size = New System.Drawing.Size(77, 28)
        Me.Laben61.Name = "Laben61"
        Me.Laben61.TabIndex = 0
        '
        'Laben60
        '
        Me.Laben60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben60.Location = New System.Drawing.Point(83, 4)
        Me.Laben60.Size = New System.Drawing.Size(77, 28)
        Me.Laben60.Name = "Laben60"
        Me.Laben60.TabIndex = 1
        '
        'Laben59
        '
        Me.Laben59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben59.Location = New System.Drawing.Point(162, 4)
        Me.Laben59.Size = New System.Drawing.Size(77, 28)
        Me.Laben59.Name = "Laben59"
        Me.Laben59.TabIndex = 2
        '
        'Laben58
        '
        Me.Laben58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben58.Location = New System.Drawing.Point(241, 4)
        Me.Laben58.Size = New System.Drawing.Size(77, 28)
        Me.Laben58.Name = "Laben58"
        Me.Laben58.TabIndex = 3
        '
        'Laben57
        '
        Me.Laben57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben57.Location = New System.Drawing.Point(320, 4)
        Me.Laben57.Size = New System.Drawing.Size(77, 28)
        Me.Laben57.Name = "Laben57"
        Me.Laben57.TabIndex = 4
        '
        'Laben56
        '
        Me.Laben56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben56.Location = New System.Drawing.Point(399, 4)
        Me.Laben56.Size = New System.Drawing.Size(77, 28)
        Me.Laben56.Name = "Laben56"
        Me.Laben56.TabIndex = 5
        '
        'Laben55
        '
        Me.Laben55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben55.Location = New System.Drawing.Point(478, 4)
        Me.Laben55.Size = New System.Drawing.Size(77, 28)
        Me.Laben55.Name = "Laben55"
        Me.Laben55.TabIndex = 6
        '
        'Laben54
        '
        Me.Laben54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben54.Location = New System.Drawing.Point(557, 4)
        Me.Laben54.Size = New System.Drawing.Size(77, 28)
        Me.Laben54.Name = "Laben54"
        Me.Laben54.TabIndex = 7
        '
        'Laben53
        '
        Me.Laben53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben53.Location = New System.Drawing.Point(636, 4)
        Me.Laben53.Size = New System.Drawing.Size(77, 28)
        Me.Laben53.Name = "Laben53"
        Me.Laben53.TabIndex = 8
        '
        'Laben52
        '
        Me.Laben52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben52.Location = New System.Drawing.Point(4, 34)
        Me.Laben52.Size = New System.Drawing.Size(77, 28)
        Me.Laben52.Name = "Laben52"
        Me.Laben52.TabIndex = 9
        '
        'Laben50
        '
        Me.Laben50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben50.Location = New System.Drawing.Point(83, 34)
        Me.Laben50.Size = New System.Drawing.Size(77, 28)
        Me.Laben50.Name = "Laben50"
        Me.Laben50.TabIndex = 10
        '
        'Laben70
        '
        Me.Laben70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben70.Location = New System.Drawing.Point(162, 34)
        Me.Laben70.Size = New System.Drawing.Size(77, 28)
        Me.Laben70.Name = "Laben70"
        Me.Laben70.TabIndex = 11
        '
        'Laben69
        '
        Me.Laben69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben69.Location = New System.Drawing.Point(241, 34)
        Me.Laben69.Size = New System.Drawing.Size(77, 28)
        Me.Laben69.Name = "Laben69"
        Me.Laben69.TabIndex = 12
        '
        'Laben68
        '
        Me.Laben68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben68.Location = New System.Drawing.Point(320, 34)
        Me.Laben68.Size = New System.Drawing.Size(77, 28)
        Me.Laben68.Name = "Laben68"
        Me.Laben68.TabIndex = 13
        '
        'Laben67
        '
        Me.Laben67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben67.Location = New System.Drawing.Point(399, 34)
        Me.Laben67.Size = New System.Drawing.Size(77, 28)
        Me.Laben67.Name = "Laben67"
        Me.Laben67.TabIndex = 14
        '
        'Laben66
        '
        Me.Laben66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben66.Location = New System.Drawing.Point(478, 34)
        Me.Laben66.Size = New System.Drawing.Size(77, 28)
        Me.Laben66.Name = "Laben66"
        Me.Laben66.TabIndex = 15
        '
        'Laben65
        '
        Me.Laben65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben65.Location = New System.Drawing.Point(557, 34)
        Me.Laben65.Size = New System.Drawing.Size(77, 28)
        Me.Laben65.Name = "Laben65"
        Me.Laben65.TabIndex = 16
        '
        'Laben64
        '
        Me.Laben64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben64.Location = New System.Drawing.Point(636, 34)
        Me.Laben64.Size = New System.Drawing.Size(77, 28)
        Me.Laben64.Name = "Laben64"
        Me.Laben64.TabIndex = 17
        '
        'Laben63
        '
        Me.Laben63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben63.Location = New System.Drawing.Point(4, 64)
        Me.Laben63.Size = New System.Drawing.Size(77, 28)
        Me.Laben63.Name = "Laben63"
        Me.Laben63.TabIndex = 18
        '
        'Laben62
        '
        Me.Laben62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben62.Location = New System.Drawing.Point(83, 64)
        Me.Laben62.Size = New System.Drawing.Size(77, 28)
        Me.Laben62.Name = "Laben62"
        Me.Laben62.TabIndex = 19
        '
        'Laben40
        '
        Me.Laben40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben40.Location = New System.Drawing.Point(162, 64)
        Me.Laben40.Size = New System.Drawing.Size(77, 28)
        Me.Laben40.Name = "Laben40"
        Me.Laben40.TabIndex = 20
        '
        'Laben39
        '
        Me.Laben39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben39.Location = New System.Drawing.Point(241, 64)
        Me.Laben39.Size = New System.Drawing.Size(77, 28)
        Me.Laben39.Name = "Laben39"
        Me.Laben39.TabIndex = 21
        '
        'Laben38
        '
        Me.Laben38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben38.Location = New System.Drawing.Point(320, 64)
        Me.Laben38.Size = New System.Drawing.Size(77, 28)
        Me.Laben38.Name = "Laben38"
        Me.Laben38.TabIndex = 22
        '
        'Laben37
        '
        Me.Laben37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben37.Location = New System.Drawing.Point(399, 64)
        Me.Laben37.Size = New System.Drawing.Size(77, 28)
        Me.Laben37.Name = "Laben37"
        Me.Laben37.TabIndex = 23
        '
        'Laben49
        '
        Me.Laben49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben49.Location = New System.Drawing.Point(478, 64)
        Me.Laben49.Size = New System.Drawing.Size(77, 28)
        Me.Laben49.Name = "Laben49"
        Me.Laben49.TabIndex = 24
        '
        'Laben48
        '
        Me.Laben48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben48.Location = New System.Drawing.Point(557, 64)
        Me.Laben48.Size = New System.Drawing.Size(77, 28)
        Me.Laben48.Name = "Laben48"
        Me.Laben48.TabIndex = 25
        '
        'Laben47
        '
        Me.Laben47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben47.Location = New System.Drawing.Point(636, 64)
        Me.Laben47.Size = New System.Drawing.Size(77, 28)
        Me.Laben47.Name = "Laben47"
        Me.Laben47.TabIndex = 26
        '
        'Laben46
        '
        Me.Laben46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben46.Location = New System.Drawing.Point(4, 94)
        Me.Laben46.Size = New System.Drawing.Size(77, 28)
        Me.Laben46.Name = "Laben46"
        Me.Laben46.TabIndex = 27
        '
        'Laben45
        '
        Me.Laben45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben45.Location = New System.Drawing.Point(83, 94)
        Me.Laben45.Size = New System.Drawing.Size(77, 28)
        Me.Laben45.Name = "Laben45"
        Me.Laben45.TabIndex = 28
        '
        'Laben44
        '
        Me.Laben44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben44.Location = New System.Drawing.Point(162, 94)
        Me.Laben44.Size = New System.Drawing.Size(77, 28)
        Me.Laben44.Name = "Laben44"
        Me.Laben44.TabIndex = 29
        '
        'TabPage7_Laben36
        '
        Me.TabPage7_Laben36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben36.Location = New System.Drawing.Point(241, 94)
        Me.TabPage7_Laben36.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben36.Name = "TabPage7_Laben36"
        Me.TabPage7_Laben36.TabIndex = 30
        '
        'TabPage7_Laben35
        '
        Me.TabPage7_Laben35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben35.Location = New System.Drawing.Point(320, 94)
        Me.TabPage7_Laben35.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben35.Name = "TabPage7_Laben35"
        Me.TabPage7_Laben35.TabIndex = 31
        '
        'TabPage7_Laben34
        '
        Me.TabPage7_Laben34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben34.Location = New System.Drawing.Point(399, 94)
        Me.TabPage7_Laben34.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben34.Name = "TabPage7_Laben34"
        Me.TabPage7_Laben34.TabIndex = 32
        '
        'TabPage7_Laben33
        '
        Me.TabPage7_Laben33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben33.Location = New System.Drawing.Point(478, 94)
        Me.TabPage7_Laben33.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben33.Name = "TabPage7_Laben33"
        Me.TabPage7_Laben33.TabIndex = 33
        '
        'TabPage7_Laben32
        '
        Me.TabPage7_Laben32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben32.Location = New System.Drawing.Point(557, 94)
        Me.TabPage7_Laben32.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben32.Name = "TabPage7_Laben32"
        Me.TabPage7_Laben32.TabIndex = 34
        '
        'TabPage7_Laben31
        '
        Me.TabPage7_Laben31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben31.Location = New System.Drawing.Point(636, 94)
        Me.TabPage7_Laben31.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben31.Name = "TabPage7_Laben31"
        Me.TabPage7_Laben31.TabIndex = 35
        '
        'TabPage7_Laben30
        '
        Me.TabPage7_Laben30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben30.Location = New System.Drawing.Point(4, 124)
        Me.TabPage7_Laben30.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben30.Name = "TabPage7_Laben30"
        Me.TabPage7_Laben30.TabIndex = 36
        '
        'TabPage7_Laben29
        '
        Me.TabPage7_Laben29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben29.Location = New System.Drawing.Point(83, 124)
        Me.TabPage7_Laben29.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben29.Name = "TabPage7_Laben29"
        Me.TabPage7_Laben29.TabIndex = 37
        '
        'TabPage7_Laben28
        '
        Me.TabPage7_Laben28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben28.Location = New System.Drawing.Point(162, 124)
        Me.TabPage7_Laben28.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben28.Name = "TabPage7_Laben28"
        Me.TabPage7_Laben28.TabIndex = 38
        '
        'TabPage7_Laben27
        '
        Me.TabPage7_Laben27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben27.Location = New System.Drawing.Point(241, 124)
        Me.TabPage7_Laben27.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben27.Name = "TabPage7_Laben27"
        Me.TabPage7_Laben27.TabIndex = 39
        '
        'TabPage7_Laben26
        '
        Me.TabPage7_Laben26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben26.Location = New System.Drawing.Point(320, 124)
        Me.TabPage7_Laben26.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben26.Name = "TabPage7_Laben26"
        Me.TabPage7_Laben26.TabIndex = 40
        '
        'TabPage7_Laben25
        '
        Me.TabPage7_Laben25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben25.Location = New System.Drawing.Point(399, 124)
        Me.TabPage7_Laben25.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben25.Name = "TabPage7_Laben25"
        Me.TabPage7_Laben25.TabIndex = 41
        '
        'TabPage7_Laben24
        '
        Me.TabPage7_Laben24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben24.Location = New System.Drawing.Point(478, 124)
        Me.TabPage7_Laben24.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben24.Name = "TabPage7_Laben24"
        Me.TabPage7_Laben24.TabIndex = 42
        '
        'TabPage7_Laben23
        '
        Me.TabPage7_Laben23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben23.Location = New System.Drawing.Point(557, 124)
        Me.TabPage7_Laben23.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben23.Name = "TabPage7_Laben23"
        Me.TabPage7_Laben23.TabIndex = 43
        '
        'TabPage7_Laben22
        '
        Me.TabPage7_Laben22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben22.Location = New System.Drawing.Point(636, 124)
        Me.TabPage7_Laben22.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben22.Name = "TabPage7_Laben22"
        Me.TabPage7_Laben22.TabIndex = 44
        '
        'TabPage7_Laben21
        '
        Me.TabPage7_Laben21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben21.Location = New System.Drawing.Point(4, 154)
        Me.TabPage7_Laben21.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben21.Name = "TabPage7_Laben21"
        Me.TabPage7_Laben21.TabIndex = 45
        '
        'TabPage7_Laben20
        '
        Me.TabPage7_Laben20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben20.Location = New System.Drawing.Point(83, 154)
        Me.TabPage7_Laben20.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben20.Name = "TabPage7_Laben20"
        Me.TabPage7_Laben20.TabIndex = 46
        '
        'TabPage7_Laben19
        '
        Me.TabPage7_Laben19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben19.Location = New System.Drawing.Point(162, 154)
        Me.TabPage7_Laben19.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben19.Name = "TabPage7_Laben19"
        Me.TabPage7_Laben19.TabIndex = 47
        '
        'TabPage7_Laben18
        '
        Me.TabPage7_Laben18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben18.Location = New System.Drawing.Point(241, 154)
        Me.TabPage7_Laben18.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben18.Name = "TabPage7_Laben18"
        Me.TabPage7_Laben18.TabIndex = 48
        '
        'TabPage7_Laben17
        '
        Me.TabPage7_Laben17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7_Laben17.Location = New System.Drawing.Point(320, 154)
        Me.TabPage7_Laben17.Size = New System.Drawing.Size(77, 28)
        Me.TabPage7_Laben17.Name = "TabPage7_Laben17"
        Me.TabPage7_Laben17.TabIndex = 49
        '
        'Laben43
        '
        Me.Laben43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben43.Location = New System.Drawing.Point(399, 154)
        Me.Laben43.Size = New System.Drawing.Size(77, 28)
        Me.Laben43.Name = "Laben43"
        Me.Laben43.TabIndex = 50
        '
        'Laben42
        '
        Me.Laben42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben42.Location = New System.Drawing.Point(478, 154)
        Me.Laben42.Size = New System.Drawing.Size(77, 28)
        Me.Laben42.Name = "Laben42"
        Me.Laben42.TabIndex = 51
        '
        'Laben41
        '
        Me.Laben41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben41.Location = New System.Drawing.Point(557, 154)
        Me.Laben41.Size = New System.Drawing.Size(77, 28)
        Me.Laben41.Name = "Laben41"
        Me.Laben41.TabIndex = 52
        '
        'Laben16
        '
        Me.Laben16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben16.Location = New System.Drawing.Point(636, 154)
        Me.Laben16.Size = New System.Drawing.Size(77, 28)
        Me.Laben16.Name = "Laben16"
        Me.Laben16.TabIndex = 53
        '
        'Laben15
        '
        Me.Laben15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben15.Location = New System.Drawing.Point(4, 184)
        Me.Laben15.Size = New System.Drawing.Size(77, 28)
        Me.Laben15.Name = "Laben15"
        Me.Laben15.TabIndex = 54
        '
        'Laben14
        '
        Me.Laben14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben14.Location = New System.Drawing.Point(83, 184)
        Me.Laben14.Size = New System.Drawing.Size(77, 28)
        Me.Laben14.Name = "Laben14"
        Me.Laben14.TabIndex = 55
        '
        'Laben13
        '
        Me.Laben13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben13.Location = New System.Drawing.Point(162, 184)
        Me.Laben13.Size = New System.Drawing.Size(77, 28)
        Me.Laben13.Name = "Laben13"
        Me.Laben13.TabIndex = 56
        '
        'Laben12
        '
        Me.Laben12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben12.Location = New System.Drawing.Point(241, 184)
        Me.Laben12.Size = New System.Drawing.Size(77, 28)
        Me.Laben12.Name = "Laben12"
        Me.Laben12.TabIndex = 57
        '
        'Laben11
        '
        Me.Laben11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben11.Location = New System.Drawing.Point(320, 184)
        Me.Laben11.Size = New System.Drawing.Size(77, 28)
        Me.Laben11.Name = "Laben11"
        Me.Laben11.TabIndex = 58
        '
        'Laben10
        '
        Me.Laben10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben10.Location = New System.Drawing.Point(399, 184)
        Me.Laben10.Size = New System.Drawing.Size(77, 28)
        Me.Laben10.Name = "Laben10"
        Me.Laben10.TabIndex = 59
        '
        'Label431
        '
        Me.Label431.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label431.Location = New System.Drawing.Point(478, 184)
        Me.Label431.Size = New System.Drawing.Size(77, 28)
        Me.Label431.Name = "Label431"
        Me.Label431.TabIndex = 60
        '
        'Label432
        '
        Me.Label432.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label432.Location = New System.Drawing.Point(557, 184)
        Me.Label432.Size = New System.Drawing.Size(77, 28)
        Me.Label432.Name = "Label432"
        Me.Label432.TabIndex = 61
        '
        'Label433
        '
        Me.Label433.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label433.Location = New System.Drawing.Point(636, 184)
        Me.Label433.Size = New System.Drawing.Size(77, 28)
        Me.Label433.Name = "Label433"
        Me.Label433.TabIndex = 62
        '
        'Label434
        '
        Me.Label434.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label434.Location = New System.Drawing.Point(4, 214)
        Me.Label434.Size = New System.Drawing.Size(77, 28)
        Me.Label434.Name = "Label434"
        Me.Label434.TabIndex = 63
        '
        'Label435
        '
        Me.Label435.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label435.Location = New System.Drawing.Point(83, 214)
        Me.Label435.Size = New System.Drawing.Size(77, 28)
        Me.Label435.Name = "Label435"
        Me.Label435.TabIndex = 64
        '
        'Label436
        '
        Me.Label436.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label436.Location = New System.Drawing.Point(162, 214)
        Me.Label436.Size = New System.Drawing.Size(77, 28)
        Me.Label436.Name = "Label436"
        Me.Label436.TabIndex = 65
        '
        'Laben51
        '
        Me.Laben51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben51.Location = New System.Drawing.Point(241, 214)
        Me.Laben51.Size = New System.Drawing.Size(77, 28)
        Me.Laben51.Name = "Laben51"
        Me.Laben51.TabIndex = 66
        '
        'Laben71
        '
        Me.Laben71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben71.Location = New System.Drawing.Point(320, 214)
        Me.Laben71.Size = New System.Drawing.Size(77, 28)
        Me.Laben71.Name = "Laben71"
        Me.Laben71.TabIndex = 67
        '
        'Laben81
        '
        Me.Laben81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben81.Location = New System.Drawing.Point(399, 214)
        Me.Laben81.Size = New System.Drawing.Size(77, 28)
        Me.Laben81.Name = "Laben81"
        Me.Laben81.TabIndex = 68
        '
        'Laben80
        '
        Me.Laben80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben80.Location = New System.Drawing.Point(478, 214)
        Me.Laben80.Size = New System.Drawing.Size(77, 28)
        Me.Laben80.Name = "Laben80"
        Me.Laben80.TabIndex = 69
        '
        'Laben79
        '
        Me.Laben79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben79.Location = New System.Drawing.Point(557, 214)
        Me.Laben79.Size = New System.Drawing.Size(77, 28)
        Me.Laben79.Name = "Laben79"
        Me.Laben79.TabIndex = 70
        '
        'Laben78
        '
        Me.Laben78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben78.Location = New System.Drawing.Point(636, 214)
        Me.Laben78.Size = New System.Drawing.Size(77, 28)
        Me.Laben78.Name = "Laben78"
        Me.Laben78.TabIndex = 71
        '
        'Laben77
        '
        Me.Laben77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben77.Location = New System.Drawing.Point(4, 244)
        Me.Laben77.Size = New System.Drawing.Size(77, 28)
        Me.Laben77.Name = "Laben77"
        Me.Laben77.TabIndex = 72
        '
        'Laben76
        '
        Me.Laben76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben76.Location = New System.Drawing.Point(83, 244)
        Me.Laben76.Size = New System.Drawing.Size(77, 28)
        Me.Laben76.Name = "Laben76"
        Me.Laben76.TabIndex = 73
        '
        'Laben75
        '
        Me.Laben75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben75.Location = New System.Drawing.Point(162, 244)
        Me.Laben75.Size = New System.Drawing.Size(77, 28)
        Me.Laben75.Name = "Laben75"
        Me.Laben75.TabIndex = 74
        '
        'Laben74
        '
        Me.Laben74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben74.Location = New System.Drawing.Point(241, 244)
        Me.Laben74.Size = New System.Drawing.Size(77, 28)
        Me.Laben74.Name = "Laben74"
        Me.Laben74.TabIndex = 75
        '
        'Laben73
        '
        Me.Laben73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben73.Location = New System.Drawing.Point(320, 244)
        Me.Laben73.Size = New System.Drawing.Size(77, 28)
        Me.Laben73.Name = "Laben73"
        Me.Laben73.TabIndex = 76
        '
        'Laben72
        '
        Me.Laben72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben72.Location = New System.Drawing.Point(399, 244)
        Me.Laben72.Size = New System.Drawing.Size(77, 28)
        Me.Laben72.Name = "Laben72"
        Me.Laben72.TabIndex = 77
        '
        'Laben90
        '
        Me.Laben90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben90.Location = New System.Drawing.Point(478, 244)
        Me.Laben90.Size = New System.Drawing.Size(77, 28)
        Me.Laben90.Name = "Laben90"
        Me.Laben90.TabIndex = 78
        '
        'Laben89
        '
        Me.Laben89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben89.Location = New System.Drawing.Point(557, 244)
        Me.Laben89.Size = New System.Drawing.Size(77, 28)
        Me.Laben89.Name = "Laben89"
        Me.Laben89.TabIndex = 79
        '
        'Laben88
        '
        Me.Laben88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben88.Location = New System.Drawing.Point(636, 244)
        Me.Laben88.Size = New System.Drawing.Size(77, 28)
        Me.Laben88.Name = "Laben88"
        Me.Laben88.TabIndex = 80
        '
        'Laben87
        '
        Me.Laben87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben87.Location = New System.Drawing.Point(4, 274)
        Me.Laben87.Size = New System.Drawing.Size(77, 28)
        Me.Laben87.Name = "Laben87"
        Me.Laben87.TabIndex = 81
        '
        'Laben86
        '
        Me.Laben86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben86.Location = New System.Drawing.Point(83, 274)
        Me.Laben86.Size = New System.Drawing.Size(77, 28)
        Me.Laben86.Name = "Laben86"
        Me.Laben86.TabIndex = 82
        '
        'Laben85
        '
        Me.Laben85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben85.Location = New System.Drawing.Point(162, 274)
        Me.Laben85.Size = New System.Drawing.Size(77, 28)
        Me.Laben85.Name = "Laben85"
        Me.Laben85.TabIndex = 83
        '
        'Laben84
        '
        Me.Laben84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben84.Location = New System.Drawing.Point(241, 274)
        Me.Laben84.Size = New System.Drawing.Size(77, 28)
        Me.Laben84.Name = "Laben84"
        Me.Laben84.TabIndex = 84
        '
        'Laben83
        '
        Me.Laben83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben83.Location = New System.Drawing.Point(320, 274)
        Me.Laben83.Size = New System.Drawing.Size(77, 28)
        Me.Laben83.Name = "Laben83"
        Me.Laben83.TabIndex = 85
        '
        'Laben82
        '
        Me.Laben82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben82.Location = New System.Drawing.Point(399, 274)
        Me.Laben82.Size = New System.Drawing.Size(77, 28)
        Me.Laben82.Name = "Laben82"
        Me.Laben82.TabIndex = 86
        '
        'Label302
        '
        Me.Label302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label302.Location = New System.Drawing.Point(478, 274)
        Me.Label302.Size = New System.Drawing.Size(77, 28)
        Me.Label302.Name = "Label302"
        Me.Label302.TabIndex = 87
        '
        'Label301
        '
        Me.Label301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label301.Location = New System.Drawing.Point(557, 274)
        Me.Label301.Size = New System.Drawing.Size(77, 28)
        Me.Label301.Name = "Label301"
        Me.Label301.TabIndex = 88
        '
        'Label303
        '
        Me.Label303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label303.Location = New System.Drawing.Point(636, 274)
        Me.Label303.Size = New System.Drawing.Size(77, 28)
        Me.Label303.Name = "Label303"
        Me.Label303.TabIndex = 89
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Laben146)
        Me.TabPage8.Controls.Add(Me.Laben145)
        Me.TabPage8.Controls.Add(Me.Laben144)
        Me.TabPage8.Controls.Add(Me.Laben143)
        Me.TabPage8.Controls.Add(Me.Laben142)
        Me.TabPage8.Controls.Add(Me.Laben141)
        Me.TabPage8.Controls.Add(Me.Laben140)
        Me.TabPage8.Controls.Add(Me.Laben139)
        Me.TabPage8.Controls.Add(Me.Laben138)
        Me.TabPage8.Controls.Add(Me.Laben137)
        Me.TabPage8.Controls.Add(Me.Laben136)
        Me.TabPage8.Controls.Add(Me.Laben135)
        Me.TabPage8.Controls.Add(Me.Laben134)
        Me.TabPage8.Controls.Add(Me.Laben133)
        Me.TabPage8.Controls.Add(Me.Laben125)
        Me.TabPage8.Controls.Add(Me.Laben124)
        Me.TabPage8.Controls.Add(Me.Laben123)
        Me.TabPage8.Controls.Add(Me.Laben122)
        Me.TabPage8.Controls.Add(Me.Laben121)
        Me.TabPage8.Controls.Add(Me.Laben120)
        Me.TabPage8.Controls.Add(Me.Laben119)
        Me.TabPage8.Controls.Add(Me.Laben118)
        Me.TabPage8.Controls.Add(Me.Laben117)
        Me.TabPage8.Controls.Add(Me.Laben116)
        Me.TabPage8.Controls.Add(Me.Laben115)
        Me.TabPage8.Controls.Add(Me.Laben114)
        Me.TabPage8.Controls.Add(Me.Laben113)
        Me.TabPage8.Controls.Add(Me.Laben112)
        Me.TabPage8.Controls.Add(Me.Laben111)
        Me.TabPage8.Controls.Add(Me.Laben110)
        Me.TabPage8.Controls.Add(Me.Laben109)
        Me.TabPage8.Controls.Add(Me.Laben108)
        Me.TabPage8.Controls.Add(Me.Laben107)
        Me.TabPage8.Controls.Add(Me.Laben106)
        Me.TabPage8.Controls.Add(Me.Laben105)
        Me.TabPage8.Controls.Add(Me.TabPage8_Laben104)
        Me.TabPage8.Controls.Add(Me.TabPage8_Laben103)
        Me.TabPage8.Controls.Add(Me.TabPage8_Laben102)
        Me.TabPage8.Controls.Add(Me.TabPage8_Laben101)
        Me.TabPage8.Controls.Add(Me.TabPage8_Laben100)
        Me.TabPage8.Controls.Add(Me.TabPage8_Laben99)
        Me.TabPage8.Controls.Add(Me.TabPage8_Laben98)
        Me.TabPage8.Controls.Add(Me.Laben97)
        Me.TabPage8.Controls.Add(Me.Laben96)
        Me.TabPage8.Controls.Add(Me.Laben95)
        Me.TabPage8.Controls.Add(Me.Laben94)
        Me.TabPage8.Controls.Add(Me.Laben93)
        Me.TabPage8.Controls.Add(Me.Laben92)
        Me.TabPage8.Controls.Add(Me.Laben91)
        Me.TabPage8.Controls.Add(Me.Label402)
        Me.TabPage8.Controls.Add(Me.Label403)
        Me.TabPage8.Controls.Add(Me.Label404)
        Me.TabPage8.Controls.Add(Me.Label405)
        Me.TabPage8.Controls.Add(Me.Label406)
        Me.TabPage8.Controls.Add(Me.Label407)
        Me.TabPage8.Controls.Add(Me.Label408)
        Me.TabPage8.Controls.Add(Me.Label409)
        Me.TabPage8.Controls.Add(Me.Label410)
        Me.TabPage8.Controls.Add(Me.Laben132)
        Me.TabPage8.Controls.Add(Me.Laben131)
        Me.TabPage8.Controls.Add(Me.Laben130)
        Me.TabPage8.Controls.Add(Me.Laben129)
        Me.TabPage8.Controls.Add(Me.Laben128)
        Me.TabPage8.Controls.Add(Me.Laben127)
        Me.TabPage8.Controls.Add(Me.Laben126)
        Me.TabPage8.Controls.Add(Me.Label171)
        Me.TabPage8.Controls.Add(Me.Label162)
        Me.TabPage8.Controls.Add(Me.Label161)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Size = New System.Drawing.Size(722, 394)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Laben146
        '
        Me.Laben146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben146.Location = New System.Drawing.Point(4, 4)
        Me.Laben146.Size = New System.Drawing.Size(77, 28)
        Me.Laben146.Name = "Laben146"
        Me.Laben146.TabIndex = 0
        '
        'Laben145
        '
        Me.Laben145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben145.Location = New System.Drawing.Point(83, 4)
        Me.Laben145.Size = New System.Drawing.Size(77, 28)
        Me.Laben145.Name = "Laben145"
        Me.Laben145.TabIndex = 1
        '
        'Laben144
        '
        Me.Laben144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben144.Location = New System.Drawing.Point(162, 4)
        Me.Laben144.Size = New System.Drawing.Size(77, 28)
        Me.Laben144.Name = "Laben144"
        Me.Laben144.TabIndex = 2
        '
        'Laben143
        '
        Me.Laben143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben143.Location = New System.Drawing.Point(241, 4)
        Me.Laben143.Size = New System.Drawing.Size(77, 28)
        Me.Laben143.Name = "Laben143"
        Me.Laben143.TabIndex = 3
        '
        'Laben142
        '
        Me.Laben142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben142.Location = New System.Drawing.Point(320, 4)
        Me.Laben142.Size = New System.Drawing.Size(77, 28)
        Me.Laben142.Name = "Laben142"
        Me.Laben142.TabIndex = 4
        '
        'Laben141
        '
        Me.Laben141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben141.Location = New System.Drawing.Point(399, 4)
        Me.Laben141.Size = New System.Drawing.Size(77, 28)
        Me.Laben141.Name = "Laben141"
        Me.Laben141.TabIndex = 5
        '
        'Laben140
        '
        Me.Laben140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben140.Location = New System.Drawing.Point(478, 4)
        Me.Laben140.Size = New System.Drawing.Size(77, 28)
        Me.Laben140.Name = "Laben140"
        Me.Laben140.TabIndex = 6
        '
        'Laben139
        '
        Me.Laben139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben139.Location = New System.Drawing.Point(557, 4)
        Me.Laben139.Size = New System.Drawing.Size(77, 28)
        Me.Laben139.Name = "Laben139"
        Me.Laben139.TabIndex = 7
        '
        'Laben138
        '
        Me.Laben138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben138.Location = New System.Drawing.Point(636, 4)
        Me.Laben138.Size = New System.Drawing.Size(77, 28)
        Me.Laben138.Name = "Laben138"
        Me.Laben138.TabIndex = 8
        '
        'Laben137
        '
        Me.Laben137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben137.Location = New System.Drawing.Point(4, 34)
        Me.Laben137.Size = New System.Drawing.Size(77, 28)
        Me.Laben137.Name = "Laben137"
        Me.Laben137.TabIndex = 9
        '
        'Laben136
        '
        Me.Laben136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben136.Location = New System.Drawing.Point(83, 34)
        Me.Laben136.Size = New System.Drawing.Size(77, 28)
        Me.Laben136.Name = "Laben136"
        Me.Laben136.TabIndex = 10
        '
        'Laben135
        '
        Me.Laben135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben135.Location = New System.Drawing.Point(162, 34)
        Me.Laben135.Size = New System.Drawing.Size(77, 28)
        Me.Laben135.Name = "Laben135"
        Me.Laben135.TabIndex = 11
        '
        'Laben134
        '
        Me.Laben134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben134.Location = New System.Drawing.Point(241, 34)
        Me.Laben134.Size = New System.Drawing.Size(77, 28)
        Me.Laben134.Name = "Laben134"
        Me.Laben134.TabIndex = 12
        '
        'Laben133
        '
        Me.Laben133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben133.Location = New System.Drawing.Point(320, 34)
        Me.Laben133.Size = New System.Drawing.Size(77, 28)
        Me.Laben133.Name = "Laben133"
        Me.Laben133.TabIndex = 13
        '
        'Laben125
        '
        Me.Laben125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben125.Location = New System.Drawing.Point(399, 34)
        Me.Laben125.Size = New System.Drawing.Size(77, 28)
        Me.Laben125.Name = "Laben125"
        Me.Laben125.TabIndex = 14
        '
        'Laben124
        '
        Me.Laben124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben124.Location = New System.Drawing.Point(478, 34)
        Me.Laben124.Size = New System.Drawing.Size(77, 28)
        Me.Laben124.Name = "Laben124"
        Me.Laben124.TabIndex = 15
        '
        'Laben123
        '
        Me.Laben123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben123.Location = New System.Drawing.Point(557, 34)
        Me.Laben123.Size = New System.Drawing.Size(77, 28)
        Me.Laben123.Name = "Laben123"
        Me.Laben123.TabIndex = 16
        '
        'Laben122
        '
        Me.Laben122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben122.Location = New System.Drawing.Point(636, 34)
        Me.Laben122.Size = New System.Drawing.Size(77, 28)
        Me.Laben122.Name = "Laben122"
        Me.Laben122.TabIndex = 17
        '
        'Laben121
        '
        Me.Laben121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben121.Location = New System.Drawing.Point(4, 64)
        Me.Laben121.Size = New System.Drawing.Size(77, 28)
        Me.Laben121.Name = "Laben121"
        Me.Laben121.TabIndex = 18
        '
        'Laben120
        '
        Me.Laben120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben120.Location = New System.Drawing.Point(83, 64)
        Me.Laben120.Size = New System.Drawing.Size(77, 28)
        Me.Laben120.Name = "Laben120"
        Me.Laben120.TabIndex = 19
        '
        'Laben119
        '
        Me.Laben119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben119.Location = New System.Drawing.Point(162, 64)
        Me.Laben119.Size = New System.Drawing.Size(77, 28)
        Me.Laben119.Name = "Laben119"
        Me.Laben119.TabIndex = 20
        '
        'Laben118
        '
        Me.Laben118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben118.Location = New System.Drawing.Point(241, 64)
        Me.Laben118.Size = New System.Drawing.Size(77, 28)
        Me.Laben118.Name = "Laben118"
        Me.Laben118.TabIndex = 21
        '
        'Laben117
        '
        Me.Laben117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben117.Location = New System.Drawing.Point(320, 64)
        Me.Laben117.Size = New System.Drawing.Size(77, 28)
        Me.Laben117.Name = "Laben117"
        Me.Laben117.TabIndex = 22
        '
        'Laben116
        '
        Me.Laben116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben116.Location = New System.Drawing.Point(399, 64)
        Me.Laben116.Size = New System.Drawing.Size(77, 28)
        Me.Laben116.Name = "Laben116"
        Me.Laben116.TabIndex = 23
        '
        'Laben115
        '
        Me.Laben115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben115.Location = New System.Drawing.Point(478, 64)
        Me.Laben115.Size = New System.Drawing.Size(77, 28)
        Me.Laben115.Name = "Laben115"
        Me.Laben115.TabIndex = 24
        '
        'Laben114
        '
        Me.Laben114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben114.Location = New System.Drawing.Point(557, 64)
        Me.Laben114.Size = New System.Drawing.Size(77, 28)
        Me.Laben114.Name = "Laben114"
        Me.Laben114.TabIndex = 25
        '
        'Laben113
        '
        Me.Laben113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben113.Location = New System.Drawing.Point(636, 64)
        Me.Laben113.Size = New System.Drawing.Size(77, 28)
        Me.Laben113.Name = "Laben113"
        Me.Laben113.TabIndex = 26
        '
        'Laben112
        '
        Me.Laben112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben112.Location = New System.Drawing.Point(4, 94)
        Me.Laben112.Size = New System.Drawing.Size(77, 28)
        Me.Laben112.Name = "Laben112"
        Me.Laben112.TabIndex = 27
        '
        'Laben111
        '
        Me.Laben111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben111.Location = New System.Drawing.Point(83, 94)
        Me.Laben111.Size = New System.Drawing.Size(77, 28)
        Me.Laben111.Name = "Laben111"
        Me.Laben111.TabIndex = 28
        '
        'Laben110
        '
        Me.Laben110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben110.Location = New System.Drawing.Point(162, 94)
        Me.Laben110.Size = New System.Drawing.Size(77, 28)
        Me.Laben110.Name = "Laben110"
        Me.Laben110.TabIndex = 29
        '
        'Laben109
        '
        Me.Laben109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben109.Location = New System.Drawing.Point(241, 94)
        Me.Laben109.Size = New System.Drawing.Size(77, 28)
        Me.Laben109.Name = "Laben109"
        Me.Laben109.TabIndex = 30
        '
        'Laben108
        '
        Me.Laben108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben108.Location = New System.Drawing.Point(320, 94)
        Me.Laben108.Size = New System.Drawing.Size(77, 28)
        Me.Laben108.Name = "Laben108"
        Me.Laben108.TabIndex = 31
        '
        'Laben107
        '
        Me.Laben107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben107.Location = New System.Drawing.Point(399, 94)
        Me.Laben107.Size = New System.Drawing.Size(77, 28)
        Me.Laben107.Name = "Laben107"
        Me.Laben107.TabIndex = 32
        '
        'Laben106
        '
        Me.Laben106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben106.Location = New System.Drawing.Point(478, 94)
        Me.Laben106.Size = New System.Drawing.Size(77, 28)
        Me.Laben106.Name = "Laben106"
        Me.Laben106.TabIndex = 33
        '
        'Laben105
        '
        Me.Laben105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben105.Location = New System.Drawing.Point(557, 94)
        Me.Laben105.Size = New System.Drawing.Size(77, 28)
        Me.Laben105.Name = "Laben105"
        Me.Laben105.TabIndex = 34
        '
        'TabPage8_Laben104
        '
        Me.TabPage8_Laben104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage8_Laben104.Location = New System.Drawing.Point(636, 94)
        Me.TabPage8_Laben104.Size = New System.Drawing.Size(77, 28)
        Me.TabPage8_Laben104.Name = "TabPage8_Laben104"
        Me.TabPage8_Laben104.TabIndex = 35
        '
        'TabPage8_Laben103
        '
        Me.TabPage8_Laben103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage8_Laben103.Location = New System.Drawing.Point(4, 124)
        Me.TabPage8_Laben103.Size = New System.Drawing.Size(77, 28)
        Me.TabPage8_Laben103.Name = "TabPage8_Laben103"
        Me.TabPage8_Laben103.TabIndex = 36
        '
        'TabPage8_Laben102
        '
        Me.TabPage8_Laben102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage8_Laben102.Location = New System.Drawing.Point(83, 124)
        Me.TabPage8_Laben102.Size = New System.Drawing.Size(77, 28)
        Me.TabPage8_Laben102.Name = "TabPage8_Laben102"
        Me.TabPage8_Laben102.TabIndex = 37
        '
        'TabPage8_Laben101
        '
        Me.TabPage8_Laben101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage8_Laben101.Location = New System.Drawing.Point(162, 124)
        Me.TabPage8_Laben101.Size = New System.Drawing.Size(77, 28)
        Me.TabPage8_Laben101.Name = "TabPage8_Laben101"
        Me.TabPage8_Laben101.TabIndex = 38
        '
        'TabPage8_Laben100
        '
        Me.TabPage8_Laben100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage8_Laben100.Location = New System.Drawing.Point(241, 124)
        Me.TabPage8_Laben100.Size = New System.Drawing.Size(77, 28)
        Me.TabPage8_Laben100.Name = "TabPage8_Laben100"
        Me.TabPage8_Laben100.TabIndex = 39
        '
        'TabPage8_Laben99
        '
        Me.TabPage8_Laben99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage8_Laben99.Location = New System.Drawing.Point(320, 124)
        Me.TabPage8_Laben99.Size = New System.Drawing.Size(77, 28)
        Me.TabPage8_Laben99.Name = "TabPage8_Laben99"
        Me.TabPage8_Laben99.TabIndex = 40
        '
        'TabPage8_Laben98
        '
        Me.TabPage8_Laben98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage8_Laben98.Location = New System.Drawing.Point(399, 124)
        Me.TabPage8_Laben98.Size = New System.Drawing.Size(77, 28)
        Me.TabPage8_Laben98.Name = "TabPage8_Laben98"
        Me.TabPage8_Laben98.TabIndex = 41
        '
        'Laben97
        '
        Me.Laben97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben97.Location = New System.Drawing.Point(478, 124)
        Me.Laben97.Size = New System.Drawing.Size(77, 28)
        Me.Laben97.Name = "Laben97"
        Me.Laben97.TabIndex = 42
        '
        'Laben96
        '
        Me.Laben96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben96.Location = New System.Drawing.Point(557, 124)
        Me.Laben96.Size = New System.Drawing.Size(77, 28)
        Me.Laben96.Name = "Laben96"
        Me.Laben96.TabIndex = 43
        '
        'Laben95
        '
        Me.Laben95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben95.Location = New System.Drawing.Point(636, 124)
        Me.Laben95.Size = New System.Drawing.Size(77, 28)
        Me.Laben95.Name = "Laben95"
        Me.Laben95.TabIndex = 44
        '
        'Laben94
        '
        Me.Laben94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben94.Location = New System.Drawing.Point(4, 154)
        Me.Laben94.Size = New System.Drawing.Size(77, 28)
        Me.Laben94.Name = "Laben94"
        Me.Laben94.TabIndex = 45
        '
        'Laben93
        '
        Me.Laben93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben93.Location = New System.Drawing.Point(83, 154)
        Me.Laben93.Size = New System.Drawing.Size(77, 28)
        Me.Laben93.Name = "Laben93"
        Me.Laben93.TabIndex = 46
        '
        'Laben92
        '
        Me.Laben92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben92.Location = New System.Drawing.Point(162, 154)
        Me.Laben92.Size = New System.Drawing.Size(77, 28)
        Me.Laben92.Name = "Laben92"
        Me.Laben92.TabIndex = 47
        '
        'Laben91
        '
        Me.Laben91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben91.Location = New System.Drawing.Point(241, 154)
        Me.Laben91.Size = New System.Drawing.Size(77, 28)
        Me.Laben91.Name = "Laben91"
        Me.Laben91.TabIndex = 48
        '
        'Label402
        '
        Me.Label402.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label402.Location = New System.Drawing.Point(320, 154)
        Me.Label402.Size = New System.Drawing.Size(77, 28)
        Me.Label402.Name = "Label402"
        Me.Label402.TabIndex = 49
        '
        'Label403
        '
        Me.Label403.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label403.Location = New System.Drawing.Point(399, 154)
        Me.Label403.Size = New System.Drawing.Size(77, 28)
        Me.Label403.Name = "Label403"
        Me.Label403.TabIndex = 50
        '
        'Label404
        '
        Me.Label404.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label404.Location = New System.Drawing.Point(478, 154)
        Me.Label404.Size = New System.Drawing.Size(77, 28)
        Me.Label404.Name = "Label404"
        Me.Label404.TabIndex = 51
        '
        'Label405
        '
        Me.Label405.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label405.Location = New System.Drawing.Point(557, 154)
        Me.Label405.Size = New System.Drawing.Size(77, 28)
        Me.Label405.Name = "Label405"
        Me.Label405.TabIndex = 52
        '
        'Label406
        '
        Me.Label406.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label406.Location = New System.Drawing.Point(636, 154)
        Me.Label406.Size = New System.Drawing.Size(77, 28)
        Me.Label406.Name = "Label406"
        Me.Label406.TabIndex = 53
        '
        'Label407
        '
        Me.Label407.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label407.Location = New System.Drawing.Point(4, 184)
        Me.Label407.Size = New System.Drawing.Size(77, 28)
        Me.Label407.Name = "Label407"
        Me.Label407.TabIndex = 54
        '
        'Label408
        '
        Me.Label408.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label408.Location = New System.Drawing.Point(83, 184)
        Me.Label408.Size = New System.Drawing.Size(77, 28)
        Me.Label408.Name = "Label408"
        Me.Label408.TabIndex = 55
        '
        'Label409
        '
        Me.Label409.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label409.Location = New System.Drawing.Point(162, 184)
        Me.Label409.Size = New System.Drawing.Size(77, 28)
        Me.Label409.Name = "Label409"
        Me.Label409.TabIndex = 56
        '
        'Label410
        '
        Me.Label410.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label410.Location = New System.Drawing.Point(241, 184)
        Me.Label410.Size = New System.Drawing.Size(77, 28)
        Me.Label410.Name = "Label410"
        Me.Label410.TabIndex = 57
        '
        'Laben132
        '
        Me.Laben132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben132.Location = New System.Drawing.Point(320, 184)
        Me.Laben132.Size = New System.Drawing.Size(77, 28)
        Me.Laben132.Name = "Laben132"
        Me.Laben132.TabIndex = 58
        '
        'Laben131
        '
        Me.Laben131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben131.Location = New System.Drawing.Point(399, 184)
        Me.Laben131.Size = New System.Drawing.Size(77, 28)
        Me.Laben131.Name = "Laben131"
        Me.Laben131.TabIndex = 59
        '
        'Laben130
        '
        Me.Laben130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben130.Location = New System.Drawing.Point(478, 184)
        Me.Laben130.Size = New System.Drawing.Size(77, 28)
        Me.Laben130.Name = "Laben130"
        Me.Laben130.TabIndex = 60
        '
        'Laben129
        '
        Me.Laben129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben129.Location = New System.Drawing.Point(557, 184)
        Me.Laben129.Size = New System.Drawing.Size(77, 28)
        Me.Laben129.Name = "Laben129"
        Me.Laben129.TabIndex = 61
        '
        'Laben128
        '
        Me.Laben128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben128.Location = New System.Drawing.Point(636, 184)
        Me.Laben128.Size = New System.Drawing.Size(77, 28)
        Me.Laben128.Name = "Laben128"
        Me.Laben128.TabIndex = 62
        '
        'Laben127
        '
        Me.Laben127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben127.Location = New System.Drawing.Point(4, 214)
        Me.Laben127.Size = New System.Drawing.Size(77, 28)
        Me.Laben127.Name = "Laben127"
        Me.Laben127.TabIndex = 63
        '
        'Laben126
        '
        Me.Laben126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laben126.Location = New System.Drawing.Point(83, 214)
        Me.Laben126.Size = New System.Drawing.Size(77, 28)
        Me.Laben126.Name = "Laben126"
        Me.Laben126.TabIndex = 64
        '
        'Label171
        '
        Me.Label171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label171.Location = New System.Drawing.Point(162, 214)
        Me.Label171.Size = New System.Drawing.Size(77, 28)
        Me.Label171.Name = "Label171"
        Me.Label171.TabIndex = 65
        '
        'Label162
        '
        Me.Label162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label162.Location = New System.Drawing.Point(241, 214)
        Me.Label162.Size = New System.Drawing.Size(77, 28)
        Me.Label162.Name = "Label162"
        Me.Label162.TabIndex = 66
        '
        'Label161
        '
        Me.Label161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label161.Location = New System.Drawing.Point(320, 214)
        Me.Label161.Size = New System.Drawing.Size(77, 28)
        Me.Label161.Name = "Label161"
        Me.Label161.TabIndex = 67
    End Sub

End Class
