' Draws a cross-section sketch into PictureBox1 when N_funktion1 raises Click and RadioButton3 is
' checked. A single handler works in two stages on one bitmap. First it replaces the image and
' draws the outline of two plates meeting at a beveled groove around x = 170, with the bottom face
' on y = 150 and the thickness from ComboBox23R rising 3 pixels per unit. Then, chosen by that
' thickness, it adds numbered three-point layer curves and dimension labels. Those later stages
' draw on whatever image the first stage left in PictureBox1, so the order inside the handler
' matters.
Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scales used throughout: distances from the centre line use TextBox201R × 1.5, heights use a
    ''' value × 3, and bevel widths use the computed offsets × 2.8. Every coordinate reads the text
    ''' boxes again and converts them implicitly, so a box is parsed many times per click. The layer
    ''' blocks below compare the thickness numerically, so at most one of them matches.
    ''' </summary>
    Private Sub N_funktion1_Click(sender As Object, e As System.EventArgs) Handles N_funktion1.Click

        ' VB's And evaluates both operands, and both must hold here. When RadioButton3 is checked
        ' but N_funktion1.Created is false, the outline is skipped, yet the layer blocks below
        ' still run against the image the control already holds.
        If RadioButton3.Checked = True And N_funktion1.Created = True Then

            Try
                ' The old bitmap is detached from the control before it is disposed, so
                ' PictureBox1 does not point at a disposed image in between. Each click therefore
                ' starts from a blank bitmap instead of drawing over the previous sketch.
                Dim oldImage As Image = PictureBox1.Image
                PictureBox1.Image = Nothing
                If oldImage IsNot Nothing Then oldImage.Dispose()
                If PictureBox1.Image Is Nothing Then
                    ' The bitmap takes the control's Width and Height at click time. A zero width
                    ' or height makes the Bitmap constructor throw, which the Catch below reports
                    ' in a message box.
                    Dim Bitmap1 As New Bitmap(PictureBox1.Width, PictureBox1.Height)
                    PictureBox1.Image = Bitmap1

                    Dim angleInRadians As Double = 2.0 * Math.PI / 3.0
                    Dim tanInvertedAngle As Double = Math.Tan(angleInRadians)

                    ' Degrees from TextBox203R are turned into radians with the factor 3.14 / 180.
                    ' For example, 45 degrees gives 0.785 rad and a tangent of about 0.9992 rather
                    ' than exactly 1.
                    Dim abschluss1 As Single = (CDbl(TextBox203R.Text)) * 3.14 / 180
                    ' Horizontal run of a bevel across the full thickness, tan(angle) × thickness.
                    ' For thickness 20 at 30 degrees, tan(0.5233) ≈ 0.577, so the value is ≈ 11.5,
                    ' which becomes about 32 pixels after the 2.8 scale below. Innenachse1 (from
                    ' TextBox203R) shapes the right bevel and Innenachse2 (from TextBox202R) the
                    ' left one.
                    Dim Innenachse1 As Single = CSng(Math.Tan(abschluss1) * ComboBox23R.Text)  ' letzte Linie

                    Dim abschluss2 As Single = (CDbl(TextBox202R.Text)) * 3.14 / 180
                    Dim Innenachse2 As Single = CSng(Math.Tan(abschluss2) * ComboBox23R.Text)  ' letzte Linie


                    Dim j As Image = PictureBox1.Image
                    ' All outline lines go onto the new bitmap through this Graphics object. The
                    ' object and the pen are disposed at the end of the Try.
                    Dim eGraphic As Graphics = Graphics.FromImage(j)
                    Dim myPen As Pen = New Pen(System.Drawing.Color.Black, 1)

                    ' The left plate starts at a fixed x = 55 whatever the bitmap width is, and
                    ' its top edge lies at the thickness height.
                    Dim x1 As Single = 55
                    ' Text fields go straight into arithmetic through implicit conversion, which
                    ' follows the current culture. Empty or non-numeric text throws, and the Catch
                    ' then stops with only the lines already drawn and shows the error message. A
                    ' thickness above 50 mm puts the plate top above y = 0, outside the bitmap.
                    Dim y1 As Single = 150 - (ComboBox23R.Text * 3)
                    ' Right end of the left plate's top edge: the root position 170 − 1.5 ×
                    ' TextBox201R, shifted left by the bevel width Innenachse2 × 2.8 and right by
                    ' TextBox199R in raw pixels. With TextBox201R = 2, Innenachse2 = 11.5 and
                    ' TextBox199R = 2, the result is 170 − 3 − 32.2 + 2 = 136.8.
                    Dim x2 As Single = 170 - (TextBox201R.Text * 1.5) - (Innenachse2 * 2.8) + TextBox199R.Text
                    Dim y2 As Single = 150 - (ComboBox23R.Text * 3)

                    eGraphic.DrawLine(myPen, x1, y1, x2, y2) ' Ris

                    ' Bottom face of the left plate, from x = 55 to the root edge. Together with
                    ' the right plate, this leaves a gap of 3 × TextBox201R pixels at y = 150.
                    Dim x1b As Single = 55
                    Dim y1b As Single = 150
                    Dim x2b As Single = 170 - (TextBox201R.Text * 1.5)
                    Dim y2b As Single = 150

                    eGraphic.DrawLine(myPen, x1b, y1b, x2b, y2b) ' Ris

                    ' Vertical left end face at x = 55. Only its height follows the thickness.
                    Dim x1c As Single = 55
                    Dim y1c As Single = 150 - (ComboBox23R.Text * 3)
                    Dim x2c As Single = 55
                    Dim y2c As Single = 150

                    eGraphic.DrawLine(myPen, x1c, y1c, x2c, y2c) ' Ris

                    ' Left bevel, from the end of the top edge down to the top of the left root
                    ' face at 150 − 3 × TextBox199R. With thickness 20 and TextBox199R = 2, it
                    ' runs from y = 90 down to y = 144.
                    Dim x3 As Single = 170 - (TextBox201R.Text * 1.5) - (Innenachse2 * 2.8) + TextBox199R.Text
                    Dim y3 As Single = 150 - (ComboBox23R.Text * 3)
                    Dim x4 As Single = 170 - (TextBox201R.Text * 1.5)
                    Dim y4 As Single = 150 - (TextBox199R.Text * 3)

                    eGraphic.DrawLine(myPen, x3, y3, x4, y4) ' Ris

                    ' Left root face, 3 pixels tall per unit of TextBox199R. With TextBox199R = 0
                    ' it shrinks to a point and the bevel meets the bottom face directly.
                    Dim x5 As Single = 170 - (TextBox201R.Text * 1.5)
                    Dim y5 As Single = 150
                    Dim x6 As Single = 170 - (TextBox201R.Text * 1.5)
                    Dim y6 As Single = 150 - (TextBox199R.Text * 3)

                    eGraphic.DrawLine(myPen, x5, y5, x6, y6) ' Ris

                    ' The right plate mirrors the left about x = 170, but its root face height
                    ' comes from TextBox200R and its bevel width from Innenachse1.
                    Dim x7 As Single = 170 + (TextBox201R.Text * 1.5)
                    Dim y7 As Single = 150
                    Dim x8 As Single = 170 + (TextBox201R.Text * 1.5)
                    Dim y8 As Single = 150 - (TextBox200R.Text * 3)

                    eGraphic.DrawLine(myPen, x7, y7, x8, y8) ' Ris

                    ' Start of the right top edge: the root position plus the bevel width, minus
                    ' TextBox200R in raw pixels, which mirrors x2 on the left.
                    Dim x9 As Single = 170 + (TextBox201R.Text * 1.5) + (Innenachse1 * 2.8) - TextBox200R.Text
                    Dim y9 As Single = 150 - (ComboBox23R.Text * 3)
                    ' The right end sits at a fixed x = 280, so the right plate gets shorter as
                    ' the gap or the bevel grows, and the bitmap width has no effect on it.
                    Dim x10 As Single = 290 - 10
                    Dim y10 As Single = 150 - (ComboBox23R.Text * 3)

                    eGraphic.DrawLine(myPen, x9, y9, x10, y10) ' Ris

                    Dim x11 As Single = 170 + (TextBox201R.Text * 1.5)
                    Dim y11 As Single = 150
                    ' Bottom face of the right plate, from the right root edge out to x = 280.
                    Dim x12 As Single = 290 - 10
                    Dim y12 As Single = 150

                    eGraphic.DrawLine(myPen, x11, y11, x12, y12) ' Ris

                    ' Vertical right end face at x = 280, spanning the full thickness.
                    Dim x13 As Single = 290 - 10
                    Dim y13 As Single = 150 - (ComboBox23R.Text * 3)
                    Dim x14 As Single = 290 - 10
                    Dim y14 As Single = 150

                    eGraphic.DrawLine(myPen, x13, y13, x14, y14) ' Ris

                    ' Right bevel, from the start of the right top edge down to the top of the
                    ' right root face at 150 − 3 × TextBox200R.
                    Dim x15 As Single = 170 + (TextBox201R.Text * 1.5) + (Innenachse1 * 2.8) - TextBox200R.Text
                    Dim y15 As Single = 150 - (ComboBox23R.Text * 3)
                    Dim x16 As Single = 170 + (TextBox201R.Text * 1.5)
                    Dim y16 As Single = 150 - (TextBox200R.Text * 3)

                    eGraphic.DrawLine(myPen, x15, y15, x16, y16) ' Ris

                    ' Two 10-pixel ticks below the bottom face at the root edges frame the gap.
                    ' The dimension text drawn at y = 164 by the layer blocks sits just under
                    ' them.
                    Dim x17 As Single = 170 + (TextBox201R.Text * 1.5)
                    Dim y17 As Single = 150
                    Dim x18 As Single = 170 + (TextBox201R.Text * 1.5)
                    Dim y18 As Single = 150 + 10

                    eGraphic.DrawLine(myPen, x17, y17, x18, y18) ' Ris

                    Dim x19 As Single = 170 - (TextBox201R.Text * 1.5)
                    Dim y19 As Single = 150
                    Dim x20 As Single = 170 - (TextBox201R.Text * 1.5)
                    Dim y20 As Single = 150 + 10

                    eGraphic.DrawLine(myPen, x19, y19, x20, y20) ' Ris

                    myPen.Dispose()
                    eGraphic.Dispose()
                End If
            Catch ex As Exception
                ' Only the message text is shown. Execution then continues past the Try, so the
                ' layer blocks below still draw onto whatever bitmap is now set.
                System.Windows.Forms.MessageBox.Show(ex.Message)
            End Try
        End If

        'PICTUREBOX 018

        If Not IsNumeric(ComboBox23R.Text) Then Exit Sub
        ' For thickness 18 the plate top is at y = 150 − 54 = 96, and the five curves here lie
        ' between about y = 88 and y = 135.
        If RadioButton3.Checked = True And ComboBox23R.Text = 18 Then
            ' Pass layouts exist only for the thicknesses 18, 20, 25, 30, 35 and 40, and the text
            ' is compared as a number. Any other number gets the outline with no passes; text that
            ' is no number ends the handler above.
            Try
                ' Draws on the bitmap from the outline stage. If that stage was skipped, this is
                ' the control's previous image, and a Nothing image makes FromImage throw into the
                ' empty Catch, which draws nothing and reports nothing.
                Dim g As Image = PictureBox1.Image
                Dim eGraphic As Graphics = Graphics.FromImage(g)
                Dim myPen As Pen = New Pen(System.Drawing.Color.Black, 1)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)

                ' Row 1 boundary is a three-point curve whose ends track the root. The left end
                ' moves left by TextBox201R and right by TextBox199R in single pixels, and the
                ' right end mirrors this with TextBox200R. With all three at 2 the ends are x =
                ' 162 and x = 177, around the fixed middle point (170, 134).
                Dim point18R1 As New PointF(162 - TextBox201R.Text + TextBox199R.Text, 135)
                Dim point18R2 As New PointF(170, 134)
                Dim point18R3 As New PointF(177 + TextBox201R.Text - TextBox200R.Text, 135)
                ' Row numbers are placed near x = 166, just beside each curve's middle point, in
                ' the 8-point font.
                eGraphic.DrawString("1", drawFont, Brushes.Black, 168 - 2, 134 - 1)

                Dim point18R4 As New PointF(154 - TextBox201R.Text + TextBox199R.Text, 123)
                Dim point18R5 As New PointF(170, 121)
                Dim point18R6 As New PointF(184 + TextBox201R.Text - TextBox200R.Text, 123)
                eGraphic.DrawString("2", drawFont, Brushes.Black, 168 - 2, 121 - 1)

                ' Row 3 is split into three curves. Only the outermost ends follow TextBox201R,
                ' and no point in any layer block follows the bevel angles from TextBox202R or
                ' TextBox203R.
                Dim point18R7 As New PointF(138 - TextBox201R.Text, 96)
                Dim point18R8 As New PointF(158 - 1, 97)
                Dim point18R9 As New PointF(176 - 1, 106)
                Dim point18R7b As New PointF(169 - 5, 98)
                Dim point18R8b As New PointF(186 - 1, 94)
                Dim point18R9b As New PointF(201 + TextBox201R.Text, 97)
                Dim point18R7c As New PointF(145 + 2, 95)
                Dim point18R8c As New PointF(169, 88)
                Dim point18R9c As New PointF(188 + 1, 93)

                ' The label 3-n marks the top row as layer 3 onward. The other thickness blocks
                ' use 4-n through 9-n for their top rows.
                eGraphic.DrawString("3-n", drawFont, Brushes.Black, 169 - 9, 106 - 1)
                ' Dimension labels shared by every thickness block. At the height of the left root
                ' face top there is a dashed leader, then the TextBox199R value, then "m m". Below
                ' the gap at y = 164 come the TextBox215R text, a dash, the TextBox201R value and
                ' "m m".
                eGraphic.DrawString("-------", drawFont, Brushes.Black, 170 + TextBox201R.Text, 150 - 8 - (TextBox199R.Text * 3))
                eGraphic.DrawString("m m", drawFont, Brushes.Black, 190 + (TextBox201R.Text), 162 + 2)
                eGraphic.DrawString("m m", drawFont, Brushes.Black, 213 + 2 + (TextBox201R.Text), 150 - 8 - (TextBox199R.Text * 3))
                eGraphic.DrawString("-", drawFont, Brushes.Black, 169 - 4, 162 + 2)
                ' TextBox215R is only displayed and never parsed here, so any text in it is drawn
                ' as typed without throwing.
                eGraphic.DrawString(TextBox215R.Text, drawFont, Brushes.Black, 150, 162 + 2)
                eGraphic.DrawString(TextBox201R.Text, drawFont, Brushes.Black, 180, 162 + 2)
                eGraphic.DrawString(TextBox199R.Text, drawFont, Brushes.Black, 200 + (TextBox201R.Text), 150 - 8 - (TextBox199R.Text * 3))

                ' Each array holds three points for DrawCurve, which draws a cardinal spline
                ' through them using the shared tension value. A tension of 0 would give two
                ' straight segments per curve.
                Dim Curve3Points18R() As PointF = {point18R1, point18R2, point18R3}
                Dim Curve4Points18R() As PointF = {point18R4, point18R5, point18R6}
                Dim Curve5Points18R() As PointF = {point18R7, point18R8, point18R9}
                Dim Curve6Points18R() As PointF = {point18R7b, point18R8b, point18R9b}
                Dim Curve7Points18R() As PointF = {point18R7c, point18R8c, point18R9c}

                eGraphic.DrawCurve(Pens.Black, Curve3Points18R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve4Points18R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve5Points18R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve6Points18R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve7Points18R, tension)

                myPen.Dispose()
                drawFont.Dispose()
                eGraphic.Dispose()
            Catch ex As Exception
            End Try
        End If

        'PICTUREBOX 020

        If RadioButton3.Checked = True And ComboBox23R.Text = 20 Then
            ' For thickness 20 the plate top is at y = 90, and six curves are drawn. Rows 1 and 2
            ' use exactly the same points and labels as the 18 layout.
            Try
                Dim g As Image = PictureBox1.Image
                Dim eGraphic As Graphics = Graphics.FromImage(g)
                Dim myPen As Pen = New Pen(System.Drawing.Color.Black, 1)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)

                Dim point20R1 As New PointF(162 - TextBox201R.Text + TextBox199R.Text, 135)
                Dim point20R2 As New PointF(170, 134)
                Dim point20R3 As New PointF(177 + TextBox201R.Text - TextBox200R.Text, 135)
                eGraphic.DrawString("1", drawFont, Brushes.Black, 168 - 2, 134 - 1)

                Dim point20R4 As New PointF(154 - TextBox201R.Text + TextBox199R.Text, 123)
                Dim point20R5 As New PointF(170, 121)
                Dim point20R6 As New PointF(184 + TextBox201R.Text - TextBox200R.Text, 123)
                eGraphic.DrawString("2", drawFont, Brushes.Black, 168 - 2, 121 - 1)

                ' Row 3 is a single curve. It runs from a left end that tracks TextBox201R and
                ' TextBox199R to a fixed point at (175, 119), and it is labelled 3 on the left.
                Dim point20R7 As New PointF(147 - TextBox201R.Text + TextBox199R.Text, 108)
                Dim point20R8 As New PointF(160, 110)
                Dim point20R9 As New PointF(176 - 1, 119)
                eGraphic.DrawString("3", drawFont, Brushes.Black, 150 + 2, 112 - 3)

                ' The top row is three curves between y = 80 and y = 90, at the plate top for this
                ' thickness. Only the right curve's outer end follows TextBox201R.
                Dim point20R10 As New PointF(131 + 1, 88 + 2)
                Dim point20R11 As New PointF(152 + 3, 84 + 3)
                Dim point20R12 As New PointF(170, 90)
                Dim point20R13 As New PointF(163 + 3, 88 + 2)
                Dim point20R14 As New PointF(183 + 2, 85)
                Dim point20R15 As New PointF(202 + 2 + TextBox201R.Text, 89)
                Dim point20R16 As New PointF(149 + 1, 85)
                Dim point20R17 As New PointF(169 - 1, 80)
                Dim point20R18 As New PointF(187, 85)

                eGraphic.DrawString("4-n", drawFont, Brushes.Black, 169 - 9, 97 - 2)
                ' The leader starts at 170 + TextBox201R, the same position as in the 18 layout.
                eGraphic.DrawString("-------", drawFont, Brushes.Black, 169 + 1 + TextBox201R.Text, 150 - 8 - (TextBox199R.Text * 3))
                eGraphic.DrawString("m m", drawFont, Brushes.Black, 190 + (TextBox201R.Text), 162 + 2)
                eGraphic.DrawString("m m", drawFont, Brushes.Black, 213 + 2 + (TextBox201R.Text), 150 - 8 - (TextBox199R.Text * 3))
                eGraphic.DrawString("-", drawFont, Brushes.Black, 169 - 4, 162 + 2)
                eGraphic.DrawString(TextBox215R.Text, drawFont, Brushes.Black, 150, 162 + 2)
                eGraphic.DrawString(TextBox201R.Text, drawFont, Brushes.Black, 180, 162 + 2)
                eGraphic.DrawString(TextBox199R.Text, drawFont, Brushes.Black, 200 + (TextBox201R.Text), 150 - 8 - (TextBox199R.Text * 3))

                Dim Curve3Points20R() As PointF = {point20R1, point20R2, point20R3}
                Dim Curve4Points20R() As PointF = {point20R4, point20R5, point20R6}
                Dim Curve5Points20R() As PointF = {point20R7, point20R8, point20R9}
                Dim Curve6Points20R() As PointF = {point20R10, point20R11, point20R12}
                Dim Curve7Points20R() As PointF = {point20R13, point20R14, point20R15}
                Dim Curve8Points20R() As PointF = {point20R16, point20R17, point20R18}

                eGraphic.DrawCurve(Pens.Black, Curve3Points20R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve4Points20R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve5Points20R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve6Points20R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve7Points20R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve8Points20R, tension)

                myPen.Dispose()
                drawFont.Dispose()
                eGraphic.Dispose()
            Catch ex As Exception
            End Try
        End If
        'PICTUREBOX 025

        If RadioButton3.Checked = True And ComboBox23R.Text = 25 Then
            ' For thickness 25 the plate top is at y = 75, and seven curves are drawn. Rows 1 and
            ' 2 are wider than for 18 and 20: with all offsets 0, the row 1 ends are at 157 and
            ' 182. Row 3 is split into two curves labelled 3 and 4.
            Try
                Dim g As Image = PictureBox1.Image
                Dim eGraphic As Graphics = Graphics.FromImage(g)
                Dim myPen As Pen = New Pen(System.Drawing.Color.Black, 1)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)

                Dim point25R1 As New PointF(157 - TextBox201R.Text + TextBox199R.Text, 130)
                Dim point25R2 As New PointF(170, 128)
                Dim point25R3 As New PointF(182 + TextBox201R.Text - TextBox200R.Text, 130)
                eGraphic.DrawString("1", drawFont, Brushes.Black, 168 - 2, 130 - 0)


                Dim point25R4 As New PointF(149 - TextBox201R.Text + TextBox199R.Text, 115)
                Dim point25R5 As New PointF(170, 112)
                Dim point25R6 As New PointF(190 + TextBox201R.Text - TextBox200R.Text, 115)
                eGraphic.DrawString("2", drawFont, Brushes.Black, 168 - 2, 114 - 0)

                Dim point25R7 As New PointF(139 - TextBox201R.Text + TextBox199R.Text, 95)
                Dim point25R8 As New PointF(160, 100)
                Dim point25R9 As New PointF(178, 110)

                eGraphic.DrawString("3", drawFont, Brushes.Black, 150 + 2, 102 - 2)

                ' Right half of row 3. It starts at a fixed (157, 100) and only its outer end
                ' follows TextBox201R.
                Dim point25R10 As New PointF(158 - 1, 100)
                Dim point25R11 As New PointF(180, 95)
                Dim point25R12 As New PointF(201 + TextBox201R.Text, 96)

                eGraphic.DrawString("4", drawFont, Brushes.Black, 180, 102 - 2)


                ' Top rows: an outer curve from 125 − TextBox201R and another to 215 +
                ' TextBox201R, plus a cap through (168, 63), twelve pixels above the plate top at
                ' 75.
                Dim point25R16 As New PointF(126 - 1 - TextBox201R.Text, 73)
                Dim point25R17 As New PointF(146, 72)
                Dim point25R18 As New PointF(165, 80)
                Dim point25R13 As New PointF(163 - 3, 75)
                Dim point25R14 As New PointF(185, 70)
                Dim point25R15 As New PointF(215 + TextBox201R.Text, 73)

                Dim point25R19 As New PointF(142 - 1, 70 + 0)
                Dim point25R20 As New PointF(168, 63)
                Dim point25R21 As New PointF(196, 70)

                eGraphic.DrawString("5-n", drawFont, Brushes.Black, 169 - 9, 84 - 2)
                eGraphic.DrawString("-------", drawFont, Brushes.Black, 169 + 1 + TextBox201R.Text, 150 - 8 - (TextBox199R.Text * 3))
                eGraphic.DrawString("m m", drawFont, Brushes.Black, 190 + (TextBox201R.Text), 162 + 2)
                eGraphic.DrawString("m m", drawFont, Brushes.Black, 213 + 2 + (TextBox201R.Text), 150 - 8 - (TextBox199R.Text * 3))
                eGraphic.DrawString("-", drawFont, Brushes.Black, 169 - 4, 162 + 2)
                eGraphic.DrawString(TextBox215R.Text, drawFont, Brushes.Black, 150, 162 + 2)
                eGraphic.DrawString(TextBox201R.Text, drawFont, Brushes.Black, 180, 162 + 2)
                eGraphic.DrawString(TextBox199R.Text, drawFont, Brushes.Black, 200 + (TextBox201R.Text), 150 - 8 - (TextBox199R.Text * 3))

                Dim Curve3Points25R() As PointF = {point25R1, point25R2, point25R3}
                Dim Curve4Points25R() As PointF = {point25R4, point25R5, point25R6}
                Dim Curve5Points25R() As PointF = {point25R7, point25R8, point25R9}
                Dim Curve6Points25R() As PointF = {point25R10, point25R11, point25R12}
                ' Curve7 uses points 16–18 and Curve8 uses points 13–15, so the numbers in the
                ' point names do not follow the drawing order.
                Dim Curve7Points25R() As PointF = {point25R16, point25R17, point25R18}
                Dim Curve8Points25R() As PointF = {point25R13, point25R14, point25R15}
                Dim Curve9Points25R() As PointF = {point25R19, point25R20, point25R21}

                eGraphic.DrawCurve(Pens.Black, Curve3Points25R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve4Points25R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve5Points25R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve6Points25R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve7Points25R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve8Points25R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve9Points25R, tension)

                myPen.Dispose()
                drawFont.Dispose()
                eGraphic.Dispose()
            Catch ex As Exception
            End Try
        End If

        'PICTUREBOX 30

        If RadioButton3.Checked = True And ComboBox23R.Text = 30 Then
            ' For thickness 30 the plate top is at y = 60, and nine curves are drawn. Rows 1–4
            ' repeat the 25 layout with one-pixel shifts. Rows 5 and 6 add a left and a right
            ' curve, and the top row is three curves between about y = 57 and y = 65.
            Try
                Dim g As Image = PictureBox1.Image
                Dim eGraphic As Graphics = Graphics.FromImage(g)
                Dim myPen As Pen = New Pen(System.Drawing.Color.Black, 1)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)

                Dim point30R1 As New PointF(158 - TextBox201R.Text + TextBox199R.Text, 130)
                Dim point30R2 As New PointF(170, 128)
                Dim point30R3 As New PointF(182 + TextBox201R.Text - TextBox200R.Text, 130)
                eGraphic.DrawString("1", drawFont, Brushes.Black, 168 - 2, 130 - 0)

                Dim point30R4 As New PointF(150 - 1 - TextBox201R.Text + TextBox199R.Text, 115)
                Dim point30R5 As New PointF(170, 112)
                Dim point30R6 As New PointF(190 + 0 + TextBox201R.Text - TextBox200R.Text, 115)
                eGraphic.DrawString("2", drawFont, Brushes.Black, 168 - 2, 114 - 0)

                Dim point30R7 As New PointF(139 - TextBox201R.Text + TextBox199R.Text, 95)
                Dim point30R8 As New PointF(160, 100)
                Dim point30R9 As New PointF(178, 110)

                eGraphic.DrawString("3", drawFont, Brushes.Black, 150 + 2, 102 - 2)

                Dim point30R13 As New PointF(158 - 0, 100)
                Dim point30R14 As New PointF(180, 95)
                Dim point30R15 As New PointF(200 + TextBox201R.Text, 96)
                eGraphic.DrawString("4", drawFont, Brushes.Black, 180, 102 - 2)


                ' Rows 5 and 6 start at 127 − TextBox201R on the left and end at 210 + TextBox201R
                ' on the right. Their inner points are fixed and do not track the gap.
                Dim point30R7b As New PointF(127 - TextBox201R.Text, 75)
                Dim point30R8b As New PointF(155, 82)
                Dim point30R9b As New PointF(173, 95)
                eGraphic.DrawString("5", drawFont, Brushes.Black, 150 - 2, 86 - 4)

                Dim point30R9c As New PointF(165, 88)
                Dim point30R10c As New PointF(185, 80)
                Dim point30R11c As New PointF(210 + TextBox201R.Text, 77)
                eGraphic.DrawString("6", drawFont, Brushes.Black, 180, 86 - 5)

                ' Top row: outer curves from 115 − TextBox201R and to 223 + TextBox201R, plus a
                ' middle cap through (170, 57), three pixels above the plate top at 60.
                Dim point30R7d As New PointF(115 - TextBox201R.Text, 60)
                Dim point30R8d As New PointF(137, 60)
                Dim point30R9d As New PointF(150, 65)
                Dim point30R9e As New PointF(185, 65)
                Dim point30R10d As New PointF(203, 60)
                Dim point30R11d As New PointF(223 + TextBox201R.Text, 60)
                Dim point30R7e As New PointF(145 + 0, 61)
                Dim point30R8e As New PointF(170, 57)
                Dim point30R9f As New PointF(198, 60)

                ' The label 7-n sits at y = 65, just below the top row.
                eGraphic.DrawString("7-n", drawFont, Brushes.Black, 169 - 9, 103 - 38)
                eGraphic.DrawString("-------", drawFont, Brushes.Black, 169 + 1 + TextBox201R.Text, 150 - 8 - (TextBox199R.Text * 3))
                eGraphic.DrawString("m m", drawFont, Brushes.Black, 190 + (TextBox201R.Text), 162 + 2)
                eGraphic.DrawString("m m", drawFont, Brushes.Black, 213 + 2 + (TextBox201R.Text), 150 - 8 - (TextBox199R.Text * 3))
                eGraphic.DrawString("-", drawFont, Brushes.Black, 169 - 4, 162 + 2)
                eGraphic.DrawString(TextBox215R.Text, drawFont, Brushes.Black, 150, 162 + 2)
                eGraphic.DrawString(TextBox201R.Text, drawFont, Brushes.Black, 180, 162 + 2)
                eGraphic.DrawString(TextBox199R.Text, drawFont, Brushes.Black, 200 + (TextBox201R.Text), 150 - 8 - (TextBox199R.Text * 3))

                Dim Curve3Points30R() As PointF = {point30R1, point30R2, point30R3}
                Dim Curve4Points30R() As PointF = {point30R4, point30R5, point30R6}
                Dim Curve5Points30R() As PointF = {point30R7, point30R8, point30R9}
                Dim Curve6Points30R() As PointF = {point30R13, point30R14, point30R15}
                Dim Curve7Points30Rb() As PointF = {point30R7b, point30R8b, point30R9b}
                Dim Curve7Points30Rc() As PointF = {point30R9c, point30R10c, point30R11c}
                Dim Curve9Points30Rd() As PointF = {point30R7d, point30R8d, point30R9d}
                Dim Curve8Points30Rd() As PointF = {point30R9e, point30R10d, point30R11d}
                Dim Curve8Points30Re() As PointF = {point30R7e, point30R8e, point30R9f}

                eGraphic.DrawCurve(Pens.Black, Curve3Points30R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve4Points30R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve5Points30R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve6Points30R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve7Points30Rb, tension)
                eGraphic.DrawCurve(Pens.Black, Curve7Points30Rc, tension)
                eGraphic.DrawCurve(Pens.Black, Curve9Points30Rd, tension)
                eGraphic.DrawCurve(Pens.Black, Curve8Points30Rd, tension)
                eGraphic.DrawCurve(Pens.Black, Curve8Points30Re, tension)

                myPen.Dispose()
                drawFont.Dispose()
                eGraphic.Dispose()
            Catch ex As Exception
            End Try
        End If

        'PICTUREBOX 35

        If RadioButton3.Checked = True And ComboBox23R.Text = 35 Then
            ' For thickness 35 the plate top is at y = 45, and ten curves are drawn. Rows 1–6
            ' follow the 30 layout. A separate curve labelled 7 runs near y = 75–77, and the top
            ' row between y = 40 and y = 51 has three curves.
            Try
                Dim g As Image = PictureBox1.Image
                Dim eGraphic As Graphics = Graphics.FromImage(g)
                Dim myPen As Pen = New Pen(System.Drawing.Color.Black, 1)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)

                Dim point35R1 As New PointF(157 - TextBox201R.Text + TextBox199R.Text, 130)
                Dim point35R2 As New PointF(170, 128)
                Dim point35R3 As New PointF(182 + TextBox201R.Text - TextBox200R.Text, 130)
                eGraphic.DrawString("1", drawFont, Brushes.Black, 168 - 2, 130 - 0)

                Dim point35R4 As New PointF(149 - TextBox201R.Text + TextBox199R.Text, 115)
                Dim point35R5 As New PointF(170, 112)
                Dim point35R6 As New PointF(190 + TextBox201R.Text - TextBox200R.Text, 115)
                eGraphic.DrawString("2", drawFont, Brushes.Black, 168 - 2, 114 - 0)

                Dim point35R7 As New PointF(139 - TextBox201R.Text + TextBox199R.Text, 95)
                Dim point35R8 As New PointF(160, 100)
                Dim point35R9 As New PointF(178, 110)

                eGraphic.DrawString("3", drawFont, Brushes.Black, 150 + 2, 102 - 2)

                Dim point35R13 As New PointF(157 - 0, 100)
                Dim point35R14 As New PointF(180, 95)
                Dim point35R15 As New PointF(201 + TextBox201R.Text, 96)
                eGraphic.DrawString("4", drawFont, Brushes.Black, 180, 102 - 2)


                Dim point35R107 As New PointF(128 - TextBox201R.Text, 75)
                Dim point35R8b7 As New PointF(155, 82)
                Dim point35R9b7 As New PointF(173, 95)
                eGraphic.DrawString("5", drawFont, Brushes.Black, 150 - 2, 86 - 4)


                Dim point35R9c7 As New PointF(165, 88)
                Dim point35R10c7 As New PointF(185, 80)
                Dim point35R11c7 As New PointF(211 + TextBox201R.Text, 77)
                eGraphic.DrawString("6", drawFont, Brushes.Black, 180, 86 - 5)

                ' This row's left end moves with TextBox201R, while the corresponding row in the
                ' 40 layout starts at a fixed x = 145.
                Dim point35R7d7 As New PointF(145 - TextBox201R.Text, 77)
                Dim point35R8d7 As New PointF(170 - 5, 75)
                Dim point35R9d7 As New PointF(192 - 2, 77)
                eGraphic.DrawString("7", drawFont, Brushes.Black, 162, 75)

                '7
                Dim point35R7dx As New PointF(108 - TextBox201R.Text, 45)
                ' The three top curves overlap in x. The first ends at 155, the second spans 135
                ' to 180, and the third starts at 173, so together they form one uneven cap line
                ' across the groove.
                Dim point35R8dx As New PointF(140, 45)
                Dim point35R9dy As New PointF(155, 50)
                Dim point35R9ey As New PointF(135, 43)
                Dim point35R10dx As New PointF(165 - 2, 40)
                Dim point35R11dz As New PointF(185 - 5, 51)

                Dim point35R7ex7 As New PointF(173, 43)
                Dim point35R8ex7 As New PointF(200, 40)
                Dim point35R9fx7 As New PointF(235 - 2 + TextBox201R.Text, 43)


                ' The label 8-n sits at y = 55, between the row 7 curve and the top row.
                eGraphic.DrawString("8-n", drawFont, Brushes.Black, 169 - 9, 105 - 50)
                eGraphic.DrawString("-------", drawFont, Brushes.Black, 169 + 1 + TextBox201R.Text, 150 - 8 - (TextBox199R.Text * 3))
                eGraphic.DrawString("m m", drawFont, Brushes.Black, 190 + (TextBox201R.Text), 162 + 2)
                eGraphic.DrawString("m m", drawFont, Brushes.Black, 213 + 2 + (TextBox201R.Text), 150 - 8 - (TextBox199R.Text * 3))
                eGraphic.DrawString("-", drawFont, Brushes.Black, 169 - 4, 162 + 2)
                eGraphic.DrawString(TextBox215R.Text, drawFont, Brushes.Black, 150, 162 + 2)
                eGraphic.DrawString(TextBox201R.Text, drawFont, Brushes.Black, 180, 162 + 2)
                eGraphic.DrawString(TextBox199R.Text, drawFont, Brushes.Black, 200 + (TextBox201R.Text), 150 - 8 - (TextBox199R.Text * 3))

                Dim Curve3Points35R() As PointF = {point35R1, point35R2, point35R3}
                Dim Curve4Points35R() As PointF = {point35R4, point35R5, point35R6}
                Dim Curve5Points35R() As PointF = {point35R7, point35R8, point35R9}
                Dim Curve6Points35R() As PointF = {point35R13, point35R14, point35R15}
                Dim Curve7Points35R_6 As PointF() = {point35R107, point35R8b7, point35R9b7}
                Dim Curve7Points35R_7 As PointF() = {point35R9c7, point35R10c7, point35R11c7}

                Dim Curve7Points35R_8 As PointF() = {point35R7d7, point35R8d7, point35R9d7}

                '7
                Dim Curve7Points35R_9 As PointF() = {point35R7dx, point35R8dx, point35R9dy}
                Dim Curve7Points35R_10 As PointF() = {point35R9ey, point35R10dx, point35R11dz}
                Dim Curve7Points35R_11 As PointF() = {point35R7ex7, point35R8ex7, point35R9fx7}

                eGraphic.DrawCurve(Pens.Black, Curve3Points35R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve4Points35R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve5Points35R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve6Points35R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve7Points35R_6, tension)
                eGraphic.DrawCurve(Pens.Black, Curve7Points35R_7, tension)
                eGraphic.DrawCurve(Pens.Black, Curve7Points35R_8, tension)

                '7
                eGraphic.DrawCurve(Pens.Black, Curve7Points35R_9, tension)
                eGraphic.DrawCurve(Pens.Black, Curve7Points35R_10, tension)
                eGraphic.DrawCurve(Pens.Black, Curve7Points35R_11, tension)

                myPen.Dispose()
                drawFont.Dispose()
                eGraphic.Dispose()
            Catch ex As Exception
            End Try
        End If

        'PICTUREBOX 40

        If RadioButton3.Checked = True And ComboBox23R.Text = 40 Then
            ' For thickness 40 the plate top is at y = 30, the highest plate in this handler, and
            ' twelve curves are drawn. Rows 1–7 follow the 35 layout with small shifts. A curve
            ' labelled 8 rises from 121 − TextBox201R, and two more rows between y = 22 and y = 35
            ' form the top.
            Try
                Dim g As Image = PictureBox1.Image
                Dim eGraphic As Graphics = Graphics.FromImage(g)
                Dim myPen As Pen = New Pen(System.Drawing.Color.Black, 1)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)

                Dim point40R1 As New PointF(159 - TextBox201R.Text + TextBox199R.Text, 130)  '1.pkt.
                Dim point40R2 As New PointF(170, 128)
                Dim point40R3 As New PointF(181 + TextBox201R.Text - TextBox200R.Text, 130)
                eGraphic.DrawString("1", drawFont, Brushes.Black, 168 - 2, 130 - 1)

                Dim point40R4 As New PointF(152 - TextBox201R.Text + TextBox199R.Text, 115) ' 2.pkt.
                Dim point40R5 As New PointF(170, 112)
                Dim point40R6 As New PointF(188 + TextBox201R.Text - TextBox200R.Text, 115)
                eGraphic.DrawString("2", drawFont, Brushes.Black, 168 - 2, 114 - 0)

                Dim point40R7 As New PointF(140 - TextBox201R.Text + TextBox199R.Text, 95)
                Dim point40R8 As New PointF(160, 100)
                Dim point40R9 As New PointF(175, 110)
                eGraphic.DrawString("3", drawFont, Brushes.Black, 150 + 2, 102 - 2)

                Dim point40R13 As New PointF(160 - 0, 100)
                Dim point40R14 As New PointF(180, 95)
                Dim point40R15 As New PointF(199 + TextBox201R.Text, 96)
                eGraphic.DrawString("4", drawFont, Brushes.Black, 180, 102 - 2)


                Dim point40R107 As New PointF(130 - TextBox201R.Text, 75)
                Dim point40R8b7 As New PointF(155, 82)
                Dim point40R9b7 As New PointF(170, 95)
                eGraphic.DrawString("5", drawFont, Brushes.Black, 150 - 2, 86 - 4)


                Dim point40R9c7 As New PointF(165, 88)
                Dim point40R10c7 As New PointF(185, 80)
                Dim point40R11c7 As New PointF(209 + TextBox201R.Text, 77)
                eGraphic.DrawString("6", drawFont, Brushes.Black, 180, 86 - 6)

                ' Unlike the matching row in the 35 layout, all three points here are fixed, so
                ' this curve does not move when the gap changes.
                Dim point40R7d7 As New PointF(145, 77)
                Dim point40R8d7 As New PointF(165, 75)
                Dim point40R9d7 As New PointF(190, 77)
                eGraphic.DrawString("7", drawFont, Brushes.Black, 162, 75)

                '7
                Dim point40R7dx As New PointF(121 - TextBox201R.Text, 58)
                Dim point40R8dx As New PointF(145, 63)
                Dim point40R9dy As New PointF(165, 75)
                eGraphic.DrawString("8", drawFont, Brushes.Black, 150 - 2 - 8, 86 - 3 - 20)


                ' Second-highest row: a left curve from 105 − TextBox201R, a middle one through
                ' (153, 25), and a right one reaching 235 + TextBox201R.
                Dim point40R7dxd As New PointF(105 - TextBox201R.Text, 30)
                Dim point40R8dxd As New PointF(125, 30)
                Dim point40R9dyd As New PointF(140, 35)

                Dim point40R9ey As New PointF(120, 30)
                Dim point40R10dx As New PointF(153, 25)
                Dim point40R11dz As New PointF(170, 35)

                Dim point40R7ex As New PointF(195, 35)
                Dim point40R8ex As New PointF(215, 28)
                Dim point40R9fx As New PointF(235 + TextBox201R.Text, 30)

                '8

                Dim point40R10ew As New PointF(150 - 0, 26)
                Dim point40R11ex As New PointF(185, 22)
                Dim point40R12ex As New PointF(215, 27)

                eGraphic.DrawString("9-n", drawFont, Brushes.Black, 169 - 9, 107 - 57)
                ' The label 9-n sits at y = 50. The leader starts at 171 + TextBox201R, one pixel
                ' right of the other blocks.
                eGraphic.DrawString("-------", drawFont, Brushes.Black, 169 + 2 + TextBox201R.Text, 150 - 8 - (TextBox199R.Text * 3))
                eGraphic.DrawString("m m", drawFont, Brushes.Black, 190 + (TextBox201R.Text), 162 + 2)
                eGraphic.DrawString("m m", drawFont, Brushes.Black, 213 + 2 + (TextBox201R.Text), 150 - 8 - (TextBox199R.Text * 3))
                eGraphic.DrawString("-", drawFont, Brushes.Black, 169 - 4, 162 + 2)
                eGraphic.DrawString(TextBox215R.Text, drawFont, Brushes.Black, 150, 162 + 2)
                eGraphic.DrawString(TextBox201R.Text, drawFont, Brushes.Black, 180, 162 + 2)
                eGraphic.DrawString(TextBox199R.Text, drawFont, Brushes.Black, 200 + (TextBox201R.Text), 150 - 8 - (TextBox199R.Text * 3))

                Dim Curve3Points40R() As PointF = {point40R1, point40R2, point40R3}
                Dim Curve4Points40R() As PointF = {point40R4, point40R5, point40R6}
                Dim Curve5Points40R() As PointF = {point40R7, point40R8, point40R9}
                Dim Curve6Points40R() As PointF = {point40R13, point40R14, point40R15}
                Dim Curve7Points40R_6 As PointF() = {point40R107, point40R8b7, point40R9b7}
                Dim Curve7Points40R_7 As PointF() = {point40R9c7, point40R10c7, point40R11c7}

                Dim Curve7Points40R_8 As PointF() = {point40R7d7, point40R8d7, point40R9d7}

                '7
                Dim Curve7Points40R_9 As PointF() = {point40R7dx, point40R8dx, point40R9dy}

                ' The second-highest row's three curves are drawn after the row 8 curve, and the
                ' cap curve is drawn last.
                Dim Curve7Points40R_9d As PointF() = {point40R7dxd, point40R8dxd, point40R9dyd}
                Dim Curve7Points40R_10 As PointF() = {point40R9ey, point40R10dx, point40R11dz}
                Dim Curve7Points40R_11 As PointF() = {point40R7ex, point40R8ex, point40R9fx}
                Dim Curve7Points40R_12 As PointF() = {point40R10ew, point40R11ex, point40R12ex}

                eGraphic.DrawCurve(Pens.Black, Curve3Points40R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve4Points40R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve5Points40R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve6Points40R, tension)
                eGraphic.DrawCurve(Pens.Black, Curve7Points40R_6, tension)
                eGraphic.DrawCurve(Pens.Black, Curve7Points40R_7, tension)
                eGraphic.DrawCurve(Pens.Black, Curve7Points40R_8, tension)

                '7
                eGraphic.DrawCurve(Pens.Black, Curve7Points40R_9, tension)

                eGraphic.DrawCurve(Pens.Black, Curve7Points40R_9d, tension)
                eGraphic.DrawCurve(Pens.Black, Curve7Points40R_10, tension)
                eGraphic.DrawCurve(Pens.Black, Curve7Points40R_11, tension)
                eGraphic.DrawCurve(Pens.Black, Curve7Points40R_12, tension)

                myPen.Dispose()
                drawFont.Dispose()
                eGraphic.Dispose()
            Catch ex As Exception
            End Try
        End If

    End Sub
End Class
