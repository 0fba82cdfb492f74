' Draws a scaled cross-section into PictureBox1 when Vfog1 is clicked. Its sizes come from text on
' the form: two plates with sloped inner faces on either side of an opening centred at x = 170.
' The outline block creates a fresh bitmap and draws the plates, the sloped faces, the vertical
' faces and the opening. Every later step draws onto that same PictureBox1.Image, so the outline
' must run first for the overlays to land on a blank picture. Next, the thickness value picks one
' of six fixed curve patterns (40, 35, 30, 25, 20 or 18). CheckBox7 adds numbers to the curves and
' CheckBox3 adds a "-n" mark. The handler ends by calling ResetPictureBox and, with RadioButton3
' on, ActivateAllTurnButtons.
Partial Public Class WPS
    Inherits System.Windows.Forms.Form

#Region "Other Functions"

    ''' <summary>
    ''' Reads all sizes as control text through CDbl. ComboBox23R is the thickness. TextBox201R sets
    ''' the width of the opening around x = 170, and TextBox199R and TextBox200R set the heights of
    ''' the left and right vertical faces. TextBox202R and TextBox203R are the left and right slope
    ''' angles in degrees, and TextBox215R is printed as typed. Text that is empty or not a number
    ''' makes CDbl throw InvalidCastException. Inside a Try block this quietly ends that block and
    ''' leaves whatever was already drawn.
    ''' </summary>
    Private Sub Vfog1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vfog1.Click

        ' Only this block creates the bitmap. Vfog1.Created is False until the control's window
        ' handle exists. In that case the old Image is kept, and all later overlays draw onto it,
        ' or fail on Nothing.
        If RadioButton3.Checked = True And Vfog1.Created = True Then

            Try
                ' RadioButton6 is selected and then RadioButton7, so RadioButton7 is the control
                ' left active.
                RadioButton6.Select()
                RadioButton7.Select()
                GroupBox4.Show()
                ' Clearing the Image first makes the test below true every time. Each click
                ' therefore starts from an empty bitmap, and nothing drawn by an earlier click
                ' remains visible.
                PictureBox1.Image = Nothing

                If PictureBox1.Image Is Nothing Then
                    ' The bitmap takes the picture box size, but every coordinate below is a fixed
                    ' pixel value: x from 55 to 280, and y down to 164 plus the text height. A
                    ' smaller box clips the drawing and a larger one leaves empty margins.
                    Dim MyImage As New Bitmap(PictureBox1.Width, PictureBox1.Height)
                    PictureBox1.Image = MyImage
                    Dim angleRadians As Double = 120 / 360 * 2 * Math.PI ' translation of angle into radians


                    Dim angleTan As Double
                    angleTan = Math.Tan(angleRadians)


                    ' The degrees are converted with 3.14 instead of Math.PI. The tangent times
                    ' the thickness gives the horizontal run of the sloped face, and this value is
                    ' used only as an x offset below. Example: 30 degrees and thickness 20 give
                    ' 0.5233 rad, tan about 0.577, and a run of about 11.54.
                    Dim rightBevelRad As Single = CDbl(TextBox203R.Text) * 3.14 / 180
                    Dim rightBevelHeight As Single = Math.Tan(rightBevelRad) * CDbl(ComboBox23R.Text)

                    ' Same conversion for the left side from TextBox202R, with the same thickness.
                    ' Each run is scaled by 2.8 pixels per unit when it places the top end of a
                    ' sloped face.
                    Dim leftBevelRad As Single = CDbl(TextBox202R.Text) * 3.14 / 180
                    Dim leftBevelHeight As Single = Math.Tan(leftBevelRad) * CDbl(ComboBox23R.Text)

                    Dim seamImage As Image = PictureBox1.Image
                    ' One Graphics object is created on the new bitmap and used for every outline
                    ' line, so the strokes go straight into PictureBox1.Image.
                    Dim seamGraphics As Graphics = Graphics.FromImage(seamImage)
                    Dim seamPen As Pen = New Pen(Color.Black, 1)

                    ''''''''Cross-sectional weld length more

                    Dim sectionY1 As Single = 150 - (CDbl(ComboBox23R.Text) * 3)
                    ' Heights are measured up from the baseline y = 150 at 3 pixels per unit.
                    ' Horizontal offsets from x = 170 use 1.5 per unit of TextBox201R and 2.8 per
                    ' unit of slope run. Example: thickness 20, TextBox201R 2, TextBox199R 2 and a
                    ' 30 degree left angle. The top is at y = 150 - 60 = 90, and this top-left
                    ' line runs from x = 55 to 170 - 3 - 32.3 + 2 = 136.7.
                    Dim sectionX1 As Single = 55
                    Dim sectionX2 As Single = 170 - ((CDbl(TextBox201R.Text)) * 1.5) - (leftBevelHeight * 2.8) + CDbl(TextBox199R.Text)
                    Dim sectionY2 As Single = 150 - (CDbl(ComboBox23R.Text) * 3)
                    seamGraphics.DrawLine(seamPen, sectionX1, sectionY1, sectionX2, sectionY2)

                    ' Back_seam rib
                    Dim ribX1 As Single = 55
                    Dim ribY1 As Single = 150
                    ' The bottom-left line lies along y = 150 and stops at the left edge of the
                    ' opening; with TextBox201R = 2 that edge is x = 167.
                    Dim ribX2 As Single = 170 - ((CDbl(TextBox201R.Text)) * 1.5)
                    Dim ribY2 As Single = 150
                    seamGraphics.DrawLine(seamPen, ribX1, ribY1, ribX2, ribY2)

                    ' Back_seam rib Left_1
                    Dim left1X1 As Single = 55
                    ' The left outer edge is a vertical at x = 55 from the top line down to the
                    ' baseline, closing the left plate.
                    Dim left1Y1 As Single = 150 - (CDbl(ComboBox23R.Text) * 3)
                    Dim left1X2 As Single = 55
                    Dim left1Y2 As Single = 150
                    seamGraphics.DrawLine(seamPen, left1X1, left1Y1, left1X2, left1Y2)

                    ' Back_seam rib Left_2_asfe
                    Dim left2X1 As Single = 170 - ((CDbl(TextBox201R.Text)) * 1.5) - (leftBevelHeight * 2.8) + CDbl(TextBox199R.Text)
                    ' The sloped left face joins the end of the top line to the top of the left
                    ' vertical face at y = 150 - TextBox199R * 3. With the example values it runs
                    ' from (136.7, 90) to (167, 144).
                    Dim left2Y1 As Single = 150 - (CDbl(ComboBox23R.Text) * 3)
                    Dim left2X2 As Single = 170 - ((CDbl(TextBox201R.Text)) * 1.5)
                    Dim left2Y2 As Single = 150 - ((CDbl(TextBox199R.Text)) * 3)
                    seamGraphics.DrawLine(seamPen, left2X1, left2Y1, left2X2, left2Y2)

                    ' Back_seam rib Left_3
                    Dim left3X1 As Single = 170 - ((CDbl(TextBox201R.Text)) * 1.5)
                    ' The left vertical face sits at x = 170 - 1.5 * TextBox201R. It rises from
                    ' the baseline to the same height where the sloped face ends, so the two lines
                    ' meet.
                    Dim left3Y1 As Single = 150
                    Dim left3X2 As Single = 170 - ((CDbl(TextBox201R.Text)) * 1.5)
                    Dim left3Y2 As Single = 150 - ((CDbl(TextBox199R.Text)) * 3)
                    seamGraphics.DrawLine(seamPen, left3X1, left3Y1, left3X2, left3Y2)

                    ' Back_seam rib Right_1
                    Dim right1X1 As Single = 170 + ((CDbl(TextBox201R.Text)) * 1.5)
                    ' The right vertical face mirrors the left one about x = 170 but takes its
                    ' height from TextBox200R. With TextBox201R 2 and TextBox200R 2 it stands at x
                    ' = 173 from y = 150 up to 144.
                    Dim right1Y1 As Single = 150
                    Dim right1X2 As Single = 170 + ((CDbl(TextBox201R.Text)) * 1.5)
                    Dim right1Y2 As Single = 150 - ((CDbl(TextBox200R.Text)) * 3)
                    seamGraphics.DrawLine(seamPen, right1X1, right1Y1, right1X2, right1Y2)

                    ' Back_seam rib Right_2_asfe
                    Dim right2BevelX1 As Single = 170 + ((CDbl(TextBox201R.Text)) * 1.5) + (rightBevelHeight * 2.8) - CDbl(TextBox200R.Text)
                    ' The top-right line starts where the right sloped face meets the top, at 170
                    ' + 1.5 * TextBox201R + 2.8 * run - TextBox200R, and ends at the fixed edge x
                    ' = 280. Example with a 30 degree right angle: 173 + 32.3 - 2 = 203.3.
                    Dim right2BevelY1 As Single = 150 - (CDbl(ComboBox23R.Text) * 3)
                    Dim right2BevelX2 As Single = 280
                    Dim right2BevelY2 As Single = 150 - (CDbl(ComboBox23R.Text) * 3)
                    seamGraphics.DrawLine(seamPen, right2BevelX1, right2BevelY1, right2BevelX2, right2BevelY2)

                    ' Back_seam rib Right_2
                    Dim right2X1 As Single = 170 + ((CDbl(TextBox201R.Text)) * 1.5)
                    ' The bottom-right line runs along the baseline from the right vertical face
                    ' out to x = 280.
                    Dim right2Y1 As Single = 150
                    Dim right2X2 As Single = 280
                    Dim right2Y2 As Single = 150
                    seamGraphics.DrawLine(seamPen, right2X1, right2Y1, right2X2, right2Y2)

                    ' Back_seam rib Right_3
                    Dim right3X1 As Single = 280
                    ' The right outer edge at x = 280 matches the fixed left edge at x = 55, so
                    ' the plate width on screen stays the same for any input.
                    Dim right3Y1 As Single = 150 - (CDbl(ComboBox23R.Text) * 3)
                    Dim right3X2 As Single = 280
                    Dim right3Y2 As Single = 150
                    seamGraphics.DrawLine(seamPen, right3X1, right3Y1, right3X2, right3Y2)

                    ' Back_seam rib Right_4_asfe
                    Dim right4X1 As Single = 170 + ((CDbl(TextBox201R.Text)) * 1.5) + (rightBevelHeight * 2.8) - CDbl(TextBox200R.Text)
                    ' The right sloped face runs from the end of the top line down to the top of
                    ' the right vertical face. The two sides look different only when the angles
                    ' or the face heights differ.
                    Dim right4Y1 As Single = 150 - (CDbl(ComboBox23R.Text) * 3)
                    Dim right4X2 As Single = 170 + ((CDbl(TextBox201R.Text)) * 1.5)
                    Dim right4Y2 As Single = 150 - ((CDbl(TextBox200R.Text)) * 3)
                    seamGraphics.DrawLine(seamPen, right4X1, right4Y1, right4X2, right4Y2)

                    ' Back_seam rib Right_5
                    Dim right5X1 As Single = 170 + ((CDbl(TextBox201R.Text)) * 1.5)
                    ' Short ticks from y = 150 down to 160 mark both edges of the opening. The
                    ' thickness blocks below print the TextBox201R text between them at y = 164.
                    Dim right5Y1 As Single = 150
                    Dim right5X2 As Single = 170 + ((CDbl(TextBox201R.Text)) * 1.5)
                    Dim right5Y2 As Single = 160
                    seamGraphics.DrawLine(seamPen, right5X1, right5Y1, right5X2, right5Y2)

                    ' Back_seam rib Right_6
                    Dim right6X1 As Single = 170 - ((CDbl(TextBox201R.Text)) * 1.5)
                    ' This tick stands on the left edge of the opening, at x = 170 - 1.5 *
                    ' TextBox201R.
                    Dim right6Y1 As Single = 150
                    Dim right6X2 As Single = 170 - ((CDbl(TextBox201R.Text)) * 1.5)
                    Dim right6Y2 As Single = 160
                    seamGraphics.DrawLine(seamPen, right6X1, right6Y1, right6X2, right6Y2)

                    ' The pen is released only when every line has been drawn. An exception above
                    ' jumps to the empty Catch, which keeps the partly drawn bitmap and lets the
                    ' handler go on to the thickness checks.
                    seamPen.Dispose()
                End If
            Catch ex As Exception

            End Try

        End If

        ' And does not short-circuit in VB, so CDbl(ComboBox23R.Text) runs even when RadioButton3
        ' is off, and this test is outside any Try. Thickness text that does not parse ends the
        ' handler here. The comparison is exact, so only text that parses to 40 matches.
        ' All thickness tests read the same text, so at most one thickness group below draws.
        If Not IsNumeric(ComboBox23R.Text) Then Exit Sub
        ' Thickness 40 pattern, drawn only with RadioButton3 on. It has 17 three-point curves
        ' stacked from y = 130 up to about y = 22, plus dimension text. Most middle points are
        ' fixed and only some end points follow the inputs, so the layout belongs to this
        ' thickness and does not rescale.
        If RadioButton3.Checked = True And CDbl(ComboBox23R.Text) = 40 Then
            Try

                ' inscriptions drawing
                Dim beadImage As Image = PictureBox1.Image
                ' Draws onto whatever Image PictureBox1 holds. When Vfog1 was not created that can
                ' be Nothing; Graphics.FromImage then throws and the empty Catch swallows it, so
                ' no curves appear.
                Dim beadGraphics As Graphics = Graphics.FromImage(beadImage)
                Dim beadPen As Pen = New Pen(Color.Black, 1) ' border Line Style (width = 1)
                Dim beadFont As Font = New Font("Microsoft Sans Serif", 8)

                ' Assign the points of the curves
                Dim bead1Start As New PointF((159 - (CDbl(TextBox201R.Text)) + CDbl(TextBox199R.Text)), 130)
                Dim bead1Mid As New PointF(170, 128)
                Dim bead1End As New PointF(181 + (CDbl(TextBox201R.Text)) - (CDbl(TextBox200R.Text)), 130)

                Dim bead2Start As New PointF(152 - (CDbl(TextBox201R.Text)) + CDbl(TextBox199R.Text), 115)
                Dim bead2Mid As New PointF(170, 112)
                Dim bead2End As New PointF(188 + (CDbl(TextBox201R.Text)) - (CDbl(TextBox200R.Text)), 115)
                ' TextBox199R moves only the starts of curves 1 to 3, and TextBox200R only the
                ' ends of curves 1 and 2. From curve 3 upward each row is split into overlapping
                ' pieces, and only the outermost ends move, with TextBox201R.
                Dim bead3Start As New PointF(140 - (CDbl(TextBox201R.Text)) + (CDbl(TextBox199R.Text)), 95)

                Dim bead3Mid As New PointF(160, 100)
                Dim bead3End As New PointF(175, 110)
                Dim bead4Start As New PointF(160, 100)
                Dim bead4Mid As New PointF(180, 95)
                Dim bead4End As New PointF(199 + (CDbl(TextBox201R.Text)), 96)

                ' Curve 5 starts at 130 - TextBox201R. The left starts of the higher rows move
                ' left one pixel per unit of TextBox201R while their other points stay fixed.
                Dim bead5Start As New PointF(130 - (CDbl(TextBox201R.Text)), 75)
                Dim bead5Mid As New PointF(155, 82)
                Dim bead5End As New PointF(170, 95)
                Dim bead6Start As New PointF(165, 88)
                Dim bead6Mid As New PointF(185, 80)
                Dim bead6End As New PointF(209 + (CDbl(TextBox201R.Text)), 77)
                Dim bead7Start As New PointF(145, 77)
                Dim bead7Mid As New PointF(165, 75)
                Dim bead7End As New PointF(190, 77)

                Dim bead8Start As New PointF(121 - (CDbl(TextBox201R.Text)), 58)
                Dim bead8Mid As New PointF(145, 63)
                Dim bead8End As New PointF(165, 75)
                Dim bead9Start As New PointF(175, 75)
                Dim bead9Mid As New PointF(190, 65)
                Dim bead9End As New PointF(219 + (CDbl(TextBox201R.Text)), 60)
                Dim bead10Start As New PointF(145, 63)
                Dim bead10Mid As New PointF(170, 60)
                Dim bead10End As New PointF(190, 65)
                Dim bead11Start As New PointF(110 - (CDbl(TextBox201R.Text)), 40)
                Dim bead11Mid As New PointF(140, 45)
                Dim bead11End As New PointF(165, 60)
                Dim bead12Start As New PointF(135, 42)
                Dim bead12Mid As New PointF(178, 46)
                Dim bead12End As New PointF(200, 61)
                Dim bead13Start As New PointF(173, 43)
                Dim bead13Mid As New PointF(200, 40)
                Dim bead13End As New PointF(228 + (CDbl(TextBox201R.Text)), 42)
                Dim bead14Start As New PointF(105 - (CDbl(TextBox201R.Text)), 30)
                Dim bead14Mid As New PointF(125, 30)
                Dim bead14End As New PointF(150, 42)
                Dim bead15Start As New PointF(120, 30)
                Dim bead15Mid As New PointF(153, 25)
                Dim bead15End As New PointF(180, 42)
                Dim bead16Start As New PointF(185, 42)

                Dim bead16Mid As New PointF(215, 28)
                Dim bead16End As New PointF(236 + (CDbl(TextBox201R.Text)), 30)
                Dim bead17Start As New PointF(160, 26)
                Dim bead17Mid As New PointF(185, 22)
                Dim bead17End As New PointF(215, 27)

                ' The rightmost text is placed with its top edge at y = 142 - TextBox200R * 3, 8
                ' pixels above the top of the right vertical face, and it shifts right with
                ' TextBox201R. Example with both values 2: y = 136, the dashes at x = 173, the
                ' value at 202 and "m m" at 220.
                beadGraphics.DrawString("-------", beadFont, Brushes.Black, 171 + (CDbl(TextBox201R.Text)), 142 - (CDbl(TextBox200R.Text)) * 3)
                beadGraphics.DrawString("m m", beadFont, Brushes.Black, 190 + (CDbl(TextBox201R.Text)), 164)
                beadGraphics.DrawString("m m", beadFont, Brushes.Black, 218 + (CDbl(TextBox201R.Text)), 142 - (CDbl(TextBox200R.Text)) * 3)
                beadGraphics.DrawString("-", beadFont, Brushes.Black, 165, 164)
                ' Below the baseline at y = 164: TextBox215R text at x = 150, a dash at 165,
                ' TextBox201R text at 180 and "m m" at 190 + TextBox201R. The raw text is printed,
                ' so it shows exactly as typed, not as the parsed number.
                beadGraphics.DrawString(TextBox215R.Text, beadFont, Brushes.Black, 150, 164)
                beadGraphics.DrawString(TextBox201R.Text, beadFont, Brushes.Black, 180, 164)
                beadGraphics.DrawString(TextBox200R.Text, beadFont, Brushes.Black, 200 + (CDbl(TextBox201R.Text)), 142 - (CDbl(TextBox200R.Text)) * 3)

                ' Each call draws a cardinal spline through the start, middle and end points using
                ' tension; a tension of 0 would give two straight segments. Pens.Black is a shared
                ' system pen and must not be disposed.
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead1Start, bead1Mid, bead1End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead2Start, bead2Mid, bead2End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead3Start, bead3Mid, bead3End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead4Start, bead4Mid, bead4End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead5Start, bead5Mid, bead5End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead6Start, bead6Mid, bead6End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead7Start, bead7Mid, bead7End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead8Start, bead8Mid, bead8End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead9Start, bead9Mid, bead9End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead10Start, bead10Mid, bead10End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead11Start, bead11Mid, bead11End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead12Start, bead12Mid, bead12End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead13Start, bead13Mid, bead13End}, tension)

                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead14Start, bead14Mid, bead14End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead15Start, bead15Mid, bead15End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead16Start, bead16Mid, bead16End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead17Start, bead17Mid, bead17End}, tension)

                beadPen.Dispose()

            Catch ex As Exception

            End Try
        End If

        ' Curve numbers for thickness 40, controlled by CheckBox7 and not by RadioButton3. The
        ' numbers 1 to 17 sit at fixed points near the middles of the 17 curves, so they do not
        ' move when TextBox201R shifts the curve ends.
        If CheckBox7.Checked = True And CDbl(ComboBox23R.Text) = 40 Then
            Try

                ' inscriptions drawing
                Dim labelImage As Image = PictureBox1.Image
                ' Without RadioButton3 no new bitmap was made, so these numbers land on the
                ' previous Image. A Nothing image makes FromImage throw into the empty Catch.
                Dim labelGraphics As Graphics = Graphics.FromImage(labelImage)
                Dim labelPen As Pen = New Pen(Color.Black, 1) ' border Line Style (width = 1)
                Dim labelFont As Font = New Font("Microsoft Sans Serif", 8)

                labelGraphics.DrawString("1", labelFont, Brushes.Black, 166, 129)
                labelGraphics.DrawString("2", labelFont, Brushes.Black, 166, 114)
                labelGraphics.DrawString("3", labelFont, Brushes.Black, 152, 100)
                labelGraphics.DrawString("4", labelFont, Brushes.Black, 180, 100)
                labelGraphics.DrawString("5", labelFont, Brushes.Black, 148, 82)
                labelGraphics.DrawString("6", labelFont, Brushes.Black, 180, 80)
                labelGraphics.DrawString("7", labelFont, Brushes.Black, 162, 75)

                labelGraphics.DrawString("8", labelFont, Brushes.Black, 140, 63)
                labelGraphics.DrawString("9", labelFont, Brushes.Black, 195, 63)
                labelGraphics.DrawString("10", labelFont, Brushes.Black, 163, 62)

                labelGraphics.DrawString("11", labelFont, Brushes.Black, 124, 45)
                labelGraphics.DrawString("12", labelFont, Brushes.Black, 168, 46)
                labelGraphics.DrawString("13", labelFont, Brushes.Black, 198, 46)

                labelGraphics.DrawString("14", labelFont, Brushes.Black, 118, 30)
                labelGraphics.DrawString("15", labelFont, Brushes.Black, 149, 29)
                labelGraphics.DrawString("16", labelFont, Brushes.Black, 214, 29)
                labelGraphics.DrawString("17", labelFont, Brushes.Black, 176, 27)

            Catch ex As Exception

            End Try
        End If

        ' Adds a "-n" mark at a fixed point for thickness 40. This block has no Try, so an
        ' exception from Graphics.FromImage, for example when there is no Image, leaves the
        ' handler at once. Every later step, ResetPictureBox included, is then skipped.
        If CheckBox3.Checked = True And CDbl(ComboBox23R.Text) = 40 Then
            Dim labelImage As Image = PictureBox1.Image
            Dim labelGraphics As Graphics = Graphics.FromImage(labelImage)
            Dim labelPen As Pen = New Pen(Color.Black, 1) ' border Line Style (width = 1)
            Dim labelFont As Font = New Font("Microsoft Sans Serif", 8)
            labelGraphics.DrawString("-n", labelFont, Brushes.Black, 190, 23)
        End If

        'for35
        If RadioButton3.Checked = True And CDbl(ComboBox23R.Text) = 35 Then
            ' Thickness 35 pattern: 13 curves from y = 130 up to about y = 40, built like the 40
            ' group with shifted points. Here curve 7 also starts at 144 - TextBox201R instead of
            ' a fixed point.
            Try

                ' inscriptions drawing
                Dim beadImage As Image = PictureBox1.Image
                Dim beadGraphics As Graphics = Graphics.FromImage(beadImage)
                Dim beadPen As Pen = New Pen(Color.Black, 1) ' border Line Style (width = 1)
                Dim beadFont As Font = New Font("Microsoft Sans Serif", 8)

                ' Assign the points of the curves
                Dim bead1Start As New PointF((157 - (CDbl(TextBox201R.Text)) + CDbl(TextBox199R.Text)), 130)
                Dim bead1Mid As New PointF(170, 128)
                Dim bead1End As New PointF(182 + (CDbl(TextBox201R.Text)) - (CDbl(TextBox200R.Text)), 130)

                Dim bead2Start As New PointF(149 - (CDbl(TextBox201R.Text)) + CDbl(TextBox199R.Text), 115)
                Dim bead2Mid As New PointF(170, 112)
                Dim bead2End As New PointF(190 + (CDbl(TextBox201R.Text)) - (CDbl(TextBox200R.Text)), 115)
                ' Point takes integers, so this Double x is rounded to a whole pixel with banker's
                ' rounding (135.5 becomes 136). It is then widened to PointF inside the curve
                ' array below.
                Dim bead3Start As New Point(138 - (CDbl(TextBox201R.Text)) + (CDbl(TextBox199R.Text)), 95)
                Dim bead3Mid As New PointF(160, 100)
                Dim bead3End As New PointF(178, 110)

                Dim bead4Start As New PointF(157, 100)
                Dim bead4Mid As New PointF(180, 95)
                Dim bead4End As New PointF(201 + (CDbl(TextBox201R.Text)), 96)

                Dim bead5Start As New PointF(127 - (CDbl(TextBox201R.Text)), 75)
                Dim bead5Mid As New PointF(155, 82)
                Dim bead5End As New PointF(173, 95)
                Dim bead6Start As New PointF(165, 88)
                Dim bead6Mid As New PointF(185, 80)
                Dim bead6End As New PointF(211 + (CDbl(TextBox201R.Text)), 77)

                Dim bead7Start As New PointF(144 - (CDbl(TextBox201R.Text)), 77)
                Dim bead7Mid As New PointF(165, 75)
                Dim bead7End As New PointF(190, 77)

                Dim bead8Start As New PointF(118 - (CDbl(TextBox201R.Text)), 58)
                ' A Point with literal coordinates converts to PointF in the curve array without
                ' moving.
                Dim bead8Mid As New Point(145, 63)
                Dim bead8End As New PointF(168, 75)
                Dim bead9Start As New PointF(175, 75)
                Dim bead9Mid As New PointF(190, 65)
                Dim bead9End As New PointF(221 + (CDbl(TextBox201R.Text)), 60)
                Dim bead10Start As New PointF(142, 61)
                Dim bead10Mid As New PointF(170, 60)

                Dim bead10End As New PointF(193, 65)
                Dim bead11Start As New PointF(110 - (CDbl(TextBox201R.Text)), 45)
                Dim bead11Mid As New PointF(140, 45)
                Dim bead11End As New PointF(165, 60)
                Dim bead12Start As New PointF(135, 42)
                Dim bead12Mid As New PointF(178, 46)
                Dim bead12End As New PointF(200, 61)
                Dim bead13Start As New PointF(173, 43)
                Dim bead13Mid As New PointF(200, 40)
                Dim bead13End As New PointF(233 + (CDbl(TextBox201R.Text)), 43)

                ' Same dimension text as the 40 group, except the dashes start one pixel further
                ' left, at 170 + TextBox201R.
                beadGraphics.DrawString("-------", beadFont, Brushes.Black, 170 + (CDbl(TextBox201R.Text)), 142 - (CDbl(TextBox200R.Text)) * 3)
                beadGraphics.DrawString("m m", beadFont, Brushes.Black, 190 + (CDbl(TextBox201R.Text)), 164)
                beadGraphics.DrawString("m m", beadFont, Brushes.Black, 218 + (CDbl(TextBox201R.Text)), 142 - (CDbl(TextBox200R.Text)) * 3)
                beadGraphics.DrawString("-", beadFont, Brushes.Black, 165, 164)
                beadGraphics.DrawString(TextBox215R.Text, beadFont, Brushes.Black, 150, 164)
                beadGraphics.DrawString(TextBox201R.Text, beadFont, Brushes.Black, 180, 164)
                beadGraphics.DrawString(TextBox200R.Text, beadFont, Brushes.Black, 200 + (CDbl(TextBox201R.Text)), 142 - (CDbl(TextBox200R.Text)) * 3)

                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead1Start, bead1Mid, bead1End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead2Start, bead2Mid, bead2End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead3Start, bead3Mid, bead3End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead4Start, bead4Mid, bead4End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead5Start, bead5Mid, bead5End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead6Start, bead6Mid, bead6End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead7Start, bead7Mid, bead7End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead8Start, bead8Mid, bead8End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead9Start, bead9Mid, bead9End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead10Start, bead10Mid, bead10End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead11Start, bead11Mid, bead11End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead12Start, bead12Mid, bead12End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead13Start, bead13Mid, bead13End}, tension)

                beadPen.Dispose()

            Catch ex As Exception

            End Try
        End If


        ' Numbers 1 to 13 for the 13 curves of thickness 35; they use the same spots as the 40
        ' group except 1 and 6, one pixel lower.
        If CheckBox7.Checked = True And CDbl(ComboBox23R.Text) = 35 Then
            Try

                ' inscriptions drawing
                Dim labelImage As Image = PictureBox1.Image
                Dim labelGraphics As Graphics = Graphics.FromImage(labelImage)
                Dim labelPen As Pen = New Pen(Color.Black, 1) ' border Line Style (width = 1)
                Dim labelFont As Font = New Font("Microsoft Sans Serif", 8)

                labelGraphics.DrawString("1", labelFont, Brushes.Black, 166, 130)
                labelGraphics.DrawString("2", labelFont, Brushes.Black, 166, 114)
                labelGraphics.DrawString("3", labelFont, Brushes.Black, 152, 100)
                labelGraphics.DrawString("4", labelFont, Brushes.Black, 180, 100)
                labelGraphics.DrawString("5", labelFont, Brushes.Black, 148, 82)
                labelGraphics.DrawString("6", labelFont, Brushes.Black, 180, 81)
                labelGraphics.DrawString("7", labelFont, Brushes.Black, 162, 75)

                labelGraphics.DrawString("8", labelFont, Brushes.Black, 140, 63)
                labelGraphics.DrawString("9", labelFont, Brushes.Black, 195, 63)
                labelGraphics.DrawString("10", labelFont, Brushes.Black, 163, 62)

                labelGraphics.DrawString("11", labelFont, Brushes.Black, 124, 45)
                labelGraphics.DrawString("12", labelFont, Brushes.Black, 168, 46)
                labelGraphics.DrawString("13", labelFont, Brushes.Black, 198, 46)

            Catch ex As Exception

            End Try
        End If

        ' The "-n" mark for thickness 35 goes at (210, 40), again outside any Try.
        If CheckBox3.Checked = True And CDbl(ComboBox23R.Text) = 35 Then
            Dim labelImage As Image = PictureBox1.Image
            Dim labelGraphics As Graphics = Graphics.FromImage(labelImage)
            Dim labelPen As Pen = New Pen(Color.Black, 1) ' border Line Style (width = 1)
            Dim labelFont As Font = New Font("Microsoft Sans Serif", 8)
            labelGraphics.DrawString("-n", labelFont, Brushes.Black, 210, 40)
        End If

        'for30
        If RadioButton3.Checked = True And CDbl(ComboBox23R.Text) = 30 Then
            ' Thickness 30 pattern: 10 curves from y = 130 up to about y = 57. Curves 8 and 9 form
            ' the outer halves of the top row and curve 10 bridges the middle.
            Try

                ' inscriptions drawing
                Dim beadImage As Image = PictureBox1.Image
                Dim beadGraphics As Graphics = Graphics.FromImage(beadImage)
                Dim beadPen As Pen = New Pen(Color.Black, 1) ' border Line Style (width = 1)
                Dim beadFont As Font = New Font("Microsoft Sans Serif", 8)

                ' Assign the points of the curves
                Dim bead1Start As New PointF((158 - (CDbl(TextBox201R.Text)) + CDbl(TextBox199R.Text)), 130)
                Dim bead1Mid As New PointF(170, 128)
                Dim bead1End As New PointF(182 + (CDbl(TextBox201R.Text)) - (CDbl(TextBox200R.Text)), 130)

                Dim bead2Start As New PointF(149 - (CDbl(TextBox201R.Text)) + CDbl(TextBox199R.Text), 115)
                Dim bead2Mid As New PointF(170, 112)
                Dim bead2End As New PointF(190 + (CDbl(TextBox201R.Text)) - (CDbl(TextBox200R.Text)), 115)
                Dim bead3Start As New PointF(138 - (CDbl(TextBox201R.Text)) + (CDbl(TextBox199R.Text)), 95)

                Dim bead3Mid As New PointF(160, 100)
                Dim bead3End As New PointF(178, 110)

                Dim bead4Start As New PointF(157, 100)
                Dim bead4Mid As New PointF(180, 95)
                Dim bead4End As New PointF(200 + (CDbl(TextBox201R.Text)), 96)

                Dim bead5Start As New PointF(128 - (CDbl(TextBox201R.Text)), 75)
                Dim bead5Mid As New PointF(155, 82)
                Dim bead5End As New PointF(173, 95)
                Dim bead6Start As New PointF(165, 88)
                Dim bead6Mid As New PointF(185, 80)
                Dim bead6End As New PointF(210 + (CDbl(TextBox201R.Text)), 77)

                ' Curve 7 and curve 10 use only fixed points, so they stay in place for any input.
                Dim bead7Start As New PointF(145, 77)

                Dim bead7Mid As New PointF(165, 75)
                Dim bead7End As New PointF(190, 77)

                Dim bead8Start As New PointF(115 - (CDbl(TextBox201R.Text)), 60)
                Dim bead8Mid As New PointF(137, 60)
                Dim bead8End As New PointF(168, 75)
                Dim bead9Start As New PointF(175, 70)
                Dim bead9Mid As New PointF(203, 60)
                Dim bead9End As New PointF(223 + (CDbl(TextBox201R.Text)), 60)
                Dim bead10Start As New PointF(145, 61)
                Dim bead10Mid As New PointF(170, 57)
                Dim bead10End As New PointF(198, 60)

                beadGraphics.DrawString("-------", beadFont, Brushes.Black, 170 + (CDbl(TextBox201R.Text)), 142 - (CDbl(TextBox200R.Text)) * 3)
                beadGraphics.DrawString("m m", beadFont, Brushes.Black, 190 + (CDbl(TextBox201R.Text)), 164)
                beadGraphics.DrawString("m m", beadFont, Brushes.Black, 218 + (CDbl(TextBox201R.Text)), 142 - (CDbl(TextBox200R.Text)) * 3)
                beadGraphics.DrawString("-", beadFont, Brushes.Black, 165, 164)
                beadGraphics.DrawString(TextBox215R.Text, beadFont, Brushes.Black, 150, 164)
                beadGraphics.DrawString(TextBox201R.Text, beadFont, Brushes.Black, 180, 164)
                beadGraphics.DrawString(TextBox200R.Text, beadFont, Brushes.Black, 200 + (CDbl(TextBox201R.Text)), 142 - (CDbl(TextBox200R.Text)) * 3)

                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead1Start, bead1Mid, bead1End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead2Start, bead2Mid, bead2End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead3Start, bead3Mid, bead3End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead4Start, bead4Mid, bead4End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead5Start, bead5Mid, bead5End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead6Start, bead6Mid, bead6End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead7Start, bead7Mid, bead7End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead8Start, bead8Mid, bead8End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead9Start, bead9Mid, bead9End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead10Start, bead10Mid, bead10End}, tension)

                beadPen.Dispose()

            Catch ex As Exception

            End Try
        End If

        ' Numbers 1 to 10 for thickness 30. The matching CheckBox3 mark comes after the 25 blocks;
        ' the order does not matter because only one thickness value can match.
        If CheckBox7.Checked = True And CDbl(ComboBox23R.Text) = 30 Then
            Try

                ' inscriptions drawing
                Dim labelImage As Image = PictureBox1.Image
                Dim labelGraphics As Graphics = Graphics.FromImage(labelImage)
                Dim labelPen As Pen = New Pen(Color.Black, 1) ' border Line Style (width = 1)
                Dim labelFont As Font = New Font("Microsoft Sans Serif", 8)

                labelGraphics.DrawString("1", labelFont, Brushes.Black, 166, 130)
                labelGraphics.DrawString("2", labelFont, Brushes.Black, 166, 114)
                labelGraphics.DrawString("3", labelFont, Brushes.Black, 152, 100)
                labelGraphics.DrawString("4", labelFont, Brushes.Black, 180, 100)
                labelGraphics.DrawString("5", labelFont, Brushes.Black, 148, 82)
                labelGraphics.DrawString("6", labelFont, Brushes.Black, 180, 81)
                labelGraphics.DrawString("7", labelFont, Brushes.Black, 162, 75)

                labelGraphics.DrawString("8", labelFont, Brushes.Black, 140, 63)
                labelGraphics.DrawString("9", labelFont, Brushes.Black, 195, 63)
                labelGraphics.DrawString("10", labelFont, Brushes.Black, 163, 60)
            Catch ex As Exception

            End Try
        End If


        'for25
        If RadioButton3.Checked = True And CDbl(ComboBox23R.Text) = 25 Then
            ' Thickness 25 pattern: 9 curves from y = 130 up to about y = 63. Curves 5 to 8 sit as
            ' left and right pairs whose outer ends follow TextBox201R, and curve 9 fills the
            ' middle.
            Try

                ' inscriptions drawing
                Dim beadImage As Image = PictureBox1.Image
                Dim beadGraphics As Graphics = Graphics.FromImage(beadImage)
                Dim beadPen As Pen = New Pen(Color.Black, 1) ' border Line Style (width = 1)
                Dim beadFont As Font = New Font("Microsoft Sans Serif", 8)

                ' Assign the points of the curves
                Dim bead1Start As New PointF((157 - (CDbl(TextBox201R.Text)) + CDbl(TextBox199R.Text)), 130)
                Dim bead1Mid As New PointF(170, 128)
                Dim bead1End As New PointF(182 + (CDbl(TextBox201R.Text)) - (CDbl(TextBox200R.Text)), 130)

                Dim bead2Start As New PointF(149 - (CDbl(TextBox201R.Text)) + CDbl(TextBox199R.Text), 115)
                Dim bead2Mid As New PointF(170, 112)
                Dim bead2End As New PointF(190 + (CDbl(TextBox201R.Text)) - (CDbl(TextBox200R.Text)), 115)
                Dim bead3Start As New PointF(139 - (CDbl(TextBox201R.Text)) + (CDbl(TextBox199R.Text)), 95)

                Dim bead3Mid As New PointF(160, 100)
                Dim bead3End As New PointF(178, 110)

                Dim bead4Start As New PointF(157, 100)
                Dim bead4Mid As New PointF(180, 95)
                Dim bead4End As New PointF(200 + (CDbl(TextBox201R.Text)), 96)

                Dim bead5Start As New PointF(133 - (CDbl(TextBox201R.Text)), 84)
                Dim bead5Mid As New PointF(152, 84)
                Dim bead5End As New PointF(173, 95)
                ' A Point with literal coordinates, widened to PointF when it goes into the array.
                Dim bead6Start As New Point(163, 86)
                Dim bead6Mid As New PointF(194, 82)
                Dim bead6End As New PointF(207 + (CDbl(TextBox201R.Text)), 84)

                Dim bead7Start As New PointF(125 - (CDbl(TextBox201R.Text)), 73)

                Dim bead7Mid As New PointF(150, 73)
                Dim bead7End As New PointF(173, 85)

                Dim bead8Start As New PointF(160, 75)

                Dim bead8Mid As New PointF(185, 70)
                Dim bead8End As New PointF(215 + (CDbl(TextBox201R.Text)), 73)

                Dim bead9Start As New PointF(141, 70)

                Dim bead9Mid As New PointF(168, 63)
                Dim bead9End As New PointF(196, 70)

                beadGraphics.DrawString("-------", beadFont, Brushes.Black, 170 + (CDbl(TextBox201R.Text)), 142 - (CDbl(TextBox200R.Text)) * 3)
                beadGraphics.DrawString("m m", beadFont, Brushes.Black, 190 + (CDbl(TextBox201R.Text)), 164)
                beadGraphics.DrawString("m m", beadFont, Brushes.Black, 218 + (CDbl(TextBox201R.Text)), 142 - (CDbl(TextBox200R.Text)) * 3)
                beadGraphics.DrawString("-", beadFont, Brushes.Black, 165, 164)
                beadGraphics.DrawString(TextBox215R.Text, beadFont, Brushes.Black, 150, 164)
                beadGraphics.DrawString(TextBox201R.Text, beadFont, Brushes.Black, 180, 164)
                beadGraphics.DrawString(TextBox200R.Text, beadFont, Brushes.Black, 200 + (CDbl(TextBox201R.Text)), 142 - (CDbl(TextBox200R.Text)) * 3)

                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead1Start, bead1Mid, bead1End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead2Start, bead2Mid, bead2End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead3Start, bead3Mid, bead3End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead4Start, bead4Mid, bead4End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead5Start, bead5Mid, bead5End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead6Start, bead6Mid, bead6End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead7Start, bead7Mid, bead7End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead8Start, bead8Mid, bead8End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead9Start, bead9Mid, bead9End}, tension)

                beadPen.Dispose()

            Catch ex As Exception

            End Try
        End If

        ' Numbers 1 to 9 for the 9 curves of thickness 25.
        If CheckBox7.Checked = True And CDbl(ComboBox23R.Text) = 25 Then
            Try

                ' inscriptions drawing
                Dim labelImage As Image = PictureBox1.Image
                Dim labelGraphics As Graphics = Graphics.FromImage(labelImage)
                Dim labelPen As Pen = New Pen(Color.Black, 1) ' border Line Style (width = 1)
                Dim labelFont As Font = New Font("Microsoft Sans Serif", 8)

                labelGraphics.DrawString("1", labelFont, Brushes.Black, 166, 130)
                labelGraphics.DrawString("2", labelFont, Brushes.Black, 166, 114)
                labelGraphics.DrawString("3", labelFont, Brushes.Black, 152, 100)
                labelGraphics.DrawString("4", labelFont, Brushes.Black, 180, 100)
                labelGraphics.DrawString("5", labelFont, Brushes.Black, 148, 84)
                labelGraphics.DrawString("6", labelFont, Brushes.Black, 180, 83)
                labelGraphics.DrawString("7", labelFont, Brushes.Black, 140, 72)

                labelGraphics.DrawString("8", labelFont, Brushes.Black, 190, 70)
                labelGraphics.DrawString("9", labelFont, Brushes.Black, 162, 61)
            Catch ex As Exception

            End Try
        End If

        ' The "-n" marks for thicknesses 30 and 25 share x = 176 and differ by two pixels in y.
        ' Neither block has a Try.
        If CheckBox3.Checked = True And CDbl(ComboBox23R.Text) = 30 Then
            Dim labelImage As Image = PictureBox1.Image
            Dim labelGraphics As Graphics = Graphics.FromImage(labelImage)
            Dim labelPen As Pen = New Pen(Color.Black, 1) ' border Line Style (width = 1)
            Dim labelFont As Font = New Font("Microsoft Sans Serif", 8)
            labelGraphics.DrawString("-n", labelFont, Brushes.Black, 176, 56)
        End If

        If CheckBox3.Checked = True And CDbl(ComboBox23R.Text) = 25 Then
            Dim labelImage As Image = PictureBox1.Image
            Dim labelGraphics As Graphics = Graphics.FromImage(labelImage)
            Dim labelPen As Pen = New Pen(Color.Black, 1) ' border Line Style (width = 1)
            Dim labelFont As Font = New Font("Microsoft Sans Serif", 8)
            labelGraphics.DrawString("-n", labelFont, Brushes.Black, 176, 54)
        End If

        'for20
        If RadioButton3.Checked = True And CDbl(ComboBox23R.Text) = 20 Then
            ' Thickness 20 pattern, 8 curves. Only curve 1 spans the whole opening and follows
            ' TextBox199R and TextBox200R. Rows 2-3 and 4-5 are left and right halves whose outer
            ' ends follow TextBox201R. In row 6-7 only the end of curve 7 moves, and curve 8 sits
            ' in the middle of the top row.
            Try

                ' inscriptions drawing
                Dim beadImage As Image = PictureBox1.Image
                Dim beadGraphics As Graphics = Graphics.FromImage(beadImage)
                Dim beadPen As Pen = New Pen(Color.Black, 1) ' border Line Style (width = 1)
                Dim beadFont As Font = New Font("Microsoft Sans Serif", 8)

                ' Assign the points of the curves
                Dim bead1Start As New PointF((156 - (CDbl(TextBox201R.Text)) + CDbl(TextBox199R.Text)), 127)
                ' Curve 1 here sits at y = 127, three pixels higher than in the thicker groups.
                Dim bead1Mid As New PointF(170, 125)
                Dim bead1End As New PointF(183 + (CDbl(TextBox201R.Text)) - (CDbl(TextBox200R.Text)), 127)

                Dim bead2Start As New PointF(147 - (CDbl(TextBox201R.Text)) + CDbl(TextBox199R.Text), 111)
                Dim bead2Mid As New PointF(160, 112)
                Dim bead2End As New PointF(176, 123)
                Dim bead3Start As New PointF(163, 113)
                Dim bead3Mid As New PointF(180, 110)
                Dim bead3End As New PointF(193 + (CDbl(TextBox201R.Text)), 111)

                Dim bead4Start As New PointF(141 - (CDbl(TextBox201R.Text)), 99)

                Dim bead4Mid As New PointF(157, 100)
                Dim bead4End As New PointF(175, 109)
                Dim bead5Start As New PointF(162, 100)
                Dim bead5Mid As New PointF(185, 97)
                Dim bead5End As New PointF(199 + (CDbl(TextBox201R.Text)), 100)

                Dim bead6Start As New PointF(132, 90)
                Dim bead6Mid As New PointF(155, 87)
                Dim bead6End As New PointF(180, 95)

                Dim bead7Start As New PointF(166, 90)
                Dim bead7Mid As New PointF(185, 85)
                Dim bead7End As New PointF(204 + (CDbl(TextBox201R.Text)), 89)

                Dim bead8Start As New PointF(150, 85)
                Dim bead8Mid As New PointF(168, 80)
                Dim bead8End As New PointF(187, 85)

                beadGraphics.DrawString("-------", beadFont, Brushes.Black, 170 + (CDbl(TextBox201R.Text)), 142 - (CDbl(TextBox200R.Text)) * 3)
                beadGraphics.DrawString("m m", beadFont, Brushes.Black, 190 + (CDbl(TextBox201R.Text)), 164)
                beadGraphics.DrawString("m m", beadFont, Brushes.Black, 218 + (CDbl(TextBox201R.Text)), 142 - (CDbl(TextBox200R.Text)) * 3)
                beadGraphics.DrawString("-", beadFont, Brushes.Black, 165, 164)
                beadGraphics.DrawString(TextBox215R.Text, beadFont, Brushes.Black, 150, 164)
                beadGraphics.DrawString(TextBox201R.Text, beadFont, Brushes.Black, 180, 164)
                beadGraphics.DrawString(TextBox200R.Text, beadFont, Brushes.Black, 200 + (CDbl(TextBox201R.Text)), 142 - (CDbl(TextBox200R.Text)) * 3)

                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead1Start, bead1Mid, bead1End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead2Start, bead2Mid, bead2End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead3Start, bead3Mid, bead3End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead4Start, bead4Mid, bead4End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead5Start, bead5Mid, bead5End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead6Start, bead6Mid, bead6End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead7Start, bead7Mid, bead7End}, tension)

                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead8Start, bead8Mid, bead8End}, tension)

                beadPen.Dispose()

            Catch ex As Exception

            End Try
        End If

        ' Numbers 1 to 8 for thickness 20. From 2 upward they alternate left and right to follow
        ' the split halves rather than running down the middle.
        If CheckBox7.Checked = True And CDbl(ComboBox23R.Text) = 20 Then
            Try


                Dim labelImage As Image = PictureBox1.Image
                Dim labelGraphics As Graphics = Graphics.FromImage(labelImage)
                Dim labelPen As Pen = New Pen(Color.Black, 1)
                Dim labelFont As Font = New Font("Microsoft Sans Serif", 8)

                labelGraphics.DrawString("1", labelFont, Brushes.Black, 166, 130)
                labelGraphics.DrawString("2", labelFont, Brushes.Black, 153, 111)
                labelGraphics.DrawString("3", labelFont, Brushes.Black, 178, 110)
                labelGraphics.DrawString("4", labelFont, Brushes.Black, 148, 98)
                labelGraphics.DrawString("5", labelFont, Brushes.Black, 180, 97)
                labelGraphics.DrawString("6", labelFont, Brushes.Black, 150, 86)
                labelGraphics.DrawString("7", labelFont, Brushes.Black, 185, 84)
                labelGraphics.DrawString("8", labelFont, Brushes.Black, 163, 78)
            Catch ex As Exception

            End Try
        End If

        ' The "-n" mark for thickness 20 goes at (176, 72), with no Try.
        If CheckBox3.Checked = True And CDbl(ComboBox23R.Text) = 20 Then
            Dim labelImage As Image = PictureBox1.Image
            Dim labelGraphics As Graphics = Graphics.FromImage(labelImage)
            Dim labelPen As Pen = New Pen(Color.Black, 1) ' border Line Style (width = 1)
            Dim labelFont As Font = New Font("Microsoft Sans Serif", 8)
            labelGraphics.DrawString("-n", labelFont, Brushes.Black, 176, 72)
        End If

        'way18
        If CheckBox7.Checked = True And CDbl(ComboBox23R.Text) = 18 Then
            ' For thickness 18 the numbers are drawn before the curves, the reverse of the other
            ' groups. Where a number and a curve overlap, the curve ends up on top.
            Try

                Dim labelImage As Image = PictureBox1.Image
                Dim labelGraphics As Graphics = Graphics.FromImage(labelImage)
                Dim labelPen As Pen = New Pen(Color.Black, 1) ' border Line Style (width = 1)
                Dim labelFont As Font = New Font("Microsoft Sans Serif", 8)

                labelGraphics.DrawString("1", labelFont, Brushes.Black, 166, 133)
                labelGraphics.DrawString("2", labelFont, Brushes.Black, 166, 120)
                labelGraphics.DrawString("3", labelFont, Brushes.Black, 152, 109)
                labelGraphics.DrawString("4", labelFont, Brushes.Black, 178, 108)
                labelGraphics.DrawString("5", labelFont, Brushes.Black, 148, 96)
                labelGraphics.DrawString("6", labelFont, Brushes.Black, 180, 94)
                labelGraphics.DrawString("7", labelFont, Brushes.Black, 162, 87)
            Catch ex As Exception

            End Try
        End If

        ' The "-n" mark for thickness 18 goes at (176, 80). Like the numbers above, it is drawn
        ' before the curves and has no Try.
        If CheckBox3.Checked = True And CDbl(ComboBox23R.Text) = 18 Then
            Dim labelImage As Image = PictureBox1.Image
            Dim labelGraphics As Graphics = Graphics.FromImage(labelImage)
            Dim labelPen As Pen = New Pen(Color.Black, 1) ' border Line Style (width = 1)
            Dim labelFont As Font = New Font("Microsoft Sans Serif", 8)
            labelGraphics.DrawString("-n", labelFont, Brushes.Black, 176, 80)
        End If

        ' way 18
        If RadioButton3.Checked = True And CDbl(ComboBox23R.Text) = 18 Then
            ' Thickness 18 pattern: 7 curves from y = 135 up to about y = 88. Curves 1 and 2 span
            ' the opening and follow TextBox199R and TextBox200R, 3-4 and 5-6 are halves, and 7
            ' fills the middle. Any thickness other than the six handled here gets the outline
            ' only.
            Try

                ' inscriptions drawing
                Dim beadImage As Image = PictureBox1.Image
                Dim beadGraphics As Graphics = Graphics.FromImage(beadImage)
                Dim beadPen As Pen = New Pen(Color.Black, 1) ' border Line Style (width = 1)
                Dim beadFont As Font = New Font("Microsoft Sans Serif", 8)

                ' Assign the points of the curves
                Dim bead1Start As New PointF((162 - (CDbl(TextBox201R.Text)) + CDbl(TextBox199R.Text)), 135)
                ' Example with TextBox201R, TextBox199R and TextBox200R all 2: curve 1 runs from
                ' (162, 135) through (170, 134) to (177, 135), just above the baseline.
                Dim bead1Mid As New PointF(170, 134)
                Dim bead1End As New PointF(177 + (CDbl(TextBox201R.Text)) - (CDbl(TextBox200R.Text)), 135)

                Dim bead2Start As New PointF(154 - (CDbl(TextBox201R.Text)) + CDbl(TextBox199R.Text), 123)
                Dim bead2Mid As New PointF(170, 121)
                Dim bead2End As New PointF(184 + (CDbl(TextBox201R.Text)) - (CDbl(TextBox200R.Text)), 123)
                Dim bead3Start As New PointF(147 - (CDbl(TextBox201R.Text)) + (CDbl(TextBox199R.Text)), 108)

                Dim bead3Mid As New PointF(160, 110)
                Dim bead3End As New PointF(175, 119)
                Dim bead4Start As New PointF(163, 110)
                Dim bead4Mid As New PointF(180, 107)
                Dim bead4End As New PointF(193 + (CDbl(TextBox201R.Text)), 108)

                Dim bead5Start As New PointF(138 - (CDbl(TextBox201R.Text)), 96)
                Dim bead5Mid As New PointF(157, 97)
                Dim bead5End As New PointF(175, 106)

                Dim bead6Start As New PointF(164, 98)
                Dim bead6Mid As New PointF(185, 94)
                Dim bead6End As New PointF(201 + (CDbl(TextBox201R.Text)), 97)

                Dim bead7Start As New PointF(147, 95)

                Dim bead7Mid As New PointF(169, 88)
                Dim bead7End As New PointF(189, 93)

                beadGraphics.DrawString("-------", beadFont, Brushes.Black, 170 + (CDbl(TextBox201R.Text)), 142 - (CDbl(TextBox200R.Text)) * 3)
                beadGraphics.DrawString("m m", beadFont, Brushes.Black, 190 + (CDbl(TextBox201R.Text)), 164)
                beadGraphics.DrawString("m m", beadFont, Brushes.Black, 218 + (CDbl(TextBox201R.Text)), 142 - (CDbl(TextBox200R.Text)) * 3)
                beadGraphics.DrawString("-", beadFont, Brushes.Black, 165, 164)
                beadGraphics.DrawString(TextBox215R.Text, beadFont, Brushes.Black, 150, 164)
                beadGraphics.DrawString(TextBox201R.Text, beadFont, Brushes.Black, 180, 164)
                beadGraphics.DrawString(TextBox200R.Text, beadFont, Brushes.Black, 200 + (CDbl(TextBox201R.Text)), 142 - (CDbl(TextBox200R.Text)) * 3)

                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead1Start, bead1Mid, bead1End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead2Start, bead2Mid, bead2End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead3Start, bead3Mid, bead3End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead4Start, bead4Mid, bead4End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead5Start, bead5Mid, bead5End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead6Start, bead6Mid, bead6End}, tension)
                beadGraphics.DrawCurve(Pens.Black, New PointF() {bead7Start, bead7Mid, bead7End}, tension)


                beadPen.Dispose()

            Catch ex As Exception

            End Try
        End If

        ' Runs after all overlays, whichever thickness matched. It is reached only if the
        ' thickness text passed the numeric check and no CheckBox3 block threw.
        ResetPictureBox(PictureBox1)

        ' Tested on its own, so it applies whenever RadioButton3 is on, even when Vfog1 was not
        ' created or no thickness group matched.
        If RadioButton3.Checked Then ' when scaling, should not overlap all the buttons
            ActivateAllTurnButtons() ' call Sub Activate_all_Turn_Buttons ()
        End If
    End Sub
#End Region

End Class
