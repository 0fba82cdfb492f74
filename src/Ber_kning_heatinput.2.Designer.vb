Partial Class Beräkning_heatinput
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox107A = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.Label10B = New System.Windows.Forms.Label()
        Me.Label9B = New System.Windows.Forms.Label()
        Me.Label8B = New System.Windows.Forms.Label()
        Me.Label7B = New System.Windows.Forms.Label()
        Me.Label6B = New System.Windows.Forms.Label()
        Me.Label5B = New System.Windows.Forms.Label()
        Me.TextBox106A = New System.Windows.Forms.TextBox()
        Me.Label33A = New System.Windows.Forms.Label()
        Me.TextBox105A = New System.Windows.Forms.TextBox()
        Me.Label32A = New System.Windows.Forms.Label()
        Me.TextBox12B = New System.Windows.Forms.TextBox()
        Me.TextBox11B = New System.Windows.Forms.TextBox()
        Me.Label4B = New System.Windows.Forms.Label()
        Me.Label3B = New System.Windows.Forms.Label()
        Me.Label2B = New System.Windows.Forms.Label()
        Me.Label1B = New System.Windows.Forms.Label()
        Me.TextBox4B = New System.Windows.Forms.TextBox()
        Me.TextBox3B = New System.Windows.Forms.TextBox()
        Me.TextBox2B = New System.Windows.Forms.TextBox()
        Me.TextBox1B = New System.Windows.Forms.TextBox()
        Me.TextBox26A = New System.Windows.Forms.TextBox()
        Me.TextBox87A = New System.Windows.Forms.TextBox()
        Me.TextBox86A = New System.Windows.Forms.TextBox()
        Me.TextBox88A = New System.Windows.Forms.TextBox()
        Me.TextBox85A = New System.Windows.Forms.TextBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.TextBox89A = New System.Windows.Forms.TextBox()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.TextBox84A = New System.Windows.Forms.TextBox()
        Me.Label3A = New System.Windows.Forms.Label()
        Me.TextBox90A = New System.Windows.Forms.TextBox()
        Me.TextBox83A = New System.Windows.Forms.TextBox()
        Me.Label2A = New System.Windows.Forms.Label()
        Me.TextBox91A = New System.Windows.Forms.TextBox()
        Me.TextBox1A = New System.Windows.Forms.TextBox()
        Me.TextBox82A = New System.Windows.Forms.TextBox()
        Me.Label4A = New System.Windows.Forms.Label()
        Me.TextBox92A = New System.Windows.Forms.TextBox()
        Me.TextBox2A = New System.Windows.Forms.TextBox()
        Me.TextBox81A = New System.Windows.Forms.TextBox()
        Me.Label5A = New System.Windows.Forms.Label()
        Me.TextBox93A = New System.Windows.Forms.TextBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.TextBox79A = New System.Windows.Forms.TextBox()
        Me.TextBox3A = New System.Windows.Forms.TextBox()
        Me.Label17A = New System.Windows.Forms.Label()
        Me.TextBox78A = New System.Windows.Forms.TextBox()
        Me.Label6A = New System.Windows.Forms.Label()
        Me.TextBox94A = New System.Windows.Forms.TextBox()
        Me.TextBox77A = New System.Windows.Forms.TextBox()
        Me.Label9A = New System.Windows.Forms.Label()
        Me.Label18A = New System.Windows.Forms.Label()
        Me.TextBox76A = New System.Windows.Forms.TextBox()
        Me.Label7A = New System.Windows.Forms.Label()
        Me.TextBox95A = New System.Windows.Forms.TextBox()
        Me.TextBox75A = New System.Windows.Forms.TextBox()
        Me.Label10A = New System.Windows.Forms.Label()
        Me.Label19A = New System.Windows.Forms.Label()
        Me.Label11A = New System.Windows.Forms.Label()
        Me.TextBox74A = New System.Windows.Forms.TextBox()
        Me.Label12A = New System.Windows.Forms.Label()
        Me.TextBox96A = New System.Windows.Forms.TextBox()
        Me.Label13A = New System.Windows.Forms.Label()
        Me.TextBox73A = New System.Windows.Forms.TextBox()
        Me.Label14A = New System.Windows.Forms.Label()
        Me.Label20A = New System.Windows.Forms.Label()
        Me.Label15A = New System.Windows.Forms.Label()
        Me.TextBox72A = New System.Windows.Forms.TextBox()
        Me.Label16A = New System.Windows.Forms.Label()
        Me.TextBox97A = New System.Windows.Forms.TextBox()
        Me.TextBox4A = New System.Windows.Forms.TextBox()
        Me.TextBox71A = New System.Windows.Forms.TextBox()
        Me.TextBox6A = New System.Windows.Forms.TextBox()
        Me.Label21A = New System.Windows.Forms.Label()
        Me.TextBox70A = New System.Windows.Forms.TextBox()
        Me.TextBox20A = New System.Windows.Forms.TextBox()
        Me.TextBox98A = New System.Windows.Forms.TextBox()
        Me.TextBox69A = New System.Windows.Forms.TextBox()
        Me.TextBox8A = New System.Windows.Forms.TextBox()
        Me.Label22A = New System.Windows.Forms.Label()
        Me.TextBox68A = New System.Windows.Forms.TextBox()
        Me.TextBox9A = New System.Windows.Forms.TextBox()
        Me.Label23A = New System.Windows.Forms.Label()
        Me.TextBox67A = New System.Windows.Forms.TextBox()
        Me.TextBox10A = New System.Windows.Forms.TextBox()
        Me.TextBox99A = New System.Windows.Forms.TextBox()
        Me.TextBox66A = New System.Windows.Forms.TextBox()
        Me.TextBox11A = New System.Windows.Forms.TextBox()
        Me.Label24A = New System.Windows.Forms.Label()
        Me.TextBox64A = New System.Windows.Forms.TextBox()
        Me.TextBox12A = New System.Windows.Forms.TextBox()
        Me.Label25A = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.TextBox63A = New System.Windows.Forms.TextBox()
        Me.TextBox13A = New System.Windows.Forms.TextBox()
        Me.TextBox100A = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.TextBox62A = New System.Windows.Forms.TextBox()
        Me.TextBox14A = New System.Windows.Forms.TextBox()
        Me.Label26A = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.TextBox61A = New System.Windows.Forms.TextBox()
        Me.TextBox15A = New System.Windows.Forms.TextBox()
        Me.Label27A = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TextBox60A = New System.Windows.Forms.TextBox()
        Me.TextBox16A = New System.Windows.Forms.TextBox()
        Me.TextBox101A = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.TextBox59A = New System.Windows.Forms.TextBox()
        Me.TextBox17A = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TextBox58A = New System.Windows.Forms.TextBox()
        Me.TextBox18A = New System.Windows.Forms.TextBox()
        Me.TextBox102A = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TextBox57A = New System.Windows.Forms.TextBox()
        Me.TextBox19A = New System.Windows.Forms.TextBox()
        Me.Label29A = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TextBox56A = New System.Windows.Forms.TextBox()
        Me.TextBox21A = New System.Windows.Forms.TextBox()
        Me.TextBox103A = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox55A = New System.Windows.Forms.TextBox()
        Me.TextBox22A = New System.Windows.Forms.TextBox()
        Me.Label30A = New System.Windows.Forms.Label()
        Me.TextBox54A = New System.Windows.Forms.TextBox()
        Me.TextBox23A = New System.Windows.Forms.TextBox()
        Me.TextBox104A = New System.Windows.Forms.TextBox()
        Me.TextBox53A = New System.Windows.Forms.TextBox()
        Me.TextBox24A = New System.Windows.Forms.TextBox()
        Me.TextBox52A = New System.Windows.Forms.TextBox()
        Me.TextBox25A = New System.Windows.Forms.TextBox()
        Me.TextBox51A = New System.Windows.Forms.TextBox()
        Me.Label31A = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox49A = New System.Windows.Forms.TextBox()
        Me.TextBox27A = New System.Windows.Forms.TextBox()
        Me.ComboBox1A = New System.Windows.Forms.ComboBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox48A = New System.Windows.Forms.TextBox()
        Me.TextBox28A = New System.Windows.Forms.TextBox()
        Me.Label8A = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox47A = New System.Windows.Forms.TextBox()
        Me.TextBox29A = New System.Windows.Forms.TextBox()
        Me.TextBox5A = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox46A = New System.Windows.Forms.TextBox()
        Me.TextBox30A = New System.Windows.Forms.TextBox()
        Me.ComboBox2A = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox45A = New System.Windows.Forms.TextBox()
        Me.TextBox31A = New System.Windows.Forms.TextBox()
        Me.ComboBox3A = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox44A = New System.Windows.Forms.TextBox()
        Me.TextBox32A = New System.Windows.Forms.TextBox()
        Me.ComboBox4A = New System.Windows.Forms.ComboBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.TextBox43A = New System.Windows.Forms.TextBox()
        Me.TextBox33A = New System.Windows.Forms.TextBox()
        Me.ComboBox5A = New System.Windows.Forms.ComboBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.TextBox42A = New System.Windows.Forms.TextBox()
        Me.TextBox34A = New System.Windows.Forms.TextBox()
        Me.ComboBox6A = New System.Windows.Forms.ComboBox()
        Me.TextBox41A = New System.Windows.Forms.TextBox()
        Me.TextBox36A = New System.Windows.Forms.TextBox()
        Me.TextBox7A = New System.Windows.Forms.TextBox()
        Me.TextBox80A = New System.Windows.Forms.TextBox()
        Me.TextBox40A = New System.Windows.Forms.TextBox()
        Me.TextBox37A = New System.Windows.Forms.TextBox()
        Me.TextBox35A = New System.Windows.Forms.TextBox()
        Me.TextBox65A = New System.Windows.Forms.TextBox()
        Me.TextBox39A = New System.Windows.Forms.TextBox()
        Me.TextBox38A = New System.Windows.Forms.TextBox()
        Me.TextBox50A = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.TillWPSSid2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StängerSidanOchTillWPSSid2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkickarTillRaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.VisaBWFWlistaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ÖppnaTwinArc1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖppnaTandemArcToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBox107A)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Button34)
        Me.Panel1.Controls.Add(Me.RadioButton15)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.Button32)
        Me.Panel1.Controls.Add(Me.Button31)
        Me.Panel1.Controls.Add(Me.Button30)
        Me.Panel1.Controls.Add(Me.Button29)
        Me.Panel1.Controls.Add(Me.Button28)
        Me.Panel1.Controls.Add(Me.Button27)
        Me.Panel1.Controls.Add(Me.RadioButton14)
        Me.Panel1.Controls.Add(Me.Button26)
        Me.Panel1.Controls.Add(Me.Button25)
        Me.Panel1.Controls.Add(Me.Button24)
        Me.Panel1.Controls.Add(Me.Button23)
        Me.Panel1.Controls.Add(Me.Button22)
        Me.Panel1.Controls.Add(Me.Button21)
        Me.Panel1.Controls.Add(Me.RadioButton13)
        Me.Panel1.Controls.Add(Me.RadioButton12)
        Me.Panel1.Controls.Add(Me.Label10B)
        Me.Panel1.Controls.Add(Me.Label9B)
        Me.Panel1.Controls.Add(Me.Label8B)
        Me.Panel1.Controls.Add(Me.Label7B)
        Me.Panel1.Controls.Add(Me.Label6B)
        Me.Panel1.Controls.Add(Me.Label5B)
        Me.Panel1.Controls.Add(Me.TextBox106A)
        Me.Panel1.Controls.Add(Me.Label33A)
        Me.Panel1.Controls.Add(Me.TextBox105A)
        Me.Panel1.Controls.Add(Me.Label32A)
        Me.Panel1.Controls.Add(Me.TextBox12B)
        Me.Panel1.Controls.Add(Me.TextBox11B)
        Me.Panel1.Controls.Add(Me.Label4B)
        Me.Panel1.Controls.Add(Me.Label3B)
        Me.Panel1.Controls.Add(Me.Label2B)
        Me.Panel1.Controls.Add(Me.Label1B)
        Me.Panel1.Controls.Add(Me.TextBox4B)
        Me.Panel1.Controls.Add(Me.TextBox3B)
        Me.Panel1.Controls.Add(Me.TextBox2B)
        Me.Panel1.Controls.Add(Me.TextBox1B)
        Me.Panel1.Controls.Add(Me.TextBox26A)
        Me.Panel1.Controls.Add(Me.TextBox87A)
        Me.Panel1.Controls.Add(Me.TextBox86A)
        Me.Panel1.Controls.Add(Me.TextBox88A)
        Me.Panel1.Controls.Add(Me.TextBox85A)
        Me.Panel1.Controls.Add(Me.RadioButton5)
        Me.Panel1.Controls.Add(Me.TextBox89A)
        Me.Panel1.Controls.Add(Me.Button33)
        Me.Panel1.Controls.Add(Me.TextBox84A)
        Me.Panel1.Controls.Add(Me.Label3A)
        Me.Panel1.Controls.Add(Me.TextBox90A)
        Me.Panel1.Controls.Add(Me.TextBox83A)
        Me.Panel1.Controls.Add(Me.Label2A)
        Me.Panel1.Controls.Add(Me.TextBox91A)
        Me.Panel1.Controls.Add(Me.TextBox1A)
        Me.Panel1.Controls.Add(Me.TextBox82A)
        Me.Panel1.Controls.Add(Me.Label4A)
        Me.Panel1.Controls.Add(Me.TextBox92A)
        Me.Panel1.Controls.Add(Me.TextBox2A)
        Me.Panel1.Controls.Add(Me.TextBox81A)
        Me.Panel1.Controls.Add(Me.Label5A)
        Me.Panel1.Controls.Add(Me.TextBox93A)
        Me.Panel1.Controls.Add(Me.RadioButton4)
        Me.Panel1.Controls.Add(Me.TextBox79A)
        Me.Panel1.Controls.Add(Me.TextBox3A)
        Me.Panel1.Controls.Add(Me.Label17A)
        Me.Panel1.Controls.Add(Me.TextBox78A)
        Me.Panel1.Controls.Add(Me.Label6A)
        Me.Panel1.Controls.Add(Me.TextBox94A)
        Me.Panel1.Controls.Add(Me.TextBox77A)
        Me.Panel1.Controls.Add(Me.Label9A)
        Me.Panel1.Controls.Add(Me.Label18A)
        Me.Panel1.Controls.Add(Me.TextBox76A)
        Me.Panel1.Controls.Add(Me.Label7A)
        Me.Panel1.Controls.Add(Me.TextBox95A)
        Me.Panel1.Controls.Add(Me.TextBox75A)
        Me.Panel1.Controls.Add(Me.Label10A)
        Me.Panel1.Controls.Add(Me.Label19A)
        Me.Panel1.Controls.Add(Me.Label11A)
        Me.Panel1.Controls.Add(Me.TextBox74A)
        Me.Panel1.Controls.Add(Me.Label12A)
        Me.Panel1.Controls.Add(Me.TextBox96A)
        Me.Panel1.Controls.Add(Me.Label13A)
        Me.Panel1.Controls.Add(Me.TextBox73A)
        Me.Panel1.Controls.Add(Me.Label14A)
        Me.Panel1.Controls.Add(Me.Label20A)
        Me.Panel1.Controls.Add(Me.Label15A)
        Me.Panel1.Controls.Add(Me.TextBox72A)
        Me.Panel1.Controls.Add(Me.Label16A)
        Me.Panel1.Controls.Add(Me.TextBox97A)
        Me.Panel1.Controls.Add(Me.TextBox4A)
        Me.Panel1.Controls.Add(Me.TextBox71A)
        Me.Panel1.Controls.Add(Me.TextBox6A)
        Me.Panel1.Controls.Add(Me.Label21A)
        Me.Panel1.Controls.Add(Me.TextBox70A)
        Me.Panel1.Controls.Add(Me.TextBox20A)
        Me.Panel1.Controls.Add(Me.TextBox98A)
        Me.Panel1.Controls.Add(Me.TextBox69A)
        Me.Panel1.Controls.Add(Me.TextBox8A)
        Me.Panel1.Controls.Add(Me.Label22A)
        Me.Panel1.Controls.Add(Me.TextBox68A)
        Me.Panel1.Controls.Add(Me.TextBox9A)
        Me.Panel1.Controls.Add(Me.Label23A)
        Me.Panel1.Controls.Add(Me.TextBox67A)
        Me.Panel1.Controls.Add(Me.TextBox10A)
        Me.Panel1.Controls.Add(Me.TextBox99A)
        Me.Panel1.Controls.Add(Me.TextBox66A)
        Me.Panel1.Controls.Add(Me.TextBox11A)
        Me.Panel1.Controls.Add(Me.Label24A)
        Me.Panel1.Controls.Add(Me.TextBox64A)
        Me.Panel1.Controls.Add(Me.TextBox12A)
        Me.Panel1.Controls.Add(Me.Label25A)
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.TextBox63A)
        Me.Panel1.Controls.Add(Me.TextBox13A)
        Me.Panel1.Controls.Add(Me.TextBox100A)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.TextBox62A)
        Me.Panel1.Controls.Add(Me.TextBox14A)
        Me.Panel1.Controls.Add(Me.Label26A)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.TextBox61A)
        Me.Panel1.Controls.Add(Me.TextBox15A)
        Me.Panel1.Controls.Add(Me.Label27A)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.TextBox60A)
        Me.Panel1.Controls.Add(Me.TextBox16A)
        Me.Panel1.Controls.Add(Me.TextBox101A)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.TextBox59A)
        Me.Panel1.Controls.Add(Me.TextBox17A)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.TextBox58A)
        Me.Panel1.Controls.Add(Me.TextBox18A)
        Me.Panel1.Controls.Add(Me.TextBox102A)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.TextBox57A)
        Me.Panel1.Controls.Add(Me.TextBox19A)
        Me.Panel1.Controls.Add(Me.Label29A)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.TextBox56A)
        Me.Panel1.Controls.Add(Me.TextBox21A)
        Me.Panel1.Controls.Add(Me.TextBox103A)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.TextBox55A)
        Me.Panel1.Controls.Add(Me.TextBox22A)
        Me.Panel1.Controls.Add(Me.Label30A)
        Me.Panel1.Controls.Add(Me.TextBox54A)
        Me.Panel1.Controls.Add(Me.TextBox23A)
        Me.Panel1.Controls.Add(Me.TextBox104A)
        Me.Panel1.Controls.Add(Me.TextBox53A)
        Me.Panel1.Controls.Add(Me.TextBox24A)
        Me.Panel1.Controls.Add(Me.TextBox52A)
        Me.Panel1.Controls.Add(Me.TextBox25A)
        Me.Panel1.Controls.Add(Me.TextBox51A)
        Me.Panel1.Controls.Add(Me.Label31A)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.TextBox49A)
        Me.Panel1.Controls.Add(Me.TextBox27A)
        Me.Panel1.Controls.Add(Me.ComboBox1A)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.TextBox48A)
        Me.Panel1.Controls.Add(Me.TextBox28A)
        Me.Panel1.Controls.Add(Me.Label8A)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.TextBox47A)
        Me.Panel1.Controls.Add(Me.TextBox29A)
        Me.Panel1.Controls.Add(Me.TextBox5A)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.TextBox46A)
        Me.Panel1.Controls.Add(Me.TextBox30A)
        Me.Panel1.Controls.Add(Me.ComboBox2A)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.TextBox45A)
        Me.Panel1.Controls.Add(Me.TextBox31A)
        Me.Panel1.Controls.Add(Me.ComboBox3A)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.TextBox44A)
        Me.Panel1.Controls.Add(Me.TextBox32A)
        Me.Panel1.Controls.Add(Me.ComboBox4A)
        Me.Panel1.Controls.Add(Me.RadioButton3)
        Me.Panel1.Controls.Add(Me.TextBox43A)
        Me.Panel1.Controls.Add(Me.TextBox33A)
        Me.Panel1.Controls.Add(Me.ComboBox5A)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.TextBox42A)
        Me.Panel1.Controls.Add(Me.TextBox34A)
        Me.Panel1.Controls.Add(Me.ComboBox6A)
        Me.Panel1.Controls.Add(Me.TextBox41A)
        Me.Panel1.Controls.Add(Me.TextBox36A)
        Me.Panel1.Controls.Add(Me.TextBox7A)
        Me.Panel1.Controls.Add(Me.TextBox80A)
        Me.Panel1.Controls.Add(Me.TextBox40A)
        Me.Panel1.Controls.Add(Me.TextBox37A)
        Me.Panel1.Controls.Add(Me.TextBox35A)
        Me.Panel1.Controls.Add(Me.TextBox65A)
        Me.Panel1.Controls.Add(Me.TextBox39A)
        Me.Panel1.Controls.Add(Me.TextBox38A)
        Me.Panel1.Controls.Add(Me.TextBox50A)
        Me.Panel1.Location = New System.Drawing.Point(106, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1043, 433)
        Me.Panel1.TabIndex = 0
        '
        'TextBox107A
        '
        Me.TextBox107A.Location = New System.Drawing.Point(84, 357)
        Me.TextBox107A.Name = "TextBox107A"
        Me.TextBox107A.Size = New System.Drawing.Size(126, 20)
        Me.TextBox107A.TabIndex = 7343
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(100, 384)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(78, 16)
        Me.Label45.TabIndex = 7342
        Me.Label45.Text = "Temperatur"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(81, 96)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(0, 15)
        Me.Label44.TabIndex = 7341
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Red
        Me.Button34.ForeColor = System.Drawing.SystemColors.Info
        Me.Button34.Location = New System.Drawing.Point(680, 390)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(75, 23)
        Me.Button34.TabIndex = 160
        Me.Button34.Text = "Rensa rad"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.BackColor = System.Drawing.Color.LightGreen
        Me.RadioButton15.Location = New System.Drawing.Point(155, 72)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(126, 17)
        Me.RadioButton15.TabIndex = 7338
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "Twin Arc strömkälla 2"
        Me.RadioButton15.UseVisualStyleBackColor = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(5, 138)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(78, 13)
        Me.Label46.TabIndex = 7337
        Me.Label46.Text = "Byter till vit färg"
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(43, 284)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(38, 23)
        Me.Button32.TabIndex = 7336
        Me.Button32.TabStop = False
        Me.Button32.Text = "Vit"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(43, 260)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(38, 23)
        Me.Button31.TabIndex = 7335
        Me.Button31.TabStop = False
        Me.Button31.Text = "Vit"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(43, 236)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(38, 23)
        Me.Button30.TabIndex = 7334
        Me.Button30.TabStop = False
        Me.Button30.Text = "Vit"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(43, 212)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(38, 23)
        Me.Button29.TabIndex = 7333
        Me.Button29.TabStop = False
        Me.Button29.Text = "Vit"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(43, 188)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(38, 23)
        Me.Button28.TabIndex = 7332
        Me.Button28.TabStop = False
        Me.Button28.Text = "Vit"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(43, 162)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(38, 23)
        Me.Button27.TabIndex = 7331
        Me.Button27.TabStop = False
        Me.Button27.Text = "Vit"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.BackColor = System.Drawing.Color.LightGreen
        Me.RadioButton14.Location = New System.Drawing.Point(15, 72)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(123, 17)
        Me.RadioButton14.TabIndex = 7330
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "Twin Arc strömkälla1"
        Me.RadioButton14.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(873, 284)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(43, 23)
        Me.Button26.TabIndex = 7327
        Me.Button26.Text = "OK +"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(873, 260)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(43, 23)
        Me.Button25.TabIndex = 7326
        Me.Button25.Text = "OK +"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(873, 236)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(43, 23)
        Me.Button24.TabIndex = 7325
        Me.Button24.Text = "OK +"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(873, 212)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(43, 23)
        Me.Button23.TabIndex = 7324
        Me.Button23.Text = "OK +"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(873, 186)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(43, 23)
        Me.Button22.TabIndex = 7323
        Me.Button22.Text = "OK +"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(873, 161)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(43, 23)
        Me.Button21.TabIndex = 7322
        Me.Button21.Text = "OK +"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton13.Location = New System.Drawing.Point(434, 72)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(113, 17)
        Me.RadioButton13.TabIndex = 7321
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "Tandem Arc Slave"
        Me.RadioButton13.UseVisualStyleBackColor = False
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton12.Location = New System.Drawing.Point(298, 72)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(118, 17)
        Me.RadioButton12.TabIndex = 7320
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "Tandem Arc Master"
        Me.RadioButton12.UseVisualStyleBackColor = False
        '
        'Label10B
        '
        Me.Label10B.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label10B.AutoSize = True
        Me.Label10B.BackColor = System.Drawing.Color.Silver
        Me.Label10B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10B.Location = New System.Drawing.Point(88, 106)
        Me.Label10B.Name = "Label10B"
        Me.Label10B.Size = New System.Drawing.Size(0, 15)
        Me.Label10B.TabIndex = 7319
        '
        'Label9B
        '
        Me.Label9B.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label9B.AutoSize = True
        Me.Label9B.Location = New System.Drawing.Point(737, 38)
        Me.Label9B.Name = "Label9B"
        Me.Label9B.Size = New System.Drawing.Size(0, 13)
        Me.Label9B.TabIndex = 7318
        '
        'Label8B
        '
        Me.Label8B.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label8B.AutoSize = True
        Me.Label8B.Location = New System.Drawing.Point(411, 48)
        Me.Label8B.Name = "Label8B"
        Me.Label8B.Size = New System.Drawing.Size(0, 13)
        Me.Label8B.TabIndex = 7317
        '
        'Label7B
        '
        Me.Label7B.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label7B.AutoSize = True
        Me.Label7B.Location = New System.Drawing.Point(350, 49)
        Me.Label7B.Name = "Label7B"
        Me.Label7B.Size = New System.Drawing.Size(0, 13)
        Me.Label7B.TabIndex = 7316
        '
        'Label6B
        '
        Me.Label6B.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label6B.AutoSize = True
        Me.Label6B.Location = New System.Drawing.Point(269, 49)
        Me.Label6B.Name = "Label6B"
        Me.Label6B.Size = New System.Drawing.Size(0, 13)
        Me.Label6B.TabIndex = 7315
        '
        'Label5B
        '
        Me.Label5B.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label5B.AutoSize = True
        Me.Label5B.Location = New System.Drawing.Point(210, 49)
        Me.Label5B.Name = "Label5B"
        Me.Label5B.Size = New System.Drawing.Size(0, 13)
        Me.Label5B.TabIndex = 7314
        '
        'TextBox106A
        '
        Me.TextBox106A.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TextBox106A.Location = New System.Drawing.Point(516, 392)
        Me.TextBox106A.Name = "TextBox106A"
        Me.TextBox106A.Size = New System.Drawing.Size(126, 20)
        Me.TextBox106A.TabIndex = 153
        '
        'Label33A
        '
        Me.Label33A.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label33A.AutoSize = True
        Me.Label33A.Location = New System.Drawing.Point(453, 395)
        Me.Label33A.Name = "Label33A"
        Me.Label33A.Size = New System.Drawing.Size(61, 13)
        Me.Label33A.TabIndex = 7313
        Me.Label33A.Text = "WPQR:Nr2"
        '
        'TextBox105A
        '
        Me.TextBox105A.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TextBox105A.Location = New System.Drawing.Point(283, 392)
        Me.TextBox105A.Name = "TextBox105A"
        Me.TextBox105A.Size = New System.Drawing.Size(126, 20)
        Me.TextBox105A.TabIndex = 152
        '
        'Label32A
        '
        Me.Label32A.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label32A.AutoSize = True
        Me.Label32A.Location = New System.Drawing.Point(220, 395)
        Me.Label32A.Name = "Label32A"
        Me.Label32A.Size = New System.Drawing.Size(61, 13)
        Me.Label32A.TabIndex = 7312
        Me.Label32A.Text = "WPQR:Nr1"
        '
        'TextBox12B
        '
        Me.TextBox12B.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TextBox12B.BackColor = System.Drawing.Color.Silver
        Me.TextBox12B.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12B.Location = New System.Drawing.Point(353, 29)
        Me.TextBox12B.Name = "TextBox12B"
        Me.TextBox12B.Size = New System.Drawing.Size(47, 13)
        Me.TextBox12B.TabIndex = 7298
        '
        'TextBox11B
        '
        Me.TextBox11B.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TextBox11B.BackColor = System.Drawing.Color.Silver
        Me.TextBox11B.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11B.Location = New System.Drawing.Point(213, 30)
        Me.TextBox11B.Name = "TextBox11B"
        Me.TextBox11B.Size = New System.Drawing.Size(47, 13)
        Me.TextBox11B.TabIndex = 7296
        '
        'Label4B
        '
        Me.Label4B.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label4B.AutoSize = True
        Me.Label4B.BackColor = System.Drawing.Color.Silver
        Me.Label4B.Location = New System.Drawing.Point(650, 19)
        Me.Label4B.Name = "Label4B"
        Me.Label4B.Size = New System.Drawing.Size(0, 13)
        Me.Label4B.TabIndex = 7305
        '
        'Label3B
        '
        Me.Label3B.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label3B.AutoSize = True
        Me.Label3B.Location = New System.Drawing.Point(517, 8)
        Me.Label3B.Name = "Label3B"
        Me.Label3B.Size = New System.Drawing.Size(0, 13)
        Me.Label3B.TabIndex = 7304
        '
        'Label2B
        '
        Me.Label2B.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label2B.AutoSize = True
        Me.Label2B.Location = New System.Drawing.Point(368, 9)
        Me.Label2B.Name = "Label2B"
        Me.Label2B.Size = New System.Drawing.Size(0, 13)
        Me.Label2B.TabIndex = 7303
        '
        'Label1B
        '
        Me.Label1B.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label1B.AutoSize = True
        Me.Label1B.Location = New System.Drawing.Point(220, 9)
        Me.Label1B.Name = "Label1B"
        Me.Label1B.Size = New System.Drawing.Size(0, 13)
        Me.Label1B.TabIndex = 7302
        '
        'TextBox4B
        '
        Me.TextBox4B.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TextBox4B.BackColor = System.Drawing.Color.Silver
        Me.TextBox4B.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4B.Location = New System.Drawing.Point(702, 38)
        Me.TextBox4B.Name = "TextBox4B"
        Me.TextBox4B.Size = New System.Drawing.Size(30, 13)
        Me.TextBox4B.TabIndex = 7301
        '
        'TextBox3B
        '
        Me.TextBox3B.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TextBox3B.BackColor = System.Drawing.Color.Silver
        Me.TextBox3B.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3B.Location = New System.Drawing.Point(528, 29)
        Me.TextBox3B.Name = "TextBox3B"
        Me.TextBox3B.Size = New System.Drawing.Size(53, 13)
        Me.TextBox3B.TabIndex = 7300
        '
        'TextBox2B
        '
        Me.TextBox2B.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TextBox2B.BackColor = System.Drawing.Color.Silver
        Me.TextBox2B.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2B.Location = New System.Drawing.Point(411, 29)
        Me.TextBox2B.Name = "TextBox2B"
        Me.TextBox2B.Size = New System.Drawing.Size(49, 13)
        Me.TextBox2B.TabIndex = 7299
        '
        'TextBox1B
        '
        Me.TextBox1B.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TextBox1B.BackColor = System.Drawing.Color.Silver
        Me.TextBox1B.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1B.Location = New System.Drawing.Point(272, 29)
        Me.TextBox1B.Name = "TextBox1B"
        Me.TextBox1B.Size = New System.Drawing.Size(47, 13)
        Me.TextBox1B.TabIndex = 7297
        '
        'TextBox26A
        '
        Me.TextBox26A.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TextBox26A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26A.Location = New System.Drawing.Point(453, 188)
        Me.TextBox26A.Name = "TextBox26A"
        Me.TextBox26A.Size = New System.Drawing.Size(42, 22)
        Me.TextBox26A.TabIndex = 32
        Me.TextBox26A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox87A
        '
        Me.TextBox87A.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TextBox87A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox87A.Location = New System.Drawing.Point(497, 284)
        Me.TextBox87A.Name = "TextBox87A"
        Me.TextBox87A.Size = New System.Drawing.Size(42, 22)
        Me.TextBox87A.TabIndex = 125
        Me.TextBox87A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox86A
        '
        Me.TextBox86A.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TextBox86A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox86A.Location = New System.Drawing.Point(453, 284)
        Me.TextBox86A.Name = "TextBox86A"
        Me.TextBox86A.Size = New System.Drawing.Size(42, 22)
        Me.TextBox86A.TabIndex = 124
        Me.TextBox86A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox88A
        '
        Me.TextBox88A.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TextBox88A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox88A.Location = New System.Drawing.Point(541, 284)
        Me.TextBox88A.Name = "TextBox88A"
        Me.TextBox88A.Size = New System.Drawing.Size(52, 21)
        Me.TextBox88A.TabIndex = 126
        Me.TextBox88A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox85A
        '
        Me.TextBox85A.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TextBox85A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox85A.Location = New System.Drawing.Point(409, 284)
        Me.TextBox85A.Name = "TextBox85A"
        Me.TextBox85A.Size = New System.Drawing.Size(42, 22)
        Me.TextBox85A.TabIndex = 123
        Me.TextBox85A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadioButton5
        '
        Me.RadioButton5.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.BackColor = System.Drawing.Color.GreenYellow
        Me.RadioButton5.Location = New System.Drawing.Point(805, 71)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(112, 17)
        Me.RadioButton5.TabIndex = 7134
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Skriv i från WPQR"
        Me.ToolTip1.SetToolTip(Me.RadioButton5, "Skriv in WPQR:Nr")
        Me.RadioButton5.UseVisualStyleBackColor = False
        '
        'TextBox89A
        '
        Me.TextBox89A.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TextBox89A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox89A.Location = New System.Drawing.Point(595, 284)
        Me.TextBox89A.Name = "TextBox89A"
        Me.TextBox89A.Size = New System.Drawing.Size(48, 22)
        Me.TextBox89A.TabIndex = 127
        Me.TextBox89A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button33
        '
        Me.Button33.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button33.BackColor = System.Drawing.Color.Red
        Me.Button33.ForeColor = System.Drawing.SystemColors.Info
        Me.Button33.Location = New System.Drawing.Point(835, 103)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(75, 23)
        Me.Button33.TabIndex = 156
        Me.Button33.Text = "Rensa rad"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'TextBox84A
        '
        Me.TextBox84A.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TextBox84A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox84A.Location = New System.Drawing.Point(365, 284)
        Me.TextBox84A.Name = "TextBox84A"
        Me.TextBox84A.Size = New System.Drawing.Size(42, 22)
        Me.TextBox84A.TabIndex = 122
        Me.TextBox84A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3A
        '
        Me.Label3A.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label3A.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label3A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3A.Location = New System.Drawing.Point(283, 104)
        Me.Label3A.Name = "Label3A"
        Me.Label3A.Size = New System.Drawing.Size(157, 22)
        Me.Label3A.TabIndex = 7261
        Me.Label3A.Text = "  Genomsnitt-ström amp"
        Me.Label3A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox90A
        '
        Me.TextBox90A.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TextBox90A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90A.Location = New System.Drawing.Point(645, 284)
        Me.TextBox90A.Name = "TextBox90A"
        Me.TextBox90A.Size = New System.Drawing.Size(48, 22)
        Me.TextBox90A.TabIndex = 128
        Me.TextBox90A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox83A
        '
        Me.TextBox83A.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TextBox83A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox83A.Location = New System.Drawing.Point(321, 284)
        Me.TextBox83A.Name = "TextBox83A"
        Me.TextBox83A.Size = New System.Drawing.Size(42, 22)
        Me.TextBox83A.TabIndex = 121
        Me.TextBox83A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2A
        '
        Me.Label2A.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label2A.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label2A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2A.Location = New System.Drawing.Point(213, 104)
        Me.Label2A.Name = "Label2A"

        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()

    End Sub

End Class
