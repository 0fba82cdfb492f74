' Turns welding values typed into the form's text boxes into an energy per length and travel
' speeds, with one branch for each radio button. Every branch is guarded by its radio button's
' checked state and by Button3.CanSelect. Each branch that completes hides Button3, which makes
' CanSelect false for every later guard, so one click finishes at most one branch. Results are
' written back into the boxes the inputs came from, so later clicks read values already rounded by
' FormatNumber and, for the length boxes, already converted to mm/min. Empty or non-numeric text
' makes the implicit String conversions throw; each branch shows a message box and keeps whatever
' it had written before the failure.
Partial Public Class Beräkning_heatinput
    Inherits System.Windows.Forms.Form

#Region "End and next"

#Region "Järnvägsteknik"

 
  ''' <summary>
  ''' The inputs come in pairs: 39A/40A feed 44A and 47A, and 41A/42A feed 45A and 48A. 35A is a
  ''' shared multiplier, and 3B is divided into a length and scaled by 60 to give a per-minute
  ''' speed. If a branch throws before Button3.Hide, the button stays selectable, so a later checked
  ''' branch can still run in the same click.
  ''' </summary>
  Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Set only by the RadioButton12 and RadioButton14 branches. Those branches blank
        ' ComboBox3A's selection, so the code is written back at the end of the handler.
        Dim sparadMetod As String = ""
        Try
            'osa i intervall om man svetsar första lagret och det är brett mellan grithkanterna
            If RadioButton2.Checked = True And Button3.CanSelect Then
                ' Reveals the widened-wall option below. That branch cannot run in this click,
                ' because Button3 is hidden at the end of this one.
                RadioButton4.Show()
                RadioButton4.Text = "Gör om till WPS"
                RadioButton4.BackColor = Color.GreenYellow
                RadioButton4.ForeColor = Color.Black
                ' Example: 39A=200, 41A=25, 3B=90 and 44A=300 give 200*25*90/300*0.001 = 1.5.
                Dim sträckenergi As Single = TextBox39A.Text * TextBox41A.Text * TextBox3B.Text / TextBox44A.Text * 0.001
                ' Stores the energy scaled by 35A. With 35A=1 this is 1.5, formatted as 1.50.
                TextBox47A.Text = sträckenergi * TextBox35A.Text 'WFS
                TextBox44A.Text = TextBox44A.Text / TextBox3B.Text * 60 'TS
                TextBox44A.Text = FormatNumber(TextBox44A.Text, 1)
                TextBox47A.Text = FormatNumber(TextBox47A.Text, 2)
                Label14A.Text = "Svetshastighet mm min"
                Button3.Hide()
            End If
        Catch ex As Exception
            'kul med fel för jag vet hur de uppstod
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try

        Try
            ' Beräkning av rundstav efterlagning 
            If RadioButton12.Checked = True And Button3.CanSelect Then
                Dim sträckenergi As Single = TextBox39A.Text * TextBox40A.Text * TextBox3B.Text / TextBox44A.Text * 0.001
                ' Copies the raw length into 45A before 44A becomes a speed. The RadioButton13
                ' pass divides by 45A as a length.
                TextBox45A.Text = TextBox44A.Text 'TS
                TextBox47A.Text = sträckenergi * TextBox35A.Text 'WFS
                TextBox44A.Text = TextBox44A.Text / TextBox3B.Text * 60 'TS
                TextBox44A.Text = FormatNumber(TextBox44A.Text, 1)
                TextBox47A.Text = FormatNumber(TextBox47A.Text, 2)
                Label14A.Text = "Svetshastighet mm min"
                ' Clears the selection so that only the code saved in sparadMetod ends up in
                ' ComboBox3A.
                ComboBox3A.SelectedItem = Nothing 'tar bort svetsläget 
                Button3.Hide()
                ' Moves focus to the second pass. Button3 is already hidden, so that branch waits
                ' for a later click.
                RadioButton13.Select()
                sparadMetod = "138"
            End If
        Catch ex As Exception
            'kul med fel för jag vet hur de uppstod
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try

        Try
            If RadioButton13.Checked = True And Button3.CanSelect Then
                Dim sträckenergi As Single = TextBox41A.Text * TextBox42A.Text * TextBox3B.Text / TextBox45A.Text * 0.001
                TextBox48A.Text = sträckenergi * TextBox35A.Text
                TextBox45A.Text = TextBox45A.Text / TextBox3B.Text * 60 'TS
                TextBox45A.Text = FormatNumber(TextBox45A.Text, 1)
                TextBox48A.Text = FormatNumber(TextBox48A.Text, 2)
                Label14A.Text = "Svetshastighet mm min"
                Button3.Hide()
                RadioButton12.Select()
                ' Button23 is offered only after both passes have converted their lengths.
                Button23.Show()
                Button23.Select()
            End If
        Catch ex As Exception
            'kul med fel för jag vet hur de uppstod
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try


        Try
            ' Beräkning av rundstav efterlagning 
            If RadioButton14.Checked = True And Button3.CanSelect Then
                ' Same first pass as the RadioButton12 branch, but it hands focus to RadioButton15
                ' and records "121".
                Dim sträckenergi As Single = TextBox39A.Text * TextBox40A.Text * TextBox3B.Text / TextBox44A.Text * 0.001
                TextBox45A.Text = TextBox44A.Text 'TS
                TextBox47A.Text = sträckenergi * TextBox35A.Text 'WFS
                TextBox44A.Text = TextBox44A.Text / TextBox3B.Text * 60 'TS
                TextBox44A.Text = FormatNumber(TextBox44A.Text, 1)
                TextBox47A.Text = FormatNumber(TextBox47A.Text, 2)
                Label14A.Text = "Svetshastighet mm min"
                ComboBox3A.SelectedItem = Nothing 'tar bort svetsläget 
                Button3.Hide()
                RadioButton15.Select()
                sparadMetod = "121"
            End If
        Catch ex As Exception
            'kul med fel för jag vet hur de uppstod
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try

        Try
            ' Mirror of the RadioButton13 pass for the RadioButton14/15 pair.
            If RadioButton15.Checked = True And Button3.CanSelect Then
                Dim sträckenergi As Single = TextBox41A.Text * TextBox42A.Text * TextBox3B.Text / TextBox45A.Text * 0.001
                TextBox48A.Text = sträckenergi * TextBox35A.Text
                TextBox45A.Text = TextBox45A.Text / TextBox3B.Text * 60 'TS
                TextBox45A.Text = FormatNumber(TextBox45A.Text, 1)
                TextBox48A.Text = FormatNumber(TextBox48A.Text, 2)
                Label14A.Text = "Svetshastighet mm min"
                Button3.Hide()
                RadioButton14.Select()
                Button23.Show()
                Button23.Select()
            End If
        Catch ex As Exception
            'kul med fel för jag vet hur de uppstod
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try

        '--------------------------------------------------------------------------------------------------------
        'Brett flätlater
        Try
            ' Works back from the energies in 47A to two speeds, instead of from a length and time
            ' to an energy.
            If RadioButton3.Checked = True And Button3.CanSelect Then
                TextBox40A.Text = TextBox40A.Text
                TextBox39A.Text = TextBox39A.Text
                TextBox42A.Text = TextBox42A.Text
                TextBox41A.Text = TextBox41A.Text
                ' spridning is 4B percent of 47A. Example: 47A=1.00 and 4B=10 give 0.1, so 48A
                ' becomes 1.10 and 47A becomes 0.90. 48A must be set before 47A is reduced, or the
                ' spread would be added to the lowered value.
                Dim spridning As Single = TextBox47A.Text * TextBox4B.Text * 0.01
                ' String plus Single is added numerically here, not concatenated.
                TextBox48A.Text = TextBox47A.Text + spridning 'lägger till översträngning 
                TextBox47A.Text = TextBox47A.Text - spridning 'översrängningen vid svetsmängd första lagret 
                ' Speed is derived as (product*0.06)/(energy/35A). Example: 40A=220, 42A=26 and
                ' 35A=1 give 343.2/1.10 ≈ 312.0.
                Dim effektÖvre As Single = TextBox40A.Text * TextBox42A.Text * 0.06 'area rak smältbad
                Dim energiÖvre As Single
                Dim effektUndre As Single = TextBox39A.Text * TextBox41A.Text * 0.06 'leta smältbad rakt och att smäbadarean inte ändras med svetshastighet
                Dim energiUndre As Single
                ' Example for the lower pair: 39A=200 and 41A=25 give 300 over 0.90 ≈ 333.3.
                energiUndre = TextBox47A.Text / TextBox35A.Text
                energiÖvre = TextBox48A.Text / TextBox35A.Text
                TextBox44A.Text = effektÖvre / energiÖvre
                TextBox45A.Text = effektUndre / energiUndre
                TextBox44A.Text = FormatNumber(TextBox44A.Text, 1)
                TextBox45A.Text = FormatNumber(TextBox45A.Text, 1)
                TextBox47A.Text = FormatNumber(TextBox47A.Text, 2)
                TextBox48A.Text = FormatNumber(TextBox48A.Text, 2)
                Button3.Hide()
                ' Recomputed from the unrounded Single values, so the comparison is not affected
                ' by FormatNumber's rounding.
                Dim hastighetÖvre As Single = effektÖvre / energiÖvre
                Dim hastighetUndre As Single = effektUndre / energiUndre
                ' Leaves 44A with the lower speed and 45A with the higher one in both cases. With
                ' 312.0 and 333.3 there is no swap, because they are already in that order.
                If hastighetÖvre >= hastighetUndre Then
                    TextBox45A.Text = hastighetÖvre
                    TextBox44A.Text = hastighetUndre
                    TextBox44A.Text = FormatNumber(TextBox44A.Text, 1)
                    TextBox45A.Text = FormatNumber(TextBox45A.Text, 1)
                End If

            End If
        Catch ex As Exception
            'kul med fel MsgBox meddelande
            MsgBox("OBS fyll i alla markerade rutor")
        End Try

        Try
            ' Widens the boxes before computing. 40A = 39A+1B is taken before 39A is reduced by
            ' 11B. Example: 200, 20 and 10 give 40A=220 and 39A=190. The same order applies to 42A
            ' and 41A.
            If RadioButton4.Checked = True And Button3.CanSelect Then 'lägger till breddning väggar 
                Dim spridning As Single = TextBox47A.Text * TextBox4B.Text * 0.01
                ' 35A is read once as Double and reused for both energies.
                Dim referens As Double = CDbl(TextBox35A.Text)
                ' CDbl is needed because String + String would concatenate, while the subtractions
                ' below convert to numbers anyway.
                TextBox40A.Text = CDbl(TextBox39A.Text) + CDbl(TextBox1B.Text)
                TextBox39A.Text = TextBox39A.Text - TextBox11B.Text
                TextBox42A.Text = CDbl(TextBox41A.Text) + CDbl(TextBox2B.Text)
                TextBox41A.Text = TextBox41A.Text - TextBox12B.Text
                TextBox48A.Text = TextBox47A.Text + spridning 'lägger till översträngning 
                TextBox47A.Text = TextBox47A.Text - spridning 'översrängningen vid svetsmängd första lagret 
                Dim effektÖvre As Single = TextBox40A.Text * TextBox42A.Text * 0.06 'area rak smältbad
                Dim energiÖvre As Single
                Dim effektUndre As Single = TextBox39A.Text * TextBox41A.Text * 0.06 'vinklad
                Dim energiUndre As Single
                energiUndre = TextBox47A.Text / referens
                energiÖvre = TextBox48A.Text / referens
                TextBox44A.Text = effektÖvre / energiÖvre
                TextBox45A.Text = effektUndre / energiUndre
                TextBox44A.Text = FormatNumber(TextBox44A.Text, 1)
                TextBox45A.Text = FormatNumber(TextBox45A.Text, 1)
                TextBox47A.Text = FormatNumber(TextBox47A.Text, 2)
                TextBox48A.Text = FormatNumber(TextBox48A.Text, 2)
                Button3.Hide()
                Dim hastighetÖvre As Single = effektÖvre / energiÖvre
                Dim hastighetUndre As Single = effektUndre / energiUndre
                If hastighetÖvre >= hastighetUndre Then
                    TextBox45A.Text = hastighetÖvre
                    TextBox44A.Text = hastighetUndre
                    TextBox44A.Text = FormatNumber(TextBox44A.Text, 1)
                    TextBox45A.Text = FormatNumber(TextBox45A.Text, 1)
                    ' Only on the swapped path, 3B and its label are emptied. Any later branch
                    ' that reads 3B will then throw and show its message until a new value is
                    ' entered.
                    TextBox3B.Clear()
                    Label3B.ResetText()
                End If
            End If
        Catch ex As Exception
            'kul med fel MsgBox meddelande 
            MsgBox("OBS fyll i alla markerade rutor")
        End Try

        Try
            ' Same widening as the RadioButton4 branch, but it never clears 3B and it shows a
            ' different message on failure.
            If RadioButton5.Checked = True And Button3.CanSelect Then 'lägger till breddning väggar
                Dim spridning As Single = TextBox47A.Text * TextBox4B.Text * 0.01
                Dim referens As Double = CDbl(TextBox35A.Text)
                TextBox40A.Text = CDbl(TextBox39A.Text) + CDbl(TextBox1B.Text)
                TextBox39A.Text = TextBox39A.Text - TextBox11B.Text
                TextBox42A.Text = CDbl(TextBox41A.Text) + CDbl(TextBox2B.Text)
                TextBox41A.Text = TextBox41A.Text - TextBox12B.Text
                TextBox48A.Text = TextBox47A.Text + spridning 'lägger till översträngning 
                TextBox47A.Text = TextBox47A.Text - spridning 'översrängningen vid svetsmängd första lagret 
                Dim effektÖvre As Single = TextBox40A.Text * TextBox42A.Text * 0.06 'area rak smältbad
                Dim energiÖvre As Single
                Dim effektUndre As Single = TextBox39A.Text * TextBox41A.Text * 0.06
                Dim energiUndre As Single
                energiUndre = TextBox47A.Text / referens
                energiÖvre = TextBox48A.Text / referens
                TextBox44A.Text = effektÖvre / energiÖvre
                TextBox45A.Text = effektUndre / energiUndre
                TextBox44A.Text = FormatNumber(TextBox44A.Text, 1)
                TextBox45A.Text = FormatNumber(TextBox45A.Text, 1)
                TextBox47A.Text = FormatNumber(TextBox47A.Text, 2)
                TextBox48A.Text = FormatNumber(TextBox48A.Text, 2)
                Button3.Hide()
                Dim hastighetÖvre As Single = effektÖvre / energiÖvre
                Dim hastighetUndre As Single = effektUndre / energiUndre
                If hastighetÖvre >= hastighetUndre Then
                    TextBox45A.Text = hastighetÖvre
                    TextBox44A.Text = hastighetUndre
                    TextBox44A.Text = FormatNumber(TextBox44A.Text, 1)
                    TextBox45A.Text = FormatNumber(TextBox45A.Text, 1)
                End If
            End If
        Catch ex As Exception
            'kul med fel 
            MsgBox("OBS  rensa raden och skriv in nya värden")
        End Try
        ' Runs outside every Try, so the saved code is applied even when a later block failed. It
        ' stays empty unless the RadioButton12 or RadioButton14 branch completed.
        If sparadMetod <> "" Then
            ComboBox3A.Text = sparadMetod
        End If
    End Sub


#End Region

#End Region

End Class
