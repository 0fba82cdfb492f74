' Calculates heat input and welding speed from values typed into the form's text boxes when
' Button1 is clicked, choosing the calculation by which radio button is checked. Each case runs in
' its own Try block and turns the text fields into numbers implicitly, so an empty or non-numeric
' field lands in that block's Catch and shows a message instead of a result. Every case that
' finishes hides Button1, and the later cases test Button1.CanSelect, so they do not run in the
' same click. The RadioButton12 and RadioButton14 cases also keep a value in sparadMetod, which is
' written to ComboBox1A at the end.
Partial Public Class Beräkning_heatinput
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim sparadMetod As String = ""
        ' These two flags are set by the RadioButton12 and RadioButton14 cases, so the paired
        ' RadioButton13 or RadioButton15 case below is skipped in the same click, whatever state
        ' the Select call on that partner button leaves it in.
        Dim kallaKontrollerad As Boolean
        Dim veda As Boolean = False
        kallaKontrollerad = False
        Try
            ' Button1.CanSelect is false once Button1 is hidden. A case that throws before its
            ' Hide call leaves Button1 selectable, so later cases can still run in the same click.
            If RadioButton2.Checked = True And Button1.CanSelect = True Then
                RadioButton4.Show()
                RadioButton4.Text = "Gör om till WPS"
                RadioButton4.BackColor = Color.GreenYellow
                RadioButton4.ForeColor = Color.Black
                Dim sträckenergi As Single
                ' Evaluated left to right as TextBox9A × TextBox11A × TextBox3B, divided by
                ' TextBox14A, then multiplied by 0.001. With 150, 24, 100 and 60 the result is 6.
                ' With TextBox5A at 0.8, TextBox17A becomes 4.8 and is shown as 4.80.
                sträckenergi = (TextBox9A.Text * TextBox11A.Text * TextBox3B.Text / TextBox14A.Text * 0.001)
                TextBox17A.Text = sträckenergi * TextBox5A.Text
                ' TextBox14A is overwritten only after the line above has used its original value.
                ' With 60 and 100 it becomes 36, shown as 36.0.
                TextBox14A.Text = TextBox14A.Text / TextBox3B.Text * 60
                TextBox14A.Text = FormatNumber(TextBox14A.Text, 1)
                TextBox17A.Text = FormatNumber(TextBox17A.Text, 2)
                Label14A.Text = "Svetshastighet mm min"
                Button1.Hide()
            End If
        Catch ex As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try
        Try
            If RadioButton12.Checked = True And Button1.CanSelect = True Then
                kallaKontrollerad = True
                Dim sträckenergi As Single
                sträckenergi = (TextBox9A.Text * TextBox10A.Text * TextBox3B.Text / TextBox14A.Text * 0.001)
                ' Copies TextBox14A into TextBox15A before TextBox14A is converted below, so
                ' TextBox15A keeps the unconverted value that the RadioButton13 case divides by.
                TextBox15A.Text = TextBox14A.Text
                TextBox17A.Text = sträckenergi * TextBox5A.Text
                TextBox14A.Text = TextBox14A.Text / TextBox3B.Text * 60
                TextBox14A.Text = FormatNumber(TextBox14A.Text, 1)
                TextBox17A.Text = FormatNumber(TextBox17A.Text, 2)
                Label14A.Text = "Svetshastighet mm min"
                ' Clears the selection so the value kept in sparadMetod can be written as text at
                ' the end of the method.
                ComboBox1A.SelectedItem = Nothing
                Button1.Hide()
                RadioButton13.Select()
                sparadMetod = "138"
            End If
        Catch ex As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try
        Try
            If RadioButton13.Checked = True And Button1.CanSelect = True And kallaKontrollerad = False Then

                Dim sträckenergi As Single
                ' Same arithmetic as the RadioButton12 case, but with TextBox11A and TextBox12A as
                ' factors and TextBox15A as divisor. The results go to TextBox18A and TextBox15A.
                sträckenergi = (TextBox11A.Text * TextBox12A.Text * TextBox3B.Text / TextBox15A.Text * 0.001)
                TextBox18A.Text = sträckenergi * TextBox5A.Text
                TextBox15A.Text = TextBox15A.Text / TextBox3B.Text * 60
                TextBox15A.Text = FormatNumber(TextBox15A.Text, 1)
                TextBox18A.Text = FormatNumber(TextBox18A.Text, 2)
                Label14A.Text = "Svetshastighet mm min"
                Button1.Hide()
                RadioButton12.Select()
                ' Button21 is shown and focused only by the RadioButton13 and RadioButton15 cases.
                Button21.Show()
                Button21.Select()

            End If
        Catch ex As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try
        Try
            ' Mirrors the RadioButton12 case step for step, including the copy into TextBox15A and
            ' the cleared ComboBox1A selection. It sets veda instead and saves a different value
            ' in sparadMetod.
            If RadioButton14.Checked = True And Button1.CanSelect = True Then
                veda = True
                Dim sträckenergi As Single
                sträckenergi = (TextBox9A.Text * TextBox10A.Text * TextBox3B.Text / TextBox14A.Text * 0.001)
                TextBox15A.Text = TextBox14A.Text
                TextBox17A.Text = sträckenergi * TextBox5A.Text
                TextBox14A.Text = TextBox14A.Text / TextBox3B.Text * 60
                TextBox14A.Text = FormatNumber(TextBox14A.Text, 1)
                TextBox17A.Text = FormatNumber(TextBox17A.Text, 2)
                Label14A.Text = "Svetshastighet mm min"
                ComboBox1A.SelectedItem = Nothing
                Button1.Hide()
                RadioButton15.Select()
                sparadMetod = "121"

            End If
        Catch ex As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try
        Try
            If RadioButton15.Checked = True And Button1.CanSelect = True And veda = False Then
                Dim sträckenergi As Single
                sträckenergi = (TextBox11A.Text * TextBox12A.Text * TextBox3B.Text / TextBox15A.Text * 0.001)
                TextBox18A.Text = sträckenergi * TextBox5A.Text
                TextBox15A.Text = TextBox15A.Text / TextBox3B.Text * 60
                TextBox15A.Text = FormatNumber(TextBox15A.Text, 1)
                TextBox18A.Text = FormatNumber(TextBox18A.Text, 2)
                Label14A.Text = "Svetshastighet mm min"
                Button1.Hide()
                RadioButton14.Select()

                Button21.Show()
                Button21.Select()

            End If
        Catch ex As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try
        Try
            ' Unlike the cases below, this case works only from the values already in the boxes
            ' and changes none of the current and voltage fields.
            If RadioButton3.Checked = True And Button1.CanSelect = True Then
                TextBox10A.Text = TextBox10A.Text
                TextBox9A.Text = TextBox9A.Text
                TextBox12A.Text = TextBox12A.Text
                TextBox11A.Text = TextBox11A.Text
                'backing
                Dim spridning As Single
                ' Spreads TextBox17A by the percentage in TextBox4B. With 1.00 and 10, spridning =
                ' 0.1, TextBox18A = 1.10 and TextBox17A = 0.90. TextBox18A has to be set before
                ' TextBox17A is lowered.
                spridning = TextBox17A.Text * TextBox4B.Text * 0.01
                TextBox18A.Text = TextBox17A.Text + spridning
                TextBox17A.Text = TextBox17A.Text - spridning
                ' tigrot
                Dim effektÖvre As Single
                ' The two powers come from the upper pair (TextBox10A, TextBox12A) and the lower
                ' pair (TextBox9A, TextBox11A), each multiplied by 0.06. With 200 and 25,
                ' effektÖvre is 300.
                effektÖvre = TextBox10A.Text * TextBox12A.Text * 0.06
                Dim effektUndre As Single
                effektUndre = TextBox9A.Text * TextBox11A.Text * 0.06
                Dim energiUndre As Single
                ' Dividing by TextBox5A reverses the multiplication by TextBox5A that the cases
                ' above use when filling TextBox17A and TextBox18A.
                energiUndre = TextBox17A.Text / TextBox5A.Text
                Dim energiÖvre As Single
                energiÖvre = TextBox18A.Text / TextBox5A.Text
                ' Speed is power divided by energy. With effektÖvre 300, TextBox18A 1.10 and
                ' TextBox5A 0.8, energiÖvre is 1.375 and TextBox14A gets 218.18, shown as 218.2.
                TextBox14A.Text = effektÖvre / energiÖvre
                TextBox15A.Text = effektUndre / energiUndre
                TextBox14A.Text = FormatNumber(TextBox14A.Text, 1)
                TextBox15A.Text = FormatNumber(TextBox15A.Text, 1)
                TextBox17A.Text = FormatNumber(TextBox17A.Text, 2)
                TextBox18A.Text = FormatNumber(TextBox18A.Text, 2)
                Button1.Hide()
                Dim hastighetÖvre As Single
                ' The speeds are recomputed from the Single variables rather than read back from
                ' the rounded text, so the comparison below uses unrounded values.
                hastighetÖvre = effektÖvre / energiÖvre
                Dim hastighetUndre As Single
                hastighetUndre = effektUndre / energiUndre
                ' After this If, TextBox14A holds the smaller speed and TextBox15A the larger. When
                ' hastighetÖvre < hastighetUndre, the assignments above already leave them in that
                ' order.
                If hastighetÖvre >= hastighetUndre Then
                    TextBox15A.Text = hastighetÖvre
                    TextBox14A.Text = hastighetUndre
                    TextBox14A.Text = FormatNumber(TextBox14A.Text, 1)
                    TextBox15A.Text = FormatNumber(TextBox15A.Text, 1)

                End If

            End If

        Catch ex As Exception
            MsgBox("OBS fyll i alla markerade rutor")

        End Try

        Try
            ' Works like the RadioButton3 case, except that the entered values first form a band.
            ' Each base value gets an upper value and is itself lowered, by separate amounts from
            ' the B boxes.
            If RadioButton4.Checked = True And Button1.CanSelect = True Then
                Dim spridning As Single
                ' spridning and referens are taken before any field below is changed, so they use
                ' the values as entered for this click.
                spridning = TextBox17A.Text * TextBox4B.Text * 0.01
                Dim referens As Double = CDbl(TextBox5A.Text)

                ' CDbl is needed for the additions because + between two strings concatenates in
                ' Visual Basic, while - converts both strings to numbers. Each upper value is
                ' computed before its base is lowered. With TextBox9A 180, TextBox1B 20 and
                ' TextBox11B 10, TextBox10A becomes 200 and TextBox9A becomes 170.
                TextBox10A.Text = CDbl(TextBox9A.Text) + CDbl(TextBox1B.Text)
                TextBox9A.Text = TextBox9A.Text - TextBox11B.Text
                TextBox12A.Text = CDbl(TextBox11A.Text) + CDbl(TextBox2B.Text)
                TextBox11A.Text = TextBox11A.Text - TextBox12B.Text
                'backing
                TextBox18A.Text = TextBox17A.Text + spridning
                TextBox17A.Text = TextBox17A.Text - spridning
                ' tigrot
                Dim effektÖvre As Single
                effektÖvre = TextBox10A.Text * TextBox12A.Text * 0.06
                Dim effektUndre As Single
                effektUndre = TextBox9A.Text * TextBox11A.Text * 0.06
                Dim energiUndre As Single
                energiUndre = TextBox17A.Text / referens
                Dim energiÖvre As Single
                energiÖvre = TextBox18A.Text / referens
                TextBox14A.Text = effektÖvre / energiÖvre
                TextBox15A.Text = effektUndre / energiUndre
                TextBox14A.Text = FormatNumber(TextBox14A.Text, 1)
                TextBox15A.Text = FormatNumber(TextBox15A.Text, 1)
                TextBox17A.Text = FormatNumber(TextBox17A.Text, 2)
                TextBox18A.Text = FormatNumber(TextBox18A.Text, 2)
                Button1.Hide()
                Dim hastighetÖvre As Single
                hastighetÖvre = effektÖvre / energiÖvre
                Dim hastighetUndre As Single
                hastighetUndre = effektUndre / energiUndre
                If hastighetÖvre >= hastighetUndre Then
                    TextBox15A.Text = hastighetÖvre
                    TextBox14A.Text = hastighetUndre
                    TextBox14A.Text = FormatNumber(TextBox14A.Text, 1)
                    TextBox15A.Text = FormatNumber(TextBox15A.Text, 1)
                    ' This case clears TextBox3B and the text of Label3B only when the two speeds
                    ' have to be swapped.
                    TextBox3B.Clear()
                    Label3B.ResetText()
                End If
            End If
        Catch ex As Exception
            MsgBox("OBS fyll i alla markerade rutor")

        End Try

        Try
            ' Identical to the RadioButton4 case, except that it never clears TextBox3B or Label3B
            ' and shows a different message on failure.
            If RadioButton5.Checked = True And Button1.CanSelect = True Then
                Dim spridning As Single
                spridning = TextBox17A.Text * TextBox4B.Text * 0.01
                Dim referens As Double = CDbl(TextBox5A.Text)
                TextBox10A.Text = CDbl(TextBox9A.Text) + CDbl(TextBox1B.Text)
                TextBox9A.Text = TextBox9A.Text - TextBox11B.Text
                TextBox12A.Text = CDbl(TextBox11A.Text) + CDbl(TextBox2B.Text)
                TextBox11A.Text = TextBox11A.Text - TextBox12B.Text
                'backing
                TextBox18A.Text = TextBox17A.Text + spridning
                TextBox17A.Text = TextBox17A.Text - spridning
                ' tigrot
                Dim effektÖvre As Single
                effektÖvre = TextBox10A.Text * TextBox12A.Text * 0.06
                Dim effektUndre As Single
                effektUndre = TextBox9A.Text * TextBox11A.Text * 0.06
                Dim energiUndre As Single
                energiUndre = TextBox17A.Text / referens
                Dim energiÖvre As Single
                energiÖvre = TextBox18A.Text / referens
                TextBox14A.Text = effektÖvre / energiÖvre
                TextBox15A.Text = effektUndre / energiUndre
                TextBox14A.Text = FormatNumber(TextBox14A.Text, 1)
                TextBox15A.Text = FormatNumber(TextBox15A.Text, 1)
                TextBox17A.Text = FormatNumber(TextBox17A.Text, 2)
                TextBox18A.Text = FormatNumber(TextBox18A.Text, 2)
                Button1.Hide()
                Dim hastighetÖvre As Single
                hastighetÖvre = effektÖvre / energiÖvre
                Dim hastighetUndre As Single
                hastighetUndre = effektUndre / energiUndre
                If hastighetÖvre >= hastighetUndre Then
                    TextBox15A.Text = hastighetÖvre
                    TextBox14A.Text = hastighetUndre
                    TextBox14A.Text = FormatNumber(TextBox14A.Text, 1)
                    TextBox15A.Text = FormatNumber(TextBox15A.Text, 1)

                End If
            End If

        Catch ex As Exception
            MsgBox("OBS  rensa raden och skriv in nya värden")

        End Try

        ' sparadMetod is non-empty only if the RadioButton12 or RadioButton14 case reached its
        ' last line. A failure earlier in those cases leaves ComboBox1A.Text unchanged.
        If sparadMetod <> "" Then
            ComboBox1A.Text = sparadMetod
        End If
    End Sub

End Class
