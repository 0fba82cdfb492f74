' Handles Button5 on a welding heat-input form. It turns the values typed into text boxes into a
' heat input and a welding speed, or into a range of speeds from a spread heat input. Each radio
' button selects one Try block, and every block hides Button5 when it completes, so one click
' normally finishes only one block. The paired blocks (RadioButton12 then 13, and RadioButton14
' then 15) share TextBox75A: the first pass stores its raw input there, and the partner pass
' divides by it on a later click. All arithmetic uses implicit text-to-number conversion, so an
' empty or non-numeric box throws, and a message box reports it.
Partial Public Class Beräkning_heatinput
    Inherits System.Windows.Forms.Form

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Holds the process number that a completed first pass wants put back into ComboBox5A;
        ' while it stays empty, the combo is left alone.
        Dim sparadMetod As String = ""

        Try
            ' CanSelect is false once Button5 is hidden, which keeps later blocks from running
            ' after one has finished in this click. A block that throws before its Hide leaves
            ' Button5 visible, so the next checked block may still run.
            If RadioButton2.Checked = True And Button5.CanSelect = True Then
                RadioButton4.Show()
                RadioButton4.Text = "Gör om till WPS"
                RadioButton4.BackColor = Color.GreenYellow
                RadioButton4.ForeColor = Color.Black
                'Beräkning Puts(S/s) =Volts*Ampere*EtaFakt/S (J/mm)*0.001=(kJ/mm)
                Dim sträckenergi As Single
                ' TextBox74A is read here before it is overwritten with the speed below, so the
                ' order of these lines matters. Example: 25, 200, 0.8 and 5 give
                ' 25*200*0.8/5*0.001 = 0.8, which is then multiplied by TextBox65A.
                sträckenergi = TextBox69A.Text * TextBox71A.Text * TextBox3B.Text / TextBox74A.Text * 0.001
                '*0.001 för att omvandla till kJ/mm
                TextBox77A.Text = sträckenergi * TextBox65A.Text
                'Beräkning av svetshastighet s (mm/min) = s (m/s) * 60
                TextBox74A.Text = TextBox74A.Text / TextBox3B.Text * 60
                ' With 5 and 0.8, the line above gives 5/0.8*60 = 375, shown as 375.0.
                ' FormatNumber turns the result back into a rounded display string.
                TextBox74A.Text = FormatNumber(TextBox74A.Text, 1)
                TextBox77A.Text = FormatNumber(TextBox77A.Text, 2)
                Me.Label14A.Text = "Svetshastighet mm min"
                Button5.Hide()
            End If
        Catch er As Exception
            ' Any failed conversion in this block lands here, for example from an empty box. Boxes
            ' written before the failure keep their new values.
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try

        Try
            If RadioButton12.Checked = True And Button5.CanSelect = True Then
                'Beräkning Puts(S/s) =Volts*Ampere*EtaFakt/S (J/mm)*0.001=(kJ/mm)
                Dim sträckenergi As Single
                ' First pass of the 138 pair; it uses TextBox70A as the second factor, where the
                ' RadioButton2 path uses TextBox71A.
                sträckenergi = TextBox69A.Text * TextBox70A.Text * TextBox3B.Text / TextBox74A.Text * 0.001
                '*0.001 för att omvandla till kJ/mm
                TextBox75A.Text = TextBox74A.Text
                ' TextBox75A has just received the unconverted TextBox74A value, so that the
                ' RadioButton13 pass can divide by it on a later click.
                TextBox77A.Text = sträckenergi * TextBox65A.Text
                'Beräkning av svetshastighet s (mm/min) = s (m/s) * 60
                TextBox74A.Text = TextBox74A.Text / TextBox3B.Text * 60
                TextBox74A.Text = FormatNumber(TextBox74A.Text, 1)
                TextBox77A.Text = FormatNumber(TextBox77A.Text, 2)
                Me.Label14A.Text = "Svetshastighet mm min"
                ' Clearing the selection empties the combo text; sparadMetod puts the process number
                ' back at the end of the handler.
                ComboBox5A.SelectedItem = Nothing
                Button5.Hide()
                ' Moves focus to the partner option. Because Button5 is already hidden, the
                ' RadioButton13 block below cannot run in this same click.
                RadioButton13.Select()
                ' Applied after all blocks have run, once ComboBox5A has been emptied above.
                sparadMetod = "138"
            End If
        Catch er As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try


        Try

            If RadioButton13.Checked = True And Button5.CanSelect = True Then
                'Beräkning Puts(S/s) =Volts*Ampere*EtaFakt/S (J/mm)*0.001=(kJ/mm)
                Dim sträckenergi As Single
                ' Second pass: divides by the copy left in TextBox75A and fills TextBox78A.
                ' TextBox74A/TextBox77A and TextBox75A/TextBox78A then hold the two result rows.
                sträckenergi = TextBox71A.Text * TextBox72A.Text * TextBox3B.Text / TextBox75A.Text * 0.001
                '*0.001 för att omvandla till kJ/mm
                TextBox78A.Text = sträckenergi * TextBox65A.Text
                'Beräkning av svetshastighet s (mm/min) = s (m/s) * 60
                TextBox75A.Text = TextBox75A.Text / TextBox3B.Text * 60
                TextBox75A.Text = FormatNumber(TextBox75A.Text, 1)
                TextBox78A.Text = FormatNumber(TextBox78A.Text, 2)
                Me.Label14A.Text = "Svetshastighet mm min"
                Button5.Hide()
                ' Sends focus back to the first-pass option and shows Button25 in place of
                ' Button5, which ends the pair.
                RadioButton12.Select()
                Button25.Show()
                Button25.Select()
            End If
        Catch er As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try

        Try

            If RadioButton14.Checked = True And Button5.CanSelect = True Then
                Dim sträckenergi As Single
                ' Same first pass as for RadioButton12, including the copy into TextBox75A, but it
                ' restores process number 121 instead of 138.
                sträckenergi = TextBox69A.Text * TextBox70A.Text * TextBox3B.Text / TextBox74A.Text * 0.001
                '*0.001 för att omvandla till kJ/mm
                TextBox75A.Text = TextBox74A.Text
                TextBox77A.Text = sträckenergi * TextBox65A.Text
                'Beräkning av svetshastighet s (mm/min) = s (m/s) * 60
                TextBox74A.Text = TextBox74A.Text / TextBox3B.Text * 60
                TextBox74A.Text = FormatNumber(TextBox74A.Text, 1)
                TextBox77A.Text = FormatNumber(TextBox77A.Text, 2)
                Me.Label14A.Text = "Svetshastighet mm min"
                ComboBox5A.SelectedItem = Nothing
                Button5.Hide()
                RadioButton15.Select()
                sparadMetod = "121"
            End If
        Catch er As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try


        Try

            If RadioButton15.Checked = True And Button5.CanSelect = True Then
                Dim sträckenergi As Single
                ' Second pass of the 121 pair; it follows the same steps as the RadioButton13
                ' block.
                sträckenergi = TextBox71A.Text * TextBox72A.Text * TextBox3B.Text / TextBox75A.Text * 0.001
                '*0.001 för att omvandla till kJ/mm
                TextBox78A.Text = sträckenergi * TextBox65A.Text
                'Beräkning av svetshastighet s (mm/min) = s (m/s) * 60
                TextBox75A.Text = TextBox75A.Text / TextBox3B.Text * 60
                TextBox75A.Text = FormatNumber(TextBox75A.Text, 1)
                TextBox78A.Text = FormatNumber(TextBox78A.Text, 2)
                Me.Label14A.Text = "Svetshastighet mm min"
                Button5.Hide()
                RadioButton14.Select()
                Button25.Show()
                Button25.Select()
            End If
        Catch er As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try

        Try
            If RadioButton3.Checked = True And Button5.CanSelect = True Then


                TextBox70A.Text = TextBox70A.Text
                TextBox69A.Text = TextBox69A.Text

                TextBox72A.Text = TextBox72A.Text
                TextBox71A.Text = TextBox71A.Text



                ' Spreads the heat input by the percentage in TextBox4B. Example: 1.50 with 10 gives
                ' spridning 0.15, so the upper value 1.65 goes to TextBox78A and the lower value
                ' 1.35 to TextBox77A. TextBox78A is written first because both results must come
                ' from the original TextBox77A.
                Dim spridning As Single = TextBox77A.Text * TextBox4B.Text * 0.01
                TextBox78A.Text = TextBox77A.Text + spridning
                TextBox77A.Text = TextBox77A.Text - spridning


                ' The upper pair of values gives the upper power and the lower pair the lower
                ' power, each scaled by 0.06. Example: 30*250*0.06 = 450 and 25*200*0.06 = 300.
                Dim effektÖvre As Single = TextBox70A.Text * TextBox72A.Text * 0.06
                Dim effektUndre As Single = TextBox69A.Text * TextBox71A.Text * 0.06

                Dim energiUndre As Single
                Dim energiÖvre As Single
                ' Each spread heat input is divided by TextBox65A. The lower result later divides
                ' the lower power, and the upper result divides the upper power.
                energiUndre = TextBox77A.Text / TextBox65A.Text  'kg/dm
                energiÖvre = TextBox78A.Text / TextBox65A.Text  'kg/dm


                '***********************************************************************************************
                '****************JÄMFÖR********HÖGSTA VÄRDET PÅ OMGÅNGSVOLYM MED TRÅDMÄNGD**********************

                TextBox74A.Text = effektÖvre / energiÖvre 'dm3 per /
                TextBox75A.Text = effektUndre / energiUndre 'dm3 per /
                TextBox74A.Text = FormatNumber(TextBox74A.Text, 1)
                TextBox75A.Text = FormatNumber(TextBox75A.Text, 1)
                TextBox77A.Text = FormatNumber(TextBox77A.Text, 2)
                TextBox78A.Text = FormatNumber(TextBox78A.Text, 2)
                Button5.Hide()

                ' Recomputes both speeds from the unrounded Single values instead of the formatted
                ' text.
                Dim hastighetÖvre As Single = effektÖvre / energiÖvre
                Dim hastighetUndre As Single = effektUndre / energiUndre

                ' After this check, TextBox74A holds the smaller speed and TextBox75A the larger:
                ' if the upper speed is at least the lower one they are swapped, and otherwise the
                ' first write already ordered them. Example: 450/(1.65/0.8) = 218.2 and
                ' 300/(1.35/0.8) = 177.8, so 177.8 goes to TextBox74A and 218.2 to TextBox75A.
                If hastighetÖvre >= hastighetUndre Then
                    TextBox75A.Text = hastighetÖvre
                    TextBox74A.Text = hastighetUndre
                    TextBox74A.Text = FormatNumber(TextBox74A.Text, 1)
                    TextBox75A.Text = FormatNumber(TextBox75A.Text, 1)
                End If

                '*********************************************************************************************
                '*********************************************************************************************


            End If

        Catch er As Exception
            MsgBox("OBS fyll i alla markerade rutor")
        End Try

        Try
            If RadioButton4.Checked = True And Button5.CanSelect = True Then
                ' The spread is taken from TextBox77A before that box is rewritten below, so both
                ' bounds come from the same starting heat input.
                Dim spridning As Single = TextBox77A.Text * TextBox4B.Text * 0.01
                ' A non-numeric TextBox65A fails at this point, before any box has been changed.
                Dim referens As Double = CDbl(TextBox65A.Text)

                ' CDbl is needed because + between two strings would join them instead of adding.
                ' TextBox70A is built from the original TextBox69A before the next line lowers it.
                ' Example: 25 with 2 and 2 gives 27 in TextBox70A and 23 in TextBox69A.
                TextBox70A.Text = CDbl(TextBox69A.Text) + CDbl(TextBox1B.Text)
                TextBox69A.Text = TextBox69A.Text - TextBox11B.Text

                TextBox72A.Text = CDbl(TextBox71A.Text) + CDbl(TextBox2B.Text)
                TextBox71A.Text = TextBox71A.Text - TextBox12B.Text

                ' Because spridning is a Single, + adds numerically here instead of joining text.
                TextBox78A.Text = TextBox77A.Text + spridning
                TextBox77A.Text = TextBox77A.Text - spridning


                Dim effektÖvre As Single = TextBox70A.Text * TextBox72A.Text * 0.06
                Dim effektUndre As Single = TextBox69A.Text * TextBox71A.Text * 0.06

                Dim energiUndre As Single
                Dim energiÖvre As Single
                energiUndre = TextBox77A.Text / referens  'kg/dm
                energiÖvre = TextBox78A.Text / referens  'kg/dm


                '***********************************************************************************************
                '****************JÄMFÖR********HÖGSTA VÄRDET PÅ OMGÅNGSVOLYM MED TRÅDMÄNGD**********************

                TextBox74A.Text = effektÖvre / energiÖvre 'dm3 per /
                TextBox75A.Text = effektUndre / energiUndre 'dm3 per /
                TextBox74A.Text = FormatNumber(TextBox74A.Text, 1)
                TextBox75A.Text = FormatNumber(TextBox75A.Text, 1)
                TextBox77A.Text = FormatNumber(TextBox77A.Text, 2)
                TextBox78A.Text = FormatNumber(TextBox78A.Text, 2)
                Button5.Hide()

                Dim hastighetÖvre As Single = effektÖvre / energiÖvre
                Dim hastighetUndre As Single = effektUndre / energiUndre


                ' Same ordering of the two speeds as in the RadioButton3 block. Only this path
                ' also clears TextBox3B and Label3B, and only when the upper speed is at least the
                ' lower one.
                If hastighetÖvre >= hastighetUndre Then
                    TextBox75A.Text = hastighetÖvre
                    TextBox74A.Text = hastighetUndre
                    TextBox74A.Text = FormatNumber(TextBox74A.Text, 1)
                    TextBox75A.Text = FormatNumber(TextBox75A.Text, 1)
                    TextBox3B.Clear()
                    Label3B.ResetText()
                End If

            End If
        Catch er As Exception
            MsgBox("OBS fyll i alla markerade rutor")
        End Try

        Try
            ' Repeats the RadioButton4 steps, except that it does not clear TextBox3B and Label3B
            ' and shows its own error message.
            If RadioButton5.Checked = True And Button5.CanSelect = True Then
                Dim spridning As Single = TextBox77A.Text * TextBox4B.Text * 0.01
                Dim referens As Double = CDbl(TextBox65A.Text)

                TextBox70A.Text = CDbl(TextBox69A.Text) + CDbl(TextBox1B.Text)
                TextBox69A.Text = TextBox69A.Text - TextBox11B.Text

                TextBox72A.Text = CDbl(TextBox71A.Text) + CDbl(TextBox2B.Text)
                TextBox71A.Text = TextBox71A.Text - TextBox12B.Text

                TextBox78A.Text = TextBox77A.Text + spridning
                TextBox77A.Text = TextBox77A.Text - spridning


                Dim effektÖvre As Single = TextBox70A.Text * TextBox72A.Text * 0.06
                Dim effektUndre As Single = TextBox69A.Text * TextBox71A.Text * 0.06

                Dim energiUndre As Single
                Dim energiÖvre As Single
                energiUndre = TextBox77A.Text / referens  'kg/dm
                energiÖvre = TextBox78A.Text / referens  'kg/dm


                '***********************************************************************************************
                '****************JÄMFÖR********HÖGSTA VÄRDET PÅ OMGÅNGSVOLYM MED TRÅDMÄNGD**********************

                TextBox74A.Text = effektÖvre / energiÖvre 'dm3 per /
                TextBox75A.Text = effektUndre / energiUndre 'dm3 per /
                TextBox74A.Text = FormatNumber(TextBox74A.Text, 1)
                TextBox75A.Text = FormatNumber(TextBox75A.Text, 1)
                TextBox77A.Text = FormatNumber(TextBox77A.Text, 2)
                TextBox78A.Text = FormatNumber(TextBox78A.Text, 2)
                Button5.Hide()

                Dim hastighetÖvre As Single = effektÖvre / energiÖvre
                Dim hastighetUndre As Single = effektUndre / energiUndre


                If hastighetÖvre >= hastighetUndre Then
                    TextBox75A.Text = hastighetÖvre
                    TextBox74A.Text = hastighetUndre
                    TextBox74A.Text = FormatNumber(TextBox74A.Text, 1)
                    TextBox75A.Text = FormatNumber(TextBox75A.Text, 1)
                End If

            End If
        Catch er As Exception
            MsgBox("OBS  rensa raden och skriv in nya värden")
        End Try
        ' Checked after every block has run, so the process number set by a first pass survives
        ' the cleared combo selection. Only the first-pass steps set sparadMetod.
        If sparadMetod <> "" Then
            ComboBox5A.Text = sparadMetod
        End If
    End Sub

End Class
