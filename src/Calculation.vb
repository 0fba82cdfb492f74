Partial Public Class Kostnadsberäkning
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets a method attach to these controls' events with a Handles clause.
    ''' </summary>
    Friend WithEvents txtGrader As System.Windows.Forms.TextBox
    Friend WithEvents txtPlatTjocklek As System.Windows.Forms.TextBox
    Friend WithEvents btnClearFogVolym As System.Windows.Forms.Button
    Friend WithEvents btnCalculateFogVolym As System.Windows.Forms.Button
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnegenkontroll As System.Windows.Forms.Button

    ''' <summary>
    ''' Computes the first result set from TextBox22. TextBox15 is its square and TextBox17 is it
    ''' times 1.41. TextBox19 scales the square by the chosen density, TextBox31 divides that by
    ''' TextBox21, and TextBox23 multiplies it by TextBox25. Blank inputs are filled first so the
    ''' arithmetic has text it can convert. A conversion failure jumps to the catch and leaves
    ''' fields already written in place.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim volmstse As Object = cmbDensity.Text
        Dim density As Double = 785
        Try
            ' In VB, = Nothing on a String is also true for an empty string, so these checks catch
            ' fields left blank, not only null ones.
            If TextBox21.Text = Nothing Then
                ' TextBox21 is the divisor below, and its default text is converted using the
                ' current culture's number format.
                TextBox21.Text = "0,"
            End If
            If TextBox22.Text = Nothing Then
                ' The Integer 0 becomes the text "0" through the implicit conversion to String.
                TextBox22.Text = 0
            End If
            If TextBox25.Text = Nothing Then
                TextBox25.Text = 0
            End If
            If TextBox27.Text = Nothing Then
                TextBox27.Text = 0
            End If
            ' Text matching none of these cases keeps the default density of 785.
            Select Case volmstse

                Case "Låglegerat stål"
                    density = 785
                Case "Rostfritt 316/316L"
                    density = 795
                Case "Aluminium EN-AW 6060"
                    density = 270
            End Select

            ' Multiplying two Text strings makes VB convert both to Double, so non-numeric text
            ' throws here and reaches the catch.
            TextBox15.Text = TextBox22.Text * TextBox22.Text
            TextBox17.Text = TextBox22.Text * 1.41
            ' Example: TextBox22 = 5 gives TextBox15 = 25, TextBox17 = 7.05 and TextBox19 = 25 *
            ' 785 / 1000 * 0.01 = 0.19625, shown as 0.20.
            TextBox19.Text = TextBox15.Text * density / 1000 * 0.01
            ' Double division by a zero TextBox21 gives an infinite or NaN value instead of
            ' throwing, so the catch does not report it.
            TextBox31.Text = TextBox19.Text / TextBox21.Text
            TextBox23.Text = TextBox31.Text * TextBox25.Text

            ' Moves focus to RadioButton4, one of the two options Button4_Click tests to pick its
            ' branch.
            RadioButton4.Select()

            ' Rounding comes only after every derived value is computed, so TextBox31 and
            ' TextBox23 use the unrounded figures.
            TextBox15.Text = FormatNumber(TextBox15.Text, 2)
            TextBox17.Text = FormatNumber(TextBox17.Text, 2)
            TextBox19.Text = FormatNumber(TextBox19.Text, 2)
            TextBox23.Text = FormatNumber(TextBox23.Text, 2)
            TextBox31.Text = FormatNumber(TextBox31.Text, 2)


        Catch ex As Exception
            ' Fields assigned before the failing step keep their new, possibly unrounded values.
            MsgBox("OBS uppgifter saknas")
        End Try
    End Sub

    ''' <summary>
    ''' Computes the second result set. TextBox29 is an addition derived from TextBox22, with factor
    ''' 0.2 for RadioButton4 or 0.15 for RadioButton5. TextBox18 is TextBox22 plus that addition,
    ''' and the remaining steps repeat Button2_Click's chain on TextBox18. Unlike Button2_Click, it
    ''' does not fill blank inputs.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim volmstse As Object = cmbDensity.Text
        Dim density As Double = 785

        ' This is the same density table as Button2_Click, and both must be kept in step or the
        ' two result sets use different densities.
        Select Case volmstse
            Case "Låglegerat stål"
                density = 785
            Case "Rostfritt 316/316L"
                density = 795
            Case "Aluminium EN-AW 6060"
                density = 270
        End Select

        Try
            If RadioButton4.Checked = True Then
                ' Example: TextBox22 = 5 gives TextBox29 = 2, TextBox18 = 7, TextBox16 = 49 and
                ' TextBox28 = 9.87.
                TextBox29.Text = 0.2 * TextBox22.Text + 1
                ' Label33 only displays the text; the value written to TextBox29 is not capped, so
                ' TextBox22 = 20 still gives 5.
                Label33.Text = "men max 4,0 mm"
                ' "+" on two String operands would join the texts, so CDbl forces numeric addition
                ' here; the products above and below convert the text implicitly.
                TextBox18.Text = CDbl(TextBox22.Text) + CDbl(TextBox29.Text)
                TextBox16.Text = TextBox18.Text * TextBox18.Text
                TextBox28.Text = TextBox18.Text * 1.41
                TextBox24.Text = TextBox16.Text * density / 1000 * 0.01
                ' TextBox21 and TextBox25 are read as typed here, so a blank one throws at
                ' conversion and the catch shows the message.
                TextBox20.Text = TextBox24.Text / TextBox21.Text
                TextBox26.Text = TextBox20.Text * TextBox25.Text

                TextBox16.Text = FormatNumber(TextBox16.Text, 2)
                TextBox29.Text = FormatNumber(TextBox29.Text, 2)
                TextBox20.Text = FormatNumber(TextBox20.Text, 2)
                TextBox24.Text = FormatNumber(TextBox24.Text, 2)
                TextBox26.Text = FormatNumber(TextBox26.Text, 2)
                TextBox28.Text = FormatNumber(TextBox28.Text, 2)

            End If
        Catch ex As Exception
            MsgBox("OBS uppgifter saknas")
        End Try


        ' This branch has its own Try, so a failure in the branch above does not stop this check
        ' from running.
        Try
            ' Example: TextBox22 = 5 gives TextBox29 = 1.75, TextBox18 = 6.75, TextBox16 = 45.5625
            ' shown as 45.56, and TextBox28 = 9.5175 shown as 9.52.
            If RadioButton5.Checked = True Then
                TextBox29.Text = 0.15 * TextBox22.Text + 1
                Label33.Text = "men max 3,0 mm"
                TextBox18.Text = CDbl(TextBox22.Text) + CDbl(TextBox29.Text)
                TextBox16.Text = TextBox18.Text * TextBox18.Text
                TextBox28.Text = TextBox18.Text * 1.41

                TextBox24.Text = TextBox16.Text * density / 1000 * 0.01
                TextBox20.Text = TextBox24.Text / TextBox21.Text
                TextBox26.Text = TextBox20.Text * TextBox25.Text

                TextBox16.Text = FormatNumber(TextBox16.Text, 2)
                TextBox29.Text = FormatNumber(TextBox29.Text, 2)
                TextBox20.Text = FormatNumber(TextBox20.Text, 2)
                TextBox24.Text = FormatNumber(TextBox24.Text, 2)
                TextBox26.Text = FormatNumber(TextBox26.Text, 2)
                TextBox28.Text = FormatNumber(TextBox28.Text, 2)


            End If
        Catch ex As Exception
            MsgBox("OBS uppgifter saknas")
        End Try
    End Sub


    ''' <summary>
    ''' Converts TextBox27 back to the base dimension; a blank or non-numeric field throws and shows
    ''' the message.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' This reverses the * 1.41 used for TextBox17, so 7.05 gives 5.0.
            TextBox39.Text = TextBox27.Text / 1.41
            ' This result keeps one decimal, unlike the two decimals used for the other results.
            TextBox39.Text = FormatNumber(TextBox39.Text, 1)

        Catch ex As Exception
            MsgBox("OBS uppgifter saknas")
        End Try

    End Sub


    ''' <summary>
    ''' Recomputes TextBox24 and TextBox26 from the current TextBox20. It has no Handles clause, so
    ''' this declaration does not tie it to any control's event.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            TextBox24.Text = TextBox20.Text / TextBox21.Text
            TextBox26.Text = TextBox20.Text * TextBox27.Text
            ' Only TextBox24 is rounded; TextBox26 keeps full precision.
            TextBox24.Text = FormatNumber(TextBox24.Text, 2)
        Catch ex As Exception
            MsgBox("OBS uppgifter saknas")
        End Try
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

        Catch ex As Exception
            MsgBox("OBS uppgifter saknas")
        End Try
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' This clears the inputs and results of the first calculation only; Button9 clears the
        ' second set.
        TextBox15.ResetText()
        TextBox17.ResetText()
        TextBox19.ResetText()
        TextBox21.ResetText()
        TextBox22.ResetText()
        TextBox23.ResetText()
        TextBox25.ResetText()
        TextBox27.ResetText()
        TextBox31.ResetText()
        TextBox39.ResetText()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' WPS.Show uses VB's default form instance, which keeps its entered values between visits;
        ' the wpsForm object created here is not the one shown.
        Dim wpsForm As New WPS
        WPS.Show()
        Me.Close()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' The page label is set only when blank, so an existing value is kept.
        If WPS_sid2.Label15z.Text = Nothing Then
            ' The Integer 2 becomes the text "2".
            WPS_sid2.Label15z.Text = 2
        End If
        Dim sid2Form As New WPS_sid2
        ' As with WPS, the default instance is shown, so it is the one whose page label was set
        ' above; sid2Form stays hidden.
        WPS_sid2.Show()
        Me.Close()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim heatinputForm As New Beräkning_heatinput
        ' The default Beräkning_heatinput instance is shown, not heatinputForm, and this form then
        ' closes.
        Beräkning_heatinput.Show()
        Me.Close()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Dim behandlingForm As New Värmebehandling
        Värmebehandling.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clears only the second result set written by Button4_Click and leaves its inputs TextBox21,
    ''' TextBox22 and TextBox25 intact.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        TextBox16.ResetText()
        TextBox18.ResetText()
        TextBox20.ResetText()
        TextBox24.ResetText()
        TextBox26.ResetText()
        TextBox28.ResetText()
        TextBox29.ResetText()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Try
            Dim Filan As New ProcessStartInfo
            Filan.FileName = "Wordpad.EXE"
            ' The value of f is passed as Wordpad's whole command line. A failure to start shows
            ' the exception's own text rather than the form's fixed message.
            Filan.Arguments = f
            Process.Start(Filan)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub TextBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.Click
        ' Every click empties the field, so clicking back into it discards what was typed.
        If TextBox25.CanSelect Then TextBox25.Clear()
    End Sub

    Private Sub TextBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.Click
        ' CanSelect is false for a hidden or disabled box, so only a box that can take focus is
        ' cleared.
        If TextBox22.CanSelect Then TextBox22.Clear()

    End Sub

    Private Sub TextBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox27.Click
        If TextBox27.CanSelect Then TextBox27.Clear()
    End Sub

    ''' <summary>
    ''' Computes TextBox2 as ComboBox2 squared times TextBox1 times a factor chosen by the checked
    ''' radio button, divided by ComboBox1. ComboBox1 must lie between 0.8 and 5.5 inclusive, or
    ''' TextBox2 is left unchanged. When TextBox6 holds 1000, TextBox5 and txtElektrod then get
    ''' TextBox6 divided by TextBox2. The empty catch hides every failure, so bad input just leaves
    ''' the earlier values.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim areaWeldedPerCm As Single
        Dim elweldsec As Single

        Try
            ' VB's And does not short-circuit, so ComboBox1 is converted even when the radio
            ' button is unchecked, and non-numeric text throws.
            If RadioButton1.Checked = True And ComboBox1.Text <= 5.5 And ComboBox1.Text >= 0.8 Then

                areaWeldedPerCm = CSng(ComboBox2.Text * ComboBox2.Text)
                elweldsec = areaWeldedPerCm * TextBox1.Text * 0.0368
                ' Example: ComboBox2 = 4, TextBox1 = 100 and ComboBox1 = 1.2 give 16 * 100 *
                ' 0.0368 = 58.88, then 58.88 / 1.2, shown as 49.
                TextBox2.Text = CSng(elweldsec) / ComboBox1.Text
                TextBox2.Text = FormatNumber(TextBox2.Text, 0)
            End If
            ' If more than one of these radio buttons is checked, each later block overwrites
            ' TextBox2.
            If RadioButton2.Checked = True And ComboBox1.Text <= 5.5 And ComboBox1.Text >= 0.8 Then

                areaWeldedPerCm = CSng(ComboBox2.Text * ComboBox2.Text)
                ' Example with the same inputs: 16 * 100 * 0.0408 = 65.28, and dividing by 1.2
                ' gives 54.4, shown as 54.
                elweldsec = areaWeldedPerCm * TextBox1.Text * 0.0408
                TextBox2.Text = CSng(elweldsec) / ComboBox1.Text
                TextBox2.Text = FormatNumber(TextBox2.Text, 0)
            End If
            If RadioButton3.Checked = True And ComboBox1.Text <= 5.5 And ComboBox1.Text >= 0.8 Then

                areaWeldedPerCm = CSng(ComboBox2.Text * ComboBox2.Text)
                ' Example: 16 * 100 * 0.0472 = 75.52, and dividing by 1.2 gives about 62.93, shown
                ' as 63.
                elweldsec = areaWeldedPerCm * TextBox1.Text * 0.0472
                TextBox2.Text = CSng(elweldsec) / ComboBox1.Text
                TextBox2.Text = FormatNumber(TextBox2.Text, 0)
            End If
            If RadioButton6.Checked = True And ComboBox1.Text <= 5.5 And ComboBox1.Text >= 0.8 Then

                areaWeldedPerCm = CSng(ComboBox2.Text * ComboBox2.Text)
                ' Example: 16 * 100 * 0.0608 = 97.28, and dividing by 1.2 gives about 81.07, shown
                ' as 81.
                elweldsec = areaWeldedPerCm * TextBox1.Text * 0.0608
                TextBox2.Text = CSng(elweldsec) / ComboBox1.Text
                TextBox2.Text = FormatNumber(TextBox2.Text, 0)
            End If
            ' This uses the whole-number TextBox2 shown above, so 1000 / 49 gives 20.4, and it
            ' runs only when TextBox6 is exactly 1000.
            If CDbl(TextBox6.Text) = 1000 Then
                ' A zero TextBox2, as left by btnClean1, makes this Double division infinite
                ' rather than throwing.
                TextBox5.Text = CDbl(TextBox6.Text) / TextBox2.Text
                TextBox5.Text = FormatNumber(TextBox5.Text, 1)
                ' txtElektrod receives the already rounded one-decimal TextBox5 text, not the raw
                ' quotient.
                txtElektrod.Text = TextBox5.Text
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnClean1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClean1.Click
        ' These reset to 0 rather than empty, and ComboBox1 = 0 is below the 0.8 limit, so a new
        ' calculation needs fresh input.
        TextBox1.Text = 0
        TextBox2.Text = 0
        TextBox5.Text = 0
        ComboBox1.Text = 0
        ComboBox2.Text = 0
    End Sub

End Class
