' Event handlers of a partial form class that turn thicknesses typed into text boxes into pairs of
' result labels, switch the input panels on and off, and prepare the two-source modes. The
' weld-type radio buttons only show, hide, clear and head controls. Button19 and Button20 then
' read whether RadioButton7 or RadioButton8 is checked and fill the labels those handlers made
' visible. RadioButton12 and RadioButton14 set the method text and headings here and on WPS and
' WPS_sid2, and Button21 to Button23 each fold one entry into a running total; all state lives in
' control text, colour and visibility.
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class Beräkning_heatinput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both branches compare TextBox4.Text with numbers, and VB converts the text to Double for
    ''' that. An empty or non-numeric entry therefore throws, the empty Catch ends the branch, and
    ''' the labels are left cleared and yellow. The Ifs are not ElseIf, so a later match overwrites
    ''' an earlier one, and that is how the boundaries are settled.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click

        If RadioButton7.Checked = True Then
            Try
                ' A blank a-mått is treated as 0 so the multiplications below still convert;
                ' comparing a string with Nothing is true for an empty string in VB, and assigning
                ' 0 stores "0".
                If TextBox7.Text = Nothing Then
                    TextBox7.Text = 0
                End If

                Label21.BackColor = Color.Yellow
                Label22.BackColor = Color.Yellow

                Label25.BackColor = Color.Yellow
                Label26.BackColor = Color.Yellow

                Label21.ResetText()
                Label22.ResetText()

                Label25.ResetText()
                Label26.ResetText()

                TextBox4.BackColor = Color.White

                ' Worked: TextBox4 = 2 gives 2*0.7 = 1.40 and 2*2 = 4.00, nothing below matches,
                ' and Label25/26 stay empty. Inside this block the test TextBox4 <= 3.1 always
                ' holds, so the prompt depends only on TextBox7 being 0.
                If TextBox4.Text <= 3 Then
                    Label21.Text = TextBox4.Text * 0.7
                    Label22.Text = TextBox4.Text * 2

                    ' FormatNumber converts the product back to a number and renders it with two
                    ' decimals, so 1.4 becomes "1.40"; separators follow the current culture.
                    Label21.Text = FormatNumber(Label21.Text, 2)
                    Label22.Text = FormatNumber(Label22.Text, 2)

                    If TextBox7.Text = 0 And TextBox4.Text <= 3.1 Then
                        MsgBox("Skriv i a måttet")
                    End If
                End If

                ' At exactly 3 both this block and the one above run, and this one wins with 3.00
                ' and 6.00; with a-mått 0 the prompt then appears twice. Example: TextBox4 = 10
                ' and TextBox7 = 5 give 3.00, 20.00, 3.75 and 7.50.
                If TextBox4.Text >= 3 Then
                    Label21.Text = 3
                    Label22.Text = TextBox4.Text * 2
                    Label25.Text = TextBox7.Text * 0.75
                    Label26.Text = TextBox7.Text * 1.5

                    Label21.Text = FormatNumber(Label21.Text, 2)
                    Label22.Text = FormatNumber(Label22.Text, 2)

                    Label25.Text = FormatNumber(Label25.Text, 2)
                    Label26.Text = FormatNumber(Label26.Text, 2)

                    If TextBox7.Text = 0 And TextBox4.Text >= 3 Then
                        MsgBox("Skriv i a måttet")
                    End If

                End If

                ' This block runs after the one above has already filled and formatted the labels,
                ' and after the prompt if a-mått is 0. It replaces them with 5.00, "Och uppåt" and
                ' the text in Label25, and empties Label26, so from 30 up TextBox7 no longer shows
                ' in the result. Example: TextBox4 = 40 briefly gives 80.00 before it is replaced.
                If TextBox4.Text >= 30 Then
                    Label25.Text = "Provstyckets a-mått"
                    Label21.Text = 5
                    Label22.Text = "Och uppåt"

                    Label26.ResetText()

                    Label21.Text = FormatNumber(Label21.Text, 2)
                End If

            Catch ex As Exception

            End Try

        End If

        ' Same layout for the other weld type, but TextBox7 is never read. Whenever TextBox4 is
        ' numeric, Label25 gets the fixed text and Label26 stays empty. The split is at 3.1 rather
        ' than 3: an input of 3.1 runs both first blocks, and the second wins with 3.00 and 6.20.
        If RadioButton8.Checked = True Then
            Try
                Label21.BackColor = Color.Yellow
                Label22.BackColor = Color.Yellow

                Label25.BackColor = Color.Yellow
                Label26.BackColor = Color.Yellow

                Label21.ResetText()
                Label22.ResetText()

                Label25.ResetText()
                Label26.ResetText()

                If TextBox4.Text <= 3.1 Then
                    Label25.Text = "Alla a-mått"
                    Label21.Text = TextBox4.Text * 0.7
                    Label22.Text = TextBox4.Text * 2
                    Label26.ResetText()

                    Label21.Text = FormatNumber(Label21.Text, 2)
                    Label22.Text = FormatNumber(Label22.Text, 2)

                End If

                If TextBox4.Text >= 3.1 Then
                    Label25.Text = "Alla a-mått"
                    Label21.Text = 3
                    Label22.Text = TextBox4.Text * 2
                    Label26.ResetText()

                    Label21.Text = FormatNumber(Label21.Text, 2)
                    Label22.Text = FormatNumber(Label22.Text, 2)

                End If

                If TextBox4.Text >= 30 Then
                    Label25.Text = "Alla a-mått"
                    Label21.Text = 5
                    Label22.Text = "Och uppåt"
                    Label26.ResetText()

                    Label21.Text = FormatNumber(Label21.Text, 2)

                End If

            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs for either weld type. TextBox5 goes through the same late-bound conversion, so empty
    ''' input throws at the first comparison and leaves both labels cleared. The blocks overlap at
    ''' 25 and 50 and the last match wins: 20 gives 10.00 and 40.00, 40 gives 25.00 and "Och uppåt",
    ''' 50 runs the first and third blocks and ends at 25.00 again, and 80 gives 40.00 and "Och
    ''' uppåt".
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        If RadioButton7.Checked = True Or RadioButton8.Checked = True Then
            Try
                Label23.BackColor = Color.Khaki
                Label24.BackColor = Color.Khaki

                Label23.ResetText()
                Label24.ResetText()

                If TextBox5.Text <= 50 Then
                    Label23.Text = 25
                    Label24.Text = "Och uppåt"

                    Label23.Text = FormatNumber(Label23.Text, 2)
                End If

                ' Overwrites the fixed 25 set just above for every value up to 25.
                If TextBox5.Text <= 25 Then
                    Label23.Text = TextBox5.Text * 0.5
                    Label24.Text = TextBox5.Text * 2

                    Label23.Text = FormatNumber(Label23.Text, 2)
                    Label24.Text = FormatNumber(Label24.Text, 2)
                End If


                If TextBox5.Text >= 50 Then
                    Label23.Text = TextBox5.Text * 0.5
                    Label24.Text = "Och uppåt"

                    Label23.Text = FormatNumber(Label23.Text, 2)
                End If

            Catch ex As Exception

            End Try

        End If

    End Sub

    ''' <summary>
    ''' The clear button of the butt-weld panel: empties its thicknesses and the ranges worked out
    ''' from them, and leaves the chosen weld type as it is.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        TextBox1.Clear()
        TextBox3.Clear()

        Label1.ResetText()
        Label2.ResetText()
        Label3.ResetText()
        Label4.ResetText()
        Label5.ResetText()
        Label6.ResetText()
        Label7.ResetText()
        Label8.ResetText()
    End Sub

    ''' <summary>
    ''' The same for the fillet-weld panel.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        TextBox2.Clear()
        TextBox4.Clear()
        TextBox5.Clear()
        TextBox6.Clear()
        ' Button19 turns a cleared TextBox7 back into "0" before using it.
        TextBox7.Clear()

        Label17.ResetText()
        Label18.ResetText()
        Label19.ResetText()
        Label20.ResetText()
        Label21.ResetText()
        Label22.ResetText()
        Label23.ResetText()
        Label24.ResetText()
        Label25.ResetText()
        Label26.ResetText()
    End Sub

    ''' <summary>
    ''' Checked isn't tested, so this runs both when RadioButton7 becomes checked and when it loses
    ''' its check. It shows the full input set, including TextBox6/7 and Label42/43, which
    ''' RadioButton8's handler hides. It also writes "0" into TextBox6 and TextBox7, so Button19
    ''' prompts for the a-mått while it is still 0.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged

        TextBox2.Show()
        TextBox4.Show()
        TextBox5.Show()
        TextBox6.Show()
        TextBox7.Show()

        TextBox2.BackColor = Color.White
        TextBox4.BackColor = Color.White
        TextBox5.BackColor = Color.White

        TextBox6.Text = 0
        TextBox7.Text = 0

        Label27.Text = "Min"
        Label28.Text = "Max"

        Label29.Text = "Min"
        Label30.Text = "Max"

        Label31.Text = "Min"
        Label32.Text = "Max"

        Label33.Text = "Min"
        Label34.Text = "Max"

        Label35.Text = "Min"
        Label36.Text = "Max"

        Button17.Show()
        Button19.Show()
        Button20.Show()

        Label39.Show()
        Label40.Show()
        Label41.Show()
        Label42.Show()
        Label43.Show()
    End Sub

    ''' <summary>
    ''' Like RadioButton7's handler, but it hides TextBox6/7 and Label42/43, matching Button19's
    ''' RadioButton8 branch, which never reads TextBox7; the hidden boxes keep whatever text they
    ''' had.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged

        TextBox2.Show()
        TextBox4.Show()
        TextBox5.Show()
        TextBox6.Hide()
        TextBox7.Hide()

        TextBox2.BackColor = Color.White
        TextBox4.BackColor = Color.White
        TextBox5.BackColor = Color.White

        Label27.Text = "Min"
        Label28.Text = "Max"

        Label29.Text = "Min"
        Label30.Text = "Max"

        Label31.Text = "Min"
        Label32.Text = "Max"

        Label33.Text = "Min"
        Label34.Text = "Max"

        Label35.Text = "Min"
        Label36.Text = "Max"

        Button17.Show()
        Button19.Show()
        Button20.Show()

        Label39.Show()
        Label40.Show()
        Label41.Show()
        Label42.Hide()
        Label43.Hide()
    End Sub

    ''' <summary>
    ''' Restores the Min/Max headings that RadioButton10's handler resets, and shows the butt-weld
    ''' inputs and Button16/18 again. Like the other weld-type handlers, it also runs on uncheck.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        TextBox1.Show()
        TextBox1.BackColor = Color.White

        TextBox3.Show()
        TextBox3.BackColor = Color.White

        Label10.Text = "Max"
        Label9.Text = "Min"

        Label15.Text = "Min"
        Label16.Text = "Max"

        Label11.Text = "Min"
        Label12.Text = "Max"

        Label13.Text = "Min"
        Label14.Text = "Max"

        Button16.Show()
        Button18.Show()

        Label37.Show()
        Label38.Show()
    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        TextBox1.Show()
        TextBox1.BackColor = Color.White

        TextBox3.Show()
        TextBox3.BackColor = Color.White

        Label9.Text = "Min"
        Label10.Text = "Max"

        Label15.Text = "Min"
        Label16.Text = "Max"

        Label11.Text = "Min"
        Label12.Text = "Max"

        Label13.Text = "Min"
        Label14.Text = "Max"

        Button16.Show()
        Button18.Show()

        Label37.Show()
        Label38.Show()
    End Sub

    ''' <summary>
    ''' Also has no Checked test. It empties the results, headings and inputs of the butt-weld panel
    ''' and hides them, so a later RadioButton1 or RadioButton9 check starts from a blank panel with
    ''' the headings rewritten.
    ''' </summary>
    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        Label1.ResetText()
        Label2.ResetText()
        Label3.ResetText()
        Label4.ResetText()
        Label5.ResetText()
        Label6.ResetText()
        Label7.ResetText()
        Label8.ResetText()
        Label9.ResetText()
        Label10.ResetText()
        Label11.ResetText()
        Label12.ResetText()
        Label13.ResetText()
        Label14.ResetText()
        Label15.ResetText()
        Label16.ResetText()

        Label37.Hide()
        Label38.Hide()

        TextBox1.Clear()
        TextBox3.Clear()

        TextBox1.Hide()
        TextBox3.Hide()

        Button16.Hide()
        Button18.Hide()
    End Sub

    ''' <summary>
    ''' Fillet-panel counterpart: it clears Label17 to Label36, including the Min/Max headings that
    ''' RadioButton7 and RadioButton8 write back, and the five inputs. It then hides the inputs,
    ''' Button17/19/20 and Label39 to Label43 until RadioButton7's or RadioButton8's handler shows
    ''' them again.
    ''' </summary>
    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        Label17.ResetText()
        Label18.ResetText()
        Label19.ResetText()
        Label20.ResetText()
        Label21.ResetText()
        Label22.ResetText()
        Label23.ResetText()
        Label24.ResetText()
        Label25.ResetText()
        Label26.ResetText()
        Label27.ResetText()
        Label28.ResetText()
        Label29.ResetText()
        Label30.ResetText()
        Label31.ResetText()
        Label32.ResetText()
        Label33.ResetText()
        Label34.ResetText()
        Label35.ResetText()
        Label36.ResetText()

        TextBox2.Clear()
        TextBox4.Clear()
        TextBox5.Clear()
        TextBox6.Clear()
        TextBox7.Clear()

        TextBox2.Hide()
        TextBox4.Hide()
        TextBox5.Hide()
        TextBox6.Hide()
        TextBox7.Hide()

        Button17.Hide()
        Button19.Hide()
        Button20.Hide()

        Label39.Hide()
        Label40.Hide()
        Label41.Hide()
        Label42.Hide()
        Label43.Hide()


    End Sub

    ''' <summary>
    ''' The code moves between modes and between the two arcs of a row with RadioButtonN.Select(),
    ''' which on .NET also checks the button it focuses. Mono's RadioButton only takes the focus
    ''' then, so the check is made here when the focus comes from code rather than from a click.
    ''' </summary>
    Private Sub RadioButton_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Enter, RadioButton5.Enter, RadioButton10.Enter, RadioButton11.Enter, RadioButton12.Enter, RadioButton13.Enter, RadioButton14.Enter, RadioButton15.Enter
        ' Control.MouseButtons reads which mouse buttons are down at this moment; during a click
        ' one is down, and the click itself does the checking. Entering by Tab also finds no
        ' button down, so tabbing onto one of these radio buttons checks it too.
        If Control.MouseButtons = MouseButtons.None Then
            CType(sender, RadioButton).Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Sets up the 138 mode. TextBox1B, 2B, 4B, 11B and 12B get the same fore- and back-colour, so
    ''' their text can't be seen, while TextBox3B is highlighted for the time entry and the B result
    ''' labels are emptied. If a step throws, the empty Catch skips the rest, which can leave the
    ''' previous mode's headings on WPS.
    ''' </summary>
    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        If RadioButton12.Checked = True Then
            Try
                Label1B.ResetText()
                Label2B.ResetText()
                Label4B.ResetText()
                Label5B.ResetText()
                Label6B.ResetText()
                Label7B.ResetText()
                Label8B.ResetText()
                Label9B.ResetText()

                TextBox1B.BackColor = Color.Silver
                TextBox1B.ForeColor = Color.Silver

                TextBox2B.BackColor = Color.Silver
                TextBox2B.ForeColor = Color.Silver

                TextBox3B.BackColor = Color.GreenYellow
                TextBox3B.ForeColor = Color.Black

                TextBox4B.BackColor = Color.Silver
                TextBox4B.ForeColor = Color.Silver

                TextBox11B.BackColor = Color.Silver
                TextBox11B.ForeColor = Color.Silver

                TextBox12B.BackColor = Color.Silver
                TextBox12B.ForeColor = Color.Silver

                Label3B.Text = "Fyll i tid i sekunder"
                Label10B.Text = ""

                Label44.Text = "Välj metod 138"
                Label44.ForeColor = Color.Black
                Label44.BackColor = Color.Yellow

                ComboBox1A.Text = "138"
                Label11A.Text = "Master" & vbCrLf & "A           V"
                Label12A.Text = "Slave" & vbCrLf & "A          V"

                RadioButton4.BackColor = Color.Silver
                RadioButton4.ForeColor = Color.Silver

                ' Only the one of RadioButton13/15 that belongs to this mode stays visible;
                ' RadioButton14's handler does the reverse.
                RadioButton13.Show()
                RadioButton15.Hide()

                TextBox105A.BackColor = Color.White
                TextBox106A.BackColor = Color.White

                ' The same Master/Slave headings are written to WPS and WPS_sid2 so those forms
                ' match the mode chosen here; RadioButton14's handler writes its own headings into
                ' the same labels.
                WPS.Label63.Text = "     Master  "
                WPS.Label89.Text = "  A           V"

                WPS.Label64.Text = "     Slave  "
                WPS.Label90.Text = "  A           V"

                WPS_sid2.Label6z.Text = "    Master  "
                WPS_sid2.Label7z.Text = "     Slave   "
                WPS_sid2.Label89z.Text = "  A           V"
                WPS_sid2.Label90z.Text = "  A           V"

            Catch ex As Exception

            End Try

        End If
    End Sub


    ''' <summary>
    ''' Resets only the method text and sets ComboBox1A to 138, without the panel set-up
    ''' RadioButton12 does. RadioButton13 is one of the buttons RadioButton_Enter checks, so a
    ''' Select() from code also reaches this handler.
    ''' </summary>
    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        If RadioButton13.Checked = True Then
            Try
                Label44.Text = "Välj metod 138"
                Label44.ForeColor = Color.Black
                Label44.BackColor = Color.Yellow

                Label10B.Text = ""
                ComboBox1A.Text = "138"

            Catch ex As Exception

            End Try

        End If
    End Sub

    ''' <summary>
    ''' 121 counterpart of RadioButton12's handler: the same field greying and label resets, with
    ''' "Strömkälla" headings, a light-green method label, and RadioButton15 shown instead of
    ''' RadioButton13.
    ''' </summary>
    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        If RadioButton14.Checked = True Then
            Try
                Label1B.ResetText()
                Label2B.ResetText()
                Label4B.ResetText()
                Label5B.ResetText()
                Label6B.ResetText()
                Label7B.ResetText()
                Label8B.ResetText()
                Label9B.ResetText()

                TextBox1B.BackColor = Color.Silver
                TextBox1B.ForeColor = Color.Silver

                TextBox2B.BackColor = Color.Silver
                TextBox2B.ForeColor = Color.Silver

                TextBox3B.BackColor = Color.GreenYellow
                TextBox3B.ForeColor = Color.Black

                TextBox4B.BackColor = Color.Silver
                TextBox4B.ForeColor = Color.Silver

                TextBox11B.BackColor = Color.Silver
                TextBox11B.ForeColor = Color.Silver

                TextBox12B.BackColor = Color.Silver
                TextBox12B.ForeColor = Color.Silver

                Label3B.Text = "Fyll i tid i sekunder"
                Label11A.Text = "Strömkälla 1" & vbCrLf & "A           V"
                Label12A.Text = "Strömkälla 2" & vbCrLf & "A           V"

                Label10B.Text = ""


                Label44.Text = "Välj metod 121"
                Label44.ForeColor = Color.Black
                Label44.BackColor = Color.LightGreen
                ComboBox1A.Text = "121"

                RadioButton4.BackColor = Color.Silver
                RadioButton4.ForeColor = Color.Silver

                RadioButton15.Show()
                RadioButton13.Hide()

                TextBox105A.BackColor = Color.White
                TextBox106A.BackColor = Color.White

                WPS.Label63.Text = "Strömkälla 1"
                WPS.Label89.Text = "  A           V"

                WPS.Label64.Text = "Strömkälla 2"
                WPS.Label90.Text = "  A           V"

                WPS_sid2.Label6z.Text = "Strömkälla 1"
                WPS_sid2.Label7z.Text = "Strömkälla 2"
                WPS_sid2.Label89z.Text = "  A           V"
                WPS_sid2.Label90z.Text = "  A           V"

            Catch ex As Exception

            End Try


        End If
    End Sub

    ''' <summary>
    ''' Adds the value in TextBox17A to the total in TextBox18A, marks 15A and 17A with "----",
    ''' hides the button and moves the focus to ComboBox2A. The sum is read before 17A is
    ''' overwritten; afterwards 17A holds "----", which CDbl can't convert, and the hidden button
    ''' keeps a second fold from being pressed. If either box is empty or not a number, CDbl throws
    ''' first: nothing changes and the button stays visible. Example: 12.5 and 30 give 42.5.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        If RadioButton12.Checked = True Then
            Try
                TextBox18A.Text = CDbl(TextBox17A.Text) + CDbl(TextBox18A.Text)
                TextBox15A.Clear()
                TextBox15A.Text = "----"
                TextBox17A.Clear()
                TextBox17A.Text = "----"
                Button21.Hide()

                ComboBox2A.Select()


            Catch ex As Exception

            End Try

        End If

        If RadioButton14.Checked = True Then
            Try
                ' In the 121 mode TextBox16A is marked too and the total gets two decimals, so
                ' 12.5 and 30 give 42.50; the 138 branch leaves the plain sum.
                TextBox18A.Text = CDbl(TextBox17A.Text) + CDbl(TextBox18A.Text)
                TextBox15A.Clear()
                TextBox15A.Text = "----"
                TextBox16A.Clear()
                TextBox16A.Text = "----"
                TextBox17A.Clear()
                TextBox17A.Text = "----"
                Button21.Hide()
                TextBox18A.Text = FormatNumber(TextBox18A.Text, 2)

                ComboBox2A.Select()


            Catch ex As Exception

            End Try

        End If
    End Sub

    ''' <summary>
    ''' Same as RadioButton13's handler, for the 121 mode.
    ''' </summary>
    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        If RadioButton15.Checked = True Then
            Label44.Text = "Välj metod 121"
            Label44.ForeColor = Color.Black
            Label44.BackColor = Color.LightGreen

            Label10B.Text = ""
            ComboBox1A.Text = "121"
        End If
    End Sub

    ''' <summary>
    ''' Same fold as Button21 for another set of boxes: TextBox32A is added into TextBox33A, then
    ''' "----" goes into 30A and 32A (and 31A in the 121 mode), and the focus moves to ComboBox3A.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        If RadioButton12.Checked = True Then
            Try
                TextBox33A.Text = CDbl(TextBox32A.Text) + CDbl(TextBox33A.Text)
                TextBox30A.Clear()
                TextBox30A.Text = "----"
                TextBox32A.Clear()
                TextBox32A.Text = "----"
                Button22.Hide()

                ComboBox3A.Select()


            Catch ex As Exception

            End Try

        End If

        If RadioButton14.Checked = True Then
            Try
                TextBox33A.Text = CDbl(TextBox32A.Text) + CDbl(TextBox33A.Text)
                TextBox30A.Clear()
                TextBox30A.Text = "----"
                TextBox31A.Text = "----"
                TextBox32A.Clear()
                TextBox32A.Text = "----"
                Button22.Hide()
                TextBox33A.Text = FormatNumber(TextBox33A.Text, 2)

                ComboBox3A.Select()


            Catch ex As Exception

            End Try

        End If
    End Sub

    ''' <summary>
    ''' Same again: TextBox47A is added into TextBox48A, 45A and 47A are marked (and 46A in the 121
    ''' mode), and the focus moves to ComboBox4A.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        If RadioButton12.Checked = True Then
            Try
                TextBox48A.Text = CDbl(TextBox47A.Text) + CDbl(TextBox48A.Text)
                TextBox45A.Clear()
                TextBox45A.Text = "----"
                TextBox47A.Clear()
                TextBox47A.Text = "----"
                Button23.Hide()

                ComboBox4A.Select()


            Catch ex As Exception

            End Try

        End If

        If RadioButton14.Checked = True Then
            Try
                TextBox48A.Text = CDbl(TextBox47A.Text) + CDbl(TextBox48A.Text)
                TextBox45A.Clear()
                TextBox45A.Text = "----"
                TextBox46A.Text = "----"
                TextBox47A.Clear()
                TextBox47A.Text = "----"
                Button23.Hide()
                TextBox48A.Text = FormatNumber(TextBox48A.Text, 2)

                ComboBox4A.Select()


            Catch ex As Exception

            End Try

        End If
    End Sub
End Class
