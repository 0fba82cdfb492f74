' Holds the controls and state of a Windows Forms form named WPS: a panel, group boxes and tab
' pages with many numbered text boxes, combo boxes, labels, buttons, radio buttons and check
' boxes, plus fields for drawing with pens and curves, for printing and for a licence object.
' Nearly every control field is Friend WithEvents, so other types in the assembly can reach it and
' Handles-clause handlers follow whatever control is assigned to it. The drawing fields share
' mouse, position, colour and bitmap state, and the printing fields pair a PrintDocument with a
' font, a reader and bitmaps. The Public fields carry flags, a tension value and a licence that
' any code holding the form can read or set.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.ComponentModel
Imports System.Security.Permissions
Imports System.Web
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.ServiceModel
Imports Rhino.Licensing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Panel1 is a container control. With AutoScroll on, a Panel scrolls its children when they
    ''' extend past its client area, and moving or hiding it moves or hides every control inside it.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each WithEvents field is a property behind the scenes. Assigning a new TextBox removes the
    ''' Handles-clause handlers from the old instance and attaches them to the new one, and setting
    ''' the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents TextBox198 As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents TextBox197 As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    ''' <summary>
    ''' These boxes form one long numbered run. Their Text is always a String, so any number typed
    ''' into them must be parsed. Double.Parse throws on non-numeric or blank text, while
    ''' Double.TryParse returns False instead.
    ''' </summary>
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Labels only display text here. A Label takes no focus and raises no text-change events from
    ''' the user, so only code writes its Text.
    ''' </summary>
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The numbers in these names do not follow screen order or grouping: TextBox195 sits beside
    ''' Label99 and TextBox196 appears later. The name alone does not tell where a box lies on the
    ''' form.
    ''' </summary>
    Friend WithEvents TextBox195 As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ComboBox reports SelectedIndex -1 and SelectedItem Nothing while no entry is chosen. With
    ''' DropDownStyle DropDown, the user can also type Text that matches no item, so code reading
    ''' these boxes must cover both cases.
    ''' </summary>
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' DateTimePicker.Value is a DateTime that is never Nothing. An unset state exists only through
    ''' Checked when ShowCheckBox is on. Setting Value outside MinDate or MaxDate throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' ComboBox2 through ComboBox4 sit next to Label29 through Label31, but only the layout code
    ''' fixes which label describes which box.
    ''' </summary>
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' The ComboBox5 to ComboBox15 run is declared as one block. Changing its Items or
    ''' SelectedIndex in code raises SelectedIndexChanged just as a user choice does, so any
    ''' Handles-clause handler runs on both.
    ''' </summary>
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' TextBox196 and Label96 are declared apart from the lower-numbered boxes. Their declared
    ''' order says nothing about tab order, which comes from each control's TabIndex.
    ''' </summary>
    Friend WithEvents TextBox196 As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents TextBox188 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox187 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox189 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    ''' <summary>
    ''' The numbers here jump, with TextBox174 and TextBox176 not declared, so a loop that builds
    ''' names such as "TextBox" &amp; n and looks them up in Controls must expect a miss for some n.
    ''' </summary>
    Friend WithEvents TextBox175 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox173 As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents TextBox172 As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents TextBox171 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents TextBox170 As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents TextBox169 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents TextBox168 As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents TextBox167 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This descending run from TextBox97 down to TextBox67 also skips numbers. Controls.Find
    ''' returns an empty array for a name that no control has, and Controls(name) returns Nothing.
    ''' </summary>
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each Button raises Click on a mouse click and, while it has focus, on Space or Enter. A
    ''' button set as the form's AcceptButton also clicks on Enter from anywhere on the form.
    ''' </summary>
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' These boxes continue the numbered text box range, in descending order, between the buttons
    ''' and the R-suffixed controls.
    ''' </summary>
    Friend WithEvents TextBox193 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox192 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox191 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox190 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox186 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox183 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox181 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox180 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Vfog1 is a Button whose name does not follow the ButtonN pattern. A Handles clause ties to
    ''' the field name, so renaming it also means changing every Handles Vfog1.Click.
    ''' </summary>
    Friend WithEvents Vfog1 As System.Windows.Forms.Button
    ''' <summary>
    ''' The R suffix sets these combo and text boxes apart from the plain numbered ones. The suffix
    ''' is part of the identifier, so ComboBox25R and a ComboBox25 would be separate fields.
    ''' </summary>
    Friend WithEvents ComboBox25R As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox24R As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox202R As System.Windows.Forms.TextBox
    Friend WithEvents TextBox201R As System.Windows.Forms.TextBox
    Friend WithEvents TextBox200R As System.Windows.Forms.TextBox
    Friend WithEvents TextBox199R As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents TextBox203R As System.Windows.Forms.TextBox
    ''' <summary>
    ''' GroupBox2 draws a captioned frame and acts as a container. RadioButtons placed directly
    ''' inside it are mutually exclusive only with each other and not with radio buttons elsewhere.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox26R As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox206R As System.Windows.Forms.TextBox
    Friend WithEvents TextBox205R As System.Windows.Forms.TextBox
    Friend WithEvents TextBox204R As System.Windows.Forms.TextBox
    Friend WithEvents TextBox208R As System.Windows.Forms.TextBox
    Friend WithEvents TextBox207R As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents TextBox210R As System.Windows.Forms.TextBox
    Friend WithEvents TextBox209R As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Xfog_Kfog1 is a Button. The underscore is part of the identifier and not a VB line
    ''' continuation, because it is neither preceded by a space nor at the end of a line.
    ''' </summary>
    Friend WithEvents Xfog_Kfog1 As System.Windows.Forms.Button
    ''' <summary>
    ''' GroupBox3 holds its own set of R-suffixed combo and text boxes. Disabling a GroupBox
    ''' disables every child control it contains.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox29R As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox28R As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox27R As System.Windows.Forms.ComboBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents ComboBox30R As System.Windows.Forms.ComboBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents TextBox213R As System.Windows.Forms.TextBox
    Friend WithEvents TextBox212R As System.Windows.Forms.TextBox
    Friend WithEvents TextBox211R As System.Windows.Forms.TextBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents TextBox214R As System.Windows.Forms.TextBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    ''' <summary>
    ''' Kälfogar contains a non-ASCII letter, which VB allows in identifiers. The source file must
    ''' be saved in an encoding that keeps that character, or the field and its Handles clauses no
    ''' longer match.
    ''' </summary>
    Friend WithEvents Kälfogar As System.Windows.Forms.Button
    Friend WithEvents TextBox215R As System.Windows.Forms.TextBox
    Friend WithEvents TextBox216R As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox31R As System.Windows.Forms.ComboBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents ComboBox32R As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Radio buttons sharing one parent container uncheck each other automatically when AutoCheck
    ''' is on. Which of RadioButton1 to RadioButton8 exclude each other depends on the container
    ''' each is added to, not on their numbers.
    ''' </summary>
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A CheckBox exposes Checked as a Boolean. With ThreeState on it can also be Indeterminate,
    ''' which shows only in CheckState, and in that state Checked still reads True.
    ''' </summary>
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' N_funktion1 is another Button outside the ButtonN numbering. Its Click handler is bound
    ''' through the WithEvents field of this name.
    ''' </summary>
    Friend WithEvents N_funktion1 As System.Windows.Forms.Button
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The TabPage4_ prefix is only part of the field name. The page a label actually sits on is
    ''' fixed by the container it is added to.
    ''' </summary>
    Friend WithEvents TabPage4_Label218 As System.Windows.Forms.Label
    Friend WithEvents TabPage4_Label217 As System.Windows.Forms.Label
    Friend WithEvents TabPage4_Label216 As System.Windows.Forms.Label
    Friend WithEvents TabPage4_Label215 As System.Windows.Forms.Label
    Friend WithEvents TabPage4_Label214 As System.Windows.Forms.Label
    Friend WithEvents TabPage4_Label213 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    ''' <summary>
    ''' TabPage5 is a TabPage field. A TabPage shows only when it belongs to a TabControl's TabPages
    ''' collection, and its child controls move and hide with it.
    ''' </summary>
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    ''' <summary>
    ''' These labels carry a TabPage5_ prefix, while Label284 and later carry none, so the prefix is
    ''' not a reliable guide to which labels are on that page.
    ''' </summary>
    Friend WithEvents TabPage5_Label274 As System.Windows.Forms.Label
    Friend WithEvents TabPage5_Label275 As System.Windows.Forms.Label
    Friend WithEvents TabPage5_Label276 As System.Windows.Forms.Label
    Friend WithEvents TabPage5_Label277 As System.Windows.Forms.Label
    Friend WithEvents TabPage5_Label278 As System.Windows.Forms.Label
    Friend WithEvents TabPage5_Label279 As System.Windows.Forms.Label
    ''' <summary>
    ''' VB identifiers ignore case, so Tabpage5_Label280 is the same name as TabPage5_Label280.
    ''' Declaring a second field that differs only in letter case would be a duplicate-name error.
    ''' </summary>
    Friend WithEvents Tabpage5_Label280 As System.Windows.Forms.Label
    Friend WithEvents TabPage5_Label281 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Label300 As System.Windows.Forms.Label
    ''' <summary>
    ''' TabPage6 is a second TabPage field, followed by its own run of labels.
    ''' </summary>
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label367 As System.Windows.Forms.Label
    Friend WithEvents Label368 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DataGridViewTextBoxColumn is not a Control. It belongs to one DataGridView's Columns
    ''' collection and shows its cells as text. As a WithEvents field it exposes column events such
    ''' as Disposed.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Label103 is declared apart from the other labels in the Label100 range.
    ''' </summary>
    Friend WithEvents Label103 As System.Windows.Forms.Label

