<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Schaeffler
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Schaeffler))
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button14 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button13 = New System.Windows.Forms.Button
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox21D = New System.Windows.Forms.TextBox
        Me.TextBox20D = New System.Windows.Forms.TextBox
        Me.TextBox19D = New System.Windows.Forms.TextBox
        Me.TextBox18D = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox17D = New System.Windows.Forms.TextBox
        Me.TextBox16D = New System.Windows.Forms.TextBox
        Me.TextBox15D = New System.Windows.Forms.TextBox
        Me.TextBox14D = New System.Windows.Forms.TextBox
        Me.TextBox13D = New System.Windows.Forms.TextBox
        Me.TextBox12D = New System.Windows.Forms.TextBox
        Me.TextBox11D = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox1A = New System.Windows.Forms.TextBox
        Me.TextBox2A = New System.Windows.Forms.TextBox
        Me.TextBox3A = New System.Windows.Forms.TextBox
        Me.TextBox4A = New System.Windows.Forms.TextBox
        Me.TextBox5A = New System.Windows.Forms.TextBox
        Me.TextBox6A = New System.Windows.Forms.TextBox
        Me.TextBox7A = New System.Windows.Forms.TextBox
        Me.TextBox8A = New System.Windows.Forms.TextBox
        Me.TextBox1B = New System.Windows.Forms.TextBox
        Me.TextBox2B = New System.Windows.Forms.TextBox
        Me.TextBox3B = New System.Windows.Forms.TextBox
        Me.TextBox4B = New System.Windows.Forms.TextBox
        Me.TextBox5B = New System.Windows.Forms.TextBox
        Me.TextBox6B = New System.Windows.Forms.TextBox
        Me.TextBox7B = New System.Windows.Forms.TextBox
        Me.TextBox8B = New System.Windows.Forms.TextBox
        Me.TextBox1C = New System.Windows.Forms.TextBox
        Me.TextBox2C = New System.Windows.Forms.TextBox
        Me.TextBox3C = New System.Windows.Forms.TextBox
        Me.TextBox4C = New System.Windows.Forms.TextBox
        Me.TextBox5C = New System.Windows.Forms.TextBox
        Me.TextBox6C = New System.Windows.Forms.TextBox
        Me.TextBox7C = New System.Windows.Forms.TextBox
        Me.TextBox8C = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox10A = New System.Windows.Forms.TextBox
        Me.TextBox9A = New System.Windows.Forms.TextBox
        Me.TextBox10B = New System.Windows.Forms.TextBox
        Me.TextBox9B = New System.Windows.Forms.TextBox
        Me.TextBox10C = New System.Windows.Forms.TextBox
        Me.TextBox9C = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox11A = New System.Windows.Forms.TextBox
        Me.TextBox11B = New System.Windows.Forms.TextBox
        Me.TextBox11C = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Button19 = New System.Windows.Forms.Button
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button14)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Button11)
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.Button9)
        Me.Panel2.Controls.Add(Me.Button12)
        Me.Panel2.Controls.Add(Me.Button8)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel2.Location = New System.Drawing.Point(13, 50)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(545, 672)
        Me.Panel2.TabIndex = 3
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.GreenYellow
        Me.Button14.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button14.Location = New System.Drawing.Point(70, 457)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 18
        Me.Button14.Text = "Se exempel"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.TextBox21D)
        Me.GroupBox1.Controls.Add(Me.TextBox20D)
        Me.GroupBox1.Controls.Add(Me.TextBox19D)
        Me.GroupBox1.Controls.Add(Me.TextBox18D)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.TextBox17D)
        Me.GroupBox1.Controls.Add(Me.TextBox16D)
        Me.GroupBox1.Controls.Add(Me.TextBox15D)
        Me.GroupBox1.Controls.Add(Me.TextBox14D)
        Me.GroupBox1.Controls.Add(Me.TextBox13D)
        Me.GroupBox1.Controls.Add(Me.TextBox12D)
        Me.GroupBox1.Controls.Add(Me.TextBox11D)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 554)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(533, 112)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        '
        'Button13
        '
        Me.Button13.Image = My.Resources.Resources.clear
        Me.Button13.Location = New System.Drawing.Point(498, 10)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(27, 23)
        Me.Button13.TabIndex = 7570
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.GreenYellow
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(500, 45)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(23, 20)
        Me.Label38.TabIndex = 7569
        Me.Label38.Text = "%"
        '
        'TextBox21D
        '
        Me.TextBox21D.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21D.Location = New System.Drawing.Point(445, 42)
        Me.TextBox21D.Name = "TextBox21D"
        Me.TextBox21D.ReadOnly = True
        Me.TextBox21D.Size = New System.Drawing.Size(49, 26)
        Me.TextBox21D.TabIndex = 7568
        Me.TextBox21D.Text = "0,00"
        '
        'TextBox20D
        '
        Me.TextBox20D.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox20D.BackColor = System.Drawing.Color.Silver
        Me.TextBox20D.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20D.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20D.ForeColor = System.Drawing.Color.Silver
        Me.TextBox20D.Location = New System.Drawing.Point(463, 82)
        Me.TextBox20D.Name = "TextBox20D"
        Me.TextBox20D.Size = New System.Drawing.Size(30, 10)
        Me.TextBox20D.TabIndex = 7567
        Me.TextBox20D.Text = " 0,0"
        '
        'TextBox19D
        '
        Me.TextBox19D.BackColor = System.Drawing.Color.Silver
        Me.TextBox19D.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19D.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19D.ForeColor = System.Drawing.Color.Silver
        Me.TextBox19D.Location = New System.Drawing.Point(414, 82)
        Me.TextBox19D.Name = "TextBox19D"
        Me.TextBox19D.Size = New System.Drawing.Size(40, 10)
        Me.TextBox19D.TabIndex = 7566
        Me.TextBox19D.Text = "0,0"
        '
        'TextBox18D
        '
        Me.TextBox18D.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox18D.BackColor = System.Drawing.Color.Silver
        Me.TextBox18D.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18D.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18D.ForeColor = System.Drawing.Color.Silver
        Me.TextBox18D.Location = New System.Drawing.Point(377, 82)
        Me.TextBox18D.Name = "TextBox18D"
        Me.TextBox18D.Size = New System.Drawing.Size(30, 10)
        Me.TextBox18D.TabIndex = 7565
        Me.TextBox18D.Text = "0,0"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(363, 44)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(75, 20)
        Me.Label37.TabIndex = 7564
        Me.Label37.Text = "= (Fe) Ca"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.GreenYellow
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(311, 75)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(40, 20)
        Me.Label36.TabIndex = 7563
        Me.Label36.Text = "N"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.GreenYellow
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(261, 75)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(40, 20)
        Me.Label35.TabIndex = 7562
        Me.Label35.Text = "Mn"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.GreenYellow
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(211, 75)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(40, 20)
        Me.Label34.TabIndex = 7561
        Me.Label34.Text = "Si"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.GreenYellow
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(161, 75)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(40, 20)
        Me.Label33.TabIndex = 7560
        Me.Label33.Text = "Mo"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.GreenYellow
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(111, 75)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 20)
        Me.Label28.TabIndex = 7559
        Me.Label28.Text = "C"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.GreenYellow
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(62, 75)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 20)
        Me.Label20.TabIndex = 7558
        Me.Label20.Text = "Ni"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.GreenYellow
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(12, 75)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 20)
        Me.Label19.TabIndex = 7557
        Me.Label19.Text = "Cr"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox17D
        '
        Me.TextBox17D.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17D.Location = New System.Drawing.Point(309, 42)
        Me.TextBox17D.Name = "TextBox17D"
        Me.TextBox17D.ReadOnly = True
        Me.TextBox17D.Size = New System.Drawing.Size(45, 26)
        Me.TextBox17D.TabIndex = 7556
        Me.TextBox17D.Text = "0,00"
        '
        'TextBox16D
        '
        Me.TextBox16D.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16D.Location = New System.Drawing.Point(259, 42)
        Me.TextBox16D.Name = "TextBox16D"
        Me.TextBox16D.ReadOnly = True
        Me.TextBox16D.Size = New System.Drawing.Size(45, 26)
        Me.TextBox16D.TabIndex = 7555
        Me.TextBox16D.Text = "0,00"
        '
        'TextBox15D
        '
        Me.TextBox15D.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15D.Location = New System.Drawing.Point(210, 42)
        Me.TextBox15D.Name = "TextBox15D"
        Me.TextBox15D.ReadOnly = True
        Me.TextBox15D.Size = New System.Drawing.Size(45, 26)
        Me.TextBox15D.TabIndex = 7554
        Me.TextBox15D.Text = "0,00"
        '
        'TextBox14D
        '
        Me.TextBox14D.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14D.Location = New System.Drawing.Point(160, 42)
        Me.TextBox14D.Name = "TextBox14D"
        Me.TextBox14D.ReadOnly = True
        Me.TextBox14D.Size = New System.Drawing.Size(45, 26)
        Me.TextBox14D.TabIndex = 7553
        Me.TextBox14D.Text = "0,00"
        '
        'TextBox13D
        '
        Me.TextBox13D.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13D.Location = New System.Drawing.Point(110, 42)
        Me.TextBox13D.Name = "TextBox13D"
        Me.TextBox13D.ReadOnly = True
        Me.TextBox13D.Size = New System.Drawing.Size(45, 26)
        Me.TextBox13D.TabIndex = 7552
        Me.TextBox13D.Text = "0,00"
        '
        'TextBox12D
        '
        Me.TextBox12D.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12D.Location = New System.Drawing.Point(60, 42)
        Me.TextBox12D.Name = "TextBox12D"
        Me.TextBox12D.ReadOnly = True
        Me.TextBox12D.Size = New System.Drawing.Size(45, 26)
        Me.TextBox12D.TabIndex = 7551
        Me.TextBox12D.Text = "0,00"
        '
        'TextBox11D
        '
        Me.TextBox11D.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11D.Location = New System.Drawing.Point(10, 42)
        Me.TextBox11D.Name = "TextBox11D"
        Me.TextBox11D.ReadOnly = True
        Me.TextBox11D.Size = New System.Drawing.Size(45, 26)
        Me.TextBox11D.TabIndex = 7550
        Me.TextBox11D.Text = "0,00"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.GreenYellow
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(402, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 23)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Beräknad"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Khaki
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(10, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(385, 20)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Svetsgodsets sammansättning,beräknade värden i %"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.GreenYellow
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(273, 424)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(189, 28)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "Nollställ textrutorna"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.GreenYellow
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(291, 522)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 25)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "Stäng diagram"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Khaki
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(166, 456)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(202, 22)
        Me.Label24.TabIndex = 14
        Me.Label24.Text = "Välj uppblandningsgrad i %"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.GreenYellow
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button11.Location = New System.Drawing.Point(324, 486)
        Me.Button11.Margin = New System.Windows.Forms.Padding(4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(55, 28)
        Me.Button11.TabIndex = 13
        Me.Button11.Text = "40%"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.GreenYellow
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button10.Location = New System.Drawing.Point(261, 486)
        Me.Button10.Margin = New System.Windows.Forms.Padding(4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(55, 28)
        Me.Button10.TabIndex = 12
        Me.Button10.Text = "35%"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.GreenYellow
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button7.Location = New System.Drawing.Point(73, 486)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(55, 28)
        Me.Button7.TabIndex = 11
        Me.Button7.Text = "12%"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.GreenYellow
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button9.Location = New System.Drawing.Point(199, 486)
        Me.Button9.Margin = New System.Windows.Forms.Padding(4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(55, 28)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "30%"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.GreenYellow
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button12.Location = New System.Drawing.Point(387, 486)
        Me.Button12.Margin = New System.Windows.Forms.Padding(4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(55, 28)
        Me.Button12.TabIndex = 9
        Me.Button12.Text = "50%"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.GreenYellow
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button8.Location = New System.Drawing.Point(136, 486)
        Me.Button8.Margin = New System.Windows.Forms.Padding(4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(55, 28)
        Me.Button8.TabIndex = 8
        Me.Button8.Text = "25%"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.GreenYellow
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button6.Location = New System.Drawing.Point(94, 522)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(174, 25)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Visa 12% - 50% i Diagram"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.GreenYellow
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button4.Location = New System.Drawing.Point(67, 424)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(189, 28)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Beräkna kolumn.(1,2,3). "
        Me.Button4.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.Info
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 166.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox1A, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox2A, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox3A, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox4A, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox5A, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox6A, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox7A, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox8A, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox1B, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox2B, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox3B, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox4B, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox5B, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox6B, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox7B, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox8B, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox1C, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox2C, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox3C, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox4C, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox5C, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox6C, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox7C, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox8C, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox10A, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox9A, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox10B, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox9B, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox10C, 3, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox9C, 3, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox11A, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox11B, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox11C, 3, 9)
        Me.TableLayoutPanel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(28, 7)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 12
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(486, 405)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Khaki
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(5, 1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "%"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(27, 81)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Si"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(23, 114)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Mn"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(26, 147)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 20)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Cr"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(23, 180)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 20)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Mo"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(24, 213)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 20)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Nb"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(27, 246)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 20)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Ni"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(28, 279)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 20)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Ti"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(28, 48)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "C"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Khaki
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(81, 1)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 40)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Mat1 (Svart)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Khaki
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(202, 1)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 40)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Mat2 (Rf)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Khaki
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(323, 1)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(158, 40)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Tillsats" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "material"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1A
        '
        Me.TextBox1A.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox1A.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1A.Location = New System.Drawing.Point(92, 46)
        Me.TextBox1A.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1A.Name = "TextBox1A"
        Me.TextBox1A.Size = New System.Drawing.Size(90, 26)
        Me.TextBox1A.TabIndex = 14
        Me.TextBox1A.Text = "0,00"
        '
        'TextBox2A
        '
        Me.TextBox2A.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox2A.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2A.Location = New System.Drawing.Point(92, 79)
        Me.TextBox2A.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2A.Name = "TextBox2A"
        Me.TextBox2A.Size = New System.Drawing.Size(90, 26)
        Me.TextBox2A.TabIndex = 15
        Me.TextBox2A.Text = "0,00"
        '
        'TextBox3A
        '
        Me.TextBox3A.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox3A.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3A.Location = New System.Drawing.Point(92, 112)
        Me.TextBox3A.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3A.Name = "TextBox3A"
        Me.TextBox3A.Size = New System.Drawing.Size(90, 26)
        Me.TextBox3A.TabIndex = 16
        Me.TextBox3A.Text = "0,00"
        '
        'TextBox4A
        '
        Me.TextBox4A.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox4A.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4A.Location = New System.Drawing.Point(92, 145)
        Me.TextBox4A.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox4A.Name = "TextBox4A"
        Me.TextBox4A.Size = New System.Drawing.Size(90, 26)
        Me.TextBox4A.TabIndex = 17
        Me.TextBox4A.Text = "0,00"
        '
        'TextBox5A
        '
        Me.TextBox5A.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox5A.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5A.Location = New System.Drawing.Point(92, 178)
        Me.TextBox5A.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox5A.Name = "TextBox5A"
        Me.TextBox5A.Size = New System.Drawing.Size(90, 26)
        Me.TextBox5A.TabIndex = 18
        Me.TextBox5A.Text = "0,00"
        '
        'TextBox6A
        '
        Me.TextBox6A.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox6A.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6A.Location = New System.Drawing.Point(92, 211)
        Me.TextBox6A.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox6A.Name = "TextBox6A"
        Me.TextBox6A.Size = New System.Drawing.Size(90, 26)
        Me.TextBox6A.TabIndex = 19
        Me.TextBox6A.Text = "0,00"
        '
        'TextBox7A
        '
        Me.TextBox7A.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox7A.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7A.Location = New System.Drawing.Point(92, 244)
        Me.TextBox7A.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox7A.Name = "TextBox7A"
        Me.TextBox7A.Size = New System.Drawing.Size(90, 26)
        Me.TextBox7A.TabIndex = 20
        Me.TextBox7A.Text = "0,00"
        '
        'TextBox8A
        '
        Me.TextBox8A.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox8A.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8A.Location = New System.Drawing.Point(92, 277)
        Me.TextBox8A.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox8A.Name = "TextBox8A"
        Me.TextBox8A.Size = New System.Drawing.Size(90, 26)
        Me.TextBox8A.TabIndex = 21
        Me.TextBox8A.Text = "0,00"
        '
        'TextBox1B
        '
        Me.TextBox1B.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox1B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1B.Location = New System.Drawing.Point(213, 46)
        Me.TextBox1B.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1B.Name = "TextBox1B"
        Me.TextBox1B.Size = New System.Drawing.Size(90, 26)
        Me.TextBox1B.TabIndex = 24
        Me.TextBox1B.Text = "0,00"
        '
        'TextBox2B
        '
        Me.TextBox2B.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox2B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2B.Location = New System.Drawing.Point(213, 79)
        Me.TextBox2B.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2B.Name = "TextBox2B"
        Me.TextBox2B.Size = New System.Drawing.Size(90, 26)
        Me.TextBox2B.TabIndex = 25
        Me.TextBox2B.Text = "0,00"
        '
        'TextBox3B
        '
        Me.TextBox3B.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox3B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3B.Location = New System.Drawing.Point(213, 112)
        Me.TextBox3B.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3B.Name = "TextBox3B"
        Me.TextBox3B.Size = New System.Drawing.Size(90, 26)
        Me.TextBox3B.TabIndex = 26
        Me.TextBox3B.Text = "0,00"
        '
        'TextBox4B
        '
        Me.TextBox4B.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox4B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4B.Location = New System.Drawing.Point(213, 145)
        Me.TextBox4B.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox4B.Name = "TextBox4B"
        Me.TextBox4B.Size = New System.Drawing.Size(90, 26)
        Me.TextBox4B.TabIndex = 27
        Me.TextBox4B.Text = "0,00"
        '
        'TextBox5B
        '
        Me.TextBox5B.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox5B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5B.Location = New System.Drawing.Point(213, 178)
        Me.TextBox5B.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox5B.Name = "TextBox5B"
        Me.TextBox5B.Size = New System.Drawing.Size(90, 26)
        Me.TextBox5B.TabIndex = 28
        Me.TextBox5B.Text = "0,00"
        '
        'TextBox6B
        '
        Me.TextBox6B.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox6B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6B.Location = New System.Drawing.Point(213, 211)
        Me.TextBox6B.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox6B.Name = "TextBox6B"
        Me.TextBox6B.Size = New System.Drawing.Size(90, 26)
        Me.TextBox6B.TabIndex = 29
        Me.TextBox6B.Text = "0,00"
        '
        'TextBox7B
        '
        Me.TextBox7B.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox7B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7B.Location = New System.Drawing.Point(213, 244)
        Me.TextBox7B.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox7B.Name = "TextBox7B"
        Me.TextBox7B.Size = New System.Drawing.Size(90, 26)
        Me.TextBox7B.TabIndex = 30
        Me.TextBox7B.Text = "0,00"
        '
        'TextBox8B
        '
        Me.TextBox8B.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox8B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8B.Location = New System.Drawing.Point(213, 277)
        Me.TextBox8B.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox8B.Name = "TextBox8B"
        Me.TextBox8B.Size = New System.Drawing.Size(90, 26)
        Me.TextBox8B.TabIndex = 31
        Me.TextBox8B.Text = "0,00"
        '
        'TextBox1C
        '
        Me.TextBox1C.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox1C.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1C.Location = New System.Drawing.Point(357, 46)
        Me.TextBox1C.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1C.Name = "TextBox1C"
        Me.TextBox1C.Size = New System.Drawing.Size(90, 26)
        Me.TextBox1C.TabIndex = 34
        Me.TextBox1C.Text = "0,00"
        '
        'TextBox2C
        '
        Me.TextBox2C.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox2C.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2C.Location = New System.Drawing.Point(357, 79)
        Me.TextBox2C.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2C.Name = "TextBox2C"
        Me.TextBox2C.Size = New System.Drawing.Size(90, 26)
        Me.TextBox2C.TabIndex = 35
        Me.TextBox2C.Text = "0,00"
        '
        'TextBox3C
        '
        Me.TextBox3C.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox3C.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3C.Location = New System.Drawing.Point(357, 112)
        Me.TextBox3C.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3C.Name = "TextBox3C"
        Me.TextBox3C.Size = New System.Drawing.Size(90, 26)
        Me.TextBox3C.TabIndex = 36
        Me.TextBox3C.Text = "0,00"
        '
        'TextBox4C
        '
        Me.TextBox4C.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox4C.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4C.Location = New System.Drawing.Point(357, 145)
        Me.TextBox4C.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox4C.Name = "TextBox4C"
        Me.TextBox4C.Size = New System.Drawing.Size(90, 26)
        Me.TextBox4C.TabIndex = 37
        Me.TextBox4C.Text = "0,00"
        '
        'TextBox5C
        '
        Me.TextBox5C.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox5C.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5C.Location = New System.Drawing.Point(357, 178)
        Me.TextBox5C.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox5C.Name = "TextBox5C"
        Me.TextBox5C.Size = New System.Drawing.Size(90, 26)
        Me.TextBox5C.TabIndex = 38
        Me.TextBox5C.Text = "0,00"
        '
        'TextBox6C
        '
        Me.TextBox6C.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox6C.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6C.Location = New System.Drawing.Point(357, 211)
        Me.TextBox6C.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox6C.Name = "TextBox6C"
        Me.TextBox6C.Size = New System.Drawing.Size(90, 26)
        Me.TextBox6C.TabIndex = 39
        Me.TextBox6C.Text = "0,00"
        '
        'TextBox7C
        '
        Me.TextBox7C.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox7C.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7C.Location = New System.Drawing.Point(357, 244)
        Me.TextBox7C.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox7C.Name = "TextBox7C"
        Me.TextBox7C.Size = New System.Drawing.Size(90, 26)
        Me.TextBox7C.TabIndex = 40
        Me.TextBox7C.Text = "0,00"
        '
        'TextBox8C
        '
        Me.TextBox8C.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox8C.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8C.Location = New System.Drawing.Point(357, 277)
        Me.TextBox8C.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox8C.Name = "TextBox8C"
        Me.TextBox8C.Size = New System.Drawing.Size(90, 26)
        Me.TextBox8C.TabIndex = 41
        Me.TextBox8C.Text = "0,00"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Khaki
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(5, 372)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 32)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Ni equiv"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Khaki
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(5, 339)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 32)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Cr equiv"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox10A
        '
        Me.TextBox10A.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox10A.BackColor = System.Drawing.Color.GreenYellow
        Me.TextBox10A.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10A.Location = New System.Drawing.Point(91, 376)
        Me.TextBox10A.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox10A.Name = "TextBox10A"
        Me.TextBox10A.ReadOnly = True
        Me.TextBox10A.Size = New System.Drawing.Size(92, 26)
        Me.TextBox10A.TabIndex = 23
        Me.TextBox10A.Text = "0,00"
        '
        'TextBox9A
        '
        Me.TextBox9A.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox9A.BackColor = System.Drawing.Color.GreenYellow
        Me.TextBox9A.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9A.Location = New System.Drawing.Point(91, 343)
        Me.TextBox9A.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox9A.Name = "TextBox9A"
        Me.TextBox9A.ReadOnly = True
        Me.TextBox9A.Size = New System.Drawing.Size(92, 26)
        Me.TextBox9A.TabIndex = 22
        Me.TextBox9A.Text = "0.00"
        '
        'TextBox10B
        '
        Me.TextBox10B.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox10B.BackColor = System.Drawing.Color.GreenYellow
        Me.TextBox10B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10B.Location = New System.Drawing.Point(212, 376)
        Me.TextBox10B.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox10B.Name = "TextBox10B"
        Me.TextBox10B.ReadOnly = True
        Me.TextBox10B.Size = New System.Drawing.Size(92, 26)
        Me.TextBox10B.TabIndex = 33
        Me.TextBox10B.Text = "0,00"
        '
        'TextBox9B
        '
        Me.TextBox9B.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox9B.BackColor = System.Drawing.Color.GreenYellow
        Me.TextBox9B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9B.Location = New System.Drawing.Point(212, 343)
        Me.TextBox9B.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox9B.Name = "TextBox9B"
        Me.TextBox9B.ReadOnly = True
        Me.TextBox9B.Size = New System.Drawing.Size(92, 26)
        Me.TextBox9B.TabIndex = 32
        Me.TextBox9B.Text = "0,00"
        '
        'TextBox10C
        '
        Me.TextBox10C.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox10C.BackColor = System.Drawing.Color.GreenYellow
        Me.TextBox10C.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10C.Location = New System.Drawing.Point(357, 376)
        Me.TextBox10C.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox10C.Name = "TextBox10C"
        Me.TextBox10C.ReadOnly = True
        Me.TextBox10C.Size = New System.Drawing.Size(90, 26)
        Me.TextBox10C.TabIndex = 43
        Me.TextBox10C.Text = "0,00"
        '
        'TextBox9C
        '
        Me.TextBox9C.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox9C.BackColor = System.Drawing.Color.GreenYellow
        Me.TextBox9C.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9C.Location = New System.Drawing.Point(357, 343)
        Me.TextBox9C.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox9C.Name = "TextBox9C"
        Me.TextBox9C.ReadOnly = True
        Me.TextBox9C.Size = New System.Drawing.Size(90, 26)
        Me.TextBox9C.TabIndex = 42
        Me.TextBox9C.Text = "0,00"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(4, 306)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(69, 32)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "N"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label17, "N: Kvvehalten beräknas endast om man vill se svetsgodsets sammansättning" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "normalt s" & _
                    "å påverkar kvävehalten väldigt lite på slutresultatet, men man vet aldrig")
        '
        'TextBox11A
        '
        Me.TextBox11A.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox11A.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11A.Location = New System.Drawing.Point(92, 309)
        Me.TextBox11A.Name = "TextBox11A"
        Me.TextBox11A.Size = New System.Drawing.Size(90, 26)
        Me.TextBox11A.TabIndex = 45
        Me.TextBox11A.Text = "0,00"
        '
        'TextBox11B
        '
        Me.TextBox11B.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox11B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11B.Location = New System.Drawing.Point(213, 309)
        Me.TextBox11B.Name = "TextBox11B"
        Me.TextBox11B.Size = New System.Drawing.Size(90, 26)
        Me.TextBox11B.TabIndex = 46
        Me.TextBox11B.Text = "0,00"
        '
        'TextBox11C
        '
        Me.TextBox11C.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox11C.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11C.Location = New System.Drawing.Point(357, 309)
        Me.TextBox11C.Name = "TextBox11C"
        Me.TextBox11C.Size = New System.Drawing.Size(90, 26)
        Me.TextBox11C.TabIndex = 47
        Me.TextBox11C.Text = "0,00"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(610, 50)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(880, 640)
        Me.Panel1.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(277, 17)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(300, 23)
        Me.Label15.TabIndex = 1
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Silver
        Me.PictureBox1.Location = New System.Drawing.Point(11, 8)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(855, 620)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripSeparator4, Me.ToolStripButton1, Me.ToolStripSeparator1, Me.ToolStripButton5, Me.ToolStripSeparator5, Me.ToolStripButton6, Me.ToolStripSeparator6, Me.ToolStripButton7, Me.ToolStripSeparator7})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1835, 25)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.BackColor = System.Drawing.Color.Silver
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(32, 22)
        Me.ToolStripButton4.Text = "Exit"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(91, 22)
        Me.ToolStripButton1.Text = "Till WPS Sid1 "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.BackColor = System.Drawing.Color.LightGray
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripButton5.Text = "Beräkna PREN:Tal"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton6.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(144, 22)
        Me.ToolStripButton6.Text = "Stäng Pren beräkning"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.BackColor = System.Drawing.Color.LightGray
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(125, 22)
        Me.ToolStripButton7.Text = "Beräkna _ heatinput"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Button5)
        Me.Panel3.Controls.Add(Me.Button21)
        Me.Panel3.Controls.Add(Me.Label26)
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.Button16)
        Me.Panel3.Controls.Add(Me.Button15)
        Me.Panel3.Controls.Add(Me.TextBox5)
        Me.Panel3.Controls.Add(Me.TextBox4)
        Me.Panel3.Controls.Add(Me.TextBox3)
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Location = New System.Drawing.Point(12, 731)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(544, 258)
        Me.Panel3.TabIndex = 6
        '
        'Button5
        '
        Me.Button5.AutoSize = True
        Me.Button5.BackColor = System.Drawing.Color.GreenYellow
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button5.Location = New System.Drawing.Point(180, 63)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(172, 30)
        Me.Button5.TabIndex = 39
        Me.Button5.Text = "Stäng pren beräkning"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.Image = My.Resources.Resources.clear
        Me.Button21.Location = New System.Drawing.Point(505, 141)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(27, 23)
        Me.Button21.TabIndex = 37
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(51, 178)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(375, 22)
        Me.Label26.TabIndex = 29
        Me.Label26.Text = "För rostfria legeringar med eller utan Wolfram"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(302, 111)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(34, 20)
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "%N"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(230, 111)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 20)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "%W"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(151, 111)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 20)
        Me.Label22.TabIndex = 26
        Me.Label22.Text = "%Mo"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(80, 111)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(39, 20)
        Me.Label21.TabIndex = 25
        Me.Label21.Text = "%Cr"
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button16.Location = New System.Drawing.Point(364, 141)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(50, 26)
        Me.Button16.TabIndex = 13
        Me.Button16.Text = "OK"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button15.Location = New System.Drawing.Point(7, 141)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(55, 26)
        Me.Button15.TabIndex = 12
        Me.Button15.Text = "Info"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox5.Location = New System.Drawing.Point(423, 141)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(70, 26)
        Me.TextBox5.TabIndex = 11
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox4.Location = New System.Drawing.Point(292, 141)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(60, 26)
        Me.TextBox4.TabIndex = 10
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox3.Location = New System.Drawing.Point(219, 141)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(60, 26)
        Me.TextBox3.TabIndex = 9
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox2.Location = New System.Drawing.Point(144, 141)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(60, 26)
        Me.TextBox2.TabIndex = 8
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox1.Location = New System.Drawing.Point(71, 141)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(60, 26)
        Me.TextBox1.TabIndex = 7
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(75, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(402, 20)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Beräkna PREN (Pitting resistance equivalent NR)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(12, 12)
        Me.Label32.MaximumSize = New System.Drawing.Size(879, 370)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(2, 22)
        Me.Label32.TabIndex = 7
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.AutoScrollMargin = New System.Drawing.Size(0, 50)
        Me.Panel4.AutoSize = True
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Controls.Add(Me.Label32)
        Me.Panel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.Location = New System.Drawing.Point(610, 729)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(900, 270)
        Me.Panel4.TabIndex = 7
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.GreenYellow
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button19.Location = New System.Drawing.Point(1361, 697)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(132, 25)
        Me.Button19.TabIndex = 8
        Me.Button19.Text = "Stäng Pren info"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(70, 225)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(60, 26)
        Me.TextBox10.TabIndex = 18
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'Schaeffler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(0, 30)
        Me.AutoScrollMinSize = New System.Drawing.Size(0, 20)
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1852, 794)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Name = "Schaeffler"
        Me.Text = "Beräkning Schaeffler diagram"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
