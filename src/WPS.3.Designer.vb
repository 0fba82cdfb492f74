Partial Class WPS
    Inherits System.Windows.Forms.Form

    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents EventLog1 As System.Diagnostics.EventLog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents TextBox174 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox199 As System.Windows.Forms.TextBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox201 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox200 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SvenskaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EngelskaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator35 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents HämtaföretagslogoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents HämtaXMLfilerWPSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisasparadePDFfilerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HämtafogarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WordpadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton5 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents BeräkningheatinputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VärmebehandlingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KostnadsberäkningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchafflerdiagramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStripDropDownButton6 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SparaWPSxmlfilToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SparabildToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton7 As System.Windows.Forms.ToolStripDropDownButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(636, 686)
        Me.Label94.Size = New System.Drawing.Size(88, 14)
        Me.Label94.Name = "Label94"
        Me.Label94.TabIndex = 149
        Me.Label94.Text = "KJ/mm"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(596, 686)
        Me.Label93.Size = New System.Drawing.Size(38, 14)
        Me.Label93.Name = "Label93"
        Me.Label93.TabIndex = 150
        Me.Label93.Text = "L/min"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(496, 686)
        Me.Label92.Size = New System.Drawing.Size(98, 14)
        Me.Label92.Name = "Label92"
        Me.Label92.TabIndex = 151
        Me.Label92.Text = "mm/min"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(441, 686)
        Me.Label91.Size = New System.Drawing.Size(53, 14)
        Me.Label91.Name = "Label91"
        Me.Label91.TabIndex = 152
        Me.Label91.Text = "AC/DC"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(351, 686)
        Me.Label90.Size = New System.Drawing.Size(88, 14)
        Me.Label90.Name = "Label90"
        Me.Label90.TabIndex = 153
        Me.Label90.Text = "Min        Max"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(261, 686)
        Me.Label89.Size = New System.Drawing.Size(88, 14)
        Me.Label89.Name = "Label89"
        Me.Label89.TabIndex = 154
        Me.Label89.Text = "Min        Max"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(181, 686)
        Me.Label88.Size = New System.Drawing.Size(78, 14)
        Me.Label88.Name = "Label88"
        Me.Label88.TabIndex = 155
        Me.Label88.Text = "m/min"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(136, 686)
        Me.Label87.Size = New System.Drawing.Size(43, 14)
        Me.Label87.Name = "Label87"
        Me.Label87.TabIndex = 156
        Me.Label87.Text = "metod"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(91, 686)
        Me.Label86.Size = New System.Drawing.Size(43, 14)
        Me.Label86.Name = "Label86"
        Me.Label86.TabIndex = 157
        Me.Label86.Text = "mm"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(66, 686)
        Me.Label85.Size = New System.Drawing.Size(23, 14)
        Me.Label85.Name = "Label85"
        Me.Label85.TabIndex = 158
        Me.Label85.Text = "Nr"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(11, 686)
        Me.Label84.Size = New System.Drawing.Size(53, 14)
        Me.Label84.Name = "Label84"
        Me.Label84.TabIndex = 159
        Me.Label84.Text = "Nr"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.Location = New System.Drawing.Point(648, 841)
        Me.Label79.Size = New System.Drawing.Size(77, 20)
        Me.Label79.Name = "Label79"
        Me.Label79.TabIndex = 160
        Me.Label79.Text = "Grader° tim"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.Location = New System.Drawing.Point(543, 841)
        Me.Label78.Size = New System.Drawing.Size(65, 20)
        Me.Label78.Name = "Label78"
        Me.Label78.TabIndex = 161
        Me.Label78.Text = "Avkyl.hast"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox169
        '
        Me.TextBox169.Location = New System.Drawing.Point(608, 841)
        Me.TextBox169.Size = New System.Drawing.Size(40, 20)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.TabIndex = 162
        '
        'Label77
        '
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.Location = New System.Drawing.Point(518, 841)
        Me.Label77.Size = New System.Drawing.Size(25, 20)
        Me.Label77.Name = "Label77"
        Me.Label77.TabIndex = 163
        Me.Label77.Text = "C/h"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.Location = New System.Drawing.Point(418, 841)
        Me.Label76.Size = New System.Drawing.Size(60, 20)
        Me.Label76.Name = "Label76"
        Me.Label76.TabIndex = 164
        Me.Label76.Text = "Uppv.hast"
        '
        'TextBox168
        '
        Me.TextBox168.Location = New System.Drawing.Point(478, 841)
        Me.TextBox168.Size = New System.Drawing.Size(40, 20)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.TabIndex = 165
        '
        'Label75
        '
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Location = New System.Drawing.Point(363, 841)
        Me.Label75.Size = New System.Drawing.Size(55, 20)
        Me.Label75.Name = "Label75"
        Me.Label75.TabIndex = 166
        Me.Label75.Text = "mm/min"
        '
        'Label74
        '
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Location = New System.Drawing.Point(282, 841)
        Me.Label74.Size = New System.Drawing.Size(46, 20)
        Me.Label74.Name = "Label74"
        Me.Label74.TabIndex = 167
        Me.Label74.Text = "Hålltid"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox167
        '
        Me.TextBox167.Location = New System.Drawing.Point(328, 841)
        Me.TextBox167.Size = New System.Drawing.Size(35, 20)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.TabIndex = 168
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(635, 721)
        Me.TextBox97.Size = New System.Drawing.Size(45, 20)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.TabIndex = 169
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(595, 721)
        Me.TextBox96.Size = New System.Drawing.Size(40, 20)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.TabIndex = 170
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(545, 721)
        Me.TextBox95.Size = New System.Drawing.Size(50, 20)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.TabIndex = 171
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(495, 721)
        Me.TextBox94.Size = New System.Drawing.Size(50, 20)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.TabIndex = 172
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(440, 721)
        Me.TextBox93.Size = New System.Drawing.Size(55, 20)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.TabIndex = 173
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(395, 721)
        Me.TextBox92.Size = New System.Drawing.Size(45, 20)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.TabIndex = 174
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(350, 721)
        Me.TextBox91.Size = New System.Drawing.Size(45, 20)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.TabIndex = 175
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(305, 721)
        Me.TextBox90.Size = New System.Drawing.Size(45, 20)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.TabIndex = 176
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(260, 721)
        Me.TextBox89.Size = New System.Drawing.Size(45, 20)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.TabIndex = 177
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(220, 721)
        Me.TextBox88.Size = New System.Drawing.Size(40, 20)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.TabIndex = 178
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(180, 721)
        Me.TextBox87.Size = New System.Drawing.Size(40, 20)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.TabIndex = 179
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(90, 721)
        Me.TextBox85.Size = New System.Drawing.Size(45, 20)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.TabIndex = 180
        '
        'TextBox84
        '
        Me.TextBox84.Location = New System.Drawing.Point(65, 721)
        Me.TextBox84.Size = New System.Drawing.Size(25, 20)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.TabIndex = 181
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(10, 721)
        Me.TextBox83.Size = New System.Drawing.Size(55, 20)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.TabIndex = 182
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(680, 701)
        Me.TextBox82.Size = New System.Drawing.Size(45, 20)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.TabIndex = 183
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(635, 701)
        Me.TextBox81.Size = New System.Drawing.Size(45, 20)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.TabIndex = 184
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(595, 701)
        Me.TextBox80.Size = New System.Drawing.Size(40, 20)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.TabIndex = 185
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(545, 701)
        Me.TextBox79.Size = New System.Drawing.Size(50, 20)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.TabIndex = 186
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(495, 701)
        Me.TextBox78.Size = New System.Drawing.Size(50, 20)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.TabIndex = 187
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(440, 701)
        Me.TextBox77.Size = New System.Drawing.Size(55, 20)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.TabIndex = 188
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(395, 701)
        Me.TextBox76.Size = New System.Drawing.Size(45, 20)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.TabIndex = 189
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(350, 701)
        Me.TextBox75.Size = New System.Drawing.Size(45, 20)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.TabIndex = 190
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(305, 701)
        Me.TextBox74.Size = New System.Drawing.Size(45, 20)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.TabIndex = 191
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(260, 701)
        Me.TextBox73.Size = New System.Drawing.Size(45, 20)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.TabIndex = 192
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(220, 701)
        Me.TextBox72.Size = New System.Drawing.Size(40, 20)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.TabIndex = 193
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(180, 701)
        Me.TextBox71.Size = New System.Drawing.Size(40, 20)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.TabIndex = 194
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(90, 701)
        Me.TextBox69.Size = New System.Drawing.Size(45, 20)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.TabIndex = 195
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(65, 701)
        Me.TextBox68.Size = New System.Drawing.Size(25, 20)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.TabIndex = 196
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(10, 701)
        Me.TextBox67.Size = New System.Drawing.Size(55, 20)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.TabIndex = 197
        '
        'Label68
        '
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Location = New System.Drawing.Point(635, 666)
        Me.Label68.Size = New System.Drawing.Size(90, 35)
        Me.Label68.Name = "Label68"
        Me.Label68.TabIndex = 198
        Me.Label68.Text = "Heat input"
        '
        'Label67
        '
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Location = New System.Drawing.Point(595, 666)
        Me.Label67.Size = New System.Drawing.Size(40, 35)
        Me.Label67.Name = "Label67"
        Me.Label67.TabIndex = 199
        Me.Label67.Text = "Gas"
        '
        'Label66
        '
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Location = New System.Drawing.Point(495, 666)
        Me.Label66.Size = New System.Drawing.Size(100, 35)
        Me.Label66.Name = "Label66"
        Me.Label66.TabIndex = 200
        Me.Label66.Text = "Svetshastighet"
        '
        'Label65
        '
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Location = New System.Drawing.Point(440, 666)
        Me.Label65.Size = New System.Drawing.Size(55, 35)
        Me.Label65.Name = "Label65"
        Me.Label65.TabIndex = 201
        Me.Label65.Text = "Polaritet"
        '
        'Label64
        '
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Location = New System.Drawing.Point(350, 666)
        Me.Label64.Size = New System.Drawing.Size(90, 35)
        Me.Label64.Name = "Label64"
        Me.Label64.TabIndex = 202
        Me.Label64.Text = "Volt"
        '
        'Label63
        '
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Location = New System.Drawing.Point(260, 666)
        Me.Label63.Size = New System.Drawing.Size(90, 35)
        Me.Label63.Name = "Label63"
        Me.Label63.TabIndex = 203
        Me.Label63.Text = "Ampere"
        '
        'Label53
        '
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Location = New System.Drawing.Point(10, 646)
        Me.Label53.Size = New System.Drawing.Size(115, 20)
        Me.Label53.Name = "Label53"
        Me.Label53.TabIndex = 204
        Me.Label53.Text = "Svetsparametrar"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Location = New System.Drawing.Point(180, 666)
        Me.Label62.Size = New System.Drawing.Size(80, 35)
        Me.Label62.Name = "Label62"
        Me.Label62.TabIndex = 205
        Me.Label62.Text = "Trådmatning"
        '
        'Label54
        '
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Location = New System.Drawing.Point(125, 646)
        Me.Label54.Size = New System.Drawing.Size(70, 20)
        Me.Label54.Name = "Label54"
        Me.Label54.TabIndex = 206
        Me.Label54.Text = "Pulssvets"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Location = New System.Drawing.Point(135, 666)
        Me.Label61.Size = New System.Drawing.Size(45, 35)
        Me.Label61.Name = "Label61"
        Me.Label61.TabIndex = 207
        Me.Label61.Text = "Svets"
        '
        'Label55
        '
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Location = New System.Drawing.Point(195, 646)
        Me.Label55.Size = New System.Drawing.Size(160, 20)
        Me.Label55.Name = "Label55"
        Me.Label55.TabIndex = 208
        Me.Label55.Text = "Genomsnitt-ström amp"
        '
        'Label60
        '
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Location = New System.Drawing.Point(90, 666)
        Me.Label60.Size = New System.Drawing.Size(45, 35)
        Me.Label60.Name = "Label60"
        Me.Label60.TabIndex = 209
        Me.Label60.Text = "Tillsats"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(355, 646)
        Me.TextBox64.Size = New System.Drawing.Size(35, 20)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.TabIndex = 210
        '
        'Label59
        '
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Location = New System.Drawing.Point(65, 666)
        Me.Label59.Size = New System.Drawing.Size(25, 35)
        Me.Label59.Name = "Label59"
        Me.Label59.TabIndex = 211
        Me.Label59.Text = "Id"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Location = New System.Drawing.Point(390, 646)
        Me.Label56.Size = New System.Drawing.Size(135, 20)
        Me.Label56.Name = "Label56"
        Me.Label56.TabIndex = 212
        Me.Label56.Text = "Pulsfreqvens hertz"
        '
        'Label58
        '
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Location = New System.Drawing.Point(10, 666)
        Me.Label58.Size = New System.Drawing.Size(55, 35)
        Me.Label58.Name = "Label58"
        Me.Label58.TabIndex = 213
        Me.Label58.Text = "Sträng"
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(525, 646)
        Me.TextBox65.Size = New System.Drawing.Size(35, 20)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.TabIndex = 214
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(625, 646)
        Me.TextBox66.Size = New System.Drawing.Size(100, 20)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.TabIndex = 215
        '
        'Label57
        '
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Location = New System.Drawing.Point(560, 646)
        Me.Label57.Size = New System.Drawing.Size(65, 20)
        Me.Label57.Name = "Label57"
        Me.Label57.TabIndex = 216
        Me.Label57.Text = "Övrigt"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(655, 145)
        Me.Button13.Size = New System.Drawing.Size(70, 20)
        Me.Button13.Name = "Button13"
        Me.Button13.TabIndex = 217
        Me.Button13.Text = "Spara"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(280, 426)
        Me.Button12.Size = New System.Drawing.Size(70, 20)
        Me.Button12.Name = "Button12"
        Me.Button12.TabIndex = 218
        Me.Button12.Text = "Spara"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(280, 406)
        Me.Button11.Size = New System.Drawing.Size(70, 20)
        Me.Button11.Name = "Button11"
        Me.Button11.TabIndex = 219
        Me.Button11.Text = "Spara"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(280, 386)
        Me.Button10.Size = New System.Drawing.Size(70, 20)
        Me.Button10.Name = "Button10"
        Me.Button10.TabIndex = 220
        Me.Button10.Text = "Spara"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(280, 366)
        Me.Button9.Size = New System.Drawing.Size(70, 20)
        Me.Button9.Name = "Button9"
        Me.Button9.TabIndex = 221
        Me.Button9.Text = "Spara"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(280, 346)
        Me.Button8.Size = New System.Drawing.Size(70, 20)
        Me.Button8.Name = "Button8"
        Me.Button8.TabIndex = 222
        Me.Button8.Text = "Spara"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(280, 326)
        Me.Button7.Size = New System.Drawing.Size(70, 20)
        Me.Button7.Name = "Button7"
        Me.Button7.TabIndex = 223
        Me.Button7.Text = "Spara"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(280, 306)
        Me.Button6.Size = New System.Drawing.Size(70, 20)
        Me.Button6.Name = "Button6"
        Me.Button6.TabIndex = 224
        Me.Button6.Text = "Spara"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(280, 286)
        Me.Button5.Size = New System.Drawing.Size(70, 20)
        Me.Button5.Name = "Button5"
        Me.Button5.TabIndex = 225
        Me.Button5.Text = "Spara"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(280, 266)
        Me.Button4.Size = New System.Drawing.Size(70, 20)
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 226
        Me.Button4.Text = "Spara"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(280, 246)
        Me.Button3.Size = New System.Drawing.Size(70, 20)
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 227
        Me.Button3.Text = "Spara"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox193
        '
        Me.TextBox193.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StandardBindingSource, "Standard", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox193.Location = New System.Drawing.Point(591, 145)
        Me.TextBox193.Size = New System.Drawing.Size(134, 20)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.TabIndex = 228
        '
        'TextBox192
        '
        Me.TextBox192.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HäftningBindingSource, "Häftning", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox192.Location = New System.Drawing.Point(125, 426)
        Me.TextBox192.Size = New System.Drawing.Size(225, 20)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.TabIndex = 229
        '
        'TextBox191
        '
        Me.TextBox191.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GashylsaBindingSource, "Gashylsa", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox191.Location = New System.Drawing.Point(125, 406)
        Me.TextBox191.Size = New System.Drawing.Size(225, 20)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.TabIndex = 230
        '
        'TextBox190
        '
        Me.TextBox190.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WolframBindingSource, "Wolfram", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox190.Location = New System.Drawing.Point(180, 386)
        Me.TextBox190.Size = New System.Drawing.Size(170, 20)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.TabIndex = 231
        '
        'TextBox186
        '
        Me.TextBox186.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mejsling_rotBindingSource, "Mejsling_rot", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox186.Location = New System.Drawing.Point(125, 366)
        Me.TextBox186.Size = New System.Drawing.Size(225, 20)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.TabIndex = 232
        '
        'TextBox183
        '
        Me.TextBox183.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.En_tvåsidigBindingSource, "En_tvåsidig", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox183.Location = New System.Drawing.Point(125, 346)
        Me.TextBox183.Size = New System.Drawing.Size(225, 20)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.TabIndex = 233
        '
        'TextBox181
        '
        Me.TextBox181.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RotstödBindingSource, "Rotstöd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox181.Location = New System.Drawing.Point(125, 326)
        Me.TextBox181.Size = New System.Drawing.Size(225, 20)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.TabIndex = 234
        '
        'TextBox180
        '
        Me.TextBox180.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RengöringBindingSource, "Rengöring", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox180.Location = New System.Drawing.Point(125, 306)
        Me.TextBox180.Size = New System.Drawing.Size(225, 20)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.TabIndex = 235
        '
        'Vfog1
        '
        Me.Vfog1.Location = New System.Drawing.Point(8, 240)
        Me.Vfog1.Size = New System.Drawing.Size(96, 26)
        Me.Vfog1.Name = "Vfog1"
        Me.Vfog1.TabIndex = 0
        Me.Vfog1.Text = "V-fog"
        Me.Vfog1.UseVisualStyleBackColor = True
        '
        'ComboBox25R
        '
        Me.ComboBox25R.FormattingEnabled = True
        Me.ComboBox25R.Items.AddRange(New Object() {"3", "4", "6"})
        Me.ComboBox25R.Location = New System.Drawing.Point(144, 74)
        Me.ComboBox25R.Size = New System.Drawing.Size(132, 23)
        Me.ComboBox25R.Name = "ComboBox25R"
        Me.ComboBox25R.TabIndex = 1
        '
        'ComboBox24R
        '
        Me.ComboBox24R.FormattingEnabled = True
        Me.ComboBox24R.Items.AddRange(New Object() {"7", "8", "10", "12", "15"})
        Me.ComboBox24R.Location = New System.Drawing.Point(144, 47)
        Me.ComboBox24R.Size = New System.Drawing.Size(132, 23)
        Me.ComboBox24R.Name = "ComboBox24R"
        Me.ComboBox24R.TabIndex = 2
        '
        'TextBox202R
        '
        Me.TextBox202R.Location = New System.Drawing.Point(8, 140)
        Me.TextBox202R.Size = New System.Drawing.Size(64, 23)
        Me.TextBox202R.Name = "TextBox202R"
        Me.TextBox202R.TabIndex = 3
        '
        'TextBox201R
        '
        Me.TextBox201R.Location = New System.Drawing.Point(348, 110)
        Me.TextBox201R.Size = New System.Drawing.Size(64, 23)
        Me.TextBox201R.Name = "TextBox201R"
        Me.TextBox201R.TabIndex = 4
        '
        'TextBox200R
        '
        Me.TextBox200R.Location = New System.Drawing.Point(212, 110)
        Me.TextBox200R.Size = New System.Drawing.Size(64, 23)
        Me.TextBox200R.Name = "TextBox200R"
        Me.TextBox200R.TabIndex = 5
        '
        'TextBox199R
        '
        Me.TextBox199R.Location = New System.Drawing.Point(76, 110)
        Me.TextBox199R.Size = New System.Drawing.Size(64, 23)
        Me.TextBox199R.Name = "TextBox199R"
        Me.TextBox199R.TabIndex = 6
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(144, 110)
        Me.Label108.Size = New System.Drawing.Size(64, 23)
        Me.Label108.Name = "Label108"
        Me.Label108.TabIndex = 7
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(280, 74)
        Me.Label106.Size = New System.Drawing.Size(132, 23)
        Me.Label106.Name = "Label106"
        Me.Label106.TabIndex = 8
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(280, 47)
        Me.Label105.Size = New System.Drawing.Size(132, 23)
        Me.Label105.Name = "Label105"
        Me.Label105.TabIndex = 9
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(280, 20)
        Me.Label104.Size = New System.Drawing.Size(132, 23)
        Me.Label104.Name = "Label104"
        Me.Label104.TabIndex = 10
        '
        'TextBox203R
        '
        Me.TextBox203R.Location = New System.Drawing.Point(76, 140)
        Me.TextBox203R.Size = New System.Drawing.Size(64, 23)
        Me.TextBox203R.Name = "TextBox203R"
        Me.TextBox203R.TabIndex = 11
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox26R)
        Me.GroupBox2.Controls.Add(Me.TextBox206R)
        Me.GroupBox2.Controls.Add(Me.TextBox205R)
        Me.GroupBox2.Controls.Add(Me.TextBox204R)
        Me.GroupBox2.Controls.Add(Me.TextBox208R)
        Me.GroupBox2.Controls.Add(Me.TextBox207R)
        Me.GroupBox2.Controls.Add(Me.Label112)
        Me.GroupBox2.Controls.Add(Me.Label111)
        Me.GroupBox2.Controls.Add(Me.Label110)
        Me.GroupBox2.Controls.Add(Me.Label115)
        Me.GroupBox2.Controls.Add(Me.Label114)
        Me.GroupBox2.Controls.Add(Me.Label113)
        Me.GroupBox2.Controls.Add(Me.Label116)
        Me.GroupBox2.Controls.Add(Me.TextBox210R)
        Me.GroupBox2.Controls.Add(Me.TextBox209R)
        Me.GroupBox2.Controls.Add(Me.Xfog_Kfog1)
        Me.GroupBox2.Controls.Add(Me.TextBox216R)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox2.Controls.Add(Me.CheckBox6)
        Me.GroupBox2.Controls.Add(Me.Button48)
        Me.GroupBox2.Location = New System.Drawing.Point(1000, 399)
        Me.GroupBox2.Size = New System.Drawing.Size(420, 280)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "X-fog/K-fog"
        Me.GroupBox2.Visible = False
        '
        'ComboBox26R
        '
        Me.ComboBox26R.FormattingEnabled = True
        Me.ComboBox26R.Items.AddRange(New Object() {"10", "16", "20", "30", "40"})
        Me.ComboBox26R.Location = New System.Drawing.Point(144, 40)
        Me.ComboBox26R.Size = New System.Drawing.Size(132, 23)
        Me.ComboBox26R.Name = "ComboBox26R"
        Me.ComboBox26R.TabIndex = 0
        '
        'TextBox206R
        '
        Me.TextBox206R.Location = New System.Drawing.Point(348, 80)
        Me.TextBox206R.Size = New System.Drawing.Size(64, 23)
        Me.TextBox206R.Name = "TextBox206R"
        Me.TextBox206R.TabIndex = 1
        '
        'TextBox205R
        '
        Me.TextBox205R.Location = New System.Drawing.Point(212, 80)
        Me.TextBox205R.Size = New System.Drawing.Size(64, 23)
        Me.TextBox205R.Name = "TextBox205R"
        Me.TextBox205R.TabIndex = 2
        '
        'TextBox204R
        '
        Me.TextBox204R.Location = New System.Drawing.Point(76, 80)
        Me.TextBox204R.Size = New System.Drawing.Size(64, 23)
        Me.TextBox204R.Name = "TextBox204R"
        Me.TextBox204R.TabIndex = 3
        '
        'TextBox208R
        '
        Me.TextBox208R.Location = New System.Drawing.Point(212, 107)
        Me.TextBox208R.Size = New System.Drawing.Size(64, 23)
        Me.TextBox208R.Name = "TextBox208R"
        Me.TextBox208R.TabIndex = 4
        '
        'TextBox207R
        '
        Me.TextBox207R.Location = New System.Drawing.Point(76, 107)
        Me.TextBox207R.Size = New System.Drawing.Size(64, 23)
        Me.TextBox207R.Name = "TextBox207R"
        Me.TextBox207R.TabIndex = 5
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(144, 80)
        Me.Label112.Size = New System.Drawing.Size(64, 23)
        Me.Label112.Name = "Label112"
        Me.Label112.TabIndex = 6
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(8, 80)
        Me.Label111.Size = New System.Drawing.Size(64, 23)
        Me.Label111.Name = "Label111"
        Me.Label111.TabIndex = 7
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(280, 40)
        Me.Label110.Size = New System.Drawing.Size(132, 23)
        Me.Label110.Name = "Label110"
        Me.Label110.TabIndex = 8
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(144, 107)
        Me.Label115.Size = New System.Drawing.Size(64, 23)
        Me.Label115.Name = "Label115"
        Me.Label115.TabIndex = 9
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(8, 107)
        Me.Label114.Size = New System.Drawing.Size(64, 23)
        Me.Label114.Name = "Label114"
        Me.Label114.TabIndex = 10
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(280, 80)
        Me.Label113.Size = New System.Drawing.Size(64, 23)
        Me.Label113.Name = "Label113"
        Me.Label113.TabIndex = 11
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(280, 107)
        Me.Label116.Size = New System.Drawing.Size(64, 23)
        Me.Label116.Name = "Label116"
        Me.Label116.TabIndex = 12
        '
        'TextBox210R
        '
        Me.TextBox210R.Location = New System.Drawing.Point(8, 134)
        Me.TextBox210R.Size = New System.Drawing.Size(64, 23)
        Me.TextBox210R.Name = "TextBox210R"
        Me.TextBox210R.TabIndex = 13
        '
        'TextBox209R
        '
        Me.TextBox209R.Location = New System.Drawing.Point(348, 107)
        Me.TextBox209R.Size = New System.Drawing.Size(64, 23)
        Me.TextBox209R.Name = "TextBox209R"
        Me.TextBox209R.TabIndex = 14
        '
        'Xfog_Kfog1
        '
        Me.Xfog_Kfog1.Location = New System.Drawing.Point(8, 240)
        Me.Xfog_Kfog1.Size = New System.Drawing.Size(120, 30)
        Me.Xfog_Kfog1.Name = "Xfog_Kfog1"
        Me.Xfog_Kfog1.TabIndex = 15
        Me.Xfog_Kfog1.Text = "X-fog/K-fog"
        Me.Xfog_Kfog1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox29R)
        Me.GroupBox3.Controls.Add(Me.ComboBox28R)
        Me.GroupBox3.Controls.Add(Me.ComboBox27R)
        Me.GroupBox3.Controls.Add(Me.Label118)
        Me.GroupBox3.Controls.Add(Me.ComboBox30R)
        Me.GroupBox3.Controls.Add(Me.Label120)
        Me.GroupBox3.Controls.Add(Me.Label119)
        Me.GroupBox3.Controls.Add(Me.TextBox213R)
        Me.GroupBox3.Controls.Add(Me.TextBox212R)
        Me.GroupBox3.Controls.Add(Me.TextBox211R)
        Me.GroupBox3.Controls.Add(Me.Label121)
        Me.GroupBox3.Controls.Add(Me.Label124)
        Me.GroupBox3.Controls.Add(Me.Label123)
        Me.GroupBox3.Controls.Add(Me.Label122)
        Me.GroupBox3.Controls.Add(Me.TextBox214R)
        Me.GroupBox3.Controls.Add(Me.Label125)
        Me.GroupBox3.Controls.Add(Me.Kälfogar)
        Me.GroupBox3.Controls.Add(Me.ComboBox31R)
        Me.GroupBox3.Controls.Add(Me.Label117)
        Me.GroupBox3.Controls.Add(Me.ComboBox32R)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Controls.Add(Me.CheckBox5)
        Me.GroupBox3.Controls.Add(Me.Button51)
        Me.GroupBox3.Location = New System.Drawing.Point(1000, 39)
        Me.GroupBox3.Size = New System.Drawing.Size(420, 280)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Kälfogar"
        Me.GroupBox3.Visible = False
        '
        'ComboBox29R
        '
        Me.ComboBox29R.FormattingEnabled = True
        Me.ComboBox29R.Items.AddRange(New Object() {"3", "4", "5", "6", "8", "10"})
        Me.ComboBox29R.Location = New System.Drawing.Point(280, 70)
        Me.ComboBox29R.Size = New System.Drawing.Size(64, 23)
        Me.ComboBox29R.Name = "ComboBox29R"
        Me.ComboBox29R.TabIndex = 0
        '
        'ComboBox28R
        '
        Me.ComboBox28R.FormattingEnabled = True
        Me.ComboBox28R.Items.AddRange(New Object() {"3", "4", "5", "6", "8", "10"})
        Me.ComboBox28R.Location = New System.Drawing.Point(144, 70)
        Me.ComboBox28R.Size = New System.Drawing.Size(64, 23)
        Me.ComboBox28R.Name = "ComboBox28R"
        Me.ComboBox28R.TabIndex = 1
        '
        'ComboBox27R
        '
        Me.ComboBox27R.FormattingEnabled = True
        Me.ComboBox27R.Items.AddRange(New Object() {"3", "4", "5", "6", "8", "10"})
        Me.ComboBox27R.Location = New System.Drawing.Point(8, 70)
        Me.ComboBox27R.Size = New System.Drawing.Size(64, 23)
        Me.ComboBox27R.Name = "ComboBox27R"
        Me.ComboBox27R.TabIndex = 2
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(280, 40)
        Me.Label118.Size = New System.Drawing.Size(132, 23)
        Me.Label118.Name = "Label118"
        Me.Label118.TabIndex = 3
        '
        'ComboBox30R
        '
        Me.ComboBox30R.FormattingEnabled = True
        Me.ComboBox30R.Items.AddRange(New Object() {"3", "4", "5", "6", "8", "10"})
        Me.ComboBox30R.Location = New System.Drawing.Point(8, 97)
        Me.ComboBox30R.Size = New System.Drawing.Size(64, 23)
        Me.ComboBox30R.Name = "ComboBox30R"
        Me.ComboBox30R.TabIndex = 4
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(212, 70)
        Me.Label120.Size = New System.Drawing.Size(64, 23)
        Me.Label120.Name = "Label120"
        Me.Label120.TabIndex = 5
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(76, 70)
        Me.Label119.Size = New System.Drawing.Size(64, 23)
        Me.Label119.Name = "Label119"
        Me.Label119.TabIndex = 6
        '
        'TextBox213R
        '
        Me.TextBox213R.Location = New System.Drawing.Point(144, 124)
        Me.TextBox213R.Size = New System.Drawing.Size(64, 23)
        Me.TextBox213R.Name = "TextBox213R"
        Me.TextBox213R.TabIndex = 7
        '
        'TextBox212R
        '
        Me.TextBox212R.Location = New System.Drawing.Point(76, 124)
        Me.TextBox212R.Size = New System.Drawing.Size(64, 23)
        Me.TextBox212R.Name = "TextBox212R"
        Me.TextBox212R.TabIndex = 8
        '
        'TextBox211R
        '
        Me.TextBox211R.Location = New System.Drawing.Point(8, 124)
        Me.TextBox211R.Size = New System.Drawing.Size(64, 23)
        Me.TextBox211R.Name = "TextBox211R"
        Me.TextBox211R.TabIndex = 9
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(348, 70)
        Me.Label121.Size = New System.Drawing.Size(64, 23)
        Me.Label121.Name = "Label121"
        Me.Label121.TabIndex = 10
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(348, 97)
        Me.Label124.Size = New System.Drawing.Size(64, 23)
        Me.Label124.Name = "Label124"
        Me.Label124.TabIndex = 11
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(212, 97)
        Me.Label123.Size = New System.Drawing.Size(64, 23)
        Me.Label123.Name = "Label123"
        Me.Label123.TabIndex = 12
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(76, 97)
        Me.Label122.Size = New System.Drawing.Size(64, 23)
        Me.Label122.Name = "Label122"
        Me.Label122.TabIndex = 13
        '
        'TextBox214R
        '
        Me.TextBox214R.Location = New System.Drawing.Point(212, 124)
        Me.TextBox214R.Size = New System.Drawing.Size(64, 23)
        Me.TextBox214R.Name = "TextBox214R"
        Me.TextBox214R.TabIndex = 14
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(280, 124)
        Me.Label125.Size = New System.Drawing.Size(64, 23)
        Me.Label125.Name = "Label125"
        Me.Label125.TabIndex = 15
        '
        'Kälfogar
        '
        Me.Kälfogar.Location = New System.Drawing.Point(8, 240)
        Me.Kälfogar.Size = New System.Drawing.Size(120, 30)
        Me.Kälfogar.Name = "Kälfogar"
        Me.Kälfogar.TabIndex = 16
        Me.Kälfogar.Text = "Kälfogar"
        Me.Kälfogar.UseVisualStyleBackColor = True
        '
        'TextBox215R
        '
        Me.TextBox215R.Location = New System.Drawing.Point(144, 140)
        Me.TextBox215R.Size = New System.Drawing.Size(64, 23)
        Me.TextBox215R.Name = "TextBox215R"
        Me.TextBox215R.TabIndex = 12
        '
        'TextBox216R
        '
        Me.TextBox216R.Location = New System.Drawing.Point(76, 134)
        Me.TextBox216R.Size = New System.Drawing.Size(64, 23)
        Me.TextBox216R.Name = "TextBox216R"
        Me.TextBox216R.TabIndex = 16
        '
        'ComboBox31R
        '
        Me.ComboBox31R.FormattingEnabled = True
        Me.ComboBox31R.Items.AddRange(New Object() {"3", "4", "5", "6", "8", "10"})
        Me.ComboBox31R.Location = New System.Drawing.Point(144, 97)
        Me.ComboBox31R.Size = New System.Drawing.Size(64, 23)
        Me.ComboBox31R.Name = "ComboBox31R"
        Me.ComboBox31R.TabIndex = 17
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(8, 110)
        Me.Label107.Size = New System.Drawing.Size(64, 23)
        Me.Label107.Name = "Label107"
        Me.Label107.TabIndex = 13
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(144, 40)
        Me.Label117.Size = New System.Drawing.Size(132, 23)
        Me.Label117.Name = "Label117"
        Me.Label117.TabIndex = 18
        '
        'ComboBox32R
        '
        Me.ComboBox32R.FormattingEnabled = True
        Me.ComboBox32R.Items.AddRange(New Object() {"3", "4", "5", "6", "8", "10"})
        Me.ComboBox32R.Location = New System.Drawing.Point(280, 97)
        Me.ComboBox32R.Size = New System.Drawing.Size(64, 23)
        Me.ComboBox32R.Name = "ComboBox32R"
        Me.ComboBox32R.TabIndex = 19
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(8, 40)
        Me.RadioButton1.Size = New System.Drawing.Size(132, 23)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabIndex = 20
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Kälsvets"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(8, 40)
        Me.RadioButton2.Size = New System.Drawing.Size(132, 23)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabIndex = 17
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "X/K-fog"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(8, 20)
        Me.RadioButton3.Size = New System.Drawing.Size(132, 23)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabIndex = 14
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "V-fog"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(8, 74)
        Me.RadioButton5.Size = New System.Drawing.Size(132, 23)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.TabIndex = 15
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "V-fog 3"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(8, 47)
        Me.RadioButton4.Size = New System.Drawing.Size(132, 23)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabIndex = 16
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "V-fog 2"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(5, 30)
        Me.RadioButton6.Size = New System.Drawing.Size(62, 18)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "X/K-fog"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(137, 30)
        Me.RadioButton8.Size = New System.Drawing.Size(62, 18)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.TabIndex = 1
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "V-fog"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(71, 30)
        Me.RadioButton7.Size = New System.Drawing.Size(62, 18)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.TabIndex = 2
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Kälfog"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(128, 200)
        Me.CheckBox2.Size = New System.Drawing.Size(116, 21)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 21
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(8, 200)
        Me.CheckBox1.Size = New System.Drawing.Size(116, 21)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 22
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(302, 223)
        Me.CheckBox3.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.TabIndex = 17
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'N_funktion1
        '
        Me.N_funktion1.Location = New System.Drawing.Point(308, 240)
        Me.N_funktion1.Size = New System.Drawing.Size(96, 26)
        Me.N_funktion1.Name = "N_funktion1"
        Me.N_funktion1.TabIndex = 18
        Me.N_funktion1.Text = "N-funktion"
        Me.N_funktion1.UseVisualStyleBackColor = True
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(280, 110)
        Me.Label127.Size = New System.Drawing.Size(64, 23)
        Me.Label127.Name = "Label127"
        Me.Label127.TabIndex = 19
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(8, 200)
        Me.CheckBox4.Size = New System.Drawing.Size(116, 21)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.TabIndex = 18
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'TabPage4_Label218
        '
        Me.TabPage4_Label218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4_Label218.Location = New System.Drawing.Point(4, 4)
        Me.TabPage4_Label218.Size = New System.Drawing.Size(77, 28)
        Me.TabPage4_Label218.Name = "TabPage4_Label218"
        Me.TabPage4_Label218.TabIndex = 0
        '
        'TabPage4_Label217
        '
        Me.TabPage4_Label217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4_Label217.Location = New System.Drawing.Point(83, 4)
        Me.TabPage4_Label217.Size = New System.Drawing.Size(77, 28)
        Me.TabPage4_Label217.Name = "TabPage4_Label217"
        Me.TabPage4_Label217.TabIndex = 1
        '
        'TabPage4_Label216
        '
        Me.TabPage4_Label216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4_Label216.Location = New System.Drawing.Point(162, 4)
        Me.TabPage4_Label216.Size = New System.Drawing.Size(77, 28)
        Me.TabPage4_Label216.Name = "TabPage4_Label216"
        Me.TabPage4_Label216.TabIndex = 2
        '
        'TabPage4_Label215
        '
        Me.TabPage4_Label215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4_Label215.Location = New System.Drawing.Point(241, 4)
        Me.TabPage4_Label215.Size = New System.Drawing.Size(77, 28)
        Me.TabPage4_Label215.Name = "TabPage4_Label215"
        Me.TabPage4_Label215.TabIndex = 3
        '
        'TabPage4_Label214
        '
        Me.TabPage4_Label214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4_Label214.Location = New System.Drawing.Point(320, 4)
        Me.TabPage4_Label214.Size = New System.Drawing.Size(77, 28)
        Me.TabPage4_Label214.Name = "TabPage4_Label214"
        Me.TabPage4_Label214.TabIndex = 4
        '
        'TabPage4_Label213
        '
        Me.TabPage4_Label213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4_Label213.Location = New System.Drawing.Point(399, 4)
        Me.TabPage4_Label213.Size = New System.Drawing.Size(77, 28)
        Me.TabPage4_Label213.Name = "TabPage4_Label213"
        Me.TabPage4_Label213.TabIndex = 5
        '
        'Label223
        '
        Me.Label223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label223.Location = New System.Drawing.Point(478, 4)
        Me.Label223.Size = New System.Drawing.Size(77, 28)
        Me.Label223.Name = "Label223"
        Me.Label223.TabIndex = 6
        '
        'Label224
        '
        Me.Label224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label224.Location = New System.Drawing.Point(557, 4)
        Me.Label224.Size = New System.Drawing.Size(77, 28)
        Me.Label224.Name = "Label224"
        Me.Label224.TabIndex = 7
        '
        'Label225
        '
        Me.Label225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label225.Location = New System.Drawing.Point(636, 4)
        Me.Label225.Size = New System.Drawing.Size(77, 28)
        Me.Label225.Name = "Label225"
        Me.Label225.TabIndex = 8
        '
        'Label226
        '
        Me.Label226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label226.Location = New System.Drawing.Point(4, 34)
        Me.Label226.Size = New System.Drawing.Size(77, 28)
        Me.Label226.Name = "Label226"
        Me.Label226.TabIndex = 9
        '
        'Label227
        '
        Me.Label227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label227.Location = New System.Drawing.Point(83, 34)
        Me.Label227.Size = New System.Drawing.Size(77, 28)
        Me.Label227.Name = "Label227"
        Me.Label227.TabIndex = 10
        '
        'Label228
        '
        Me.Label228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label228.Location = New System.Drawing.Point(162, 34)
        Me.Label228.Size = New System.Drawing.Size(77, 28)
        Me.Label228.Name = "Label228"
        Me.Label228.TabIndex = 11
        '
        'Label229
        '
        Me.Label229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label229.Location = New System.Drawing.Point(241, 34)
        Me.Label229.Size = New System.Drawing.Size(77, 28)
        Me.Label229.Name = "Label229"
        Me.Label229.TabIndex = 12
        '
        'Label230
        '
        Me.Label230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label230.Location = New System.Drawing.Point(320, 34)
        Me.Label230.Size = New System.Drawing.Size(77, 28)
        Me.Label230.Name = "Label230"
        Me.Label230.TabIndex = 13
        '
        'Label231
        '
        Me.Label231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label231.Location = New System.Drawing.Point(399, 34)
        Me.Label231.Size = New System.Drawing.Size(77, 28)
        Me.Label231.Name = "Label231"
        Me.Label231.TabIndex = 14
        '
        'Label232
        '
        Me.Label232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label232.Location = New System.Drawing.Point(478, 34)
        Me.Label232.Size = New System.Drawing.Size(77, 28)
        Me.Label232.Name = "Label232"
        Me.Label232.TabIndex = 15
        '
        'Label233
        '
        Me.Label233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label233.Location = New System.Drawing.Point(557, 34)
        Me.Label233.Size = New System.Drawing.Size(77, 28)
        Me.Label233.Name = "Label233"
        Me.Label233.TabIndex = 16
        '
        'Label234
        '
        Me.Label234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label234.Location = New System.Drawing.Point(636, 34)
        Me.Label234.Size = New System.Drawing.Size(77, 28)
        Me.Label234.Name = "Label234"
        Me.Label234.TabIndex = 17
        '
        'Label236
        '
        Me.Label236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label236.Location = New System.Drawing.Point(4, 64)
        Me.Label236.Size = New System.Drawing.Size(77, 28)
        Me.Label236.Name = "Label236"
        Me.Label236.TabIndex = 18
        '
        'Label237
        '
        Me.Label237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label237.Location = New System.Drawing.Point(83, 64)
        Me.Label237.Size = New System.Drawing.Size(77, 28)
        Me.Label237.Name = "Label237"
        Me.Label237.TabIndex = 19
        '
        'Label204
        '
        Me.Label204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label204.Location = New System.Drawing.Point(162, 64)
        Me.Label204.Size = New System.Drawing.Size(77, 28)
        Me.Label204.Name = "Label204"
        Me.Label204.TabIndex = 20
        '
        'Label203
        '
        Me.Label203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label203.Location = New System.Drawing.Point(241, 64)
        Me.Label203.Size = New System.Drawing.Size(77, 28)
        Me.Label203.Name = "Label203"
        Me.Label203.TabIndex = 21
        '
        'Label202
        '
        Me.Label202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label202.Location = New System.Drawing.Point(320, 64)
        Me.Label202.Size = New System.Drawing.Size(77, 28)
        Me.Label202.Name = "Label202"
        Me.Label202.TabIndex = 22
        '
        'Label201
        '
        Me.Label201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label201.Location = New System.Drawing.Point(399, 64)
        Me.Label201.Size = New System.Drawing.Size(77, 28)
        Me.Label201.Name = "Label201"
        Me.Label201.TabIndex = 23
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label298)
        Me.TabPage5.Controls.Add(Me.Label299)
        Me.TabPage5.Controls.Add(Me.Label205)
        Me.TabPage5.Controls.Add(Me.Label208)
        Me.TabPage5.Controls.Add(Me.Label209)
        Me.TabPage5.Controls.Add(Me.Label210)
        Me.TabPage5.Controls.Add(Me.Label235)
        Me.TabPage5.Controls.Add(Me.Label238)
        Me.TabPage5.Controls.Add(Me.Label239)
        Me.TabPage5.Controls.Add(Me.Label240)
        Me.TabPage5.Controls.Add(Me.Label241)
        Me.TabPage5.Controls.Add(Me.Label244)
        Me.TabPage5.Controls.Add(Me.Label245)
        Me.TabPage5.Controls.Add(Me.Label246)
        Me.TabPage5.Controls.Add(Me.Label247)
        Me.TabPage5.Controls.Add(Me.Label248)
        Me.TabPage5.Controls.Add(Me.Label249)
        Me.TabPage5.Controls.Add(Me.Label250)
        Me.TabPage5.Controls.Add(Me.Label251)
        Me.TabPage5.Controls.Add(Me.Label254)
        Me.TabPage5.Controls.Add(Me.Label255)
        Me.TabPage5.Controls.Add(Me.Label256)
        Me.TabPage5.Controls.Add(Me.Label257)
        Me.TabPage5.Controls.Add(Me.Label258)
        Me.TabPage5.Controls.Add(Me.Label259)
        Me.TabPage5.Controls.Add(Me.Label260)
        Me.TabPage5.Controls.Add(Me.Label261)
        Me.TabPage5.Controls.Add(Me.Label264)
        Me.TabPage5.Controls.Add(Me.Label265)
        Me.TabPage5.Controls.Add(Me.Label266)
        Me.TabPage5.Controls.Add(Me.Label267)
        Me.TabPage5.Controls.Add(Me.Label268)
        Me.TabPage5.Controls.Add(Me.Label269)
        Me.TabPage5.Controls.Add(Me.Label270)
        Me.TabPage5.Controls.Add(Me.Label271)
        Me.TabPage5.Controls.Add(Me.TabPage5_Label274)
        Me.TabPage5.Controls.Add(Me.TabPage5_Label275)
        Me.TabPage5.Controls.Add(Me.TabPage5_Label276)
        Me.TabPage5.Controls.Add(Me.TabPage5_Label277)
        Me.TabPage5.Controls.Add(Me.TabPage5_Label278)
        Me.TabPage5.Controls.Add(Me.TabPage5_Label279)
        Me.TabPage5.Controls.Add(Me.Tabpage5_Label280)
        Me.TabPage5.Controls.Add(Me.TabPage5_Label281)
        Me.TabPage5.Controls.Add(Me.Label284)
        Me.TabPage5.Controls.Add(Me.Label285)
        Me.TabPage5.Controls.Add(Me.Label286)
        Me.TabPage5.Controls.Add(Me.Label287)
        Me.TabPage5.Controls.Add(Me.Label288)
        Me.TabPage5.Controls.Add(Me.Label289)
        Me.TabPage5.Controls.Add(Me.Label290)
        Me.TabPage5.Controls.Add(Me.Label291)
        Me.TabPage5.Controls.Add(Me.Label292)
        Me.TabPage5.Controls.Add(Me.Label293)
        Me.TabPage5.Controls.Add(Me.Label294)
        Me.TabPage5.Controls.Add(Me.Label295)
        Me.TabPage5.Controls.Add(Me.Label296)
        Me.TabPage5.Controls.Add(Me.Label297)
        Me.TabPage5.Controls.Add(Me.Label300)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Size = New System.Drawing.Size(722, 394)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label298
        '
        Me.Label298.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label298.Location = New System.Drawing.Point(4, 4)
        Me.Label298.Size = New System.Drawing.Size(77, 28)
        Me.Label298.Name = "Label298"
        Me.Label298.TabIndex = 0
        '
        'Label299
        '
        Me.Label299.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label299.Location = New System.Drawing.Point(83, 4)
        Me.Label299.Size = New System.Drawing.Size(77, 28)
        Me.Label299.Name = "Label299"
        Me.Label299.TabIndex = 1
        '
        'Label205
        '
        Me.Label205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label205.Location = New System.Drawing.Point(162, 4)
        Me.Label205.Size = New System.Drawing.Size(77, 28)
        Me.Label205.Name = "Label205"
        Me.Label205.TabIndex = 2
        '
        'Label208
        '
        Me.Label208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label208.Location = New System.Drawing.Point(241, 4)
        Me.Label208.Size = New System.Drawing.Size(77, 28)
        Me.Label208.Name = "Label208"
        Me.Label208.TabIndex = 3
        '
        'Label209
        '
        Me.Label209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label209.Location = New System.Drawing.Point(320, 4)
        Me.Label209.Size = New System.Drawing.Size(77, 28)
        Me.Label209.Name = "Label209"
        Me.Label209.TabIndex = 4
        '
        'Label210
        '
        Me.Label210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label210.Location = New System.Drawing.Point(399, 4)
        Me.Label210.Size = New System.Drawing.Size(77, 28)
        Me.Label210.Name = "Label210"
        Me.Label210.TabIndex = 5
    End Sub

End Class