#Region "Paint functions"

#Region "variabler och konstruktion"

    ' Main pen, used to draw on the screen
    Dim mPen As Pen
    ''' <summary>
    ''' A Pen wraps a GDI+ object and implements IDisposable. rPen and mPen stay Nothing until
    ''' assigned, so drawing with them before that raises NullReferenceException.
    ''' </summary>
    Dim rPen As Pen
    ''' <summary>
    ''' myAL is created with each form instance. An ArrayList stores items as Object, so value types
    ''' are boxed and every read needs a cast back to the stored type.
    ''' </summary>
    Dim myAL As New ArrayList
    ' Used to store curves
    Dim myl As System.Collections.Generic.List(Of System.Drawing.Point)
    ' Colors and positions
    Dim bcolor As System.Drawing.Color
    ''' <summary>
    ''' Color is a structure. fcolor and bcolor start as Color.Empty, not as a visible colour, until
    ''' code assigns them.
    ''' </summary>
    Dim fcolor As System.Drawing.Color
    ''' <summary>
    ''' rcolor is the only colour given a starting value. It is White for every new form, whatever
    ''' the other colours hold.
    ''' </summary>
    Dim rcolor As System.Drawing.Color = System.Drawing.Color.White
    ''' <summary>
    ''' Point is a structure, so startpos and endpos start at (0, 0). A drawing step that runs
    ''' before a mouse position is stored would use the origin.
    ''' </summary>
    Dim startpos As System.Drawing.Point
    Dim endpos As System.Drawing.Point
    ' Mouse active
    Dim mouseactive As Boolean

    ' Type of drawing
    Dim dType As String

    ' Curves
    Dim myarr()() As System.Drawing.Point
    ''' <summary>
    ''' Declared with no As clause, WriteStream and ResourcesTrs are typed Object. Every member call
    ''' on them is resolved at run time, and a wrong member name fails only when that line runs.
    ''' </summary>
    Dim WriteStream
    Dim ResourcesTrs
    ''' <summary>
    ''' A Graphics made with Graphics.FromImage draws into its bitmap. The two are separate
    ''' IDisposable objects, and disposing the bitmap while its Graphics is still in use makes later
    ''' drawing fail.
    ''' </summary>
    Dim m_Bitmap As Bitmap
    Dim m_Graphics As Graphics

    ''' <summary>
    ''' printFont, streamToPrint and pd are Private and not WithEvents. PrintDocument events such as
    ''' PrintPage can therefore be bound only with AddHandler, not with a Handles clause.
    ''' </summary>
    Private printFont As System.Drawing.Font
    Private streamToPrint As System.IO.StreamReader
    Private pd As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' myImage and myImage1 are Bitmap references that start as Nothing. Each Bitmap holds image
    ''' memory until it is disposed.
    ''' </summary>
    Dim myImage As System.Drawing.Bitmap
    Dim myImage1 As System.Drawing.Bitmap

    ''' <summary>
    ''' mCharFrom starts at 0 as an Integer field.
    ''' </summary>
    Dim mCharFrom As Integer
    ''' <summary>
    ''' m_Drawing starts False, and the four Single coordinates start at 0. Single matches the float
    ''' overloads of Graphics.DrawLine, so these values can be passed without conversion.
    ''' </summary>
    Dim m_Drawing As Boolean
    Dim m_X1 As Single
    Dim m_Y1 As Single
    Dim m_X2 As Single
    Dim m_Y2 As Single

