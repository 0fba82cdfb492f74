Partial Class Lista1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Lista1))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label107a = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox204 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label91a = New System.Windows.Forms.Label()
        Me.Label90a = New System.Windows.Forms.Label()
        Me.Label95a = New System.Windows.Forms.Label()
        Me.Label94a = New System.Windows.Forms.Label()
        Me.Label97a = New System.Windows.Forms.Label()
        Me.Label96a = New System.Windows.Forms.Label()
        Me.Label93a = New System.Windows.Forms.Label()
        Me.Label92a = New System.Windows.Forms.Label()
        Me.Label89a = New System.Windows.Forms.Label()
        Me.Label88a = New System.Windows.Forms.Label()
        Me.Label87a = New System.Windows.Forms.Label()
        Me.Label86a = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TextBox170c = New System.Windows.Forms.TextBox()
        Me.TextBox152c = New System.Windows.Forms.TextBox()
        Me.TextBox134c = New System.Windows.Forms.TextBox()
        Me.TextBox116c = New System.Windows.Forms.TextBox()
        Me.TextBox98c = New System.Windows.Forms.TextBox()
        Me.TextBox80c = New System.Windows.Forms.TextBox()
        Me.TextBox62c = New System.Windows.Forms.TextBox()
        Me.TextBox44c = New System.Windows.Forms.TextBox()
        Me.TextBox26c = New System.Windows.Forms.TextBox()
        Me.TextBox8c = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox180c = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox179c = New System.Windows.Forms.TextBox()
        Me.TextBox162c = New System.Windows.Forms.TextBox()
        Me.TextBox161c = New System.Windows.Forms.TextBox()
        Me.TextBox144c = New System.Windows.Forms.TextBox()
        Me.TextBox143c = New System.Windows.Forms.TextBox()
        Me.TextBox126c = New System.Windows.Forms.TextBox()
        Me.TextBox125c = New System.Windows.Forms.TextBox()
        Me.TextBox108c = New System.Windows.Forms.TextBox()
        Me.TextBox107c = New System.Windows.Forms.TextBox()
        Me.TextBox90c = New System.Windows.Forms.TextBox()
        Me.TextBox89c = New System.Windows.Forms.TextBox()
        Me.TextBox72c = New System.Windows.Forms.TextBox()
        Me.TextBox71c = New System.Windows.Forms.TextBox()
        Me.TextBox54c = New System.Windows.Forms.TextBox()
        Me.TextBox53c = New System.Windows.Forms.TextBox()
        Me.TextBox36c = New System.Windows.Forms.TextBox()
        Me.TextBox35c = New System.Windows.Forms.TextBox()
        Me.TextBox18c = New System.Windows.Forms.TextBox()
        Me.TextBox17c = New System.Windows.Forms.TextBox()
        Me.TextBox178c = New System.Windows.Forms.TextBox()
        Me.TextBox177c = New System.Windows.Forms.TextBox()
        Me.TextBox176c = New System.Windows.Forms.TextBox()
        Me.TextBox175c = New System.Windows.Forms.TextBox()
        Me.TextBox174c = New System.Windows.Forms.TextBox()
        Me.TextBox173c = New System.Windows.Forms.TextBox()
        Me.TextBox172c = New System.Windows.Forms.TextBox()
        Me.TextBox171c = New System.Windows.Forms.TextBox()
        Me.TextBox169c = New System.Windows.Forms.TextBox()
        Me.TextBox168c = New System.Windows.Forms.TextBox()
        Me.TextBox167c = New System.Windows.Forms.TextBox()
        Me.TextBox166c = New System.Windows.Forms.TextBox()
        Me.TextBox165c = New System.Windows.Forms.TextBox()
        Me.TextBox164c = New System.Windows.Forms.TextBox()
        Me.TextBox163c = New System.Windows.Forms.TextBox()
        Me.TextBox160c = New System.Windows.Forms.TextBox()
        Me.TextBox159c = New System.Windows.Forms.TextBox()
        Me.TextBox158c = New System.Windows.Forms.TextBox()
        Me.TextBox157c = New System.Windows.Forms.TextBox()
        Me.TextBox156c = New System.Windows.Forms.TextBox()
        Me.TextBox155c = New System.Windows.Forms.TextBox()
        Me.TextBox154c = New System.Windows.Forms.TextBox()
        Me.TextBox153c = New System.Windows.Forms.TextBox()
        Me.TextBox151c = New System.Windows.Forms.TextBox()
        Me.TextBox150c = New System.Windows.Forms.TextBox()
        Me.TextBox149c = New System.Windows.Forms.TextBox()
        Me.TextBox148c = New System.Windows.Forms.TextBox()
        Me.TextBox147c = New System.Windows.Forms.TextBox()
        Me.TextBox146c = New System.Windows.Forms.TextBox()
        Me.TextBox145c = New System.Windows.Forms.TextBox()
        Me.TextBox142c = New System.Windows.Forms.TextBox()
        Me.TextBox141c = New System.Windows.Forms.TextBox()
        Me.TextBox140c = New System.Windows.Forms.TextBox()
        Me.TextBox139c = New System.Windows.Forms.TextBox()
        Me.TextBox138c = New System.Windows.Forms.TextBox()
        Me.TextBox137c = New System.Windows.Forms.TextBox()
        Me.TextBox136c = New System.Windows.Forms.TextBox()
        Me.TextBox135c = New System.Windows.Forms.TextBox()
        Me.TextBox133c = New System.Windows.Forms.TextBox()
        Me.TextBox132c = New System.Windows.Forms.TextBox()
        Me.TextBox131c = New System.Windows.Forms.TextBox()
        Me.TextBox130c = New System.Windows.Forms.TextBox()
        Me.TextBox129c = New System.Windows.Forms.TextBox()
        Me.TextBox128c = New System.Windows.Forms.TextBox()
        Me.TextBox127c = New System.Windows.Forms.TextBox()
        Me.TextBox124c = New System.Windows.Forms.TextBox()
        Me.TextBox123c = New System.Windows.Forms.TextBox()
        Me.TextBox122c = New System.Windows.Forms.TextBox()
        Me.TextBox121c = New System.Windows.Forms.TextBox()
        Me.TextBox120c = New System.Windows.Forms.TextBox()
        Me.TextBox119c = New System.Windows.Forms.TextBox()
        Me.TextBox118c = New System.Windows.Forms.TextBox()
        Me.TextBox117c = New System.Windows.Forms.TextBox()
        Me.TextBox115c = New System.Windows.Forms.TextBox()
        Me.TextBox114c = New System.Windows.Forms.TextBox()
        Me.TextBox113c = New System.Windows.Forms.TextBox()
        Me.TextBox112c = New System.Windows.Forms.TextBox()
        Me.TextBox111c = New System.Windows.Forms.TextBox()
        Me.TextBox110c = New System.Windows.Forms.TextBox()
        Me.TextBox109c = New System.Windows.Forms.TextBox()
        Me.TextBox106c = New System.Windows.Forms.TextBox()
        Me.TextBox105c = New System.Windows.Forms.TextBox()
        Me.TextBox104c = New System.Windows.Forms.TextBox()
        Me.TextBox103c = New System.Windows.Forms.TextBox()
        Me.TextBox102c = New System.Windows.Forms.TextBox()
        Me.TextBox101c = New System.Windows.Forms.TextBox()
        Me.TextBox100c = New System.Windows.Forms.TextBox()
        Me.TextBox99c = New System.Windows.Forms.TextBox()
        Me.TextBox97c = New System.Windows.Forms.TextBox()
        Me.TextBox96c = New System.Windows.Forms.TextBox()
        Me.TextBox95c = New System.Windows.Forms.TextBox()
        Me.TextBox94c = New System.Windows.Forms.TextBox()
        Me.TextBox93c = New System.Windows.Forms.TextBox()
        Me.TextBox92c = New System.Windows.Forms.TextBox()
        Me.TextBox91c = New System.Windows.Forms.TextBox()
        Me.TextBox88c = New System.Windows.Forms.TextBox()
        Me.TextBox87c = New System.Windows.Forms.TextBox()
        Me.TextBox86c = New System.Windows.Forms.TextBox()
        Me.TextBox85c = New System.Windows.Forms.TextBox()
        Me.TextBox84c = New System.Windows.Forms.TextBox()
        Me.TextBox83c = New System.Windows.Forms.TextBox()
        Me.TextBox82c = New System.Windows.Forms.TextBox()
        Me.TextBox81c = New System.Windows.Forms.TextBox()
        Me.TextBox79c = New System.Windows.Forms.TextBox()
        Me.TextBox78c = New System.Windows.Forms.TextBox()
        Me.TextBox77c = New System.Windows.Forms.TextBox()
        Me.TextBox76c = New System.Windows.Forms.TextBox()
        Me.TextBox75c = New System.Windows.Forms.TextBox()
        Me.TextBox74c = New System.Windows.Forms.TextBox()
        Me.TextBox73c = New System.Windows.Forms.TextBox()
        Me.TextBox70c = New System.Windows.Forms.TextBox()
        Me.TextBox69c = New System.Windows.Forms.TextBox()
        Me.TextBox68c = New System.Windows.Forms.TextBox()
        Me.TextBox67c = New System.Windows.Forms.TextBox()
        Me.TextBox66c = New System.Windows.Forms.TextBox()
        Me.TextBox65c = New System.Windows.Forms.TextBox()
        Me.TextBox64c = New System.Windows.Forms.TextBox()
        Me.TextBox63c = New System.Windows.Forms.TextBox()
        Me.TextBox61c = New System.Windows.Forms.TextBox()
        Me.TextBox60c = New System.Windows.Forms.TextBox()
        Me.TextBox59c = New System.Windows.Forms.TextBox()
        Me.TextBox58c = New System.Windows.Forms.TextBox()
        Me.TextBox57c = New System.Windows.Forms.TextBox()
        Me.TextBox56c = New System.Windows.Forms.TextBox()
        Me.TextBox55c = New System.Windows.Forms.TextBox()
        Me.TextBox52c = New System.Windows.Forms.TextBox()
        Me.TextBox51c = New System.Windows.Forms.TextBox()
        Me.TextBox50c = New System.Windows.Forms.TextBox()
        Me.TextBox49c = New System.Windows.Forms.TextBox()
        Me.TextBox48c = New System.Windows.Forms.TextBox()
        Me.TextBox47c = New System.Windows.Forms.TextBox()
        Me.TextBox46c = New System.Windows.Forms.TextBox()
        Me.TextBox45c = New System.Windows.Forms.TextBox()
        Me.TextBox43c = New System.Windows.Forms.TextBox()
        Me.TextBox42c = New System.Windows.Forms.TextBox()
        Me.TextBox41c = New System.Windows.Forms.TextBox()
        Me.TextBox40c = New System.Windows.Forms.TextBox()
        Me.TextBox39c = New System.Windows.Forms.TextBox()
        Me.TextBox38c = New System.Windows.Forms.TextBox()
        Me.TextBox37c = New System.Windows.Forms.TextBox()
        Me.TextBox34c = New System.Windows.Forms.TextBox()
        Me.TextBox33c = New System.Windows.Forms.TextBox()
        Me.TextBox32c = New System.Windows.Forms.TextBox()
        Me.TextBox31c = New System.Windows.Forms.TextBox()
        Me.TextBox30c = New System.Windows.Forms.TextBox()
        Me.TextBox29c = New System.Windows.Forms.TextBox()
        Me.TextBox28c = New System.Windows.Forms.TextBox()
        Me.TextBox27c = New System.Windows.Forms.TextBox()
        Me.TextBox25c = New System.Windows.Forms.TextBox()
        Me.TextBox24c = New System.Windows.Forms.TextBox()
        Me.TextBox23c = New System.Windows.Forms.TextBox()
        Me.TextBox22c = New System.Windows.Forms.TextBox()
        Me.TextBox21c = New System.Windows.Forms.TextBox()
        Me.TextBox20c = New System.Windows.Forms.TextBox()
        Me.TextBox19c = New System.Windows.Forms.TextBox()
        Me.TextBox16c = New System.Windows.Forms.TextBox()
        Me.TextBox15c = New System.Windows.Forms.TextBox()
        Me.TextBox14c = New System.Windows.Forms.TextBox()
        Me.TextBox13c = New System.Windows.Forms.TextBox()
        Me.TextBox12c = New System.Windows.Forms.TextBox()
        Me.TextBox11c = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox10c = New System.Windows.Forms.TextBox()
        Me.TextBox9c = New System.Windows.Forms.TextBox()
        Me.TextBox7c = New System.Windows.Forms.TextBox()
        Me.TextBox6c = New System.Windows.Forms.TextBox()
        Me.TextBox5c = New System.Windows.Forms.TextBox()
        Me.TextBox4c = New System.Windows.Forms.TextBox()
        Me.TextBox3c = New System.Windows.Forms.TextBox()
        Me.TextBox2c = New System.Windows.Forms.TextBox()
        Me.TextBox1c = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PictureBox1A = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.White
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSeparator1, Me.ToolStripButton11, Me.ToolStripSeparator11, Me.ToolStripButton7, Me.ToolStripSeparator7, Me.ToolStripButton2, Me.ToolStripSeparator2, Me.ToolStripButton3, Me.ToolStripSeparator3, Me.ToolStripButton4, Me.ToolStripSeparator4, Me.ToolStripButton5, Me.ToolStripSeparator5, Me.ToolStripButton6, Me.ToolStripSeparator6, Me.ToolStripButton8, Me.ToolStripSeparator8, Me.ToolStripButton9, Me.ToolStripSeparator9, Me.ToolStripButton10, Me.ToolStripSeparator10})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1256, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(30, 22)
        Me.ToolStripButton1.Text = "Exit"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(131, 22)
        Me.ToolStripButton11.Text = "Stäng sida och till WPS"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(64, 22)
        Me.ToolStripButton7.Text = "WPS _sid1"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(108, 22)
        Me.ToolStripButton2.Text = "Granska checklista"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(91, 22)
        Me.ToolStripButton3.Text = "Print checklista"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripButton4.Text = "Spara checklista"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripButton5.Text = "Hämta checklista"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(73, 22)
        Me.ToolStripButton6.Text = "Rensa sidan"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(104, 22)
        Me.ToolStripButton8.Text = "Hämta ritnings:nr"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(93, 22)
        Me.ToolStripButton9.Text = "Hämta material"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripButton10.Text = "WPS:nr"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoScrollMargin = New System.Drawing.Size(0, 100)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Controls.Add(Me.Label103)
        Me.Panel1.Controls.Add(Me.Label105)
        Me.Panel1.Controls.Add(Me.Label116)
        Me.Panel1.Controls.Add(Me.Label115)
        Me.Panel1.Controls.Add(Me.Label114)
        Me.Panel1.Controls.Add(Me.Label113)
        Me.Panel1.Controls.Add(Me.TextBox35)
        Me.Panel1.Controls.Add(Me.Label86)
        Me.Panel1.Controls.Add(Me.Label104)
        Me.Panel1.Controls.Add(Me.TextBox34)
        Me.Panel1.Controls.Add(Me.TextBox33)
        Me.Panel1.Controls.Add(Me.TextBox32)
        Me.Panel1.Controls.Add(Me.TextBox31)
        Me.Panel1.Controls.Add(Me.TextBox30)
        Me.Panel1.Controls.Add(Me.TextBox29)
        Me.Panel1.Controls.Add(Me.TextBox28)
        Me.Panel1.Controls.Add(Me.TextBox27)
        Me.Panel1.Controls.Add(Me.TextBox26)
        Me.Panel1.Controls.Add(Me.TextBox25)
        Me.Panel1.Controls.Add(Me.Label107a)
        Me.Panel1.Controls.Add(Me.Label101)
        Me.Panel1.Controls.Add(Me.Label100)
        Me.Panel1.Controls.Add(Me.Label99)
        Me.Panel1.Controls.Add(Me.Label98)
        Me.Panel1.Controls.Add(Me.Label97)
        Me.Panel1.Controls.Add(Me.Label96)
        Me.Panel1.Controls.Add(Me.Label90)
        Me.Panel1.Controls.Add(Me.Label89)
        Me.Panel1.Controls.Add(Me.Label88)
        Me.Panel1.Controls.Add(Me.Label84)
        Me.Panel1.Controls.Add(Me.Label60)
        Me.Panel1.Controls.Add(Me.TextBox22)
        Me.Panel1.Controls.Add(Me.Label59)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.TextBox24)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.TextBox23)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label91a)
        Me.Panel1.Controls.Add(Me.Label90a)
        Me.Panel1.Controls.Add(Me.Label95a)
        Me.Panel1.Controls.Add(Me.Label94a)
        Me.Panel1.Controls.Add(Me.Label97a)
        Me.Panel1.Controls.Add(Me.Label96a)
        Me.Panel1.Controls.Add(Me.Label93a)
        Me.Panel1.Controls.Add(Me.Label92a)
        Me.Panel1.Controls.Add(Me.Label89a)
        Me.Panel1.Controls.Add(Me.Label88a)
        Me.Panel1.Controls.Add(Me.Label87a)
        Me.Panel1.Controls.Add(Me.Label86a)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.TextBox170c)
        Me.Panel1.Controls.Add(Me.TextBox152c)
        Me.Panel1.Controls.Add(Me.TextBox134c)
        Me.Panel1.Controls.Add(Me.TextBox116c)
        Me.Panel1.Controls.Add(Me.TextBox98c)
        Me.Panel1.Controls.Add(Me.TextBox80c)
        Me.Panel1.Controls.Add(Me.TextBox62c)
        Me.Panel1.Controls.Add(Me.TextBox44c)
        Me.Panel1.Controls.Add(Me.TextBox26c)
        Me.Panel1.Controls.Add(Me.TextBox8c)
        Me.Panel1.Controls.Add(Me.Label95)
        Me.Panel1.Controls.Add(Me.Label64)
        Me.Panel1.Controls.Add(Me.Label62)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label61)
        Me.Panel1.Controls.Add(Me.TextBox180c)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.TextBox179c)
        Me.Panel1.Controls.Add(Me.TextBox162c)
        Me.Panel1.Controls.Add(Me.TextBox161c)
        Me.Panel1.Controls.Add(Me.TextBox144c)
        Me.Panel1.Controls.Add(Me.TextBox143c)
        Me.Panel1.Controls.Add(Me.TextBox126c)
        Me.Panel1.Controls.Add(Me.TextBox125c)
        Me.Panel1.Controls.Add(Me.TextBox108c)
        Me.Panel1.Controls.Add(Me.TextBox107c)
        Me.Panel1.Controls.Add(Me.TextBox90c)
        Me.Panel1.Controls.Add(Me.TextBox89c)
        Me.Panel1.Controls.Add(Me.TextBox72c)
        Me.Panel1.Controls.Add(Me.TextBox71c)
        Me.Panel1.Controls.Add(Me.TextBox54c)
        Me.Panel1.Controls.Add(Me.TextBox53c)
        Me.Panel1.Controls.Add(Me.TextBox36c)
        Me.Panel1.Controls.Add(Me.TextBox35c)
        Me.Panel1.Controls.Add(Me.TextBox18c)
        Me.Panel1.Controls.Add(Me.TextBox17c)
        Me.Panel1.Controls.Add(Me.TextBox178c)
        Me.Panel1.Controls.Add(Me.TextBox177c)
        Me.Panel1.Controls.Add(Me.TextBox176c)
        Me.Panel1.Controls.Add(Me.TextBox175c)
        Me.Panel1.Controls.Add(Me.TextBox174c)
        Me.Panel1.Controls.Add(Me.TextBox173c)
        Me.Panel1.Controls.Add(Me.TextBox172c)
        Me.Panel1.Controls.Add(Me.TextBox171c)
        Me.Panel1.Controls.Add(Me.TextBox169c)
        Me.Panel1.Controls.Add(Me.TextBox168c)
        Me.Panel1.Controls.Add(Me.TextBox167c)
        Me.Panel1.Controls.Add(Me.TextBox166c)
        Me.Panel1.Controls.Add(Me.TextBox165c)
        Me.Panel1.Controls.Add(Me.TextBox164c)
        Me.Panel1.Controls.Add(Me.TextBox163c)
        Me.Panel1.Controls.Add(Me.TextBox160c)
        Me.Panel1.Controls.Add(Me.TextBox159c)
        Me.Panel1.Controls.Add(Me.TextBox158c)
        Me.Panel1.Controls.Add(Me.TextBox157c)
        Me.Panel1.Controls.Add(Me.TextBox156c)
        Me.Panel1.Controls.Add(Me.TextBox155c)
        Me.Panel1.Controls.Add(Me.TextBox154c)
        Me.Panel1.Controls.Add(Me.TextBox153c)
        Me.Panel1.Controls.Add(Me.TextBox151c)
        Me.Panel1.Controls.Add(Me.TextBox150c)
        Me.Panel1.Controls.Add(Me.TextBox149c)
        Me.Panel1.Controls.Add(Me.TextBox148c)
        Me.Panel1.Controls.Add(Me.TextBox147c)
        Me.Panel1.Controls.Add(Me.TextBox146c)
        Me.Panel1.Controls.Add(Me.TextBox145c)
        Me.Panel1.Controls.Add(Me.TextBox142c)
        Me.Panel1.Controls.Add(Me.TextBox141c)
        Me.Panel1.Controls.Add(Me.TextBox140c)
        Me.Panel1.Controls.Add(Me.TextBox139c)
        Me.Panel1.Controls.Add(Me.TextBox138c)
        Me.Panel1.Controls.Add(Me.TextBox137c)
        Me.Panel1.Controls.Add(Me.TextBox136c)
        Me.Panel1.Controls.Add(Me.TextBox135c)
        Me.Panel1.Controls.Add(Me.TextBox133c)
        Me.Panel1.Controls.Add(Me.TextBox132c)
        Me.Panel1.Controls.Add(Me.TextBox131c)
        Me.Panel1.Controls.Add(Me.TextBox130c)
        Me.Panel1.Controls.Add(Me.TextBox129c)
        Me.Panel1.Controls.Add(Me.TextBox128c)
        Me.Panel1.Controls.Add(Me.TextBox127c)
        Me.Panel1.Controls.Add(Me.TextBox124c)
        Me.Panel1.Controls.Add(Me.TextBox123c)
        Me.Panel1.Controls.Add(Me.TextBox122c)
        Me.Panel1.Controls.Add(Me.TextBox121c)
        Me.Panel1.Controls.Add(Me.TextBox120c)
        Me.Panel1.Controls.Add(Me.TextBox119c)
        Me.Panel1.Controls.Add(Me.TextBox118c)
        Me.Panel1.Controls.Add(Me.TextBox117c)
        Me.Panel1.Controls.Add(Me.TextBox115c)
        Me.Panel1.Controls.Add(Me.TextBox114c)
        Me.Panel1.Controls.Add(Me.TextBox113c)
        Me.Panel1.Controls.Add(Me.TextBox112c)
        Me.Panel1.Controls.Add(Me.TextBox111c)
        Me.Panel1.Controls.Add(Me.TextBox110c)
        Me.Panel1.Controls.Add(Me.TextBox109c)
        Me.Panel1.Controls.Add(Me.TextBox106c)
        Me.Panel1.Controls.Add(Me.TextBox105c)
        Me.Panel1.Controls.Add(Me.TextBox104c)
        Me.Panel1.Controls.Add(Me.TextBox103c)
        Me.Panel1.Controls.Add(Me.TextBox102c)
        Me.Panel1.Controls.Add(Me.TextBox101c)
        Me.Panel1.Controls.Add(Me.TextBox100c)
        Me.Panel1.Controls.Add(Me.TextBox99c)
        Me.Panel1.Controls.Add(Me.TextBox97c)
        Me.Panel1.Controls.Add(Me.TextBox96c)
        Me.Panel1.Controls.Add(Me.TextBox95c)
        Me.Panel1.Controls.Add(Me.TextBox94c)
        Me.Panel1.Controls.Add(Me.TextBox93c)
        Me.Panel1.Controls.Add(Me.TextBox92c)
        Me.Panel1.Controls.Add(Me.TextBox91c)
        Me.Panel1.Controls.Add(Me.TextBox88c)
        Me.Panel1.Controls.Add(Me.TextBox87c)
        Me.Panel1.Controls.Add(Me.TextBox86c)
        Me.Panel1.Controls.Add(Me.TextBox85c)
        Me.Panel1.Controls.Add(Me.TextBox84c)
        Me.Panel1.Controls.Add(Me.TextBox83c)
        Me.Panel1.Controls.Add(Me.TextBox82c)
        Me.Panel1.Controls.Add(Me.TextBox81c)
        Me.Panel1.Controls.Add(Me.TextBox79c)
        Me.Panel1.Controls.Add(Me.TextBox78c)
        Me.Panel1.Controls.Add(Me.TextBox77c)
        Me.Panel1.Controls.Add(Me.TextBox76c)
        Me.Panel1.Controls.Add(Me.TextBox75c)
        Me.Panel1.Controls.Add(Me.TextBox74c)
        Me.Panel1.Controls.Add(Me.TextBox73c)
        Me.Panel1.Controls.Add(Me.TextBox70c)
        Me.Panel1.Controls.Add(Me.TextBox69c)
        Me.Panel1.Controls.Add(Me.TextBox68c)
        Me.Panel1.Controls.Add(Me.TextBox67c)
        Me.Panel1.Controls.Add(Me.TextBox66c)
        Me.Panel1.Controls.Add(Me.TextBox65c)
        Me.Panel1.Controls.Add(Me.TextBox64c)
        Me.Panel1.Controls.Add(Me.TextBox63c)
        Me.Panel1.Controls.Add(Me.TextBox61c)
        Me.Panel1.Controls.Add(Me.TextBox60c)
        Me.Panel1.Controls.Add(Me.TextBox59c)
        Me.Panel1.Controls.Add(Me.TextBox58c)
        Me.Panel1.Controls.Add(Me.TextBox57c)
        Me.Panel1.Controls.Add(Me.TextBox56c)
        Me.Panel1.Controls.Add(Me.TextBox55c)
        Me.Panel1.Controls.Add(Me.TextBox52c)
        Me.Panel1.Controls.Add(Me.TextBox51c)
        Me.Panel1.Controls.Add(Me.TextBox50c)
        Me.Panel1.Controls.Add(Me.TextBox49c)
        Me.Panel1.Controls.Add(Me.TextBox48c)
        Me.Panel1.Controls.Add(Me.TextBox47c)
        Me.Panel1.Controls.Add(Me.TextBox46c)
        Me.Panel1.Controls.Add(Me.TextBox45c)
        Me.Panel1.Controls.Add(Me.TextBox43c)
        Me.Panel1.Controls.Add(Me.TextBox42c)
        Me.Panel1.Controls.Add(Me.TextBox41c)
        Me.Panel1.Controls.Add(Me.TextBox40c)
        Me.Panel1.Controls.Add(Me.TextBox39c)
        Me.Panel1.Controls.Add(Me.TextBox38c)
        Me.Panel1.Controls.Add(Me.TextBox37c)
        Me.Panel1.Controls.Add(Me.TextBox34c)
        Me.Panel1.Controls.Add(Me.TextBox33c)
        Me.Panel1.Controls.Add(Me.TextBox32c)
        Me.Panel1.Controls.Add(Me.TextBox31c)
        Me.Panel1.Controls.Add(Me.TextBox30c)
        Me.Panel1.Controls.Add(Me.TextBox29c)
        Me.Panel1.Controls.Add(Me.TextBox28c)
        Me.Panel1.Controls.Add(Me.TextBox27c)
        Me.Panel1.Controls.Add(Me.TextBox25c)
        Me.Panel1.Controls.Add(Me.TextBox24c)
        Me.Panel1.Controls.Add(Me.TextBox23c)
        Me.Panel1.Controls.Add(Me.TextBox22c)
        Me.Panel1.Controls.Add(Me.TextBox21c)
        Me.Panel1.Controls.Add(Me.TextBox20c)
        Me.Panel1.Controls.Add(Me.TextBox19c)
        Me.Panel1.Controls.Add(Me.TextBox16c)
        Me.Panel1.Controls.Add(Me.TextBox15c)
        Me.Panel1.Controls.Add(Me.TextBox14c)
        Me.Panel1.Controls.Add(Me.TextBox13c)
        Me.Panel1.Controls.Add(Me.TextBox12c)
        Me.Panel1.Controls.Add(Me.TextBox11c)
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.TextBox21)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.TextBox10c)
        Me.Panel1.Controls.Add(Me.TextBox9c)
        Me.Panel1.Controls.Add(Me.TextBox7c)
        Me.Panel1.Controls.Add(Me.TextBox6c)
        Me.Panel1.Controls.Add(Me.TextBox5c)
        Me.Panel1.Controls.Add(Me.TextBox4c)
        Me.Panel1.Controls.Add(Me.TextBox3c)
        Me.Panel1.Controls.Add(Me.TextBox2c)
        Me.Panel1.Controls.Add(Me.TextBox1c)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.TextBox20)
        Me.Panel1.Controls.Add(Me.TextBox19)
        Me.Panel1.Controls.Add(Me.TextBox18)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.TextBox17)
        Me.Panel1.Controls.Add(Me.TextBox16)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.TextBox14)
        Me.Panel1.Controls.Add(Me.TextBox13)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.TextBox15)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.TextBox12)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.TextBox11)
        Me.Panel1.Controls.Add(Me.TextBox10)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.TextBox9)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.TextBox8)
        Me.Panel1.Controls.Add(Me.TextBox7)
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.PictureBox1A)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1256, 792)
        Me.Panel1.TabIndex = 1
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(112, 338)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(141, 16)
        Me.Label103.TabIndex = 315
        Me.Label103.Text = "Kontinuerligt smältdike"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(115, 387)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(132, 16)
        Me.Label105.TabIndex = 659
        Me.Label105.Text = "Intermittent smältdike"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(312, 387)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(55, 16)
        Me.Label116.TabIndex = 677
        Me.Label116.Text = "Rotdike"
        '
        'Label115
        '
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(278, 369)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(110, 40)
        Me.Label115.TabIndex = 676
        Me.Label115.Text = "5013"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(299, 338)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(84, 16)
        Me.Label114.TabIndex = 675
        Me.Label114.Text = "Valv i rot BW"
        '
        'Label113
        '
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(278, 320)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(110, 40)
        Me.Label113.TabIndex = 674
        Me.Label113.Text = "515"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(833, 349)
        Me.TextBox35.MaxLength = 52
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(307, 20)
        Me.TextBox35.TabIndex = 673
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Silver
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(106, 320)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(163, 40)
        Me.Label86.TabIndex = 291
        Me.Label86.Text = "5011"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label104
        '
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(105, 370)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(163, 40)
        Me.Label104.TabIndex = 316
        Me.Label104.Text = "5012"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(160, 692)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(100, 20)
        Me.TextBox34.TabIndex = 672
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(160, 666)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(100, 20)
        Me.TextBox33.TabIndex = 671
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(160, 640)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(100, 20)
        Me.TextBox32.TabIndex = 670
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(160, 614)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(100, 20)
        Me.TextBox31.TabIndex = 669
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(160, 588)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(100, 20)
        Me.TextBox30.TabIndex = 668
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(160, 562)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(100, 20)
        Me.TextBox29.TabIndex = 667
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(160, 536)
        Me.TextBox28.Name = "TextBox28"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
