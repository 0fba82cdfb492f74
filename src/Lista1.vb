' Declares, as fields of a partial Windows Forms form, every control and component the window
' uses: text boxes, labels, a picture box, tool strip buttons and separators, a push button,
' print, print preview, open and save dialogs, and a tooltip, plus four private working fields.
' Each control, dialog and tooltip field is Friend WithEvents, so handlers elsewhere in this
' partial class can attach through Handles clauses, and other code in the same assembly can reach
' the controls directly. The DesignerGenerated attribute marks the class as kept by the Windows
' Forms designer, which rewrites these declarations, so hand edits here can be lost.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Lista1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for the form's non-visual components, so that they can be disposed together with
    ''' the form; like any reference field it is Nothing until something is assigned to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The text boxes with a "c" suffix form their own numbered series, apart from the plain
    ''' TextBoxN fields; the series skips 8, 17, 18, 26, 35, 36 and 44, so code that builds these
    ''' names from a counter must allow for the gaps.
    ''' </summary>
    Friend WithEvents TextBox49c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11c As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The label numbering has gaps here and further down, so no contiguous label range can be
    ''' assumed when looking controls up by name.
    ''' </summary>
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox21 belongs to the plain series even though it is declared among the labels;
    ''' declaration order has no effect on which box is which.
    ''' </summary>
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaring a field WithEvents means that assigning a different control to it detaches any
    ''' Handles-clause handlers from the old control and attaches them to the new one; assigning
    ''' Nothing leaves them attached to nothing.
    ''' </summary>
    Friend WithEvents TextBox10c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1c As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' The plain text boxes run from TextBox1 to TextBox35 with no TextBox23 or TextBox24, and
    ''' their declaration order does not follow their numbers.
    ''' </summary>
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' PictureBox1A keeps the "A" suffix as part of its name; no PictureBox1 is declared alongside
    ''' it.
    ''' </summary>
    Friend WithEvents PictureBox1A As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The tool strip buttons are numbered from 2 to 11 and the separators from 1 to 11; each
    ''' button's Click can be handled through a Handles clause because the fields are WithEvents.
    ''' </summary>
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
    ''' <summary>
    ''' The print dialog and the preview dialog both work on whatever PrintDocument is assigned to
    ''' their Document property; the page content itself is drawn in a handler of that document's
    ''' PrintPage event.
    ''' </summary>
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Both file dialogs report the user's choice through ShowDialog's DialogResult, and the chosen
    ''' path is in FileName only when the result is OK.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' TextBox22 completes the plain series before the jump to TextBox25.
    ''' </summary>
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label105 As System.Windows.Forms.Label
    ''' <summary>
    ''' A single ToolTip holds hint text for many controls at once, each one set through SetToolTip.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Label107a and Label107 are separate fields and refer to different labels.
    ''' </summary>
    Friend WithEvents Label107a As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button2 is the only push button declared here; all other commands are on the tool strip.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    ''' <summary>
    ''' Inside this class the bare name StreamReader refers to this field, not to the type, so the
    ''' type has to be written qualified as IO.StreamReader.
    ''' </summary>
    Dim StreamReader As IO.StreamReader
    ''' <summary>
    ''' Despite its name this field is a String, not a writer, so it can hold text only; it starts
    ''' as Nothing, which string comparisons in VB treat as equal to an empty string.
    ''' </summary>
    Dim _StreamWriter As String
    ''' <summary>
    ''' Because it is typed Object, any member call through this field is late-bound and resolved at
    ''' run time, which compiles only with Option Strict Off and fails at run time if the member is
    ''' absent.
    ''' </summary>
    Dim ctl As Object
    ''' <summary>
    ''' Starts at 0 on each new instance of the form, since Integer fields default to zero;
    ''' incrementing it past 2,147,483,647 raises an OverflowException unless integer overflow
    ''' checks are turned off.
    ''' </summary>
    Dim Button2_Count As Integer
End Class
