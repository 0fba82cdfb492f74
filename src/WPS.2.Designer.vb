Partial Class WPS
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox179 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox178 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox177 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox176 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents _Databas_RENSALIXDataSet As SelriLia._Databas_RENSALIXDataSet
    Friend WithEvents En_tvåsidigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents En_tvåsidigTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.En_tvåsidigTableAdapter
    Friend WithEvents FogberedningBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FogberedningTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.FogberedningTableAdapter
    Friend WithEvents FogtypBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FogtypTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.FogtypTableAdapter
    Friend WithEvents GashylsaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GashylsaTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.GashylsaTableAdapter
    Friend WithEvents HäftningBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HäftningTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.HäftningTableAdapter
    Friend WithEvents Mejsling_rotBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mejsling_rotTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.Mejsling_rotTableAdapter
    Friend WithEvents PendlingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PendlingTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.PendlingTableAdapter
    Friend WithEvents Plasma_gasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Plasma_gasTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.Plasma_gasTableAdapter
    Friend WithEvents RengöringBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RengöringTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.RengöringTableAdapter
    Friend WithEvents Rotskyddsgas1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Rotskyddsgas1TableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.Rotskyddsgas1TableAdapter
    Friend WithEvents RotstödBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RotstödTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.RotstödTableAdapter
    Friend WithEvents RörBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RörTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.RörTableAdapter
    Friend WithEvents Skyddsgaser1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Skyddsgaser1TableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.Skyddsgaser1TableAdapter
    Friend WithEvents Skyddsgaser2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Skyddsgaser2TableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.Skyddsgaser2TableAdapter
    Friend WithEvents StandardBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StandardTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.StandardTableAdapter
    Friend WithEvents SvetslägeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SvetslägeTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.SvetslägeTableAdapter
    Friend WithEvents WolframBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WolframTableAdapter As SelriLia._Databas_RENSALIXDataSetTableAdapters.WolframTableAdapter
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label1A As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox23R As System.Windows.Forms.ComboBox
    Friend WithEvents Vfog3 As System.Windows.Forms.Button
    Friend WithEvents Vfog2 As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label94)
        Me.Panel1.Controls.Add(Me.Label93)
        Me.Panel1.Controls.Add(Me.Label92)
        Me.Panel1.Controls.Add(Me.Label91)
        Me.Panel1.Controls.Add(Me.Label90)
        Me.Panel1.Controls.Add(Me.Label89)
        Me.Panel1.Controls.Add(Me.Label88)
        Me.Panel1.Controls.Add(Me.Label87)
        Me.Panel1.Controls.Add(Me.Label86)
        Me.Panel1.Controls.Add(Me.Label85)
        Me.Panel1.Controls.Add(Me.Label84)
        Me.Panel1.Controls.Add(Me.TextBox198)
        Me.Panel1.Controls.Add(Me.Label101)
        Me.Panel1.Controls.Add(Me.TextBox197)
        Me.Panel1.Controls.Add(Me.Label100)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.TextBox20)
        Me.Panel1.Controls.Add(Me.TextBox21)
        Me.Panel1.Controls.Add(Me.TextBox22)
        Me.Panel1.Controls.Add(Me.TextBox23)
        Me.Panel1.Controls.Add(Me.TextBox24)
        Me.Panel1.Controls.Add(Me.TextBox25)
        Me.Panel1.Controls.Add(Me.TextBox26)
        Me.Panel1.Controls.Add(Me.TextBox27)
        Me.Panel1.Controls.Add(Me.TextBox28)
        Me.Panel1.Controls.Add(Me.TextBox29)
        Me.Panel1.Controls.Add(Me.TextBox30)
        Me.Panel1.Controls.Add(Me.TextBox31)
        Me.Panel1.Controls.Add(Me.TextBox32)
        Me.Panel1.Controls.Add(Me.TextBox33)
        Me.Panel1.Controls.Add(Me.TextBox34)
        Me.Panel1.Controls.Add(Me.TextBox35)
        Me.Panel1.Controls.Add(Me.TextBox36)
        Me.Panel1.Controls.Add(Me.TextBox37)
        Me.Panel1.Controls.Add(Me.TextBox38)
        Me.Panel1.Controls.Add(Me.TextBox39)
        Me.Panel1.Controls.Add(Me.TextBox40)
        Me.Panel1.Controls.Add(Me.TextBox41)
        Me.Panel1.Controls.Add(Me.TextBox42)
        Me.Panel1.Controls.Add(Me.TextBox43)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.TextBox44)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.TextBox45)
        Me.Panel1.Controls.Add(Me.TextBox46)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.TextBox47)
        Me.Panel1.Controls.Add(Me.TextBox48)
        Me.Panel1.Controls.Add(Me.TextBox49)
        Me.Panel1.Controls.Add(Me.TextBox50)
        Me.Panel1.Controls.Add(Me.TextBox51)
        Me.Panel1.Controls.Add(Me.TextBox52)
        Me.Panel1.Controls.Add(Me.TextBox53)
        Me.Panel1.Controls.Add(Me.TextBox54)
        Me.Panel1.Controls.Add(Me.TextBox55)
        Me.Panel1.Controls.Add(Me.TextBox56)
        Me.Panel1.Controls.Add(Me.TextBox57)
        Me.Panel1.Controls.Add(Me.TextBox58)
        Me.Panel1.Controls.Add(Me.TextBox59)
        Me.Panel1.Controls.Add(Me.TextBox60)
        Me.Panel1.Controls.Add(Me.TextBox61)
        Me.Panel1.Controls.Add(Me.TextBox62)
        Me.Panel1.Controls.Add(Me.TextBox63)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.TextBox18)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.TextBox19)
        Me.Panel1.Controls.Add(Me.TextBox195)
        Me.Panel1.Controls.Add(Me.Label99)
        Me.Panel1.Controls.Add(Me.Label97)
        Me.Panel1.Controls.Add(Me.ComboBox18)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ComboBox17)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.ComboBox16)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Controls.Add(Me.TextBox7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.TextBox8)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.TextBox10)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.TextBox11)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.TextBox12)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.ComboBox4)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.TextBox16)
        Me.Panel1.Controls.Add(Me.ComboBox5)
        Me.Panel1.Controls.Add(Me.ComboBox6)
        Me.Panel1.Controls.Add(Me.ComboBox7)
        Me.Panel1.Controls.Add(Me.ComboBox8)
        Me.Panel1.Controls.Add(Me.ComboBox9)
        Me.Panel1.Controls.Add(Me.ComboBox10)
        Me.Panel1.Controls.Add(Me.ComboBox11)
        Me.Panel1.Controls.Add(Me.ComboBox12)
        Me.Panel1.Controls.Add(Me.ComboBox13)
        Me.Panel1.Controls.Add(Me.ComboBox14)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.ComboBox15)
        Me.Panel1.Controls.Add(Me.TextBox196)
        Me.Panel1.Controls.Add(Me.Label96)
        Me.Panel1.Controls.Add(Me.TextBox188)
        Me.Panel1.Controls.Add(Me.TextBox187)
        Me.Panel1.Controls.Add(Me.TextBox189)
        Me.Panel1.Controls.Add(Me.Label83)
        Me.Panel1.Controls.Add(Me.TextBox175)
        Me.Panel1.Controls.Add(Me.TextBox173)
        Me.Panel1.Controls.Add(Me.Label82)
        Me.Panel1.Controls.Add(Me.TextBox172)
        Me.Panel1.Controls.Add(Me.Label81)
        Me.Panel1.Controls.Add(Me.TextBox171)
        Me.Panel1.Controls.Add(Me.Label80)
        Me.Panel1.Controls.Add(Me.TextBox170)
        Me.Panel1.Controls.Add(Me.Label79)
        Me.Panel1.Controls.Add(Me.Label78)
        Me.Panel1.Controls.Add(Me.TextBox169)
        Me.Panel1.Controls.Add(Me.Label77)
        Me.Panel1.Controls.Add(Me.Label76)
        Me.Panel1.Controls.Add(Me.TextBox168)
        Me.Panel1.Controls.Add(Me.Label75)
        Me.Panel1.Controls.Add(Me.Label74)
        Me.Panel1.Controls.Add(Me.TextBox167)
        Me.Panel1.Controls.Add(Me.TextBox97)
        Me.Panel1.Controls.Add(Me.TextBox96)
        Me.Panel1.Controls.Add(Me.TextBox95)
        Me.Panel1.Controls.Add(Me.TextBox94)
        Me.Panel1.Controls.Add(Me.TextBox93)
        Me.Panel1.Controls.Add(Me.TextBox92)
        Me.Panel1.Controls.Add(Me.TextBox91)
        Me.Panel1.Controls.Add(Me.TextBox90)
        Me.Panel1.Controls.Add(Me.TextBox89)
        Me.Panel1.Controls.Add(Me.TextBox88)
        Me.Panel1.Controls.Add(Me.TextBox87)
        Me.Panel1.Controls.Add(Me.TextBox85)
        Me.Panel1.Controls.Add(Me.TextBox84)
        Me.Panel1.Controls.Add(Me.TextBox83)
        Me.Panel1.Controls.Add(Me.TextBox82)
        Me.Panel1.Controls.Add(Me.TextBox81)
        Me.Panel1.Controls.Add(Me.TextBox80)
        Me.Panel1.Controls.Add(Me.TextBox79)
        Me.Panel1.Controls.Add(Me.TextBox78)
        Me.Panel1.Controls.Add(Me.TextBox77)
        Me.Panel1.Controls.Add(Me.TextBox76)
        Me.Panel1.Controls.Add(Me.TextBox75)
        Me.Panel1.Controls.Add(Me.TextBox74)
        Me.Panel1.Controls.Add(Me.TextBox73)
        Me.Panel1.Controls.Add(Me.TextBox72)
        Me.Panel1.Controls.Add(Me.TextBox71)
        Me.Panel1.Controls.Add(Me.TextBox69)
        Me.Panel1.Controls.Add(Me.TextBox68)
        Me.Panel1.Controls.Add(Me.TextBox67)
        Me.Panel1.Controls.Add(Me.Label68)
        Me.Panel1.Controls.Add(Me.Label67)
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Panel1.Controls.Add(Me.Label65)
        Me.Panel1.Controls.Add(Me.Label64)
        Me.Panel1.Controls.Add(Me.Label63)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.Label62)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.Label61)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.Label60)
        Me.Panel1.Controls.Add(Me.TextBox64)
        Me.Panel1.Controls.Add(Me.Label59)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.TextBox65)
        Me.Panel1.Controls.Add(Me.TextBox66)
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Panel1.Controls.Add(Me.Label73)
        Me.Panel1.Controls.Add(Me.TextBox166)
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.TextBox165)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.TextBox164)
        Me.Panel1.Controls.Add(Me.Label70)
        Me.Panel1.Controls.Add(Me.TextBox163)
        Me.Panel1.Controls.Add(Me.Label69)
        Me.Panel1.Controls.Add(Me.TextBox162)
        Me.Panel1.Controls.Add(Me.TextBox161)
        Me.Panel1.Controls.Add(Me.TextBox160)
        Me.Panel1.Controls.Add(Me.TextBox159)
        Me.Panel1.Controls.Add(Me.TextBox158)
        Me.Panel1.Controls.Add(Me.TextBox157)
        Me.Panel1.Controls.Add(Me.TextBox156)
        Me.Panel1.Controls.Add(Me.TextBox155)
        Me.Panel1.Controls.Add(Me.TextBox154)
        Me.Panel1.Controls.Add(Me.TextBox153)
        Me.Panel1.Controls.Add(Me.TextBox152)
        Me.Panel1.Controls.Add(Me.TextBox151)
        Me.Panel1.Controls.Add(Me.TextBox149)
        Me.Panel1.Controls.Add(Me.TextBox148)
        Me.Panel1.Controls.Add(Me.TextBox147)
        Me.Panel1.Controls.Add(Me.TextBox146)
        Me.Panel1.Controls.Add(Me.TextBox145)
        Me.Panel1.Controls.Add(Me.TextBox144)
        Me.Panel1.Controls.Add(Me.TextBox143)
        Me.Panel1.Controls.Add(Me.TextBox142)
        Me.Panel1.Controls.Add(Me.TextBox141)
        Me.Panel1.Controls.Add(Me.TextBox140)
        Me.Panel1.Controls.Add(Me.TextBox139)
        Me.Panel1.Controls.Add(Me.TextBox138)
        Me.Panel1.Controls.Add(Me.TextBox137)
        Me.Panel1.Controls.Add(Me.TextBox136)
        Me.Panel1.Controls.Add(Me.TextBox135)
        Me.Panel1.Controls.Add(Me.TextBox133)
        Me.Panel1.Controls.Add(Me.TextBox132)
        Me.Panel1.Controls.Add(Me.TextBox131)
        Me.Panel1.Controls.Add(Me.TextBox130)
        Me.Panel1.Controls.Add(Me.TextBox129)
        Me.Panel1.Controls.Add(Me.TextBox128)
        Me.Panel1.Controls.Add(Me.TextBox127)
        Me.Panel1.Controls.Add(Me.TextBox126)
        Me.Panel1.Controls.Add(Me.TextBox125)
        Me.Panel1.Controls.Add(Me.TextBox124)
        Me.Panel1.Controls.Add(Me.TextBox123)
        Me.Panel1.Controls.Add(Me.TextBox122)
        Me.Panel1.Controls.Add(Me.TextBox121)
        Me.Panel1.Controls.Add(Me.TextBox120)
        Me.Panel1.Controls.Add(Me.TextBox119)
        Me.Panel1.Controls.Add(Me.TextBox117)
        Me.Panel1.Controls.Add(Me.TextBox116)
        Me.Panel1.Controls.Add(Me.TextBox115)
        Me.Panel1.Controls.Add(Me.TextBox114)
        Me.Panel1.Controls.Add(Me.TextBox113)
        Me.Panel1.Controls.Add(Me.TextBox112)
        Me.Panel1.Controls.Add(Me.TextBox111)
        Me.Panel1.Controls.Add(Me.TextBox110)
        Me.Panel1.Controls.Add(Me.TextBox109)
        Me.Panel1.Controls.Add(Me.TextBox108)
        Me.Panel1.Controls.Add(Me.TextBox107)
        Me.Panel1.Controls.Add(Me.TextBox106)
        Me.Panel1.Controls.Add(Me.TextBox105)
        Me.Panel1.Controls.Add(Me.TextBox104)
        Me.Panel1.Controls.Add(Me.TextBox103)
        Me.Panel1.Controls.Add(Me.TextBox101)
        Me.Panel1.Controls.Add(Me.TextBox100)
        Me.Panel1.Controls.Add(Me.TextBox99)
        Me.Panel1.Controls.Add(Me.TextBox98)
        Me.Panel1.Controls.Add(Me.ComboBox22)
        Me.Panel1.Controls.Add(Me.ComboBox21)
        Me.Panel1.Controls.Add(Me.ComboBox20)
        Me.Panel1.Controls.Add(Me.ComboBox19)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Label131)
        Me.Panel1.Controls.Add(Me.Label130)
        Me.Panel1.Controls.Add(Me.ComboBox23)
        Me.Panel1.Controls.Add(Me.Button37)
        Me.Panel1.Controls.Add(Me.TextBox150)
        Me.Panel1.Controls.Add(Me.TextBox134)
        Me.Panel1.Controls.Add(Me.TextBox118)
        Me.Panel1.Controls.Add(Me.TextBox102)
        Me.Panel1.Controls.Add(Me.TextBox86)
        Me.Panel1.Controls.Add(Me.TextBox70)
        Me.Panel1.Controls.Add(Me.Label95)
        Me.Panel1.Controls.Add(Me.Label135)
        Me.Panel1.Controls.Add(Me.Label137)
        Me.Panel1.Controls.Add(Me.Label138)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.TextBox184)
        Me.Panel1.Controls.Add(Me.Button45)
        Me.Panel1.Controls.Add(Me.Button36)
        Me.Panel1.Controls.Add(Me.TextBox194)
        Me.Panel1.Controls.Add(Me.TextBox182)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.TextBox193)
        Me.Panel1.Controls.Add(Me.TextBox192)
        Me.Panel1.Controls.Add(Me.TextBox191)
        Me.Panel1.Controls.Add(Me.TextBox190)
        Me.Panel1.Controls.Add(Me.TextBox186)
        Me.Panel1.Controls.Add(Me.TextBox183)
        Me.Panel1.Controls.Add(Me.TextBox181)
        Me.Panel1.Controls.Add(Me.TextBox180)
        Me.Panel1.Controls.Add(Me.TextBox179)
        Me.Panel1.Controls.Add(Me.TextBox178)
        Me.Panel1.Controls.Add(Me.TextBox177)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.TextBox176)
        Me.Panel1.Controls.Add(Me.TextBox17)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.TextBox13)
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Button16)
        Me.Panel1.Controls.Add(Me.TextBox14)
        Me.Panel1.Controls.Add(Me.Button17)
        Me.Panel1.Controls.Add(Me.TextBox15)
        Me.Panel1.Controls.Add(Me.ComboBox24)
        Me.Panel1.Controls.Add(Me.ComboBox26)
        Me.Panel1.Controls.Add(Me.ComboBox25)
        Me.Panel1.Controls.Add(Me.ComboBox29)
        Me.Panel1.Controls.Add(Me.ComboBox28)
        Me.Panel1.Controls.Add(Me.ComboBox27)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(0, 28)
        Me.Panel1.Size = New System.Drawing.Size(780, 1005)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 0
        '
        'TextBox198
        '
        Me.TextBox198.Location = New System.Drawing.Point(665, 446)
        Me.TextBox198.Size = New System.Drawing.Size(60, 20)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.TabIndex = 0
        '
        'Label101
        '
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label101.Location = New System.Drawing.Point(600, 446)
        Me.Label101.Size = New System.Drawing.Size(65, 20)
        Me.Label101.Name = "Label101"
        Me.Label101.TabIndex = 1
        Me.Label101.Text = "A-Mått"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox197
        '
        Me.TextBox197.Location = New System.Drawing.Point(540, 446)
        Me.TextBox197.Size = New System.Drawing.Size(60, 20)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.TabIndex = 2
        '
        'Label100
        '
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label100.Location = New System.Drawing.Point(475, 446)
        Me.Label100.Size = New System.Drawing.Size(65, 20)
        Me.Label100.Name = "Label100"
        Me.Label100.TabIndex = 3
        Me.Label100.Text = "Rätkant"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(225, 466)
        Me.Label40.Size = New System.Drawing.Size(180, 20)
        Me.Label40.Name = "Label40"
        Me.Label40.TabIndex = 4
        Me.Label40.Text = "Beteckning"
        '
        'Label37
        '
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Location = New System.Drawing.Point(10, 466)
        Me.Label37.Size = New System.Drawing.Size(30, 20)
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 5
        Me.Label37.Text = "Del"
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(40, 466)
        Me.Label38.Size = New System.Drawing.Size(95, 20)
        Me.Label38.Name = "Label38"
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "Material/grade"
        '
        'Label39
        '
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(135, 466)
        Me.Label39.Size = New System.Drawing.Size(90, 20)
        Me.Label39.Name = "Label39"
        Me.Label39.TabIndex = 7
        Me.Label39.Text = "Standard"
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(405, 466)
        Me.Label41.Size = New System.Drawing.Size(42, 20)
        Me.Label41.Name = "Label41"
        Me.Label41.TabIndex = 8
        Me.Label41.Text = "Grupp"
        '
        'Label42
        '
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(447, 466)
        Me.Label42.Size = New System.Drawing.Size(110, 20)
        Me.Label42.Name = "Label42"
        Me.Label42.TabIndex = 9
        Me.Label42.Text = "Leveranstillstånd"
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(557, 466)
        Me.Label43.Size = New System.Drawing.Size(84, 20)
        Me.Label43.Name = "Label43"
        Me.Label43.TabIndex = 10
        Me.Label43.Text = "Diameter"
        '
        'Label44
        '
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Location = New System.Drawing.Point(641, 466)
        Me.Label44.Size = New System.Drawing.Size(84, 20)
        Me.Label44.Name = "Label44"
        Me.Label44.TabIndex = 11
        Me.Label44.Text = "Tjocklek"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(10, 486)
        Me.TextBox20.Size = New System.Drawing.Size(30, 20)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.TabIndex = 12
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(40, 486)
        Me.TextBox21.Size = New System.Drawing.Size(95, 20)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.TabIndex = 13
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(135, 486)
        Me.TextBox22.Size = New System.Drawing.Size(90, 20)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.TabIndex = 14
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(225, 486)
        Me.TextBox23.Size = New System.Drawing.Size(180, 20)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.TabIndex = 15
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(405, 486)
        Me.TextBox24.Size = New System.Drawing.Size(42, 20)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.TabIndex = 16
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(447, 486)
        Me.TextBox25.Size = New System.Drawing.Size(110, 20)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.TabIndex = 17
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(557, 486)
        Me.TextBox26.Size = New System.Drawing.Size(84, 20)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.TabIndex = 18
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(641, 486)
        Me.TextBox27.Size = New System.Drawing.Size(84, 20)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.TabIndex = 19
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(10, 506)
        Me.TextBox28.Size = New System.Drawing.Size(30, 20)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.TabIndex = 20
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(40, 506)
        Me.TextBox29.Size = New System.Drawing.Size(95, 20)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.TabIndex = 21
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(135, 506)
        Me.TextBox30.Size = New System.Drawing.Size(90, 20)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.TabIndex = 22
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(225, 506)
        Me.TextBox31.Size = New System.Drawing.Size(180, 20)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.TabIndex = 23
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(405, 506)
        Me.TextBox32.Size = New System.Drawing.Size(42, 20)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.TabIndex = 24
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(447, 506)
        Me.TextBox33.Size = New System.Drawing.Size(110, 20)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.TabIndex = 25
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(557, 506)
        Me.TextBox34.Size = New System.Drawing.Size(84, 20)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.TabIndex = 26
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(641, 506)
        Me.TextBox35.Size = New System.Drawing.Size(84, 20)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.TabIndex = 27
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(10, 526)
        Me.TextBox36.Size = New System.Drawing.Size(30, 20)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.TabIndex = 28
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(40, 526)
        Me.TextBox37.Size = New System.Drawing.Size(95, 20)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.TabIndex = 29
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(135, 526)
        Me.TextBox38.Size = New System.Drawing.Size(90, 20)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.TabIndex = 30
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(225, 526)
        Me.TextBox39.Size = New System.Drawing.Size(180, 20)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.TabIndex = 31
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(405, 526)
        Me.TextBox40.Size = New System.Drawing.Size(42, 20)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.TabIndex = 32
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(447, 526)
        Me.TextBox41.Size = New System.Drawing.Size(110, 20)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.TabIndex = 33
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(557, 526)
        Me.TextBox42.Size = New System.Drawing.Size(84, 20)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.TabIndex = 34
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(641, 526)
        Me.TextBox43.Size = New System.Drawing.Size(84, 20)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.TabIndex = 35
        '
        'Label45
        '
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Location = New System.Drawing.Point(10, 546)
        Me.Label45.Size = New System.Drawing.Size(235, 20)
        Me.Label45.Name = "Label45"
        Me.Label45.TabIndex = 36
        Me.Label45.Text = "Identifiering av tillsatsmaterial CH:Nr"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(245, 546)
        Me.TextBox44.Size = New System.Drawing.Size(122, 20)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.TabIndex = 37
        '
        'Label46
        '
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(367, 546)
        Me.Label46.Size = New System.Drawing.Size(236, 20)
        Me.Label46.Name = "Label46"
        Me.Label46.TabIndex = 38
        Me.Label46.Text = "Identifiering av tillsatsmaterial CH:Nr"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(603, 546)
        Me.TextBox45.Size = New System.Drawing.Size(122, 20)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.TabIndex = 39
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(10, 586)
        Me.TextBox46.Size = New System.Drawing.Size(30, 20)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.TabIndex = 40
        '
        'Label47
        '
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Location = New System.Drawing.Point(10, 566)
        Me.Label47.Size = New System.Drawing.Size(30, 20)
        Me.Label47.Name = "Label47"
        Me.Label47.TabIndex = 41
        Me.Label47.Text = "Id"
        '
        'Label48
        '
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Location = New System.Drawing.Point(40, 566)
        Me.Label48.Size = New System.Drawing.Size(85, 20)
        Me.Label48.Name = "Label48"
        Me.Label48.TabIndex = 42
        Me.Label48.Text = "Tillverkare"
        '
        'Label49
        '
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Location = New System.Drawing.Point(125, 566)
        Me.Label49.Size = New System.Drawing.Size(140, 20)
        Me.Label49.Name = "Label49"
        Me.Label49.TabIndex = 43
        Me.Label49.Text = "Beteckning"
        '
        'Label50
        '
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Location = New System.Drawing.Point(265, 566)
        Me.Label50.Size = New System.Drawing.Size(230, 20)
        Me.Label50.Name = "Label50"
        Me.Label50.TabIndex = 44
        Me.Label50.Text = "Standard/klassifikation"
        '
        'Label51
        '
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Location = New System.Drawing.Point(495, 566)
        Me.Label51.Size = New System.Drawing.Size(80, 20)
        Me.Label51.Name = "Label51"
        Me.Label51.TabIndex = 45
        Me.Label51.Text = "Grupp/typ"
        '
        'Label52
        '
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Location = New System.Drawing.Point(575, 566)
        Me.Label52.Size = New System.Drawing.Size(150, 20)
        Me.Label52.Name = "Label52"
        Me.Label52.TabIndex = 46
        Me.Label52.Text = "Tillsatsmat/behandling"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(40, 586)
        Me.TextBox47.Size = New System.Drawing.Size(85, 20)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.TabIndex = 47
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(125, 586)
        Me.TextBox48.Size = New System.Drawing.Size(140, 20)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.TabIndex = 48
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(265, 586)
        Me.TextBox49.Size = New System.Drawing.Size(230, 20)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.TabIndex = 49
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(495, 586)
        Me.TextBox50.Size = New System.Drawing.Size(80, 20)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.TabIndex = 50
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(575, 586)
        Me.TextBox51.Size = New System.Drawing.Size(150, 20)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.TabIndex = 51
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(10, 606)
        Me.TextBox52.Size = New System.Drawing.Size(30, 20)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.TabIndex = 52
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(40, 606)
        Me.TextBox53.Size = New System.Drawing.Size(85, 20)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.TabIndex = 53
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(125, 606)
        Me.TextBox54.Size = New System.Drawing.Size(140, 20)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.TabIndex = 54
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(265, 606)
        Me.TextBox55.Size = New System.Drawing.Size(230, 20)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.TabIndex = 55
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(495, 606)
        Me.TextBox56.Size = New System.Drawing.Size(80, 20)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.TabIndex = 56
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(575, 606)
        Me.TextBox57.Size = New System.Drawing.Size(150, 20)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.TabIndex = 57
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(10, 626)
        Me.TextBox58.Size = New System.Drawing.Size(30, 20)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.TabIndex = 58
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(40, 626)
        Me.TextBox59.Size = New System.Drawing.Size(85, 20)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.TabIndex = 59
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(125, 626)
        Me.TextBox60.Size = New System.Drawing.Size(140, 20)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.TabIndex = 60
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(265, 626)
        Me.TextBox61.Size = New System.Drawing.Size(230, 20)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.TabIndex = 61
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(495, 626)
        Me.TextBox62.Size = New System.Drawing.Size(80, 20)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.TabIndex = 62
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(575, 626)
        Me.TextBox63.Size = New System.Drawing.Size(150, 20)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.TabIndex = 63
        '
        'Label35
        '
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Location = New System.Drawing.Point(10, 446)
        Me.Label35.Size = New System.Drawing.Size(225, 20)
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 64
        Me.Label35.Text = "Identifiering av grundmaterial CH:Nr"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(235, 446)
        Me.TextBox18.Size = New System.Drawing.Size(115, 20)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.TabIndex = 65
        '
        'Label36
        '
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Location = New System.Drawing.Point(350, 446)
        Me.Label36.Size = New System.Drawing.Size(65, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 66
        Me.Label36.Text = "Spalt"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(415, 446)
        Me.TextBox19.Size = New System.Drawing.Size(60, 20)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.TabIndex = 67
        '
        'TextBox195
        '
        Me.TextBox195.Location = New System.Drawing.Point(705, 186)
        Me.TextBox195.Size = New System.Drawing.Size(20, 20)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.TabIndex = 68
        '
        'Label99
        '
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.Location = New System.Drawing.Point(411, 186)
        Me.Label99.Size = New System.Drawing.Size(48, 20)
        Me.Label99.Name = "Label99"
        Me.Label99.TabIndex = 69
        Me.Label99.Text = "Plasma"
        '
        'Label97
        '
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.Location = New System.Drawing.Point(669, 186)
        Me.Label97.Size = New System.Drawing.Size(36, 20)
        Me.Label97.Name = "Label97"
        Me.Label97.TabIndex = 70
        Me.Label97.Text = "L/min"
        '
        'ComboBox18
        '
        Me.ComboBox18.DataSource = Me.HäftningBindingSource
        Me.ComboBox18.DisplayMember = "Häftning"
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Location = New System.Drawing.Point(125, 426)
        Me.ComboBox18.Size = New System.Drawing.Size(225, 20)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.TabIndex = 71
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(250, 11)
        Me.Label1.Size = New System.Drawing.Size(185, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "Svetsdatablad"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"WPS", "pWPS", "WPQR", "----------"})
        Me.ComboBox1.Location = New System.Drawing.Point(435, 11)
        Me.ComboBox1.Size = New System.Drawing.Size(56, 26)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.TabIndex = 73
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(491, 11)
        Me.Label2.Size = New System.Drawing.Size(25, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "Nr"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"1,0", "1,2", "1,6", "2,0", "2,4", "3,2", "4,0"})
        Me.ComboBox17.Location = New System.Drawing.Point(150, 386)
        Me.ComboBox17.Size = New System.Drawing.Size(30, 20)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.TabIndex = 75
        '
        'TextBox2
        '
        Me.TextBox2.Multiline = True
        Me.TextBox2.Location = New System.Drawing.Point(516, 11)
        Me.TextBox2.Size = New System.Drawing.Size(209, 26)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.TabIndex = 76
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"B", "C", "D"})
        Me.ComboBox16.Location = New System.Drawing.Point(699, 165)
        Me.ComboBox16.Size = New System.Drawing.Size(26, 21)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.TabIndex = 77
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(435, 37)
        Me.Label3.Size = New System.Drawing.Size(125, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "Ritningsnummer"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(435, 61)
        Me.Label4.Size = New System.Drawing.Size(125, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "Grundad på WPQR"
        '
        'TextBox3
        '
        Me.TextBox3.Multiline = True
        Me.TextBox3.Location = New System.Drawing.Point(560, 37)
        Me.TextBox3.Size = New System.Drawing.Size(165, 24)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.TabIndex = 80
        '
        'TextBox4
        '
        Me.TextBox4.Multiline = True
        Me.TextBox4.Location = New System.Drawing.Point(560, 61)
        Me.TextBox4.Size = New System.Drawing.Size(165, 24)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.TabIndex = 81
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(10, 85)
        Me.Label5.Size = New System.Drawing.Size(115, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 82
        Me.Label5.Text = "Utarbetad av"
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(10, 105)
        Me.Label6.Size = New System.Drawing.Size(115, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "Prospekt"
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(10, 125)
        Me.Label7.Size = New System.Drawing.Size(115, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 84
        Me.Label7.Text = "Stad/ort"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(125, 85)
        Me.TextBox5.Size = New System.Drawing.Size(143, 20)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.TabIndex = 85
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(125, 105)
        Me.TextBox6.Size = New System.Drawing.Size(143, 20)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.TabIndex = 86
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(125, 125)
        Me.TextBox7.Size = New System.Drawing.Size(143, 20)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.TabIndex = 87
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(268, 85)
        Me.Label8.Size = New System.Drawing.Size(167, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 88
        Me.Label8.Text = "Producent"
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(435, 85)
        Me.Label9.Size = New System.Drawing.Size(125, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 89
        Me.Label9.Text = "Grundad på WPQR"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(560, 85)
        Me.TextBox8.Size = New System.Drawing.Size(165, 20)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.TabIndex = 90
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(473, 105)
        Me.Label10.Size = New System.Drawing.Size(70, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 91
        Me.Label10.Text = "Datum"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Location = New System.Drawing.Point(543, 105)
        Me.DateTimePicker1.Size = New System.Drawing.Size(75, 20)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.TabIndex = 92
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(618, 105)
        Me.Label11.Size = New System.Drawing.Size(70, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 93
        Me.Label11.Text = "Sida1av"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(688, 105)
        Me.TextBox10.Size = New System.Drawing.Size(37, 20)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.TabIndex = 94
        Me.TextBox10.Text = "1"
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(268, 125)
        Me.Label12.Size = New System.Drawing.Size(65, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 95
        Me.Label12.Text = "Företag"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(333, 125)
        Me.TextBox11.Size = New System.Drawing.Size(202, 20)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.TabIndex = 96
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(535, 125)
        Me.Label13.Size = New System.Drawing.Size(60, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 97
        Me.Label13.Text = "Svetsare"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(595, 125)
        Me.TextBox12.Size = New System.Drawing.Size(130, 20)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.TabIndex = 98
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(10, 145)
        Me.Label14.Size = New System.Drawing.Size(115, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 99
        Me.Label14.Text = "Svetsmetod"
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(10, 165)
        Me.Label15.Size = New System.Drawing.Size(115, 21)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 100
        Me.Label15.Text = "Skyddsgas/Flux"
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(125, 145)
        Me.Label29.Size = New System.Drawing.Size(15, 20)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 101
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"------------------------", "111 Metallbågsvetsning", "114 Rörelektrod utan gasskydd", "121 Pulverbågsvetsning", "131 MIG Svetsning", "135 Mag-homogentråd", "135 Mag-Short Arc", "135 Mag-Spray Arc", "136 Mag-rörelektrod", "136 Mag-Short Arc", "136 Mag-Spray Arc", "137 Mig-rörelektrod", "141 Tig-svets", "15 Plasmabågsvets", "138 TandemArc", "121-2 TwinArc", "12 Pulverbågsvetsning", "14 Gaswolframbågsvetsning", "15 Plasmasvetsning", "ISO 4063-121-C (Kall tråd)", "ISO 4063-121-H (Varm tråd)", "131 MIG-svetsning", "ISO 4063-131-D (Kortbåge)", "ISO 4063-131-G (Blandbåge)", "ISO 4063-131-S (Spraybåge)", "ISO 4063-131-P (Pulsbåge)", "ISO 4063-131-2 (2 Elektroder)", "132 MIG-slaggande rörtråd", "ISO 4063-132-D (Kortbåge)", "ISO 4063-132-G (Blandbåge)", "ISO 4063-132-S (Spraybåge)", "ISO 4063-132-P (Pulsbåge)", "ISO 4063-132-2 (2 Elektroder)", "133 MIG-metallpulver rörtråd", "ISO 4063-133-D (Kortbåge)", "ISO 4063-133-G (Blandbåge)", "ISO 4063-133-S (Spraybåge)", "ISO 4063-133-P (Pulsbåge)", "ISO 4063-133-2 (2 Elektroder)", "135 Magsvetsning", "ISO 4063-135-D (Kortbåge)", "ISO 4063-135-G (Blandbåge)", "ISO 4063-135-S (Spraybåge)", "ISO 4063-135-P (Pulsbåge)", "ISO 4063-135-2 (2 Elektroder)", "136 MAG-slaggande rörtråd", "ISO 4063-136-D (Kortbåge)", "ISO 4063-136-G (Blandbåge)", "ISO 4063-136-S (Spraybåge)", "ISO 4063-136-P (Pulsbåge)", "ISO 4063-136-2 (2 Elektroder)", "138 MAG-metallpulver rörtråd", "138 MAG-Short Arc", "138 MAG-Spray Arc", "ISO 4063-138-D (Kortbåge)", "ISO 4063-138-G (Blandbåge)", "ISO 4063-138-S (Spraybåge)", "ISO 4063-138-P (Pulsbåge)", "ISO 4063-138-2 (2 Elektroder)", "141 Tigsvets homogen stav", "ISO 4063-141-P (Pulsbåge)", "142 TIG-utan tillsatsmaterial", "ISO 4063-142-P (Pulsbåge)", "143 TIG-pulverfylld stav/tråd", "ISO 4063-143-P (Pulsbåge)", "145 TIG-R-gas homogen stav", "ISO 4063-145-P (Pulsbåge)", "146 TIG-R-gas pulverfylld stav", "ISO 146-P (Pulsbåge)", "147 Tig-svets med aktiv gas", "ISO 147-P (Pulsbåge)"})
        Me.ComboBox2.Location = New System.Drawing.Point(140, 145)
        Me.ComboBox2.Size = New System.Drawing.Size(180, 20)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.TabIndex = 102
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Location = New System.Drawing.Point(320, 145)
        Me.Label30.Size = New System.Drawing.Size(17, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 103
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"------------------------", "111 Metallbågsvetsning", "114 Rörelektrod utan gasskydd", "121 Pulverbågsvetsning", "131 MIG Svetsning", "135 Mag-homogentråd", "135 Mag-Short Arc", "135 Mag-Spray Arc", "136 Mag-rörelektrod", "136 Mag-Short Arc", "136 Mag-Spray Arc", "137 Mig-rörelektrod", "141 Tig-svets", "15 Plasmabågsvets", "121-2 TwinArc", "138 TandemArc", "12 Pulverbågsvetsning", "14 Gaswolframbågsvetsning", "15 Plasmasvetsning", "ISO 4063-121-C (Kall tråd)", "ISO 4063-121-H (Varm tråd)", "131 MIG-svetsning", "ISO 4063-131-D (Kortbåge)", "ISO 4063-131-G (Blandbåge)", "ISO 4063-131-S (Spraybåge)", "ISO 4063-131-P (Pulsbåge)", "ISO 4063-131-2 (2 Elektroder)", "132 MIG-slaggande rörtråd", "ISO 4063-132-D (Kortbåge)", "ISO 4063-132-G (Blandbåge)", "ISO 4063-132-S (Spraybåge)", "ISO 4063-132-P (Pulsbåge)", "ISO 4063-132-2 (2 Elektroder)", "133 MIG-metallpulver rörtråd", "ISO 4063-133-D (Kortbåge)", "ISO 4063-133-G (Blandbåge)", "ISO 4063-133-S (Spraybåge)", "ISO 4063-133-P (Pulsbåge)", "ISO 4063-133-2 (2 Elektroder)", "135 Magsvetsning", "ISO 4063-135-D (Kortbåge)", "ISO 4063-135-G (Blandbåge)", "ISO 4063-135-S (Spraybåge)", "ISO 4063-135-P (Pulsbåge)", "ISO 4063-135-2 (2 Elektroder)", "136 MAG-slaggande rörtråd", "ISO 4063-136-D (Kortbåge)", "ISO 4063-136-G (Blandbåge)", "ISO 4063-136-S (Spraybåge)", "ISO 4063-136-P (Pulsbåge)", "ISO 4063-136-2 (2 Elektroder)", "138 MAG-metallpulver rörtråd", "138 MAG-Short Arc", "138 MAG-Spray Arc", "ISO 4063-138-D (Kortbåge)", "ISO 4063-138-G (Blandbåge)", "ISO 4063-138-S (Spraybåge)", "ISO 4063-138-P (Pulsbåge)", "ISO 4063-138-2 (2 Elektroder)", "141 Tigsvets homogen stav", "ISO 4063-141-P (Pulsbåge)", "142 TIG-utan tillsatsmaterial", "ISO 4063-142-P (Pulsbåge)", "143 TIG-pulverfylld stav/tråd", "ISO 4063-143-P (Pulsbåge)", "145 TIG-R-gas homogen stav", "ISO 4063-145-P (Pulsbåge)", "146 TIG-R-gas pulverfylld stav", "ISO 146-P (Pulsbåge)", "147 Tig-svets med aktiv gas", "ISO 147-P (Pulsbåge)"})
        Me.ComboBox3.Location = New System.Drawing.Point(337, 145)
        Me.ComboBox3.Size = New System.Drawing.Size(180, 20)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.TabIndex = 104
        '
        'Label31
        '
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(517, 145)
        Me.Label31.Size = New System.Drawing.Size(74, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 105
        Me.Label31.Text = "Ref:Standard"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox4
        '
        Me.ComboBox4.DataSource = Me.StandardBindingSource
        Me.ComboBox4.DisplayMember = "Standard"
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(591, 145)
        Me.ComboBox4.Size = New System.Drawing.Size(134, 20)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.TabIndex = 106
        '
        'Label32
        '
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Location = New System.Drawing.Point(571, 165)
        Me.Label32.Size = New System.Drawing.Size(128, 21)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 107
        Me.Label32.Text = "Svetsklass:enl 5817"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Location = New System.Drawing.Point(350, 186)
        Me.Label33.Size = New System.Drawing.Size(40, 20)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 108
        Me.Label33.Text = "L/min"
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(10, 186)
        Me.Label16.Size = New System.Drawing.Size(115, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 109
        Me.Label16.Text = "Rotgas"
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(10, 206)
        Me.Label17.Size = New System.Drawing.Size(115, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 110
        Me.Label17.Text = "Rör/Plåt"
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(10, 226)
        Me.Label18.Size = New System.Drawing.Size(115, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 111
        Me.Label18.Text = "Svetsläge"
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(10, 246)
        Me.Label19.Size = New System.Drawing.Size(115, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 112
        Me.Label19.Text = "Pendling"
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(10, 266)
        Me.Label20.Size = New System.Drawing.Size(115, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 113
        Me.Label20.Text = "Fogtyp"
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(10, 286)
        Me.Label21.Size = New System.Drawing.Size(115, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 114
        Me.Label21.Text = "Fogberedning"
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(10, 306)
        Me.Label22.Size = New System.Drawing.Size(115, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 115
        Me.Label22.Text = "Rengöring/metod"
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(10, 326)
        Me.Label23.Size = New System.Drawing.Size(115, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 116
        Me.Label23.Text = "Rotstöd"
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(10, 346)
        Me.Label24.Size = New System.Drawing.Size(115, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 117
        Me.Label24.Text = "En/tvåsidig"
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(10, 366)
        Me.Label25.Size = New System.Drawing.Size(115, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 118
        Me.Label25.Text = "Mejsling rot"
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(10, 386)
        Me.Label26.Size = New System.Drawing.Size(115, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 119
        Me.Label26.Text = "Wolframelektrod"
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(10, 406)
        Me.Label27.Size = New System.Drawing.Size(115, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 120
        Me.Label27.Text = "Gashylsa dia"
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(10, 426)
        Me.Label28.Size = New System.Drawing.Size(115, 20)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 121
        Me.Label28.Text = "Häftning"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(390, 186)
        Me.TextBox16.Size = New System.Drawing.Size(21, 20)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.TabIndex = 122
        '
        'ComboBox5
        '
        Me.ComboBox5.DataSource = Me.RörBindingSource
        Me.ComboBox5.DisplayMember = "Rör"
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(125, 206)
        Me.ComboBox5.Size = New System.Drawing.Size(225, 20)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.TabIndex = 123
        '
        'ComboBox6
        '
        Me.ComboBox6.DataSource = Me.SvetslägeBindingSource
        Me.ComboBox6.DisplayMember = "Svetsläge"
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(125, 226)
        Me.ComboBox6.Size = New System.Drawing.Size(225, 20)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.TabIndex = 124
        '
        'ComboBox7
        '
        Me.ComboBox7.DataSource = Me.PendlingBindingSource
        Me.ComboBox7.DisplayMember = "Pendling"
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(125, 246)
        Me.ComboBox7.Size = New System.Drawing.Size(225, 20)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.TabIndex = 125
        '
        'ComboBox8
        '
        Me.ComboBox8.DataSource = Me.FogtypBindingSource
        Me.ComboBox8.DisplayMember = "Fogtyp"
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(125, 266)
        Me.ComboBox8.Size = New System.Drawing.Size(225, 20)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.TabIndex = 126
        '
        'ComboBox9
        '
        Me.ComboBox9.DataSource = Me.FogberedningBindingSource
        Me.ComboBox9.DisplayMember = "Fogberedning"
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(125, 286)
        Me.ComboBox9.Size = New System.Drawing.Size(225, 20)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.TabIndex = 127
        '
        'ComboBox10
        '
        Me.ComboBox10.DataSource = Me.RengöringBindingSource
        Me.ComboBox10.DisplayMember = "Rengöring"
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(125, 306)
        Me.ComboBox10.Size = New System.Drawing.Size(225, 20)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.TabIndex = 128
        '
        'ComboBox11
        '
        Me.ComboBox11.DataSource = Me.RotstödBindingSource
        Me.ComboBox11.DisplayMember = "Rotstöd"
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(125, 326)
        Me.ComboBox11.Size = New System.Drawing.Size(225, 20)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.TabIndex = 129
        '
        'ComboBox12
        '
        Me.ComboBox12.DataSource = Me.En_tvåsidigBindingSource
        Me.ComboBox12.DisplayMember = "En_tvåsidig"
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(125, 346)
        Me.ComboBox12.Size = New System.Drawing.Size(225, 20)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.TabIndex = 130
        '
        'ComboBox13
        '
        Me.ComboBox13.DataSource = Me.Mejsling_rotBindingSource
        Me.ComboBox13.DisplayMember = "Mejsling_rot"
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Location = New System.Drawing.Point(125, 366)
        Me.ComboBox13.Size = New System.Drawing.Size(225, 20)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.TabIndex = 131
        '
        'ComboBox14
        '
        Me.ComboBox14.DataSource = Me.WolframBindingSource
        Me.ComboBox14.DisplayMember = "Wolfram"
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Location = New System.Drawing.Point(180, 386)
        Me.ComboBox14.Size = New System.Drawing.Size(170, 20)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.TabIndex = 132
        '
        'Label34
        '
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Location = New System.Drawing.Point(125, 386)
        Me.Label34.Size = New System.Drawing.Size(25, 20)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 133
        Me.Label34.Text = "Dia"
        '
        'ComboBox15
        '
        Me.ComboBox15.DataSource = Me.GashylsaBindingSource
        Me.ComboBox15.DisplayMember = "Gashylsa"
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Location = New System.Drawing.Point(125, 406)
        Me.ComboBox15.Size = New System.Drawing.Size(225, 20)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.TabIndex = 134
        '
        'TextBox196
        '
        Me.TextBox196.Multiline = True
        Me.TextBox196.Location = New System.Drawing.Point(350, 902)
        Me.TextBox196.Size = New System.Drawing.Size(375, 23)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.TabIndex = 135
        Me.TextBox196.Text = "Godkänd för produktion enl:1090-2-xxxx"
        '
        'Label96
        '
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label96.Location = New System.Drawing.Point(10, 953)
        Me.Label96.Size = New System.Drawing.Size(400, 15)
        Me.Label96.Name = "Label96"
        Me.Label96.TabIndex = 136
        '
        'TextBox188
        '
        Me.TextBox188.Multiline = True
        Me.TextBox188.Location = New System.Drawing.Point(10, 903)
        Me.TextBox188.Size = New System.Drawing.Size(340, 48)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.TabIndex = 137
        Me.TextBox188.Text = "Svetsansvarig:"
        '
        'TextBox187
        '
        Me.TextBox187.Location = New System.Drawing.Point(305, 881)
        Me.TextBox187.Size = New System.Drawing.Size(45, 22)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.TabIndex = 138
        '
        'TextBox189
        '
        Me.TextBox189.Location = New System.Drawing.Point(260, 881)
        Me.TextBox189.Size = New System.Drawing.Size(45, 22)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.TabIndex = 139
        '
        'Label83
        '
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Location = New System.Drawing.Point(470, 861)
        Me.Label83.Size = New System.Drawing.Size(130, 20)
        Me.Label83.Name = "Label83"
        Me.Label83.TabIndex = 140
        Me.Label83.Text = "Temperaturkontroll"
        '
        'TextBox175
        '
        Me.TextBox175.Location = New System.Drawing.Point(350, 881)
        Me.TextBox175.Size = New System.Drawing.Size(375, 21)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.TabIndex = 141
        Me.TextBox175.Text = "Certifieringsorgan:"
        '
        'TextBox173
        '
        Me.TextBox173.Location = New System.Drawing.Point(600, 861)
        Me.TextBox173.Size = New System.Drawing.Size(125, 20)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.TabIndex = 142
        '
        'Label82
        '
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.Location = New System.Drawing.Point(265, 861)
        Me.Label82.Size = New System.Drawing.Size(160, 20)
        Me.Label82.Name = "Label82"
        Me.Label82.TabIndex = 143
        Me.Label82.Text = "Mellansträngstemperatur"
        '
        'TextBox172
        '
        Me.TextBox172.Location = New System.Drawing.Point(425, 861)
        Me.TextBox172.Size = New System.Drawing.Size(45, 20)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.TabIndex = 144
        '
        'Label81
        '
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Location = New System.Drawing.Point(180, 861)
        Me.Label81.Size = New System.Drawing.Size(43, 20)
        Me.Label81.Name = "Label81"
        Me.Label81.TabIndex = 145
        Me.Label81.Text = "Max°"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox171
        '
        Me.TextBox171.Location = New System.Drawing.Point(223, 861)
        Me.TextBox171.Size = New System.Drawing.Size(42, 20)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.TabIndex = 146
        '
        'Label80
        '
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.Location = New System.Drawing.Point(10, 861)
        Me.Label80.Size = New System.Drawing.Size(125, 20)
        Me.Label80.Name = "Label80"
        Me.Label80.TabIndex = 147
        Me.Label80.Text = "Start temp min°"
        '
        'TextBox170
        '
        Me.TextBox170.Location = New System.Drawing.Point(135, 861)
        Me.TextBox170.Size = New System.Drawing.Size(45, 20)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.TabIndex = 148
    End Sub

End Class
