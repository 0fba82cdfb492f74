<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WPS_sid2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TillWPSSid1ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Label12z = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15z = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1z = New System.Windows.Forms.TextBox()
        Me.TextBox2z = New System.Windows.Forms.TextBox()
        Me.TextBox3z = New System.Windows.Forms.TextBox()
        Me.TextBox4z = New System.Windows.Forms.TextBox()
        Me.TextBox5z = New System.Windows.Forms.TextBox()
        Me.TextBox6z = New System.Windows.Forms.TextBox()
        Me.TextBox7z = New System.Windows.Forms.TextBox()
        Me.TextBox8z = New System.Windows.Forms.TextBox()
        Me.TextBox9z = New System.Windows.Forms.TextBox()
        Me.TextBox10z = New System.Windows.Forms.TextBox()
        Me.TextBox11z = New System.Windows.Forms.TextBox()
        Me.TextBox12z = New System.Windows.Forms.TextBox()
        Me.TextBox13z = New System.Windows.Forms.TextBox()
        Me.TextBox14z = New System.Windows.Forms.TextBox()
        Me.TextBox15z = New System.Windows.Forms.TextBox()
        Me.TextBox16z = New System.Windows.Forms.TextBox()
        Me.TextBox17z = New System.Windows.Forms.TextBox()
        Me.TextBox18z = New System.Windows.Forms.TextBox()
        Me.TextBox19z = New System.Windows.Forms.TextBox()
        Me.TextBox20z = New System.Windows.Forms.TextBox()
        Me.TextBox21z = New System.Windows.Forms.TextBox()
        Me.TextBox22z = New System.Windows.Forms.TextBox()
        Me.TextBox23z = New System.Windows.Forms.TextBox()
        Me.TextBox24z = New System.Windows.Forms.TextBox()
        Me.TextBox25z = New System.Windows.Forms.TextBox()
        Me.TextBox26z = New System.Windows.Forms.TextBox()
        Me.TextBox27z = New System.Windows.Forms.TextBox()
        Me.TextBox28z = New System.Windows.Forms.TextBox()
        Me.TextBox29z = New System.Windows.Forms.TextBox()
        Me.TextBox30z = New System.Windows.Forms.TextBox()
        Me.TextBox31z = New System.Windows.Forms.TextBox()
        Me.TextBox32z = New System.Windows.Forms.TextBox()
        Me.TextBox33z = New System.Windows.Forms.TextBox()
        Me.TextBox34z = New System.Windows.Forms.TextBox()
        Me.TextBox35z = New System.Windows.Forms.TextBox()
        Me.TextBox36z = New System.Windows.Forms.TextBox()
        Me.TextBox37z = New System.Windows.Forms.TextBox()
        Me.TextBox38z = New System.Windows.Forms.TextBox()
        Me.TextBox39z = New System.Windows.Forms.TextBox()
        Me.TextBox40z = New System.Windows.Forms.TextBox()
        Me.TextBox41z = New System.Windows.Forms.TextBox()
        Me.TextBox42z = New System.Windows.Forms.TextBox()
        Me.TextBox43z = New System.Windows.Forms.TextBox()
        Me.TextBox44z = New System.Windows.Forms.TextBox()
        Me.TextBox45z = New System.Windows.Forms.TextBox()
        Me.TextBox46z = New System.Windows.Forms.TextBox()
        Me.TextBox47z = New System.Windows.Forms.TextBox()
        Me.TextBox48z = New System.Windows.Forms.TextBox()
        Me.TextBox49z = New System.Windows.Forms.TextBox()
        Me.TextBox50z = New System.Windows.Forms.TextBox()
        Me.TextBox51z = New System.Windows.Forms.TextBox()
        Me.TextBox52z = New System.Windows.Forms.TextBox()
        Me.TextBox53z = New System.Windows.Forms.TextBox()
        Me.TextBox54z = New System.Windows.Forms.TextBox()
        Me.TextBox55z = New System.Windows.Forms.TextBox()
        Me.TextBox56z = New System.Windows.Forms.TextBox()
        Me.TextBox57z = New System.Windows.Forms.TextBox()
        Me.TextBox58z = New System.Windows.Forms.TextBox()
        Me.TextBox59z = New System.Windows.Forms.TextBox()
        Me.TextBox60z = New System.Windows.Forms.TextBox()
        Me.TextBox61z = New System.Windows.Forms.TextBox()
        Me.TextBox62z = New System.Windows.Forms.TextBox()
        Me.TextBox63z = New System.Windows.Forms.TextBox()
        Me.TextBox64z = New System.Windows.Forms.TextBox()
        Me.TextBox65z = New System.Windows.Forms.TextBox()
        Me.TextBox66z = New System.Windows.Forms.TextBox()
        Me.TextBox67z = New System.Windows.Forms.TextBox()
        Me.TextBox68z = New System.Windows.Forms.TextBox()
        Me.TextBox69z = New System.Windows.Forms.TextBox()
        Me.TextBox70z = New System.Windows.Forms.TextBox()
        Me.TextBox71z = New System.Windows.Forms.TextBox()
        Me.TextBox72z = New System.Windows.Forms.TextBox()
        Me.TextBox73z = New System.Windows.Forms.TextBox()
        Me.TextBox74z = New System.Windows.Forms.TextBox()
        Me.TextBox75z = New System.Windows.Forms.TextBox()
        Me.TextBox76z = New System.Windows.Forms.TextBox()
        Me.TextBox77z = New System.Windows.Forms.TextBox()
        Me.TextBox78z = New System.Windows.Forms.TextBox()
        Me.TextBox79z = New System.Windows.Forms.TextBox()
        Me.TextBox80z = New System.Windows.Forms.TextBox()
        Me.TextBox81z = New System.Windows.Forms.TextBox()
        Me.TextBox82z = New System.Windows.Forms.TextBox()
        Me.TextBox83z = New System.Windows.Forms.TextBox()
        Me.TextBox84z = New System.Windows.Forms.TextBox()
        Me.TextBox85z = New System.Windows.Forms.TextBox()
        Me.TextBox86z = New System.Windows.Forms.TextBox()
        Me.TextBox87z = New System.Windows.Forms.TextBox()
        Me.TextBox88z = New System.Windows.Forms.TextBox()
        Me.TextBox89z = New System.Windows.Forms.TextBox()
        Me.TextBox90z = New System.Windows.Forms.TextBox()
        Me.TextBox91z = New System.Windows.Forms.TextBox()
        Me.TextBox92z = New System.Windows.Forms.TextBox()
        Me.TextBox93z = New System.Windows.Forms.TextBox()
        Me.TextBox94z = New System.Windows.Forms.TextBox()
        Me.TextBox95z = New System.Windows.Forms.TextBox()
        Me.TextBox96z = New System.Windows.Forms.TextBox()
        Me.TextBox103z = New System.Windows.Forms.TextBox()
        Me.TextBox104z = New System.Windows.Forms.TextBox()
        Me.TextBox105z = New System.Windows.Forms.TextBox()
        Me.TextBox106z = New System.Windows.Forms.TextBox()
        Me.TextBox107z = New System.Windows.Forms.TextBox()
        Me.TextBox108z = New System.Windows.Forms.TextBox()
        Me.TextBox109z = New System.Windows.Forms.TextBox()
        Me.TextBox110z = New System.Windows.Forms.TextBox()
        Me.TextBox111z = New System.Windows.Forms.TextBox()
        Me.TextBox112z = New System.Windows.Forms.TextBox()
        Me.TextBox113z = New System.Windows.Forms.TextBox()
        Me.TextBox114z = New System.Windows.Forms.TextBox()
        Me.TextBox115z = New System.Windows.Forms.TextBox()
        Me.TextBox116z = New System.Windows.Forms.TextBox()
        Me.TextBox117z = New System.Windows.Forms.TextBox()
        Me.TextBox118z = New System.Windows.Forms.TextBox()
        Me.TextBox119z = New System.Windows.Forms.TextBox()
        Me.TextBox120z = New System.Windows.Forms.TextBox()
        Me.TextBox121z = New System.Windows.Forms.TextBox()
        Me.TextBox122z = New System.Windows.Forms.TextBox()
        Me.TextBox123z = New System.Windows.Forms.TextBox()
        Me.TextBox124z = New System.Windows.Forms.TextBox()
        Me.TextBox125z = New System.Windows.Forms.TextBox()
        Me.TextBox126z = New System.Windows.Forms.TextBox()
        Me.TextBox127z = New System.Windows.Forms.TextBox()
        Me.TextBox128z = New System.Windows.Forms.TextBox()
        Me.TextBox129z = New System.Windows.Forms.TextBox()
        Me.TextBox130z = New System.Windows.Forms.TextBox()
        Me.TextBox131z = New System.Windows.Forms.TextBox()
        Me.TextBox132z = New System.Windows.Forms.TextBox()
        Me.TextBox133z = New System.Windows.Forms.TextBox()
        Me.TextBox134z = New System.Windows.Forms.TextBox()
        Me.TextBox135z = New System.Windows.Forms.TextBox()
        Me.TextBox136z = New System.Windows.Forms.TextBox()
        Me.TextBox137z = New System.Windows.Forms.TextBox()
        Me.TextBox138z = New System.Windows.Forms.TextBox()
        Me.TextBox139z = New System.Windows.Forms.TextBox()
        Me.TextBox140z = New System.Windows.Forms.TextBox()
        Me.TextBox141z = New System.Windows.Forms.TextBox()
        Me.TextBox142z = New System.Windows.Forms.TextBox()
        Me.TextBox143z = New System.Windows.Forms.TextBox()
        Me.TextBox144z = New System.Windows.Forms.TextBox()
        Me.TextBox145z = New System.Windows.Forms.TextBox()
        Me.TextBox146z = New System.Windows.Forms.TextBox()
        Me.TextBox147z = New System.Windows.Forms.TextBox()
        Me.TextBox148z = New System.Windows.Forms.TextBox()
        Me.TextBox149z = New System.Windows.Forms.TextBox()
        Me.TextBox150z = New System.Windows.Forms.TextBox()
        Me.TextBox151z = New System.Windows.Forms.TextBox()
        Me.TextBox152z = New System.Windows.Forms.TextBox()
        Me.TextBox153z = New System.Windows.Forms.TextBox()
        Me.TextBox154z = New System.Windows.Forms.TextBox()
        Me.TextBox155z = New System.Windows.Forms.TextBox()
        Me.TextBox156z = New System.Windows.Forms.TextBox()
        Me.TextBox157z = New System.Windows.Forms.TextBox()
        Me.TextBox158z = New System.Windows.Forms.TextBox()
        Me.TextBox159z = New System.Windows.Forms.TextBox()
        Me.TextBox160z = New System.Windows.Forms.TextBox()
        Me.TextBox161z = New System.Windows.Forms.TextBox()
        Me.TextBox162z = New System.Windows.Forms.TextBox()
        Me.TextBox163z = New System.Windows.Forms.TextBox()
        Me.TextBox164z = New System.Windows.Forms.TextBox()
        Me.TextBox165z = New System.Windows.Forms.TextBox()
        Me.TextBox166z = New System.Windows.Forms.TextBox()
        Me.TextBox167z = New System.Windows.Forms.TextBox()
        Me.TextBox168z = New System.Windows.Forms.TextBox()
        Me.TextBox169z = New System.Windows.Forms.TextBox()
        Me.TextBox170z = New System.Windows.Forms.TextBox()
        Me.TextBox171z = New System.Windows.Forms.TextBox()
        Me.TextBox172z = New System.Windows.Forms.TextBox()
        Me.TextBox173z = New System.Windows.Forms.TextBox()
        Me.TextBox174z = New System.Windows.Forms.TextBox()
        Me.TextBox175z = New System.Windows.Forms.TextBox()
        Me.TextBox176z = New System.Windows.Forms.TextBox()
        Me.TextBox177z = New System.Windows.Forms.TextBox()
        Me.TextBox178z = New System.Windows.Forms.TextBox()
        Me.TextBox179z = New System.Windows.Forms.TextBox()
        Me.TextBox180z = New System.Windows.Forms.TextBox()
        Me.TextBox181z = New System.Windows.Forms.TextBox()
        Me.TextBox182z = New System.Windows.Forms.TextBox()
        Me.TextBox183z = New System.Windows.Forms.TextBox()
        Me.TextBox184z = New System.Windows.Forms.TextBox()
        Me.TextBox185z = New System.Windows.Forms.TextBox()
        Me.TextBox186z = New System.Windows.Forms.TextBox()
        Me.TextBox187z = New System.Windows.Forms.TextBox()
        Me.TextBox188z = New System.Windows.Forms.TextBox()
        Me.TextBox189z = New System.Windows.Forms.TextBox()
        Me.TextBox190z = New System.Windows.Forms.TextBox()
        Me.TextBox191z = New System.Windows.Forms.TextBox()
        Me.TextBox192z = New System.Windows.Forms.TextBox()
        Me.TextBox193z = New System.Windows.Forms.TextBox()
        Me.TextBox194z = New System.Windows.Forms.TextBox()
        Me.TextBox195z = New System.Windows.Forms.TextBox()
        Me.TextBox196z = New System.Windows.Forms.TextBox()
        Me.TextBox197z = New System.Windows.Forms.TextBox()
        Me.TextBox198z = New System.Windows.Forms.TextBox()
        Me.Label84z = New System.Windows.Forms.Label()
        Me.Label1z = New System.Windows.Forms.Label()
        Me.Label85z = New System.Windows.Forms.Label()
        Me.Label2z = New System.Windows.Forms.Label()
        Me.Label86z = New System.Windows.Forms.Label()
        Me.Label3z = New System.Windows.Forms.Label()
        Me.Label87z = New System.Windows.Forms.Label()
        Me.Label4z = New System.Windows.Forms.Label()
        Me.Label88z = New System.Windows.Forms.Label()
        Me.Label5z = New System.Windows.Forms.Label()
        Me.Label89z = New System.Windows.Forms.Label()
        Me.Label6z = New System.Windows.Forms.Label()
        Me.Label90z = New System.Windows.Forms.Label()
        Me.Label7z = New System.Windows.Forms.Label()
        Me.Label91z = New System.Windows.Forms.Label()
        Me.Label8z = New System.Windows.Forms.Label()
        Me.Label92z = New System.Windows.Forms.Label()
        Me.Label9z = New System.Windows.Forms.Label()
        Me.Label93z = New System.Windows.Forms.Label()
        Me.Label10z = New System.Windows.Forms.Label()
        Me.Label94z = New System.Windows.Forms.Label()
        Me.Label11z = New System.Windows.Forms.Label()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.TextBox97z = New System.Windows.Forms.TextBox()
        Me.TextBox98z = New System.Windows.Forms.TextBox()
        Me.TextBox99z = New System.Windows.Forms.TextBox()
        Me.TextBox100z = New System.Windows.Forms.TextBox()
        Me.TextBox101z = New System.Windows.Forms.TextBox()
        Me.TextBox102z = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.TextBox1Q = New System.Windows.Forms.TextBox()
        Me.TextBox2Q = New System.Windows.Forms.TextBox()
        Me.TextBox3Q = New System.Windows.Forms.TextBox()
        Me.TextBox4Q = New System.Windows.Forms.TextBox()
        Me.TextBox5Q = New System.Windows.Forms.TextBox()
        Me.TextBox6Q = New System.Windows.Forms.TextBox()
        Me.TextBox7Q = New System.Windows.Forms.TextBox()
        Me.TextBox8Q = New System.Windows.Forms.TextBox()
        Me.TextBox9Q = New System.Windows.Forms.TextBox()
        Me.TextBox10Q = New System.Windows.Forms.TextBox()
        Me.TextBox11Q = New System.Windows.Forms.TextBox()
        Me.TextBox12Q = New System.Windows.Forms.TextBox()
        Me.TextBox13Q = New System.Windows.Forms.TextBox()
        Me.TextBox14Q = New System.Windows.Forms.TextBox()
        Me.TextBox15Q = New System.Windows.Forms.TextBox()
        Me.TextBox16Q = New System.Windows.Forms.TextBox()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.White
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TillWPSSid1ToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(880, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TillWPSSid1ToolStripButton
        '
        Me.TillWPSSid1ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TillWPSSid1ToolStripButton.Name = "TillWPSSid1ToolStripButton"
        Me.TillWPSSid1ToolStripButton.Size = New System.Drawing.Size(88, 22)
        Me.TillWPSSid1ToolStripButton.Text = "Till WPS sid 1"
        '
        'Label12z
        '
        Me.Label12z.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12z.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12z.Location = New System.Drawing.Point(10, 35)
        Me.Label12z.Name = "Label12z"
        Me.Label12z.Size = New System.Drawing.Size(425, 50)
        Me.Label12z.TabIndex = 1
        Me.Label12z.Text = "Svetsinstruktioner"
        Me.Label12z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(435, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 25)
        Me.Label1.TabIndex = 2
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(491, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 25)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Nr"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(516, 35)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(209, 25)
        Me.Label10.TabIndex = 4
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(435, 60)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(145, 25)
        Me.Label11.TabIndex = 5
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(580, 60)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(95, 25)
        Me.Label12.TabIndex = 6
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15z
        '
        Me.Label15z.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15z.Location = New System.Drawing.Point(675, 60)
        Me.Label15z.Name = "Label15z"
        Me.Label15z.Size = New System.Drawing.Size(50, 25)
        Me.Label15z.TabIndex = 7
        Me.Label15z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBox1z)
        Me.Panel1.Controls.Add(Me.TextBox2z)
        Me.Panel1.Controls.Add(Me.TextBox3z)
        Me.Panel1.Controls.Add(Me.TextBox4z)
        Me.Panel1.Controls.Add(Me.TextBox5z)
        Me.Panel1.Controls.Add(Me.TextBox6z)
        Me.Panel1.Controls.Add(Me.TextBox7z)
        Me.Panel1.Controls.Add(Me.TextBox8z)
        Me.Panel1.Controls.Add(Me.TextBox9z)
        Me.Panel1.Controls.Add(Me.TextBox10z)
        Me.Panel1.Controls.Add(Me.TextBox11z)
        Me.Panel1.Controls.Add(Me.TextBox12z)
        Me.Panel1.Controls.Add(Me.TextBox13z)
        Me.Panel1.Controls.Add(Me.TextBox14z)
        Me.Panel1.Controls.Add(Me.TextBox15z)
        Me.Panel1.Controls.Add(Me.TextBox16z)
        Me.Panel1.Controls.Add(Me.TextBox17z)
        Me.Panel1.Controls.Add(Me.TextBox18z)
        Me.Panel1.Controls.Add(Me.TextBox19z)
        Me.Panel1.Controls.Add(Me.TextBox20z)
        Me.Panel1.Controls.Add(Me.TextBox21z)
        Me.Panel1.Controls.Add(Me.TextBox22z)
        Me.Panel1.Controls.Add(Me.TextBox23z)
        Me.Panel1.Controls.Add(Me.TextBox24z)
        Me.Panel1.Controls.Add(Me.TextBox25z)
        Me.Panel1.Controls.Add(Me.TextBox26z)
        Me.Panel1.Controls.Add(Me.TextBox27z)
        Me.Panel1.Controls.Add(Me.TextBox28z)
        Me.Panel1.Controls.Add(Me.TextBox29z)
        Me.Panel1.Controls.Add(Me.TextBox30z)
        Me.Panel1.Controls.Add(Me.TextBox31z)
        Me.Panel1.Controls.Add(Me.TextBox32z)
        Me.Panel1.Controls.Add(Me.TextBox33z)
        Me.Panel1.Controls.Add(Me.TextBox34z)
        Me.Panel1.Controls.Add(Me.TextBox35z)
        Me.Panel1.Controls.Add(Me.TextBox36z)
        Me.Panel1.Controls.Add(Me.TextBox37z)
        Me.Panel1.Controls.Add(Me.TextBox38z)
        Me.Panel1.Controls.Add(Me.TextBox39z)
        Me.Panel1.Controls.Add(Me.TextBox40z)
        Me.Panel1.Controls.Add(Me.TextBox41z)
        Me.Panel1.Controls.Add(Me.TextBox42z)
        Me.Panel1.Controls.Add(Me.TextBox43z)
        Me.Panel1.Controls.Add(Me.TextBox44z)
        Me.Panel1.Controls.Add(Me.TextBox45z)
        Me.Panel1.Controls.Add(Me.TextBox46z)
        Me.Panel1.Controls.Add(Me.TextBox47z)
        Me.Panel1.Controls.Add(Me.TextBox48z)
        Me.Panel1.Controls.Add(Me.TextBox49z)
        Me.Panel1.Controls.Add(Me.TextBox50z)
        Me.Panel1.Controls.Add(Me.TextBox51z)
        Me.Panel1.Controls.Add(Me.TextBox52z)
        Me.Panel1.Controls.Add(Me.TextBox53z)
        Me.Panel1.Controls.Add(Me.TextBox54z)
        Me.Panel1.Controls.Add(Me.TextBox55z)
        Me.Panel1.Controls.Add(Me.TextBox56z)
        Me.Panel1.Controls.Add(Me.TextBox57z)
        Me.Panel1.Controls.Add(Me.TextBox58z)
        Me.Panel1.Controls.Add(Me.TextBox59z)
        Me.Panel1.Controls.Add(Me.TextBox60z)
        Me.Panel1.Controls.Add(Me.TextBox61z)
        Me.Panel1.Controls.Add(Me.TextBox62z)
        Me.Panel1.Controls.Add(Me.TextBox63z)
        Me.Panel1.Controls.Add(Me.TextBox64z)
        Me.Panel1.Controls.Add(Me.TextBox65z)
        Me.Panel1.Controls.Add(Me.TextBox66z)
        Me.Panel1.Controls.Add(Me.TextBox67z)
        Me.Panel1.Controls.Add(Me.TextBox68z)
        Me.Panel1.Controls.Add(Me.TextBox69z)
        Me.Panel1.Controls.Add(Me.TextBox70z)
        Me.Panel1.Controls.Add(Me.TextBox71z)
        Me.Panel1.Controls.Add(Me.TextBox72z)
        Me.Panel1.Controls.Add(Me.TextBox73z)
        Me.Panel1.Controls.Add(Me.TextBox74z)
        Me.Panel1.Controls.Add(Me.TextBox75z)
        Me.Panel1.Controls.Add(Me.TextBox76z)
        Me.Panel1.Controls.Add(Me.TextBox77z)
        Me.Panel1.Controls.Add(Me.TextBox78z)
        Me.Panel1.Controls.Add(Me.TextBox79z)
        Me.Panel1.Controls.Add(Me.TextBox80z)
        Me.Panel1.Controls.Add(Me.TextBox81z)
        Me.Panel1.Controls.Add(Me.TextBox82z)
        Me.Panel1.Controls.Add(Me.TextBox83z)
        Me.Panel1.Controls.Add(Me.TextBox84z)
        Me.Panel1.Controls.Add(Me.TextBox85z)
        Me.Panel1.Controls.Add(Me.TextBox86z)
        Me.Panel1.Controls.Add(Me.TextBox87z)
        Me.Panel1.Controls.Add(Me.TextBox88z)
        Me.Panel1.Controls.Add(Me.TextBox89z)
        Me.Panel1.Controls.Add(Me.TextBox90z)
        Me.Panel1.Controls.Add(Me.TextBox91z)
        Me.Panel1.Controls.Add(Me.TextBox92z)
        Me.Panel1.Controls.Add(Me.TextBox93z)
        Me.Panel1.Controls.Add(Me.TextBox94z)
        Me.Panel1.Controls.Add(Me.TextBox95z)
        Me.Panel1.Controls.Add(Me.TextBox96z)
        Me.Panel1.Controls.Add(Me.TextBox103z)
        Me.Panel1.Controls.Add(Me.TextBox104z)
        Me.Panel1.Controls.Add(Me.TextBox105z)
        Me.Panel1.Controls.Add(Me.TextBox106z)
        Me.Panel1.Controls.Add(Me.TextBox107z)
        Me.Panel1.Controls.Add(Me.TextBox108z)
        Me.Panel1.Controls.Add(Me.TextBox109z)
        Me.Panel1.Controls.Add(Me.TextBox110z)
        Me.Panel1.Controls.Add(Me.TextBox111z)
        Me.Panel1.Controls.Add(Me.TextBox112z)
        Me.Panel1.Controls.Add(Me.TextBox113z)
        Me.Panel1.Controls.Add(Me.TextBox114z)
        Me.Panel1.Controls.Add(Me.TextBox115z)
        Me.Panel1.Controls.Add(Me.TextBox116z)
        Me.Panel1.Controls.Add(Me.TextBox117z)
        Me.Panel1.Controls.Add(Me.TextBox118z)
        Me.Panel1.Controls.Add(Me.TextBox119z)
        Me.Panel1.Controls.Add(Me.TextBox120z)
        Me.Panel1.Controls.Add(Me.TextBox121z)
        Me.Panel1.Controls.Add(Me.TextBox122z)
        Me.Panel1.Controls.Add(Me.TextBox123z)
        Me.Panel1.Controls.Add(Me.TextBox124z)
        Me.Panel1.Controls.Add(Me.TextBox125z)
        Me.Panel1.Controls.Add(Me.TextBox126z)
        Me.Panel1.Controls.Add(Me.TextBox127z)
        Me.Panel1.Controls.Add(Me.TextBox128z)
        Me.Panel1.Controls.Add(Me.TextBox129z)
        Me.Panel1.Controls.Add(Me.TextBox130z)
        Me.Panel1.Controls.Add(Me.TextBox131z)
        Me.Panel1.Controls.Add(Me.TextBox132z)
        Me.Panel1.Controls.Add(Me.TextBox133z)
        Me.Panel1.Controls.Add(Me.TextBox134z)
        Me.Panel1.Controls.Add(Me.TextBox135z)
        Me.Panel1.Controls.Add(Me.TextBox136z)
        Me.Panel1.Controls.Add(Me.TextBox137z)
        Me.Panel1.Controls.Add(Me.TextBox138z)
        Me.Panel1.Controls.Add(Me.TextBox139z)
        Me.Panel1.Controls.Add(Me.TextBox140z)
        Me.Panel1.Controls.Add(Me.TextBox141z)
        Me.Panel1.Controls.Add(Me.TextBox142z)
        Me.Panel1.Controls.Add(Me.TextBox143z)
        Me.Panel1.Controls.Add(Me.TextBox144z)
        Me.Panel1.Controls.Add(Me.TextBox145z)
        Me.Panel1.Controls.Add(Me.TextBox146z)
        Me.Panel1.Controls.Add(Me.TextBox147z)
        Me.Panel1.Controls.Add(Me.TextBox148z)
        Me.Panel1.Controls.Add(Me.TextBox149z)
        Me.Panel1.Controls.Add(Me.TextBox150z)
        Me.Panel1.Controls.Add(Me.TextBox151z)
        Me.Panel1.Controls.Add(Me.TextBox152z)
        Me.Panel1.Controls.Add(Me.TextBox153z)
        Me.Panel1.Controls.Add(Me.TextBox154z)
        Me.Panel1.Controls.Add(Me.TextBox155z)
        Me.Panel1.Controls.Add(Me.TextBox156z)
        Me.Panel1.Controls.Add(Me.TextBox157z)
        Me.Panel1.Controls.Add(Me.TextBox158z)
        Me.Panel1.Controls.Add(Me.TextBox159z)
        Me.Panel1.Controls.Add(Me.TextBox160z)
        Me.Panel1.Controls.Add(Me.TextBox161z)
        Me.Panel1.Controls.Add(Me.TextBox162z)
        Me.Panel1.Controls.Add(Me.TextBox163z)
        Me.Panel1.Controls.Add(Me.TextBox164z)
        Me.Panel1.Controls.Add(Me.TextBox165z)
        Me.Panel1.Controls.Add(Me.TextBox166z)
        Me.Panel1.Controls.Add(Me.TextBox167z)
        Me.Panel1.Controls.Add(Me.TextBox168z)
        Me.Panel1.Controls.Add(Me.TextBox169z)
        Me.Panel1.Controls.Add(Me.TextBox170z)
        Me.Panel1.Controls.Add(Me.TextBox171z)
        Me.Panel1.Controls.Add(Me.TextBox172z)
        Me.Panel1.Controls.Add(Me.TextBox173z)
        Me.Panel1.Controls.Add(Me.TextBox174z)
        Me.Panel1.Controls.Add(Me.TextBox175z)
        Me.Panel1.Controls.Add(Me.TextBox176z)
        Me.Panel1.Controls.Add(Me.TextBox177z)
        Me.Panel1.Controls.Add(Me.TextBox178z)
        Me.Panel1.Controls.Add(Me.TextBox179z)
        Me.Panel1.Controls.Add(Me.TextBox180z)
        Me.Panel1.Controls.Add(Me.TextBox181z)
        Me.Panel1.Controls.Add(Me.TextBox182z)
        Me.Panel1.Controls.Add(Me.TextBox183z)
        Me.Panel1.Controls.Add(Me.TextBox184z)
        Me.Panel1.Controls.Add(Me.TextBox185z)
        Me.Panel1.Controls.Add(Me.TextBox186z)
        Me.Panel1.Controls.Add(Me.TextBox187z)
        Me.Panel1.Controls.Add(Me.TextBox188z)
        Me.Panel1.Controls.Add(Me.TextBox189z)
        Me.Panel1.Controls.Add(Me.TextBox190z)
        Me.Panel1.Controls.Add(Me.TextBox191z)
        Me.Panel1.Controls.Add(Me.TextBox192z)
        Me.Panel1.Controls.Add(Me.TextBox193z)
        Me.Panel1.Controls.Add(Me.TextBox194z)
        Me.Panel1.Controls.Add(Me.TextBox195z)
        Me.Panel1.Controls.Add(Me.TextBox196z)
        Me.Panel1.Controls.Add(Me.TextBox197z)
        Me.Panel1.Controls.Add(Me.TextBox198z)
        Me.Panel1.Controls.Add(Me.Label84z)
        Me.Panel1.Controls.Add(Me.Label1z)
        Me.Panel1.Controls.Add(Me.Label85z)
        Me.Panel1.Controls.Add(Me.Label2z)
        Me.Panel1.Controls.Add(Me.Label86z)
        Me.Panel1.Controls.Add(Me.Label3z)
        Me.Panel1.Controls.Add(Me.Label87z)
        Me.Panel1.Controls.Add(Me.Label4z)
        Me.Panel1.Controls.Add(Me.Label88z)
        Me.Panel1.Controls.Add(Me.Label5z)
        Me.Panel1.Controls.Add(Me.Label89z)
        Me.Panel1.Controls.Add(Me.Label6z)
        Me.Panel1.Controls.Add(Me.Label90z)
        Me.Panel1.Controls.Add(Me.Label7z)
        Me.Panel1.Controls.Add(Me.Label91z)
        Me.Panel1.Controls.Add(Me.Label8z)
        Me.Panel1.Controls.Add(Me.Label92z)
        Me.Panel1.Controls.Add(Me.Label9z)
        Me.Panel1.Controls.Add(Me.Label93z)
        Me.Panel1.Controls.Add(Me.Label10z)
        Me.Panel1.Controls.Add(Me.Label94z)
        Me.Panel1.Controls.Add(Me.Label11z)
        Me.Panel1.Location = New System.Drawing.Point(10, 95)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(715, 275)
        Me.Panel1.TabIndex = 8
        '
        'TextBox1z
        '
        Me.TextBox1z.Location = New System.Drawing.Point(0, 35)
        Me.TextBox1z.Name = "TextBox1z"
        Me.TextBox1z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox1z.TabIndex = 0
        Me.TextBox1z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2z
        '
        Me.TextBox2z.Location = New System.Drawing.Point(55, 35)
        Me.TextBox2z.Name = "TextBox2z"
        Me.TextBox2z.Size = New System.Drawing.Size(25, 20)
        Me.TextBox2z.TabIndex = 1
        Me.TextBox2z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3z
        '
        Me.TextBox3z.Location = New System.Drawing.Point(80, 35)
        Me.TextBox3z.Name = "TextBox3z"
        Me.TextBox3z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox3z.TabIndex = 2
        Me.TextBox3z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4z
        '
        Me.TextBox4z.Location = New System.Drawing.Point(125, 35)
        Me.TextBox4z.Name = "TextBox4z"
        Me.TextBox4z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox4z.TabIndex = 3
        Me.TextBox4z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5z
        '
        Me.TextBox5z.Location = New System.Drawing.Point(170, 35)
        Me.TextBox5z.Name = "TextBox5z"
        Me.TextBox5z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox5z.TabIndex = 4
        Me.TextBox5z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6z
        '
        Me.TextBox6z.Location = New System.Drawing.Point(210, 35)
        Me.TextBox6z.Name = "TextBox6z"
        Me.TextBox6z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox6z.TabIndex = 5
        Me.TextBox6z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7z
        '
        Me.TextBox7z.Location = New System.Drawing.Point(250, 35)
        Me.TextBox7z.Name = "TextBox7z"
        Me.TextBox7z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox7z.TabIndex = 6
        Me.TextBox7z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8z
        '
        Me.TextBox8z.Location = New System.Drawing.Point(295, 35)
        Me.TextBox8z.Name = "TextBox8z"
        Me.TextBox8z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox8z.TabIndex = 7
        Me.TextBox8z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9z
        '
        Me.TextBox9z.Location = New System.Drawing.Point(340, 35)
        Me.TextBox9z.Name = "TextBox9z"
        Me.TextBox9z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox9z.TabIndex = 8
        Me.TextBox9z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10z
        '
        Me.TextBox10z.Location = New System.Drawing.Point(385, 35)
        Me.TextBox10z.Name = "TextBox10z"
        Me.TextBox10z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox10z.TabIndex = 9
        Me.TextBox10z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11z
        '
        Me.TextBox11z.Location = New System.Drawing.Point(430, 35)
        Me.TextBox11z.Name = "TextBox11z"
        Me.TextBox11z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox11z.TabIndex = 10
        Me.TextBox11z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12z
        '
        Me.TextBox12z.Location = New System.Drawing.Point(485, 35)
        Me.TextBox12z.Name = "TextBox12z"
        Me.TextBox12z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox12z.TabIndex = 11
        Me.TextBox12z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13z
        '
        Me.TextBox13z.Location = New System.Drawing.Point(535, 35)
        Me.TextBox13z.Name = "TextBox13z"
        Me.TextBox13z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox13z.TabIndex = 12
        Me.TextBox13z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14z
        '
        Me.TextBox14z.Location = New System.Drawing.Point(585, 35)
        Me.TextBox14z.Name = "TextBox14z"
        Me.TextBox14z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox14z.TabIndex = 13
        Me.TextBox14z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15z
        '
        Me.TextBox15z.Location = New System.Drawing.Point(625, 35)
        Me.TextBox15z.Name = "TextBox15z"
        Me.TextBox15z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox15z.TabIndex = 14
        Me.TextBox15z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16z
        '
        Me.TextBox16z.Location = New System.Drawing.Point(670, 35)
        Me.TextBox16z.Name = "TextBox16z"
        Me.TextBox16z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox16z.TabIndex = 15
        Me.TextBox16z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17z
        '
        Me.TextBox17z.Location = New System.Drawing.Point(0, 55)
        Me.TextBox17z.Name = "TextBox17z"
        Me.TextBox17z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox17z.TabIndex = 16
        Me.TextBox17z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18z
        '
        Me.TextBox18z.Location = New System.Drawing.Point(55, 55)
        Me.TextBox18z.Name = "TextBox18z"
        Me.TextBox18z.Size = New System.Drawing.Size(25, 20)
        Me.TextBox18z.TabIndex = 17
        Me.TextBox18z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19z
        '
        Me.TextBox19z.Location = New System.Drawing.Point(80, 55)
        Me.TextBox19z.Name = "TextBox19z"
        Me.TextBox19z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox19z.TabIndex = 18
        Me.TextBox19z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20z
        '
        Me.TextBox20z.Location = New System.Drawing.Point(125, 55)
        Me.TextBox20z.Name = "TextBox20z"
        Me.TextBox20z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox20z.TabIndex = 19
        Me.TextBox20z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21z
        '
        Me.TextBox21z.Location = New System.Drawing.Point(170, 55)
        Me.TextBox21z.Name = "TextBox21z"
        Me.TextBox21z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox21z.TabIndex = 20
        Me.TextBox21z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22z
        '
        Me.TextBox22z.Location = New System.Drawing.Point(210, 55)
        Me.TextBox22z.Name = "TextBox22z"
        Me.TextBox22z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox22z.TabIndex = 21
        Me.TextBox22z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23z
        '
        Me.TextBox23z.Location = New System.Drawing.Point(250, 55)
        Me.TextBox23z.Name = "TextBox23z"
        Me.TextBox23z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox23z.TabIndex = 22
        Me.TextBox23z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24z
        '
        Me.TextBox24z.Location = New System.Drawing.Point(295, 55)
        Me.TextBox24z.Name = "TextBox24z"
        Me.TextBox24z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox24z.TabIndex = 23
        Me.TextBox24z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25z
        '
        Me.TextBox25z.Location = New System.Drawing.Point(340, 55)
        Me.TextBox25z.Name = "TextBox25z"
        Me.TextBox25z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox25z.TabIndex = 24
        Me.TextBox25z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox26z
        '
        Me.TextBox26z.Location = New System.Drawing.Point(385, 55)
        Me.TextBox26z.Name = "TextBox26z"
        Me.TextBox26z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox26z.TabIndex = 25
        Me.TextBox26z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27z
        '
        Me.TextBox27z.Location = New System.Drawing.Point(430, 55)
        Me.TextBox27z.Name = "TextBox27z"
        Me.TextBox27z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox27z.TabIndex = 26
        Me.TextBox27z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox28z
        '
        Me.TextBox28z.Location = New System.Drawing.Point(485, 55)
        Me.TextBox28z.Name = "TextBox28z"
        Me.TextBox28z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox28z.TabIndex = 27
        Me.TextBox28z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox29z
        '
        Me.TextBox29z.Location = New System.Drawing.Point(535, 55)
        Me.TextBox29z.Name = "TextBox29z"
        Me.TextBox29z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox29z.TabIndex = 28
        Me.TextBox29z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30z
        '
        Me.TextBox30z.Location = New System.Drawing.Point(585, 55)
        Me.TextBox30z.Name = "TextBox30z"
        Me.TextBox30z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox30z.TabIndex = 29
        Me.TextBox30z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31z
        '
        Me.TextBox31z.Location = New System.Drawing.Point(625, 55)
        Me.TextBox31z.Name = "TextBox31z"
        Me.TextBox31z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox31z.TabIndex = 30
        Me.TextBox31z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32z
        '
        Me.TextBox32z.Location = New System.Drawing.Point(670, 55)
        Me.TextBox32z.Name = "TextBox32z"
        Me.TextBox32z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox32z.TabIndex = 31
        Me.TextBox32z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox33z
        '
        Me.TextBox33z.Location = New System.Drawing.Point(0, 75)
        Me.TextBox33z.Name = "TextBox33z"
        Me.TextBox33z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox33z.TabIndex = 32
        Me.TextBox33z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34z
        '
        Me.TextBox34z.Location = New System.Drawing.Point(55, 75)
        Me.TextBox34z.Name = "TextBox34z"
        Me.TextBox34z.Size = New System.Drawing.Size(25, 20)
        Me.TextBox34z.TabIndex = 33
        Me.TextBox34z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35z
        '
        Me.TextBox35z.Location = New System.Drawing.Point(80, 75)
        Me.TextBox35z.Name = "TextBox35z"
        Me.TextBox35z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox35z.TabIndex = 34
        Me.TextBox35z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36z
        '
        Me.TextBox36z.Location = New System.Drawing.Point(125, 75)
        Me.TextBox36z.Name = "TextBox36z"
        Me.TextBox36z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox36z.TabIndex = 35
        Me.TextBox36z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37z
        '
        Me.TextBox37z.Location = New System.Drawing.Point(170, 75)
        Me.TextBox37z.Name = "TextBox37z"
        Me.TextBox37z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox37z.TabIndex = 36
        Me.TextBox37z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox38z
        '
        Me.TextBox38z.Location = New System.Drawing.Point(210, 75)
        Me.TextBox38z.Name = "TextBox38z"
        Me.TextBox38z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox38z.TabIndex = 37
        Me.TextBox38z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox39z
        '
        Me.TextBox39z.Location = New System.Drawing.Point(250, 75)
        Me.TextBox39z.Name = "TextBox39z"
        Me.TextBox39z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox39z.TabIndex = 38
        Me.TextBox39z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox40z
        '
        Me.TextBox40z.Location = New System.Drawing.Point(295, 75)
        Me.TextBox40z.Name = "TextBox40z"
        Me.TextBox40z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox40z.TabIndex = 39
        Me.TextBox40z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox41z
        '
        Me.TextBox41z.Location = New System.Drawing.Point(340, 75)
        Me.TextBox41z.Name = "TextBox41z"
        Me.TextBox41z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox41z.TabIndex = 40
        Me.TextBox41z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox42z
        '
        Me.TextBox42z.Location = New System.Drawing.Point(385, 75)
        Me.TextBox42z.Name = "TextBox42z"
        Me.TextBox42z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox42z.TabIndex = 41
        Me.TextBox42z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox43z
        '
        Me.TextBox43z.Location = New System.Drawing.Point(430, 75)
        Me.TextBox43z.Name = "TextBox43z"
        Me.TextBox43z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox43z.TabIndex = 42
        Me.TextBox43z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox44z
        '
        Me.TextBox44z.Location = New System.Drawing.Point(485, 75)
        Me.TextBox44z.Name = "TextBox44z"
        Me.TextBox44z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox44z.TabIndex = 43
        Me.TextBox44z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox45z
        '
        Me.TextBox45z.Location = New System.Drawing.Point(535, 75)
        Me.TextBox45z.Name = "TextBox45z"
        Me.TextBox45z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox45z.TabIndex = 44
        Me.TextBox45z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox46z
        '
        Me.TextBox46z.Location = New System.Drawing.Point(585, 75)
        Me.TextBox46z.Name = "TextBox46z"
        Me.TextBox46z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox46z.TabIndex = 45
        Me.TextBox46z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox47z
        '
        Me.TextBox47z.Location = New System.Drawing.Point(625, 75)
        Me.TextBox47z.Name = "TextBox47z"
        Me.TextBox47z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox47z.TabIndex = 46
        Me.TextBox47z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox48z
        '
        Me.TextBox48z.Location = New System.Drawing.Point(670, 75)
        Me.TextBox48z.Name = "TextBox48z"
        Me.TextBox48z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox48z.TabIndex = 47
        Me.TextBox48z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox49z
        '
        Me.TextBox49z.Location = New System.Drawing.Point(0, 95)
        Me.TextBox49z.Name = "TextBox49z"
        Me.TextBox49z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox49z.TabIndex = 48
        Me.TextBox49z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox50z
        '
        Me.TextBox50z.Location = New System.Drawing.Point(55, 95)
        Me.TextBox50z.Name = "TextBox50z"
        Me.TextBox50z.Size = New System.Drawing.Size(25, 20)
        Me.TextBox50z.TabIndex = 49
        Me.TextBox50z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox51z
        '
        Me.TextBox51z.Location = New System.Drawing.Point(80, 95)
        Me.TextBox51z.Name = "TextBox51z"
        Me.TextBox51z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox51z.TabIndex = 50
        Me.TextBox51z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox52z
        '
        Me.TextBox52z.Location = New System.Drawing.Point(125, 95)
        Me.TextBox52z.Name = "TextBox52z"
        Me.TextBox52z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox52z.TabIndex = 51
        Me.TextBox52z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox53z
        '
        Me.TextBox53z.Location = New System.Drawing.Point(170, 95)
        Me.TextBox53z.Name = "TextBox53z"
        Me.TextBox53z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox53z.TabIndex = 52
        Me.TextBox53z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox54z
        '
        Me.TextBox54z.Location = New System.Drawing.Point(210, 95)
        Me.TextBox54z.Name = "TextBox54z"
        Me.TextBox54z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox54z.TabIndex = 53
        Me.TextBox54z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox55z
        '
        Me.TextBox55z.Location = New System.Drawing.Point(250, 95)
        Me.TextBox55z.Name = "TextBox55z"
        Me.TextBox55z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox55z.TabIndex = 54
        Me.TextBox55z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox56z
        '
        Me.TextBox56z.Location = New System.Drawing.Point(295, 95)
        Me.TextBox56z.Name = "TextBox56z"
        Me.TextBox56z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox56z.TabIndex = 55
        Me.TextBox56z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox57z
        '
        Me.TextBox57z.Location = New System.Drawing.Point(340, 95)
        Me.TextBox57z.Name = "TextBox57z"
        Me.TextBox57z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox57z.TabIndex = 56
        Me.TextBox57z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox58z
        '
        Me.TextBox58z.Location = New System.Drawing.Point(385, 95)
        Me.TextBox58z.Name = "TextBox58z"
        Me.TextBox58z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox58z.TabIndex = 57
        Me.TextBox58z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox59z
        '
        Me.TextBox59z.Location = New System.Drawing.Point(430, 95)
        Me.TextBox59z.Name = "TextBox59z"
        Me.TextBox59z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox59z.TabIndex = 58
        Me.TextBox59z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox60z
        '
        Me.TextBox60z.Location = New System.Drawing.Point(485, 95)
        Me.TextBox60z.Name = "TextBox60z"
        Me.TextBox60z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox60z.TabIndex = 59
        Me.TextBox60z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox61z
        '
        Me.TextBox61z.Location = New System.Drawing.Point(535, 95)
        Me.TextBox61z.Name = "TextBox61z"
        Me.TextBox61z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox61z.TabIndex = 60
        Me.TextBox61z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox62z
        '
        Me.TextBox62z.Location = New System.Drawing.Point(585, 95)
        Me.TextBox62z.Name = "TextBox62z"
        Me.TextBox62z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox62z.TabIndex = 61
        Me.TextBox62z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox63z
        '
        Me.TextBox63z.Location = New System.Drawing.Point(625, 95)
        Me.TextBox63z.Name = "TextBox63z"
        Me.TextBox63z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox63z.TabIndex = 62
        Me.TextBox63z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox64z
        '
        Me.TextBox64z.Location = New System.Drawing.Point(670, 95)
        Me.TextBox64z.Name = "TextBox64z"
        Me.TextBox64z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox64z.TabIndex = 63
        Me.TextBox64z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox65z
        '
        Me.TextBox65z.Location = New System.Drawing.Point(0, 115)
        Me.TextBox65z.Name = "TextBox65z"
        Me.TextBox65z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox65z.TabIndex = 64
        Me.TextBox65z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox66z
        '
        Me.TextBox66z.Location = New System.Drawing.Point(55, 115)
        Me.TextBox66z.Name = "TextBox66z"
        Me.TextBox66z.Size = New System.Drawing.Size(25, 20)
        Me.TextBox66z.TabIndex = 65
        Me.TextBox66z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox67z
        '
        Me.TextBox67z.Location = New System.Drawing.Point(80, 115)
        Me.TextBox67z.Name = "TextBox67z"
        Me.TextBox67z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox67z.TabIndex = 66
        Me.TextBox67z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox68z
        '
        Me.TextBox68z.Location = New System.Drawing.Point(125, 115)
        Me.TextBox68z.Name = "TextBox68z"
        Me.TextBox68z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox68z.TabIndex = 67
        Me.TextBox68z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox69z
        '
        Me.TextBox69z.Location = New System.Drawing.Point(170, 115)
        Me.TextBox69z.Name = "TextBox69z"
        Me.TextBox69z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox69z.TabIndex = 68
        Me.TextBox69z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox70z
        '
        Me.TextBox70z.Location = New System.Drawing.Point(210, 115)
        Me.TextBox70z.Name = "TextBox70z"
        Me.TextBox70z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox70z.TabIndex = 69
        Me.TextBox70z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox71z
        '
        Me.TextBox71z.Location = New System.Drawing.Point(250, 115)
        Me.TextBox71z.Name = "TextBox71z"
        Me.TextBox71z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox71z.TabIndex = 70
        Me.TextBox71z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox72z
        '
        Me.TextBox72z.Location = New System.Drawing.Point(295, 115)
        Me.TextBox72z.Name = "TextBox72z"
        Me.TextBox72z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox72z.TabIndex = 71
        Me.TextBox72z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox73z
        '
        Me.TextBox73z.Location = New System.Drawing.Point(340, 115)
        Me.TextBox73z.Name = "TextBox73z"
        Me.TextBox73z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox73z.TabIndex = 72
        Me.TextBox73z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox74z
        '
        Me.TextBox74z.Location = New System.Drawing.Point(385, 115)
        Me.TextBox74z.Name = "TextBox74z"
        Me.TextBox74z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox74z.TabIndex = 73
        Me.TextBox74z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox75z
        '
        Me.TextBox75z.Location = New System.Drawing.Point(430, 115)
        Me.TextBox75z.Name = "TextBox75z"
        Me.TextBox75z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox75z.TabIndex = 74
        Me.TextBox75z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox76z
        '
        Me.TextBox76z.Location = New System.Drawing.Point(485, 115)
        Me.TextBox76z.Name = "TextBox76z"
        Me.TextBox76z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox76z.TabIndex = 75
        Me.TextBox76z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox77z
        '
        Me.TextBox77z.Location = New System.Drawing.Point(535, 115)
        Me.TextBox77z.Name = "TextBox77z"
        Me.TextBox77z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox77z.TabIndex = 76
        Me.TextBox77z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox78z
        '
        Me.TextBox78z.Location = New System.Drawing.Point(585, 115)
        Me.TextBox78z.Name = "TextBox78z"
        Me.TextBox78z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox78z.TabIndex = 77
        Me.TextBox78z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox79z
        '
        Me.TextBox79z.Location = New System.Drawing.Point(625, 115)
        Me.TextBox79z.Name = "TextBox79z"
        Me.TextBox79z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox79z.TabIndex = 78
        Me.TextBox79z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox80z
        '
        Me.TextBox80z.Location = New System.Drawing.Point(670, 115)
        Me.TextBox80z.Name = "TextBox80z"
        Me.TextBox80z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox80z.TabIndex = 79
        Me.TextBox80z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox81z
        '
        Me.TextBox81z.Location = New System.Drawing.Point(0, 135)
        Me.TextBox81z.Name = "TextBox81z"
        Me.TextBox81z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox81z.TabIndex = 80
        Me.TextBox81z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox82z
        '
        Me.TextBox82z.Location = New System.Drawing.Point(55, 135)
        Me.TextBox82z.Name = "TextBox82z"
        Me.TextBox82z.Size = New System.Drawing.Size(25, 20)
        Me.TextBox82z.TabIndex = 81
        Me.TextBox82z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox83z
        '
        Me.TextBox83z.Location = New System.Drawing.Point(80, 135)
        Me.TextBox83z.Name = "TextBox83z"
        Me.TextBox83z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox83z.TabIndex = 82
        Me.TextBox83z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox84z
        '
        Me.TextBox84z.Location = New System.Drawing.Point(125, 135)
        Me.TextBox84z.Name = "TextBox84z"
        Me.TextBox84z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox84z.TabIndex = 83
        Me.TextBox84z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox85z
        '
        Me.TextBox85z.Location = New System.Drawing.Point(170, 135)
        Me.TextBox85z.Name = "TextBox85z"
        Me.TextBox85z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox85z.TabIndex = 84
        Me.TextBox85z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox86z
        '
        Me.TextBox86z.Location = New System.Drawing.Point(210, 135)
        Me.TextBox86z.Name = "TextBox86z"
        Me.TextBox86z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox86z.TabIndex = 85
        Me.TextBox86z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox87z
        '
        Me.TextBox87z.Location = New System.Drawing.Point(250, 135)
        Me.TextBox87z.Name = "TextBox87z"
        Me.TextBox87z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox87z.TabIndex = 86
        Me.TextBox87z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox88z
        '
        Me.TextBox88z.Location = New System.Drawing.Point(295, 135)
        Me.TextBox88z.Name = "TextBox88z"
        Me.TextBox88z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox88z.TabIndex = 87
        Me.TextBox88z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox89z
        '
        Me.TextBox89z.Location = New System.Drawing.Point(340, 135)
        Me.TextBox89z.Name = "TextBox89z"
        Me.TextBox89z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox89z.TabIndex = 88
        Me.TextBox89z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox90z
        '
        Me.TextBox90z.Location = New System.Drawing.Point(385, 135)
        Me.TextBox90z.Name = "TextBox90z"
        Me.TextBox90z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox90z.TabIndex = 89
        Me.TextBox90z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox91z
        '
        Me.TextBox91z.Location = New System.Drawing.Point(430, 135)
        Me.TextBox91z.Name = "TextBox91z"
        Me.TextBox91z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox91z.TabIndex = 90
        Me.TextBox91z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox92z
        '
        Me.TextBox92z.Location = New System.Drawing.Point(485, 135)
        Me.TextBox92z.Name = "TextBox92z"
        Me.TextBox92z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox92z.TabIndex = 91
        Me.TextBox92z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox93z
        '
        Me.TextBox93z.Location = New System.Drawing.Point(535, 135)
        Me.TextBox93z.Name = "TextBox93z"
        Me.TextBox93z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox93z.TabIndex = 92
        Me.TextBox93z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox94z
        '
        Me.TextBox94z.Location = New System.Drawing.Point(585, 135)
        Me.TextBox94z.Name = "TextBox94z"
        Me.TextBox94z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox94z.TabIndex = 93
        Me.TextBox94z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox95z
        '
        Me.TextBox95z.Location = New System.Drawing.Point(625, 135)
        Me.TextBox95z.Name = "TextBox95z"
        Me.TextBox95z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox95z.TabIndex = 94
        Me.TextBox95z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox96z
        '
        Me.TextBox96z.Location = New System.Drawing.Point(670, 135)
        Me.TextBox96z.Name = "TextBox96z"
        Me.TextBox96z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox96z.TabIndex = 95
        Me.TextBox96z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox103z
        '
        Me.TextBox103z.Location = New System.Drawing.Point(0, 155)
        Me.TextBox103z.Name = "TextBox103z"
        Me.TextBox103z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox103z.TabIndex = 96
        Me.TextBox103z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox104z
        '
        Me.TextBox104z.Location = New System.Drawing.Point(55, 155)
        Me.TextBox104z.Name = "TextBox104z"
        Me.TextBox104z.Size = New System.Drawing.Size(25, 20)
        Me.TextBox104z.TabIndex = 97
        Me.TextBox104z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox105z
        '
        Me.TextBox105z.Location = New System.Drawing.Point(80, 155)
        Me.TextBox105z.Name = "TextBox105z"
        Me.TextBox105z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox105z.TabIndex = 98
        Me.TextBox105z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox106z
        '
        Me.TextBox106z.Location = New System.Drawing.Point(125, 155)
        Me.TextBox106z.Name = "TextBox106z"
        Me.TextBox106z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox106z.TabIndex = 99
        Me.TextBox106z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox107z
        '
        Me.TextBox107z.Location = New System.Drawing.Point(170, 155)
        Me.TextBox107z.Name = "TextBox107z"
        Me.TextBox107z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox107z.TabIndex = 100
        Me.TextBox107z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox108z
        '
        Me.TextBox108z.Location = New System.Drawing.Point(210, 155)
        Me.TextBox108z.Name = "TextBox108z"
        Me.TextBox108z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox108z.TabIndex = 101
        Me.TextBox108z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox109z
        '
        Me.TextBox109z.Location = New System.Drawing.Point(250, 155)
        Me.TextBox109z.Name = "TextBox109z"
        Me.TextBox109z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox109z.TabIndex = 102
        Me.TextBox109z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox110z
        '
        Me.TextBox110z.Location = New System.Drawing.Point(295, 155)
        Me.TextBox110z.Name = "TextBox110z"
        Me.TextBox110z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox110z.TabIndex = 103
        Me.TextBox110z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox111z
        '
        Me.TextBox111z.Location = New System.Drawing.Point(340, 155)
        Me.TextBox111z.Name = "TextBox111z"
        Me.TextBox111z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox111z.TabIndex = 104
        Me.TextBox111z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox112z
        '
        Me.TextBox112z.Location = New System.Drawing.Point(385, 155)
        Me.TextBox112z.Name = "TextBox112z"
        Me.TextBox112z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox112z.TabIndex = 105
        Me.TextBox112z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox113z
        '
        Me.TextBox113z.Location = New System.Drawing.Point(430, 155)
        Me.TextBox113z.Name = "TextBox113z"
        Me.TextBox113z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox113z.TabIndex = 106
        Me.TextBox113z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox114z
        '
        Me.TextBox114z.Location = New System.Drawing.Point(485, 155)
        Me.TextBox114z.Name = "TextBox114z"
        Me.TextBox114z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox114z.TabIndex = 107
        Me.TextBox114z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox115z
        '
        Me.TextBox115z.Location = New System.Drawing.Point(535, 155)
        Me.TextBox115z.Name = "TextBox115z"
        Me.TextBox115z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox115z.TabIndex = 108
        Me.TextBox115z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox116z
        '
        Me.TextBox116z.Location = New System.Drawing.Point(585, 155)
        Me.TextBox116z.Name = "TextBox116z"
        Me.TextBox116z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox116z.TabIndex = 109
        Me.TextBox116z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox117z
        '
        Me.TextBox117z.Location = New System.Drawing.Point(625, 155)
        Me.TextBox117z.Name = "TextBox117z"
        Me.TextBox117z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox117z.TabIndex = 110
        Me.TextBox117z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox118z
        '
        Me.TextBox118z.Location = New System.Drawing.Point(670, 155)
        Me.TextBox118z.Name = "TextBox118z"
        Me.TextBox118z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox118z.TabIndex = 111
        Me.TextBox118z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox119z
        '
        Me.TextBox119z.Location = New System.Drawing.Point(0, 175)
        Me.TextBox119z.Name = "TextBox119z"
        Me.TextBox119z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox119z.TabIndex = 112
        Me.TextBox119z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox120z
        '
        Me.TextBox120z.Location = New System.Drawing.Point(55, 175)
        Me.TextBox120z.Name = "TextBox120z"
        Me.TextBox120z.Size = New System.Drawing.Size(25, 20)
        Me.TextBox120z.TabIndex = 113
        Me.TextBox120z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox121z
        '
        Me.TextBox121z.Location = New System.Drawing.Point(80, 175)
        Me.TextBox121z.Name = "TextBox121z"
        Me.TextBox121z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox121z.TabIndex = 114
        Me.TextBox121z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox122z
        '
        Me.TextBox122z.Location = New System.Drawing.Point(125, 175)
        Me.TextBox122z.Name = "TextBox122z"
        Me.TextBox122z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox122z.TabIndex = 115
        Me.TextBox122z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox123z
        '
        Me.TextBox123z.Location = New System.Drawing.Point(170, 175)
        Me.TextBox123z.Name = "TextBox123z"
        Me.TextBox123z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox123z.TabIndex = 116
        Me.TextBox123z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox124z
        '
        Me.TextBox124z.Location = New System.Drawing.Point(210, 175)
        Me.TextBox124z.Name = "TextBox124z"
        Me.TextBox124z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox124z.TabIndex = 117
        Me.TextBox124z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox125z
        '
        Me.TextBox125z.Location = New System.Drawing.Point(250, 175)
        Me.TextBox125z.Name = "TextBox125z"
        Me.TextBox125z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox125z.TabIndex = 118
        Me.TextBox125z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox126z
        '
        Me.TextBox126z.Location = New System.Drawing.Point(295, 175)
        Me.TextBox126z.Name = "TextBox126z"
        Me.TextBox126z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox126z.TabIndex = 119
        Me.TextBox126z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox127z
        '
        Me.TextBox127z.Location = New System.Drawing.Point(340, 175)
        Me.TextBox127z.Name = "TextBox127z"
        Me.TextBox127z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox127z.TabIndex = 120
        Me.TextBox127z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox128z
        '
        Me.TextBox128z.Location = New System.Drawing.Point(385, 175)
        Me.TextBox128z.Name = "TextBox128z"
        Me.TextBox128z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox128z.TabIndex = 121
        Me.TextBox128z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox129z
        '
        Me.TextBox129z.Location = New System.Drawing.Point(430, 175)
        Me.TextBox129z.Name = "TextBox129z"
        Me.TextBox129z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox129z.TabIndex = 122
        Me.TextBox129z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox130z
        '
        Me.TextBox130z.Location = New System.Drawing.Point(485, 175)
        Me.TextBox130z.Name = "TextBox130z"
        Me.TextBox130z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox130z.TabIndex = 123
        Me.TextBox130z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox131z
        '
        Me.TextBox131z.Location = New System.Drawing.Point(535, 175)
        Me.TextBox131z.Name = "TextBox131z"
        Me.TextBox131z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox131z.TabIndex = 124
        Me.TextBox131z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox132z
        '
        Me.TextBox132z.Location = New System.Drawing.Point(585, 175)
        Me.TextBox132z.Name = "TextBox132z"
        Me.TextBox132z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox132z.TabIndex = 125
        Me.TextBox132z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox133z
        '
        Me.TextBox133z.Location = New System.Drawing.Point(625, 175)
        Me.TextBox133z.Name = "TextBox133z"
        Me.TextBox133z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox133z.TabIndex = 126
        Me.TextBox133z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox134z
        '
        Me.TextBox134z.Location = New System.Drawing.Point(670, 175)
        Me.TextBox134z.Name = "TextBox134z"
        Me.TextBox134z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox134z.TabIndex = 127
        Me.TextBox134z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox135z
        '
        Me.TextBox135z.Location = New System.Drawing.Point(0, 195)
        Me.TextBox135z.Name = "TextBox135z"
        Me.TextBox135z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox135z.TabIndex = 128
        Me.TextBox135z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox136z
        '
        Me.TextBox136z.Location = New System.Drawing.Point(55, 195)
        Me.TextBox136z.Name = "TextBox136z"
        Me.TextBox136z.Size = New System.Drawing.Size(25, 20)
        Me.TextBox136z.TabIndex = 129
        Me.TextBox136z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox137z
        '
        Me.TextBox137z.Location = New System.Drawing.Point(80, 195)
        Me.TextBox137z.Name = "TextBox137z"
        Me.TextBox137z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox137z.TabIndex = 130
        Me.TextBox137z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox138z
        '
        Me.TextBox138z.Location = New System.Drawing.Point(125, 195)
        Me.TextBox138z.Name = "TextBox138z"
        Me.TextBox138z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox138z.TabIndex = 131
        Me.TextBox138z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox139z
        '
        Me.TextBox139z.Location = New System.Drawing.Point(170, 195)
        Me.TextBox139z.Name = "TextBox139z"
        Me.TextBox139z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox139z.TabIndex = 132
        Me.TextBox139z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox140z
        '
        Me.TextBox140z.Location = New System.Drawing.Point(210, 195)
        Me.TextBox140z.Name = "TextBox140z"
        Me.TextBox140z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox140z.TabIndex = 133
        Me.TextBox140z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox141z
        '
        Me.TextBox141z.Location = New System.Drawing.Point(250, 195)
        Me.TextBox141z.Name = "TextBox141z"
        Me.TextBox141z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox141z.TabIndex = 134
        Me.TextBox141z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox142z
        '
        Me.TextBox142z.Location = New System.Drawing.Point(295, 195)
        Me.TextBox142z.Name = "TextBox142z"
        Me.TextBox142z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox142z.TabIndex = 135
        Me.TextBox142z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox143z
        '
        Me.TextBox143z.Location = New System.Drawing.Point(340, 195)
        Me.TextBox143z.Name = "TextBox143z"
        Me.TextBox143z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox143z.TabIndex = 136
        Me.TextBox143z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox144z
        '
        Me.TextBox144z.Location = New System.Drawing.Point(385, 195)
        Me.TextBox144z.Name = "TextBox144z"
        Me.TextBox144z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox144z.TabIndex = 137
        Me.TextBox144z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox145z
        '
        Me.TextBox145z.Location = New System.Drawing.Point(430, 195)
        Me.TextBox145z.Name = "TextBox145z"
        Me.TextBox145z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox145z.TabIndex = 138
        Me.TextBox145z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox146z
        '
        Me.TextBox146z.Location = New System.Drawing.Point(485, 195)
        Me.TextBox146z.Name = "TextBox146z"
        Me.TextBox146z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox146z.TabIndex = 139
        Me.TextBox146z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox147z
        '
        Me.TextBox147z.Location = New System.Drawing.Point(535, 195)
        Me.TextBox147z.Name = "TextBox147z"
        Me.TextBox147z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox147z.TabIndex = 140
        Me.TextBox147z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox148z
        '
        Me.TextBox148z.Location = New System.Drawing.Point(585, 195)
        Me.TextBox148z.Name = "TextBox148z"
        Me.TextBox148z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox148z.TabIndex = 141
        Me.TextBox148z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox149z
        '
        Me.TextBox149z.Location = New System.Drawing.Point(625, 195)
        Me.TextBox149z.Name = "TextBox149z"
        Me.TextBox149z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox149z.TabIndex = 142
        Me.TextBox149z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox150z
        '
        Me.TextBox150z.Location = New System.Drawing.Point(670, 195)
        Me.TextBox150z.Name = "TextBox150z"
        Me.TextBox150z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox150z.TabIndex = 143
        Me.TextBox150z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox151z
        '
        Me.TextBox151z.Location = New System.Drawing.Point(0, 215)
        Me.TextBox151z.Name = "TextBox151z"
        Me.TextBox151z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox151z.TabIndex = 144
        Me.TextBox151z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox152z
        '
        Me.TextBox152z.Location = New System.Drawing.Point(55, 215)
        Me.TextBox152z.Name = "TextBox152z"
        Me.TextBox152z.Size = New System.Drawing.Size(25, 20)
        Me.TextBox152z.TabIndex = 145
        Me.TextBox152z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox153z
        '
        Me.TextBox153z.Location = New System.Drawing.Point(80, 215)
        Me.TextBox153z.Name = "TextBox153z"
        Me.TextBox153z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox153z.TabIndex = 146
        Me.TextBox153z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox154z
        '
        Me.TextBox154z.Location = New System.Drawing.Point(125, 215)
        Me.TextBox154z.Name = "TextBox154z"
        Me.TextBox154z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox154z.TabIndex = 147
        Me.TextBox154z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox155z
        '
        Me.TextBox155z.Location = New System.Drawing.Point(170, 215)
        Me.TextBox155z.Name = "TextBox155z"
        Me.TextBox155z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox155z.TabIndex = 148
        Me.TextBox155z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox156z
        '
        Me.TextBox156z.Location = New System.Drawing.Point(210, 215)
        Me.TextBox156z.Name = "TextBox156z"
        Me.TextBox156z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox156z.TabIndex = 149
        Me.TextBox156z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox157z
        '
        Me.TextBox157z.Location = New System.Drawing.Point(250, 215)
        Me.TextBox157z.Name = "TextBox157z"
        Me.TextBox157z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox157z.TabIndex = 150
        Me.TextBox157z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox158z
        '
        Me.TextBox158z.Location = New System.Drawing.Point(295, 215)
        Me.TextBox158z.Name = "TextBox158z"
        Me.TextBox158z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox158z.TabIndex = 151
        Me.TextBox158z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox159z
        '
        Me.TextBox159z.Location = New System.Drawing.Point(340, 215)
        Me.TextBox159z.Name = "TextBox159z"
        Me.TextBox159z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox159z.TabIndex = 152
        Me.TextBox159z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox160z
        '
        Me.TextBox160z.Location = New System.Drawing.Point(385, 215)
        Me.TextBox160z.Name = "TextBox160z"
        Me.TextBox160z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox160z.TabIndex = 153
        Me.TextBox160z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox161z
        '
        Me.TextBox161z.Location = New System.Drawing.Point(430, 215)
        Me.TextBox161z.Name = "TextBox161z"
        Me.TextBox161z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox161z.TabIndex = 154
        Me.TextBox161z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox162z
        '
        Me.TextBox162z.Location = New System.Drawing.Point(485, 215)
        Me.TextBox162z.Name = "TextBox162z"
        Me.TextBox162z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox162z.TabIndex = 155
        Me.TextBox162z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox163z
        '
        Me.TextBox163z.Location = New System.Drawing.Point(535, 215)
        Me.TextBox163z.Name = "TextBox163z"
        Me.TextBox163z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox163z.TabIndex = 156
        Me.TextBox163z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox164z
        '
        Me.TextBox164z.Location = New System.Drawing.Point(585, 215)
        Me.TextBox164z.Name = "TextBox164z"
        Me.TextBox164z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox164z.TabIndex = 157
        Me.TextBox164z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox165z
        '
        Me.TextBox165z.Location = New System.Drawing.Point(625, 215)
        Me.TextBox165z.Name = "TextBox165z"
        Me.TextBox165z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox165z.TabIndex = 158
        Me.TextBox165z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox166z
        '
        Me.TextBox166z.Location = New System.Drawing.Point(670, 215)
        Me.TextBox166z.Name = "TextBox166z"
        Me.TextBox166z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox166z.TabIndex = 159
        Me.TextBox166z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox167z
        '
        Me.TextBox167z.Location = New System.Drawing.Point(0, 235)
        Me.TextBox167z.Name = "TextBox167z"
        Me.TextBox167z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox167z.TabIndex = 160
        Me.TextBox167z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox168z
        '
        Me.TextBox168z.Location = New System.Drawing.Point(55, 235)
        Me.TextBox168z.Name = "TextBox168z"
        Me.TextBox168z.Size = New System.Drawing.Size(25, 20)
        Me.TextBox168z.TabIndex = 161
        Me.TextBox168z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox169z
        '
        Me.TextBox169z.Location = New System.Drawing.Point(80, 235)
        Me.TextBox169z.Name = "TextBox169z"
        Me.TextBox169z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox169z.TabIndex = 162
        Me.TextBox169z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox170z
        '
        Me.TextBox170z.Location = New System.Drawing.Point(125, 235)
        Me.TextBox170z.Name = "TextBox170z"
        Me.TextBox170z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox170z.TabIndex = 163
        Me.TextBox170z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox171z
        '
        Me.TextBox171z.Location = New System.Drawing.Point(170, 235)
        Me.TextBox171z.Name = "TextBox171z"
        Me.TextBox171z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox171z.TabIndex = 164
        Me.TextBox171z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox172z
        '
        Me.TextBox172z.Location = New System.Drawing.Point(210, 235)
        Me.TextBox172z.Name = "TextBox172z"
        Me.TextBox172z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox172z.TabIndex = 165
        Me.TextBox172z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox173z
        '
        Me.TextBox173z.Location = New System.Drawing.Point(250, 235)
        Me.TextBox173z.Name = "TextBox173z"
        Me.TextBox173z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox173z.TabIndex = 166
        Me.TextBox173z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox174z
        '
        Me.TextBox174z.Location = New System.Drawing.Point(295, 235)
        Me.TextBox174z.Name = "TextBox174z"
        Me.TextBox174z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox174z.TabIndex = 167
        Me.TextBox174z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox175z
        '
        Me.TextBox175z.Location = New System.Drawing.Point(340, 235)
        Me.TextBox175z.Name = "TextBox175z"
        Me.TextBox175z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox175z.TabIndex = 168
        Me.TextBox175z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox176z
        '
        Me.TextBox176z.Location = New System.Drawing.Point(385, 235)
        Me.TextBox176z.Name = "TextBox176z"
        Me.TextBox176z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox176z.TabIndex = 169
        Me.TextBox176z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox177z
        '
        Me.TextBox177z.Location = New System.Drawing.Point(430, 235)
        Me.TextBox177z.Name = "TextBox177z"
        Me.TextBox177z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox177z.TabIndex = 170
        Me.TextBox177z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox178z
        '
        Me.TextBox178z.Location = New System.Drawing.Point(485, 235)
        Me.TextBox178z.Name = "TextBox178z"
        Me.TextBox178z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox178z.TabIndex = 171
        Me.TextBox178z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox179z
        '
        Me.TextBox179z.Location = New System.Drawing.Point(535, 235)
        Me.TextBox179z.Name = "TextBox179z"
        Me.TextBox179z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox179z.TabIndex = 172
        Me.TextBox179z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox180z
        '
        Me.TextBox180z.Location = New System.Drawing.Point(585, 235)
        Me.TextBox180z.Name = "TextBox180z"
        Me.TextBox180z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox180z.TabIndex = 173
        Me.TextBox180z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox181z
        '
        Me.TextBox181z.Location = New System.Drawing.Point(625, 235)
        Me.TextBox181z.Name = "TextBox181z"
        Me.TextBox181z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox181z.TabIndex = 174
        Me.TextBox181z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox182z
        '
        Me.TextBox182z.Location = New System.Drawing.Point(670, 235)
        Me.TextBox182z.Name = "TextBox182z"
        Me.TextBox182z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox182z.TabIndex = 175
        Me.TextBox182z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox183z
        '
        Me.TextBox183z.Location = New System.Drawing.Point(0, 255)
        Me.TextBox183z.Name = "TextBox183z"
        Me.TextBox183z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox183z.TabIndex = 176
        Me.TextBox183z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox184z
        '
        Me.TextBox184z.Location = New System.Drawing.Point(55, 255)
        Me.TextBox184z.Name = "TextBox184z"
        Me.TextBox184z.Size = New System.Drawing.Size(25, 20)
        Me.TextBox184z.TabIndex = 177
        Me.TextBox184z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox185z
        '
        Me.TextBox185z.Location = New System.Drawing.Point(80, 255)
        Me.TextBox185z.Name = "TextBox185z"
        Me.TextBox185z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox185z.TabIndex = 178
        Me.TextBox185z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox186z
        '
        Me.TextBox186z.Location = New System.Drawing.Point(125, 255)
        Me.TextBox186z.Name = "TextBox186z"
        Me.TextBox186z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox186z.TabIndex = 179
        Me.TextBox186z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox187z
        '
        Me.TextBox187z.Location = New System.Drawing.Point(170, 255)
        Me.TextBox187z.Name = "TextBox187z"
        Me.TextBox187z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox187z.TabIndex = 180
        Me.TextBox187z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox188z
        '
        Me.TextBox188z.Location = New System.Drawing.Point(210, 255)
        Me.TextBox188z.Name = "TextBox188z"
        Me.TextBox188z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox188z.TabIndex = 181
        Me.TextBox188z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox189z
        '
        Me.TextBox189z.Location = New System.Drawing.Point(250, 255)
        Me.TextBox189z.Name = "TextBox189z"
        Me.TextBox189z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox189z.TabIndex = 182
        Me.TextBox189z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox190z
        '
        Me.TextBox190z.Location = New System.Drawing.Point(295, 255)
        Me.TextBox190z.Name = "TextBox190z"
        Me.TextBox190z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox190z.TabIndex = 183
        Me.TextBox190z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox191z
        '
        Me.TextBox191z.Location = New System.Drawing.Point(340, 255)
        Me.TextBox191z.Name = "TextBox191z"
        Me.TextBox191z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox191z.TabIndex = 184
        Me.TextBox191z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox192z
        '
        Me.TextBox192z.Location = New System.Drawing.Point(385, 255)
        Me.TextBox192z.Name = "TextBox192z"
        Me.TextBox192z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox192z.TabIndex = 185
        Me.TextBox192z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox193z
        '
        Me.TextBox193z.Location = New System.Drawing.Point(430, 255)
        Me.TextBox193z.Name = "TextBox193z"
        Me.TextBox193z.Size = New System.Drawing.Size(55, 20)
        Me.TextBox193z.TabIndex = 186
        Me.TextBox193z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox194z
        '
        Me.TextBox194z.Location = New System.Drawing.Point(485, 255)
        Me.TextBox194z.Name = "TextBox194z"
        Me.TextBox194z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox194z.TabIndex = 187
        Me.TextBox194z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox195z
        '
        Me.TextBox195z.Location = New System.Drawing.Point(535, 255)
        Me.TextBox195z.Name = "TextBox195z"
        Me.TextBox195z.Size = New System.Drawing.Size(50, 20)
        Me.TextBox195z.TabIndex = 188
        Me.TextBox195z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox196z
        '
        Me.TextBox196z.Location = New System.Drawing.Point(585, 255)
        Me.TextBox196z.Name = "TextBox196z"
        Me.TextBox196z.Size = New System.Drawing.Size(40, 20)
        Me.TextBox196z.TabIndex = 189
        Me.TextBox196z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox197z
        '
        Me.TextBox197z.Location = New System.Drawing.Point(625, 255)
        Me.TextBox197z.Name = "TextBox197z"
        Me.TextBox197z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox197z.TabIndex = 190
        Me.TextBox197z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox198z
        '
        Me.TextBox198z.Location = New System.Drawing.Point(670, 255)
        Me.TextBox198z.Name = "TextBox198z"
        Me.TextBox198z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox198z.TabIndex = 191
        Me.TextBox198z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84z
        '
        Me.Label84z.Location = New System.Drawing.Point(1, 17)
        Me.Label84z.Name = "Label84z"
        Me.Label84z.Size = New System.Drawing.Size(53, 17)
        Me.Label84z.TabIndex = 192
        Me.Label84z.Text = "Nr"
        Me.Label84z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1z
        '
        Me.Label1z.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1z.Location = New System.Drawing.Point(0, 0)
        Me.Label1z.Name = "Label1z"
        Me.Label1z.Size = New System.Drawing.Size(55, 35)
        Me.Label1z.TabIndex = 193
        Me.Label1z.Text = "Sträng"
        Me.Label1z.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label85z
        '
        Me.Label85z.Location = New System.Drawing.Point(56, 17)
        Me.Label85z.Name = "Label85z"
        Me.Label85z.Size = New System.Drawing.Size(23, 17)
        Me.Label85z.TabIndex = 194
        Me.Label85z.Text = "Nr"
        Me.Label85z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2z
        '
        Me.Label2z.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2z.Location = New System.Drawing.Point(55, 0)
        Me.Label2z.Name = "Label2z"
        Me.Label2z.Size = New System.Drawing.Size(25, 35)
        Me.Label2z.TabIndex = 195
        Me.Label2z.Text = "Id"
        Me.Label2z.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label86z
        '
        Me.Label86z.Location = New System.Drawing.Point(81, 17)
        Me.Label86z.Name = "Label86z"
        Me.Label86z.Size = New System.Drawing.Size(43, 17)
        Me.Label86z.TabIndex = 196
        Me.Label86z.Text = "mm"
        Me.Label86z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3z
        '
        Me.Label3z.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3z.Location = New System.Drawing.Point(80, 0)
        Me.Label3z.Name = "Label3z"
        Me.Label3z.Size = New System.Drawing.Size(45, 35)
        Me.Label3z.TabIndex = 197
        Me.Label3z.Text = "Tillsats"
        Me.Label3z.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label87z
        '
        Me.Label87z.Location = New System.Drawing.Point(126, 17)
        Me.Label87z.Name = "Label87z"
        Me.Label87z.Size = New System.Drawing.Size(43, 17)
        Me.Label87z.TabIndex = 198
        Me.Label87z.Text = "metod"
        Me.Label87z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4z
        '
        Me.Label4z.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4z.Location = New System.Drawing.Point(125, 0)
        Me.Label4z.Name = "Label4z"
        Me.Label4z.Size = New System.Drawing.Size(45, 35)
        Me.Label4z.TabIndex = 199
        Me.Label4z.Text = "Svets"
        Me.Label4z.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label88z
        '
        Me.Label88z.Location = New System.Drawing.Point(171, 17)
        Me.Label88z.Name = "Label88z"
        Me.Label88z.Size = New System.Drawing.Size(78, 17)
        Me.Label88z.TabIndex = 200
        Me.Label88z.Text = "m/min"
        Me.Label88z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5z
        '
        Me.Label5z.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5z.Location = New System.Drawing.Point(170, 0)
        Me.Label5z.Name = "Label5z"
        Me.Label5z.Size = New System.Drawing.Size(80, 35)
        Me.Label5z.TabIndex = 201
        Me.Label5z.Text = "Trådmatning"
        Me.Label5z.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label89z
        '
        Me.Label89z.Location = New System.Drawing.Point(251, 17)
        Me.Label89z.Name = "Label89z"
        Me.Label89z.Size = New System.Drawing.Size(88, 17)
        Me.Label89z.TabIndex = 202
        Me.Label89z.Text = "Min        Max"
        Me.Label89z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6z
        '
        Me.Label6z.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6z.Location = New System.Drawing.Point(250, 0)
        Me.Label6z.Name = "Label6z"
        Me.Label6z.Size = New System.Drawing.Size(90, 35)
        Me.Label6z.TabIndex = 203
        Me.Label6z.Text = "Ampere"
        Me.Label6z.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label90z
        '
        Me.Label90z.Location = New System.Drawing.Point(341, 17)
        Me.Label90z.Name = "Label90z"
        Me.Label90z.Size = New System.Drawing.Size(88, 17)
        Me.Label90z.TabIndex = 204
        Me.Label90z.Text = "Min        Max"
        Me.Label90z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7z
        '
        Me.Label7z.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7z.Location = New System.Drawing.Point(340, 0)
        Me.Label7z.Name = "Label7z"
        Me.Label7z.Size = New System.Drawing.Size(90, 35)
        Me.Label7z.TabIndex = 205
        Me.Label7z.Text = "Volt"
        Me.Label7z.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label91z
        '
        Me.Label91z.Location = New System.Drawing.Point(431, 17)
        Me.Label91z.Name = "Label91z"
        Me.Label91z.Size = New System.Drawing.Size(53, 17)
        Me.Label91z.TabIndex = 206
        Me.Label91z.Text = "AC/DC"
        Me.Label91z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8z
        '
        Me.Label8z.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8z.Location = New System.Drawing.Point(430, 0)
        Me.Label8z.Name = "Label8z"
        Me.Label8z.Size = New System.Drawing.Size(55, 35)
        Me.Label8z.TabIndex = 207
        Me.Label8z.Text = "Polaritet"
        Me.Label8z.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label92z
        '
        Me.Label92z.Location = New System.Drawing.Point(486, 17)
        Me.Label92z.Name = "Label92z"
        Me.Label92z.Size = New System.Drawing.Size(98, 17)
        Me.Label92z.TabIndex = 208
        Me.Label92z.Text = "mm/min"
        Me.Label92z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9z
        '
        Me.Label9z.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9z.Location = New System.Drawing.Point(485, 0)
        Me.Label9z.Name = "Label9z"
        Me.Label9z.Size = New System.Drawing.Size(100, 35)
        Me.Label9z.TabIndex = 209
        Me.Label9z.Text = "Svetshastighet"
        Me.Label9z.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label93z
        '
        Me.Label93z.Location = New System.Drawing.Point(586, 17)
        Me.Label93z.Name = "Label93z"
        Me.Label93z.Size = New System.Drawing.Size(38, 17)
        Me.Label93z.TabIndex = 210
        Me.Label93z.Text = "L/min"
        Me.Label93z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10z
        '
        Me.Label10z.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10z.Location = New System.Drawing.Point(585, 0)
        Me.Label10z.Name = "Label10z"
        Me.Label10z.Size = New System.Drawing.Size(40, 35)
        Me.Label10z.TabIndex = 211
        Me.Label10z.Text = "Gas"
        Me.Label10z.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label94z
        '
        Me.Label94z.Location = New System.Drawing.Point(626, 17)
        Me.Label94z.Name = "Label94z"
        Me.Label94z.Size = New System.Drawing.Size(88, 17)
        Me.Label94z.TabIndex = 212
        Me.Label94z.Text = "KJ/mm"
        Me.Label94z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11z
        '
        Me.Label11z.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11z.Location = New System.Drawing.Point(625, 0)
        Me.Label11z.Name = "Label11z"
        Me.Label11z.Size = New System.Drawing.Size(90, 35)
        Me.Label11z.TabIndex = 213
        Me.Label11z.Text = "Heat input"
        Me.Label11z.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(10, 380)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(715, 255)
        Me.RichTextBox2.TabIndex = 9
        Me.RichTextBox2.Text = ""
        '
        'TextBox97z
        '
        Me.TextBox97z.Location = New System.Drawing.Point(10, 640)
        Me.TextBox97z.Name = "TextBox97z"
        Me.TextBox97z.Size = New System.Drawing.Size(250, 20)
        Me.TextBox97z.TabIndex = 10
        '
        'TextBox98z
        '
        Me.TextBox98z.Location = New System.Drawing.Point(350, 640)
        Me.TextBox98z.Name = "TextBox98z"
        Me.TextBox98z.Size = New System.Drawing.Size(375, 20)
        Me.TextBox98z.TabIndex = 11
        '
        'TextBox99z
        '
        Me.TextBox99z.Location = New System.Drawing.Point(260, 640)
        Me.TextBox99z.Name = "TextBox99z"
        Me.TextBox99z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox99z.TabIndex = 12
        Me.TextBox99z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox100z
        '
        Me.TextBox100z.Location = New System.Drawing.Point(305, 640)
        Me.TextBox100z.Name = "TextBox100z"
        Me.TextBox100z.Size = New System.Drawing.Size(45, 20)
        Me.TextBox100z.TabIndex = 13
        Me.TextBox100z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox101z
        '
        Me.TextBox101z.Location = New System.Drawing.Point(10, 660)
        Me.TextBox101z.Name = "TextBox101z"
        Me.TextBox101z.Size = New System.Drawing.Size(340, 20)
        Me.TextBox101z.TabIndex = 14
        '
        'TextBox102z
        '
        Me.TextBox102z.Location = New System.Drawing.Point(350, 660)
        Me.TextBox102z.Name = "TextBox102z"
        Me.TextBox102z.Size = New System.Drawing.Size(375, 20)
        Me.TextBox102z.TabIndex = 15
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.TextBox1Q)
        Me.GroupBox1.Controls.Add(Me.TextBox2Q)
        Me.GroupBox1.Controls.Add(Me.TextBox3Q)
        Me.GroupBox1.Controls.Add(Me.TextBox4Q)
        Me.GroupBox1.Controls.Add(Me.TextBox5Q)
        Me.GroupBox1.Controls.Add(Me.TextBox6Q)
        Me.GroupBox1.Controls.Add(Me.TextBox7Q)
        Me.GroupBox1.Controls.Add(Me.TextBox8Q)
        Me.GroupBox1.Controls.Add(Me.TextBox9Q)
        Me.GroupBox1.Controls.Add(Me.TextBox10Q)
        Me.GroupBox1.Controls.Add(Me.TextBox11Q)
        Me.GroupBox1.Controls.Add(Me.TextBox12Q)
        Me.GroupBox1.Controls.Add(Me.TextBox13Q)
        Me.GroupBox1.Controls.Add(Me.TextBox14Q)
        Me.GroupBox1.Controls.Add(Me.TextBox15Q)
        Me.GroupBox1.Controls.Add(Me.TextBox16Q)
        Me.GroupBox1.Location = New System.Drawing.Point(735, 95)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(130, 395)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'TextBox1Q
        '
        Me.TextBox1Q.Location = New System.Drawing.Point(6, 65)
        Me.TextBox1Q.Name = "TextBox1Q"
        Me.TextBox1Q.Size = New System.Drawing.Size(118, 20)
        Me.TextBox1Q.TabIndex = 2
        '
        'TextBox2Q
        '
        Me.TextBox2Q.Location = New System.Drawing.Point(6, 85)
        Me.TextBox2Q.Name = "TextBox2Q"
        Me.TextBox2Q.Size = New System.Drawing.Size(118, 20)
        Me.TextBox2Q.TabIndex = 3
        '
        'TextBox3Q
        '
        Me.TextBox3Q.Location = New System.Drawing.Point(6, 105)
        Me.TextBox3Q.Name = "TextBox3Q"
        Me.TextBox3Q.Size = New System.Drawing.Size(118, 20)
        Me.TextBox3Q.TabIndex = 4
        '
        'TextBox4Q
        '
        Me.TextBox4Q.Location = New System.Drawing.Point(6, 125)
        Me.TextBox4Q.Name = "TextBox4Q"
        Me.TextBox4Q.Size = New System.Drawing.Size(118, 20)
        Me.TextBox4Q.TabIndex = 5
        '
        'TextBox5Q
        '
        Me.TextBox5Q.Location = New System.Drawing.Point(6, 145)
        Me.TextBox5Q.Name = "TextBox5Q"
        Me.TextBox5Q.Size = New System.Drawing.Size(118, 20)
        Me.TextBox5Q.TabIndex = 6
        '
        'TextBox6Q
        '
        Me.TextBox6Q.Location = New System.Drawing.Point(6, 165)
        Me.TextBox6Q.Name = "TextBox6Q"
        Me.TextBox6Q.Size = New System.Drawing.Size(118, 20)
        Me.TextBox6Q.TabIndex = 7
        '
        'TextBox7Q
        '
        Me.TextBox7Q.Location = New System.Drawing.Point(6, 185)
        Me.TextBox7Q.Name = "TextBox7Q"
        Me.TextBox7Q.Size = New System.Drawing.Size(118, 20)
        Me.TextBox7Q.TabIndex = 8
        '
        'TextBox8Q
        '
        Me.TextBox8Q.Location = New System.Drawing.Point(6, 205)
        Me.TextBox8Q.Name = "TextBox8Q"
        Me.TextBox8Q.Size = New System.Drawing.Size(118, 20)
        Me.TextBox8Q.TabIndex = 9
        '
        'TextBox9Q
        '
        Me.TextBox9Q.Location = New System.Drawing.Point(6, 225)
        Me.TextBox9Q.Name = "TextBox9Q"
        Me.TextBox9Q.Size = New System.Drawing.Size(118, 20)
        Me.TextBox9Q.TabIndex = 10
        '
        'TextBox10Q
        '
        Me.TextBox10Q.Location = New System.Drawing.Point(6, 245)
        Me.TextBox10Q.Name = "TextBox10Q"
        Me.TextBox10Q.Size = New System.Drawing.Size(118, 20)
        Me.TextBox10Q.TabIndex = 11
        '
        'TextBox11Q
        '
        Me.TextBox11Q.Location = New System.Drawing.Point(6, 265)
        Me.TextBox11Q.Name = "TextBox11Q"
        Me.TextBox11Q.Size = New System.Drawing.Size(118, 20)
        Me.TextBox11Q.TabIndex = 12
        '
        'TextBox12Q
        '
        Me.TextBox12Q.Location = New System.Drawing.Point(6, 285)
        Me.TextBox12Q.Name = "TextBox12Q"
        Me.TextBox12Q.Size = New System.Drawing.Size(118, 20)
        Me.TextBox12Q.TabIndex = 13
        '
        'TextBox13Q
        '
        Me.TextBox13Q.Location = New System.Drawing.Point(6, 305)
        Me.TextBox13Q.Name = "TextBox13Q"
        Me.TextBox13Q.Size = New System.Drawing.Size(118, 20)
        Me.TextBox13Q.TabIndex = 14
        '
        'TextBox14Q
        '
        Me.TextBox14Q.Location = New System.Drawing.Point(6, 325)
        Me.TextBox14Q.Name = "TextBox14Q"
        Me.TextBox14Q.Size = New System.Drawing.Size(118, 20)
        Me.TextBox14Q.TabIndex = 15
        '
        'TextBox15Q
        '
        Me.TextBox15Q.Location = New System.Drawing.Point(6, 345)
        Me.TextBox15Q.Name = "TextBox15Q"
        Me.TextBox15Q.Size = New System.Drawing.Size(118, 20)
        Me.TextBox15Q.TabIndex = 16
        '
        'TextBox16Q
        '
        Me.TextBox16Q.Location = New System.Drawing.Point(6, 365)
        Me.TextBox16Q.Name = "TextBox16Q"
        Me.TextBox16Q.Size = New System.Drawing.Size(118, 20)
        Me.TextBox16Q.TabIndex = 17
        '
        'PrintDocument2
        '
        '
        'PrintPreviewDialog2
        '
        Me.PrintPreviewDialog2.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog2.Document = Me.PrintDocument2
        Me.PrintPreviewDialog2.Enabled = True
        Me.PrintPreviewDialog2.Name = "PrintPreviewDialog2"
        Me.PrintPreviewDialog2.Visible = False
        '
        'WPS_sid2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(10, 50)
        Me.ClientSize = New System.Drawing.Size(880, 700)
        Me.Controls.Add(Me.TextBox97z)
        Me.Controls.Add(Me.TextBox98z)
        Me.Controls.Add(Me.TextBox99z)
        Me.Controls.Add(Me.TextBox100z)
        Me.Controls.Add(Me.TextBox101z)
        Me.Controls.Add(Me.TextBox102z)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label15z)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label12z)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "WPS_sid2"
        Me.Text = "WPS sida 2"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TillWPSSid1ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label12z As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15z As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox109z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox115z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox116z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox118z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox119z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox120z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox121z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox122z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox123z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox124z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox125z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox126z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox127z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox129z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox130z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox131z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox134z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox135z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox136z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox137z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox138z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox139z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox140z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox141z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox142z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox143z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox144z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox145z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox146z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox147z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox148z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox149z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox150z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox151z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox152z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox153z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox154z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox155z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox156z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox157z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox158z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox159z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox160z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox161z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox162z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox163z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox164z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox165z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox166z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox167z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox168z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox169z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox170z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox171z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox172z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox173z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox174z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox175z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox176z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox177z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox178z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox179z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox180z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox181z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox182z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox183z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox184z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox185z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox186z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox187z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox188z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox189z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox190z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox191z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox192z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox193z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox194z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox195z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox196z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox197z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox198z As System.Windows.Forms.TextBox
    Friend WithEvents Label84z As System.Windows.Forms.Label
    Friend WithEvents Label1z As System.Windows.Forms.Label
    Friend WithEvents Label85z As System.Windows.Forms.Label
    Friend WithEvents Label2z As System.Windows.Forms.Label
    Friend WithEvents Label86z As System.Windows.Forms.Label
    Friend WithEvents Label3z As System.Windows.Forms.Label
    Friend WithEvents Label87z As System.Windows.Forms.Label
    Friend WithEvents Label4z As System.Windows.Forms.Label
    Friend WithEvents Label88z As System.Windows.Forms.Label
    Friend WithEvents Label5z As System.Windows.Forms.Label
    Friend WithEvents Label89z As System.Windows.Forms.Label
    Friend WithEvents Label6z As System.Windows.Forms.Label
    Friend WithEvents Label90z As System.Windows.Forms.Label
    Friend WithEvents Label7z As System.Windows.Forms.Label
    Friend WithEvents Label91z As System.Windows.Forms.Label
    Friend WithEvents Label8z As System.Windows.Forms.Label
    Friend WithEvents Label92z As System.Windows.Forms.Label
    Friend WithEvents Label9z As System.Windows.Forms.Label
    Friend WithEvents Label93z As System.Windows.Forms.Label
    Friend WithEvents Label10z As System.Windows.Forms.Label
    Friend WithEvents Label94z As System.Windows.Forms.Label
    Friend WithEvents Label11z As System.Windows.Forms.Label
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox97z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102z As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1Q As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2Q As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3Q As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4Q As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5Q As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6Q As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7Q As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8Q As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9Q As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10Q As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11Q As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12Q As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13Q As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14Q As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15Q As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16Q As System.Windows.Forms.TextBox
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog2 As System.Windows.Forms.PrintPreviewDialog
End Class
