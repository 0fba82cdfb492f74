<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WPS_sid2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Me.TextBox97z = New System.Windows.Forms.TextBox()
        Me.TextBox98z = New System.Windows.Forms.TextBox()
        Me.TextBox99z = New System.Windows.Forms.TextBox()
        Me.TextBox100z = New System.Windows.Forms.TextBox()
        Me.TextBox101z = New System.Windows.Forms.TextBox()
        Me.TextBox102z = New System.Windows.Forms.TextBox()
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1z = New System.Windows.Forms.Label()
        Me.Label2z = New System.Windows.Forms.Label()
        Me.Label3z = New System.Windows.Forms.Label()
        Me.Label4z = New System.Windows.Forms.Label()
        Me.Label5z = New System.Windows.Forms.Label()
        Me.Label6z = New System.Windows.Forms.Label()
        Me.Label7z = New System.Windows.Forms.Label()
        Me.Label8z = New System.Windows.Forms.Label()
        Me.Label9z = New System.Windows.Forms.Label()
        Me.Label10z = New System.Windows.Forms.Label()
        Me.Label11z = New System.Windows.Forms.Label()
        Me.Label12z = New System.Windows.Forms.Label()
        Me.Label15z = New System.Windows.Forms.Label()
        Me.Label84z = New System.Windows.Forms.Label()
        Me.Label85z = New System.Windows.Forms.Label()
        Me.Label86z = New System.Windows.Forms.Label()
        Me.Label87z = New System.Windows.Forms.Label()
        Me.Label88z = New System.Windows.Forms.Label()
        Me.Label89z = New System.Windows.Forms.Label()
        Me.Label90z = New System.Windows.Forms.Label()
        Me.Label91z = New System.Windows.Forms.Label()
        Me.Label92z = New System.Windows.Forms.Label()
        Me.Label93z = New System.Windows.Forms.Label()
        Me.Label94z = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1z
        '
        Me.TextBox1z.Location = New System.Drawing.Point(4, 4)
        Me.TextBox1z.Name = "TextBox1z"
        Me.TextBox1z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox2z
        '
        Me.TextBox2z.Location = New System.Drawing.Point(49, 4)
        Me.TextBox2z.Name = "TextBox2z"
        Me.TextBox2z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox3z
        '
        Me.TextBox3z.Location = New System.Drawing.Point(94, 4)
        Me.TextBox3z.Name = "TextBox3z"
        Me.TextBox3z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox4z
        '
        Me.TextBox4z.Location = New System.Drawing.Point(139, 4)
        Me.TextBox4z.Name = "TextBox4z"
        Me.TextBox4z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox5z
        '
        Me.TextBox5z.Location = New System.Drawing.Point(184, 4)
        Me.TextBox5z.Name = "TextBox5z"
        Me.TextBox5z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox6z
        '
        Me.TextBox6z.Location = New System.Drawing.Point(229, 4)
        Me.TextBox6z.Name = "TextBox6z"
        Me.TextBox6z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox7z
        '
        Me.TextBox7z.Location = New System.Drawing.Point(274, 4)
        Me.TextBox7z.Name = "TextBox7z"
        Me.TextBox7z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox8z
        '
        Me.TextBox8z.Location = New System.Drawing.Point(319, 4)
        Me.TextBox8z.Name = "TextBox8z"
        Me.TextBox8z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox9z
        '
        Me.TextBox9z.Location = New System.Drawing.Point(364, 4)
        Me.TextBox9z.Name = "TextBox9z"
        Me.TextBox9z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox10z
        '
        Me.TextBox10z.Location = New System.Drawing.Point(409, 4)
        Me.TextBox10z.Name = "TextBox10z"
        Me.TextBox10z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox11z
        '
        Me.TextBox11z.Location = New System.Drawing.Point(454, 4)
        Me.TextBox11z.Name = "TextBox11z"
        Me.TextBox11z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox12z
        '
        Me.TextBox12z.Location = New System.Drawing.Point(499, 4)
        Me.TextBox12z.Name = "TextBox12z"
        Me.TextBox12z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox13z
        '
        Me.TextBox13z.Location = New System.Drawing.Point(544, 4)
        Me.TextBox13z.Name = "TextBox13z"
        Me.TextBox13z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox14z
        '
        Me.TextBox14z.Location = New System.Drawing.Point(589, 4)
        Me.TextBox14z.Name = "TextBox14z"
        Me.TextBox14z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox15z
        '
        Me.TextBox15z.Location = New System.Drawing.Point(634, 4)
        Me.TextBox15z.Name = "TextBox15z"
        Me.TextBox15z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox16z
        '
        Me.TextBox16z.Location = New System.Drawing.Point(679, 4)
        Me.TextBox16z.Name = "TextBox16z"
        Me.TextBox16z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox17z
        '
        Me.TextBox17z.Location = New System.Drawing.Point(4, 26)
        Me.TextBox17z.Name = "TextBox17z"
        Me.TextBox17z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox18z
        '
        Me.TextBox18z.Location = New System.Drawing.Point(49, 26)
        Me.TextBox18z.Name = "TextBox18z"
        Me.TextBox18z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox19z
        '
        Me.TextBox19z.Location = New System.Drawing.Point(94, 26)
        Me.TextBox19z.Name = "TextBox19z"
        Me.TextBox19z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox20z
        '
        Me.TextBox20z.Location = New System.Drawing.Point(139, 26)
        Me.TextBox20z.Name = "TextBox20z"
        Me.TextBox20z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox21z
        '
        Me.TextBox21z.Location = New System.Drawing.Point(184, 26)
        Me.TextBox21z.Name = "TextBox21z"
        Me.TextBox21z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox22z
        '
        Me.TextBox22z.Location = New System.Drawing.Point(229, 26)
        Me.TextBox22z.Name = "TextBox22z"
        Me.TextBox22z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox23z
        '
        Me.TextBox23z.Location = New System.Drawing.Point(274, 26)
        Me.TextBox23z.Name = "TextBox23z"
        Me.TextBox23z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox24z
        '
        Me.TextBox24z.Location = New System.Drawing.Point(319, 26)
        Me.TextBox24z.Name = "TextBox24z"
        Me.TextBox24z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox25z
        '
        Me.TextBox25z.Location = New System.Drawing.Point(364, 26)
        Me.TextBox25z.Name = "TextBox25z"
        Me.TextBox25z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox26z
        '
        Me.TextBox26z.Location = New System.Drawing.Point(409, 26)
        Me.TextBox26z.Name = "TextBox26z"
        Me.TextBox26z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox27z
        '
        Me.TextBox27z.Location = New System.Drawing.Point(454, 26)
        Me.TextBox27z.Name = "TextBox27z"
        Me.TextBox27z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox28z
        '
        Me.TextBox28z.Location = New System.Drawing.Point(499, 26)
        Me.TextBox28z.Name = "TextBox28z"
        Me.TextBox28z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox29z
        '
        Me.TextBox29z.Location = New System.Drawing.Point(544, 26)
        Me.TextBox29z.Name = "TextBox29z"
        Me.TextBox29z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox30z
        '
        Me.TextBox30z.Location = New System.Drawing.Point(589, 26)
        Me.TextBox30z.Name = "TextBox30z"
        Me.TextBox30z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox31z
        '
        Me.TextBox31z.Location = New System.Drawing.Point(634, 26)
        Me.TextBox31z.Name = "TextBox31z"
        Me.TextBox31z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox32z
        '
        Me.TextBox32z.Location = New System.Drawing.Point(679, 26)
        Me.TextBox32z.Name = "TextBox32z"
        Me.TextBox32z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox33z
        '
        Me.TextBox33z.Location = New System.Drawing.Point(4, 48)
        Me.TextBox33z.Name = "TextBox33z"
        Me.TextBox33z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox34z
        '
        Me.TextBox34z.Location = New System.Drawing.Point(49, 48)
        Me.TextBox34z.Name = "TextBox34z"
        Me.TextBox34z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox35z
        '
        Me.TextBox35z.Location = New System.Drawing.Point(94, 48)
        Me.TextBox35z.Name = "TextBox35z"
        Me.TextBox35z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox36z
        '
        Me.TextBox36z.Location = New System.Drawing.Point(139, 48)
        Me.TextBox36z.Name = "TextBox36z"
        Me.TextBox36z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox37z
        '
        Me.TextBox37z.Location = New System.Drawing.Point(184, 48)
        Me.TextBox37z.Name = "TextBox37z"
        Me.TextBox37z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox38z
        '
        Me.TextBox38z.Location = New System.Drawing.Point(229, 48)
        Me.TextBox38z.Name = "TextBox38z"
        Me.TextBox38z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox39z
        '
        Me.TextBox39z.Location = New System.Drawing.Point(274, 48)
        Me.TextBox39z.Name = "TextBox39z"
        Me.TextBox39z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox40z
        '
        Me.TextBox40z.Location = New System.Drawing.Point(319, 48)
        Me.TextBox40z.Name = "TextBox40z"
        Me.TextBox40z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox41z
        '
        Me.TextBox41z.Location = New System.Drawing.Point(364, 48)
        Me.TextBox41z.Name = "TextBox41z"
        Me.TextBox41z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox42z
        '
        Me.TextBox42z.Location = New System.Drawing.Point(409, 48)
        Me.TextBox42z.Name = "TextBox42z"
        Me.TextBox42z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox43z
        '
        Me.TextBox43z.Location = New System.Drawing.Point(454, 48)
        Me.TextBox43z.Name = "TextBox43z"
        Me.TextBox43z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox44z
        '
        Me.TextBox44z.Location = New System.Drawing.Point(499, 48)
        Me.TextBox44z.Name = "TextBox44z"
        Me.TextBox44z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox45z
        '
        Me.TextBox45z.Location = New System.Drawing.Point(544, 48)
        Me.TextBox45z.Name = "TextBox45z"
        Me.TextBox45z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox46z
        '
        Me.TextBox46z.Location = New System.Drawing.Point(589, 48)
        Me.TextBox46z.Name = "TextBox46z"
        Me.TextBox46z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox47z
        '
        Me.TextBox47z.Location = New System.Drawing.Point(634, 48)
        Me.TextBox47z.Name = "TextBox47z"
        Me.TextBox47z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox48z
        '
        Me.TextBox48z.Location = New System.Drawing.Point(679, 48)
        Me.TextBox48z.Name = "TextBox48z"
        Me.TextBox48z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox49z
        '
        Me.TextBox49z.Location = New System.Drawing.Point(4, 70)
        Me.TextBox49z.Name = "TextBox49z"
        Me.TextBox49z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox50z
        '
        Me.TextBox50z.Location = New System.Drawing.Point(49, 70)
        Me.TextBox50z.Name = "TextBox50z"
        Me.TextBox50z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox51z
        '
        Me.TextBox51z.Location = New System.Drawing.Point(94, 70)
        Me.TextBox51z.Name = "TextBox51z"
        Me.TextBox51z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox52z
        '
        Me.TextBox52z.Location = New System.Drawing.Point(139, 70)
        Me.TextBox52z.Name = "TextBox52z"
        Me.TextBox52z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox53z
        '
        Me.TextBox53z.Location = New System.Drawing.Point(184, 70)
        Me.TextBox53z.Name = "TextBox53z"
        Me.TextBox53z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox54z
        '
        Me.TextBox54z.Location = New System.Drawing.Point(229, 70)
        Me.TextBox54z.Name = "TextBox54z"
        Me.TextBox54z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox55z
        '
        Me.TextBox55z.Location = New System.Drawing.Point(274, 70)
        Me.TextBox55z.Name = "TextBox55z"
        Me.TextBox55z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox56z
        '
        Me.TextBox56z.Location = New System.Drawing.Point(319, 70)
        Me.TextBox56z.Name = "TextBox56z"
        Me.TextBox56z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox57z
        '
        Me.TextBox57z.Location = New System.Drawing.Point(364, 70)
        Me.TextBox57z.Name = "TextBox57z"
        Me.TextBox57z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox58z
        '
        Me.TextBox58z.Location = New System.Drawing.Point(409, 70)
        Me.TextBox58z.Name = "TextBox58z"
        Me.TextBox58z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox59z
        '
        Me.TextBox59z.Location = New System.Drawing.Point(454, 70)
        Me.TextBox59z.Name = "TextBox59z"
        Me.TextBox59z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox60z
        '
        Me.TextBox60z.Location = New System.Drawing.Point(499, 70)
        Me.TextBox60z.Name = "TextBox60z"
        Me.TextBox60z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox61z
        '
        Me.TextBox61z.Location = New System.Drawing.Point(544, 70)
        Me.TextBox61z.Name = "TextBox61z"
        Me.TextBox61z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox62z
        '
        Me.TextBox62z.Location = New System.Drawing.Point(589, 70)
        Me.TextBox62z.Name = "TextBox62z"
        Me.TextBox62z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox63z
        '
        Me.TextBox63z.Location = New System.Drawing.Point(634, 70)
        Me.TextBox63z.Name = "TextBox63z"
        Me.TextBox63z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox64z
        '
        Me.TextBox64z.Location = New System.Drawing.Point(679, 70)
        Me.TextBox64z.Name = "TextBox64z"
        Me.TextBox64z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox65z
        '
        Me.TextBox65z.Location = New System.Drawing.Point(4, 92)
        Me.TextBox65z.Name = "TextBox65z"
        Me.TextBox65z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox66z
        '
        Me.TextBox66z.Location = New System.Drawing.Point(49, 92)
        Me.TextBox66z.Name = "TextBox66z"
        Me.TextBox66z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox67z
        '
        Me.TextBox67z.Location = New System.Drawing.Point(94, 92)
        Me.TextBox67z.Name = "TextBox67z"
        Me.TextBox67z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox68z
        '
        Me.TextBox68z.Location = New System.Drawing.Point(139, 92)
        Me.TextBox68z.Name = "TextBox68z"
        Me.TextBox68z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox69z
        '
        Me.TextBox69z.Location = New System.Drawing.Point(184, 92)
        Me.TextBox69z.Name = "TextBox69z"
        Me.TextBox69z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox70z
        '
        Me.TextBox70z.Location = New System.Drawing.Point(229, 92)
        Me.TextBox70z.Name = "TextBox70z"
        Me.TextBox70z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox71z
        '
        Me.TextBox71z.Location = New System.Drawing.Point(274, 92)
        Me.TextBox71z.Name = "TextBox71z"
        Me.TextBox71z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox72z
        '
        Me.TextBox72z.Location = New System.Drawing.Point(319, 92)
        Me.TextBox72z.Name = "TextBox72z"
        Me.TextBox72z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox73z
        '
        Me.TextBox73z.Location = New System.Drawing.Point(364, 92)
        Me.TextBox73z.Name = "TextBox73z"
        Me.TextBox73z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox74z
        '
        Me.TextBox74z.Location = New System.Drawing.Point(409, 92)
        Me.TextBox74z.Name = "TextBox74z"
        Me.TextBox74z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox75z
        '
        Me.TextBox75z.Location = New System.Drawing.Point(454, 92)
        Me.TextBox75z.Name = "TextBox75z"
        Me.TextBox75z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox76z
        '
        Me.TextBox76z.Location = New System.Drawing.Point(499, 92)
        Me.TextBox76z.Name = "TextBox76z"
        Me.TextBox76z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox77z
        '
        Me.TextBox77z.Location = New System.Drawing.Point(544, 92)
        Me.TextBox77z.Name = "TextBox77z"
        Me.TextBox77z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox78z
        '
        Me.TextBox78z.Location = New System.Drawing.Point(589, 92)
        Me.TextBox78z.Name = "TextBox78z"
        Me.TextBox78z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox79z
        '
        Me.TextBox79z.Location = New System.Drawing.Point(634, 92)
        Me.TextBox79z.Name = "TextBox79z"
        Me.TextBox79z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox80z
        '
        Me.TextBox80z.Location = New System.Drawing.Point(679, 92)
        Me.TextBox80z.Name = "TextBox80z"
        Me.TextBox80z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox81z
        '
        Me.TextBox81z.Location = New System.Drawing.Point(4, 114)
        Me.TextBox81z.Name = "TextBox81z"
        Me.TextBox81z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox82z
        '
        Me.TextBox82z.Location = New System.Drawing.Point(49, 114)
        Me.TextBox82z.Name = "TextBox82z"
        Me.TextBox82z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox83z
        '
        Me.TextBox83z.Location = New System.Drawing.Point(94, 114)
        Me.TextBox83z.Name = "TextBox83z"
        Me.TextBox83z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox84z
        '
        Me.TextBox84z.Location = New System.Drawing.Point(139, 114)
        Me.TextBox84z.Name = "TextBox84z"
        Me.TextBox84z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox85z
        '
        Me.TextBox85z.Location = New System.Drawing.Point(184, 114)
        Me.TextBox85z.Name = "TextBox85z"
        Me.TextBox85z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox86z
        '
        Me.TextBox86z.Location = New System.Drawing.Point(229, 114)
        Me.TextBox86z.Name = "TextBox86z"
        Me.TextBox86z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox87z
        '
        Me.TextBox87z.Location = New System.Drawing.Point(274, 114)
        Me.TextBox87z.Name = "TextBox87z"
        Me.TextBox87z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox88z
        '
        Me.TextBox88z.Location = New System.Drawing.Point(319, 114)
        Me.TextBox88z.Name = "TextBox88z"
        Me.TextBox88z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox89z
        '
        Me.TextBox89z.Location = New System.Drawing.Point(364, 114)
        Me.TextBox89z.Name = "TextBox89z"
        Me.TextBox89z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox90z
        '
        Me.TextBox90z.Location = New System.Drawing.Point(409, 114)
        Me.TextBox90z.Name = "TextBox90z"
        Me.TextBox90z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox91z
        '
        Me.TextBox91z.Location = New System.Drawing.Point(454, 114)
        Me.TextBox91z.Name = "TextBox91z"
        Me.TextBox91z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox92z
        '
        Me.TextBox92z.Location = New System.Drawing.Point(499, 114)
        Me.TextBox92z.Name = "TextBox92z"
        Me.TextBox92z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox93z
        '
        Me.TextBox93z.Location = New System.Drawing.Point(544, 114)
        Me.TextBox93z.Name = "TextBox93z"
        Me.TextBox93z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox94z
        '
        Me.TextBox94z.Location = New System.Drawing.Point(589, 114)
        Me.TextBox94z.Name = "TextBox94z"
        Me.TextBox94z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox95z
        '
        Me.TextBox95z.Location = New System.Drawing.Point(634, 114)
        Me.TextBox95z.Name = "TextBox95z"
        Me.TextBox95z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox96z
        '
        Me.TextBox96z.Location = New System.Drawing.Point(679, 114)
        Me.TextBox96z.Name = "TextBox96z"
        Me.TextBox96z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox103z
        '
        Me.TextBox103z.Location = New System.Drawing.Point(4, 136)
        Me.TextBox103z.Name = "TextBox103z"
        Me.TextBox103z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox104z
        '
        Me.TextBox104z.Location = New System.Drawing.Point(49, 136)
        Me.TextBox104z.Name = "TextBox104z"
        Me.TextBox104z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox105z
        '
        Me.TextBox105z.Location = New System.Drawing.Point(94, 136)
        Me.TextBox105z.Name = "TextBox105z"
        Me.TextBox105z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox106z
        '
        Me.TextBox106z.Location = New System.Drawing.Point(139, 136)
        Me.TextBox106z.Name = "TextBox106z"
        Me.TextBox106z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox107z
        '
        Me.TextBox107z.Location = New System.Drawing.Point(184, 136)
        Me.TextBox107z.Name = "TextBox107z"
        Me.TextBox107z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox108z
        '
        Me.TextBox108z.Location = New System.Drawing.Point(229, 136)
        Me.TextBox108z.Name = "TextBox108z"
        Me.TextBox108z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox109z
        '
        Me.TextBox109z.Location = New System.Drawing.Point(274, 136)
        Me.TextBox109z.Name = "TextBox109z"
        Me.TextBox109z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox110z
        '
        Me.TextBox110z.Location = New System.Drawing.Point(319, 136)
        Me.TextBox110z.Name = "TextBox110z"
        Me.TextBox110z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox111z
        '
        Me.TextBox111z.Location = New System.Drawing.Point(364, 136)
        Me.TextBox111z.Name = "TextBox111z"
        Me.TextBox111z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox112z
        '
        Me.TextBox112z.Location = New System.Drawing.Point(409, 136)
        Me.TextBox112z.Name = "TextBox112z"
        Me.TextBox112z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox113z
        '
        Me.TextBox113z.Location = New System.Drawing.Point(454, 136)
        Me.TextBox113z.Name = "TextBox113z"
        Me.TextBox113z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox114z
        '
        Me.TextBox114z.Location = New System.Drawing.Point(499, 136)
        Me.TextBox114z.Name = "TextBox114z"
        Me.TextBox114z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox115z
        '
        Me.TextBox115z.Location = New System.Drawing.Point(544, 136)
        Me.TextBox115z.Name = "TextBox115z"
        Me.TextBox115z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox116z
        '
        Me.TextBox116z.Location = New System.Drawing.Point(589, 136)
        Me.TextBox116z.Name = "TextBox116z"
        Me.TextBox116z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox117z
        '
        Me.TextBox117z.Location = New System.Drawing.Point(634, 136)
        Me.TextBox117z.Name = "TextBox117z"
        Me.TextBox117z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox118z
        '
        Me.TextBox118z.Location = New System.Drawing.Point(679, 136)
        Me.TextBox118z.Name = "TextBox118z"
        Me.TextBox118z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox119z
        '
        Me.TextBox119z.Location = New System.Drawing.Point(4, 158)
        Me.TextBox119z.Name = "TextBox119z"
        Me.TextBox119z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox120z
        '
        Me.TextBox120z.Location = New System.Drawing.Point(49, 158)
        Me.TextBox120z.Name = "TextBox120z"
        Me.TextBox120z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox121z
        '
        Me.TextBox121z.Location = New System.Drawing.Point(94, 158)
        Me.TextBox121z.Name = "TextBox121z"
        Me.TextBox121z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox122z
        '
        Me.TextBox122z.Location = New System.Drawing.Point(139, 158)
        Me.TextBox122z.Name = "TextBox122z"
        Me.TextBox122z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox123z
        '
        Me.TextBox123z.Location = New System.Drawing.Point(184, 158)
        Me.TextBox123z.Name = "TextBox123z"
        Me.TextBox123z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox124z
        '
        Me.TextBox124z.Location = New System.Drawing.Point(229, 158)
        Me.TextBox124z.Name = "TextBox124z"
        Me.TextBox124z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox125z
        '
        Me.TextBox125z.Location = New System.Drawing.Point(274, 158)
        Me.TextBox125z.Name = "TextBox125z"
        Me.TextBox125z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox126z
        '
        Me.TextBox126z.Location = New System.Drawing.Point(319, 158)
        Me.TextBox126z.Name = "TextBox126z"
        Me.TextBox126z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox127z
        '
        Me.TextBox127z.Location = New System.Drawing.Point(364, 158)
        Me.TextBox127z.Name = "TextBox127z"
        Me.TextBox127z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox128z
        '
        Me.TextBox128z.Location = New System.Drawing.Point(409, 158)
        Me.TextBox128z.Name = "TextBox128z"
        Me.TextBox128z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox129z
        '
        Me.TextBox129z.Location = New System.Drawing.Point(454, 158)
        Me.TextBox129z.Name = "TextBox129z"
        Me.TextBox129z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox130z
        '
        Me.TextBox130z.Location = New System.Drawing.Point(499, 158)
        Me.TextBox130z.Name = "TextBox130z"
        Me.TextBox130z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox131z
        '
        Me.TextBox131z.Location = New System.Drawing.Point(544, 158)
        Me.TextBox131z.Name = "TextBox131z"
        Me.TextBox131z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox132z
        '
        Me.TextBox132z.Location = New System.Drawing.Point(589, 158)
        Me.TextBox132z.Name = "TextBox132z"
        Me.TextBox132z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox133z
        '
        Me.TextBox133z.Location = New System.Drawing.Point(634, 158)
        Me.TextBox133z.Name = "TextBox133z"
        Me.TextBox133z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox134z
        '
        Me.TextBox134z.Location = New System.Drawing.Point(679, 158)
        Me.TextBox134z.Name = "TextBox134z"
        Me.TextBox134z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox135z
        '
        Me.TextBox135z.Location = New System.Drawing.Point(4, 180)
        Me.TextBox135z.Name = "TextBox135z"
        Me.TextBox135z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox136z
        '
        Me.TextBox136z.Location = New System.Drawing.Point(49, 180)
        Me.TextBox136z.Name = "TextBox136z"
        Me.TextBox136z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox137z
        '
        Me.TextBox137z.Location = New System.Drawing.Point(94, 180)
        Me.TextBox137z.Name = "TextBox137z"
        Me.TextBox137z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox138z
        '
        Me.TextBox138z.Location = New System.Drawing.Point(139, 180)
        Me.TextBox138z.Name = "TextBox138z"
        Me.TextBox138z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox139z
        '
        Me.TextBox139z.Location = New System.Drawing.Point(184, 180)
        Me.TextBox139z.Name = "TextBox139z"
        Me.TextBox139z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox140z
        '
        Me.TextBox140z.Location = New System.Drawing.Point(229, 180)
        Me.TextBox140z.Name = "TextBox140z"
        Me.TextBox140z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox141z
        '
        Me.TextBox141z.Location = New System.Drawing.Point(274, 180)
        Me.TextBox141z.Name = "TextBox141z"
        Me.TextBox141z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox142z
        '
        Me.TextBox142z.Location = New System.Drawing.Point(319, 180)
        Me.TextBox142z.Name = "TextBox142z"
        Me.TextBox142z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox143z
        '
        Me.TextBox143z.Location = New System.Drawing.Point(364, 180)
        Me.TextBox143z.Name = "TextBox143z"
        Me.TextBox143z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox144z
        '
        Me.TextBox144z.Location = New System.Drawing.Point(409, 180)
        Me.TextBox144z.Name = "TextBox144z"
        Me.TextBox144z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox145z
        '
        Me.TextBox145z.Location = New System.Drawing.Point(454, 180)
        Me.TextBox145z.Name = "TextBox145z"
        Me.TextBox145z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox146z
        '
        Me.TextBox146z.Location = New System.Drawing.Point(499, 180)
        Me.TextBox146z.Name = "TextBox146z"
        Me.TextBox146z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox147z
        '
        Me.TextBox147z.Location = New System.Drawing.Point(544, 180)
        Me.TextBox147z.Name = "TextBox147z"
        Me.TextBox147z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox148z
        '
        Me.TextBox148z.Location = New System.Drawing.Point(589, 180)
        Me.TextBox148z.Name = "TextBox148z"
        Me.TextBox148z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox149z
        '
        Me.TextBox149z.Location = New System.Drawing.Point(634, 180)
        Me.TextBox149z.Name = "TextBox149z"
        Me.TextBox149z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox150z
        '
        Me.TextBox150z.Location = New System.Drawing.Point(679, 180)
        Me.TextBox150z.Name = "TextBox150z"
        Me.TextBox150z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox151z
        '
        Me.TextBox151z.Location = New System.Drawing.Point(4, 202)
        Me.TextBox151z.Name = "TextBox151z"
        Me.TextBox151z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox152z
        '
        Me.TextBox152z.Location = New System.Drawing.Point(49, 202)
        Me.TextBox152z.Name = "TextBox152z"
        Me.TextBox152z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox153z
        '
        Me.TextBox153z.Location = New System.Drawing.Point(94, 202)
        Me.TextBox153z.Name = "TextBox153z"
        Me.TextBox153z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox154z
        '
        Me.TextBox154z.Location = New System.Drawing.Point(139, 202)
        Me.TextBox154z.Name = "TextBox154z"
        Me.TextBox154z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox155z
        '
        Me.TextBox155z.Location = New System.Drawing.Point(184, 202)
        Me.TextBox155z.Name = "TextBox155z"
        Me.TextBox155z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox156z
        '
        Me.TextBox156z.Location = New System.Drawing.Point(229, 202)
        Me.TextBox156z.Name = "TextBox156z"
        Me.TextBox156z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox157z
        '
        Me.TextBox157z.Location = New System.Drawing.Point(274, 202)
        Me.TextBox157z.Name = "TextBox157z"
        Me.TextBox157z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox158z
        '
        Me.TextBox158z.Location = New System.Drawing.Point(319, 202)
        Me.TextBox158z.Name = "TextBox158z"
        Me.TextBox158z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox159z
        '
        Me.TextBox159z.Location = New System.Drawing.Point(364, 202)
        Me.TextBox159z.Name = "TextBox159z"
        Me.TextBox159z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox160z
        '
        Me.TextBox160z.Location = New System.Drawing.Point(409, 202)
        Me.TextBox160z.Name = "TextBox160z"
        Me.TextBox160z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox161z
        '
        Me.TextBox161z.Location = New System.Drawing.Point(454, 202)
        Me.TextBox161z.Name = "TextBox161z"
        Me.TextBox161z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox162z
        '
        Me.TextBox162z.Location = New System.Drawing.Point(499, 202)
        Me.TextBox162z.Name = "TextBox162z"
        Me.TextBox162z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox163z
        '
        Me.TextBox163z.Location = New System.Drawing.Point(544, 202)
        Me.TextBox163z.Name = "TextBox163z"
        Me.TextBox163z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox164z
        '
        Me.TextBox164z.Location = New System.Drawing.Point(589, 202)
        Me.TextBox164z.Name = "TextBox164z"
        Me.TextBox164z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox165z
        '
        Me.TextBox165z.Location = New System.Drawing.Point(634, 202)
        Me.TextBox165z.Name = "TextBox165z"
        Me.TextBox165z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox166z
        '
        Me.TextBox166z.Location = New System.Drawing.Point(679, 202)
        Me.TextBox166z.Name = "TextBox166z"
        Me.TextBox166z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox167z
        '
        Me.TextBox167z.Location = New System.Drawing.Point(4, 224)
        Me.TextBox167z.Name = "TextBox167z"
        Me.TextBox167z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox168z
        '
        Me.TextBox168z.Location = New System.Drawing.Point(49, 224)
        Me.TextBox168z.Name = "TextBox168z"
        Me.TextBox168z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox169z
        '
        Me.TextBox169z.Location = New System.Drawing.Point(94, 224)
        Me.TextBox169z.Name = "TextBox169z"
        Me.TextBox169z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox170z
        '
        Me.TextBox170z.Location = New System.Drawing.Point(139, 224)
        Me.TextBox170z.Name = "TextBox170z"
        Me.TextBox170z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox171z
        '
        Me.TextBox171z.Location = New System.Drawing.Point(184, 224)
        Me.TextBox171z.Name = "TextBox171z"
        Me.TextBox171z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox172z
        '
        Me.TextBox172z.Location = New System.Drawing.Point(229, 224)
        Me.TextBox172z.Name = "TextBox172z"
        Me.TextBox172z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox173z
        '
        Me.TextBox173z.Location = New System.Drawing.Point(274, 224)
        Me.TextBox173z.Name = "TextBox173z"
        Me.TextBox173z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox174z
        '
        Me.TextBox174z.Location = New System.Drawing.Point(319, 224)
        Me.TextBox174z.Name = "TextBox174z"
        Me.TextBox174z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox175z
        '
        Me.TextBox175z.Location = New System.Drawing.Point(364, 224)
        Me.TextBox175z.Name = "TextBox175z"
        Me.TextBox175z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox176z
        '
        Me.TextBox176z.Location = New System.Drawing.Point(409, 224)
        Me.TextBox176z.Name = "TextBox176z"
        Me.TextBox176z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox177z
        '
        Me.TextBox177z.Location = New System.Drawing.Point(454, 224)
        Me.TextBox177z.Name = "TextBox177z"
        Me.TextBox177z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox178z
        '
        Me.TextBox178z.Location = New System.Drawing.Point(499, 224)
        Me.TextBox178z.Name = "TextBox178z"
        Me.TextBox178z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox179z
        '
        Me.TextBox179z.Location = New System.Drawing.Point(544, 224)
        Me.TextBox179z.Name = "TextBox179z"
        Me.TextBox179z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox180z
        '
        Me.TextBox180z.Location = New System.Drawing.Point(589, 224)
        Me.TextBox180z.Name = "TextBox180z"
        Me.TextBox180z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox181z
        '
        Me.TextBox181z.Location = New System.Drawing.Point(634, 224)
        Me.TextBox181z.Name = "TextBox181z"
        Me.TextBox181z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox182z
        '
        Me.TextBox182z.Location = New System.Drawing.Point(679, 224)
        Me.TextBox182z.Name = "TextBox182z"
        Me.TextBox182z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox183z
        '
        Me.TextBox183z.Location = New System.Drawing.Point(4, 246)
        Me.TextBox183z.Name = "TextBox183z"
        Me.TextBox183z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox184z
        '
        Me.TextBox184z.Location = New System.Drawing.Point(49, 246)
        Me.TextBox184z.Name = "TextBox184z"
        Me.TextBox184z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox185z
        '
        Me.TextBox185z.Location = New System.Drawing.Point(94, 246)
        Me.TextBox185z.Name = "TextBox185z"
        Me.TextBox185z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox186z
        '
        Me.TextBox186z.Location = New System.Drawing.Point(139, 246)
        Me.TextBox186z.Name = "TextBox186z"
        Me.TextBox186z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox187z
        '
        Me.TextBox187z.Location = New System.Drawing.Point(184, 246)
        Me.TextBox187z.Name = "TextBox187z"
        Me.TextBox187z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox188z
        '
        Me.TextBox188z.Location = New System.Drawing.Point(229, 246)
        Me.TextBox188z.Name = "TextBox188z"
        Me.TextBox188z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox189z
        '
        Me.TextBox189z.Location = New System.Drawing.Point(274, 246)
        Me.TextBox189z.Name = "TextBox189z"
        Me.TextBox189z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox190z
        '
        Me.TextBox190z.Location = New System.Drawing.Point(319, 246)
        Me.TextBox190z.Name = "TextBox190z"
        Me.TextBox190z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox191z
        '
        Me.TextBox191z.Location = New System.Drawing.Point(364, 246)
        Me.TextBox191z.Name = "TextBox191z"
        Me.TextBox191z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox192z
        '
        Me.TextBox192z.Location = New System.Drawing.Point(409, 246)
        Me.TextBox192z.Name = "TextBox192z"
        Me.TextBox192z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox193z
        '
        Me.TextBox193z.Location = New System.Drawing.Point(454, 246)
        Me.TextBox193z.Name = "TextBox193z"
        Me.TextBox193z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox194z
        '
        Me.TextBox194z.Location = New System.Drawing.Point(499, 246)
        Me.TextBox194z.Name = "TextBox194z"
        Me.TextBox194z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox195z
        '
        Me.TextBox195z.Location = New System.Drawing.Point(544, 246)
        Me.TextBox195z.Name = "TextBox195z"
        Me.TextBox195z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox196z
        '
        Me.TextBox196z.Location = New System.Drawing.Point(589, 246)
        Me.TextBox196z.Name = "TextBox196z"
        Me.TextBox196z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox197z
        '
        Me.TextBox197z.Location = New System.Drawing.Point(634, 246)
        Me.TextBox197z.Name = "TextBox197z"
        Me.TextBox197z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox198z
        '
        Me.TextBox198z.Location = New System.Drawing.Point(679, 246)
        Me.TextBox198z.Name = "TextBox198z"
        Me.TextBox198z.Size = New System.Drawing.Size(44, 20)
        '
        'TextBox97z
        '
        Me.TextBox97z.Location = New System.Drawing.Point(10, 300)
        Me.TextBox97z.Name = "TextBox97z"
        Me.TextBox97z.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox98z
        '
        Me.TextBox98z.Location = New System.Drawing.Point(100, 300)
        Me.TextBox98z.Name = "TextBox98z"
        Me.TextBox98z.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox99z
        '
        Me.TextBox99z.Location = New System.Drawing.Point(190, 300)
        Me.TextBox99z.Name = "TextBox99z"
        Me.TextBox99z.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox100z
        '
        Me.TextBox100z.Location = New System.Drawing.Point(280, 300)
        Me.TextBox100z.Name = "TextBox100z"
        Me.TextBox100z.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox101z
        '
        Me.TextBox101z.Location = New System.Drawing.Point(370, 300)
        Me.TextBox101z.Name = "TextBox101z"
        Me.TextBox101z.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox102z
        '
        Me.TextBox102z.Location = New System.Drawing.Point(460, 300)
        Me.TextBox102z.Name = "TextBox102z"
        Me.TextBox102z.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox1Q
        '
        Me.TextBox1Q.Location = New System.Drawing.Point(550, 300)
        Me.TextBox1Q.Name = "TextBox1Q"
        Me.TextBox1Q.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox2Q
        '
        Me.TextBox2Q.Location = New System.Drawing.Point(640, 300)
        Me.TextBox2Q.Name = "TextBox2Q"
        Me.TextBox2Q.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox3Q
        '
        Me.TextBox3Q.Location = New System.Drawing.Point(10, 324)
        Me.TextBox3Q.Name = "TextBox3Q"
        Me.TextBox3Q.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox4Q
        '
        Me.TextBox4Q.Location = New System.Drawing.Point(100, 324)
        Me.TextBox4Q.Name = "TextBox4Q"
        Me.TextBox4Q.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox5Q
        '
        Me.TextBox5Q.Location = New System.Drawing.Point(190, 324)
        Me.TextBox5Q.Name = "TextBox5Q"
        Me.TextBox5Q.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox6Q
        '
        Me.TextBox6Q.Location = New System.Drawing.Point(280, 324)
        Me.TextBox6Q.Name = "TextBox6Q"
        Me.TextBox6Q.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox7Q
        '
        Me.TextBox7Q.Location = New System.Drawing.Point(370, 324)
        Me.TextBox7Q.Name = "TextBox7Q"
        Me.TextBox7Q.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox8Q
        '
        Me.TextBox8Q.Location = New System.Drawing.Point(460, 324)
        Me.TextBox8Q.Name = "TextBox8Q"
        Me.TextBox8Q.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox9Q
        '
        Me.TextBox9Q.Location = New System.Drawing.Point(550, 324)
        Me.TextBox9Q.Name = "TextBox9Q"
        Me.TextBox9Q.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox10Q
        '
        Me.TextBox10Q.Location = New System.Drawing.Point(640, 324)
        Me.TextBox10Q.Name = "TextBox10Q"
        Me.TextBox10Q.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox11Q
        '
        Me.TextBox11Q.Location = New System.Drawing.Point(10, 348)
        Me.TextBox11Q.Name = "TextBox11Q"
        Me.TextBox11Q.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox12Q
        '
        Me.TextBox12Q.Location = New System.Drawing.Point(100, 348)
        Me.TextBox12Q.Name = "TextBox12Q"
        Me.TextBox12Q.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox13Q
        '
        Me.TextBox13Q.Location = New System.Drawing.Point(190, 348)
        Me.TextBox13Q.Name = "TextBox13Q"
        Me.TextBox13Q.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox14Q
        '
        Me.TextBox14Q.Location = New System.Drawing.Point(280, 348)
        Me.TextBox14Q.Name = "TextBox14Q"
        Me.TextBox14Q.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox15Q
        '
        Me.TextBox15Q.Location = New System.Drawing.Point(370, 348)
        Me.TextBox15Q.Name = "TextBox15Q"
        Me.TextBox15Q.Size = New System.Drawing.Size(85, 20)
        '
        'TextBox16Q
        '
        Me.TextBox16Q.Location = New System.Drawing.Point(460, 348)
        Me.TextBox16Q.Name = "TextBox16Q"
        Me.TextBox16Q.Size = New System.Drawing.Size(85, 20)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 380)
        Me.Label1.Name = "Label1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(80, 380)
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(150, 380)
        Me.Label11.Name = "Label11"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(220, 380)
        Me.Label12.Name = "Label12"
        '
        'Label1z
        '
        Me.Label1z.AutoSize = True
        Me.Label1z.Location = New System.Drawing.Point(290, 380)
        Me.Label1z.Name = "Label1z"
        '
        'Label2z
        '
        Me.Label2z.AutoSize = True
        Me.Label2z.Location = New System.Drawing.Point(360, 380)
        Me.Label2z.Name = "Label2z"
        '
        'Label3z
        '
        Me.Label3z.AutoSize = True
        Me.Label3z.Location = New System.Drawing.Point(430, 380)
        Me.Label3z.Name = "Label3z"
        '
        'Label4z
        '
        Me.Label4z.AutoSize = True
        Me.Label4z.Location = New System.Drawing.Point(500, 380)
        Me.Label4z.Name = "Label4z"
        '
        'Label5z
        '
        Me.Label5z.AutoSize = True
        Me.Label5z.Location = New System.Drawing.Point(570, 380)
        Me.Label5z.Name = "Label5z"
        '
        'Label6z
        '
        Me.Label6z.AutoSize = True
        Me.Label6z.Location = New System.Drawing.Point(640, 380)
        Me.Label6z.Name = "Label6z"
        '
        'Label7z
        '
        Me.Label7z.AutoSize = True
        Me.Label7z.Location = New System.Drawing.Point(10, 398)
        Me.Label7z.Name = "Label7z"
        '
        'Label8z
        '
        Me.Label8z.AutoSize = True
        Me.Label8z.Location = New System.Drawing.Point(80, 398)
        Me.Label8z.Name = "Label8z"
        '
        'Label9z
        '
        Me.Label9z.AutoSize = True
        Me.Label9z.Location = New System.Drawing.Point(150, 398)
        Me.Label9z.Name = "Label9z"
        '
        'Label10z
        '
        Me.Label10z.AutoSize = True
        Me.Label10z.Location = New System.Drawing.Point(220, 398)
        Me.Label10z.Name = "Label10z"
        '
        'Label11z
        '
        Me.Label11z.AutoSize = True
        Me.Label11z.Location = New System.Drawing.Point(290, 398)
        Me.Label11z.Name = "Label11z"
        '
        'Label12z
        '
        Me.Label12z.AutoSize = True
        Me.Label12z.Location = New System.Drawing.Point(360, 398)
        Me.Label12z.Name = "Label12z"
        '
        'Label15z
        '
        Me.Label15z.AutoSize = True
        Me.Label15z.Location = New System.Drawing.Point(430, 398)
        Me.Label15z.Name = "Label15z"
        '
        'Label84z
        '
        Me.Label84z.AutoSize = True
        Me.Label84z.Location = New System.Drawing.Point(500, 398)
        Me.Label84z.Name = "Label84z"
        '
        'Label85z
        '
        Me.Label85z.AutoSize = True
        Me.Label85z.Location = New System.Drawing.Point(570, 398)
        Me.Label85z.Name = "Label85z"
        '
        'Label86z
        '
        Me.Label86z.AutoSize = True
        Me.Label86z.Location = New System.Drawing.Point(640, 398)
        Me.Label86z.Name = "Label86z"
        '
        'Label87z
        '
        Me.Label87z.AutoSize = True
        Me.Label87z.Location = New System.Drawing.Point(10, 416)
        Me.Label87z.Name = "Label87z"
        '
        'Label88z
        '
        Me.Label88z.AutoSize = True
        Me.Label88z.Location = New System.Drawing.Point(80, 416)
        Me.Label88z.Name = "Label88z"
        '
        'Label89z
        '
        Me.Label89z.AutoSize = True
        Me.Label89z.Location = New System.Drawing.Point(150, 416)
        Me.Label89z.Name = "Label89z"
        '
        'Label90z
        '
        Me.Label90z.AutoSize = True
        Me.Label90z.Location = New System.Drawing.Point(220, 416)
        Me.Label90z.Name = "Label90z"
        '
        'Label91z
        '
        Me.Label91z.AutoSize = True
        Me.Label91z.Location = New System.Drawing.Point(290, 416)
        Me.Label91z.Name = "Label91z"
        '
        'Label92z
        '
        Me.Label92z.AutoSize = True
        Me.Label92z.Location = New System.Drawing.Point(360, 416)
        Me.Label92z.Name = "Label92z"
        '
        'Label93z
        '
        Me.Label93z.AutoSize = True
        Me.Label93z.Location = New System.Drawing.Point(430, 416)
        Me.Label93z.Name = "Label93z"
        '
        'Label94z
        '
        Me.Label94z.AutoSize = True
        Me.Label94z.Location = New System.Drawing.Point(500, 416)
        Me.Label94z.Name = "Label94z"
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox1z, Me.TextBox2z, Me.TextBox3z, Me.TextBox4z, Me.TextBox5z, Me.TextBox6z, Me.TextBox7z, Me.TextBox8z, Me.TextBox9z, Me.TextBox10z, Me.TextBox11z, Me.TextBox12z, Me.TextBox13z, Me.TextBox14z, Me.TextBox15z, Me.TextBox16z, Me.TextBox17z, Me.TextBox18z, Me.TextBox19z, Me.TextBox20z, Me.TextBox21z, Me.TextBox22z, Me.TextBox23z, Me.TextBox24z, Me.TextBox25z, Me.TextBox26z, Me.TextBox27z, Me.TextBox28z, Me.TextBox29z, Me.TextBox30z, Me.TextBox31z, Me.TextBox32z, Me.TextBox33z, Me.TextBox34z, Me.TextBox35z, Me.TextBox36z, Me.TextBox37z, Me.TextBox38z, Me.TextBox39z, Me.TextBox40z, Me.TextBox41z, Me.TextBox42z, Me.TextBox43z, Me.TextBox44z, Me.TextBox45z, Me.TextBox46z, Me.TextBox47z, Me.TextBox48z, Me.TextBox49z, Me.TextBox50z, Me.TextBox51z, Me.TextBox52z, Me.TextBox53z, Me.TextBox54z, Me.TextBox55z, Me.TextBox56z, Me.TextBox57z, Me.TextBox58z, Me.TextBox59z, Me.TextBox60z, Me.TextBox61z, Me.TextBox62z, Me.TextBox63z, Me.TextBox64z, Me.TextBox65z, Me.TextBox66z, Me.TextBox67z, Me.TextBox68z, Me.TextBox69z, Me.TextBox70z, Me.TextBox71z, Me.TextBox72z, Me.TextBox73z, Me.TextBox74z, Me.TextBox75z, Me.TextBox76z, Me.TextBox77z, Me.TextBox78z, Me.TextBox79z, Me.TextBox80z, Me.TextBox81z, Me.TextBox82z, Me.TextBox83z, Me.TextBox84z, Me.TextBox85z, Me.TextBox86z, Me.TextBox87z, Me.TextBox88z, Me.TextBox89z, Me.TextBox90z, Me.TextBox91z, Me.TextBox92z, Me.TextBox93z, Me.TextBox94z, Me.TextBox95z, Me.TextBox96z, Me.TextBox103z, Me.TextBox104z, Me.TextBox105z, Me.TextBox106z, Me.TextBox107z, Me.TextBox108z, Me.TextBox109z, Me.TextBox110z, Me.TextBox111z, Me.TextBox112z, Me.TextBox113z, Me.TextBox114z, Me.TextBox115z, Me.TextBox116z, Me.TextBox117z, Me.TextBox118z, Me.TextBox119z, Me.TextBox120z, Me.TextBox121z, Me.TextBox122z, Me.TextBox123z, Me.TextBox124z, Me.TextBox125z, Me.TextBox126z, Me.TextBox127z, Me.TextBox128z, Me.TextBox129z, Me.TextBox130z, Me.TextBox131z, Me.TextBox132z, Me.TextBox133z, Me.TextBox134z, Me.TextBox135z, Me.TextBox136z, Me.TextBox137z, Me.TextBox138z, Me.TextBox139z, Me.TextBox140z, Me.TextBox141z, Me.TextBox142z, Me.TextBox143z, Me.TextBox144z, Me.TextBox145z, Me.TextBox146z, Me.TextBox147z, Me.TextBox148z, Me.TextBox149z, Me.TextBox150z, Me.TextBox151z, Me.TextBox152z, Me.TextBox153z, Me.TextBox154z, Me.TextBox155z, Me.TextBox156z, Me.TextBox157z, Me.TextBox158z, Me.TextBox159z, Me.TextBox160z, Me.TextBox161z, Me.TextBox162z, Me.TextBox163z, Me.TextBox164z, Me.TextBox165z, Me.TextBox166z, Me.TextBox167z, Me.TextBox168z, Me.TextBox169z, Me.TextBox170z, Me.TextBox171z, Me.TextBox172z, Me.TextBox173z, Me.TextBox174z, Me.TextBox175z, Me.TextBox176z, Me.TextBox177z, Me.TextBox178z, Me.TextBox179z, Me.TextBox180z, Me.TextBox181z, Me.TextBox182z, Me.TextBox183z, Me.TextBox184z, Me.TextBox185z, Me.TextBox186z, Me.TextBox187z, Me.TextBox188z, Me.TextBox189z, Me.TextBox190z, Me.TextBox191z, Me.TextBox192z, Me.TextBox193z, Me.TextBox194z, Me.TextBox195z, Me.TextBox196z, Me.TextBox197z, Me.TextBox198z})
        Me.Panel1.Location = New System.Drawing.Point(10, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(730, 280)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Location = New System.Drawing.Point(750, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(120, 70)
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Text = "RadioButton1"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Text = "RadioButton2"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(10, 460)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(730, 120)
        '
        'PrintPreviewDialog2
        '
        Me.PrintPreviewDialog2.Document = Me.PrintDocument2
        Me.PrintPreviewDialog2.Name = "PrintPreviewDialog2"
        '
        'WPS_sid2
        '
        Me.ClientSize = New System.Drawing.Size(880, 600)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel1, Me.GroupBox1, Me.RichTextBox2, Me.TextBox97z, Me.TextBox98z, Me.TextBox99z, Me.TextBox100z, Me.TextBox101z, Me.TextBox102z, Me.TextBox1Q, Me.TextBox2Q, Me.TextBox3Q, Me.TextBox4Q, Me.TextBox5Q, Me.TextBox6Q, Me.TextBox7Q, Me.TextBox8Q, Me.TextBox9Q, Me.TextBox10Q, Me.TextBox11Q, Me.TextBox12Q, Me.TextBox13Q, Me.TextBox14Q, Me.TextBox15Q, Me.TextBox16Q, Me.Label1, Me.Label10, Me.Label11, Me.Label12, Me.Label1z, Me.Label2z, Me.Label3z, Me.Label4z, Me.Label5z, Me.Label6z, Me.Label7z, Me.Label8z, Me.Label9z, Me.Label10z, Me.Label11z, Me.Label12z, Me.Label15z, Me.Label84z, Me.Label85z, Me.Label86z, Me.Label87z, Me.Label88z, Me.Label89z, Me.Label90z, Me.Label91z, Me.Label92z, Me.Label93z, Me.Label94z})
        Me.Name = "WPS_sid2"
        Me.Text = "WPS sida 2"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents TextBox97z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102z As System.Windows.Forms.TextBox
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1z As System.Windows.Forms.Label
    Friend WithEvents Label2z As System.Windows.Forms.Label
    Friend WithEvents Label3z As System.Windows.Forms.Label
    Friend WithEvents Label4z As System.Windows.Forms.Label
    Friend WithEvents Label5z As System.Windows.Forms.Label
    Friend WithEvents Label6z As System.Windows.Forms.Label
    Friend WithEvents Label7z As System.Windows.Forms.Label
    Friend WithEvents Label8z As System.Windows.Forms.Label
    Friend WithEvents Label9z As System.Windows.Forms.Label
    Friend WithEvents Label10z As System.Windows.Forms.Label
    Friend WithEvents Label11z As System.Windows.Forms.Label
    Friend WithEvents Label12z As System.Windows.Forms.Label
    Friend WithEvents Label15z As System.Windows.Forms.Label
    Friend WithEvents Label84z As System.Windows.Forms.Label
    Friend WithEvents Label85z As System.Windows.Forms.Label
    Friend WithEvents Label86z As System.Windows.Forms.Label
    Friend WithEvents Label87z As System.Windows.Forms.Label
    Friend WithEvents Label88z As System.Windows.Forms.Label
    Friend WithEvents Label89z As System.Windows.Forms.Label
    Friend WithEvents Label90z As System.Windows.Forms.Label
    Friend WithEvents Label91z As System.Windows.Forms.Label
    Friend WithEvents Label92z As System.Windows.Forms.Label
    Friend WithEvents Label93z As System.Windows.Forms.Label
    Friend WithEvents Label94z As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog2 As System.Windows.Forms.PrintPreviewDialog
End Class
