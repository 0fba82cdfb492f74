' A Windows Forms calculation screen built around three input columns per row (the A, B and C text
' boxes) and a D column of weights and results. The user fills in the columns or loads a sample
' set with Button14, then enters two weights in TextBox18D and TextBox19D. Button3 combines each
' row into a weighted D value, totals them in TextBox20D and puts the remainder from 100 in
' TextBox21D. The Enter and Leave handlers clear a field on entry and write "0,00" back when it is
' left empty, which keeps most inputs numeric for the calculation. Button2 resets every field to
' "0,00", while the load and toolbar handlers show and hide the panels, labels and buttons.
Partial Public Class Schaeffler
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    ''' <summary>
    ''' Boxes numbered 1 to 11 with suffixes A, B and C form the three input columns. Button3 reads
    ''' rows 1, 2, 3, 4, 5, 7 and 11 of each column.
    ''' </summary>
    Friend WithEvents TextBox1A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10C As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10A As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox11A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11C As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' In the D column, 11D to 17D hold one weighted result per row, 18D and 19D hold the weights,
    ''' 20D holds their sum and 21D holds what remains of 100.
    ''' </summary>
    Friend WithEvents TextBox17D As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16D As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15D As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14D As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13D As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12D As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11D As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21D As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20D As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19D As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18D As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Closes the Panel4 display. It clears Label32, restores the panel colour to Silver, hides
    ''' Button19 and moves focus to the toolbar before hiding the panel.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Label32.ResetText()
        Panel4.BackColor = Color.Silver
        Button19.Hide()
        ToolStrip1.Focus()
        Panel4.Hide()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' The whole application exits only when the user answers Yes; No leaves the form open.
        If MsgBox(" Clicka Ja avsluta program, Clicka Nej stäng inte av", MsgBoxStyle.YesNo, "Avsluta program") = MsgBoxResult.Yes Then
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Sets the start-up visibility. Label24 is shown and then hidden in the same pass, so it ends
    ''' hidden. Panel3, Button19, Button3 and Label32 also start hidden, while the other buttons and
    ''' GroupBox1 are visible.
    ''' </summary>
    Private Sub Schaeffler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Panel3.Hide()
        Button19.Hide()
        Button1.Show()
        Button5.Show()
        Button6.Show()
        Button7.Show()
        Button8.Show()
        Button9.Show()
        Button10.Show()
        Button11.Show()
        Button12.Show()
        Label24.Show()
        Button3.Hide()
        Label24.Hide()
        Label32.Hide()
        GroupBox1.Show()
        ToolStrip1.Focus()

    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Opens Panel3 with its five boxes seeded to "0,00", overwriting whatever was typed there
        ' before. Button5 and ToolStripButton6 hide the panel again.
        Panel3.Show()
        Button5.Show()
        TextBox1.Text = "0,00"
        TextBox2.Text = "0,00"
        TextBox3.Text = "0,00"
        TextBox4.Text = "0,00"
        TextBox5.Text = "0,00"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' ResetText empties each box, and the next block writes "0,00" into the same boxes. Every
        ' A, B, C and D field therefore ends at zero, including the weights in 18D and 19D.
        TextBox1A.ResetText()
        TextBox2A.ResetText()
        TextBox3A.ResetText()
        TextBox4A.ResetText()
        TextBox5A.ResetText()
        TextBox6A.ResetText()
        TextBox7A.ResetText()
        TextBox8A.ResetText()
        TextBox9A.ResetText()
        TextBox10A.ResetText()
        TextBox11A.ResetText()
        TextBox1B.ResetText()
        TextBox2B.ResetText()
        TextBox3B.ResetText()
        TextBox4B.ResetText()
        TextBox5B.ResetText()
        TextBox6B.ResetText()
        TextBox7B.ResetText()
        TextBox8B.ResetText()
        TextBox9B.ResetText()
        TextBox10B.ResetText()
        TextBox11B.ResetText()
        TextBox1C.ResetText()
        TextBox2C.ResetText()
        TextBox3C.ResetText()
        TextBox4C.ResetText()
        TextBox5C.ResetText()
        TextBox6C.ResetText()
        TextBox7C.ResetText()
        TextBox8C.ResetText()
        TextBox9C.ResetText()
        TextBox10C.ResetText()
        TextBox11C.ResetText()
        TextBox11D.ResetText()
        TextBox12D.ResetText()
        TextBox13D.ResetText()
        TextBox14D.ResetText()
        TextBox15D.ResetText()
        TextBox16D.ResetText()
        TextBox17D.ResetText()
        TextBox18D.ResetText()
        TextBox19D.ResetText()
        TextBox20D.ResetText()
        TextBox21D.ResetText()

        TextBox1A.Text = "0,00"
        TextBox2A.Text = "0,00"
        TextBox3A.Text = "0,00"
        TextBox4A.Text = "0,00"
        TextBox5A.Text = "0,00"
        TextBox6A.Text = "0,00"
        TextBox7A.Text = "0,00"
        TextBox8A.Text = "0,00"
        TextBox9A.Text = "0,00"
        TextBox10A.Text = "0,00"
        TextBox11A.Text = "0,00"
        TextBox1B.Text = "0,00"
        TextBox2B.Text = "0,00"
        TextBox3B.Text = "0,00"
        TextBox4B.Text = "0,00"
        TextBox5B.Text = "0,00"
        TextBox6B.Text = "0,00"
        TextBox7B.Text = "0,00"
        TextBox8B.Text = "0,00"
        TextBox9B.Text = "0,00"
        TextBox10B.Text = "0,00"
        TextBox11B.Text = "0,00"
        TextBox1C.Text = "0,00"
        TextBox2C.Text = "0,00"
        TextBox3C.Text = "0,00"
        TextBox4C.Text = "0,00"
        TextBox5C.Text = "0,00"
        TextBox6C.Text = "0,00"
        TextBox7C.Text = "0,00"
        TextBox8C.Text = "0,00"
        TextBox9C.Text = "0,00"
        TextBox10C.Text = "0,00"
        TextBox11C.Text = "0,00"
        TextBox11D.Text = "0,00"
        TextBox12D.Text = "0,00"
        TextBox13D.Text = "0,00"
        TextBox14D.Text = "0,00"
        TextBox15D.Text = "0,00"
        TextBox16D.Text = "0,00"
        TextBox17D.Text = "0,00"
        TextBox18D.Text = "0,00"
        TextBox19D.Text = "0,00"
        TextBox20D.Text = "0,00"
        TextBox21D.Text = "0,00"
        ' Button1.PerformClick reuses Button1_Click to blank Label15 and PictureBox1, and then the
        ' six buttons get their GreenYellow colour back.
        Label24.Hide()
        Button1.PerformClick()
        Button7.BackColor = Color.GreenYellow
        Button8.BackColor = Color.GreenYellow
        Button9.BackColor = Color.GreenYellow
        Button10.BackColor = Color.GreenYellow
        Button11.BackColor = Color.GreenYellow
        Button12.BackColor = Color.GreenYellow
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Giving the label the same Silver fore and back colour keeps the label on screen but
        ' makes its text unreadable. Clearing PictureBox1.Image removes the picture.
        Label15.BackColor = Color.Silver
        Label15.ForeColor = Color.Silver
        PictureBox1.Image = Nothing
    End Sub

    Private Sub TextBox_Focus(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles TextBox1.Enter, TextBox2.Enter, TextBox3.Enter, TextBox4.Enter _
        , TextBox11A.Enter, TextBox11B.Enter, TextBox11C.Enter _
        , TextBox1A.Enter, TextBox1B.Enter, TextBox1C.Enter _
        , TextBox2A.Enter, TextBox2B.Enter, TextBox2C.Enter _
        , TextBox3A.Enter, TextBox3B.Enter, TextBox3C.Enter _
        , TextBox4A.Enter, TextBox4B.Enter, TextBox4C.Enter _
        , TextBox5A.Enter, TextBox5B.Enter, TextBox5C.Enter _
        , TextBox6B.Enter, TextBox6C.Enter, TextBox6A.Enter _
        , TextBox7A.Enter, TextBox7B.Enter, TextBox7C.Enter _
        , TextBox8A.Enter, TextBox8B.Enter, TextBox8C.Enter

        ' Any Enter on a listed box wipes its text, even a value typed earlier, so re-entering a
        ' field means typing it again. Rows 9 and 10, TextBox5 and the D boxes are not wired to
        ' this handler.
        If TypeOf sender Is TextBox Then
            Dim txt As TextBox = CType(sender, TextBox)
            If txt.Text.Length > 0 Then
                txt.Text = String.Empty
            End If
        End If
    End Sub

    Private Sub TextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
       Handles TextBox1.Leave, TextBox2.Leave, TextBox3.Leave, TextBox4.Leave _
       , TextBox11A.Leave, TextBox11B.Leave, TextBox11C.Leave _
       , TextBox1A.Leave, TextBox1B.Leave, TextBox1C.Leave _
       , TextBox2A.Leave, TextBox2B.Leave, TextBox2C.Leave _
       , TextBox3A.Leave, TextBox3B.Leave, TextBox3C.Leave _
       , TextBox4A.Leave, TextBox4B.Leave, TextBox4C.Leave _
       , TextBox5A.Leave, TextBox5B.Leave, TextBox5C.Leave _
       , TextBox6B.Leave, TextBox6C.Leave, TextBox6A.Leave _
       , TextBox7A.Leave, TextBox7B.Leave, TextBox7C.Leave _
       , TextBox8A.Leave, TextBox8B.Leave, TextBox8C.Leave

        If TypeOf sender Is TextBox Then
            Dim txt As TextBox = CType(sender, TextBox)
            ' Only an empty box is refilled; any non-empty text, numeric or not, is kept. Paired
            ' with TextBox_Focus, a field that is entered and left without typing returns to
            ' "0,00".
            If txt.Text = String.Empty Then
                txt.Text = "0,00"
            End If

        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Hides Panel3 without clearing its boxes; the next ToolStripButton5 click reseeds them.
        Panel3.Hide()
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Any empty or non-numeric source text makes CDbl throw, which jumps to the Catch message.
        ' D boxes assigned before the failure keep their new, unformatted values. Button3 stays
        ' visible on failure because hiding it is the last step.
        Try
            ' Each D value is a weighted sum: TextBox18D weights column C and TextBox19D weights
            ' columns B and A. With 18D = 0,6, 19D = 0,2, 4C = 23,4, 4B = 18,45 and 4A = 0,
            ' TextBox11D becomes 0,6*23,4 + 0,2*18,45 + 0,2*0 = 14,04 + 3,69 = 17,73.
            TextBox11D.Text = CStr(CDbl(TextBox18D.Text) * CDbl(TextBox4C.Text) + CDbl(TextBox19D.Text) * CDbl(TextBox4B.Text) + CDbl(TextBox19D.Text) * CDbl(TextBox4A.Text))
            ' The same weighting applies to the other rows. With the Button14 presets and 18D =
            ' 0,6, 19D = 0,2, TextBox12D gets 0,6*12,20 + 0,2*8,11 + 0,2*0 = 7,32 + 1,622 = 8,942,
            ' shown as 8,94 after formatting.
            TextBox12D.Text = CStr(CDbl(TextBox18D.Text) * CDbl(TextBox7C.Text) + CDbl(TextBox19D.Text) * CDbl(TextBox7B.Text) + CDbl(TextBox19D.Text) * CDbl(TextBox7A.Text))
            TextBox13D.Text = CStr(CDbl(TextBox18D.Text) * CDbl(TextBox1C.Text) + CDbl(TextBox19D.Text) * CDbl(TextBox1B.Text) + CDbl(TextBox19D.Text) * CDbl(TextBox1A.Text))
            TextBox14D.Text = CStr(CDbl(TextBox18D.Text) * CDbl(TextBox5C.Text) + CDbl(TextBox19D.Text) * CDbl(TextBox5B.Text) + CDbl(TextBox19D.Text) * CDbl(TextBox5A.Text))
            TextBox15D.Text = CStr(CDbl(TextBox18D.Text) * CDbl(TextBox2C.Text) + CDbl(TextBox19D.Text) * CDbl(TextBox2B.Text) + CDbl(TextBox19D.Text) * CDbl(TextBox2A.Text))
            TextBox16D.Text = CStr(CDbl(TextBox18D.Text) * CDbl(TextBox3C.Text) + CDbl(TextBox19D.Text) * CDbl(TextBox3B.Text) + CDbl(TextBox19D.Text) * CDbl(TextBox3A.Text))
            TextBox17D.Text = CStr(CDbl(TextBox18D.Text) * CDbl(TextBox11C.Text) + CDbl(TextBox19D.Text) * CDbl(TextBox11B.Text) + CDbl(TextBox19D.Text) * CDbl(TextBox11A.Text))
            ' The total must run after 11D to 17D are written and before any rounding, so it sums
            ' the unrounded values. 21D must follow 20D. For a total of 17,73 the remainder is 100
            ' - 17,73 = 82,27.
            TextBox20D.Text = CStr(CDbl(TextBox11D.Text) + CDbl(TextBox12D.Text) + CDbl(TextBox13D.Text) + CDbl(TextBox14D.Text) + CDbl(TextBox15D.Text) + CDbl(TextBox16D.Text) + CDbl(TextBox17D.Text))
            TextBox21D.Text = CStr(100 - CDbl(TextBox20D.Text))

            ' Rounding happens only for display, after all the arithmetic. The weights are
            ' rewritten in the same way, with 19D shown to three decimals, so an input of 0,2
            ' appears as 0,200.
            TextBox11D.Text = FormatNumber(TextBox11D.Text, 2)
            TextBox12D.Text = FormatNumber(TextBox12D.Text, 2)
            TextBox13D.Text = FormatNumber(TextBox13D.Text, 2)
            TextBox14D.Text = FormatNumber(TextBox14D.Text, 2)
            TextBox15D.Text = FormatNumber(TextBox15D.Text, 2)
            TextBox16D.Text = FormatNumber(TextBox16D.Text, 2)
            TextBox17D.Text = FormatNumber(TextBox17D.Text, 2)
            TextBox18D.Text = FormatNumber(TextBox18D.Text, 2)
            TextBox19D.Text = FormatNumber(TextBox19D.Text, 3)
            TextBox20D.Text = FormatNumber(TextBox20D.Text, 2)
            TextBox21D.Text = FormatNumber(TextBox21D.Text, 2)
            Button3.Hide()

        Catch ex As Exception

            MsgBox("Uppgifter saknas, beräkningarna är inte slutförda")

        End Try
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Hides GroupBox1, which Schaeffler_Load shows at start-up.
        GroupBox1.Hide()
    End Sub

    Private Sub ToolStripButton7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' Show runs before Me.Close, so the heat-input form is already open when this form closes.
        Dim From_beräkning_heat As New Beräkning_heatinput
        Beräkning_heatinput.Show()
        Me.Close()

    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' A second way to hide Panel3, with the same effect as Button5.
        Panel3.Hide()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click

        Try

            ' Loads a fixed sample into rows 1 to 9 of columns A, B and C, plus TextBox11C. Rows
            ' 10 and 11 of A and B keep their current text, and the weights 18D and 19D are left
            ' for the user before Button3 is used.
            TextBox1A.Text = "0,145"
            TextBox2A.Text = "0,42"
            TextBox3A.Text = "1,40"
            TextBox4A.Text = "0,00"
            TextBox5A.Text = "0,00"
            TextBox6A.Text = "0,00"
            TextBox7A.Text = "0,00"
            TextBox8A.Text = "0,00"
            TextBox9A.Text = "0,00"
            TextBox1B.Text = "0,023"
            TextBox2B.Text = "0,33"
            TextBox3B.Text = "1,54"
            TextBox4B.Text = "18,45"
            TextBox5B.Text = "0,38"
            TextBox6B.Text = "0,00"
            TextBox7B.Text = "8,11"
            TextBox8B.Text = "0,00"
            TextBox9B.Text = "0,00"
            TextBox1C.Text = "0,023"
            TextBox2C.Text = "0,55"
            TextBox3C.Text = "1,40"
            TextBox4C.Text = "23,4"
            TextBox5C.Text = "0,00"
            TextBox6C.Text = "0,00"
            TextBox7C.Text = "12,20"
            TextBox8C.Text = "0,00"
            TextBox9C.Text = "0,00"
            TextBox11C.Text = "0,053"

            MsgBox(" Klicka nu på beräkna kolumn 1,2,3, för att gå vidare")

        Catch ex As Exception
            MsgBox("Något har gått fel")
        End Try

    End Sub

End Class
