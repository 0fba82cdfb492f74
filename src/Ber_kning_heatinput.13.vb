' Turns the numbers typed into the form's text boxes into welding energy and travel-speed figures,
' and clears groups of input boxes. Button6's handler runs a chain of separate Try blocks. Each
' block is gated by one radio button and by Button6.CanSelect, and each one hides Button6 when it
' finishes, so at most one block gets past its Hide call per click. A block that throws earlier
' leaves Button6 visible, and the later blocks still test their own radio buttons. All values are
' read from text and written back as text through implicit culture-based conversion, so one
' click's results become the next click's inputs.
Imports System.Windows.Forms
Imports System


Imports System.IO.File
Imports System.IO.FileStream
Imports System.Drawing.Printing
Imports System.ServiceModel
Imports System.Data.SqlTypes
Imports System.Data
Imports System.Data.OleDb
Imports System.Windows
Imports System.Security.Cryptography

Partial Public Class Beräkning_heatinput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Results land in text boxes rather than fields. Some blocks select the radio button for the
    ''' next step, so repeated clicks walk through paired calculations.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' Only the RadioButton12 and RadioButton14 blocks fill this in. It is copied into
        ' ComboBox6A after every block has run.
        Dim sparadMetod As String = ""
        Dim trashvolt As String = ""
        Try
            If RadioButton2.Checked = True And Button6.CanSelect = True Then
                RadioButton4.Show()
                RadioButton4.Text = "Gör om till WPS"
                RadioButton4.BackColor = Color.GreenYellow
                RadioButton4.ForeColor = Color.Black


                'Svetshastigheten räknas ut 
                Dim sträckenergi As Single = TextBox84A.Text * TextBox86A.Text * TextBox3B.Text / TextBox89A.Text * 0.001
                ' sträckenergi is TextBox84A × TextBox86A × TextBox3B ÷ TextBox89A × 0.001. For
                ' example, 150, 20, 60 and 300 give 0.6, and a TextBox80A of 0.8 writes 0.48 here.
                ' Empty or non-numeric text throws into the catch. A zero TextBox89A yields
                ' floating-point infinity instead of an exception.
                TextBox92A.Text = sträckenergi * TextBox80A.Text


                ' Overwrites the TextBox89A input with TextBox89A ÷ TextBox3B × 60. This must
                ' follow the energy line, which reads the old value; 300 and 60 give 300.
                TextBox89A.Text = TextBox89A.Text / TextBox3B.Text * 60
                ' FormatNumber uses the current culture, with its decimal and group separators.
                ' Later clicks parse this text back under the same culture.
                TextBox89A.Text = FormatNumber(TextBox89A.Text, 1)
                TextBox92A.Text = FormatNumber(TextBox92A.Text, 2)

                Label14A.Text = "Svetshastighet mm min"
                ' A hidden button reports CanSelect as False, so every later block in this handler
                ' skips itself.
                Button6.Hide()

            End If
        Catch ex As Exception
            ' Button6 is still visible here, so the following blocks may still run on this click.
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try
        Try
            If RadioButton12.Checked = True And Button6.CanSelect = True Then

                ' Same formula as the RadioButton2 block, but with TextBox85A as the second factor
                ' instead of TextBox86A.
                Dim sträckenergi As Single = TextBox84A.Text * TextBox85A.Text * TextBox3B.Text / TextBox89A.Text * 0.001
                ' Copies the raw TextBox89A into TextBox90A before the conversion on the following
                ' lines. The RadioButton13 block divides by TextBox90A, so both rows start from
                ' the same value.
                TextBox90A.Text = TextBox89A.Text
                TextBox92A.Text = sträckenergi * TextBox80A.Text

                TextBox89A.Text = TextBox89A.Text / TextBox3B.Text * 60
                TextBox89A.Text = FormatNumber(TextBox89A.Text, 1)
                TextBox92A.Text = FormatNumber(TextBox92A.Text, 2)

                Label14A.Text = "Svetshastighet mm min"

                ' The selection is cleared here, and ComboBox6A is only set from sparadMetod after
                ' all blocks have run.
                ComboBox6A.SelectedItem = Nothing
                Button6.Hide()
                ' Prepares the second row (TextBox86A, TextBox87A, TextBox90A) for the next click
                ' on Button6.
                RadioButton13.Select()
                ' Assigned last, so the code is recorded only when the whole block ran without
                ' throwing.
                sparadMetod = "138"

            End If
        Catch ex As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try
        Try
            If RadioButton13.Checked = True And Button6.CanSelect = True Then

                ' Second row: TextBox86A × TextBox87A × TextBox3B ÷ TextBox90A × 0.001. The
                ' factor-scaled result goes to TextBox93A.
                Dim sträckenergi As Single = TextBox86A.Text * TextBox87A.Text * TextBox3B.Text / TextBox90A.Text * 0.001
                TextBox93A.Text = sträckenergi * TextBox80A.Text

                TextBox90A.Text = TextBox90A.Text / TextBox3B.Text * 60
                TextBox90A.Text = FormatNumber(TextBox90A.Text, 1)
                TextBox93A.Text = FormatNumber(TextBox93A.Text, 2)

                Label14A.Text = "Svetshastighet mm min"
                Button6.Hide()
                RadioButton12.Select()
                ' Ends the pair: Button26 is shown and focused, and the radio selection goes back
                ' to RadioButton12.
                Button26.Show()
                Button26.Select()

            End If
        Catch ex As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try

        Try
            If RadioButton14.Checked = True And Button6.CanSelect = True Then

                ' Same steps as the RadioButton12 block, but it records the code "121" and hands
                ' over to RadioButton15.
                Dim sträckenergi As Single = TextBox84A.Text * TextBox85A.Text * TextBox3B.Text / TextBox89A.Text * 0.001
                TextBox90A.Text = TextBox89A.Text
                TextBox92A.Text = sträckenergi * TextBox80A.Text

                TextBox89A.Text = TextBox89A.Text / TextBox3B.Text * 60
                TextBox89A.Text = FormatNumber(TextBox89A.Text, 1)
                TextBox92A.Text = FormatNumber(TextBox92A.Text, 2)

                Label14A.Text = "Svetshastighet mm min"

                ComboBox6A.SelectedItem = Nothing
                Button6.Hide()
                RadioButton15.Select()
                sparadMetod = "121"
            End If
        Catch ex As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try
        Try
            If RadioButton15.Checked = True And Button6.CanSelect = True Then

                ' Mirrors the RadioButton13 block and returns the selection to RadioButton14.
                Dim sträckenergi As Single = TextBox86A.Text * TextBox87A.Text * TextBox3B.Text / TextBox90A.Text * 0.001
                TextBox93A.Text = sträckenergi * TextBox80A.Text
                TextBox90A.Text = TextBox90A.Text / TextBox3B.Text * 60
                TextBox90A.Text = FormatNumber(TextBox90A.Text, 1)
                TextBox93A.Text = FormatNumber(TextBox93A.Text, 2)
                Label14A.Text = "Svetshastighet mm min"

                Button6.Hide()
                RadioButton14.Select()
                Button26.Show()
                Button26.Select()

            End If
        Catch ex As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try

        ' beräkning 2 gällande
        Try
            If RadioButton3.Checked = True And Button6.CanSelect = True Then



                ' These self-assignments leave every value as it was.
                TextBox85A.Text = TextBox85A.Text
                TextBox84A.Text = TextBox84A.Text
                TextBox87A.Text = TextBox87A.Text
                TextBox86A.Text = TextBox86A.Text

                ' The spread is TextBox4B percent of TextBox92A. For example, 0.48 and 10 give
                ' 0.048, so TextBox93A becomes 0.528 and TextBox92A becomes 0.432.
                Dim spridning As Single = TextBox92A.Text * TextBox4B.Text * 0.01
                TextBox93A.Text = TextBox92A.Text + spridning
                TextBox92A.Text = TextBox92A.Text - spridning

                ' Power terms are the two factors × 0.06, for example 160 × 22 × 0.06 = 211.2. The
                ' lower row uses TextBox84A and TextBox86A.
                Dim effektÖvre As Single = TextBox85A.Text * TextBox87A.Text * 0.06
                Dim effektUndre As Single = TextBox84A.Text * TextBox86A.Text * 0.06

                ' Dividing by TextBox80A undoes the factor applied in the earlier blocks. For
                ' example, 0.432 / 0.8 = 0.54 and 0.528 / 0.8 = 0.66.
                Dim energiUndre As Single = TextBox92A.Text / TextBox80A.Text
                Dim energiÖvre As Single = TextBox93A.Text / TextBox80A.Text
                ' Speed is power ÷ energy. For example, 211.2 / 0.66 = 320 for the upper row and
                ' 151.2 / 0.54 = 280 for the lower row.
                TextBox89A.Text = effektÖvre / energiÖvre
                TextBox90A.Text = effektUndre / energiUndre
                TextBox89A.Text = FormatNumber(TextBox89A.Text, 1)
                TextBox90A.Text = FormatNumber(TextBox90A.Text, 1)
                TextBox92A.Text = FormatNumber(TextBox92A.Text, 2)
                TextBox93A.Text = FormatNumber(TextBox93A.Text, 2)
                Button6.Hide()
                Dim hastighetÖvre As Single = effektÖvre / energiÖvre
                Dim hastighetUndre As Single = effektUndre / energiUndre
                ' The speeds are recomputed and swapped when needed, so TextBox89A ends with the
                ' smaller speed and TextBox90A with the larger. With 320 and 280, TextBox90A gets
                ' 320 and TextBox89A gets 280.
                If hastighetÖvre >= hastighetUndre Then
                    TextBox90A.Text = hastighetÖvre
                    TextBox89A.Text = hastighetUndre
                    TextBox89A.Text = FormatNumber(TextBox89A.Text, 1)
                    TextBox90A.Text = FormatNumber(TextBox90A.Text, 1)
                End If
            End If
        Catch ex As Exception
            MsgBox("OBS fyll i alla markerade rutor")
        End Try

        'validara reinforcement
        Try
            If RadioButton4.Checked = True And Button6.CanSelect = True Then

                ' The spread is taken from TextBox92A before that box is changed. referens is read
                ' once, so later edits cannot shift it.
                Dim spridning As Single = TextBox92A.Text * TextBox4B.Text * 0.01
                Dim referens As Double = CDbl(TextBox80A.Text)
                ' CDbl is needed because + between two strings concatenates them, while - converts
                ' them to numbers. TextBox85A is built from TextBox84A before TextBox84A is
                ' lowered. For example, 150 with 10 and 10 gives 160 and 140.
                TextBox85A.Text = CDbl(TextBox84A.Text) + CDbl(TextBox1B.Text)
                TextBox84A.Text = TextBox84A.Text - TextBox11B.Text
                TextBox87A.Text = CDbl(TextBox86A.Text) + CDbl(TextBox2B.Text)
                TextBox86A.Text = TextBox86A.Text - TextBox12B.Text
                TextBox93A.Text = TextBox92A.Text + spridning
                TextBox92A.Text = TextBox92A.Text - spridning
                ' beräkning 2 gällande
                Dim effektÖvre As Single = TextBox85A.Text * TextBox87A.Text * 0.06
                Dim effektUndre As Single = TextBox84A.Text * TextBox86A.Text * 0.06
                Dim energiUndre As Single = TextBox92A.Text / referens
                Dim energiÖvre As Single = TextBox93A.Text / referens
                TextBox89A.Text = effektÖvre / energiÖvre
                TextBox90A.Text = effektUndre / energiUndre
                TextBox89A.Text = FormatNumber(TextBox89A.Text, 1)
                TextBox90A.Text = FormatNumber(TextBox90A.Text, 1)
                TextBox92A.Text = FormatNumber(TextBox92A.Text, 2)
                TextBox93A.Text = FormatNumber(TextBox93A.Text, 2)
                Button6.Hide()

                Dim hastighetÖvre As Single = effektÖvre / energiÖvre
                Dim hastighetUndre As Single = effektUndre / energiUndre
                If hastighetÖvre >= hastighetUndre Then
                    TextBox90A.Text = hastighetÖvre
                    TextBox89A.Text = hastighetUndre
                    TextBox89A.Text = FormatNumber(TextBox89A.Text, 1)
                    TextBox90A.Text = FormatNumber(TextBox90A.Text, 1)
                    ' TextBox3B and Label3B are emptied only when the swap branch runs.
                    TextBox3B.Clear()
                    Label3B.ResetText()
                End If
            End If
        Catch ex As Exception
            MsgBox("OBS fyll i alla markerade rutor")
        End Try


        Try
            ' Same calculation as the RadioButton4 block, but nothing is cleared and the catch
            ' shows a different message.
            If RadioButton5.Checked = True And Button6.CanSelect = True Then
                Dim spridning As Single = TextBox92A.Text * TextBox4B.Text * 0.01
                Dim referens As Double = CDbl(TextBox80A.Text)
                TextBox85A.Text = CDbl(TextBox84A.Text) + CDbl(TextBox1B.Text)
                TextBox84A.Text = TextBox84A.Text - TextBox11B.Text
                TextBox87A.Text = CDbl(TextBox86A.Text) + CDbl(TextBox2B.Text)
                TextBox86A.Text = TextBox86A.Text - TextBox12B.Text
                TextBox93A.Text = TextBox92A.Text + spridning
                TextBox92A.Text = TextBox92A.Text - spridning
                ' beräkning 2 gällande
                Dim effektÖvre As Single = TextBox85A.Text * TextBox87A.Text * 0.06
                Dim effektUndre As Single = TextBox84A.Text * TextBox86A.Text * 0.06
                Dim energiUndre As Single = TextBox92A.Text / referens
                Dim energiÖvre As Single = TextBox93A.Text / referens
                TextBox89A.Text = effektÖvre / energiÖvre
                TextBox90A.Text = effektUndre / energiUndre
                TextBox89A.Text = FormatNumber(TextBox89A.Text, 1)
                TextBox90A.Text = FormatNumber(TextBox90A.Text, 1)
                TextBox92A.Text = FormatNumber(TextBox92A.Text, 2)
                TextBox93A.Text = FormatNumber(TextBox93A.Text, 2)
                Button6.Hide()
                Dim hastighetÖvre As Single = effektÖvre / energiÖvre
                Dim hastighetUndre As Single = effektUndre / energiUndre
                If hastighetÖvre >= hastighetUndre Then
                    TextBox90A.Text = hastighetÖvre
                    TextBox89A.Text = hastighetUndre
                    TextBox89A.Text = FormatNumber(TextBox89A.Text, 1)
                    TextBox90A.Text = FormatNumber(TextBox90A.Text, 1)
                End If
            End If
        Catch ex As Exception
            MsgBox("OBS rensa raden och skriv in nya värden")
        End Try
        ' An empty sparadMetod leaves ComboBox6A untouched. Otherwise its text gets the recorded
        ' method code.
        If sparadMetod = "" Then
        Else
            ComboBox6A.Text = sparadMetod
        End If

    End Sub


    ''' <summary>
    ''' Empties the first three input boxes and puts back their white background.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        TextBox1A.Clear()
        TextBox2A.Clear()

        TextBox3A.Clear()
        TextBox1A.BackColor = Color.White
        TextBox2A.BackColor = Color.White
        TextBox3A.BackColor = Color.White

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click


        ' Empties TextBox4A through TextBox18A before their backgrounds are reset.
        TextBox4A.Clear()
        TextBox5A.Clear()
        TextBox6A.Clear()
        TextBox7A.Clear()
        TextBox8A.Clear()
        TextBox9A.Clear()
        TextBox10A.Clear()
        TextBox11A.Clear()
        TextBox12A.Clear()
        TextBox13A.Clear()
        TextBox14A.Clear()
        TextBox15A.Clear()
        TextBox16A.Clear()
        TextBox17A.Clear()
        TextBox18A.Clear()

        TextBox4A.BackColor = Color.White
        TextBox6A.BackColor = Color.White
        TextBox7A.BackColor = Color.White
        TextBox8A.BackColor = Color.White
        TextBox9A.BackColor = Color.White
        TextBox10A.BackColor = Color.White
        TextBox11A.BackColor = Color.White
        TextBox12A.BackColor = Color.White

        TextBox13A.BackColor = Color.White
        TextBox14A.BackColor = Color.White
        TextBox15A.BackColor = Color.White
        TextBox16A.BackColor = Color.White
        TextBox17A.BackColor = Color.White
        TextBox18A.BackColor = Color.White
        ' Also resets the B-column boxes that the range and calculation blocks read: limits, time
        ' and spread inputs.
        TextBox1B.ResetText()
        TextBox2B.ResetText()
        TextBox3B.ResetText()
        TextBox11B.ResetText()
        TextBox12B.ResetText()
        ' Removes the caption that the RadioButton2 block gave RadioButton4.
        RadioButton4.ResetText()
        ComboBox1A.ResetText()
        Label10B.Text = "Markera svetsmetod"
        Button1.Show()
        Button21.Hide()

        ' When RadioButton4 is checked, selection moves to RadioButton2, the first step of the
        ' chain.
        If RadioButton4.Checked Then
            RadioButton2.Select()
        End If
    End Sub


End Class
