' Draws a framed chart with a vertical scale from 0 to 200 and a horizontal scale from 0,5 to 6,0,
' and lets the user mark one value on each scale with a white line. The PictureBox1 paint handler
' draws the frame on the paint surface and writes the scale labels through the shared gfx object,
' but only while MyCondition is True. Button2 reads the texts of ComboBox2 and ComboBox3, maps
' each listed value to a fixed pixel position, draws a vertical and a horizontal line through gfx,
' and assigns bmp as PictureBox1's image. gfx and bmp are shared by both handlers and must be set
' before the picture box paints or the button is clicked, because neither handler creates them.
Partial Public Class Värmebehandling
    Inherits System.Windows.Forms.Form

    Private Sub Värmebehandling_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Closes the Hjälp form as soon as this form loads, so the two are not left open together.
        Hjälp.Close()
    End Sub

    ''' <summary>
    ''' Redraws the chart frame and its labels each time PictureBox1 paints. The frame goes to
    ''' e.Graphics, which is only valid during this event, while the labels go through gfx and so
    ''' land wherever gfx draws, not on the paint surface.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        ' When MyCondition is False nothing is drawn here, and PictureBox1 shows only its
        ' background or image.
        If MyCondition = True Then
            ' One-pixel black pen for the frame, disposed at the end of this block.
            Dim pn As New Pen(Color.Black, 1)
            ' The frame spans x 5 to 609 and y 5 to 330. The white marker lines drawn by Button2
            ' use the same limits: vertical lines run from y 6 to 330, and horizontal lines start
            ' at x 5.
            e.Graphics.DrawRectangle(pn, 5, 5, 604, 325)
            e.Graphics.DrawRectangle(pn, 5, 5, 604, 325)
            ' Vertical scale labels run from 200 at the top (y 0) to 0 at the bottom (y 318),
            ' about 32 pixels for every 20 units. Each label sits a few pixels above the height
            ' that Button2 uses for the same value. For example, "100" is drawn at y 157, while
            ' Button2 draws the line for 100 at y 169.
            gfx.DrawString("200", SystemFonts.DefaultFont, Brushes.Black, 5, 0)
            gfx.DrawString("180", SystemFonts.DefaultFont, Brushes.Black, 5, 26)
            gfx.DrawString("160", SystemFonts.DefaultFont, Brushes.Black, 5, 60)
            gfx.DrawString("140", SystemFonts.DefaultFont, Brushes.Black, 5, 93)
            gfx.DrawString("120", SystemFonts.DefaultFont, Brushes.Black, 5, 125)
            gfx.DrawString("100", SystemFonts.DefaultFont, Brushes.Black, 5, 157)
            gfx.DrawString("80", SystemFonts.DefaultFont, Brushes.Black, 5, 190)
            gfx.DrawString("60", SystemFonts.DefaultFont, Brushes.Black, 5, 221)
            gfx.DrawString("40", SystemFonts.DefaultFont, Brushes.Black, 5, 253)
            gfx.DrawString("20", SystemFonts.DefaultFont, Brushes.Black, 5, 286)
            gfx.DrawString("0", SystemFonts.DefaultFont, Brushes.Black, 5, 318)
            ' Horizontal scale labels start at x 45 for 0,5 and step about 50 pixels per 0,5,
            ' sharing the baseline y 318 with the "0" label of the vertical scale. The labels use
            ' a decimal comma and are plain text, so they do not affect how Button2 reads the
            ' combo boxes.
            gfx.DrawString("0,5", SystemFonts.DefaultFont, Brushes.Black, 45, 318)
            gfx.DrawString("1,0", SystemFonts.DefaultFont, Brushes.Black, 96, 318)
            gfx.DrawString("1,5", SystemFonts.DefaultFont, Brushes.Black, 147, 318)
            gfx.DrawString("2,0", SystemFonts.DefaultFont, Brushes.Black, 197, 318)
            gfx.DrawString("2,5", SystemFonts.DefaultFont, Brushes.Black, 247, 318)
            gfx.DrawString("3,0", SystemFonts.DefaultFont, Brushes.Black, 297, 318)
            gfx.DrawString("3,5", SystemFonts.DefaultFont, Brushes.Black, 347, 318)
            gfx.DrawString("4,0", SystemFonts.DefaultFont, Brushes.Black, 398, 318)
            gfx.DrawString("4,5", SystemFonts.DefaultFont, Brushes.Black, 448, 318)
            gfx.DrawString("5,0", SystemFonts.DefaultFont, Brushes.Black, 498, 318)
            gfx.DrawString("5,5", SystemFonts.DefaultFont, Brushes.Black, 548, 318)
            gfx.DrawString("6,0", SystemFonts.DefaultFont, Brushes.Black, 600, 318)
            ' Releases the frame pen. It is created fresh on every paint, so disposing it here
            ' keeps repeated repaints from holding many GDI pens.
            pn.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Marks the chosen horizontal value (ComboBox2) with a vertical white line and the chosen
    ''' vertical value (ComboBox3) with a horizontal white line, each at a fixed pixel position from
    ''' the table below. The white lines are drawn on top of whatever gfx already holds. Earlier
    ''' marks are never erased, so each click adds lines.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Every comparison below turns the combo box text into a number. Empty or non-numeric text
        ' makes that conversion throw, and the Catch handles it.
        Try
            ' Only disposed at the end; all drawing below uses Pens.White.
            Dim pn As New Pen(Color.White, 1)
            ' String-to-number comparison: the text is converted to Double and tested for
            ' equality. The tests are separate If blocks rather than ElseIf, so all of them run.
            ' The listed values differ, so at most one matches per combo box. A numeric text that
            ' is not listed, such as 0.55 or 7, draws no line for that scale without any error.
            If ComboBox2.Text = 0.5 Then
                ' Vertical line at the x position for the value, from just inside the frame's top
                ' edge (y 6) down to its bottom edge (y 330).
                gfx.DrawLine(Pens.White, 55, 6, 55, 330)
                ' Assigns bmp to PictureBox1 after drawing, so the box shows that bitmap. The same
                ' assignment follows every matching line.
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 0.6 Then
                gfx.DrawLine(Pens.White, 65, 6, 65, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 0.7 Then
                gfx.DrawLine(Pens.White, 75, 6, 75, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 0.8 Then
                gfx.DrawLine(Pens.White, 86, 6, 86, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 0.9 Then
                gfx.DrawLine(Pens.White, 96, 6, 96, 330)
                PictureBox1.Image = bmp
            End If
            ' Positions advance about 10 pixels per 0.1, i.e. roughly 100 pixels per unit plus a
            ' 5-pixel offset. For example, 1.0 gives 106 and 0.5 gives 55. A few steps are 11
            ' pixels (0.7 to 0.8, 1.2 to 1.3, 2.7 to 2.8, 3.7 to 3.8), and 3.2 to 3.3 is 9, so the
            ' table cannot be replaced by a single formula without moving some lines by a pixel.
            If ComboBox2.Text = 1.0 Then
                gfx.DrawLine(Pens.White, 106, 6, 106, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 1.1 Then
                gfx.DrawLine(Pens.White, 116, 6, 116, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 1.2 Then
                gfx.DrawLine(Pens.White, 126, 6, 126, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 1.3 Then
                gfx.DrawLine(Pens.White, 137, 6, 137, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 1.4 Then
                gfx.DrawLine(Pens.White, 147, 6, 147, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 1.5 Then
                gfx.DrawLine(Pens.White, 157, 6, 157, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 1.6 Then
                gfx.DrawLine(Pens.White, 167, 6, 167, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 1.7 Then
                gfx.DrawLine(Pens.White, 177, 6, 177, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 1.8 Then
                gfx.DrawLine(Pens.White, 187, 6, 187, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 1.9 Then
                gfx.DrawLine(Pens.White, 197, 6, 197, 330)
                PictureBox1.Image = bmp
            End If
            ' Worked case: text "2" converts to 2.0, matches here, and draws the line at x 207.
            ' Because the numbers are compared and not the strings, "2,0" and "2.0" can both
            ' match, depending on how the current culture parses them.
            If ComboBox2.Text = 2.0 Then
                gfx.DrawLine(Pens.White, 207, 6, 207, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 2.1 Then
                gfx.DrawLine(Pens.White, 217, 6, 217, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 2.2 Then
                gfx.DrawLine(Pens.White, 227, 6, 227, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 2.3 Then
                gfx.DrawLine(Pens.White, 237, 6, 237, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 2.4 Then
                gfx.DrawLine(Pens.White, 247, 6, 247, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 2.5 Then
                gfx.DrawLine(Pens.White, 257, 6, 257, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 2.6 Then
                gfx.DrawLine(Pens.White, 267, 6, 267, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 2.7 Then
                gfx.DrawLine(Pens.White, 277, 6, 277, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 2.8 Then
                gfx.DrawLine(Pens.White, 288, 6, 288, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 2.9 Then
                gfx.DrawLine(Pens.White, 298, 6, 298, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 3.0 Then
                gfx.DrawLine(Pens.White, 308, 6, 308, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 3.1 Then
                gfx.DrawLine(Pens.White, 318, 6, 318, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 3.2 Then
                gfx.DrawLine(Pens.White, 328, 6, 328, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 3.3 Then
                gfx.DrawLine(Pens.White, 337, 6, 337, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 3.4 Then
                gfx.DrawLine(Pens.White, 347, 6, 347, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 3.5 Then
                gfx.DrawLine(Pens.White, 357, 6, 357, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 3.6 Then
                gfx.DrawLine(Pens.White, 367, 6, 367, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 3.7 Then
                gfx.DrawLine(Pens.White, 377, 6, 377, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 3.8 Then
                gfx.DrawLine(Pens.White, 388, 6, 388, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 3.9 Then
                gfx.DrawLine(Pens.White, 398, 6, 398, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 4.0 Then
                gfx.DrawLine(Pens.White, 408, 6, 408, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 4.1 Then
                gfx.DrawLine(Pens.White, 418, 6, 418, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 4.2 Then
                gfx.DrawLine(Pens.White, 428, 6, 428, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 4.3 Then
                gfx.DrawLine(Pens.White, 438, 6, 438, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 4.4 Then
                gfx.DrawLine(Pens.White, 448, 6, 448, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 4.5 Then
                gfx.DrawLine(Pens.White, 458, 6, 458, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 4.6 Then
                gfx.DrawLine(Pens.White, 468, 6, 468, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 4.7 Then
                gfx.DrawLine(Pens.White, 478, 6, 478, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 4.8 Then
                gfx.DrawLine(Pens.White, 488, 6, 488, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 4.9 Then
                gfx.DrawLine(Pens.White, 498, 6, 498, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 5.0 Then
                gfx.DrawLine(Pens.White, 508, 6, 508, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 5.1 Then
                gfx.DrawLine(Pens.White, 518, 6, 518, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 5.2 Then
                gfx.DrawLine(Pens.White, 528, 6, 528, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 5.3 Then
                gfx.DrawLine(Pens.White, 538, 6, 538, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 5.4 Then
                gfx.DrawLine(Pens.White, 548, 6, 548, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 5.5 Then
                gfx.DrawLine(Pens.White, 558, 6, 558, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 5.6 Then
                gfx.DrawLine(Pens.White, 568, 6, 568, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 5.7 Then
                gfx.DrawLine(Pens.White, 578, 6, 578, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 5.8 Then
                gfx.DrawLine(Pens.White, 588, 6, 588, 330)
                PictureBox1.Image = bmp
            End If
            If ComboBox2.Text = 5.9 Then
                gfx.DrawLine(Pens.White, 598, 6, 598, 330)
                PictureBox1.Image = bmp
            End If
            ' The last horizontal value, 6.0, maps to x 608, one pixel inside the frame's right
            ' edge at 609.
            If ComboBox2.Text = 6.0 Then
                gfx.DrawLine(Pens.White, 608, 6, 608, 330)
                PictureBox1.Image = bmp
            End If
            ' Vertical scale: values from 20 to 200 in steps of 5 become horizontal lines. If
            ' ComboBox2 held text that could not be converted, the exception has already left the
            ' Try, so no horizontal line is drawn for ComboBox3 either.
            If ComboBox3.Text = 20 Then
                ' Horizontal line across the chart at the height for the value, from x 5 to 605,
                ' which stops short of the frame's right edge at 609.
                gfx.DrawLine(Pens.White, 5, 298, 605, 298)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 25 Then
                gfx.DrawLine(Pens.White, 5, 289, 605, 289)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 30 Then
                gfx.DrawLine(Pens.White, 5, 282, 605, 282)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 35 Then
                gfx.DrawLine(Pens.White, 5, 274, 605, 274)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 40 Then
                gfx.DrawLine(Pens.White, 5, 265, 605, 265)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 45 Then
                gfx.DrawLine(Pens.White, 5, 257, 605, 257)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 50 Then
                gfx.DrawLine(Pens.White, 5, 249, 605, 249)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 55 Then
                gfx.DrawLine(Pens.White, 5, 241, 605, 241)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 60 Then
                gfx.DrawLine(Pens.White, 5, 233, 605, 233)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 65 Then
                gfx.DrawLine(Pens.White, 5, 225, 605, 225)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 70 Then
                gfx.DrawLine(Pens.White, 5, 217, 605, 217)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 75 Then
                gfx.DrawLine(Pens.White, 5, 209, 605, 209)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 80 Then
                gfx.DrawLine(Pens.White, 5, 201, 605, 201)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 85 Then
                gfx.DrawLine(Pens.White, 5, 193, 605, 193)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 90 Then
                gfx.DrawLine(Pens.White, 5, 185, 605, 185)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 95 Then
                gfx.DrawLine(Pens.White, 5, 177, 605, 177)
                PictureBox1.Image = bmp
            End If
            ' Heights fall about 8 pixels per 5 units, roughly 1.6 pixels per unit. Worked case:
            ' 100 maps to y 169, halfway between 20 at y 298 and 200 at y 6. Some steps are 9
            ' pixels (for example 20 to 25 and 115 to 120), so these positions are also a table,
            ' not a formula.
            If ComboBox3.Text = 100 Then
                gfx.DrawLine(Pens.White, 5, 169, 605, 169)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 105 Then
                gfx.DrawLine(Pens.White, 5, 161, 605, 161)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 110 Then
                gfx.DrawLine(Pens.White, 5, 153, 605, 153)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 115 Then
                gfx.DrawLine(Pens.White, 5, 145, 605, 145)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 120 Then
                gfx.DrawLine(Pens.White, 5, 136, 605, 136)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 125 Then
                gfx.DrawLine(Pens.White, 5, 128, 605, 128)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 130 Then
                gfx.DrawLine(Pens.White, 5, 120, 605, 120)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 135 Then
                gfx.DrawLine(Pens.White, 5, 112, 605, 112)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 140 Then
                gfx.DrawLine(Pens.White, 5, 104, 605, 104)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 145 Then
                gfx.DrawLine(Pens.White, 5, 96, 605, 96)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 150 Then
                gfx.DrawLine(Pens.White, 5, 88, 605, 88)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 155 Then
                gfx.DrawLine(Pens.White, 5, 80, 605, 80)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 160 Then
                gfx.DrawLine(Pens.White, 5, 71, 605, 71)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 165 Then
                gfx.DrawLine(Pens.White, 5, 63, 605, 63)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 170 Then
                gfx.DrawLine(Pens.White, 5, 55, 605, 55)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 175 Then
                gfx.DrawLine(Pens.White, 5, 47, 605, 47)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 180 Then
                gfx.DrawLine(Pens.White, 5, 38, 605, 38)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 185 Then
                gfx.DrawLine(Pens.White, 5, 30, 605, 30)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 190 Then
                gfx.DrawLine(Pens.White, 5, 22, 605, 22)
                PictureBox1.Image = bmp
            End If
            If ComboBox3.Text = 195 Then
                gfx.DrawLine(Pens.White, 5, 14, 605, 14)
                PictureBox1.Image = bmp
            End If
            ' 200 maps to y 6, the same top limit as the vertical lines.
            If ComboBox3.Text = 200 Then
                gfx.DrawLine(Pens.White, 5, 6, 605, 6)
                PictureBox1.Image = bmp
            End If
            ' Reached only when no comparison threw. If a conversion fails, control jumps to the
            ' Catch and this pen is left for the garbage collector.
            pn.Dispose()
        Catch ex As Exception
            ' Any exception in the block is reported with this single fixed message, whatever its
            ' cause: a failed text conversion, or an error from gfx or bmp. Lines drawn before the
            ' failure stay in place, and the rest of the marking is skipped.
            MessageBox.Show("Uppgifter saknas")
        End Try
    End Sub

End Class