#End Region

#End Region

#Region "licens, varning"

    ''' <summary>
    ''' The fields from here on are Public, so any code holding a WPS reference can set them, and no
    ''' check runs on write. CalledDirectly starts False.
    ''' </summary>
    Public CalledDirectly As Boolean

    ''' <summary>
    ''' tension is a Single that starts at 0.
    ''' </summary>
    Public tension As Single

    ''' <summary>
    ''' eventString starts as Nothing, not as an empty String, so String methods called on it before
    ''' assignment throw. pw starts at 0.
    ''' </summary>
    Public eventString As String
    Public pw As Integer

    ''' <summary>
    ''' EXITNOW and HIDEME are plain Boolean fields that start False. Setting them raises no event,
    ''' so they take effect only where code reads them.
    ''' </summary>
    Public EXITNOW As Boolean
    Public HIDEME As Boolean

    ''' <summary>
    ''' The field has the same name as its type licens. VB resolves each use of the name from
    ''' context. The field stays Nothing until an instance is assigned.
    ''' </summary>
    Public licens As licens

#End Region

#Region "freeDraw"
    ''' <summary>
    ''' Grabbed, Moving and DrawOnMe are Private Booleans that start False. deltaX and deltaY are
    ''' Integer offsets that start at 0.
    ''' </summary>
    Private Grabbed As Boolean
    Private Moving As Boolean

    Private deltaX As Integer
    Private deltaY As Integer

    Private DrawOnMe As Boolean
#End Region

#Region "Freedraw"
    ''' <summary>
    ''' ptList is a new, empty List(Of Double) for each form instance, so its Count is 0 until
    ''' values are added.
    ''' </summary>
    Private ptList As New List(Of Double)

    ''' <summary>
    ''' LatestTextBox holds a plain reference to a TextBox and is not WithEvents, so assigning it
    ''' attaches no handlers. It is Nothing until set.
    ''' </summary>
    Private LatestTextBox As TextBox

    ''' <summary>
    ''' CurrentDrawType is Private to the form and holds a DrawType value.
    ''' </summary>
    Private CurrentDrawType As DrawType

#End Region

End Class
