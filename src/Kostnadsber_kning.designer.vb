<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Kostnadsberäkning
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kostnadsberäkning))
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.cmbDensity = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.btnClean1 = New System.Windows.Forms.Button
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtSumUsed = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtElektrod = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtSumStyck = New System.Windows.Forms.TextBox
        Me.btnRensa = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtSumAlla = New System.Windows.Forms.TextBox
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.txtProcent = New System.Windows.Forms.TextBox
        Me.txtMiljo = New System.Windows.Forms.TextBox
        Me.txtLegering = New System.Windows.Forms.TextBox
        Me.txtAntal = New System.Windows.Forms.TextBox
        Me.txtPrisKg = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.btnCalculateInsvetstal = New System.Windows.Forms.Button
        Me.btnClearInsvetstal = New System.Windows.Forms.Button
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.txtInsvetstalB = New System.Windows.Forms.TextBox
        Me.txtInsvetstalA = New System.Windows.Forms.TextBox
        Me.txtTrådmatningsHastighet = New System.Windows.Forms.TextBox
        Me.cbDensitet = New System.Windows.Forms.ComboBox
        Me.txtDensitet = New System.Windows.Forms.TextBox
        Me.txtTråddiameter = New System.Windows.Forms.TextBox
        Me.txtNyttotal = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.btnegenkontroll = New System.Windows.Forms.Button
        Me.Label83 = New System.Windows.Forms.Label
        Me.cbDensity = New System.Windows.Forms.ComboBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.txtUtbyte = New System.Windows.Forms.TextBox
        Me.txtInbränning = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.txtKgTillsatsInkRage = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.txtHeightMax = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.txtHeightRek = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.cbKlass = New System.Windows.Forms.ComboBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.txtKgTillsats = New System.Windows.Forms.TextBox
        Me.txtFogVolym = New System.Windows.Forms.TextBox
        Me.txtAvstand = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtSpalt = New System.Windows.Forms.TextBox
        Me.txtRatKant = New System.Windows.Forms.TextBox
        Me.txtGrader = New System.Windows.Forms.TextBox
        Me.txtPlatTjocklek = New System.Windows.Forms.TextBox
        Me.btnClearFogVolym = New System.Windows.Forms.Button
        Me.btnCalculateFogVolym = New System.Windows.Forms.Button
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Yellow
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.cmbDensity)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.TextBox39)
        Me.GroupBox4.Controls.Add(Me.TextBox27)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.TextBox25)
        Me.GroupBox4.Controls.Add(Me.Button8)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.TextBox15)
        Me.GroupBox4.Controls.Add(Me.TextBox21)
        Me.GroupBox4.Controls.Add(Me.TextBox31)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.TextBox23)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Button2)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.TextBox22)
        Me.GroupBox4.Controls.Add(Me.TextBox19)
        Me.GroupBox4.Controls.Add(Me.TextBox17)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(583, 39)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(345, 284)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Kälfog kostnad per meter"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(15, 28)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(46, 13)
        Me.Label37.TabIndex = 59
        Me.Label37.Text = "Densitet"
        '
        'cmbDensity
        '
        Me.cmbDensity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDensity.FormattingEnabled = True
        Me.cmbDensity.Items.AddRange(New Object() {"Låglegerat stål", "Rostfritt 316/316L", "Aluminium EN-AW 6060"})
        Me.cmbDensity.Location = New System.Drawing.Point(73, 25)
        Me.cmbDensity.Name = "cmbDensity"
        Me.cmbDensity.Size = New System.Drawing.Size(143, 21)
        Me.cmbDensity.TabIndex = 58
        Me.cmbDensity.Text = "Saknas"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(122, 106)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(26, 13)
        Me.Label36.TabIndex = 57
        Me.Label36.Text = "mm²"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(133, 129)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(120, 13)
        Me.Label43.TabIndex = 56
        Me.Label43.Text = "N för solidtrådar ca 0,95"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(133, 163)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(173, 13)
        Me.Label29.TabIndex = 55
        Me.Label29.Text = "N för rörelektroder mellan 0,85-0,95"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(133, 146)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(187, 13)
        Me.Label23.TabIndex = 54
        Me.Label23.Text = "N för belagda elektroder är allmänt 0,7"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(132, 80)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(37, 13)
        Me.Label21.TabIndex = 53
        Me.Label21.Text = "A-mått"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(132, 54)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(37, 13)
        Me.Label17.TabIndex = 52
        Me.Label17.Text = "Z-mått"
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.Silver
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(176, 80)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(40, 20)
        Me.TextBox39.TabIndex = 51
        Me.TextBox39.TabStop = False
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(176, 54)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(40, 20)
        Me.TextBox27.TabIndex = 4
        Me.TextBox27.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(17, 81)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(38, 13)
        Me.Label20.TabIndex = 49
        Me.Label20.Text = "Z-Mått"
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(73, 154)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(40, 20)
        Me.TextBox25.TabIndex = 3
        Me.TextBox25.Text = "0"
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(232, 79)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(104, 21)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Noll ställ "
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(4, 158)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(68, 13)
        Me.Label31.TabIndex = 33
        Me.Label31.Text = "Elekt pris/Kg"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(15, 105)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 13)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "Tvärsnitt"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(14, 133)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(55, 13)
        Me.Label24.TabIndex = 20
        Me.Label24.Text = "N=nyttotal"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.Silver
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(73, 102)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(40, 20)
        Me.TextBox15.TabIndex = 6
        Me.TextBox15.TabStop = False
        '
        'TextBox21
        '
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(73, 128)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(40, 20)
        Me.TextBox21.TabIndex = 2
        Me.TextBox21.Text = "0,"
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.Silver
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(135, 188)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(40, 20)
        Me.TextBox31.TabIndex = 42
        Me.TextBox31.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(11, 185)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(94, 26)
        Me.Label16.TabIndex = 43
        Me.Label16.Text = "Elektrodåtgång" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kg/per m (+/-10%)"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(232, 53)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(102, 21)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Z mått till A mått"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.Silver
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(135, 249)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(40, 20)
        Me.TextBox23.TabIndex = 23
        Me.TextBox23.TabStop = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(11, 252)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(118, 13)
        Me.Label28.TabIndex = 28
        Me.Label28.Text = "Kostnad per m (+/-10%)"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(232, 26)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 21)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Beräkna"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(17, 54)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(37, 13)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "A mått"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(11, 223)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 13)
        Me.Label22.TabIndex = 18
        Me.Label22.Text = "Kg/per m +/-10%"
        '
        'TextBox22
        '
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(73, 51)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(40, 20)
        Me.TextBox22.TabIndex = 1
        Me.TextBox22.Text = "0"
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.Silver
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(135, 219)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(40, 20)
        Me.TextBox19.TabIndex = 10
        Me.TextBox19.TabStop = False
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.Silver
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(73, 76)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(40, 20)
        Me.TextBox17.TabIndex = 8
        Me.TextBox17.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(204, 79)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(0, 13)
        Me.Label33.TabIndex = 37
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.Silver
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(220, 98)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(40, 20)
        Me.TextBox29.TabIndex = 36
        Me.TextBox29.TabStop = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(207, 50)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(74, 26)
        Me.Label27.TabIndex = 27
        Me.Label27.Text = "  Max tillåtet " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "för stort a mått"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(186, 210)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(17, 13)
        Me.Label42.TabIndex = 46
        Me.Label42.Text = "A "
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.Silver
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(222, 185)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(40, 20)
        Me.TextBox28.TabIndex = 34
        Me.TextBox28.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(168, 149)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(107, 26)
        Me.Label26.TabIndex = 26
        Me.Label26.Text = "A och Z-mått vid max" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tillåtet förstort A-mått"
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.Silver
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(171, 185)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(40, 20)
        Me.TextBox18.TabIndex = 9
        Me.TextBox18.TabStop = False
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.Silver
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(80, 98)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(40, 20)
        Me.TextBox16.TabIndex = 48
        Me.TextBox16.TabStop = False
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(114, 18)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 21)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Kostnad"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(12, 79)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(177, 13)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "Tvärsnitt mm^vid max förstort A mått"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(13, 123)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(234, 13)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "Kg/per m vid max tillåtet för stort A-mått (+/-10%)"
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.Silver
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(80, 140)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(40, 20)
        Me.TextBox24.TabIndex = 24
        Me.TextBox24.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(37, 169)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(122, 13)
        Me.Label30.TabIndex = 31
        Me.Label30.Text = "Elektrodåtgång (+/-10%)"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(6, 56)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(86, 17)
        Me.RadioButton5.TabIndex = 2
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Svetsklass B"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(37, 211)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(118, 13)
        Me.Label32.TabIndex = 35
        Me.Label32.Text = "Kostnad per m (+/-10%)"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.Silver
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(80, 227)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(40, 20)
        Me.TextBox26.TabIndex = 30
        Me.TextBox26.TabStop = False
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(6, 25)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(86, 17)
        Me.RadioButton4.TabIndex = 1
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Svetsklass C"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.Silver
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(80, 185)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(40, 20)
        Me.TextBox20.TabIndex = 11
        Me.TextBox20.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Yellow
        Me.GroupBox5.Controls.Add(Me.Label95)
        Me.GroupBox5.Controls.Add(Me.Button9)
        Me.GroupBox5.Controls.Add(Me.Button4)
        Me.GroupBox5.Controls.Add(Me.TextBox16)
        Me.GroupBox5.Controls.Add(Me.TextBox20)
        Me.GroupBox5.Controls.Add(Me.TextBox26)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.TextBox24)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.RadioButton4)
        Me.GroupBox5.Controls.Add(Me.RadioButton5)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.TextBox18)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.TextBox28)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.TextBox29)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(583, 332)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(345, 276)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Kostnadskalkyl vid förstort A mått"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(236, 211)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(14, 13)
        Me.Label95.TabIndex = 49
        Me.Label95.Text = "Z"
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(200, 18)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(94, 21)
        Me.Button9.TabIndex = 4
        Me.Button9.Text = "Nollställ kalkyl"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSeparator1, Me.ToolStripButton11, Me.ToolStripSeparator10, Me.ToolStripButton2, Me.ToolStripSeparator2, Me.ToolStripButton3, Me.ToolStripSeparator3, Me.ToolStripButton4, Me.ToolStripSeparator4, Me.ToolStripButton5, Me.ToolStripSeparator5, Me.ToolStripButton6, Me.ToolStripSeparator6, Me.ToolStripButton7, Me.ToolStripSeparator7, Me.ToolStripButton9, Me.ToolStripSeparator9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1454, 25)
        Me.ToolStrip1.TabIndex = 44
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(58, 22)
        Me.ToolStripButton1.Text = "Till WPS"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripButton2.Text = "Till Wps sid2"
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
        Me.ToolStripButton3.Size = New System.Drawing.Size(120, 22)
        Me.ToolStripButton3.Text = "ASME grundmaterial"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(115, 22)
        Me.ToolStripButton4.Text = "EN grundmaterial"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(116, 22)
        Me.ToolStripButton5.Text = "Beräkna heatinput"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(98, 22)
        Me.ToolStripButton6.Text = "Tillsatsmaterial"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(114, 22)
        Me.ToolStripButton7.Text = "Värmebehandling"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(67, 22)
        Me.ToolStripButton9.Text = "Wordpad"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(30, 22)
        Me.ToolStripButton11.Text = "Exit"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Yellow
        Me.GroupBox3.Controls.Add(Me.TextBox6)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.ComboBox2)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.TextBox5)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Controls.Add(Me.btnClean1)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton3)
        Me.GroupBox3.Controls.Add(Me.RadioButton6)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(934, 39)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(481, 284)
        Me.GroupBox3.TabIndex = 116
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Beräkna utdragslängd per elektrod vid manuell metallbågsvetsning (ferritiska stål)"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.Yellow
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.ForeColor = System.Drawing.Color.Yellow
        Me.TextBox6.Location = New System.Drawing.Point(12, 36)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(36, 14)
        Me.TextBox6.TabIndex = 136
        Me.TextBox6.Text = "1000"
        Me.TextBox6.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(268, 250)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 15)
        Me.Label4.TabIndex = 135
        Me.Label4.Text = "st"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(78, 140)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 15)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Välj sträckenergi"
        '
        'ComboBox1
        '
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"0,8", "0,9", "1,0", "1,1", "1,2", "1,3", "1,4", "1,5", "1,6", "1,7", "1,8", "1,9", "2,0", "2,1", "2,2", "2,3", "2,4", "2,5", "2,6", "2,7", "2,8", "2,9", "3,0", "3,1", "3,2", "3,3", "3,4", "3,5", "3,6", "3,7", "3,8", "3,9", "4,0", "4,1", "4,2", "4,3", "4,4", "4,5", "4,6", "4,7", "4,8", "4,9", "5,0", "5,5"})
        Me.ComboBox1.Location = New System.Drawing.Point(210, 135)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(124, 23)
        Me.ComboBox1.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(58, 167)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 15)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = "Välj elektroddiameter"
        '
        'ComboBox2
        '
        Me.ComboBox2.Enabled = False
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"2,5", "3,2", "4,0", "5,0", "6,0", "6,3"})
        Me.ComboBox2.Location = New System.Drawing.Point(210, 162)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(124, 23)
        Me.ComboBox2.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(26, 193)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(163, 15)
        Me.Label6.TabIndex = 76
        Me.Label6.Text = " Nersmält elektrodlängd mm"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 250)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(178, 15)
        Me.Label11.TabIndex = 88
        Me.Label11.Text = "Antal elektroder per meter svets"
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(210, 247)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(52, 21)
        Me.TextBox5.TabIndex = 86
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(210, 189)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(52, 21)
        Me.TextBox1.TabIndex = 63
        Me.TextBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(69, 35)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "Välj elektrodutbyte"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(171, 32)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(100, 19)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Omkring 95%"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'btnClean1
        '
        Me.btnClean1.Location = New System.Drawing.Point(391, 32)
        Me.btnClean1.Name = "btnClean1"
        Me.btnClean1.Size = New System.Drawing.Size(75, 23)
        Me.btnClean1.TabIndex = 84
        Me.btnClean1.Text = "Rensa"
        Me.btnClean1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(171, 57)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(128, 19)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Från 95% till 110%"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(171, 82)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(135, 19)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Från 110% till 130%"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(171, 107)
        Me.RadioButton6.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(85, 19)
        Me.RadioButton6.TabIndex = 3
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Över 130%"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(268, 224)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 15)
        Me.Label8.TabIndex = 79
        Me.Label8.Text = "mm"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(309, 32)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Beräkna"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(210, 221)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(52, 21)
        Me.TextBox2.TabIndex = 64
        Me.TextBox2.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(93, 224)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 15)
        Me.Label7.TabIndex = 78
        Me.Label7.Text = "Utdragslängd"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(30, 202)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(308, 15)
        Me.Label3.TabIndex = 125
        Me.Label3.Text = "___________________________________________"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Yellow
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtSumUsed)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtElektrod)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.txtSumStyck)
        Me.GroupBox1.Controls.Add(Me.btnRensa)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.txtSumAlla)
        Me.GroupBox1.Controls.Add(Me.btnCalculate)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.Label68)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Controls.Add(Me.txtProcent)
        Me.GroupBox1.Controls.Add(Me.txtMiljo)
        Me.GroupBox1.Controls.Add(Me.txtLegering)
        Me.GroupBox1.Controls.Add(Me.txtAntal)
        Me.GroupBox1.Controls.Add(Me.txtPrisKg)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.Label73)
        Me.GroupBox1.Controls.Add(Me.Label74)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(934, 333)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(481, 275)
        Me.GroupBox1.TabIndex = 117
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Beräkna elektrodkostnader"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(244, 245)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 15)
        Me.Label9.TabIndex = 137
        Me.Label9.Text = "kr"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 245)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(172, 15)
        Me.Label10.TabIndex = 136
        Me.Label10.Text = "Kostnad förbrukade elektroder"
        '
        'txtSumUsed
        '
        Me.txtSumUsed.Enabled = False
        Me.txtSumUsed.Location = New System.Drawing.Point(192, 242)
        Me.txtSumUsed.Name = "txtSumUsed"
        Me.txtSumUsed.Size = New System.Drawing.Size(46, 21)
        Me.txtSumUsed.TabIndex = 135
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(245, 161)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 15)
        Me.Label12.TabIndex = 134
        Me.Label12.Text = "st"
        '
        'txtElektrod
        '
        Me.txtElektrod.Location = New System.Drawing.Point(192, 158)
        Me.txtElektrod.Name = "txtElektrod"
        Me.txtElektrod.Size = New System.Drawing.Size(46, 21)
        Me.txtElektrod.TabIndex = 133
        Me.txtElektrod.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(24, 161)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(154, 15)
        Me.Label13.TabIndex = 132
        Me.Label13.Text = "Antal förbrukade elektroder"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(244, 219)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(17, 15)
        Me.Label34.TabIndex = 131
        Me.Label34.Text = "kr"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(54, 219)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(120, 15)
        Me.Label35.TabIndex = 130
        Me.Label35.Text = "Kostnad per elektrod"
        '
        'txtSumStyck
        '
        Me.txtSumStyck.Enabled = False
        Me.txtSumStyck.Location = New System.Drawing.Point(192, 216)
        Me.txtSumStyck.Name = "txtSumStyck"
        Me.txtSumStyck.Size = New System.Drawing.Size(46, 21)
        Me.txtSumStyck.TabIndex = 129
        '
        'btnRensa
        '
        Me.btnRensa.Enabled = False
        Me.btnRensa.Location = New System.Drawing.Point(384, 30)
        Me.btnRensa.Name = "btnRensa"
        Me.btnRensa.Size = New System.Drawing.Size(75, 23)
        Me.btnRensa.TabIndex = 128
        Me.btnRensa.Text = "Rensa"
        Me.btnRensa.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(244, 193)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(17, 15)
        Me.Label14.TabIndex = 127
        Me.Label14.Text = "kr"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(18, 193)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(169, 15)
        Me.Label41.TabIndex = 126
        Me.Label41.Text = "Pris inkl alla tillägg exl. moms"
        '
        'txtSumAlla
        '
        Me.txtSumAlla.Enabled = False
        Me.txtSumAlla.Location = New System.Drawing.Point(192, 190)
        Me.txtSumAlla.Name = "txtSumAlla"
        Me.txtSumAlla.Size = New System.Drawing.Size(46, 21)
        Me.txtSumAlla.TabIndex = 125
        '
        'btnCalculate
        '
        Me.btnCalculate.Enabled = False
        Me.btnCalculate.Location = New System.Drawing.Point(303, 30)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 123
        Me.btnCalculate.Text = "Beräkna"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(245, 135)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(141, 15)
        Me.Label49.TabIndex = 122
        Me.Label49.Text = "st (se elektrodkatalogen)"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(244, 109)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(17, 15)
        Me.Label50.TabIndex = 121
        Me.Label50.Text = "kr"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(244, 83)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(17, 15)
        Me.Label51.TabIndex = 120
        Me.Label51.Text = "kr"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(244, 56)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(17, 15)
        Me.Label67.TabIndex = 119
        Me.Label67.Text = "kr"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(244, 30)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(17, 15)
        Me.Label68.TabIndex = 118
        Me.Label68.Text = "kr"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(28, 109)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(151, 15)
        Me.Label69.TabIndex = 117
        Me.Label69.Text = "Eventuella miljötillägg / Kg"
        '
        'txtProcent
        '
        Me.txtProcent.Location = New System.Drawing.Point(192, 53)
        Me.txtProcent.Name = "txtProcent"
        Me.txtProcent.Size = New System.Drawing.Size(46, 21)
        Me.txtProcent.TabIndex = 116
        Me.txtProcent.Text = "0"
        '
        'txtMiljo
        '
        Me.txtMiljo.Location = New System.Drawing.Point(192, 106)
        Me.txtMiljo.Name = "txtMiljo"
        Me.txtMiljo.Size = New System.Drawing.Size(46, 21)
        Me.txtMiljo.TabIndex = 115
        Me.txtMiljo.Text = "0"
        '
        'txtLegering
        '
        Me.txtLegering.Location = New System.Drawing.Point(192, 80)
        Me.txtLegering.Name = "txtLegering"
        Me.txtLegering.Size = New System.Drawing.Size(46, 21)
        Me.txtLegering.TabIndex = 114
        Me.txtLegering.Text = "0"
        '
        'txtAntal
        '
        Me.txtAntal.Location = New System.Drawing.Point(192, 132)
        Me.txtAntal.Name = "txtAntal"
        Me.txtAntal.Size = New System.Drawing.Size(46, 21)
        Me.txtAntal.TabIndex = 113
        Me.txtAntal.Text = "0"
        '
        'txtPrisKg
        '
        Me.txtPrisKg.Location = New System.Drawing.Point(192, 27)
        Me.txtPrisKg.Name = "txtPrisKg"
        Me.txtPrisKg.Size = New System.Drawing.Size(46, 21)
        Me.txtPrisKg.TabIndex = 112
        Me.txtPrisKg.Text = "0"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(60, 83)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(113, 15)
        Me.Label70.TabIndex = 110
        Me.Label70.Text = "Legeringtillägg / Kg"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(54, 135)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(116, 15)
        Me.Label71.TabIndex = 109
        Me.Label71.Text = "Antal elektroder / Kg"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(55, 56)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(120, 15)
        Me.Label72.TabIndex = 108
        Me.Label72.Text = "Eventuellt påslag i %"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(111, 30)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(52, 15)
        Me.Label73.TabIndex = 96
        Me.Label73.Text = "Pris / Kg"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(23, 171)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(252, 15)
        Me.Label74.TabIndex = 124
        Me.Label74.Text = "___________________________________"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Yellow
        Me.GroupBox2.Controls.Add(Me.Label92)
        Me.GroupBox2.Controls.Add(Me.Label91)
        Me.GroupBox2.Controls.Add(Me.Label90)
        Me.GroupBox2.Controls.Add(Me.Label89)
        Me.GroupBox2.Controls.Add(Me.Label88)
        Me.GroupBox2.Controls.Add(Me.Label87)
        Me.GroupBox2.Controls.Add(Me.Label86)
        Me.GroupBox2.Controls.Add(Me.btnCalculateInsvetstal)
        Me.GroupBox2.Controls.Add(Me.btnClearInsvetstal)
        Me.GroupBox2.Controls.Add(Me.Label85)
        Me.GroupBox2.Controls.Add(Me.Label84)
        Me.GroupBox2.Controls.Add(Me.Label82)
        Me.GroupBox2.Controls.Add(Me.Label81)
        Me.GroupBox2.Controls.Add(Me.Label79)
        Me.GroupBox2.Controls.Add(Me.Label77)
        Me.GroupBox2.Controls.Add(Me.Label76)
        Me.GroupBox2.Controls.Add(Me.Label75)
        Me.GroupBox2.Controls.Add(Me.txtInsvetstalB)
        Me.GroupBox2.Controls.Add(Me.txtInsvetstalA)
        Me.GroupBox2.Controls.Add(Me.txtTrådmatningsHastighet)
        Me.GroupBox2.Controls.Add(Me.cbDensitet)
        Me.GroupBox2.Controls.Add(Me.txtDensitet)
        Me.GroupBox2.Controls.Add(Me.txtTråddiameter)
        Me.GroupBox2.Controls.Add(Me.txtNyttotal)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(301, 39)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(276, 569)
        Me.GroupBox2.TabIndex = 118
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Beräkna insvetstal"
        '
        'Label92
        '
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Location = New System.Drawing.Point(9, 299)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(261, 260)
        Me.Label92.TabIndex = 23
        Me.Label92.Text = resources.GetString("Label92.Text")
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(167, 212)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(45, 16)
        Me.Label91.TabIndex = 22
        Me.Label91.Text = "Kg/tim"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(165, 183)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(49, 16)
        Me.Label90.TabIndex = 21
        Me.Label90.Text = "Kg/min"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(164, 153)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(44, 16)
        Me.Label89.TabIndex = 20
        Me.Label89.Text = "m/min"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(166, 80)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(43, 16)
        Me.Label88.TabIndex = 19
        Me.Label88.Text = "Kg/m³"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(166, 54)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(30, 16)
        Me.Label87.TabIndex = 18
        Me.Label87.Text = "mm"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(166, 27)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(20, 16)
        Me.Label86.TabIndex = 17
        Me.Label86.Text = "%"
        '
        'btnCalculateInsvetstal
        '
        Me.btnCalculateInsvetstal.Location = New System.Drawing.Point(107, 244)
        Me.btnCalculateInsvetstal.Name = "btnCalculateInsvetstal"
        Me.btnCalculateInsvetstal.Size = New System.Drawing.Size(138, 23)
        Me.btnCalculateInsvetstal.TabIndex = 16
        Me.btnCalculateInsvetstal.Text = "Beräkna insvetstal"
        Me.btnCalculateInsvetstal.UseVisualStyleBackColor = True
        '
        'btnClearInsvetstal
        '
        Me.btnClearInsvetstal.Location = New System.Drawing.Point(25, 244)
        Me.btnClearInsvetstal.Name = "btnClearInsvetstal"
        Me.btnClearInsvetstal.Size = New System.Drawing.Size(75, 23)
        Me.btnClearInsvetstal.TabIndex = 15
        Me.btnClearInsvetstal.Text = "Nollställ"
        Me.btnClearInsvetstal.UseVisualStyleBackColor = True
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(10, 211)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(76, 16)
        Me.Label85.TabIndex = 14
        Me.Label85.Text = "Insvetstal B"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(10, 183)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(76, 16)
        Me.Label84.TabIndex = 13
        Me.Label84.Text = "Insvetstal A"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(7, 153)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(84, 16)
        Me.Label82.TabIndex = 12
        Me.Label82.Text = "Trådmatning"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(7, 111)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(84, 16)
        Me.Label81.TabIndex = 11
        Me.Label81.Text = "Tråddensitet"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(70, 81)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(44, 16)
        Me.Label79.TabIndex = 10
        Me.Label79.Text = "Skriv i"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(7, 81)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(57, 16)
        Me.Label77.TabIndex = 9
        Me.Label77.Text = "Densitet"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(6, 54)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(90, 16)
        Me.Label76.TabIndex = 8
        Me.Label76.Text = "Tråddiameter"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(7, 26)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(53, 16)
        Me.Label75.TabIndex = 7
        Me.Label75.Text = "Nyttotal"
        '
        'txtInsvetstalB
        '
        Me.txtInsvetstalB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsvetstalB.Location = New System.Drawing.Point(119, 211)
        Me.txtInsvetstalB.Name = "txtInsvetstalB"
        Me.txtInsvetstalB.ReadOnly = True
        Me.txtInsvetstalB.Size = New System.Drawing.Size(39, 20)
        Me.txtInsvetstalB.TabIndex = 6
        '
        'txtInsvetstalA
        '
        Me.txtInsvetstalA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsvetstalA.Location = New System.Drawing.Point(119, 181)
        Me.txtInsvetstalA.Name = "txtInsvetstalA"
        Me.txtInsvetstalA.ReadOnly = True
        Me.txtInsvetstalA.Size = New System.Drawing.Size(39, 20)
        Me.txtInsvetstalA.TabIndex = 5
        '
        'txtTrådmatningsHastighet
        '
        Me.txtTrådmatningsHastighet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTrådmatningsHastighet.Location = New System.Drawing.Point(119, 152)
        Me.txtTrådmatningsHastighet.Name = "txtTrådmatningsHastighet"
        Me.txtTrådmatningsHastighet.Size = New System.Drawing.Size(39, 20)
        Me.txtTrådmatningsHastighet.TabIndex = 4
        Me.txtTrådmatningsHastighet.Text = "0"
        '
        'cbDensitet
        '
        Me.cbDensitet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDensitet.FormattingEnabled = True
        Me.cbDensitet.Items.AddRange(New Object() {"Låglegerat stål", "Rostfritt 316/316L", "Aluminium EN-AW 6060", "Egen densitet"})
        Me.cbDensitet.Location = New System.Drawing.Point(117, 106)
        Me.cbDensitet.Name = "cbDensitet"
        Me.cbDensitet.Size = New System.Drawing.Size(137, 21)
        Me.cbDensitet.TabIndex = 3
        Me.cbDensitet.Text = "Saknas"
        '
        'txtDensitet
        '
        Me.txtDensitet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDensitet.Location = New System.Drawing.Point(118, 79)
        Me.txtDensitet.Name = "txtDensitet"
        Me.txtDensitet.Size = New System.Drawing.Size(40, 20)
        Me.txtDensitet.TabIndex = 2
        Me.txtDensitet.Text = "0"
        '
        'txtTråddiameter
        '
        Me.txtTråddiameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTråddiameter.Location = New System.Drawing.Point(118, 52)
        Me.txtTråddiameter.Name = "txtTråddiameter"
        Me.txtTråddiameter.Size = New System.Drawing.Size(40, 20)
        Me.txtTråddiameter.TabIndex = 1
        Me.txtTråddiameter.Text = "0"
        '
        'txtNyttotal
        '
        Me.txtNyttotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNyttotal.Location = New System.Drawing.Point(118, 24)
        Me.txtNyttotal.Name = "txtNyttotal"
        Me.txtNyttotal.Size = New System.Drawing.Size(40, 20)
        Me.txtNyttotal.TabIndex = 0
        Me.txtNyttotal.Text = "0,"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Yellow
        Me.GroupBox8.Controls.Add(Me.btnegenkontroll)
        Me.GroupBox8.Controls.Add(Me.Label83)
        Me.GroupBox8.Controls.Add(Me.cbDensity)
        Me.GroupBox8.Controls.Add(Me.Label80)
        Me.GroupBox8.Controls.Add(Me.Label78)
        Me.GroupBox8.Controls.Add(Me.txtUtbyte)
        Me.GroupBox8.Controls.Add(Me.txtInbränning)
        Me.GroupBox8.Controls.Add(Me.Label65)
        Me.GroupBox8.Controls.Add(Me.txtKgTillsatsInkRage)
        Me.GroupBox8.Controls.Add(Me.Label66)
        Me.GroupBox8.Controls.Add(Me.Label64)
        Me.GroupBox8.Controls.Add(Me.Label63)
        Me.GroupBox8.Controls.Add(Me.Label62)
        Me.GroupBox8.Controls.Add(Me.Label61)
        Me.GroupBox8.Controls.Add(Me.txtHeightMax)
        Me.GroupBox8.Controls.Add(Me.Label60)
        Me.GroupBox8.Controls.Add(Me.txtHeightRek)
        Me.GroupBox8.Controls.Add(Me.Label59)
        Me.GroupBox8.Controls.Add(Me.cbKlass)
        Me.GroupBox8.Controls.Add(Me.Label58)
        Me.GroupBox8.Controls.Add(Me.Label55)
        Me.GroupBox8.Controls.Add(Me.Label56)
        Me.GroupBox8.Controls.Add(Me.Label57)
        Me.GroupBox8.Controls.Add(Me.txtKgTillsats)
        Me.GroupBox8.Controls.Add(Me.txtFogVolym)
        Me.GroupBox8.Controls.Add(Me.txtAvstand)
        Me.GroupBox8.Controls.Add(Me.Label54)
        Me.GroupBox8.Controls.Add(Me.Label53)
        Me.GroupBox8.Controls.Add(Me.Label52)
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Controls.Add(Me.txtSpalt)
        Me.GroupBox8.Controls.Add(Me.txtRatKant)
        Me.GroupBox8.Controls.Add(Me.txtGrader)
        Me.GroupBox8.Controls.Add(Me.txtPlatTjocklek)
        Me.GroupBox8.Controls.Add(Me.btnClearFogVolym)
        Me.GroupBox8.Controls.Add(Me.btnCalculateFogVolym)
        Me.GroupBox8.Controls.Add(Me.Label45)
        Me.GroupBox8.Controls.Add(Me.Label44)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.Label93)
        Me.GroupBox8.Controls.Add(Me.Label94)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(22, 39)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(270, 569)
        Me.GroupBox8.TabIndex = 119
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Beräkna fogvolym"
        '
        'btnegenkontroll
        '
        Me.btnegenkontroll.Location = New System.Drawing.Point(72, 505)
        Me.btnegenkontroll.Name = "btnegenkontroll"
        Me.btnegenkontroll.Size = New System.Drawing.Size(131, 30)
        Me.btnegenkontroll.TabIndex = 89
        Me.btnegenkontroll.Text = "Till egenkontroll"
        Me.btnegenkontroll.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(7, 160)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(57, 16)
        Me.Label83.TabIndex = 88
        Me.Label83.Text = "Densitet"
        '
        'cbDensity
        '
        Me.cbDensity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDensity.FormattingEnabled = True
        Me.cbDensity.Items.AddRange(New Object() {"Låglegerat stål", "Rostfritt 316/316L", "Aluminium EN-AW 6060"})
        Me.cbDensity.Location = New System.Drawing.Point(100, 155)
        Me.cbDensity.Name = "cbDensity"
        Me.cbDensity.Size = New System.Drawing.Size(142, 21)
        Me.cbDensity.TabIndex = 87
        Me.cbDensity.Text = "Saknas"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(11, 260)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(97, 16)
        Me.Label80.TabIndex = 85
        Me.Label80.Text = "Elektrod utbyte"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(8, 189)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(158, 64)
        Me.Label78.TabIndex = 84
        Me.Label78.Text = "100% = struken svets" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Över 100% överfyllnad." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Om svetsklas är vald" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "beräknas tillåten råghöjd." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtUtbyte
        '
        Me.txtUtbyte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUtbyte.Location = New System.Drawing.Point(173, 255)
        Me.txtUtbyte.Name = "txtUtbyte"
        Me.txtUtbyte.Size = New System.Drawing.Size(30, 21)
        Me.txtUtbyte.TabIndex = 83
        Me.txtUtbyte.Text = "100"
        '
        'txtInbränning
        '
        Me.txtInbränning.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInbränning.Location = New System.Drawing.Point(173, 209)
        Me.txtInbränning.Name = "txtInbränning"
        Me.txtInbränning.Size = New System.Drawing.Size(30, 21)
        Me.txtInbränning.TabIndex = 82
        Me.txtInbränning.Text = "100"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(227, 406)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(38, 16)
        Me.Label65.TabIndex = 80
        Me.Label65.Text = "kg/m"
        Me.Label65.Visible = False
        '
        'txtKgTillsatsInkRage
        '
        Me.txtKgTillsatsInkRage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKgTillsatsInkRage.Location = New System.Drawing.Point(179, 403)
        Me.txtKgTillsatsInkRage.Name = "txtKgTillsatsInkRage"
        Me.txtKgTillsatsInkRage.ReadOnly = True
        Me.txtKgTillsatsInkRage.Size = New System.Drawing.Size(45, 21)
        Me.txtKgTillsatsInkRage.TabIndex = 79
        Me.txtKgTillsatsInkRage.Visible = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(6, 407)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(171, 16)
        Me.Label66.TabIndex = 78
        Me.Label66.Text = "Kg tillsatsmaterial (ink råge)"
        Me.Label66.Visible = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(7, 457)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(112, 16)
        Me.Label64.TabIndex = 77
        Me.Label64.Text = "Tillåten höjd råge"
        Me.Label64.Visible = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(124, 432)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(27, 16)
        Me.Label63.TabIndex = 76
        Me.Label63.Text = "rek"
        Me.Label63.Visible = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(123, 457)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(33, 16)
        Me.Label62.TabIndex = 75
        Me.Label62.Text = "max"
        Me.Label62.Visible = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(227, 456)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(30, 16)
        Me.Label61.TabIndex = 74
        Me.Label61.Text = "mm"
        Me.Label61.Visible = False
        '
        'txtHeightMax
        '
        Me.txtHeightMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeightMax.Location = New System.Drawing.Point(179, 453)
        Me.txtHeightMax.Name = "txtHeightMax"
        Me.txtHeightMax.ReadOnly = True
        Me.txtHeightMax.Size = New System.Drawing.Size(45, 21)
        Me.txtHeightMax.TabIndex = 73
        Me.txtHeightMax.Visible = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(227, 431)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(30, 16)
        Me.Label60.TabIndex = 72
        Me.Label60.Text = "mm"
        Me.Label60.Visible = False
        '
        'txtHeightRek
        '
        Me.txtHeightRek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeightRek.Location = New System.Drawing.Point(179, 428)
        Me.txtHeightRek.Name = "txtHeightRek"
        Me.txtHeightRek.ReadOnly = True
        Me.txtHeightRek.Size = New System.Drawing.Size(45, 21)
        Me.txtHeightRek.TabIndex = 71
        Me.txtHeightRek.Visible = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(7, 432)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(112, 16)
        Me.Label59.TabIndex = 70
        Me.Label59.Text = "Tillåten höjd råge"
        Me.Label59.Visible = False
        '
        'cbKlass
        '
        Me.cbKlass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbKlass.FormattingEnabled = True
        Me.cbKlass.Items.AddRange(New Object() {"Saknas", "Klass B", "Klass C", "Klass D"})
        Me.cbKlass.Location = New System.Drawing.Point(100, 126)
        Me.cbKlass.Name = "cbKlass"
        Me.cbKlass.Size = New System.Drawing.Size(75, 21)
        Me.cbKlass.TabIndex = 69
        Me.cbKlass.Text = "Saknas"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(6, 130)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(74, 16)
        Me.Label58.TabIndex = 68
        Me.Label58.Text = "Svetsklass"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(227, 381)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(38, 16)
        Me.Label55.TabIndex = 67
        Me.Label55.Text = "kg/m"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(227, 356)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(34, 16)
        Me.Label56.TabIndex = 66
        Me.Label56.Text = "mm²"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(227, 330)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(30, 16)
        Me.Label57.TabIndex = 65
        Me.Label57.Text = "mm"
        '
        'txtKgTillsats
        '
        Me.txtKgTillsats.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKgTillsats.Location = New System.Drawing.Point(179, 378)
        Me.txtKgTillsats.Name = "txtKgTillsats"
        Me.txtKgTillsats.ReadOnly = True
        Me.txtKgTillsats.Size = New System.Drawing.Size(45, 21)
        Me.txtKgTillsats.TabIndex = 64
        '
        'txtFogVolym
        '
        Me.txtFogVolym.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFogVolym.Location = New System.Drawing.Point(179, 353)
        Me.txtFogVolym.Name = "txtFogVolym"
        Me.txtFogVolym.ReadOnly = True
        Me.txtFogVolym.Size = New System.Drawing.Size(45, 21)
        Me.txtFogVolym.TabIndex = 63
        '
        'txtAvstand
        '
        Me.txtAvstand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAvstand.Location = New System.Drawing.Point(179, 328)
        Me.txtAvstand.Name = "txtAvstand"
        Me.txtAvstand.ReadOnly = True
        Me.txtAvstand.Size = New System.Drawing.Size(45, 21)
        Me.txtAvstand.TabIndex = 62
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(217, 101)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(30, 16)
        Me.Label54.TabIndex = 61
        Me.Label54.Text = "mm"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(217, 77)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(30, 16)
        Me.Label53.TabIndex = 60
        Me.Label53.Text = "mm"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(217, 54)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(30, 16)
        Me.Label52.TabIndex = 59
        Me.Label52.Text = "mm"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(218, 29)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(30, 16)
        Me.Label46.TabIndex = 58
        Me.Label46.Text = "mm"
        '
        'txtSpalt
        '
        Me.txtSpalt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpalt.Location = New System.Drawing.Point(175, 98)
        Me.txtSpalt.Name = "txtSpalt"
        Me.txtSpalt.Size = New System.Drawing.Size(29, 21)
        Me.txtSpalt.TabIndex = 57
        Me.txtSpalt.Text = "0"
        '
        'txtRatKant
        '
        Me.txtRatKant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRatKant.Location = New System.Drawing.Point(175, 74)
        Me.txtRatKant.Name = "txtRatKant"
        Me.txtRatKant.Size = New System.Drawing.Size(29, 21)
        Me.txtRatKant.TabIndex = 56
        Me.txtRatKant.Text = "0"
        '
        'txtGrader
        '
        Me.txtGrader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGrader.Location = New System.Drawing.Point(175, 50)
        Me.txtGrader.Name = "txtGrader"
        Me.txtGrader.Size = New System.Drawing.Size(29, 21)
        Me.txtGrader.TabIndex = 55
        Me.txtGrader.Text = "0"
        '
        'txtPlatTjocklek
        '
        Me.txtPlatTjocklek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlatTjocklek.Location = New System.Drawing.Point(175, 25)
        Me.txtPlatTjocklek.Name = "txtPlatTjocklek"
        Me.txtPlatTjocklek.Size = New System.Drawing.Size(29, 21)
        Me.txtPlatTjocklek.TabIndex = 54
        Me.txtPlatTjocklek.Text = "0"
        '
        'btnClearFogVolym
        '
        Me.btnClearFogVolym.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearFogVolym.Location = New System.Drawing.Point(5, 288)
        Me.btnClearFogVolym.Name = "btnClearFogVolym"
        Me.btnClearFogVolym.Size = New System.Drawing.Size(75, 25)
        Me.btnClearFogVolym.TabIndex = 53
        Me.btnClearFogVolym.Text = "Nollställ "
        Me.btnClearFogVolym.UseVisualStyleBackColor = True
        '
        'btnCalculateFogVolym
        '
        Me.btnCalculateFogVolym.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculateFogVolym.Location = New System.Drawing.Point(100, 288)
        Me.btnCalculateFogVolym.Name = "btnCalculateFogVolym"
        Me.btnCalculateFogVolym.Size = New System.Drawing.Size(132, 25)
        Me.btnCalculateFogVolym.TabIndex = 52
        Me.btnCalculateFogVolym.Text = "Beräkna fogvolym"
        Me.btnCalculateFogVolym.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(6, 381)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(112, 16)
        Me.Label45.TabIndex = 51
        Me.Label45.Text = "Kg tillsatsmaterial"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(7, 356)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(123, 16)
        Me.Label44.TabIndex = 50
        Me.Label44.Text = "Teoretisk fogvolym"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(7, 330)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(154, 16)
        Me.Label40.TabIndex = 49
        Me.Label40.Text = "Avstånd på översida fog"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(6, 98)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(39, 16)
        Me.Label39.TabIndex = 18
        Me.Label39.Text = "Spalt"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(6, 74)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(54, 16)
        Me.Label38.TabIndex = 17
        Me.Label38.Text = "Rätkant"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(6, 52)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(111, 16)
        Me.Label93.TabIndex = 16
        Me.Label93.Text = "Grader enkel plåt"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(6, 29)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(113, 16)
        Me.Label94.TabIndex = 15
        Me.Label94.Text = "Plåttjocklek enkel"
        '
        'Kostnadsberäkning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(10, 50)
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1454, 831)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Kostnadsberäkning"
        Me.Text = "Kostnadsberäkning"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents cmbDensity As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents btnClean1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
