Partial Class WPS
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabPage3_Lab36 As System.Windows.Forms.Label
    Friend WithEvents TabPage3_Lab35 As System.Windows.Forms.Label
    Friend WithEvents TabPage3_Lab34 As System.Windows.Forms.Label
    Friend WithEvents TabPage3_Lab33 As System.Windows.Forms.Label
    Friend WithEvents TabPage3_Lab32 As System.Windows.Forms.Label
    Friend WithEvents Lab70 As System.Windows.Forms.Label
    Friend WithEvents Lab69 As System.Windows.Forms.Label
    Friend WithEvents Lab68 As System.Windows.Forms.Label
    Friend WithEvents Lab67 As System.Windows.Forms.Label
    Friend WithEvents Lab66 As System.Windows.Forms.Label
    Friend WithEvents Lab65 As System.Windows.Forms.Label
    Friend WithEvents Lab64 As System.Windows.Forms.Label
    Friend WithEvents Lab63 As System.Windows.Forms.Label
    Friend WithEvents Lab62 As System.Windows.Forms.Label
    Friend WithEvents Lab61 As System.Windows.Forms.Label
    Friend WithEvents Lab80 As System.Windows.Forms.Label
    Friend WithEvents Lab79 As System.Windows.Forms.Label
    Friend WithEvents Lab78 As System.Windows.Forms.Label
    Friend WithEvents Lab77 As System.Windows.Forms.Label
    Friend WithEvents Lab76 As System.Windows.Forms.Label
    Friend WithEvents Lab75 As System.Windows.Forms.Label
    Friend WithEvents Lab74 As System.Windows.Forms.Label
    Friend WithEvents Lab73 As System.Windows.Forms.Label
    Friend WithEvents Lab72 As System.Windows.Forms.Label
    Friend WithEvents Lab71 As System.Windows.Forms.Label
    Friend WithEvents Lab90 As System.Windows.Forms.Label
    Friend WithEvents Lab89 As System.Windows.Forms.Label
    Friend WithEvents Lab88 As System.Windows.Forms.Label
    Friend WithEvents Lab87 As System.Windows.Forms.Label
    Friend WithEvents Lab86 As System.Windows.Forms.Label
    Friend WithEvents Lab85 As System.Windows.Forms.Label
    Friend WithEvents Lab84 As System.Windows.Forms.Label
    Friend WithEvents Lab83 As System.Windows.Forms.Label
    Friend WithEvents Lab82 As System.Windows.Forms.Label
    Friend WithEvents Lab81 As System.Windows.Forms.Label
    Friend WithEvents Lab101 As System.Windows.Forms.Label
    Friend WithEvents Lab100 As System.Windows.Forms.Label
    Friend WithEvents Lab99 As System.Windows.Forms.Label
    Friend WithEvents Lab98 As System.Windows.Forms.Label
    Friend WithEvents Lab97 As System.Windows.Forms.Label
    Friend WithEvents Lab96 As System.Windows.Forms.Label
    Friend WithEvents Lab95 As System.Windows.Forms.Label
    Friend WithEvents Lab94 As System.Windows.Forms.Label
    Friend WithEvents Lab93 As System.Windows.Forms.Label
    Friend WithEvents Lab92 As System.Windows.Forms.Label
    Friend WithEvents Lab91 As System.Windows.Forms.Label
    Friend WithEvents Lab123 As System.Windows.Forms.Label
    Friend WithEvents Lab122 As System.Windows.Forms.Label
    Friend WithEvents Lab121 As System.Windows.Forms.Label
    Friend WithEvents Lab120 As System.Windows.Forms.Label
    Friend WithEvents Lab119 As System.Windows.Forms.Label
    Friend WithEvents Lab118 As System.Windows.Forms.Label
    Friend WithEvents Lab117 As System.Windows.Forms.Label
    Friend WithEvents Lab116 As System.Windows.Forms.Label
    Friend WithEvents Lab115 As System.Windows.Forms.Label
    Friend WithEvents Lab114 As System.Windows.Forms.Label
    Friend WithEvents Lab113 As System.Windows.Forms.Label
    Friend WithEvents Lab112 As System.Windows.Forms.Label
    Friend WithEvents Lab111 As System.Windows.Forms.Label
    Friend WithEvents Lab110 As System.Windows.Forms.Label
    Friend WithEvents Lab109 As System.Windows.Forms.Label
    Friend WithEvents Lab108 As System.Windows.Forms.Label
    Friend WithEvents Lab107 As System.Windows.Forms.Label
    Friend WithEvents Lab106 As System.Windows.Forms.Label
    Friend WithEvents Lab105 As System.Windows.Forms.Label
    Friend WithEvents Lab104 As System.Windows.Forms.Label
    Friend WithEvents Lab103 As System.Windows.Forms.Label
    Friend WithEvents Lab102 As System.Windows.Forms.Label
    Friend WithEvents Mat_Nr1 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label244A As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents TabPage4_Label220 As System.Windows.Forms.Label
    Friend WithEvents TabPage4_Label219 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Label384)
        Me.TabPage9.Controls.Add(Me.Label380)
        Me.TabPage9.Controls.Add(Me.Label381)
        Me.TabPage9.Controls.Add(Me.Label382)
        Me.TabPage9.Controls.Add(Me.Label383)
        Me.TabPage9.Controls.Add(Me.Label172)
        Me.TabPage9.Controls.Add(Me.Label181)
        Me.TabPage9.Controls.Add(Me.Label182)
        Me.TabPage9.Controls.Add(Me.Label191)
        Me.TabPage9.Controls.Add(Me.Label192)
        Me.TabPage9.Controls.Add(Me.Label206)
        Me.TabPage9.Controls.Add(Me.Label207)
        Me.TabPage9.Controls.Add(Me.Label211)
        Me.TabPage9.Controls.Add(Me.Label212)
        Me.TabPage9.Controls.Add(Me.Label221)
        Me.TabPage9.Controls.Add(Me.Label222)
        Me.TabPage9.Controls.Add(Me.Label242)
        Me.TabPage9.Controls.Add(Me.Label243)
        Me.TabPage9.Controls.Add(Me.Label252)
        Me.TabPage9.Controls.Add(Me.Label253)
        Me.TabPage9.Controls.Add(Me.Label262)
        Me.TabPage9.Controls.Add(Me.Label263)
        Me.TabPage9.Controls.Add(Me.Label272)
        Me.TabPage9.Controls.Add(Me.Label273)
        Me.TabPage9.Controls.Add(Me.Label282)
        Me.TabPage9.Controls.Add(Me.Label283)
        Me.TabPage9.Controls.Add(Me.Label311)
        Me.TabPage9.Controls.Add(Me.Label312)
        Me.TabPage9.Controls.Add(Me.Label313)
        Me.TabPage9.Controls.Add(Me.Label321)
        Me.TabPage9.Controls.Add(Me.Label322)
        Me.TabPage9.Controls.Add(Me.Label323)
        Me.TabPage9.Controls.Add(Me.TabPage9_Label331)
        Me.TabPage9.Controls.Add(Me.TabPage9_Label332)
        Me.TabPage9.Controls.Add(Me.TabPage9_Label333)
        Me.TabPage9.Controls.Add(Me.TabPage9_Label341)
        Me.TabPage9.Controls.Add(Me.TabPage9_Label342)
        Me.TabPage9.Controls.Add(Me.TabPage9_Label343)
        Me.TabPage9.Controls.Add(Me.TabPage9_Label351)
        Me.TabPage9.Controls.Add(Me.TabPage9_Label352)
        Me.TabPage9.Controls.Add(Me.TabPage9_Label353)
        Me.TabPage9.Controls.Add(Me.Label371)
        Me.TabPage9.Controls.Add(Me.Label372)
        Me.TabPage9.Controls.Add(Me.Label373)
        Me.TabPage9.Controls.Add(Me.Label374)
        Me.TabPage9.Controls.Add(Me.Label375)
        Me.TabPage9.Controls.Add(Me.Label376)
        Me.TabPage9.Controls.Add(Me.Label377)
        Me.TabPage9.Controls.Add(Me.Label378)
        Me.TabPage9.Controls.Add(Me.Label379)
        Me.TabPage9.Controls.Add(Me.Label385)
        Me.TabPage9.Controls.Add(Me.Label386)
        Me.TabPage9.Controls.Add(Me.Label387)
        Me.TabPage9.Controls.Add(Me.Label388)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Size = New System.Drawing.Size(722, 394)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Label384
        '
        Me.Label384.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label384.Location = New System.Drawing.Point(4, 4)
        Me.Label384.Size = New System.Drawing.Size(77, 28)
        Me.Label384.Name = "Label384"
        Me.Label384.TabIndex = 0
        '
        'Label380
        '
        Me.Label380.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label380.Location = New System.Drawing.Point(83, 4)
        Me.Label380.Size = New System.Drawing.Size(77, 28)
        Me.Label380.Name = "Label380"
        Me.Label380.TabIndex = 1
        '
        'Label381
        '
        Me.Label381.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label381.Location = New System.Drawing.Point(162, 4)
        Me.Label381.Size = New System.Drawing.Size(77, 28)
        Me.Label381.Name = "Label381"
        Me.Label381.TabIndex = 2
        '
        'Label382
        '
        Me.Label382.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label382.Location = New System.Drawing.Point(241, 4)
        Me.Label382.Size = New System.Drawing.Size(77, 28)
        Me.Label382.Name = "Label382"
        Me.Label382.TabIndex = 3
        '
        'Label383
        '
        Me.Label383.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label383.Location = New System.Drawing.Point(320, 4)
        Me.Label383.Size = New System.Drawing.Size(77, 28)
        Me.Label383.Name = "Label383"
        Me.Label383.TabIndex = 4
        '
        'Label172
        '
        Me.Label172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label172.Location = New System.Drawing.Point(399, 4)
        Me.Label172.Size = New System.Drawing.Size(77, 28)
        Me.Label172.Name = "Label172"
        Me.Label172.TabIndex = 5
        '
        'Label181
        '
        Me.Label181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label181.Location = New System.Drawing.Point(478, 4)
        Me.Label181.Size = New System.Drawing.Size(77, 28)
        Me.Label181.Name = "Label181"
        Me.Label181.TabIndex = 6
        '
        'Label182
        '
        Me.Label182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label182.Location = New System.Drawing.Point(557, 4)
        Me.Label182.Size = New System.Drawing.Size(77, 28)
        Me.Label182.Name = "Label182"
        Me.Label182.TabIndex = 7
        '
        'Label191
        '
        Me.Label191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label191.Location = New System.Drawing.Point(636, 4)
        Me.Label191.Size = New System.Drawing.Size(77, 28)
        Me.Label191.Name = "Label191"
        Me.Label191.TabIndex = 8
        '
        'Label192
        '
        Me.Label192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label192.Location = New System.Drawing.Point(4, 34)
        Me.Label192.Size = New System.Drawing.Size(77, 28)
        Me.Label192.Name = "Label192"
        Me.Label192.TabIndex = 9
        '
        'Label206
        '
        Me.Label206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label206.Location = New System.Drawing.Point(83, 34)
        Me.Label206.Size = New System.Drawing.Size(77, 28)
        Me.Label206.Name = "Label206"
        Me.Label206.TabIndex = 10
        '
        'Label207
        '
        Me.Label207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label207.Location = New System.Drawing.Point(162, 34)
        Me.Label207.Size = New System.Drawing.Size(77, 28)
        Me.Label207.Name = "Label207"
        Me.Label207.TabIndex = 11
        '
        'Label211
        '
        Me.Label211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label211.Location = New System.Drawing.Point(241, 34)
        Me.Label211.Size = New System.Drawing.Size(77, 28)
        Me.Label211.Name = "Label211"
        Me.Label211.TabIndex = 12
        '
        'Label212
        '
        Me.Label212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label212.Location = New System.Drawing.Point(320, 34)
        Me.Label212.Size = New System.Drawing.Size(77, 28)
        Me.Label212.Name = "Label212"
        Me.Label212.TabIndex = 13
        '
        'Label221
        '
        Me.Label221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label221.Location = New System.Drawing.Point(399, 34)
        Me.Label221.Size = New System.Drawing.Size(77, 28)
        Me.Label221.Name = "Label221"
        Me.Label221.TabIndex = 14
        '
        'Label222
        '
        Me.Label222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label222.Location = New System.Drawing.Point(478, 34)
        Me.Label222.Size = New System.Drawing.Size(77, 28)
        Me.Label222.Name = "Label222"
        Me.Label222.TabIndex = 15
        '
        'Label242
        '
        Me.Label242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label242.Location = New System.Drawing.Point(557, 34)
        Me.Label242.Size = New System.Drawing.Size(77, 28)
        Me.Label242.Name = "Label242"
        Me.Label242.TabIndex = 16
        '
        'Label243
        '
        Me.Label243.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label243.Location = New System.Drawing.Point(636, 34)
        Me.Label243.Size = New System.Drawing.Size(77, 28)
        Me.Label243.Name = "Label243"
        Me.Label243.TabIndex = 17
        '
        'Label252
        '
        Me.Label252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label252.Location = New System.Drawing.Point(4, 64)
        Me.Label252.Size = New System.Drawing.Size(77, 28)
        Me.Label252.Name = "Label252"
        Me.Label252.TabIndex = 18
        '
        'Label253
        '
        Me.Label253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label253.Location = New System.Drawing.Point(83, 64)
        Me.Label253.Size = New System.Drawing.Size(77, 28)
        Me.Label253.Name = "Label253"
        Me.Label253.TabIndex = 19
        '
        'Label262
        '
        Me.Label262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label262.Location = New System.Drawing.Point(162, 64)
        Me.Label262.Size = New System.Drawing.Size(77, 28)
        Me.Label262.Name = "Label262"
        Me.Label262.TabIndex = 20
        '
        'Label263
        '
        Me.Label263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label263.Location = New System.Drawing.Point(241, 64)
        Me.Label263.Size = New System.Drawing.Size(77, 28)
        Me.Label263.Name = "Label263"
        Me.Label263.TabIndex = 21
        '
        'Label272
        '
        Me.Label272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label272.Location = New System.Drawing.Point(320, 64)
        Me.Label272.Size = New System.Drawing.Size(77, 28)
        Me.Label272.Name = "Label272"
        Me.Label272.TabIndex = 22
        '
        'Label273
        '
        Me.Label273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label273.Location = New System.Drawing.Point(399, 64)
        Me.Label273.Size = New System.Drawing.Size(77, 28)
        Me.Label273.Name = "Label273"
        Me.Label273.TabIndex = 23
        '
        'Label282
        '
        Me.Label282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label282.Location = New System.Drawing.Point(478, 64)
        Me.Label282.Size = New System.Drawing.Size(77, 28)
        Me.Label282.Name = "Label282"
        Me.Label282.TabIndex = 24
        '
        'Label283
        '
        Me.Label283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label283.Location = New System.Drawing.Point(557, 64)
        Me.Label283.Size = New System.Drawing.Size(77, 28)
        Me.Label283.Name = "Label283"
        Me.Label283.TabIndex = 25
        '
        'Label311
        '
        Me.Label311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label311.Location = New System.Drawing.Point(636, 64)
        Me.Label311.Size = New System.Drawing.Size(77, 28)
        Me.Label311.Name = "Label311"
        Me.Label311.TabIndex = 26
        '
        'Label312
        '
        Me.Label312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label312.Location = New System.Drawing.Point(4, 94)
        Me.Label312.Size = New System.Drawing.Size(77, 28)
        Me.Label312.Name = "Label312"
        Me.Label312.TabIndex = 27
        '
        'Label313
        '
        Me.Label313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label313.Location = New System.Drawing.Point(83, 94)
        Me.Label313.Size = New System.Drawing.Size(77, 28)
        Me.Label313.Name = "Label313"
        Me.Label313.TabIndex = 28
        '
        'Label321
        '
        Me.Label321.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label321.Location = New System.Drawing.Point(162, 94)
        Me.Label321.Size = New System.Drawing.Size(77, 28)
        Me.Label321.Name = "Label321"
        Me.Label321.TabIndex = 29
        '
        'Label322
        '
        Me.Label322.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label322.Location = New System.Drawing.Point(241, 94)
        Me.Label322.Size = New System.Drawing.Size(77, 28)
        Me.Label322.Name = "Label322"
        Me.Label322.TabIndex = 30
        '
        'Label323
        '
        Me.Label323.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label323.Location = New System.Drawing.Point(320, 94)
        Me.Label323.Size = New System.Drawing.Size(77, 28)
        Me.Label323.Name = "Label323"
        Me.Label323.TabIndex = 31
        '
        'TabPage9_Label331
        '
        Me.TabPage9_Label331.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage9_Label331.Location = New System.Drawing.Point(399, 94)
        Me.TabPage9_Label331.Size = New System.Drawing.Size(77, 28)
        Me.TabPage9_Label331.Name = "TabPage9_Label331"
        Me.TabPage9_Label331.TabIndex = 32
        '
        'TabPage9_Label332
        '
        Me.TabPage9_Label332.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage9_Label332.Location = New System.Drawing.Point(478, 94)
        Me.TabPage9_Label332.Size = New System.Drawing.Size(77, 28)
        Me.TabPage9_Label332.Name = "TabPage9_Label332"
        Me.TabPage9_Label332.TabIndex = 33
        '
        'TabPage9_Label333
        '
        Me.TabPage9_Label333.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage9_Label333.Location = New System.Drawing.Point(557, 94)
        Me.TabPage9_Label333.Size = New System.Drawing.Size(77, 28)
        Me.TabPage9_Label333.Name = "TabPage9_Label333"
        Me.TabPage9_Label333.TabIndex = 34
        '
        'TabPage9_Label341
        '
        Me.TabPage9_Label341.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage9_Label341.Location = New System.Drawing.Point(636, 94)
        Me.TabPage9_Label341.Size = New System.Drawing.Size(77, 28)
        Me.TabPage9_Label341.Name = "TabPage9_Label341"
        Me.TabPage9_Label341.TabIndex = 35
        '
        'TabPage9_Label342
        '
        Me.TabPage9_Label342.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage9_Label342.Location = New System.Drawing.Point(4, 124)
        Me.TabPage9_Label342.Size = New System.Drawing.Size(77, 28)
        Me.TabPage9_Label342.Name = "TabPage9_Label342"
        Me.TabPage9_Label342.TabIndex = 36
        '
        'TabPage9_Label343
        '
        Me.TabPage9_Label343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage9_Label343.Location = New System.Drawing.Point(83, 124)
        Me.TabPage9_Label343.Size = New System.Drawing.Size(77, 28)
        Me.TabPage9_Label343.Name = "TabPage9_Label343"
        Me.TabPage9_Label343.TabIndex = 37
        '
        'TabPage9_Label351
        '
        Me.TabPage9_Label351.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage9_Label351.Location = New System.Drawing.Point(162, 124)
        Me.TabPage9_Label351.Size = New System.Drawing.Size(77, 28)
        Me.TabPage9_Label351.Name = "TabPage9_Label351"
        Me.TabPage9_Label351.TabIndex = 38
        '
        'TabPage9_Label352
        '
        Me.TabPage9_Label352.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage9_Label352.Location = New System.Drawing.Point(241, 124)
        Me.TabPage9_Label352.Size = New System.Drawing.Size(77, 28)
        Me.TabPage9_Label352.Name = "TabPage9_Label352"
        Me.TabPage9_Label352.TabIndex = 39
        '
        'TabPage9_Label353
        '
        Me.TabPage9_Label353.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage9_Label353.Location = New System.Drawing.Point(320, 124)
        Me.TabPage9_Label353.Size = New System.Drawing.Size(77, 28)
        Me.TabPage9_Label353.Name = "TabPage9_Label353"
        Me.TabPage9_Label353.TabIndex = 40
        '
        'Label371
        '
        Me.Label371.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label371.Location = New System.Drawing.Point(399, 124)
        Me.Label371.Size = New System.Drawing.Size(77, 28)
        Me.Label371.Name = "Label371"
        Me.Label371.TabIndex = 41
        '
        'Label372
        '
        Me.Label372.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label372.Location = New System.Drawing.Point(478, 124)
        Me.Label372.Size = New System.Drawing.Size(77, 28)
        Me.Label372.Name = "Label372"
        Me.Label372.TabIndex = 42
        '
        'Label373
        '
        Me.Label373.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label373.Location = New System.Drawing.Point(557, 124)
        Me.Label373.Size = New System.Drawing.Size(77, 28)
        Me.Label373.Name = "Label373"
        Me.Label373.TabIndex = 43
        '
        'Label374
        '
        Me.Label374.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label374.Location = New System.Drawing.Point(636, 124)
        Me.Label374.Size = New System.Drawing.Size(77, 28)
        Me.Label374.Name = "Label374"
        Me.Label374.TabIndex = 44
        '
        'Label375
        '
        Me.Label375.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label375.Location = New System.Drawing.Point(4, 154)
        Me.Label375.Size = New System.Drawing.Size(77, 28)
        Me.Label375.Name = "Label375"
        Me.Label375.TabIndex = 45
        '
        'Label376
        '
        Me.Label376.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label376.Location = New System.Drawing.Point(83, 154)
        Me.Label376.Size = New System.Drawing.Size(77, 28)
        Me.Label376.Name = "Label376"
        Me.Label376.TabIndex = 46
        '
        'Label377
        '
        Me.Label377.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label377.Location = New System.Drawing.Point(162, 154)
        Me.Label377.Size = New System.Drawing.Size(77, 28)
        Me.Label377.Name = "Label377"
        Me.Label377.TabIndex = 47
        '
        'Label378
        '
        Me.Label378.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label378.Location = New System.Drawing.Point(241, 154)
        Me.Label378.Size = New System.Drawing.Size(77, 28)
        Me.Label378.Name = "Label378"
        Me.Label378.TabIndex = 48
        '
        'Label379
        '
        Me.Label379.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label379.Location = New System.Drawing.Point(320, 154)
        Me.Label379.Size = New System.Drawing.Size(77, 28)
        Me.Label379.Name = "Label379"
        Me.Label379.TabIndex = 49
        '
        'Label385
        '
        Me.Label385.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label385.Location = New System.Drawing.Point(399, 154)
        Me.Label385.Size = New System.Drawing.Size(77, 28)
        Me.Label385.Name = "Label385"
        Me.Label385.TabIndex = 50
        '
        'Label386
        '
        Me.Label386.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label386.Location = New System.Drawing.Point(478, 154)
        Me.Label386.Size = New System.Drawing.Size(77, 28)
        Me.Label386.Name = "Label386"
        Me.Label386.TabIndex = 51
        '
        'Label387
        '
        Me.Label387.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label387.Location = New System.Drawing.Point(557, 154)
        Me.Label387.Size = New System.Drawing.Size(77, 28)
        Me.Label387.Name = "Label387"
        Me.Label387.TabIndex = 52
        '
        'Label388
        '
        Me.Label388.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label388.Location = New System.Drawing.Point(636, 154)
        Me.Label388.Size = New System.Drawing.Size(77, 28)
        Me.Label388.Name = "Label388"
        Me.Label388.TabIndex = 53
        '
        'Label213
        '
        Me.Label213.Location = New System.Drawing.Point(410, 122)
        Me.Label213.Size = New System.Drawing.Size(120, 18)
        Me.Label213.Name = "Label213"
        Me.Label213.TabIndex = 16
        '
        'Label_ESAB_12
        '
        Me.Label_ESAB_12.Location = New System.Drawing.Point(534, 98)
        Me.Label_ESAB_12.Size = New System.Drawing.Size(172, 32)
        Me.Label_ESAB_12.Name = "Label_ESAB_12"
        Me.Label_ESAB_12.TabIndex = 37
        '
        'Label_ESAB_11
        '
        Me.Label_ESAB_11.Location = New System.Drawing.Point(358, 98)
        Me.Label_ESAB_11.Size = New System.Drawing.Size(172, 32)
        Me.Label_ESAB_11.Name = "Label_ESAB_11"
        Me.Label_ESAB_11.TabIndex = 38
        '
        'Label_ESAB_10
        '
        Me.Label_ESAB_10.Location = New System.Drawing.Point(182, 98)
        Me.Label_ESAB_10.Size = New System.Drawing.Size(172, 32)
        Me.Label_ESAB_10.Name = "Label_ESAB_10"
        Me.Label_ESAB_10.TabIndex = 39
        '
        'Label_Elga_10
        '
        Me.Label_Elga_10.Location = New System.Drawing.Point(182, 98)
        Me.Label_Elga_10.Size = New System.Drawing.Size(172, 32)
        Me.Label_Elga_10.Name = "Label_Elga_10"
        Me.Label_Elga_10.TabIndex = 37
        '
        'Label_Elga_12
        '
        Me.Label_Elga_12.Location = New System.Drawing.Point(534, 98)
        Me.Label_Elga_12.Size = New System.Drawing.Size(172, 32)
        Me.Label_Elga_12.Name = "Label_Elga_12"
        Me.Label_Elga_12.TabIndex = 38
        '
        'Label_Elga_11
        '
        Me.Label_Elga_11.Location = New System.Drawing.Point(358, 98)
        Me.Label_Elga_11.Size = New System.Drawing.Size(172, 32)
        Me.Label_Elga_11.Name = "Label_Elga_11"
        Me.Label_Elga_11.TabIndex = 39
        '
        'Label214
        '
        Me.Label214.Location = New System.Drawing.Point(7, 122)
        Me.Label214.Size = New System.Drawing.Size(400, 18)
        Me.Label214.Name = "Label214"
        Me.Label214.TabIndex = 17
        '
        'Rensa_Materialbeteckning
        '
        Me.Rensa_Materialbeteckning.Location = New System.Drawing.Point(557, 46)
        Me.Rensa_Materialbeteckning.Size = New System.Drawing.Size(104, 23)
        Me.Rensa_Materialbeteckning.Name = "Rensa_Materialbeteckning"
        Me.Rensa_Materialbeteckning.TabIndex = 18
        Me.Rensa_Materialbeteckning.Text = "Rensa"
        Me.Rensa_Materialbeteckning.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(260, 0)
        Me.Button57.Size = New System.Drawing.Size(86, 23)
        Me.Button57.Name = "Button57"
        Me.Button57.TabIndex = 7
        Me.Button57.Text = "Rensa ESAB"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(350, 0)
        Me.Button58.Size = New System.Drawing.Size(86, 23)
        Me.Button58.Name = "Button58"
        Me.Button58.TabIndex = 8
        Me.Button58.Text = "Rensa Elga"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Btn_Erase
        '
        Me.Btn_Erase.Location = New System.Drawing.Point(6, 70)
        Me.Btn_Erase.Size = New System.Drawing.Size(94, 23)
        Me.Btn_Erase.Name = "Btn_Erase"
        Me.Btn_Erase.TabIndex = 16
        Me.Btn_Erase.Text = "Sudda"
        Me.Btn_Erase.UseVisualStyleBackColor = True
        '
        'Rensa_materialgrupp
        '
        Me.Rensa_materialgrupp.Location = New System.Drawing.Point(227, 71)
        Me.Rensa_materialgrupp.Size = New System.Drawing.Size(104, 23)
        Me.Rensa_materialgrupp.Name = "Rensa_materialgrupp"
        Me.Rensa_materialgrupp.TabIndex = 19
        Me.Rensa_materialgrupp.Text = "Rensa"
        Me.Rensa_materialgrupp.UseVisualStyleBackColor = True
        '
        'TextBox194
        '
        Me.TextBox194.Location = New System.Drawing.Point(630, 972)
        Me.TextBox194.Size = New System.Drawing.Size(120, 20)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.TabIndex = 350
        Me.TextBox194.Visible = False
        '
        'TextBox182
        '
        Me.TextBox182.Location = New System.Drawing.Point(506, 972)
        Me.TextBox182.Size = New System.Drawing.Size(120, 20)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.TabIndex = 351
        Me.TextBox182.Visible = False
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(128, 200)
        Me.CheckBox6.Size = New System.Drawing.Size(116, 21)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.TabIndex = 19
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(330, 14)
        Me.Button51.Size = New System.Drawing.Size(80, 23)
        Me.Button51.Name = "Button51"
        Me.Button51.TabIndex = 24
        Me.Button51.Text = "Stäng"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(330, 14)
        Me.Button50.Size = New System.Drawing.Size(80, 23)
        Me.Button50.Name = "Button50"
        Me.Button50.TabIndex = 23
        Me.Button50.Text = "Stäng"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(330, 14)
        Me.Button48.Size = New System.Drawing.Size(80, 23)
        Me.Button48.Name = "Button48"
        Me.Button48.TabIndex = 20
        Me.Button48.Text = "Stäng"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(302, 190)
        Me.CheckBox7.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.TabIndex = 24
        Me.CheckBox7.Text = "n"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Label216
        '
        Me.Label216.Location = New System.Drawing.Point(535, 122)
        Me.Label216.Size = New System.Drawing.Size(120, 18)
        Me.Label216.Name = "Label216"
        Me.Label216.TabIndex = 20
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn12.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Uns_number"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Uns_number"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Typ_or_grade"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Typ_or_grade"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Nominal_composition"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Nominal_composition"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Grupp_EN"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Grupp_EN"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'WPS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1760, 1000)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Grp_EN_grundmat)
        Me.Controls.Add(Me.Grp_jämförelse_grundmat)
        Me.Controls.Add(Me.Grp_ASME_grundmat)
        Me.Controls.Add(Me.Grp_tillsats)
        Me.Controls.Add(Me.Grp_materialstandard)
        Me.Controls.Add(Me.Grp_Förslag_tillsats)
        Me.Controls.Add(Me.Label1A)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "WPS"
        Me.Text = "WPS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._Databas_RENSALIXDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.En_tvåsidigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FogberedningBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FogtypBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GashylsaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HäftningBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mejsling_rotBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PendlingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Plasma_gasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RengöringBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rotskyddsgas1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RotstödBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RörBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Skyddsgaser1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Skyddsgaser2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StandardBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SvetslägeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WolframBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EN_grundmaterial_BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jämförelse_BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ASME_BindingNavigator3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EN_grundmaterialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EN_grundmaterialDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JämförelseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JämförelseDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ASME_grundmaterialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ASME_grundmaterialDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tillsatsmat_BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TillsatsmaterialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TillsatsmaterialDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Grp_EN_grundmat.ResumeLayout(False)
        Me.Grp_EN_grundmat.PerformLayout()
        Me.EN_grundmaterial_BindingNavigator1.ResumeLayout(False)
        Me.EN_grundmaterial_BindingNavigator1.PerformLayout()
        Me.Grp_jämförelse_grundmat.ResumeLayout(False)
        Me.Grp_jämförelse_grundmat.PerformLayout()
        Me.Jämförelse_BindingNavigator2.ResumeLayout(False)
        Me.Jämförelse_BindingNavigator2.PerformLayout()
        Me.Grp_materialstandard.ResumeLayout(False)
        Me.Grp_materialstandard.PerformLayout()
        Me.Grp_ASME_grundmat.ResumeLayout(False)
        Me.Grp_ASME_grundmat.PerformLayout()
        Me.ASME_BindingNavigator3.ResumeLayout(False)
        Me.ASME_BindingNavigator3.PerformLayout()
        Me.Grp_tillsats.ResumeLayout(False)
        Me.Grp_tillsats.PerformLayout()
        Me.Grp_EN_Material.ResumeLayout(False)
        Me.Grp_EN_Material.PerformLayout()
        Me.Grp_ASME.ResumeLayout(False)
        Me.Grp_ASME.PerformLayout()
        Me.Grp_tillsatsmat2.ResumeLayout(False)
        Me.Grp_tillsatsmat2.PerformLayout()
        Me.Tillsatsmat_BindingNavigator1.ResumeLayout(False)
        Me.Tillsatsmat_BindingNavigator1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Grp_Förslag_tillsats.ResumeLayout(False)
        Me.Grp_Förslag_tillsats.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
