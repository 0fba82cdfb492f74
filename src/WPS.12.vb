' Handles a click on Vfog3 by drawing a line outline into PictureBox1, with gap sizes taken from
' TextBox199R to TextBox203R. Depending on whether ComboBox25R reads 6, 4 or 3, it then adds
' spline curves and dimension text over that outline. Only the outline block creates the bitmap.
' Every later block reopens PictureBox1.Image with Graphics.FromImage, so they rely on it running
' first, or on an image already being there. RadioButton5 gates the outline and curve blocks,
' while CheckBox7 and CheckBox3 add small "1", "2" and "-n" labels. ResetPictureBox always runs at
' the end, whatever was drawn, and ActivateAllTurnButtons follows when RadioButton5 is checked.
Imports System.Drawing.Text
Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    Private Sub Vfog3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vfog3.Click
        If RadioButton5.Checked = True And Vfog3.Created = True Then
            Dim objGraphic As Graphics = Nothing
            Dim objPen As Pen = Nothing
            Try
                ' RadioButton7 is selected last, so the focus ends on it.
                RadioButton6.Select()
                RadioButton7.Select()

                GroupBox4.Show()

                ' Clearing the image makes the If below always true, so each click starts from a
                ' blank bitmap and drops the previous drawing.
                Me.PictureBox1.Image = Nothing
                If PictureBox1.Image Is Nothing Then
                    ' The bitmap takes the control's current size, but all coordinates are fixed
                    ' pixels. If the PictureBox is narrower than 291 or shorter than 161 pixels,
                    ' the right face at x 290 or the ticks down to y 160 are clipped.
                    Dim bmp As New Bitmap(PictureBox1.Width, PictureBox1.Height)
                    Dim objImageRoad As Image
                    PictureBox1.Image = bmp
                    objImageRoad = PictureBox1.Image
                    objGraphic = Graphics.FromImage(objImageRoad)
                    ' Text values become numbers by late binding, so non-numeric text throws and
                    ' the Catch reports it, leaving the outline half drawn. Widths are scaled by
                    ' 3/2 on each side of x 170 and depths by 3. For example, TextBox201R = 2 puts the
                    ' gap faces at x 167 and 173, and TextBox199R = 4 puts the top of the left
                    ' face at y 138.
                    objPen = New Pen(Color.Black, 1)

                    'droite superieur gauche horizontal
                    objGraphic.DrawLine(objPen, 45, 120, CSng(170 - TextBox202R.Text * 1 / 2 - TextBox201R.Text), 120)
                    'droite superieur droite horizontal
                    objGraphic.DrawLine(objPen, 45, 150, CSng(170 - TextBox201R.Text * 3 / 2), 150)

                    'droite superieur gauche vertical
                    objGraphic.DrawLine(objPen, 45, 120, 45, 150)

                    'droite de liaison gauche
                    objGraphic.DrawLine(objPen, CSng(170 - TextBox202R.Text * 1 / 2 - TextBox201R.Text), 120, CSng(170 - TextBox201R.Text * 3 / 2), CSng(150 - TextBox199R.Text * 3))

                    'droite de liaison droite vertical
                    objGraphic.DrawLine(objPen, CSng(170 - TextBox201R.Text * 3 / 2), 150, CSng(170 - TextBox201R.Text * 3 / 2), CSng(150 - TextBox199R.Text * 3))

                    'droite de liaison droite
                    objGraphic.DrawLine(objPen, CSng(170 + TextBox201R.Text * 3 / 2), 150, CSng(170 + TextBox201R.Text * 3 / 2), CSng(150 - TextBox200R.Text * 3))

                    'droite superieur doite
                    objGraphic.DrawLine(objPen, CSng(170 + TextBox203R.Text * 1 / 2 + TextBox201R.Text), 120, 290, 120)

                    ' This is the lower right horizontal at y 150, starting at the right gap face
                    ' and mirroring the left one.
                    objGraphic.DrawLine(objPen, CSng(170 + TextBox201R.Text * 3 / 2), 150, 290, 150)

                    'droite doite vertical
                    objGraphic.DrawLine(objPen, 290, 120, 290, 150)

                    'droite superieur doite
                    objGraphic.DrawLine(objPen, CSng(170 + TextBox203R.Text * 1 / 2 + TextBox201R.Text), 120, CSng(170 + TextBox201R.Text * 3 / 2), CSng(150 - TextBox200R.Text * 3))

                    'droite de liaison centrale droit vertical
                    objGraphic.DrawLine(objPen, CSng(170 + TextBox201R.Text * 3 / 2), 150, CSng(170 + TextBox201R.Text * 3 / 2), 160)

                    ' This is the left tick down to y 160, mirroring the right tick just drawn, so
                    ' both gap faces extend below the outline.
                    objGraphic.DrawLine(objPen, CSng(170 - TextBox201R.Text * 3 / 2), 150, CSng(170 - TextBox201R.Text * 3 / 2), 160)

                    objPen.Dispose()
                End If
            Catch exp As Exception
                ' Finally still disposes the pen and graphics. The bitmap stays assigned, so later
                ' blocks draw onto the partial outline.
                System.Windows.Forms.MessageBox.Show(exp.Message)
            Finally
                ' This runs whether drawing succeeded or threw.
                If objPen IsNot Nothing Then objPen.Dispose()
                If objGraphic IsNot Nothing Then objGraphic.Dispose()
            End Try
        End If

        ' Draws onto the bitmap made above, so it must follow the outline. The comparison reads
        ' ComboBox25R.Text with Val, so empty or non-numeric text counts as 0 and draws nothing
        ' here.
        If RadioButton5.Checked = True AndAlso Val(ComboBox25R.Text) = 6 Then
            ' The empty Catch ends only this block on any error, such as non-numeric text or a
            ' missing image, and execution moves on to the next block.
            Try
                Dim objImageRoad As Image = PictureBox1.Image
                Dim objGraphic As Graphics = Graphics.FromImage(objImageRoad)
                Dim objPen As New Pen(Color.Black, 1)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)



                ' For TextBox201R = 2, TextBox199R = 4 and TextBox200R = 3, p1 is (164, 135) and
                ' p3 is (176, 135). p4 is (157, 120), while p6 is (185, 120), which ignores
                ' TextBox200R. Integer-plus-text operands are added as numbers, not joined as
                ' strings.
                Dim p1 As New PointF(162 - TextBox201R.Text + TextBox199R.Text, 135) : Dim p2 As New PointF(169, 133) : Dim p3 As New PointF(177 + TextBox201R.Text - TextBox200R.Text, 135)
                Dim p4 As New PointF(155 - TextBox201R.Text + TextBox199R.Text, 120) : Dim p5 As New PointF(168, 118) : Dim p6 As New PointF(183 + TextBox201R.Text, 120)


                'texte cote dessus
                objGraphic.DrawString("-------", drawFont, Brushes.Black, 170 + TextBox201R.Text, 142 - TextBox200R.Text * 3)
                objGraphic.DrawString("m m", drawFont, Brushes.Black, 190 + TextBox201R.Text, 164)
                objGraphic.DrawString("m m", drawFont, Brushes.Black, 218 + TextBox201R.Text, 142 - TextBox200R.Text * 3)
                objGraphic.DrawString("-", drawFont, Brushes.Black, 165, 164)
                ' The bottom row reads TextBox215R text at x 150, a dash at 165, TextBox201R text
                ' at 180, and "m m" shifted right by TextBox201R.
                objGraphic.DrawString(TextBox215R.Text, drawFont, Brushes.Black, 150, 164)
                objGraphic.DrawString(TextBox201R.Text, drawFont, Brushes.Black, 180, 164)
                ' The TextBox200R value is placed between the dashes and the second "m m", at the
                ' same height, so this label moves with the right face depth.
                objGraphic.DrawString(TextBox200R.Text, drawFont, Brushes.Black, 200 + TextBox201R.Text, 142 - TextBox200R.Text * 3)

                Dim pt1() As PointF = {p1, p2, p3}
                Dim pt2() As PointF = {p4, p5, p6}
                ' DrawCurve passes a cardinal spline through all three points, using the tension
                ' field for its bend. The first array gives the lower arc near y 135, and the
                ' second gives the upper arc near y 120.
                objGraphic.DrawCurve(Pens.Black, pt1, tension)
                objGraphic.DrawCurve(Pens.Black, pt2, tension)
                objPen.Dispose()
                drawFont.Dispose()
                objGraphic.Dispose()

            Catch exp As Exception
            End Try
        End If
        ' Unlike the curve blocks, this one has no Try, so an exception from Graphics.FromImage,
        ' such as when PictureBox1.Image is Nothing, is not caught in this method.
        If CheckBox7.Checked = True AndAlso Val(ComboBox25R.Text) = 6 Then
            Dim objImageRoad As Image = PictureBox1.Image
            Dim objGraphic As Graphics = Graphics.FromImage(objImageRoad)
            Dim objPen As New Pen(Color.Black, 1)
            Dim drawFont As New Font("Microsoft Sans Serif", 8)
            ' The label positions are fixed and do not follow the gap width, unlike the curves.
            objGraphic.DrawString("1", drawFont, Brushes.Black, 166, 136)
            objGraphic.DrawString("2", drawFont, Brushes.Black, 163, 120)
            objPen.Dispose()
            drawFont.Dispose()
            objGraphic.Dispose()
        End If
        If CheckBox3.Checked = True AndAlso Val(ComboBox25R.Text) = 6 Then
            Try
                Dim objImageRoad As Image = PictureBox1.Image
                Dim objGraphic As Graphics = Graphics.FromImage(objImageRoad)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)


                ' "-n" is placed at the peak of the upper arc, next to the position used for "2".
                objGraphic.DrawString("-n", drawFont, Brushes.Black, 168, 120)
                drawFont.Dispose()
                objGraphic.Dispose()

            Catch exp As Exception
            End Try
        End If


        ' The value 4 draws only the upper arc, with the same dimension text as 6.
        If RadioButton5.Checked = True AndAlso Val(ComboBox25R.Text) = 4 Then
            Try
                Dim objImageRoad As Image = PictureBox1.Image
                Dim objGraphic As Graphics = Graphics.FromImage(objImageRoad)
                Dim objPen As New Pen(Color.Black, 1)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)

                ' With TextBox201R = 2, TextBox199R = 4 and TextBox200R = 3, the arc runs from
                ' (158, 120) through (169, 118) to (182, 120). Its start is one pixel right of the
                ' value-6 upper arc.
                Dim p1 As New PointF(156 - TextBox201R.Text + TextBox199R.Text, 120) : Dim p2 As New PointF(169, 118) : Dim p3 As New PointF(183 + TextBox201R.Text - TextBox200R.Text, 120)
                'texte cote dessus
                objGraphic.DrawString("-------", drawFont, Brushes.Black, 170 + TextBox201R.Text, 142 - TextBox200R.Text * 3)
                objGraphic.DrawString("m m", drawFont, Brushes.Black, 190 + TextBox201R.Text, 164)
                objGraphic.DrawString("m m", drawFont, Brushes.Black, 218 + TextBox201R.Text, 142 - TextBox200R.Text * 3)
                objGraphic.DrawString("-", drawFont, Brushes.Black, 165, 164)
                objGraphic.DrawString(TextBox215R.Text, drawFont, Brushes.Black, 150, 164)
                objGraphic.DrawString(TextBox201R.Text, drawFont, Brushes.Black, 180, 164)
                objGraphic.DrawString(TextBox200R.Text, drawFont, Brushes.Black, 200 + TextBox201R.Text, 142 - TextBox200R.Text * 3)

                Dim pt2() As PointF = {p1, p2, p3}
                objGraphic.DrawCurve(Pens.Black, pt2, tension)

                objPen.Dispose()
                drawFont.Dispose()
                objGraphic.Dispose()
            Catch exp As Exception
            End Try
        End If
        ' There is no Try here either, and only the single "1" label is drawn.
        If CheckBox7.Checked = True AndAlso Val(ComboBox25R.Text) = 4 Then
            Dim objImageRoad As Image = PictureBox1.Image
            Dim objGraphic As Graphics = Graphics.FromImage(objImageRoad)
            Dim objPen As New Pen(Color.Black, 1)
            Dim drawFont As New Font("Microsoft Sans Serif", 8)
            objGraphic.DrawString("1", drawFont, Brushes.Black, 162, 122)
            objPen.Dispose()
            drawFont.Dispose()
            objGraphic.Dispose()
        End If

        ' "-n" is placed one pixel left of the value-6 position and lower, at y 122.
        If CheckBox3.Checked = True AndAlso Val(ComboBox25R.Text) = 4 Then
            Try
                Dim objImageRoad As Image = PictureBox1.Image
                Dim objGraphic As Graphics = Graphics.FromImage(objImageRoad)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)
                objGraphic.DrawString("-n", drawFont, Brushes.Black, 167, 122)
                drawFont.Dispose()
                objGraphic.Dispose()
            Catch exp As Exception
            End Try
        End If


        ' The value 3 draws three arcs and no text. The font is created and disposed without being
        ' used.
        If RadioButton5.Checked = True AndAlso Val(ComboBox25R.Text) = 3 Then
            Try
                Dim objImageRoad As Image = PictureBox1.Image
                Dim objGraphic As Graphics = Graphics.FromImage(objImageRoad)
                Dim objPen As New Pen(Color.Black, 1)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)

                Dim p1 As New PointF(156 - TextBox201R.Text + TextBox199R.Text, 120) : Dim p2 As New PointF(169, 118) : Dim p3 As New PointF(183 + TextBox201R.Text - TextBox200R.Text, 120)
                Dim pt2() As PointF = {p1, p2, p3}
                objGraphic.DrawCurve(Pens.Black, pt2, tension)

                ' These two arcs use fixed points only, running from the top corners (156, 120)
                ' and (184, 120) down to y 150, so they do not follow the text boxes.
                Dim p4 As New PointF(156, 120) : Dim p5 As New PointF(160, 133) : Dim p6 As New PointF(169, 150)
                Dim pt3() As PointF = {p4, p5, p6}
                objGraphic.DrawCurve(Pens.Black, pt3, tension)

                Dim p7 As New PointF(184, 120) : Dim p8 As New PointF(180, 133) : Dim p9 As New PointF(172, 150)
                Dim pt4() As PointF = {p7, p8, p9}
                objGraphic.DrawCurve(Pens.Black, pt4, tension)

                objPen.Dispose()
                drawFont.Dispose()
                objGraphic.Dispose()
            Catch exp As Exception
            End Try
        End If
        ' The value 3 has no CheckBox3 branch, so "-n" is never drawn for it.
        If CheckBox7.Checked = True AndAlso Val(ComboBox25R.Text) = 3 Then
            Dim objImageRoad As Image = PictureBox1.Image
            Dim objGraphic As Graphics = Graphics.FromImage(objImageRoad)
            Dim objPen As New Pen(Color.Black, 1)
            Dim drawFont As New Font("Microsoft Sans Serif", 8)
            objGraphic.DrawString("1", drawFont, Brushes.Black, 166, 122)
            objPen.Dispose()
            drawFont.Dispose()
            objGraphic.Dispose()
        End If


        ' This is called on every click, after all drawing blocks, whichever of them ran.
        ResetPictureBox(PictureBox1)

        ' ActivateAllTurnButtons runs only when RadioButton5 is checked, the same condition that
        ' gated the outline and curves.
        If RadioButton5.Checked = True Then
            ActivateAllTurnButtons()

        End If

    End Sub
End Class
