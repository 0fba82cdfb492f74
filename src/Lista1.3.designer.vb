Partial Class Lista1
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.TextBox161c.Location = New System.Drawing.Point(972, 666)
        Me.TextBox161c.Name = "TextBox161c"
        Me.TextBox161c.Size = New System.Drawing.Size(75, 20)
        Me.TextBox161c.TabIndex = 120
        Me.TextBox161c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox144c
        '
        Me.TextBox144c.Location = New System.Drawing.Point(1053, 639)
        Me.TextBox144c.MaxLength = 22
        Me.TextBox144c.Name = "TextBox144c"
        Me.TextBox144c.Size = New System.Drawing.Size(140, 20)
        Me.TextBox144c.TabIndex = 110
        Me.TextBox144c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox143c
        '
        Me.TextBox143c.Location = New System.Drawing.Point(972, 640)
        Me.TextBox143c.Name = "TextBox143c"
        Me.TextBox143c.Size = New System.Drawing.Size(75, 20)
        Me.TextBox143c.TabIndex = 109
        Me.TextBox143c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox126c
        '
        Me.TextBox126c.Location = New System.Drawing.Point(1053, 613)
        Me.TextBox126c.MaxLength = 22
        Me.TextBox126c.Name = "TextBox126c"
        Me.TextBox126c.Size = New System.Drawing.Size(140, 20)
        Me.TextBox126c.TabIndex = 99
        Me.TextBox126c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox125c
        '
        Me.TextBox125c.Location = New System.Drawing.Point(972, 614)
        Me.TextBox125c.Name = "TextBox125c"
        Me.TextBox125c.Size = New System.Drawing.Size(75, 20)
        Me.TextBox125c.TabIndex = 98
        Me.TextBox125c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox108c
        '
        Me.TextBox108c.Location = New System.Drawing.Point(1053, 587)
        Me.TextBox108c.MaxLength = 22
        Me.TextBox108c.Name = "TextBox108c"
        Me.TextBox108c.Size = New System.Drawing.Size(140, 20)
        Me.TextBox108c.TabIndex = 88
        Me.TextBox108c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox107c
        '
        Me.TextBox107c.Location = New System.Drawing.Point(972, 588)
        Me.TextBox107c.Name = "TextBox107c"
        Me.TextBox107c.Size = New System.Drawing.Size(75, 20)
        Me.TextBox107c.TabIndex = 87
        Me.TextBox107c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox90c
        '
        Me.TextBox90c.Location = New System.Drawing.Point(1053, 561)
        Me.TextBox90c.MaxLength = 22
        Me.TextBox90c.Name = "TextBox90c"
        Me.TextBox90c.Size = New System.Drawing.Size(140, 20)
        Me.TextBox90c.TabIndex = 77
        Me.TextBox90c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox89c
        '
        Me.TextBox89c.Location = New System.Drawing.Point(972, 562)
        Me.TextBox89c.Name = "TextBox89c"
        Me.TextBox89c.Size = New System.Drawing.Size(75, 20)
        Me.TextBox89c.TabIndex = 76
        Me.TextBox89c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox72c
        '
        Me.TextBox72c.Location = New System.Drawing.Point(1053, 535)
        Me.TextBox72c.MaxLength = 22
        Me.TextBox72c.Name = "TextBox72c"
        Me.TextBox72c.Size = New System.Drawing.Size(140, 20)
        Me.TextBox72c.TabIndex = 66
        Me.TextBox72c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox71c
        '
        Me.TextBox71c.Location = New System.Drawing.Point(972, 536)
        Me.TextBox71c.Name = "TextBox71c"
        Me.TextBox71c.Size = New System.Drawing.Size(75, 20)
        Me.TextBox71c.TabIndex = 65
        Me.TextBox71c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox54c
        '
        Me.TextBox54c.Location = New System.Drawing.Point(1053, 509)
        Me.TextBox54c.MaxLength = 22
        Me.TextBox54c.Name = "TextBox54c"
        Me.TextBox54c.Size = New System.Drawing.Size(140, 20)
        Me.TextBox54c.TabIndex = 55
        Me.TextBox54c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox53c
        '
        Me.TextBox53c.Location = New System.Drawing.Point(972, 510)
        Me.TextBox53c.Name = "TextBox53c"
        Me.TextBox53c.Size = New System.Drawing.Size(75, 20)
        Me.TextBox53c.TabIndex = 54
        Me.TextBox53c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36c
        '
        Me.TextBox36c.Location = New System.Drawing.Point(1053, 483)
        Me.TextBox36c.MaxLength = 22
        Me.TextBox36c.Name = "TextBox36c"
        Me.TextBox36c.Size = New System.Drawing.Size(140, 20)
        Me.TextBox36c.TabIndex = 44
        Me.TextBox36c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35c
        '
        Me.TextBox35c.Location = New System.Drawing.Point(972, 484)
        Me.TextBox35c.Name = "TextBox35c"
        Me.TextBox35c.Size = New System.Drawing.Size(75, 20)
        Me.TextBox35c.TabIndex = 43
        Me.TextBox35c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18c
        '
        Me.TextBox18c.Location = New System.Drawing.Point(1052, 458)
        Me.TextBox18c.MaxLength = 22
        Me.TextBox18c.Name = "TextBox18c"
        Me.TextBox18c.Size = New System.Drawing.Size(140, 20)
        Me.TextBox18c.TabIndex = 33
        Me.TextBox18c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17c
        '
        Me.TextBox17c.Location = New System.Drawing.Point(972, 458)
        Me.TextBox17c.Name = "TextBox17c"
        Me.TextBox17c.Size = New System.Drawing.Size(75, 20)
        Me.TextBox17c.TabIndex = 32
        Me.TextBox17c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox178c
        '
        Me.TextBox178c.Location = New System.Drawing.Point(907, 692)
        Me.TextBox178c.Name = "TextBox178c"
        Me.TextBox178c.Size = New System.Drawing.Size(61, 20)
        Me.TextBox178c.TabIndex = 130
        Me.TextBox178c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox177c
        '
        Me.TextBox177c.Location = New System.Drawing.Point(863, 692)
        Me.TextBox177c.Name = "TextBox177c"
        Me.TextBox177c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox177c.TabIndex = 129
        Me.TextBox177c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox176c
        '
        Me.TextBox176c.Location = New System.Drawing.Point(819, 692)
        Me.TextBox176c.Name = "TextBox176c"
        Me.TextBox176c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox176c.TabIndex = 128
        Me.TextBox176c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox175c
        '
        Me.TextBox175c.Location = New System.Drawing.Point(775, 692)
        Me.TextBox175c.Name = "TextBox175c"
        Me.TextBox175c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox175c.TabIndex = 127
        Me.TextBox175c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox174c
        '
        Me.TextBox174c.Location = New System.Drawing.Point(730, 692)
        Me.TextBox174c.Name = "TextBox174c"
        Me.TextBox174c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox174c.TabIndex = 126
        Me.TextBox174c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox173c
        '
        Me.TextBox173c.Location = New System.Drawing.Point(686, 692)
        Me.TextBox173c.Name = "TextBox173c"
        Me.TextBox173c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox173c.TabIndex = 125
        Me.TextBox173c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox172c
        '
        Me.TextBox172c.Location = New System.Drawing.Point(642, 692)
        Me.TextBox172c.Name = "TextBox172c"
        Me.TextBox172c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox172c.TabIndex = 124
        Me.TextBox172c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox171c
        '
        Me.TextBox171c.Location = New System.Drawing.Point(571, 693)
        Me.TextBox171c.Name = "TextBox171c"
        Me.TextBox171c.Size = New System.Drawing.Size(66, 20)
        Me.TextBox171c.TabIndex = 123
        Me.TextBox171c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox169c
        '
        Me.TextBox169c.Location = New System.Drawing.Point(491, 692)
        Me.TextBox169c.Name = "TextBox169c"
        Me.TextBox169c.Size = New System.Drawing.Size(36, 20)
        Me.TextBox169c.TabIndex = 607
        Me.TextBox169c.TabStop = False
        Me.TextBox169c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox168c
        '
        Me.TextBox168c.Location = New System.Drawing.Point(418, 692)
        Me.TextBox168c.Name = "TextBox168c"
        Me.TextBox168c.Size = New System.Drawing.Size(67, 20)
        Me.TextBox168c.TabIndex = 606
        Me.TextBox168c.TabStop = False
        Me.TextBox168c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox167c
        '
        Me.TextBox167c.Location = New System.Drawing.Point(346, 692)
        Me.TextBox167c.Name = "TextBox167c"
        Me.TextBox167c.Size = New System.Drawing.Size(67, 20)
        Me.TextBox167c.TabIndex = 605
        Me.TextBox167c.TabStop = False
        Me.TextBox167c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox166c
        '
        Me.TextBox166c.Location = New System.Drawing.Point(108, 692)
        Me.TextBox166c.Name = "TextBox166c"
        Me.TextBox166c.Size = New System.Drawing.Size(46, 20)
        Me.TextBox166c.TabIndex = 604
        Me.TextBox166c.TabStop = False
        Me.TextBox166c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox165c
        '
        Me.TextBox165c.Location = New System.Drawing.Point(266, 692)
        Me.TextBox165c.MaxLength = 4
        Me.TextBox165c.Name = "TextBox165c"
        Me.TextBox165c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox165c.TabIndex = 603
        Me.TextBox165c.TabStop = False
        Me.TextBox165c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox164c
        '
        Me.TextBox164c.Location = New System.Drawing.Point(310, 692)
        Me.TextBox164c.MaxLength = 3
        Me.TextBox164c.Name = "TextBox164c"
        Me.TextBox164c.Size = New System.Drawing.Size(30, 20)
        Me.TextBox164c.TabIndex = 602
        Me.TextBox164c.TabStop = False
        Me.TextBox164c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox163c
        '
        Me.TextBox163c.Location = New System.Drawing.Point(57, 692)
        Me.TextBox163c.MaxLength = 5
        Me.TextBox163c.Name = "TextBox163c"
        Me.TextBox163c.Size = New System.Drawing.Size(45, 20)
        Me.TextBox163c.TabIndex = 122
        Me.TextBox163c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox160c
        '
        Me.TextBox160c.Location = New System.Drawing.Point(907, 666)
        Me.TextBox160c.Name = "TextBox160c"
        Me.TextBox160c.Size = New System.Drawing.Size(61, 20)
        Me.TextBox160c.TabIndex = 119
        Me.TextBox160c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox159c
        '
        Me.TextBox159c.Location = New System.Drawing.Point(863, 666)
        Me.TextBox159c.Name = "TextBox159c"
        Me.TextBox159c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox159c.TabIndex = 118
        Me.TextBox159c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox158c
        '
        Me.TextBox158c.Location = New System.Drawing.Point(819, 666)
        Me.TextBox158c.Name = "TextBox158c"
        Me.TextBox158c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox158c.TabIndex = 117
        Me.TextBox158c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox157c
        '
        Me.TextBox157c.Location = New System.Drawing.Point(775, 666)
        Me.TextBox157c.Name = "TextBox157c"
        Me.TextBox157c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox157c.TabIndex = 116
        Me.TextBox157c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox156c
        '
        Me.TextBox156c.Location = New System.Drawing.Point(730, 666)
        Me.TextBox156c.Name = "TextBox156c"
        Me.TextBox156c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox156c.TabIndex = 115
        Me.TextBox156c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox155c
        '
        Me.TextBox155c.Location = New System.Drawing.Point(686, 666)
        Me.TextBox155c.Name = "TextBox155c"
        Me.TextBox155c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox155c.TabIndex = 114
        Me.TextBox155c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox154c
        '
        Me.TextBox154c.Location = New System.Drawing.Point(642, 666)
        Me.TextBox154c.Name = "TextBox154c"
        Me.TextBox154c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox154c.TabIndex = 113
        Me.TextBox154c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox153c
        '
        Me.TextBox153c.Location = New System.Drawing.Point(571, 667)
        Me.TextBox153c.Name = "TextBox153c"
        Me.TextBox153c.Size = New System.Drawing.Size(66, 20)
        Me.TextBox153c.TabIndex = 112
        Me.TextBox153c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox151c
        '
        Me.TextBox151c.Location = New System.Drawing.Point(491, 666)
        Me.TextBox151c.Name = "TextBox151c"
        Me.TextBox151c.Size = New System.Drawing.Size(36, 20)
        Me.TextBox151c.TabIndex = 601
        Me.TextBox151c.TabStop = False
        Me.TextBox151c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox150c
        '
        Me.TextBox150c.Location = New System.Drawing.Point(418, 666)
        Me.TextBox150c.Name = "TextBox150c"
        Me.TextBox150c.Size = New System.Drawing.Size(67, 20)
        Me.TextBox150c.TabIndex = 600
        Me.TextBox150c.TabStop = False
        Me.TextBox150c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox149c
        '
        Me.TextBox149c.Location = New System.Drawing.Point(346, 666)
        Me.TextBox149c.Name = "TextBox149c"
        Me.TextBox149c.Size = New System.Drawing.Size(67, 20)
        Me.TextBox149c.TabIndex = 599
        Me.TextBox149c.TabStop = False
        Me.TextBox149c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox148c
        '
        Me.TextBox148c.Location = New System.Drawing.Point(108, 666)
        Me.TextBox148c.Name = "TextBox148c"
        Me.TextBox148c.Size = New System.Drawing.Size(46, 20)
        Me.TextBox148c.TabIndex = 598
        Me.TextBox148c.TabStop = False
        Me.TextBox148c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox147c
        '
        Me.TextBox147c.Location = New System.Drawing.Point(266, 666)
        Me.TextBox147c.MaxLength = 4
        Me.TextBox147c.Name = "TextBox147c"
        Me.TextBox147c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox147c.TabIndex = 597
        Me.TextBox147c.TabStop = False
        Me.TextBox147c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox146c
        '
        Me.TextBox146c.Location = New System.Drawing.Point(310, 666)
        Me.TextBox146c.MaxLength = 3
        Me.TextBox146c.Name = "TextBox146c"
        Me.TextBox146c.Size = New System.Drawing.Size(30, 20)
        Me.TextBox146c.TabIndex = 596
        Me.TextBox146c.TabStop = False
        Me.TextBox146c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox145c
        '
        Me.TextBox145c.Location = New System.Drawing.Point(57, 666)
        Me.TextBox145c.MaxLength = 5
        Me.TextBox145c.Name = "TextBox145c"
        Me.TextBox145c.Size = New System.Drawing.Size(45, 20)
        Me.TextBox145c.TabIndex = 111
        Me.TextBox145c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox142c
        '
        Me.TextBox142c.Location = New System.Drawing.Point(907, 640)
        Me.TextBox142c.Name = "TextBox142c"
        Me.TextBox142c.Size = New System.Drawing.Size(61, 20)
        Me.TextBox142c.TabIndex = 108
        Me.TextBox142c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox141c
        '
        Me.TextBox141c.Location = New System.Drawing.Point(863, 640)
        Me.TextBox141c.Name = "TextBox141c"
        Me.TextBox141c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox141c.TabIndex = 107
        Me.TextBox141c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox140c
        '
        Me.TextBox140c.Location = New System.Drawing.Point(819, 640)
        Me.TextBox140c.Name = "TextBox140c"
        Me.TextBox140c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox140c.TabIndex = 106
        Me.TextBox140c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox139c
        '
        Me.TextBox139c.Location = New System.Drawing.Point(775, 640)
        Me.TextBox139c.Name = "TextBox139c"
        Me.TextBox139c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox139c.TabIndex = 105
        Me.TextBox139c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox138c
        '
        Me.TextBox138c.Location = New System.Drawing.Point(730, 640)
        Me.TextBox138c.Name = "TextBox138c"
        Me.TextBox138c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox138c.TabIndex = 104
        Me.TextBox138c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox137c
        '
        Me.TextBox137c.Location = New System.Drawing.Point(686, 640)
        Me.TextBox137c.Name = "TextBox137c"
        Me.TextBox137c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox137c.TabIndex = 103
        Me.TextBox137c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox136c
        '
        Me.TextBox136c.Location = New System.Drawing.Point(642, 640)
        Me.TextBox136c.Name = "TextBox136c"
        Me.TextBox136c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox136c.TabIndex = 102
        Me.TextBox136c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox135c
        '
        Me.TextBox135c.Location = New System.Drawing.Point(571, 641)
        Me.TextBox135c.Name = "TextBox135c"
        Me.TextBox135c.Size = New System.Drawing.Size(66, 20)
        Me.TextBox135c.TabIndex = 101
        Me.TextBox135c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox133c
        '
        Me.TextBox133c.Location = New System.Drawing.Point(491, 640)
        Me.TextBox133c.Name = "TextBox133c"
        Me.TextBox133c.Size = New System.Drawing.Size(36, 20)
        Me.TextBox133c.TabIndex = 595
        Me.TextBox133c.TabStop = False
        Me.TextBox133c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox132c
        '
        Me.TextBox132c.Location = New System.Drawing.Point(418, 640)
        Me.TextBox132c.Name = "TextBox132c"
        Me.TextBox132c.Size = New System.Drawing.Size(67, 20)
        Me.TextBox132c.TabIndex = 594
        Me.TextBox132c.TabStop = False
        Me.TextBox132c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox131c
        '
        Me.TextBox131c.Location = New System.Drawing.Point(346, 640)
        Me.TextBox131c.Name = "TextBox131c"
        Me.TextBox131c.Size = New System.Drawing.Size(67, 20)
        Me.TextBox131c.TabIndex = 593
        Me.TextBox131c.TabStop = False
        Me.TextBox131c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox130c
        '
        Me.TextBox130c.Location = New System.Drawing.Point(108, 640)
        Me.TextBox130c.Name = "TextBox130c"
        Me.TextBox130c.Size = New System.Drawing.Size(46, 20)
        Me.TextBox130c.TabIndex = 592
        Me.TextBox130c.TabStop = False
        Me.TextBox130c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox129c
        '
        Me.TextBox129c.Location = New System.Drawing.Point(266, 640)
        Me.TextBox129c.MaxLength = 4
        Me.TextBox129c.Name = "TextBox129c"
        Me.TextBox129c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox129c.TabIndex = 591
        Me.TextBox129c.TabStop = False
        Me.TextBox129c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox128c
        '
        Me.TextBox128c.Location = New System.Drawing.Point(310, 640)
        Me.TextBox128c.MaxLength = 3
        Me.TextBox128c.Name = "TextBox128c"
        Me.TextBox128c.Size = New System.Drawing.Size(30, 20)
        Me.TextBox128c.TabIndex = 590
        Me.TextBox128c.TabStop = False
        Me.TextBox128c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox127c
        '
        Me.TextBox127c.Location = New System.Drawing.Point(57, 640)
        Me.TextBox127c.MaxLength = 5
        Me.TextBox127c.Name = "TextBox127c"
        Me.TextBox127c.Size = New System.Drawing.Size(45, 20)
        Me.TextBox127c.TabIndex = 100
        Me.TextBox127c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox124c
        '
        Me.TextBox124c.Location = New System.Drawing.Point(907, 614)
        Me.TextBox124c.Name = "TextBox124c"
        Me.TextBox124c.Size = New System.Drawing.Size(61, 20)
        Me.TextBox124c.TabIndex = 97
        Me.TextBox124c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox123c
        '
        Me.TextBox123c.Location = New System.Drawing.Point(863, 614)
        Me.TextBox123c.Name = "TextBox123c"
        Me.TextBox123c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox123c.TabIndex = 96
        Me.TextBox123c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox122c
        '
        Me.TextBox122c.Location = New System.Drawing.Point(819, 614)
        Me.TextBox122c.Name = "TextBox122c"
        Me.TextBox122c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox122c.TabIndex = 95
        Me.TextBox122c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox121c
        '
        Me.TextBox121c.Location = New System.Drawing.Point(775, 614)
        Me.TextBox121c.Name = "TextBox121c"
        Me.TextBox121c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox121c.TabIndex = 94
        Me.TextBox121c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox120c
        '
        Me.TextBox120c.Location = New System.Drawing.Point(730, 614)
        Me.TextBox120c.Name = "TextBox120c"
        Me.TextBox120c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox120c.TabIndex = 93
        Me.TextBox120c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox119c
        '
        Me.TextBox119c.Location = New System.Drawing.Point(686, 614)
        Me.TextBox119c.Name = "TextBox119c"
        Me.TextBox119c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox119c.TabIndex = 92
        Me.TextBox119c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox118c
        '
        Me.TextBox118c.Location = New System.Drawing.Point(642, 614)
        Me.TextBox118c.Name = "TextBox118c"
        Me.TextBox118c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox118c.TabIndex = 91
        Me.TextBox118c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox117c
        '
        Me.TextBox117c.Location = New System.Drawing.Point(571, 615)
        Me.TextBox117c.Name = "TextBox117c"
        Me.TextBox117c.Size = New System.Drawing.Size(66, 20)
        Me.TextBox117c.TabIndex = 90
        Me.TextBox117c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox115c
        '
        Me.TextBox115c.Location = New System.Drawing.Point(491, 614)
        Me.TextBox115c.Name = "TextBox115c"
        Me.TextBox115c.Size = New System.Drawing.Size(36, 20)
        Me.TextBox115c.TabIndex = 589
        Me.TextBox115c.TabStop = False
        Me.TextBox115c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox114c
        '
        Me.TextBox114c.Location = New System.Drawing.Point(418, 614)
        Me.TextBox114c.Name = "TextBox114c"
        Me.TextBox114c.Size = New System.Drawing.Size(67, 20)
        Me.TextBox114c.TabIndex = 588
        Me.TextBox114c.TabStop = False
        Me.TextBox114c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox113c
        '
        Me.TextBox113c.Location = New System.Drawing.Point(346, 614)
        Me.TextBox113c.Name = "TextBox113c"
        Me.TextBox113c.Size = New System.Drawing.Size(67, 20)
        Me.TextBox113c.TabIndex = 587
        Me.TextBox113c.TabStop = False
        Me.TextBox113c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox112c
        '
        Me.TextBox112c.Location = New System.Drawing.Point(108, 614)
        Me.TextBox112c.Name = "TextBox112c"
        Me.TextBox112c.Size = New System.Drawing.Size(46, 20)
        Me.TextBox112c.TabIndex = 586
        Me.TextBox112c.TabStop = False
        Me.TextBox112c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox111c
        '
        Me.TextBox111c.Location = New System.Drawing.Point(266, 614)
        Me.TextBox111c.MaxLength = 4
        Me.TextBox111c.Name = "TextBox111c"
        Me.TextBox111c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox111c.TabIndex = 585
        Me.TextBox111c.TabStop = False
        Me.TextBox111c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox110c
        '
        Me.TextBox110c.Location = New System.Drawing.Point(310, 614)
        Me.TextBox110c.MaxLength = 3
        Me.TextBox110c.Name = "TextBox110c"
        Me.TextBox110c.Size = New System.Drawing.Size(30, 20)
        Me.TextBox110c.TabIndex = 584
        Me.TextBox110c.TabStop = False
        Me.TextBox110c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox109c
        '
        Me.TextBox109c.Location = New System.Drawing.Point(57, 614)
        Me.TextBox109c.MaxLength = 5
        Me.TextBox109c.Name = "TextBox109c"
        Me.TextBox109c.Size = New System.Drawing.Size(45, 20)
        Me.TextBox109c.TabIndex = 89
        Me.TextBox109c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox106c
        '
        Me.TextBox106c.Location = New System.Drawing.Point(907, 588)
        Me.TextBox106c.Name = "TextBox106c"
        Me.TextBox106c.Size = New System.Drawing.Size(61, 20)
        Me.TextBox106c.TabIndex = 86
        Me.TextBox106c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox105c
        '
        Me.TextBox105c.Location = New System.Drawing.Point(863, 588)
        Me.TextBox105c.Name = "TextBox105c"
        Me.TextBox105c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox105c.TabIndex = 85
        Me.TextBox105c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox104c
        '
        Me.TextBox104c.Location = New System.Drawing.Point(819, 588)
        Me.TextBox104c.Name = "TextBox104c"
        Me.TextBox104c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox104c.TabIndex = 84
        Me.TextBox104c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox103c
        '
        Me.TextBox103c.Location = New System.Drawing.Point(775, 588)
        Me.TextBox103c.Name = "TextBox103c"
        Me.TextBox103c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox103c.TabIndex = 83
        Me.TextBox103c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox102c
        '
        Me.TextBox102c.Location = New System.Drawing.Point(730, 588)
        Me.TextBox102c.Name = "TextBox102c"
        Me.TextBox102c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox102c.TabIndex = 82
        Me.TextBox102c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox101c
        '
        Me.TextBox101c.Location = New System.Drawing.Point(686, 588)
        Me.TextBox101c.Name = "TextBox101c"
        Me.TextBox101c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox101c.TabIndex = 81
        Me.TextBox101c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox100c
        '
        Me.TextBox100c.Location = New System.Drawing.Point(642, 588)
        Me.TextBox100c.Name = "TextBox100c"
        Me.TextBox100c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox100c.TabIndex = 80
        Me.TextBox100c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox99c
        '
        Me.TextBox99c.Location = New System.Drawing.Point(571, 589)
        Me.TextBox99c.Name = "TextBox99c"
        Me.TextBox99c.Size = New System.Drawing.Size(66, 20)
        Me.TextBox99c.TabIndex = 79
        Me.TextBox99c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox97c
        '
        Me.TextBox97c.Location = New System.Drawing.Point(491, 588)
        Me.TextBox97c.Name = "TextBox97c"
        Me.TextBox97c.Size = New System.Drawing.Size(36, 20)
        Me.TextBox97c.TabIndex = 583
        Me.TextBox97c.TabStop = False
        Me.TextBox97c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox96c
        '
        Me.TextBox96c.Location = New System.Drawing.Point(418, 588)
        Me.TextBox96c.Name = "TextBox96c"
        Me.TextBox96c.Size = New System.Drawing.Size(67, 20)
        Me.TextBox96c.TabIndex = 582
        Me.TextBox96c.TabStop = False
        Me.TextBox96c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox95c
        '
        Me.TextBox95c.Location = New System.Drawing.Point(346, 588)
        Me.TextBox95c.Name = "TextBox95c"
        Me.TextBox95c.Size = New System.Drawing.Size(67, 20)
        Me.TextBox95c.TabIndex = 581
        Me.TextBox95c.TabStop = False
        Me.TextBox95c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox94c
        '
        Me.TextBox94c.Location = New System.Drawing.Point(108, 588)
        Me.TextBox94c.Name = "TextBox94c"
        Me.TextBox94c.Size = New System.Drawing.Size(46, 20)
        Me.TextBox94c.TabIndex = 580
        Me.TextBox94c.TabStop = False
        Me.TextBox94c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox93c
        '
        Me.TextBox93c.Location = New System.Drawing.Point(266, 588)
        Me.TextBox93c.MaxLength = 4
        Me.TextBox93c.Name = "TextBox93c"
        Me.TextBox93c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox93c.TabIndex = 579
        Me.TextBox93c.TabStop = False
        Me.TextBox93c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox92c
        '
        Me.TextBox92c.Location = New System.Drawing.Point(310, 588)
        Me.TextBox92c.MaxLength = 3
        Me.TextBox92c.Name = "TextBox92c"
        Me.TextBox92c.Size = New System.Drawing.Size(30, 20)
        Me.TextBox92c.TabIndex = 578
        Me.TextBox92c.TabStop = False
        Me.TextBox92c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox91c
        '
        Me.TextBox91c.Location = New System.Drawing.Point(57, 588)
        Me.TextBox91c.MaxLength = 5
        Me.TextBox91c.Name = "TextBox91c"
        Me.TextBox91c.Size = New System.Drawing.Size(45, 20)
        Me.TextBox91c.TabIndex = 78
        Me.TextBox91c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox88c
        '
        Me.TextBox88c.Location = New System.Drawing.Point(907, 562)
        Me.TextBox88c.Name = "TextBox88c"
        Me.TextBox88c.Size = New System.Drawing.Size(61, 20)
        Me.TextBox88c.TabIndex = 75
        Me.TextBox88c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox87c
        '
        Me.TextBox87c.Location = New System.Drawing.Point(863, 562)
        Me.TextBox87c.Name = "TextBox87c"
        Me.TextBox87c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox87c.TabIndex = 74
        Me.TextBox87c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox86c
        '
        Me.TextBox86c.Location = New System.Drawing.Point(819, 562)
        Me.TextBox86c.Name = "TextBox86c"
        Me.TextBox86c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox86c.TabIndex = 73
        Me.TextBox86c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox85c
        '
        Me.TextBox85c.Location = New System.Drawing.Point(775, 562)
        Me.TextBox85c.Name = "TextBox85c"
        Me.TextBox85c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox85c.TabIndex = 72
        Me.TextBox85c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox84c
        '
        Me.TextBox84c.Location = New System.Drawing.Point(730, 562)
        Me.TextBox84c.Name = "TextBox84c"
        Me.TextBox84c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox84c.TabIndex = 71
        Me.TextBox84c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox83c
        '
        Me.TextBox83c.Location = New System.Drawing.Point(686, 562)
        Me.TextBox83c.Name = "TextBox83c"
        Me.TextBox83c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox83c.TabIndex = 70
        Me.TextBox83c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox82c
        '
        Me.TextBox82c.Location = New System.Drawing.Point(642, 562)
        Me.TextBox82c.Name = "TextBox82c"
        Me.TextBox82c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox82c.TabIndex = 69
        Me.TextBox82c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox81c
        '
        Me.TextBox81c.Location = New System.Drawing.Point(571, 563)
        Me.TextBox81c.Name = "TextBox81c"
        Me.TextBox81c.Size = New System.Drawing.Size(66, 20)
        Me.TextBox81c.TabIndex = 68
        Me.TextBox81c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox79c
        '
        Me.TextBox79c.Location = New System.Drawing.Point(491, 562)
        Me.TextBox79c.Name = "TextBox79c"
        Me.TextBox79c.Size = New System.Drawing.Size(36, 20)
        Me.TextBox79c.TabIndex = 577
        Me.TextBox79c.TabStop = False
        Me.TextBox79c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox78c
        '
        Me.TextBox78c.Location = New System.Drawing.Point(418, 562)
        Me.TextBox78c.Name = "TextBox78c"
        Me.TextBox78c.Size = New System.Drawing.Size(67, 20)
        Me.TextBox78c.TabIndex = 576
        Me.TextBox78c.TabStop = False
        Me.TextBox78c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox77c
        '
        Me.TextBox77c.Location = New System.Drawing.Point(346, 562)
        Me.TextBox77c.Name = "TextBox77c"
        Me.TextBox77c.Size = New System.Drawing.Size(67, 20)
        Me.TextBox77c.TabIndex = 575
        Me.TextBox77c.TabStop = False
        Me.TextBox77c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox76c
        '
        Me.TextBox76c.Location = New System.Drawing.Point(108, 562)
        Me.TextBox76c.Name = "TextBox76c"
        Me.TextBox76c.Size = New System.Drawing.Size(46, 20)
        Me.TextBox76c.TabIndex = 574
        Me.TextBox76c.TabStop = False
        Me.TextBox76c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox75c
        '
        Me.TextBox75c.Location = New System.Drawing.Point(266, 562)
        Me.TextBox75c.MaxLength = 4
        Me.TextBox75c.Name = "TextBox75c"
        Me.TextBox75c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox75c.TabIndex = 478
        Me.TextBox75c.TabStop = False
        Me.TextBox75c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox74c
        '
        Me.TextBox74c.Location = New System.Drawing.Point(310, 562)
        Me.TextBox74c.MaxLength = 3
        Me.TextBox74c.Name = "TextBox74c"
        Me.TextBox74c.Size = New System.Drawing.Size(30, 20)
        Me.TextBox74c.TabIndex = 475
        Me.TextBox74c.TabStop = False
        Me.TextBox74c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox73c
        '
        Me.TextBox73c.Location = New System.Drawing.Point(57, 562)
        Me.TextBox73c.MaxLength = 5
        Me.TextBox73c.Name = "TextBox73c"
        Me.TextBox73c.Size = New System.Drawing.Size(45, 20)
        Me.TextBox73c.TabIndex = 67
        Me.TextBox73c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox70c
        '
        Me.TextBox70c.Location = New System.Drawing.Point(907, 536)
        Me.TextBox70c.Name = "TextBox70c"
        Me.TextBox70c.Size = New System.Drawing.Size(61, 20)
        Me.TextBox70c.TabIndex = 64
        Me.TextBox70c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox69c
        '
        Me.TextBox69c.Location = New System.Drawing.Point(863, 536)
        Me.TextBox69c.Name = "TextBox69c"
        Me.TextBox69c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox69c.TabIndex = 63
        Me.TextBox69c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox68c
        '
        Me.TextBox68c.Location = New System.Drawing.Point(819, 536)
        Me.TextBox68c.Name = "TextBox68c"
        Me.TextBox68c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox68c.TabIndex = 62
        Me.TextBox68c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox67c
        '
        Me.TextBox67c.Location = New System.Drawing.Point(775, 536)
        Me.TextBox67c.Name = "TextBox67c"
        Me.TextBox67c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox67c.TabIndex = 61
        Me.TextBox67c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox66c
        '
        Me.TextBox66c.Location = New System.Drawing.Point(730, 536)
        Me.TextBox66c.Name = "TextBox66c"
        Me.TextBox66c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox66c.TabIndex = 60
        Me.TextBox66c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox65c
        '
        Me.TextBox65c.Location = New System.Drawing.Point(686, 536)
        Me.TextBox65c.Name = "TextBox65c"
        Me.TextBox65c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox65c.TabIndex = 59
        Me.TextBox65c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox64c
        '
        Me.TextBox64c.Location = New System.Drawing.Point(642, 536)
        Me.TextBox64c.Name = "TextBox64c"
        Me.TextBox64c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox64c.TabIndex = 58
        Me.TextBox64c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox63c
        '
        Me.TextBox63c.Location = New System.Drawing.Point(571, 537)
        Me.TextBox63c.Name = "TextBox63c"
        Me.TextBox63c.Size = New System.Drawing.Size(66, 20)
        Me.TextBox63c.TabIndex = 57
        Me.TextBox63c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox61c
        '
        Me.TextBox61c.Location = New System.Drawing.Point(491, 536)
        Me.TextBox61c.Name = "TextBox61c"
        Me.TextBox61c.Size = New System.Drawing.Size(36, 20)
        Me.TextBox61c.TabIndex = 572
        Me.TextBox61c.TabStop = False
        Me.TextBox61c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox60c
        '
        Me.TextBox60c.Location = New System.Drawing.Point(418, 536)
        Me.TextBox60c.Name = "TextBox60c"
        Me.TextBox60c.Size = New System.Drawing.Size(67, 20)
        Me.TextBox60c.TabIndex = 569
        Me.TextBox60c.TabStop = False
        Me.TextBox60c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox59c
        '
        Me.TextBox59c.Location = New System.Drawing.Point(346, 536)
        Me.TextBox59c.Name = "TextBox59c"
        Me.TextBox59c.Size = New System.Drawing.Size(67, 20)
        Me.TextBox59c.TabIndex = 568
        Me.TextBox59c.TabStop = False
        Me.TextBox59c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox58c
        '
        Me.TextBox58c.Location = New System.Drawing.Point(108, 536)
        Me.TextBox58c.Name = "TextBox58c"
        Me.TextBox58c.Size = New System.Drawing.Size(46, 20)
        Me.TextBox58c.TabIndex = 566
        Me.TextBox58c.TabStop = False
        Me.TextBox58c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox57c
        '
        Me.TextBox57c.Location = New System.Drawing.Point(266, 536)
        Me.TextBox57c.MaxLength = 4
        Me.TextBox57c.Name = "TextBox57c"
        Me.TextBox57c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox57c.TabIndex = 564
        Me.TextBox57c.TabStop = False
        Me.TextBox57c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox56c
        '
        Me.TextBox56c.Location = New System.Drawing.Point(310, 536)
        Me.TextBox56c.MaxLength = 3
        Me.TextBox56c.Name = "TextBox56c"
        Me.TextBox56c.Size = New System.Drawing.Size(30, 20)
        Me.TextBox56c.TabIndex = 561
        Me.TextBox56c.TabStop = False
        Me.TextBox56c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox55c
        '
        Me.TextBox55c.Location = New System.Drawing.Point(57, 536)
        Me.TextBox55c.MaxLength = 5
        Me.TextBox55c.Name = "TextBox55c"
        Me.TextBox55c.Size = New System.Drawing.Size(45, 20)
        Me.TextBox55c.TabIndex = 56
        Me.TextBox55c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox52c
        '
        Me.TextBox52c.Location = New System.Drawing.Point(907, 510)
        Me.TextBox52c.Name = "TextBox52c"
        Me.TextBox52c.Size = New System.Drawing.Size(61, 20)
        Me.TextBox52c.TabIndex = 53
        Me.TextBox52c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox51c
        '
        Me.TextBox51c.Location = New System.Drawing.Point(863, 510)
        Me.TextBox51c.Name = "TextBox51c"
        Me.TextBox51c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox51c.TabIndex = 52
        Me.TextBox51c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox50c
        '
        Me.TextBox50c.Location = New System.Drawing.Point(819, 510)
        Me.TextBox50c.Name = "TextBox50c"
        Me.TextBox50c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox50c.TabIndex = 51
        Me.TextBox50c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox49c
        '
        Me.TextBox49c.Location = New System.Drawing.Point(775, 510)
        Me.TextBox49c.Name = "TextBox49c"
        Me.TextBox49c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox49c.TabIndex = 50
        Me.TextBox49c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox48c
        '
        Me.TextBox48c.Location = New System.Drawing.Point(730, 510)
        Me.TextBox48c.Name = "TextBox48c"
        Me.TextBox48c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox48c.TabIndex = 49
        Me.TextBox48c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox47c
        '
        Me.TextBox47c.Location = New System.Drawing.Point(686, 510)
        Me.TextBox47c.Name = "TextBox47c"
        Me.TextBox47c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox47c.TabIndex = 48
        Me.TextBox47c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox46c
        '
        Me.TextBox46c.Location = New System.Drawing.Point(642, 510)
        Me.TextBox46c.Name = "TextBox46c"
        Me.TextBox46c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox46c.TabIndex = 47
        Me.TextBox46c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox45c
        '
        Me.TextBox45c.Location = New System.Drawing.Point(571, 511)
        Me.TextBox45c.Name = "TextBox45c"
        Me.TextBox45c.Size = New System.Drawing.Size(66, 20)
        Me.TextBox45c.TabIndex = 46
        Me.TextBox45c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox43c
        '
        Me.TextBox43c.Location = New System.Drawing.Point(491, 510)
        Me.TextBox43c.Name = "TextBox43c"
        Me.TextBox43c.Size = New System.Drawing.Size(36, 20)
        Me.TextBox43c.TabIndex = 550
        Me.TextBox43c.TabStop = False
        Me.TextBox43c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox42c
        '
        Me.TextBox42c.Location = New System.Drawing.Point(418, 510)
        Me.TextBox42c.Name = "TextBox42c"
        Me.TextBox42c.Size = New System.Drawing.Size(67, 20)
        Me.TextBox42c.TabIndex = 548
        Me.TextBox42c.TabStop = False
        Me.TextBox42c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox41c
        '
        Me.TextBox41c.Location = New System.Drawing.Point(346, 510)
        Me.TextBox41c.Name = "TextBox41c"
        Me.TextBox41c.Size = New System.Drawing.Size(67, 20)
        Me.TextBox41c.TabIndex = 546
        Me.TextBox41c.TabStop = False
        Me.TextBox41c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox40c
        '
        Me.TextBox40c.Location = New System.Drawing.Point(108, 510)
        Me.TextBox40c.Name = "TextBox40c"
        Me.TextBox40c.Size = New System.Drawing.Size(46, 20)
        Me.TextBox40c.TabIndex = 545
        Me.TextBox40c.TabStop = False
        Me.TextBox40c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox39c
        '
        Me.TextBox39c.Location = New System.Drawing.Point(266, 510)
        Me.TextBox39c.MaxLength = 4
        Me.TextBox39c.Name = "TextBox39c"
        Me.TextBox39c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox39c.TabIndex = 542
        Me.TextBox39c.TabStop = False
        Me.TextBox39c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox38c
        '
        Me.TextBox38c.Location = New System.Drawing.Point(310, 510)
        Me.TextBox38c.MaxLength = 3
        Me.TextBox38c.Name = "TextBox38c"
        Me.TextBox38c.Size = New System.Drawing.Size(30, 20)
        Me.TextBox38c.TabIndex = 541
        Me.TextBox38c.TabStop = False
        Me.TextBox38c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37c
        '
        Me.TextBox37c.Location = New System.Drawing.Point(57, 510)
        Me.TextBox37c.MaxLength = 5
        Me.TextBox37c.Name = "TextBox37c"
        Me.TextBox37c.Size = New System.Drawing.Size(45, 20)
        Me.TextBox37c.TabIndex = 45
        Me.TextBox37c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34c
        '
        Me.TextBox34c.Location = New System.Drawing.Point(907, 484)
        Me.TextBox34c.Name = "TextBox34c"
        Me.TextBox34c.Size = New System.Drawing.Size(61, 20)
        Me.TextBox34c.TabIndex = 42
        Me.TextBox34c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox33c
        '
        Me.TextBox33c.Location = New System.Drawing.Point(863, 484)
        Me.TextBox33c.Name = "TextBox33c"
        Me.TextBox33c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox33c.TabIndex = 41
        Me.TextBox33c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32c
        '
        Me.TextBox32c.Location = New System.Drawing.Point(819, 484)
        Me.TextBox32c.Name = "TextBox32c"
        Me.TextBox32c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox32c.TabIndex = 40
        Me.TextBox32c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31c
        '
        Me.TextBox31c.Location = New System.Drawing.Point(775, 484)
        Me.TextBox31c.Name = "TextBox31c"
        Me.TextBox31c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox31c.TabIndex = 39
        Me.TextBox31c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30c
        '
        Me.TextBox30c.Location = New System.Drawing.Point(730, 484)
        Me.TextBox30c.Name = "TextBox30c"
        Me.TextBox30c.Size = New System.Drawing.Size(40, 20)
        Me.TextBox30c.TabIndex = 38
    End Sub
End Class
