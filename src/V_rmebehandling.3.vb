' Works out a weighted sum of seven entry fields as a carbon equivalent, then matches it against a
' value list that one of five radio buttons loads into ComboBox1. The steps must run in order: a
' radio button fills the list, Button4 writes the result to TextBox13, and Button1 reads TextBox13
' back and picks from the list. Other handlers clear the inputs and the diagram in PictureBox1,
' print or save that diagram, and pass TextBox14 and TextBox15 to other forms. Navigation shows
' the other forms' default instances and only hides this one, so its fields keep their values.
Imports System.Drawing.Printing
Imports System.Windows.Forms

Partial Public Class Värmebehandling
    Inherits System.Windows.Forms.Form

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' This clears the diagram, so a later save reports that the diagram is missing. The lines
        ' drawn into bmp are wiped too, so they do not come back with the next mark.
        PictureBox1.Image = Nothing
        gfx.Clear(Color.Transparent)
        ' Only the shown text of the three combo boxes changes; the items that a radio button
        ' loaded into ComboBox1 stay in its list.
        ComboBox1.Text = "0"
        ComboBox2.Text = "0"
        ComboBox3.Text = "0"
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The seven inputs get "0" so Button4 still works, but TextBox13 is emptied, so Button1
        ' then fails on CDbl("") and asks for CE to be calculated first.
        TextBox1.Text = "0"
        TextBox2.Text = "0"
        TextBox3.Text = "0"
        TextBox4.Text = "0"
        TextBox5.Text = "0"
        TextBox6.Text = "0"
        TextBox7.Text = "0"
        TextBox13.ResetText()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' A String compared with Nothing in VB is equal when it is empty, so a field that its
            ' Click handler cleared and that was left blank counts as 0 here. Text that is not a
            ' number still throws and reaches the Catch.
            If TextBox1.Text = Nothing Then
                TextBox1.Text = 0
            End If
            If TextBox2.Text = Nothing Then
                TextBox2.Text = 0
            End If

            If TextBox3.Text = Nothing Then
                TextBox3.Text = 0
            End If
            If TextBox4.Text = Nothing Then
                TextBox4.Text = 0
            End If
            If TextBox5.Text = Nothing Then
                TextBox5.Text = 0
            End If
            If TextBox6.Text = Nothing Then
                TextBox6.Text = 0
            End If
            If TextBox7.Text = Nothing Then
                TextBox7.Text = 0

            End If
            ' TextBox2 is weighted 1/6, TextBox3 to 5 together 1/5, and TextBox6 and 7 together
            ' 1/15. Example: 0.2, 1.2, three fields summing to 0.5, and two summing to 0.3 give
            ' 0.2 + 0.2 + 0.1 + 0.02 = 0.52.
            Dim DT1 As Single = TextBox2.Text / 6
            Dim DT2 As Single = (CDbl(TextBox3.Text) + CDbl(TextBox4.Text) + CDbl(TextBox5.Text))
            Dim DT3 As Single = (CDbl(TextBox6.Text) + CDbl(TextBox7.Text))
            Dim DT4 As Single = (DT2 / 5)
            Dim DT5 As Single = (DT3 / 15)

            ' With a String and a number, + adds numerically, so TextBox1 is converted and summed
            ' rather than joined as text. FormatNumber then rounds the stored text to two
            ' decimals.
            TextBox13.Text = (TextBox1.Text + DT1 + DT4 + DT5)
            TextBox13.Text = FormatNumber(TextBox13.Text, 2)

        Catch ex As Exception
            ' Any failure in the parsing or the arithmetic leaves TextBox13 unchanged and shows
            ' only this message.
            MsgBox("Uppgifter saknas innan beräkningen kan slutföras")

        End Try
    End Sub

    ''' <summary>
    ''' Takes the carbon equivalent that Button4 worked out to the CE list of the chosen hydrogen
    ''' scale: the first value in the list that is not below it, since the lists run upward.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' The list strings use a comma as the decimal separator. CDbl reads both them and
            ' TextBox13 with the current culture, so the comparison works only where the comma is
            ' the decimal mark. If TextBox13 was reset to 0 by its Click handler, the first list
            ' value is always chosen.
            Dim ce As Double = CDbl(TextBox13.Text)
            For Each värde As String In ComboBox1.Items
                If CDbl(värde) >= ce Then
                    ComboBox1.Text = värde
                    Exit Sub
                End If
            Next
            ' The loop finishing without a match means either no radio button has filled the list
            ' yet or the CE exceeds its last value.
            If ComboBox1.Items.Count = 0 Then
                MsgBox("Välj väteskala först")
            Else
                MsgBox("Beräknat CE är högre än listans värden")
            End If
        Catch ex As Exception
            MsgBox("Beräkna CE först")
        End Try
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' CheckedChanged also fires on the button being unchecked, so the test keeps only the
        ' newly checked button from rewriting the list.
        If RadioButton1.Checked = True Then
            ' ResetText drops the previously picked value, so a value from another scale is never
            ' left showing. Each list below is entered in rising order, which Button1's
            ' first-match search relies on.
            ComboBox1.ResetText()
            ComboBox1.Items.Clear()

            ComboBox1.Items.Add("0,30")
            ComboBox1.Items.Add("0,34")
            ComboBox1.Items.Add("0,38")
            ComboBox1.Items.Add("0,41")
            ComboBox1.Items.Add("0,43")
            ComboBox1.Items.Add("0,45")
            ComboBox1.Items.Add("0,47")
            ComboBox1.Items.Add("0,49")
            ComboBox1.Items.Add("0,51")
            ComboBox1.Items.Add("0,53")
            ComboBox1.Items.Add("0,55")

        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Same pattern as RadioButton1, with its own rising list of eleven values.
        If RadioButton2.Checked = True Then
            ComboBox1.ResetText()
            ComboBox1.Items.Clear()

            ComboBox1.Items.Add("0,34")
            ComboBox1.Items.Add("0,39")
            ComboBox1.Items.Add("0,41")
            ComboBox1.Items.Add("0,43")
            ComboBox1.Items.Add("0,45")
            ComboBox1.Items.Add("0,47")
            ComboBox1.Items.Add("0,49")
            ComboBox1.Items.Add("0,51")
            ComboBox1.Items.Add("0,53")
            ComboBox1.Items.Add("0,55")
            ComboBox1.Items.Add("0,57")

        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' Same pattern, with thirteen values.
        If RadioButton3.Checked = True Then
            ComboBox1.ResetText()
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("0,38")
            ComboBox1.Items.Add("0,41")
            ComboBox1.Items.Add("0,43")
            ComboBox1.Items.Add("0,45")
            ComboBox1.Items.Add("0,47")
            ComboBox1.Items.Add("0,49")
            ComboBox1.Items.Add("0,51")
            ComboBox1.Items.Add("0,53")
            ComboBox1.Items.Add("0,55")
            ComboBox1.Items.Add("0,57")
            ComboBox1.Items.Add("0,59")
            ComboBox1.Items.Add("0,60")
            ComboBox1.Items.Add("0,62")
        End If

    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        ' Same pattern, with thirteen values starting at 0,44.
        If RadioButton4.Checked = True Then
            ComboBox1.ResetText()
            ComboBox1.Items.Clear()

            ComboBox1.Items.Add("0,44")
            ComboBox1.Items.Add("0,46")
            ComboBox1.Items.Add("0,48")
            ComboBox1.Items.Add("0,50")
            ComboBox1.Items.Add("0,53")
            ComboBox1.Items.Add("0,55")
            ComboBox1.Items.Add("0,58")
            ComboBox1.Items.Add("0,60")
            ComboBox1.Items.Add("0,62")
            ComboBox1.Items.Add("0,64")
            ComboBox1.Items.Add("0,66")
            ComboBox1.Items.Add("0,68")
            ComboBox1.Items.Add("0,70")

        End If
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        ' Same pattern, with twelve values.
        If RadioButton5.Checked = True Then
            ComboBox1.ResetText()
            ComboBox1.Items.Clear()

            ComboBox1.Items.Add("0,46")
            ComboBox1.Items.Add("0,48")
            ComboBox1.Items.Add("0,50")
            ComboBox1.Items.Add("0,52")
            ComboBox1.Items.Add("0,55")
            ComboBox1.Items.Add("0,57")
            ComboBox1.Items.Add("0,60")
            ComboBox1.Items.Add("0,62")
            ComboBox1.Items.Add("0,64")
            ComboBox1.Items.Add("0,66")
            ComboBox1.Items.Add("0,68")
            ComboBox1.Items.Add("0,70")

        End If

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            ' Referring to a form by its class name uses its default instance. The heat-input and
            ' WPS forms that the toolbar buttons later show are therefore the ones receiving these
            ' values.
            Beräkning_heatinput.TextBox101A.Text = TextBox14.Text
            Beräkning_heatinput.TextBox102A.Text = TextBox15.Text
            ' White background on the two receiving boxes marks them as filled.
            Beräkning_heatinput.TextBox101A.BackColor = Color.White
            Beräkning_heatinput.TextBox102A.BackColor = Color.White
            WPS.TextBox170.Text = TextBox14.Text
            WPS.TextBox171.Text = TextBox15.Text
            ' Any exception in the copying is swallowed without a message, and this confirmation
            ' is then skipped.
            MsgBox("Skickat till WPS och beräknig av Heat Input")
            PictureBox1.Refresh()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim exit_Mess As MsgBoxResult
        ' Only a Yes answer ends the program. Application.Exit closes every open form, including
        ' the hidden ones.
        exit_Mess = MsgBox("Clicka Ja avsluta program, Clicka Nej stäng inte av", vbYesNo, "Avsluta program")
        If exit_Mess = vbYes Then
            Application.Exit()
        End If
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        PictureBox1.Refresh()
        Dim fhi As Beräkning_heatinput

        fhi = New Beräkning_heatinput
        ' The default instance is shown rather than fhi, so fields filled by Button5 appear on it.
        ' Me.Hide keeps this form and its inputs alive for a later return.
        Beräkning_heatinput.Show()

        Me.Hide()
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        PictureBox1.Refresh()
        Dim hi As WPS

        hi = New WPS
        ' Shows the same default WPS instance that Button5 writes TextBox170 and TextBox171 into.
        WPS.Show()

        Me.Hide()
    End Sub
    Private Sub ToolStripButton9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        PictureBox1.Refresh()
        Dim ws As WPS_sid2

        ws = New WPS_sid2
        ' As above, the default instance is shown and this form is only hidden.
        WPS_sid2.Show()

        Me.Hide()
    End Sub


    Private Sub TextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        ' A click empties the field so a new value can be typed. Button4 turns a field left empty
        ' back into 0.
        If TextBox1.CanSelect = True Then
            TextBox1.Clear()
        End If
    End Sub
    Private Sub TextBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.Click
        If TextBox2.CanSelect = True Then
            TextBox2.Clear()
        End If
    End Sub
    Private Sub TextBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.Click
        If TextBox3.CanSelect = True Then
            TextBox3.Clear()
        End If
    End Sub
    Private Sub TextBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.Click
        If TextBox4.CanSelect = True Then
            TextBox4.Clear()
        End If
    End Sub
    Private Sub TextBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.Click
        If TextBox5.CanSelect = True Then
            TextBox5.Clear()
        End If
    End Sub
    Private Sub TextBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.Click
        If TextBox6.CanSelect = True Then
            TextBox6.Clear()
        End If
    End Sub
    Private Sub TextBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.Click
        If TextBox7.CanSelect = True Then
            TextBox7.Clear()
        End If
    End Sub

    Private Sub TextBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.Click
        If TextBox13.CanSelect = True Then
            ' Resetting CE to 0 means Button1 would then pick the first, lowest value of the list.
            TextBox13.Text = 0
        End If
    End Sub

    Private Sub ToolStripButton12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        'Enable for printing.
        Try
            Dim dialog As New PrintDialog()
            dialog.Document = PrintDocument3
            ' If the dialog is cancelled, nothing is printed, and errors from the dialog or
            ' printer are swallowed without a message.
            Dim result As DialogResult = dialog.ShowDialog()

            If result = DialogResult.OK Then
                PrintDocument3.Print()
            End If
        Catch Exception As Exception

        End Try
    End Sub


    Private Sub PrintDocument3_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage
        'Print the contents of PictureBox1 (our containter).
        Dim bm As New Bitmap(800, 700)
        ' The control is drawn into bm offset by 60 and 50 pixels, so the bitmap's top-left margin
        ' stays blank. Any part of the control beyond 740 by 650 pixels is cut off.
        PictureBox1.DrawToBitmap(bm, New Rectangle(60, 50, bm.Width, bm.Height))
        ' Placed 15 and 200 units from the page's top-left, in the page's default hundredths of an
        ' inch. HasMorePages is never set, so only one page prints.
        e.Graphics.DrawImage(bm, New Point(15, 200))
    End Sub


    Private Sub ToolStripButton13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        Try
            ' bm captures the control at its full size as it is drawn on screen, not only the
            ' Image property.
            Dim bm As New Bitmap(PictureBox1.Width, PictureBox1.Height)
            PictureBox1.DrawToBitmap(bm, New Rectangle(0, 0, PictureBox1.Width, PictureBox1.Height))
            Dim LB As New Bitmap(PictureBox1.Width, PictureBox1.Height)


            SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            SaveFileDialog1.Filter = "JPEG Files|*.jpg|Bitmap Files|*.bmp|GIF Files|*.gif|Png Files|*.png"
            SaveFileDialog1.FilterIndex = 1
            SaveFileDialog1.Title = "Save an Image"

            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                ' If Image is Nothing, as after Button3, this throws and the Catch shows the
                ' missing-diagram message without writing anything.
                PictureBox1.Image.Save(SaveFileDialog1.FileName)
                Dim filename As String = SaveFileDialog1.FileName
                ' This second save writes to the same file name, in the format of the chosen
                ' filter.
                Select Case SaveFileDialog1.FilterIndex
                    Case 1
                        bm.Save(filename, Imaging.ImageFormat.Jpeg)
                    Case 2
                        bm.Save(filename, Imaging.ImageFormat.Bmp)
                    Case 3
                        bm.Save(filename, Imaging.ImageFormat.Gif)
                    Case Else
                        bm.Save(filename, Imaging.ImageFormat.Png)
                End Select
            End If

        Catch ex As Exception
            MessageBox.Show("Kan inte läsa filen.Diagram saknas")
        End Try
    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        Try
            Dim Word As New ProcessStartInfo
            Word.FileName = "Wordpad.EXE"
            ' The value of f is passed to Wordpad as its command-line argument, usually the file
            ' to open.
            Word.Arguments = f
            ' A failure to start the editor is shown in a message.
            Process.Start(Word)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim hi As WPS

        hi = New WPS
        ' Same navigation as ToolStripButton8, without the refresh first.
        WPS.Show()

        Me.Hide()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim hi As WPS

        hi = New WPS
        ' Identical to ToolStripButton3.
        WPS.Show()

        Me.Hide()
    End Sub


End Class
