' Event handlers for a Windows Forms calculator that reads dimensions in millimetres from text
' boxes and writes the computed ranges into labels. One handler resets and re-captions the "B"
' section of the form when RadioButton5 changes, recolouring inputs and hiding controls. Button16,
' Button17 and Button18 each read their own text boxes (TextBox1; TextBox2 and TextBox6; TextBox3)
' and choose a branch from which radio buttons are checked. Each fills its own group of labels
' through a chain of ascending threshold tests, where later tests overwrite earlier results. Every
' numeric conversion sits inside a Try with an empty Catch, so input that cannot be converted
' leaves the labels as far as they had got.
Partial Class Beräkning_heatinput
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Runs on every change of RadioButton5.Checked, whether it becomes checked or unchecked, since
    ''' the handler never tests the Checked state; all its work is captions, colours and visibility,
    ''' and nothing is computed.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        Try

            ' Clearing the four B inputs first means no value from a previous choice stays visible
            ' under the new captions.
            TextBox1B.ResetText()
            TextBox2B.ResetText()
            TextBox11B.ResetText()
            TextBox12B.ResetText()

            Label5B.Text = "- Antal A"
            Label6B.Text = "+ Antal A"

            Label7B.Text = "- Antal V"
            Label8B.Text = "+ Antal V"
            Label9B.Text = "%"
            Label9B.ForeColor = Color.Black
            Label3B.ResetText()
            Label1B.Text = "Variera amperen"
            Label2B.Text = "Variera volten"
            Label4B.Text = "Variera sträckenergin"


            ' Label10B is restyled as a prompt, black on GreenYellow, and Label44 is emptied, so
            ' the method prompt is the only instruction left showing.
            Label10B.Text = "Markera svetsmetod"
            Label10B.ForeColor = Color.Black
            Label10B.BackColor = Color.GreenYellow
            Label44.Text = ""
            ' vbCrLf splits the unit onto a second line of the label.
            Label11A.Text = "Ampere" & vbCrLf & "  A"
            Label12A.Text = "Volt" & vbCrLf & "  V"
            Label14A.Text = "Svetshastighet mm min"


            TextBox4B.Text = ""
            TextBox4B.ForeColor = Color.Black
            ' The boxes the user is meant to fill are marked GreenYellow with black text.
            TextBox1B.BackColor = Color.GreenYellow
            TextBox1B.ForeColor = Color.Black
            TextBox2B.BackColor = Color.GreenYellow
            TextBox2B.ForeColor = Color.Black
            ' Setting ForeColor equal to BackColor (Silver) makes any text in TextBox3B and
            ' RadioButton4 invisible while leaving the controls in place; RadioButton4 is also
            ' hidden below.
            TextBox3B.BackColor = Color.Silver
            TextBox3B.ForeColor = Color.Silver

            TextBox4B.BackColor = Color.GreenYellow
            TextBox11B.BackColor = Color.GreenYellow
            TextBox11B.ForeColor = Color.Black
            TextBox12B.BackColor = Color.GreenYellow
            TextBox12B.ForeColor = Color.Black
            RadioButton4.BackColor = Color.Silver
            RadioButton4.ForeColor = Color.Silver

            TextBox105A.BackColor = Color.GreenYellow
            TextBox106A.BackColor = Color.GreenYellow

            ' Hide only sets Visible to False; the controls keep their state and handlers, so a
            ' later Show restores them as they were.
            Me.RadioButton13.Hide()
            Me.RadioButton15.Hide()
            Me.RadioButton4.Hide()
            Me.Button21.Hide()
            Me.Button22.Hide()
            Me.Button23.Hide()
            Me.Button24.Hide()
            Me.Button25.Hide()
            Me.Button26.Hide()

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fills Label1–Label6 from TextBox1 according to which of RadioButton1 or RadioButton9 is
    ''' checked; if neither is checked, the click changes nothing.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click


        ' An empty or non-numeric TextBox1 makes the first CType throw, and the empty Catch then
        ' leaves all six labels blank on their GreenYellow background.
        If RadioButton1.Checked Then

            'Beräkes i if satserna
            Try
                Label1.BackColor = Color.GreenYellow
                Label2.BackColor = Color.GreenYellow
                Label3.BackColor = Color.GreenYellow
                Label4.BackColor = Color.GreenYellow
                Label5.BackColor = Color.GreenYellow
                Label6.BackColor = Color.GreenYellow

                ' Resetting before computing ensures that labels a threshold block does not write
                ' stay empty instead of showing an older result.
                Label1.ResetText()
                Label2.ResetText()
                Label3.ResetText()
                Label4.ResetText()
                Label5.ResetText()
                Label6.ResetText()


                ' The thresholds overlap at their edges: a value of exactly 3 passes both this
                ' test and the >= 3 test, so the second block's figures win. Tracing 3: this block
                ' gives Label2 6.00 and Label3 2.10, then the next block sets Label2 to 3.90 and
                ' Label3 to 3.00 and raises Label1 from 1.50 to 3.00.
                If CType(TextBox1.Text, Double) <= 3 Then


                    Label1.Text = CType(TextBox1.Text, Double) * 0.5
                    Label2.Text = CType(TextBox1.Text, Double) * 2
                    Label3.Text = CType(TextBox1.Text, Double) * 0.7
                    Label4.Text = CType(TextBox1.Text, Double) * 2
                    Label5.Text = CType(TextBox1.Text, Double) * 0.75
                    Label6.Text = CType(TextBox1.Text, Double) * 1.5
                    Label1.Text = FormatNumber(Label1.Text, 2)
                    Label2.Text = FormatNumber(Label2.Text, 2)
                    Label3.Text = FormatNumber(Label3.Text, 2)
                    Label4.Text = FormatNumber(Label4.Text, 2)
                    Label5.Text = FormatNumber(Label5.Text, 2)
                    Label6.Text = FormatNumber(Label6.Text, 2)


                End If
                ' Blocks run in ascending order, and each one overwrites only the labels it sets.
                ' With 20, this block yields Label1 10.00, Label2 26.00, Label3 3.00, Label4
                ' 40.00, Label5 15.00 and Label6 30.00; the >= 12 block then changes Label2 to
                ' 22.00.
                If CType(TextBox1.Text, Double) >= 3 Then
                    Label1.Text = CType(TextBox1.Text, Double) * 0.5
                    Label2.Text = CType(TextBox1.Text, Double) * 1.3
                    Label3.Text = 3
                    Label4.Text = CType(TextBox1.Text, Double) * 2
                    Label5.Text = CType(TextBox1.Text, Double) * 0.75
                    Label6.Text = CType(TextBox1.Text, Double) * 1.5
                    Label1.Text = FormatNumber(Label1.Text, 2)
                    Label2.Text = FormatNumber(Label2.Text, 2)
                    Label3.Text = FormatNumber(Label3.Text, 2)
                    Label4.Text = FormatNumber(Label4.Text, 2)
                    Label5.Text = FormatNumber(Label5.Text, 2)
                    Label6.Text = FormatNumber(Label6.Text, 2)

                    ' Label1.Text is a formatted string here, and the comparison with 3 converts
                    ' it back to a number, so for inputs from 3 up to 6 half the input is raised
                    ' to 3. Example: input 4 gives 2.00, which is replaced by 3.00.
                    If Me.RadioButton1.Checked And Me.Label1.Text <= 3 Then
                        Me.Label1.Text = 3
                        Me.Label1.Text = FormatNumber(Label1.Text, 2)

                    End If
                End If
                ' Only Label1 and Label2 are recomputed here; Label3–Label6 keep their values from
                ' the >= 3 block.
                If CType(TextBox1.Text, Double) >= 12 Then
                    Label1.Text = CType(TextBox1.Text, Double) * 0.5
                    Label2.Text = CType(TextBox1.Text, Double) * 1.1

                    Label1.Text = FormatNumber(Label1.Text, 2)
                    Label2.Text = FormatNumber(Label2.Text, 2)
                End If
                ' From 30 upward, the numeric Label3 result is replaced by text and Label4 and
                ' Label6 are blanked, so these labels no longer hold numbers.
                If CType(TextBox1.Text, Double) >= 30 Then
                    Label3.Text = "5 och uppåt"
                    Label4.ResetText()
                    Label5.Text = "Se standard för a-mått"
                    Label6.ResetText()
                End If

                ' MsgBox is modal, so the assignments after it in this block run only once the
                ' user closes the message.
                If CType(TextBox1.Text, Double) >= 100 Then
                    MsgBox("Se standard vid dim över 100 mm")
                    TextBox2.Text = CType(TextBox1.Text, Double) * 0.5
                    Label2.Text = FormatNumber(Label2.Text, 2)
                End If


            Catch ex As Exception
            End Try


        End If

        ' Same threshold chain for RadioButton9, but Label5 always carries text instead of a
        ' number, Label6 stays empty, and between 3 and 12 Label1 and Label3 are fixed at 3
        ' instead of being scaled.
        If RadioButton9.Checked Then

            'Beräkes i if satserna
            Try
                Label1.BackColor = Color.GreenYellow
                Label2.BackColor = Color.GreenYellow
                Label3.BackColor = Color.GreenYellow
                Label4.BackColor = Color.GreenYellow
                Label5.BackColor = Color.GreenYellow
                Label6.BackColor = Color.GreenYellow


                Label1.ResetText()
                Label2.ResetText()
                Label3.ResetText()
                Label4.ResetText()
                Label5.ResetText()
                Label6.ResetText()


                If CType(TextBox1.Text, Double) <= 3 Then


                    Label1.Text = CType(TextBox1.Text, Double) * 0.5
                    Label2.Text = CType(TextBox1.Text, Double) * 2
                    Label3.Text = CType(TextBox1.Text, Double) * 0.7
                    Label4.Text = CType(TextBox1.Text, Double) * 2
                    Label5.Text = "Alla a mått"
                    Label6.ResetText()
                    Label1.Text = FormatNumber(Label1.Text, 2)
                    Label2.Text = FormatNumber(Label2.Text, 2)
                    Label3.Text = FormatNumber(Label3.Text, 2)
                    Label4.Text = FormatNumber(Label4.Text, 2)


                End If
                If CType(TextBox1.Text, Double) >= 3 Then
                    Me.Label1.Text = 3
                    Me.Label3.Text = 3
                    Label2.Text = CType(TextBox1.Text, Double) * 2
                    Label4.Text = CType(TextBox1.Text, Double) * 2
                    Label5.Text = "Alla a-mått"
                    Label6.ResetText()
                    Label1.Text = FormatNumber(Label1.Text, 2)
                    Label2.Text = FormatNumber(Label2.Text, 2)
                    Label3.Text = FormatNumber(Label3.Text, 2)
                    Label4.Text = FormatNumber(Label4.Text, 2)


                End If
                ' Tracing 50 through the chain: the >= 3 block sets Label1 and Label3 to 3 and
                ' Label2 and Label4 to 100. This block then sets Label1 and Label3 to 25. Finally
                ' the >= 30 block replaces Label3 with text and blanks Label4, leaving Label1 at
                ' 25.00 and Label2 at 100.00.
                If CType(TextBox1.Text, Double) >= 12 Then
                    Label1.Text = CType(TextBox1.Text, Double) * 0.5
                    Label3.Text = CType(TextBox1.Text, Double) * 0.5
                    Label4.Text = CType(TextBox1.Text, Double) * 2
                    Label5.Text = "Alla a-mått"
                    Label6.ResetText()

                    Label2.Text = CType(TextBox1.Text, Double) * 2
                    Label1.Text = FormatNumber(Label1.Text, 2)
                    Label2.Text = FormatNumber(Label2.Text, 2)
                    Label3.Text = FormatNumber(Label3.Text, 2)
                    Label4.Text = FormatNumber(Label4.Text, 2)

                End If
                If CType(TextBox1.Text, Double) >= 30 Then
                    Label3.Text = "5 och uppåt"
                    Label4.ResetText()
                    Label5.Text = "Alla a-mått"
                    Label6.ResetText()
                    Label2.Text = CType(TextBox1.Text, Double) * 2
                    Label2.Text = FormatNumber(Label2.Text, 2)


                End If

                ' The cut-off here is 100.1, unlike 100 in the RadioButton1 branch, so exactly 100
                ' shows no message and keeps Label1 at half the input; above the cut-off, Label1
                ' is fixed at 50.
                If CType(TextBox1.Text, Double) >= 100.1 Then
                    Label1.Text = 50
                    Label2.Text = CType(TextBox1.Text, Double) * 2
                    Label12.ResetText()
                    Label1.Text = FormatNumber(Label1.Text, 2)
                    Label2.Text = FormatNumber(Label2.Text, 2)

                    MsgBox("Se standard vid dim över 100 mm")
                End If

            Catch ex As Exception
            End Try

        End If



    End Sub
    ''' <summary>
    ''' Fills Label17–Label20 from TextBox2, and for RadioButton7 also from TextBox6; with neither
    ''' RadioButton7 nor RadioButton8 checked, the click does nothing.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click

        If RadioButton7.Checked Then

            'Beräkes i if satserna
            Try
                ' An empty TextBox6 is set to 0 so the CType calls below can convert it; that 0
                ' then triggers the reminder message instead of an exception.
                If TextBox6.Text = Nothing Then
                    TextBox6.Text = 0
                End If

                Label17.BackColor = Color.GreenYellow
                Label18.BackColor = Color.GreenYellow
                Label19.BackColor = Color.GreenYellow
                Label20.BackColor = Color.GreenYellow


                Label17.ResetText()
                Label18.ResetText()
                Label19.ResetText()
                Label20.ResetText()


                ' Below 3, only Label17 and Label18 are scaled; Label19 and Label20 stay empty
                ' because TextBox6 is not used in this band.
                If CType(TextBox2.Text, Double) <= 3 Then
                    Label17.Text = CType(TextBox2.Text, Double) * 0.7
                    Label18.Text = CType(TextBox2.Text, Double) * 2

                    Label17.Text = FormatNumber(Label17.Text, 2)
                    Label18.Text = FormatNumber(Label18.Text, 2)

                    If CType(TextBox6.Text, Double) = 0 And CType(TextBox2.Text, Double) <= 3 Then
                        MsgBox("Skriv i a måttet")
                    End If

                End If


                ' Example: TextBox2 10 and TextBox6 4 give Label17 3.00, Label18 20.00, Label19
                ' 3.00 and Label20 6.00. An input of exactly 3 enters this block after the one
                ' above, so with TextBox6 at 0 the reminder appears twice.
                If CType(TextBox2.Text, Double) >= 3 Then
                    Label17.Text = 3
                    Label18.Text = CType(TextBox2.Text, Double) * 2
                    Label19.Text = CType(TextBox6.Text, Double) * 0.75
                    Label20.Text = CType(TextBox6.Text, Double) * 1.5
                    Label17.Text = FormatNumber(Label17.Text, 2)
                    Label18.Text = FormatNumber(Label18.Text, 2)
                    Label19.Text = FormatNumber(Label19.Text, 2)
                    Label20.Text = FormatNumber(Label20.Text, 2)
                    If CType(TextBox6.Text, Double) = 0 And CType(TextBox2.Text, Double) >= 3 Then
                        MsgBox("Skriv i a måttet")
                    End If
                End If
                'Över 30 mm
                If CType(TextBox2.Text, Double) >= 30 Then
                    ' From 30 upward, Label17 becomes 5.00 and Label18 and Label19 become text, so
                    ' the TextBox6 results computed above are discarded.
                    Label19.Text = "Provstyckets a-mått"
                    Label17.Text = 5
                    Label18.Text = "Och uppåt"
                    Label20.ResetText()
                    Label17.Text = FormatNumber(Label17.Text, 2)
                End If


            Catch ex As Exception
            End Try


        End If

        ' RadioButton8 never reads TextBox6, so unlike RadioButton7 it needs no default for an
        ' empty box; Label19 always shows text and Label20 stays empty.
        If RadioButton8.Checked Then

            'Beräkes i if satserna
            Try
                Label17.BackColor = Color.GreenYellow
                Label18.BackColor = Color.GreenYellow
                Label19.BackColor = Color.GreenYellow
                Label20.BackColor = Color.GreenYellow
                Label17.ResetText()
                Label18.ResetText()
                Label19.ResetText()
                Label20.ResetText()




                If CType(TextBox2.Text, Double) <= 3 Then
                    Label19.Text = "Alla a-mått"
                    Label17.Text = CType(TextBox2.Text, Double) * 0.7
                    Label18.Text = CType(TextBox2.Text, Double) * 2
                    Label20.ResetText()
                    Label17.Text = FormatNumber(Label17.Text, 2)
                    Label18.Text = FormatNumber(Label18.Text, 2)
                End If


                ' Example: 12 gives Label17 3.00 and Label18 24.00.
                If CType(TextBox2.Text, Double) >= 3 Then
                    Label19.Text = "Alla a-mått"
                    Label17.Text = 3
                    Label18.Text = CType(TextBox2.Text, Double) * 2
                    Label20.ResetText()
                    Label17.Text = FormatNumber(Label17.Text, 2)
                    Label18.Text = FormatNumber(Label18.Text, 2)
                End If
                'Över 30 mm
                If CType(TextBox2.Text, Double) >= 30 Then
                    Label19.Text = "Alla a-mått"
                    Label17.Text = 5
                    Label18.Text = "Och uppåt"
                    Label20.ResetText()
                    Label17.Text = FormatNumber(Label17.Text, 2)
                End If


            Catch ex As Exception
            End Try

        End If

    End Sub
    ''' <summary>
    ''' Fills Label7 and Label8 only when RadioButton1 or RadioButton9 is checked and TextBox3 is at
    ''' least 8; below 8, both labels are left empty but still recoloured Khaki.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click

        If RadioButton1.Checked Or RadioButton9.Checked Then

            'Beräkes i if satserna
            Try

                Label7.BackColor = Color.Khaki
                Label8.BackColor = Color.Khaki
                Label7.ResetText()
                Label8.ResetText()

                ' Example: 10 gives Label7 5.00 and Label8 "Och uppåt"; an empty or non-numeric
                ' entry throws in CType, and the empty Catch leaves both labels blank.
                If CType(TextBox3.Text, Double) >= 8 Then
                    Label7.Text = CType(TextBox3.Text, Double) / 2
                    Label8.Text = "Och uppåt"
                    Label7.Text = FormatNumber(Label7.Text, 2)
                End If

            Catch ex As Exception
            End Try

        End If

    End Sub
End Class
