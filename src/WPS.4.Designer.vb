Partial Class WPS
    Inherits System.Windows.Forms.Form

    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FörhandsgranskaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton8 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents RensaWPSsid1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RensaSid1ochsid2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton9 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SparainfowpsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SökinfoomwpsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabortbilderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton10 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents EgenkontrollsvetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChecklistorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton14 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents FlyttaRaderSvetsparametrarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabortlogoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents SkickalogotillPaintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents btn_Curve As System.Windows.Forms.Button
    Friend WithEvents btn_Ellipse As System.Windows.Forms.Button
    Friend WithEvents btn_Rect As System.Windows.Forms.Button
    Friend WithEvents btn_Line As System.Windows.Forms.Button
    Friend WithEvents btn_Exit As System.Windows.Forms.Button
    Friend WithEvents btn_Color As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ImageComboBox1 As ImageComboBox
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Skriv_av_wpqr As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Label235
        '
        Me.Label235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label235.Location = New System.Drawing.Point(478, 4)
        Me.Label235.Size = New System.Drawing.Size(77, 28)
        Me.Label235.Name = "Label235"
        Me.Label235.TabIndex = 6
        '
        'Label238
        '
        Me.Label238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label238.Location = New System.Drawing.Point(557, 4)
        Me.Label238.Size = New System.Drawing.Size(77, 28)
        Me.Label238.Name = "Label238"
        Me.Label238.TabIndex = 7
        '
        'Label239
        '
        Me.Label239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label239.Location = New System.Drawing.Point(636, 4)
        Me.Label239.Size = New System.Drawing.Size(77, 28)
        Me.Label239.Name = "Label239"
        Me.Label239.TabIndex = 8
        '
        'Label240
        '
        Me.Label240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label240.Location = New System.Drawing.Point(4, 34)
        Me.Label240.Size = New System.Drawing.Size(77, 28)
        Me.Label240.Name = "Label240"
        Me.Label240.TabIndex = 9
        '
        'Label241
        '
        Me.Label241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label241.Location = New System.Drawing.Point(83, 34)
        Me.Label241.Size = New System.Drawing.Size(77, 28)
        Me.Label241.Name = "Label241"
        Me.Label241.TabIndex = 10
        '
        'Label244
        '
        Me.Label244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label244.Location = New System.Drawing.Point(162, 34)
        Me.Label244.Size = New System.Drawing.Size(77, 28)
        Me.Label244.Name = "Label244"
        Me.Label244.TabIndex = 11
        '
        'Label245
        '
        Me.Label245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label245.Location = New System.Drawing.Point(241, 34)
        Me.Label245.Size = New System.Drawing.Size(77, 28)
        Me.Label245.Name = "Label245"
        Me.Label245.TabIndex = 12
        '
        'Label246
        '
        Me.Label246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label246.Location = New System.Drawing.Point(320, 34)
        Me.Label246.Size = New System.Drawing.Size(77, 28)
        Me.Label246.Name = "Label246"
        Me.Label246.TabIndex = 13
        '
        'Label247
        '
        Me.Label247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label247.Location = New System.Drawing.Point(399, 34)
        Me.Label247.Size = New System.Drawing.Size(77, 28)
        Me.Label247.Name = "Label247"
        Me.Label247.TabIndex = 14
        '
        'Label248
        '
        Me.Label248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label248.Location = New System.Drawing.Point(478, 34)
        Me.Label248.Size = New System.Drawing.Size(77, 28)
        Me.Label248.Name = "Label248"
        Me.Label248.TabIndex = 15
        '
        'Label249
        '
        Me.Label249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label249.Location = New System.Drawing.Point(557, 34)
        Me.Label249.Size = New System.Drawing.Size(77, 28)
        Me.Label249.Name = "Label249"
        Me.Label249.TabIndex = 16
        '
        'Label250
        '
        Me.Label250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label250.Location = New System.Drawing.Point(636, 34)
        Me.Label250.Size = New System.Drawing.Size(77, 28)
        Me.Label250.Name = "Label250"
        Me.Label250.TabIndex = 17
        '
        'Label251
        '
        Me.Label251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label251.Location = New System.Drawing.Point(4, 64)
        Me.Label251.Size = New System.Drawing.Size(77, 28)
        Me.Label251.Name = "Label251"
        Me.Label251.TabIndex = 18
        '
        'Label254
        '
        Me.Label254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label254.Location = New System.Drawing.Point(83, 64)
        Me.Label254.Size = New System.Drawing.Size(77, 28)
        Me.Label254.Name = "Label254"
        Me.Label254.TabIndex = 19
        '
        'Label255
        '
        Me.Label255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label255.Location = New System.Drawing.Point(162, 64)
        Me.Label255.Size = New System.Drawing.Size(77, 28)
        Me.Label255.Name = "Label255"
        Me.Label255.TabIndex = 20
        '
        'Label256
        '
        Me.Label256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label256.Location = New System.Drawing.Point(241, 64)
        Me.Label256.Size = New System.Drawing.Size(77, 28)
        Me.Label256.Name = "Label256"
        Me.Label256.TabIndex = 21
        '
        'Label257
        '
        Me.Label257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label257.Location = New System.Drawing.Point(320, 64)
        Me.Label257.Size = New System.Drawing.Size(77, 28)
        Me.Label257.Name = "Label257"
        Me.Label257.TabIndex = 22
        '
        'Label258
        '
        Me.Label258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label258.Location = New System.Drawing.Point(399, 64)
        Me.Label258.Size = New System.Drawing.Size(77, 28)
        Me.Label258.Name = "Label258"
        Me.Label258.TabIndex = 23
        '
        'Label259
        '
        Me.Label259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label259.Location = New System.Drawing.Point(478, 64)
        Me.Label259.Size = New System.Drawing.Size(77, 28)
        Me.Label259.Name = "Label259"
        Me.Label259.TabIndex = 24
        '
        'Label260
        '
        Me.Label260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label260.Location = New System.Drawing.Point(557, 64)
        Me.Label260.Size = New System.Drawing.Size(77, 28)
        Me.Label260.Name = "Label260"
        Me.Label260.TabIndex = 25
        '
        'Label261
        '
        Me.Label261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label261.Location = New System.Drawing.Point(636, 64)
        Me.Label261.Size = New System.Drawing.Size(77, 28)
        Me.Label261.Name = "Label261"
        Me.Label261.TabIndex = 26
        '
        'Label264
        '
        Me.Label264.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label264.Location = New System.Drawing.Point(4, 94)
        Me.Label264.Size = New System.Drawing.Size(77, 28)
        Me.Label264.Name = "Label264"
        Me.Label264.TabIndex = 27
        '
        'Label265
        '
        Me.Label265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label265.Location = New System.Drawing.Point(83, 94)
        Me.Label265.Size = New System.Drawing.Size(77, 28)
        Me.Label265.Name = "Label265"
        Me.Label265.TabIndex = 28
        '
        'Label266
        '
        Me.Label266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label266.Location = New System.Drawing.Point(162, 94)
        Me.Label266.Size = New System.Drawing.Size(77, 28)
        Me.Label266.Name = "Label266"
        Me.Label266.TabIndex = 29
        '
        'Label267
        '
        Me.Label267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label267.Location = New System.Drawing.Point(241, 94)
        Me.Label267.Size = New System.Drawing.Size(77, 28)
        Me.Label267.Name = "Label267"
        Me.Label267.TabIndex = 30
        '
        'Label268
        '
        Me.Label268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label268.Location = New System.Drawing.Point(320, 94)
        Me.Label268.Size = New System.Drawing.Size(77, 28)
        Me.Label268.Name = "Label268"
        Me.Label268.TabIndex = 31
        '
        'Label269
        '
        Me.Label269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label269.Location = New System.Drawing.Point(399, 94)
        Me.Label269.Size = New System.Drawing.Size(77, 28)
        Me.Label269.Name = "Label269"
        Me.Label269.TabIndex = 32
        '
        'Label270
        '
        Me.Label270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label270.Location = New System.Drawing.Point(478, 94)
        Me.Label270.Size = New System.Drawing.Size(77, 28)
        Me.Label270.Name = "Label270"
        Me.Label270.TabIndex = 33
        '
        'Label271
        '
        Me.Label271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label271.Location = New System.Drawing.Point(557, 94)
        Me.Label271.Size = New System.Drawing.Size(77, 28)
        Me.Label271.Name = "Label271"
        Me.Label271.TabIndex = 34
        '
        'TabPage5_Label274
        '
        Me.TabPage5_Label274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5_Label274.Location = New System.Drawing.Point(636, 94)
        Me.TabPage5_Label274.Size = New System.Drawing.Size(77, 28)
        Me.TabPage5_Label274.Name = "TabPage5_Label274"
        Me.TabPage5_Label274.TabIndex = 35
        '
        'TabPage5_Label275
        '
        Me.TabPage5_Label275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5_Label275.Location = New System.Drawing.Point(4, 124)
        Me.TabPage5_Label275.Size = New System.Drawing.Size(77, 28)
        Me.TabPage5_Label275.Name = "TabPage5_Label275"
        Me.TabPage5_Label275.TabIndex = 36
        '
        'TabPage5_Label276
        '
        Me.TabPage5_Label276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5_Label276.Location = New System.Drawing.Point(83, 124)
        Me.TabPage5_Label276.Size = New System.Drawing.Size(77, 28)
        Me.TabPage5_Label276.Name = "TabPage5_Label276"
        Me.TabPage5_Label276.TabIndex = 37
        '
        'TabPage5_Label277
        '
        Me.TabPage5_Label277.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5_Label277.Location = New System.Drawing.Point(162, 124)
        Me.TabPage5_Label277.Size = New System.Drawing.Size(77, 28)
        Me.TabPage5_Label277.Name = "TabPage5_Label277"
        Me.TabPage5_Label277.TabIndex = 38
        '
        'TabPage5_Label278
        '
        Me.TabPage5_Label278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5_Label278.Location = New System.Drawing.Point(241, 124)
        Me.TabPage5_Label278.Size = New System.Drawing.Size(77, 28)
        Me.TabPage5_Label278.Name = "TabPage5_Label278"
        Me.TabPage5_Label278.TabIndex = 39
        '
        'TabPage5_Label279
        '
        Me.TabPage5_Label279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5_Label279.Location = New System.Drawing.Point(320, 124)
        Me.TabPage5_Label279.Size = New System.Drawing.Size(77, 28)
        Me.TabPage5_Label279.Name = "TabPage5_Label279"
        Me.TabPage5_Label279.TabIndex = 40
        '
        'Tabpage5_Label280
        '
        Me.Tabpage5_Label280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tabpage5_Label280.Location = New System.Drawing.Point(399, 124)
        Me.Tabpage5_Label280.Size = New System.Drawing.Size(77, 28)
        Me.Tabpage5_Label280.Name = "Tabpage5_Label280"
        Me.Tabpage5_Label280.TabIndex = 41
        '
        'TabPage5_Label281
        '
        Me.TabPage5_Label281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5_Label281.Location = New System.Drawing.Point(478, 124)
        Me.TabPage5_Label281.Size = New System.Drawing.Size(77, 28)
        Me.TabPage5_Label281.Name = "TabPage5_Label281"
        Me.TabPage5_Label281.TabIndex = 42
        '
        'Label284
        '
        Me.Label284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label284.Location = New System.Drawing.Point(557, 124)
        Me.Label284.Size = New System.Drawing.Size(77, 28)
        Me.Label284.Name = "Label284"
        Me.Label284.TabIndex = 43
        '
        'Label285
        '
        Me.Label285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label285.Location = New System.Drawing.Point(636, 124)
        Me.Label285.Size = New System.Drawing.Size(77, 28)
        Me.Label285.Name = "Label285"
        Me.Label285.TabIndex = 44
        '
        'Label286
        '
        Me.Label286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label286.Location = New System.Drawing.Point(4, 154)
        Me.Label286.Size = New System.Drawing.Size(77, 28)
        Me.Label286.Name = "Label286"
        Me.Label286.TabIndex = 45
        '
        'Label287
        '
        Me.Label287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label287.Location = New System.Drawing.Point(83, 154)
        Me.Label287.Size = New System.Drawing.Size(77, 28)
        Me.Label287.Name = "Label287"
        Me.Label287.TabIndex = 46
        '
        'Label288
        '
        Me.Label288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label288.Location = New System.Drawing.Point(162, 154)
        Me.Label288.Size = New System.Drawing.Size(77, 28)
        Me.Label288.Name = "Label288"
        Me.Label288.TabIndex = 47
        '
        'Label289
        '
        Me.Label289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label289.Location = New System.Drawing.Point(241, 154)
        Me.Label289.Size = New System.Drawing.Size(77, 28)
        Me.Label289.Name = "Label289"
        Me.Label289.TabIndex = 48
        '
        'Label290
        '
        Me.Label290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label290.Location = New System.Drawing.Point(320, 154)
        Me.Label290.Size = New System.Drawing.Size(77, 28)
        Me.Label290.Name = "Label290"
        Me.Label290.TabIndex = 49
        '
        'Label291
        '
        Me.Label291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label291.Location = New System.Drawing.Point(399, 154)
        Me.Label291.Size = New System.Drawing.Size(77, 28)
        Me.Label291.Name = "Label291"
        Me.Label291.TabIndex = 50
        '
        'Label292
        '
        Me.Label292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label292.Location = New System.Drawing.Point(478, 154)
        Me.Label292.Size = New System.Drawing.Size(77, 28)
        Me.Label292.Name = "Label292"
        Me.Label292.TabIndex = 51
        '
        'Label293
        '
        Me.Label293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label293.Location = New System.Drawing.Point(557, 154)
        Me.Label293.Size = New System.Drawing.Size(77, 28)
        Me.Label293.Name = "Label293"
        Me.Label293.TabIndex = 52
        '
        'Label294
        '
        Me.Label294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label294.Location = New System.Drawing.Point(636, 154)
        Me.Label294.Size = New System.Drawing.Size(77, 28)
        Me.Label294.Name = "Label294"
        Me.Label294.TabIndex = 53
        '
        'Label295
        '
        Me.Label295.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label295.Location = New System.Drawing.Point(4, 184)
        Me.Label295.Size = New System.Drawing.Size(77, 28)
        Me.Label295.Name = "Label295"
        Me.Label295.TabIndex = 54
        '
        'Label296
        '
        Me.Label296.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label296.Location = New System.Drawing.Point(83, 184)
        Me.Label296.Size = New System.Drawing.Size(77, 28)
        Me.Label296.Name = "Label296"
        Me.Label296.TabIndex = 55
        '
        'Label297
        '
        Me.Label297.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label297.Location = New System.Drawing.Point(162, 184)
        Me.Label297.Size = New System.Drawing.Size(77, 28)
        Me.Label297.Name = "Label297"
        Me.Label297.TabIndex = 56
        '
        'Label300
        '
        Me.Label300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label300.Location = New System.Drawing.Point(241, 184)
        Me.Label300.Size = New System.Drawing.Size(77, 28)
        Me.Label300.Name = "Label300"
        Me.Label300.TabIndex = 57
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label367)
        Me.TabPage6.Controls.Add(Me.Label368)
        Me.TabPage6.Controls.Add(Me.Label304)
        Me.TabPage6.Controls.Add(Me.Label305)
        Me.TabPage6.Controls.Add(Me.Label306)
        Me.TabPage6.Controls.Add(Me.Label307)
        Me.TabPage6.Controls.Add(Me.Label308)
        Me.TabPage6.Controls.Add(Me.Label309)
        Me.TabPage6.Controls.Add(Me.Label310)
        Me.TabPage6.Controls.Add(Me.Label314)
        Me.TabPage6.Controls.Add(Me.Label315)
        Me.TabPage6.Controls.Add(Me.Label316)
        Me.TabPage6.Controls.Add(Me.Label317)
        Me.TabPage6.Controls.Add(Me.Label318)
        Me.TabPage6.Controls.Add(Me.TabPage6_Label344)
        Me.TabPage6.Controls.Add(Me.TabPage6_Label345)
        Me.TabPage6.Controls.Add(Me.TabPage6_Label346)
        Me.TabPage6.Controls.Add(Me.TabPage6_Label347)
        Me.TabPage6.Controls.Add(Me.TabPage6_Label348)
        Me.TabPage6.Controls.Add(Me.TabPage6_Label349)
        Me.TabPage6.Controls.Add(Me.TabPage6_Label350)
        Me.TabPage6.Controls.Add(Me.Label354)
        Me.TabPage6.Controls.Add(Me.Label355)
        Me.TabPage6.Controls.Add(Me.Label356)
        Me.TabPage6.Controls.Add(Me.Label357)
        Me.TabPage6.Controls.Add(Me.Label358)
        Me.TabPage6.Controls.Add(Me.Label359)
        Me.TabPage6.Controls.Add(Me.Label360)
        Me.TabPage6.Controls.Add(Me.Label361)
        Me.TabPage6.Controls.Add(Me.Label362)
        Me.TabPage6.Controls.Add(Me.Label363)
        Me.TabPage6.Controls.Add(Me.Label364)
        Me.TabPage6.Controls.Add(Me.Label365)
        Me.TabPage6.Controls.Add(Me.Label366)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Size = New System.Drawing.Size(722, 394)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label367
        '
        Me.Label367.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label367.Location = New System.Drawing.Point(4, 4)
        Me.Label367.Size = New System.Drawing.Size(77, 28)
        Me.Label367.Name = "Label367"
        Me.Label367.TabIndex = 0
        '
        'Label368
        '
        Me.Label368.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label368.Location = New System.Drawing.Point(83, 4)
        Me.Label368.Size = New System.Drawing.Size(77, 28)
        Me.Label368.Name = "Label368"
        Me.Label368.TabIndex = 1
        '
        'Label304
        '
        Me.Label304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label304.Location = New System.Drawing.Point(162, 4)
        Me.Label304.Size = New System.Drawing.Size(77, 28)
        Me.Label304.Name = "Label304"
        Me.Label304.TabIndex = 2
        '
        'Label305
        '
        Me.Label305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label305.Location = New System.Drawing.Point(241, 4)
        Me.Label305.Size = New System.Drawing.Size(77, 28)
        Me.Label305.Name = "Label305"
        Me.Label305.TabIndex = 3
        '
        'Label306
        '
        Me.Label306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label306.Location = New System.Drawing.Point(320, 4)
        Me.Label306.Size = New System.Drawing.Size(77, 28)
        Me.Label306.Name = "Label306"
        Me.Label306.TabIndex = 4
        '
        'Label307
        '
        Me.Label307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label307.Location = New System.Drawing.Point(399, 4)
        Me.Label307.Size = New System.Drawing.Size(77, 28)
        Me.Label307.Name = "Label307"
        Me.Label307.TabIndex = 5
        '
        'Label308
        '
        Me.Label308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label308.Location = New System.Drawing.Point(478, 4)
        Me.Label308.Size = New System.Drawing.Size(77, 28)
        Me.Label308.Name = "Label308"
        Me.Label308.TabIndex = 6
        '
        'Label309
        '
        Me.Label309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label309.Location = New System.Drawing.Point(557, 4)
        Me.Label309.Size = New System.Drawing.Size(77, 28)
        Me.Label309.Name = "Label309"
        Me.Label309.TabIndex = 7
        '
        'Label310
        '
        Me.Label310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label310.Location = New System.Drawing.Point(636, 4)
        Me.Label310.Size = New System.Drawing.Size(77, 28)
        Me.Label310.Name = "Label310"
        Me.Label310.TabIndex = 8
        '
        'Label314
        '
        Me.Label314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label314.Location = New System.Drawing.Point(4, 34)
        Me.Label314.Size = New System.Drawing.Size(77, 28)
        Me.Label314.Name = "Label314"
        Me.Label314.TabIndex = 9
        '
        'Label315
        '
        Me.Label315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label315.Location = New System.Drawing.Point(83, 34)
        Me.Label315.Size = New System.Drawing.Size(77, 28)
        Me.Label315.Name = "Label315"
        Me.Label315.TabIndex = 10
        '
        'Label316
        '
        Me.Label316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label316.Location = New System.Drawing.Point(162, 34)
        Me.Label316.Size = New System.Drawing.Size(77, 28)
        Me.Label316.Name = "Label316"
        Me.Label316.TabIndex = 11
        '
        'Label317
        '
        Me.Label317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label317.Location = New System.Drawing.Point(241, 34)
        Me.Label317.Size = New System.Drawing.Size(77, 28)
        Me.Label317.Name = "Label317"
        Me.Label317.TabIndex = 12
        '
        'Label318
        '
        Me.Label318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label318.Location = New System.Drawing.Point(320, 34)
        Me.Label318.Size = New System.Drawing.Size(77, 28)
        Me.Label318.Name = "Label318"
        Me.Label318.TabIndex = 13
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Leveranstillstånd"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Leveranstillstånd"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(137, 32)
        Me.Label103.Size = New System.Drawing.Size(62, 22)
        Me.Label103.Name = "Label103"
        Me.Label103.TabIndex = 0
        '
        'Label73
        '
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Location = New System.Drawing.Point(222, 841)
        Me.Label73.Size = New System.Drawing.Size(60, 20)
        Me.Label73.Name = "Label73"
        Me.Label73.TabIndex = 236
        Me.Label73.Text = "Max°"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox166
        '
        Me.TextBox166.Location = New System.Drawing.Point(160, 841)
        Me.TextBox166.Size = New System.Drawing.Size(62, 20)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.TabIndex = 237
        '
        'Label72
        '
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Location = New System.Drawing.Point(110, 841)
        Me.Label72.Size = New System.Drawing.Size(50, 20)
        Me.Label72.Name = "Label72"
        Me.Label72.TabIndex = 238
        Me.Label72.Text = "Min°"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox165
        '
        Me.TextBox165.Location = New System.Drawing.Point(50, 841)
        Me.TextBox165.Size = New System.Drawing.Size(60, 20)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.TabIndex = 239
        '
        'Label71
        '
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.Location = New System.Drawing.Point(10, 841)
        Me.Label71.Size = New System.Drawing.Size(40, 20)
        Me.Label71.Name = "Label71"
        Me.Label71.TabIndex = 240
        Me.Label71.Text = "PWHT"
        '
        'TextBox164
        '
        Me.TextBox164.Location = New System.Drawing.Point(445, 821)
        Me.TextBox164.Size = New System.Drawing.Size(280, 20)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.TabIndex = 241
        '
        'Label70
        '
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Location = New System.Drawing.Point(390, 821)
        Me.Label70.Size = New System.Drawing.Size(55, 20)
        Me.Label70.Name = "Label70"
        Me.Label70.TabIndex = 242
        Me.Label70.Text = "Metod"
        '
        'TextBox163
        '
        Me.TextBox163.Location = New System.Drawing.Point(130, 821)
        Me.TextBox163.Size = New System.Drawing.Size(260, 20)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.TabIndex = 243
        '
        'Label69
        '
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Location = New System.Drawing.Point(10, 821)
        Me.Label69.Size = New System.Drawing.Size(120, 20)
        Me.Label69.Name = "Label69"
        Me.Label69.TabIndex = 244
        Me.Label69.Text = "Värmebehandling"
        '
        'TextBox162
        '
        Me.TextBox162.Location = New System.Drawing.Point(680, 801)
        Me.TextBox162.Size = New System.Drawing.Size(45, 20)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.TabIndex = 245
        '
        'TextBox161
        '
        Me.TextBox161.Location = New System.Drawing.Point(635, 801)
        Me.TextBox161.Size = New System.Drawing.Size(45, 20)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.TabIndex = 246
        '
        'TextBox160
        '
        Me.TextBox160.Location = New System.Drawing.Point(595, 801)
        Me.TextBox160.Size = New System.Drawing.Size(40, 20)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.TabIndex = 247
        '
        'TextBox159
        '
        Me.TextBox159.Location = New System.Drawing.Point(545, 801)
        Me.TextBox159.Size = New System.Drawing.Size(50, 20)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.TabIndex = 248
        '
        'TextBox158
        '
        Me.TextBox158.Location = New System.Drawing.Point(495, 801)
        Me.TextBox158.Size = New System.Drawing.Size(50, 20)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.TabIndex = 249
        '
        'TextBox157
        '
        Me.TextBox157.Location = New System.Drawing.Point(440, 801)
        Me.TextBox157.Size = New System.Drawing.Size(55, 20)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.TabIndex = 250
        '
        'TextBox156
        '
        Me.TextBox156.Location = New System.Drawing.Point(395, 801)
        Me.TextBox156.Size = New System.Drawing.Size(45, 20)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.TabIndex = 251
        '
        'TextBox155
        '
        Me.TextBox155.Location = New System.Drawing.Point(350, 801)
        Me.TextBox155.Size = New System.Drawing.Size(45, 20)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.TabIndex = 252
        '
        'TextBox154
        '
        Me.TextBox154.Location = New System.Drawing.Point(305, 801)
        Me.TextBox154.Size = New System.Drawing.Size(45, 20)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.TabIndex = 253
        '
        'TextBox153
        '
        Me.TextBox153.Location = New System.Drawing.Point(260, 801)
        Me.TextBox153.Size = New System.Drawing.Size(45, 20)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.TabIndex = 254
        '
        'TextBox152
        '
        Me.TextBox152.Location = New System.Drawing.Point(220, 801)
        Me.TextBox152.Size = New System.Drawing.Size(40, 20)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.TabIndex = 255
        '
        'TextBox151
        '
        Me.TextBox151.Location = New System.Drawing.Point(180, 801)
        Me.TextBox151.Size = New System.Drawing.Size(40, 20)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.TabIndex = 256
        '
        'TextBox149
        '
        Me.TextBox149.Location = New System.Drawing.Point(90, 801)
        Me.TextBox149.Size = New System.Drawing.Size(45, 20)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.TabIndex = 257
        '
        'TextBox148
        '
        Me.TextBox148.Location = New System.Drawing.Point(65, 801)
        Me.TextBox148.Size = New System.Drawing.Size(25, 20)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.TabIndex = 258
        '
        'TextBox147
        '
        Me.TextBox147.Location = New System.Drawing.Point(10, 801)
        Me.TextBox147.Size = New System.Drawing.Size(55, 20)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.TabIndex = 259
        '
        'TextBox146
        '
        Me.TextBox146.Location = New System.Drawing.Point(680, 781)
        Me.TextBox146.Size = New System.Drawing.Size(45, 20)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.TabIndex = 260
        '
        'TextBox145
        '
        Me.TextBox145.Location = New System.Drawing.Point(635, 781)
        Me.TextBox145.Size = New System.Drawing.Size(45, 20)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.TabIndex = 261
        '
        'TextBox144
        '
        Me.TextBox144.Location = New System.Drawing.Point(595, 781)
        Me.TextBox144.Size = New System.Drawing.Size(40, 20)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.TabIndex = 262
        '
        'TextBox143
        '
        Me.TextBox143.Location = New System.Drawing.Point(545, 781)
        Me.TextBox143.Size = New System.Drawing.Size(50, 20)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.TabIndex = 263
        '
        'TextBox142
        '
        Me.TextBox142.Location = New System.Drawing.Point(495, 781)
        Me.TextBox142.Size = New System.Drawing.Size(50, 20)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.TabIndex = 264
        '
        'TextBox141
        '
        Me.TextBox141.Location = New System.Drawing.Point(440, 781)
        Me.TextBox141.Size = New System.Drawing.Size(55, 20)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.TabIndex = 265
        '
        'TextBox140
        '
        Me.TextBox140.Location = New System.Drawing.Point(395, 781)
        Me.TextBox140.Size = New System.Drawing.Size(45, 20)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.TabIndex = 266
        '
        'TextBox139
        '
        Me.TextBox139.Location = New System.Drawing.Point(350, 781)
        Me.TextBox139.Size = New System.Drawing.Size(45, 20)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.TabIndex = 267
        '
        'TextBox138
        '
        Me.TextBox138.Location = New System.Drawing.Point(305, 781)
        Me.TextBox138.Size = New System.Drawing.Size(45, 20)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.TabIndex = 268
        '
        'TextBox137
        '
        Me.TextBox137.Location = New System.Drawing.Point(260, 781)
        Me.TextBox137.Size = New System.Drawing.Size(45, 20)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.TabIndex = 269
        '
        'TextBox136
        '
        Me.TextBox136.Location = New System.Drawing.Point(220, 781)
        Me.TextBox136.Size = New System.Drawing.Size(40, 20)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.TabIndex = 270
        '
        'TextBox135
        '
        Me.TextBox135.Location = New System.Drawing.Point(180, 781)
        Me.TextBox135.Size = New System.Drawing.Size(40, 20)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.TabIndex = 271
        '
        'TextBox133
        '
        Me.TextBox133.Location = New System.Drawing.Point(90, 781)
        Me.TextBox133.Size = New System.Drawing.Size(45, 20)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.TabIndex = 272
        '
        'TextBox132
        '
        Me.TextBox132.Location = New System.Drawing.Point(65, 781)
        Me.TextBox132.Size = New System.Drawing.Size(25, 20)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.TabIndex = 273
        '
        'TextBox131
        '
        Me.TextBox131.Location = New System.Drawing.Point(10, 781)
        Me.TextBox131.Size = New System.Drawing.Size(55, 20)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.TabIndex = 274
        '
        'TextBox130
        '
        Me.TextBox130.Location = New System.Drawing.Point(680, 761)
        Me.TextBox130.Size = New System.Drawing.Size(45, 20)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.TabIndex = 275
        '
        'TextBox129
        '
        Me.TextBox129.Location = New System.Drawing.Point(635, 761)
        Me.TextBox129.Size = New System.Drawing.Size(45, 20)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.TabIndex = 276
        '
        'TextBox128
        '
        Me.TextBox128.Location = New System.Drawing.Point(595, 761)
        Me.TextBox128.Size = New System.Drawing.Size(40, 20)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.TabIndex = 277
        '
        'TextBox127
        '
        Me.TextBox127.Location = New System.Drawing.Point(545, 761)
        Me.TextBox127.Size = New System.Drawing.Size(50, 20)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.TabIndex = 278
        '
        'TextBox126
        '
        Me.TextBox126.Location = New System.Drawing.Point(495, 761)
        Me.TextBox126.Size = New System.Drawing.Size(50, 20)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.TabIndex = 279
        '
        'TextBox125
        '
        Me.TextBox125.Location = New System.Drawing.Point(440, 761)
        Me.TextBox125.Size = New System.Drawing.Size(55, 20)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.TabIndex = 280
        '
        'TextBox124
        '
        Me.TextBox124.Location = New System.Drawing.Point(395, 761)
        Me.TextBox124.Size = New System.Drawing.Size(45, 20)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.TabIndex = 281
        '
        'TextBox123
        '
        Me.TextBox123.Location = New System.Drawing.Point(350, 761)
        Me.TextBox123.Size = New System.Drawing.Size(45, 20)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.TabIndex = 282
        '
        'TextBox122
        '
        Me.TextBox122.Location = New System.Drawing.Point(305, 761)
        Me.TextBox122.Size = New System.Drawing.Size(45, 20)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.TabIndex = 283
        '
        'TextBox121
        '
        Me.TextBox121.Location = New System.Drawing.Point(260, 761)
        Me.TextBox121.Size = New System.Drawing.Size(45, 20)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.TabIndex = 284
        '
        'TextBox120
        '
        Me.TextBox120.Location = New System.Drawing.Point(220, 761)
        Me.TextBox120.Size = New System.Drawing.Size(40, 20)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.TabIndex = 285
        '
        'TextBox119
        '
        Me.TextBox119.Location = New System.Drawing.Point(180, 761)
        Me.TextBox119.Size = New System.Drawing.Size(40, 20)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.TabIndex = 286
        '
        'TextBox117
        '
        Me.TextBox117.Location = New System.Drawing.Point(90, 761)
        Me.TextBox117.Size = New System.Drawing.Size(45, 20)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.TabIndex = 287
        '
        'TextBox116
        '
        Me.TextBox116.Location = New System.Drawing.Point(65, 761)
        Me.TextBox116.Size = New System.Drawing.Size(25, 20)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.TabIndex = 288
        '
        'TextBox115
        '
        Me.TextBox115.Location = New System.Drawing.Point(10, 761)
        Me.TextBox115.Size = New System.Drawing.Size(55, 20)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.TabIndex = 289
        '
        'TextBox114
        '
        Me.TextBox114.Location = New System.Drawing.Point(680, 741)
        Me.TextBox114.Size = New System.Drawing.Size(45, 20)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.TabIndex = 290
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(635, 741)
        Me.TextBox113.Size = New System.Drawing.Size(45, 20)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.TabIndex = 291
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(595, 741)
        Me.TextBox112.Size = New System.Drawing.Size(40, 20)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.TabIndex = 292
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(545, 741)
        Me.TextBox111.Size = New System.Drawing.Size(50, 20)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.TabIndex = 293
        '
        'TextBox110
        '
        Me.TextBox110.Location = New System.Drawing.Point(495, 741)
        Me.TextBox110.Size = New System.Drawing.Size(50, 20)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.TabIndex = 294
        '
        'TextBox109
        '
        Me.TextBox109.Location = New System.Drawing.Point(440, 741)
        Me.TextBox109.Size = New System.Drawing.Size(55, 20)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.TabIndex = 295
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(395, 741)
        Me.TextBox108.Size = New System.Drawing.Size(45, 20)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.TabIndex = 296
        '
        'TextBox107
        '
        Me.TextBox107.Location = New System.Drawing.Point(350, 741)
        Me.TextBox107.Size = New System.Drawing.Size(45, 20)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.TabIndex = 297
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(305, 741)
        Me.TextBox106.Size = New System.Drawing.Size(45, 20)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.TabIndex = 298
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(260, 741)
        Me.TextBox105.Size = New System.Drawing.Size(45, 20)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.TabIndex = 299
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(220, 741)
        Me.TextBox104.Size = New System.Drawing.Size(40, 20)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.TabIndex = 300
        '
        'TextBox103
        '
        Me.TextBox103.Location = New System.Drawing.Point(180, 741)
        Me.TextBox103.Size = New System.Drawing.Size(40, 20)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.TabIndex = 301
        '
        'TextBox101
        '
        Me.TextBox101.Location = New System.Drawing.Point(90, 741)
        Me.TextBox101.Size = New System.Drawing.Size(45, 20)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.TabIndex = 302
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(65, 741)
        Me.TextBox100.Size = New System.Drawing.Size(25, 20)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.TabIndex = 303
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(10, 741)
        Me.TextBox99.Size = New System.Drawing.Size(55, 20)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.TabIndex = 304
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(680, 721)
        Me.TextBox98.Size = New System.Drawing.Size(45, 20)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.TabIndex = 305
        '
        'TextBox179
        '
        Me.TextBox179.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FogberedningBindingSource, "Fogberedning", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox179.Location = New System.Drawing.Point(125, 286)
        Me.TextBox179.Size = New System.Drawing.Size(225, 20)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.TabIndex = 306
        '
        'TextBox178
        '
        Me.TextBox178.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FogtypBindingSource, "Fogtyp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox178.Location = New System.Drawing.Point(125, 266)
        Me.TextBox178.Size = New System.Drawing.Size(225, 20)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.TabIndex = 307
        '
        'TextBox177
        '
        Me.TextBox177.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PendlingBindingSource, "Pendling", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox177.Location = New System.Drawing.Point(125, 246)
        Me.TextBox177.Size = New System.Drawing.Size(225, 20)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.TabIndex = 308
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(280, 226)
        Me.Button2.Size = New System.Drawing.Size(70, 20)
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 309
        Me.Button2.Text = "Spara"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(280, 206)
        Me.Button1.Size = New System.Drawing.Size(70, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 310
        Me.Button1.Text = "Spara"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox176
        '
        Me.TextBox176.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SvetslägeBindingSource, "Svetsläge", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox176.Location = New System.Drawing.Point(125, 226)
        Me.TextBox176.Size = New System.Drawing.Size(225, 20)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.TabIndex = 311
        '
        'TextBox17
        '
        Me.TextBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RörBindingSource, "Rör", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox17.Location = New System.Drawing.Point(125, 206)
        Me.TextBox17.Size = New System.Drawing.Size(225, 20)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.TabIndex = 312
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDocument1
        '
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(280, 165)
        Me.Button14.Size = New System.Drawing.Size(70, 21)
        Me.Button14.Name = "Button14"
        Me.Button14.TabIndex = 313
        Me.Button14.Text = "Gas1"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'TextBox13
        '
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Skyddsgaser1BindingSource, "Skyddsgaser1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox13.Location = New System.Drawing.Point(125, 165)
        Me.TextBox13.Size = New System.Drawing.Size(225, 21)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.TabIndex = 314
        '
        'ComboBox22
        '
        Me.ComboBox22.DataSource = Me.Plasma_gasBindingSource
        Me.ComboBox22.DisplayMember = "Plasma_gas"
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Location = New System.Drawing.Point(459, 186)
        Me.ComboBox22.Size = New System.Drawing.Size(210, 20)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.TabIndex = 315
        '
        'ComboBox21
        '
        Me.ComboBox21.DataSource = Me.Rotskyddsgas1BindingSource
        Me.ComboBox21.DisplayMember = "Rotskyddsgas1"
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Location = New System.Drawing.Point(125, 186)
        Me.ComboBox21.Size = New System.Drawing.Size(225, 20)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.TabIndex = 316
        '
        'ComboBox20
        '
        Me.ComboBox20.DataSource = Me.Skyddsgaser2BindingSource
        Me.ComboBox20.DisplayMember = "Skyddsgaser2"
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Location = New System.Drawing.Point(350, 165)
        Me.ComboBox20.Size = New System.Drawing.Size(221, 21)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.TabIndex = 317
        '
        'ComboBox19
        '
        Me.ComboBox19.DataSource = Me.Skyddsgaser1BindingSource
        Me.ComboBox19.DisplayMember = "Skyddsgaser1"
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Location = New System.Drawing.Point(125, 165)
        Me.ComboBox19.Size = New System.Drawing.Size(225, 21)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.TabIndex = 318
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(280, 186)
        Me.Button15.Size = New System.Drawing.Size(70, 20)
        Me.Button15.Name = "Button15"
        Me.Button15.TabIndex = 319
        Me.Button15.Text = "Spara"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Rotskyddsgas1BindingSource, "Rotskyddsgas1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Location = New System.Drawing.Point(125, 186)
        Me.TextBox1.Size = New System.Drawing.Size(225, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.TabIndex = 320
        '
        '_Databas_RENSALIXDataSet
        '
        Me._Databas_RENSALIXDataSet.DataSetName = "_Databas_RENSALIXDataSet"
        Me._Databas_RENSALIXDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'En_tvåsidigBindingSource
        '
        Me.En_tvåsidigBindingSource.DataMember = "En_tvåsidig"
        Me.En_tvåsidigBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'En_tvåsidigTableAdapter
        '
        Me.En_tvåsidigTableAdapter.ClearBeforeFill = True
        '
        'FogberedningBindingSource
        '
        Me.FogberedningBindingSource.DataMember = "Fogberedning"
        Me.FogberedningBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'FogberedningTableAdapter
        '
        Me.FogberedningTableAdapter.ClearBeforeFill = True
        '
        'FogtypBindingSource
        '
        Me.FogtypBindingSource.DataMember = "Fogtyp"
        Me.FogtypBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'FogtypTableAdapter
        '
        Me.FogtypTableAdapter.ClearBeforeFill = True
        '
        'GashylsaBindingSource
        '
        Me.GashylsaBindingSource.DataMember = "Gashylsa"
        Me.GashylsaBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'GashylsaTableAdapter
        '
        Me.GashylsaTableAdapter.ClearBeforeFill = True
        '
        'HäftningBindingSource
        '
        Me.HäftningBindingSource.DataMember = "Häftning"
        Me.HäftningBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'HäftningTableAdapter
        '
        Me.HäftningTableAdapter.ClearBeforeFill = True
        '
        'Mejsling_rotBindingSource
        '
        Me.Mejsling_rotBindingSource.DataMember = "Mejsling_rot"
        Me.Mejsling_rotBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'Mejsling_rotTableAdapter
        '
        Me.Mejsling_rotTableAdapter.ClearBeforeFill = True
        '
        'PendlingBindingSource
        '
        Me.PendlingBindingSource.DataMember = "Pendling"
        Me.PendlingBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'PendlingTableAdapter
        '
        Me.PendlingTableAdapter.ClearBeforeFill = True
        '
        'Plasma_gasBindingSource
        '
        Me.Plasma_gasBindingSource.DataMember = "Plasma_gas"
        Me.Plasma_gasBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'Plasma_gasTableAdapter
        '
        Me.Plasma_gasTableAdapter.ClearBeforeFill = True
        '
        'RengöringBindingSource
        '
        Me.RengöringBindingSource.DataMember = "Rengöring"
        Me.RengöringBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'RengöringTableAdapter
        '
        Me.RengöringTableAdapter.ClearBeforeFill = True
        '
        'Rotskyddsgas1BindingSource
        '
        Me.Rotskyddsgas1BindingSource.DataMember = "Rotskyddsgas1"
        Me.Rotskyddsgas1BindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'Rotskyddsgas1TableAdapter
        '
        Me.Rotskyddsgas1TableAdapter.ClearBeforeFill = True
        '
        'RotstödBindingSource
        '
        Me.RotstödBindingSource.DataMember = "Rotstöd"
        Me.RotstödBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'RotstödTableAdapter
        '
        Me.RotstödTableAdapter.ClearBeforeFill = True
        '
        'RörBindingSource
        '
        Me.RörBindingSource.DataMember = "Rör"
        Me.RörBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'RörTableAdapter
        '
        Me.RörTableAdapter.ClearBeforeFill = True
        '
        'Skyddsgaser1BindingSource
        '
        Me.Skyddsgaser1BindingSource.DataMember = "Skyddsgaser1"
        Me.Skyddsgaser1BindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'Skyddsgaser1TableAdapter
        '
        Me.Skyddsgaser1TableAdapter.ClearBeforeFill = True
        '
        'Skyddsgaser2BindingSource
        '
        Me.Skyddsgaser2BindingSource.DataMember = "Skyddsgaser2"
        Me.Skyddsgaser2BindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'Skyddsgaser2TableAdapter
        '
        Me.Skyddsgaser2TableAdapter.ClearBeforeFill = True
        '
        'StandardBindingSource
        '
        Me.StandardBindingSource.DataMember = "Standard"
        Me.StandardBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'StandardTableAdapter
        '
        Me.StandardTableAdapter.ClearBeforeFill = True
        '
        'SvetslägeBindingSource
        '
        Me.SvetslägeBindingSource.DataMember = "Svetsläge"
        Me.SvetslägeBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'SvetslägeTableAdapter
        '
        Me.SvetslägeTableAdapter.ClearBeforeFill = True
        '
        'WolframBindingSource
        '
        Me.WolframBindingSource.DataMember = "Wolfram"
        Me.WolframBindingSource.DataSource = Me._Databas_RENSALIXDataSet
        '
        'WolframTableAdapter
        '
        Me.WolframTableAdapter.ClearBeforeFill = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(501, 165)
        Me.Button16.Size = New System.Drawing.Size(70, 21)
        Me.Button16.Name = "Button16"
        Me.Button16.TabIndex = 321
        Me.Button16.Text = "Gas2"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'TextBox14
        '
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Skyddsgaser2BindingSource, "Skyddsgaser2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox14.Location = New System.Drawing.Point(350, 165)
        Me.TextBox14.Size = New System.Drawing.Size(221, 21)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.TabIndex = 322
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(599, 186)
        Me.Button17.Size = New System.Drawing.Size(70, 20)
        Me.Button17.Name = "Button17"
        Me.Button17.TabIndex = 323
        Me.Button17.Text = "Spara"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Plasma_gasBindingSource, "Plasma_gas", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox15.Location = New System.Drawing.Point(459, 186)
        Me.TextBox15.Size = New System.Drawing.Size(210, 20)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.TabIndex = 324
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(6, 148)
        Me.Button21.Size = New System.Drawing.Size(94, 23)
        Me.Button21.Name = "Button21"
        Me.Button21.TabIndex = 0
        Me.Button21.Text = "Centrera"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(104, 122)
        Me.Button20.Size = New System.Drawing.Size(94, 23)
        Me.Button20.Name = "Button20"
        Me.Button20.TabIndex = 1
        Me.Button20.Text = "Zoom"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(104, 148)
        Me.Button22.Size = New System.Drawing.Size(94, 23)
        Me.Button22.Name = "Button22"
        Me.Button22.TabIndex = 2
        Me.Button22.Text = "Rotera"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'FontDialog1
        '
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton3, Me.ToolStripDropDownButton6, Me.ToolStripSeparator1, Me.ToolStripDropDownButton7, Me.ToolStripDropDownButton8, Me.ToolStripSeparator2, Me.ToolStripDropDownButton5, Me.ToolStripDropDownButton10, Me.ToolStripDropDownButton9, Me.ToolStripSeparator7, Me.ToolStripDropDownButton1, Me.ToolStripDropDownButton2, Me.ToolStripDropDownButton14, Me.Skriv_av_wpqr, Me.ToolStripSeparator8, Me.btb_Open_EN_grundmat, Me.ToolStripSeparator23, Me.btn_Open_Asme_grundmat, Me.ToolStripSeparator24, Me.btn_Open_tillsats, Me.ToolStripSeparator33, Me.Förslag_tillsats, Me.ToolStripSeparator9, Me.ToolStripButton12, Me.ToolStripSeparator10, Me.ToolStripButton1, Me.ToolStripSeparator11, Me.ToolStripButton2, Me.ToolStripSeparator12, Me.ToolStripButton11})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1760, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(63, 22)
        Me.ToolStripButton11.Text = "Avsluta"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(91, 22)
        Me.ToolStripButton12.Text = "Spara skiss"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'Label1A
        '
        Me.Label1A.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1A.Location = New System.Drawing.Point(1000, 40)
        Me.Label1A.Size = New System.Drawing.Size(600, 30)
        Me.Label1A.Name = "Label1A"
        Me.Label1A.TabIndex = 4
        Me.Label1A.Text = "Svetsdatablad (WPS)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Vfog1)
        Me.GroupBox1.Controls.Add(Me.ComboBox25R)
        Me.GroupBox1.Controls.Add(Me.ComboBox24R)
        Me.GroupBox1.Controls.Add(Me.TextBox202R)
        Me.GroupBox1.Controls.Add(Me.TextBox201R)
        Me.GroupBox1.Controls.Add(Me.TextBox200R)
        Me.GroupBox1.Controls.Add(Me.TextBox199R)
        Me.GroupBox1.Controls.Add(Me.Label108)
        Me.GroupBox1.Controls.Add(Me.Label106)
        Me.GroupBox1.Controls.Add(Me.Label105)
        Me.GroupBox1.Controls.Add(Me.Label104)
        Me.GroupBox1.Controls.Add(Me.TextBox203R)
        Me.GroupBox1.Controls.Add(Me.TextBox215R)
        Me.GroupBox1.Controls.Add(Me.Label107)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.N_funktion1)
        Me.GroupBox1.Controls.Add(Me.Label127)
        Me.GroupBox1.Controls.Add(Me.ComboBox23R)
        Me.GroupBox1.Controls.Add(Me.Vfog3)
        Me.GroupBox1.Controls.Add(Me.Vfog2)
        Me.GroupBox1.Controls.Add(Me.Button50)
        Me.GroupBox1.Controls.Add(Me.CheckBox7)
        Me.GroupBox1.Location = New System.Drawing.Point(1000, 399)
        Me.GroupBox1.Size = New System.Drawing.Size(420, 280)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "V-fog"
        Me.GroupBox1.Visible = False
        '
        'ComboBox23R
        '
        Me.ComboBox23R.FormattingEnabled = True
        Me.ComboBox23R.Items.AddRange(New Object() {"18", "20", "25", "30", "35", "40"})
        Me.ComboBox23R.Location = New System.Drawing.Point(144, 20)
        Me.ComboBox23R.Size = New System.Drawing.Size(132, 23)
        Me.ComboBox23R.Name = "ComboBox23R"
        Me.ComboBox23R.TabIndex = 20
        '
        'Vfog3
        '
        Me.Vfog3.Location = New System.Drawing.Point(208, 240)
        Me.Vfog3.Size = New System.Drawing.Size(96, 26)
        Me.Vfog3.Name = "Vfog3"
        Me.Vfog3.TabIndex = 21
        Me.Vfog3.Text = "V-fog 3"
        Me.Vfog3.UseVisualStyleBackColor = True
        '
        'Vfog2
        '
        Me.Vfog2.Location = New System.Drawing.Point(108, 240)
        Me.Vfog2.Size = New System.Drawing.Size(96, 26)
        Me.Vfog2.Name = "Vfog2"
        Me.Vfog2.TabIndex = 22
        Me.Vfog2.Text = "V-fog 2"
        Me.Vfog2.UseVisualStyleBackColor = True
        '
        'ColorDialog1
        '
        '
        'EventLog1
        '
        Me.EventLog1.SynchronizingObject = Me
    End Sub

End Class
