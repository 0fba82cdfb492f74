' Computes weld energy figures and travel speeds from values typed into this form's text boxes,
' all driven by Button2_Click. The handler runs a series of independent Try blocks, each gated by
' one radio button and by Button2.CanSelect. Each block that reaches its Hide call hides Button2,
' and a hidden control reports CanSelect as False, so no later block does its work in that same
' click. Single-pass blocks write a speed into TextBox29A or TextBox30A and an energy into
' TextBox32A or TextBox33A. They then move focus to a paired radio button whose block can run on a
' later click. The overlapped blocks take the energy already in TextBox32A, spread it by a
' percentage and derive both speeds in one click.
Partial Public Class Beräkning_heatinput
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Stays empty unless the RadioButton12 or RadioButton14 block reaches its last line. A
        ' block that throws earlier leaves it empty, so ComboBox2A is not overwritten at the end.
        Dim sparadMetod As String = ""
        Try
            ' This guard, like the identical ones below, is False once an earlier block has hidden
            ' Button2 during this click.
            If RadioButton2.Checked = True And Button2.CanSelect = True Then

                ' RadioButton4 is shown and restyled before any input is read, so it stays visible
                ' even if the calculation below fails.
                RadioButton4.Show()
                RadioButton4.Text = "Gör om till WPS"
                RadioButton4.BackColor = Color.GreenYellow
                RadioButton4.ForeColor = Color.Black


                Dim sträckenergi As Single
                ' Example: TextBox24A 200, TextBox26A 25, TextBox3B 120 and TextBox29A 300 give
                ' 200*25*120/300*0.001 = 2.0. TextBox29A must still hold its raw value here,
                ' because it is converted further down. An empty or non-numeric box makes CDbl
                ' throw before anything is written.
                sträckenergi = CSng((CDbl(TextBox24A.Text) * CDbl(TextBox26A.Text)) * CDbl(TextBox3B.Text) / CDbl(TextBox29A.Text) * 0.001)


                ' The Single energy is multiplied by TextBox20A in Double, and the result reaches
                ' Text through implicit conversion to String.
                TextBox32A.Text = CDbl(sträckenergi * (CDbl(TextBox20A.Text)))

                'omraäkning till mm
                TextBox29A.Text = CStr(CDbl(TextBox29A.Text) / CDbl(TextBox3B.Text) * 60)

                ' With the example above, the line before turns 300 into 300/120*60 = 150, and
                ' this formats it as 150.0.
                TextBox29A.Text = FormatNumber(TextBox29A.Text, 1)


                'resultat
                TextBox32A.Text = FormatNumber(TextBox32A.Text, 2)
                Label14A.Text = "Svetshastighet mm min"


                Button2.Hide()

            End If
        Catch ex As Exception
            ' Boxes rewritten before the failure keep their new values. Button2 stays visible, so
            ' the blocks below can still run in this click.
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try

        '_____________________________________________________________________________________________

        'Ver sida sträng
        Try
            If RadioButton12.Checked = True And Button2.CanSelect = True Then

                Dim sträckenergi As Single
                ' Same formula as the RadioButton2 block, but with TextBox25A in place of
                ' TextBox26A.
                sträckenergi = CSng((CDbl(TextBox24A.Text) * CDbl(TextBox25A.Text)) * CDbl(TextBox3B.Text) / CDbl(TextBox29A.Text) * 0.001)


                ' Copies the raw TextBox29A value into TextBox30A before it is converted below.
                ' The RadioButton13 block later divides by TextBox30A, so moving this after the
                ' conversion would feed it the converted figure.
                TextBox30A.Text = TextBox29A.Text

                TextBox32A.Text = CDbl(sträckenergi * (CDbl(TextBox20A.Text)))


                'omraäkning till mm
                TextBox29A.Text = CStr(CDbl(TextBox29A.Text) / CDbl(TextBox3B.Text) * 60)

                TextBox29A.Text = FormatNumber(TextBox29A.Text, 1)


                'resultat
                TextBox32A.Text = FormatNumber(TextBox32A.Text, 2)
                Label14A.Text = "Svetshastighet mm min"
                ' Clears the combo selection. Its text is set to "138" after all blocks, through
                ' sparadMetod.
                ComboBox2A.SelectedItem = Nothing
                Button2.Hide()
                ' Moves focus to RadioButton13. Its block below still sees Button2.CanSelect as
                ' False in this click.
                RadioButton13.Select()
                sparadMetod = "138"
            End If


        Catch ex As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try

        Try
            If RadioButton13.Checked = True And Button2.CanSelect = True Then

                Dim sträckenergi As Single
                ' Second pass: multiplies TextBox26A by TextBox27A and divides by the raw length
                ' that the RadioButton12 block copied into TextBox30A. Results go to TextBox33A
                ' and TextBox30A, so TextBox29A and TextBox32A from the first pass are left
                ' intact.
                sträckenergi = CSng((CDbl(TextBox26A.Text) * CDbl(TextBox27A.Text)) * CDbl(TextBox3B.Text) / CDbl(TextBox30A.Text) * 0.001)
                TextBox33A.Text = CDbl(sträckenergi * (CDbl(TextBox20A.Text)))

                'omraäkning till mm
                TextBox30A.Text = CStr(CDbl(TextBox30A.Text) / CDbl(TextBox3B.Text) * 60)

                'resultat
                TextBox30A.Text = FormatNumber(TextBox30A.Text, 1)
                TextBox33A.Text = FormatNumber(TextBox33A.Text, 2)
                Label14A.Text = "Svetshastighet mm min"
                Button2.Hide()
                RadioButton12.Select()

                ' Button22 is shown and focused only after this second pass completes.
                Button22.Show()
                Button22.Select()


            End If

        Catch ex As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try
        '_________________________________________________________________________________________
        'Botten sida sträng
        Try
            If RadioButton14.Checked = True And Button2.CanSelect = True Then


                Dim sträckenergi As Single
                ' Same computation as the RadioButton12 pass. Only the follow-up radio button and
                ' the saved value "121" differ.
                sträckenergi = CSng((CDbl(TextBox24A.Text) * CDbl(TextBox25A.Text)) * CDbl(TextBox3B.Text) / CDbl(TextBox29A.Text) * 0.001)

                TextBox30A.Text = TextBox29A.Text

                TextBox32A.Text = CDbl(sträckenergi * (CDbl(TextBox20A.Text)))

                'omraäkning till mm
                TextBox29A.Text = CStr(CDbl(TextBox29A.Text) / CDbl(TextBox3B.Text) * 60)
                'resultat för botten sträng
                TextBox29A.Text = FormatNumber(TextBox29A.Text, 1)
                TextBox32A.Text = FormatNumber(TextBox32A.Text, 2)
                Label14A.Text = "Svetshastighet mm min"
                ComboBox2A.SelectedItem = Nothing
                Button2.Hide()
                RadioButton15.Select()
                sparadMetod = "121"
            End If


        Catch ex As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try

        Try
            'lodrät optimerad
            If RadioButton15.Checked = True And Button2.CanSelect = True Then


                Dim sträckenergi As Single
                ' Mirrors the RadioButton13 pass, using the TextBox30A value copied by the
                ' RadioButton14 block.
                sträckenergi = CSng((CDbl(TextBox26A.Text) * CDbl(TextBox27A.Text)) * CDbl(TextBox3B.Text) / CDbl(TextBox30A.Text) * 0.001)
                TextBox33A.Text = CDbl(sträckenergi * (CDbl(TextBox20A.Text)))

                'omraäkning till mm
                TextBox30A.Text = CStr(CDbl(TextBox30A.Text) / CDbl(TextBox3B.Text) * 60)

                'resultat
                TextBox30A.Text = FormatNumber(TextBox30A.Text, 1)
                TextBox33A.Text = FormatNumber(TextBox33A.Text, 2)
                Label14A.Text = "Svetshastighet mm min"
                Button2.Hide()
                RadioButton14.Select()

                Button22.Show()
                Button22.Select()


            End If

        Catch ex As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try
        '_____________________________________________________________________________________________

        'beräkningar för överlappad högra stående


        Try

            ' Reads TextBox32A as an energy that is already filled in rather than computing one,
            ' and produces both speeds in a single click.
            If RadioButton3.Checked = True And Button2.CanSelect = True Then
                TextBox25A.Text = TextBox25A.Text
                TextBox24A.Text = TextBox24A.Text
                TextBox27A.Text = TextBox27A.Text
                TextBox26A.Text = TextBox26A.Text

                'spridning
                Dim spridning As Single
                ' TextBox4B is a percentage. Example: TextBox32A 1.00 and TextBox4B 10 give 0.1,
                ' so TextBox33A becomes 1.1 and TextBox32A becomes 0.9. TextBox33A must be written
                ' before TextBox32A is reduced, since both read the original value.
                spridning = CSng((CDbl(TextBox32A.Text) * CDbl(TextBox4B.Text) * 0.01))
                TextBox33A.Text = CDbl(TextBox32A.Text) + spridning
                TextBox32A.Text = CDbl(TextBox32A.Text) - spridning

                Dim effektÖvre, effektUndre, energiUndre As Single
                ' Each effekt value is the product of two boxes times 0.06. Dividing it by the
                ' energy per TextBox20A unit gives a speed. Example: 150*30*0.06 = 270; with
                ' TextBox33A 1.1 and TextBox20A 1 this gives 270/1.1, formatted as 245.5.
                effektÖvre = CSng((CDbl(TextBox25A.Text) * CDbl(TextBox27A.Text) * 0.06))
                'beräkning för volym fyllnad på botstuk 
                effektUndre = CSng((CDbl(TextBox24A.Text) * CDbl(TextBox26A.Text) * 0.06))
                energiUndre = CSng((CDbl(TextBox32A.Text) / CDbl(TextBox20A.Text)))

                'omraäkning 
                Dim energiÖvre As String
                energiÖvre = CStr(CDbl(TextBox33A.Text) / CDbl(TextBox20A.Text))
                TextBox29A.Text = CStr(effektÖvre / CDbl(energiÖvre))
                TextBox30A.Text = CStr(effektUndre / energiUndre)

                'resultat
                TextBox29A.Text = FormatNumber(TextBox29A.Text, 1)
                TextBox30A.Text = FormatNumber(TextBox30A.Text, 1)
                TextBox32A.Text = FormatNumber(TextBox32A.Text, 2)
                TextBox33A.Text = FormatNumber(TextBox33A.Text, 2)


                Button2.Hide()

                ' The speeds are recomputed as Single from the same quotients, so the comparison
                ' uses numbers rather than formatted text.
                Dim hastighetÖvre, hastighetUndre As Single
                hastighetÖvre = CSng(effektÖvre / CDbl(energiÖvre))
                hastighetUndre = CSng(effektUndre / energiUndre)

                ' The swap leaves TextBox29A holding the smaller result and TextBox30A the larger.
                ' When hastighetÖvre < hastighetUndre, the values written above are already in that
                ' order.
                If hastighetÖvre >= hastighetUndre Then

                    TextBox30A.Text = CStr(hastighetÖvre)
                    TextBox29A.Text = CStr(hastighetUndre)
                    TextBox29A.Text = FormatNumber(TextBox29A.Text, 1)
                    TextBox30A.Text = FormatNumber(TextBox30A.Text, 1)

                End If

            End If

        Catch ex As Exception
            MsgBox("OBS fyll i alla markerade rutor")
        End Try

        '_______________________________________________________________________________________________
        ''beräkningar för överlappad Vänstra stående
        Try

            If RadioButton4.Checked = True And Button2.CanSelect = True Then
                Dim spridning As Single
                spridning = CSng((CDbl(TextBox32A.Text) * CDbl(TextBox4B.Text) * 0.01))
                ' referens is read before any box is rewritten, and both energies below share this
                ' divisor.
                Dim referens As Double = CDbl(TextBox20A.Text)
                'Gör innanmått till utänmått
                TextBox25A.Text = CDbl(TextBox24A.Text) + CDbl(TextBox1B.Text)
                ' Subtracting one text from another relies on Visual Basic converting both to
                ' numbers implicitly. A non-numeric text throws here, after TextBox25A has already
                ' been changed.
                TextBox24A.Text = TextBox24A.Text - TextBox11B.Text
                TextBox27A.Text = CDbl(TextBox26A.Text) + CDbl(TextBox2B.Text)
                TextBox26A.Text = TextBox26A.Text - TextBox12B.Text

                'spridning
                TextBox33A.Text = CDbl(TextBox32A.Text) + spridning
                TextBox32A.Text = CDbl(TextBox32A.Text) - spridning

                Dim effektÖvre, effektUndre, energiUndre, energiÖvre As Single
                effektÖvre = CSng((CDbl(TextBox25A.Text) * CDbl(TextBox27A.Text) * 0.06))
                'beräkning för volym fyllnad på botstuk 
                effektUndre = CSng((CDbl(TextBox24A.Text) * CDbl(TextBox26A.Text) * 0.06))
                energiUndre = CSng((CDbl(TextBox32A.Text) / referens))
                ' energiÖvre uses the widened value and energiUndre the reduced one.
                ' TextBox29A is therefore divided by the larger figure and TextBox30A by the
                ' smaller.
                energiÖvre = CSng((CDbl(TextBox33A.Text) / referens))

                'omraäkning 

                TextBox29A.Text = CStr(effektÖvre / energiÖvre)
                TextBox30A.Text = CStr(effektUndre / energiUndre)

                'resultat
                TextBox29A.Text = FormatNumber(TextBox29A.Text, 1)
                TextBox30A.Text = FormatNumber(TextBox30A.Text, 1)
                TextBox32A.Text = FormatNumber(TextBox32A.Text, 2)
                TextBox33A.Text = FormatNumber(TextBox33A.Text, 2)


                Button2.Hide()

                Dim hastighetÖvre, hastighetUndre As Single
                hastighetÖvre = CSng(effektÖvre / energiÖvre)
                hastighetUndre = CSng(effektUndre / energiUndre)

                If hastighetÖvre >= hastighetUndre Then

                    TextBox30A.Text = CStr(hastighetÖvre)
                    TextBox29A.Text = CStr(hastighetUndre)
                    TextBox29A.Text = FormatNumber(TextBox29A.Text, 1)
                    TextBox30A.Text = FormatNumber(TextBox30A.Text, 1)
                    ' TextBox3B and Label3B are cleared only when the swap happens. When the
                    ' speeds are already in order, both keep their contents.
                    TextBox3B.Clear()
                    Label3B.ResetText()


                End If


            End If

        Catch ex As Exception
            MsgBox("OBS fyll i alla markerade rutor")
        End Try


        'Beräkning Overlapped öppningen

        Try
            'Utanför

            'Gör innanmått till utänmått
            If RadioButton5.Checked = True And Button2.CanSelect = True Then
                ' Same computation as the RadioButton4 block, except that TextBox3B and Label3B
                ' are not cleared after the swap and the failure message differs.
                Dim spridning As Single
                spridning = CSng((CDbl(TextBox32A.Text) * CDbl(TextBox4B.Text) * 0.01))
                Dim referens As Double = CDbl(TextBox20A.Text)

                TextBox25A.Text = CDbl(TextBox24A.Text) + CDbl(TextBox1B.Text)
                TextBox24A.Text = TextBox24A.Text - TextBox11B.Text
                TextBox27A.Text = CDbl(TextBox26A.Text) + CDbl(TextBox2B.Text)
                TextBox26A.Text = TextBox26A.Text - TextBox12B.Text

                'spridning
                TextBox33A.Text = CDbl(TextBox32A.Text) + spridning
                TextBox32A.Text = CDbl(TextBox32A.Text) - spridning

                Dim effektÖvre, effektUndre, energiUndre, energiÖvre As Single
                effektÖvre = CSng((CDbl(TextBox25A.Text) * CDbl(TextBox27A.Text) * 0.06))
                'beräkning för volym fyllnad på botstuk 
                effektUndre = CSng((CDbl(TextBox24A.Text) * CDbl(TextBox26A.Text) * 0.06))
                energiUndre = CSng((CDbl(TextBox32A.Text) / referens))
                energiÖvre = CSng((CDbl(TextBox33A.Text) / referens))

                'omraäkning 

                TextBox29A.Text = CStr(effektÖvre / energiÖvre)
                TextBox30A.Text = CStr(effektUndre / energiUndre)

                'resultat
                TextBox29A.Text = FormatNumber(TextBox29A.Text, 1)
                TextBox30A.Text = FormatNumber(TextBox30A.Text, 1)
                TextBox32A.Text = FormatNumber(TextBox32A.Text, 2)
                TextBox33A.Text = FormatNumber(TextBox33A.Text, 2)


                Button2.Hide()


                Dim hastighetÖvre, hastighetUndre As Single
                hastighetÖvre = CSng(effektÖvre / energiÖvre)
                hastighetUndre = CSng(effektUndre / energiUndre)

                If hastighetÖvre >= hastighetUndre Then

                    TextBox30A.Text = CStr(hastighetÖvre)
                    TextBox29A.Text = CStr(hastighetUndre)
                    TextBox29A.Text = FormatNumber(TextBox29A.Text, 1)
                    TextBox30A.Text = FormatNumber(TextBox30A.Text, 1)


                End If
            End If
        Catch ex As Exception
            '_____________________________________________________________________________________________________

            MsgBox("OBS  rensa raden och skriv in nya värden")
        End Try

        ' Only the RadioButton12 and RadioButton14 passes set sparadMetod. In every other case
        ' ComboBox2A keeps its current text.
        If sparadMetod <> "" Then
            ComboBox2A.Text = sparadMetod
        End If
    End Sub
End Class
