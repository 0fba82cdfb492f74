' Draws an outline sketch and its annotations onto a bitmap in PictureBox1 when Vfog2 is clicked.
' Sizes come from the form's R-suffixed text boxes and ComboBox24R. The first block builds a new
' bitmap and draws the outline when RadioButton4 is checked. After it, blocks chosen by the
' ComboBox24R value (15, 12, 10, 8 or 7) and by CheckBox7, CheckBox3 and RadioButton4 add curves,
' numbered labels and measurement text. Each of these blocks opens its own Graphics on
' PictureBox1.Image, so all of them rely on the image that the outline block leaves there. The
' curve blocks also use the form's tension value.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Windows.Forms.Form
Imports System.Xml.XPath
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.Windows.Forms.PageSetupDialog
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Partial Public Class WPS
    Inherits Form

    ''' <summary>
    ''' If the outline block fails, Exit Sub ends the whole handler, so no annotation block draws
    ''' over a half-made bitmap. Failures in the curve blocks and the '-n' blocks are caught one
    ''' block at a time, and the handler goes on.
    ''' </summary>
    Private Sub Vfog2_Click(sender As Object, e As EventArgs) Handles Vfog2.Click 'Ανώτατο όριο πύλης
        Dim centerX As Single
        Dim centerY As Single
        Dim height As Single
        Dim width As Single
        Dim centery2 As Single
        Dim height2 As Single
        Dim width3 As Single
        Dim height3 As Single
        Dim width33 As Single
        Dim pen1 As Pen

        ' If RadioButton4 is clear, no new bitmap is made. The annotation blocks below then draw
        ' over whatever image the box already holds.
        If RadioButton4.Checked = True And Vfog2.Created = True Then
            ' Text fields are turned into numbers by implicit conversion using the current
            ' culture. Non-numeric text throws, the Catch below shows the message and leaves the
            ' handler, and the outline stays part-drawn.
            Try
                ' Focus goes to RadioButton6 and then to RadioButton7, and GroupBox4 is shown
                ' before any text is parsed. These changes remain even if parsing fails later.
                RadioButton6.Select() 'Wire dimension 
                RadioButton7.Select()
                GroupBox4.Show()

                ' The old image is detached from the box before it is disposed, so the control
                ' never keeps a reference to a disposed bitmap.
                Dim oldImage As Image = PictureBox1.Image
                PictureBox1.Image = Nothing
                If oldImage IsNot Nothing Then oldImage.Dispose()
                If PictureBox1.Image Is Nothing Then
                    ' The bitmap takes the control's current size. The outline uses fixed
                    ' coordinates up to x = 290 and y = 160, and a smaller bitmap clips anything
                    ' beyond its edges.
                    Dim bmp As New Bitmap(PictureBox1.Width, PictureBox1.Height)
                    PictureBox1.Image = bmp

                    'Create Graphics object for drawing
                    Dim g As Graphics
                    Dim divider As Double = 2 * Math.PI / 3
                    Dim tr As Double = Math.Tan(divider)
                    ' Degrees become radians with 3.14 used for pi, so 45 in TextBox203R gives 45
                    ' * 3.14 / 180 = 0.785. Below, angle and angle2 are each multiplied by 50 and
                    ' used as pixel offsets.
                    Dim angle As Single = CSng(TextBox203R.Text * 3.14 / 180) 'Radian
                    Dim tans As Single = CSng(Math.Tan(angle) * ComboBox24R.Text) 'degree*3.14/180
                    Dim angle2 As Single = CSng(TextBox202R.Text * 3.14 / 180) 'Radian
                    Dim tans2 As Single = CSng(Math.Tan(angle2) * ComboBox24R.Text) 'degree*3.14/180

                    Dim i As Image = PictureBox1.Image
                    g = System.Drawing.Graphics.FromImage(i)
                    pen1 = New Pen(Color.Black, 1.0F)

                    ' The variable names do not match their roles. Each DrawLine takes x1, y1, x2,
                    ' y2 in that order, whatever the variables are called. The frame is fixed: the
                    ' left part starts at x = 45, the right part ends at x = 290, the top edge is
                    ' at y = 105 and the bottom edge at y = 150. The gap is centred on x = 170,
                    ' with a half-width of 1.5 pixels per unit of TextBox201R. For TextBox201R = 2
                    ' the gap edges sit at x = 167 and x = 173.
                    centerX = 45
                    centerY = 105 'linecenter(case arrear)
                    ' The left top edge stops angle2 * 50 short of the gap and is moved back
                    ' toward it by TextBox199R. With TextBox201R = 2, TextBox202R = 30 and
                    ' TextBox199R = 5 the end point is 170 - 3 - 0.523 * 50 + 5 = 145.8.
                    width = CSng(170 - TextBox201R.Text * 1.5 - angle2 * 50 + TextBox199R.Text)
                    height = 105 'lineedge(case arrear)
                    g.DrawLine(pen1, centerX, centerY, width, height) '1

                    ' The bottom edge runs right up to the left gap edge, with no angle offset.
                    centerX = 45
                    centerY = 150 'lineedge(case arrear)
                    width = CSng(170 - TextBox201R.Text * 1.5)
                    height = 150 'linecenter(case arrear)
                    g.DrawLine(pen1, centerX, centerY, width, height) '1

                    ' This vertical line at x = 45 closes the left part between the top and bottom
                    ' edges.
                    centerX = 45
                    centerY = 105 'linecenter(case arrear)
                    height = 150 'lineedge(case arrear)
                    g.DrawLine(pen1, centerX, centerY, centerX, height) '2


                    ' This slanted left face runs from the end of the top edge down to the left
                    ' gap edge at height 150 - 3 * TextBox199R. TextBox199R is drawn at 3 pixels
                    ' per unit, so 5 gives y = 135.
                    width = CSng(170 - TextBox201R.Text * 1.5 - angle2 * 50 + TextBox199R.Text)
                    centerY = 105 'linecenter(case arrear)
                    height = CSng(170 - TextBox201R.Text * 1.5)
                    centery2 = CSng(150 - TextBox199R.Text * 3)
                    g.DrawLine(pen1, width, centerY, height, centery2) '2

                    height = CSng(170 - TextBox201R.Text * 1.5)
                    centerY = 150 'lineedge(case arrear)
                    width = CSng(170 - TextBox201R.Text * 1.5)
                    centerX = CSng(150 - TextBox199R.Text * 3)
                    ' This vertical left gap face runs from the bottom edge up to the foot of the
                    ' slanted face, so the two lines meet at the same point.
                    g.DrawLine(pen1, height, centerY, width, centerX) '3

                    ' The right gap face mirrors the left one about x = 170. Its height comes from
                    ' TextBox200R at 3 pixels per unit.
                    height = CSng(170 + TextBox201R.Text * 1.5)
                    centerY = 150 'lineedge(case arrear)
                    width = CSng(170 + TextBox201R.Text * 1.5)
                    height2 = CSng(150 - TextBox200R.Text * 3)
                    g.DrawLine(pen1, height, centerY, width, height2) '5

                    ' The right top edge starts at 170 + 1.5 * TextBox201R + angle * 50 -
                    ' TextBox200R and runs to x = 290. With TextBox201R = 2, TextBox203R = 45 and
                    ' TextBox200R = 2 the start is 170 + 3 + 39.25 - 2 = 210.25.
                    width = CSng(170 + TextBox201R.Text * 1.5 + angle * 50 - TextBox200R.Text)
                    centerY = 105 ' linecenter(case arrear)
                    height = 290 ' linecenter(case arrear)
                    width3 = 105 ' linecenter(case arrear)
                    g.DrawLine(pen1, width, centerY, height, width3) '4

                    ' The right bottom edge starts at the right gap edge, with no angle offset,
                    ' mirroring the left bottom edge.
                    width = CSng(170 + TextBox201R.Text * 1.5)
                    centery2 = 150 ' lineedge(case arrear)
                    height3 = CSng(290)
                    width33 = CSng(150)
                    g.DrawLine(pen1, width, centery2, height3, width33) '5

                    ' This vertical line at x = 290 closes the right part between y = 105 and y =
                    ' 150.
                    height = 290 ' linecenter
                    centerY = 105 ' linecenter
                    width = 290 ' lineedge
                    centerX = 150 ' lineedge
                    g.DrawLine(pen1, height, centerY, width, centerX) '8

                    ' This slanted right face runs from the start of the right top edge down to
                    ' the top of the right gap face, so the lines share their end points.
                    width = CSng(170 + TextBox201R.Text * 1.5 + angle * 50 - TextBox200R.Text)
                    centerY = 105 ' linecenter
                    centerX = CSng(170 + TextBox201R.Text * 1.5)
                    centery2 = CSng(150 - TextBox200R.Text * 3)
                    g.DrawLine(pen1, width, centerY, centerX, centery2) '9

                    ' Short ticks from y = 150 to y = 160 below each gap edge mark the gap width.
                    ' The measurement text in the annotation blocks is placed under them at y =
                    ' 164.
                    centerX = CSng(170 + TextBox201R.Text * 1.5)
                    centerY = 150 'lineedge(case arrear)
                    width = CSng(170 + TextBox201R.Text * 1.5)
                    height = 160 ' linecenter(case arrear)
                    g.DrawLine(pen1, centerX, centerY, width, height) '10

                    centerX = CSng(170 - TextBox201R.Text * 1.5)
                    centerY = 150 'lineedge(case arrear)
                    width = CSng(170 - TextBox201R.Text * 1.5)
                    height = 160 ' linecenter(case arrear)
                    g.DrawLine(pen1, centerX, centerY, width, height)

                    pen1.Dispose()
                    g.Dispose()


                End If
            Catch ex As Exception
                ' The message is shown, and Exit Sub skips every annotation block and the closing
                ' calls. The part-drawn bitmap stays in the box.
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
        End If

        ' There is no Try here and no RadioButton4 check. Non-numeric ComboBox24R text ends the
        ' handler before any size block. If PictureBox1 holds no image, Graphics.FromImage throws
        ' out of the handler.
        If Not IsNumeric(ComboBox24R.Text) Then Exit Sub
        ' And evaluates both sides, so CDbl runs even when the check box is clear, and the
        ' IsNumeric guard above keeps it from throwing. The values 15, 12, 10, 8 and 7 are all
        ' different, so one click draws at most one size's set of blocks. Text such as 15.0 also
        ' matches 15.
        If CheckBox7.Checked = True And CDbl(ComboBox24R.Text) = 15 Then
            ' Labels 1 to 6 sit at fixed pixel positions, one for each curve drawn in the
            ' RadioButton4 block for this size. Unlike the curve end points, they do not move when
            ' the text-box values change.
            Dim im As Image = PictureBox1.Image
            Dim g As Graphics = Graphics.FromImage(im)

            pen1 = New Pen(Color.Black, 1.0F)
            ' Each block creates its own 8-point font instead of sharing one.
            Dim drawFont As New Font("Microsoft Sans Serif", 8)
            g.DrawString("1", drawFont, Brushes.Black, 166, 134)                        'avolum1
            g.DrawString("2", drawFont, Brushes.Black, 158, 119)
            g.DrawString("3", drawFont, Brushes.Black, 172, 118)                        'avolum2
            g.DrawString("4", drawFont, Brushes.Black, 152, 104)                        'avolum2
            g.DrawString("5", drawFont, Brushes.Black, 178, 105)                        'avolum2
            g.DrawString("6", drawFont, Brushes.Black, 165, 95)        'avolum1
            pen1.Dispose()
            drawFont.Dispose()
            g.Dispose()
        End If
        ' For each size, '-n' is drawn at a fixed point. Any failure here is caught and ignored,
        ' and the handler continues with the next block.
        If CheckBox3.Checked = True And CDbl(ComboBox24R.Text) = 15 Then
            Try
                Dim im As Image = PictureBox1.Image
                Dim g As Graphics = Graphics.FromImage(im)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)
                g.DrawString("-n", drawFont, Brushes.Black, 180, 90) 'avolumM
                g.Dispose()
            Catch ex As Exception
            End Try
        End If

        ' Six curves of three points each are stacked from about y = 135 up to y = 98 in the gap
        ' region, followed by measurement text. On the left, the curve ends move out by 1 pixel
        ' per unit of TextBox201R and back in by TextBox199R. On the right, they move out by
        ' TextBox201R and back in by TextBox200R.
        If RadioButton4.Checked = True And CDbl(ComboBox24R.Text) = 15 Then
            Try
                Dim im As Image = PictureBox1.Image
                Dim g As Graphics = Graphics.FromImage(im)
                pen1 = New Pen(Color.Black, 1.0F)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)

                ' Example with TextBox201R = 4, TextBox199R = 2 and TextBox200R = 2: p1 = (158,
                ' 135), p2 = (170, 132) and p3 = (181, 135). Each String operand is converted to
                ' Double before the arithmetic.
                Dim p1 As New PointF(CSng(160 - TextBox201R.Text + TextBox199R.Text), 135)
                Dim p2 As New PointF(170, 132)
                Dim p3 As New PointF(CSng(179 + TextBox201R.Text - TextBox200R.Text), 135)

                Dim p11 As New PointF(CSng(152 - TextBox201R.Text + TextBox199R.Text), 118)
                Dim p22 As New PointF(165, 121)
                Dim p33 As New PointF(CSng(174), 132)


                Dim p111 As New PointF(CSng(162), 119)
                Dim p222 As New PointF(178, 116)
                Dim p333 As New PointF(CSng(188 + TextBox201R.Text), 118)

                Dim s1 As New PointF(CSng(145 - TextBox201R.Text), 105)
                Dim s2 As New PointF(158, 105)
                Dim s3 As New PointF(CSng(172), 115)

                Dim s11 As New PointF(165, 109)
                Dim s22 As New PointF(180, 103)
                Dim s33 As New PointF(CSng(195 + TextBox201R.Text), 105)

                Dim s111 As New PointF(150, 104)
                Dim s222 As New PointF(168, 98)
                Dim s333 As New PointF(187, 103)

                ' The measurement text moves 1 pixel per unit of TextBox201R, while the outline's
                ' gap edges move 1.5, so text and edges drift apart as the value grows. With
                ' TextBox200R = 2, the '-------' and the TextBox200R value sit at y = 142 - 6 =
                ' 136. That is 8 pixels above the top of the right gap face at 150 - 6 = 144.
                g.DrawString("-------", drawFont, Brushes.Black, CSng(170 + TextBox201R.Text), CSng(142 - TextBox200R.Text * 3))
                g.DrawString("m m", drawFont, Brushes.Black, CSng(190 + TextBox201R.Text), 164)
                g.DrawString("m m", drawFont, Brushes.Black, CSng(218 + TextBox201R.Text), CSng(142 - TextBox200R.Text * 3))
                g.DrawString("-", drawFont, Brushes.Black, 165, 164)                        'avolum2
                ' From left to right, the bottom row shows TextBox215R at x = 150, '-' at 165,
                ' TextBox201R at 180 and 'm m' at 190 + TextBox201R, all at y = 164 below the gap
                ' ticks.
                g.DrawString(TextBox215R.Text, drawFont, Brushes.Black, 150, 164)
                g.DrawString(TextBox201R.Text, drawFont, Brushes.Black, 180, 164)                        'avolum2
                g.DrawString(TextBox200R.Text, drawFont, Brushes.Black, CSng(200 + TextBox201R.Text), CSng(142 - TextBox200R.Text * 3))

                Dim pointList As PointF()
                ' New PointF(2) declares an upper bound of 2, so each array holds exactly three
                ' points.
                pointList = New PointF(2) {}
                pointList(0) = p1
                pointList(1) = p2
                pointList(2) = p3
                Dim points As PointF() = pointList

                Dim pointList2 As PointF()
                pointList2 = New PointF(2) {}
                pointList2(0) = p11
                pointList2(1) = p22
                pointList2(2) = p33
                Dim points2 As PointF() = pointList2

                Dim pointList3 As PointF()
                pointList3 = New PointF(2) {}
                pointList3(0) = p111
                pointList3(1) = p222
                pointList3(2) = p333
                Dim points3 As PointF() = pointList3

                Dim pointList4 As PointF()
                pointList4 = New PointF(2) {}
                pointList4(0) = s1
                pointList4(1) = s2
                pointList4(2) = s3
                Dim points4 As PointF() = pointList4

                Dim pointList5 As PointF()
                pointList5 = New PointF(2) {}
                pointList5(0) = s11
                pointList5(1) = s22
                pointList5(2) = s33
                Dim points5 As PointF() = pointList5

                Dim pointList6 As PointF()
                pointList6 = New PointF(2) {}
                pointList6(0) = s111
                pointList6(1) = s222
                pointList6(2) = s333
                Dim points6 As PointF() = pointList6

                ' Each three-point array produces one cardinal spline that passes through all
                ' three points. The form's tension value sets how tightly the curve bends between
                ' them.
                g.DrawCurve(Pens.Black, points, tension)
                g.DrawCurve(Pens.Black, points2, tension)
                g.DrawCurve(Pens.Black, points3, tension)
                g.DrawCurve(Pens.Black, points4, tension)
                g.DrawCurve(Pens.Black, points5, tension)
                g.DrawCurve(Pens.Black, points6, tension)
                pen1.Dispose()
                g.Dispose()
            Catch ex As Exception
            End Try
        End If

        ' Size 12 uses the same layout as size 15 but with five curves. Here the right end of the
        ' lowest curve ignores TextBox200R, and some second-row points differ by a few pixels.
        If RadioButton4.Checked = True And CDbl(ComboBox24R.Text) = 12 Then
            Try
                Dim im As Image = PictureBox1.Image
                Dim g As Graphics = Graphics.FromImage(im)
                pen1 = New Pen(Color.Black, 1.0F)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)
                ' Example with TextBox201R = 4 and TextBox199R = 2: p1 = (159, 135) and p3 = (183,
                ' 135).
                Dim p1 As New PointF(CSng(161 - TextBox201R.Text + TextBox199R.Text), 135)
                Dim p2 As New PointF(170, 132)
                Dim p3 As New PointF(CSng(179 + TextBox201R.Text), 135)

                Dim p11 As New PointF(CSng(152 - TextBox201R.Text + TextBox199R.Text), 118)
                Dim p22 As New PointF(165, 121)
                Dim p33 As New PointF(CSng(174), 132)


                Dim p111 As New PointF(CSng(162), 119)
                Dim p222 As New PointF(178, 116)
                Dim p333 As New PointF(CSng(188 + TextBox201R.Text), 118)

                Dim s1 As New PointF(CSng(145 - TextBox201R.Text), 105)
                Dim s2 As New PointF(165, 105)
                Dim s3 As New PointF(CSng(175), 115)

                Dim s11 As New PointF(164, 104)
                Dim s22 As New PointF(180, 103)
                Dim s33 As New PointF(CSng(195 + TextBox201R.Text), 105)

                g.DrawString("-------", drawFont, Brushes.Black, CSng(170 + TextBox201R.Text), CSng(142 - TextBox200R.Text * 3))
                g.DrawString("m m", drawFont, Brushes.Black, CSng(190 + TextBox201R.Text), 164)
                g.DrawString("m m", drawFont, Brushes.Black, CSng(218 + TextBox201R.Text), CSng(142 - TextBox200R.Text * 3))
                g.DrawString("-", drawFont, Brushes.Black, 165, 164)                        'avolum2
                g.DrawString(TextBox215R.Text, drawFont, Brushes.Black, 150, 164)
                g.DrawString(TextBox201R.Text, drawFont, Brushes.Black, 180, 164)                        'avolum2
                g.DrawString(TextBox200R.Text, drawFont, Brushes.Black, CSng(200 + TextBox201R.Text), CSng(142 - TextBox200R.Text * 3))

                Dim pointList As PointF()
                pointList = New PointF(2) {}
                pointList(0) = p1
                pointList(1) = p2
                pointList(2) = p3
                Dim points As PointF() = pointList

                Dim pointList2 As PointF()
                pointList2 = New PointF(2) {}
                pointList2(0) = p11
                pointList2(1) = p22
                pointList2(2) = p33
                Dim points2 As PointF() = pointList2

                Dim pointList3 As PointF()
                pointList3 = New PointF(2) {}
                pointList3(0) = p111
                pointList3(1) = p222
                pointList3(2) = p333
                Dim points3 As PointF() = pointList3

                Dim pointList4 As PointF()
                pointList4 = New PointF(2) {}
                pointList4(0) = s1
                pointList4(1) = s2
                pointList4(2) = s3
                Dim points4 As PointF() = pointList4

                Dim pointList5 As PointF()
                pointList5 = New PointF(2) {}
                pointList5(0) = s11
                pointList5(1) = s22
                pointList5(2) = s33
                Dim points5 As PointF() = pointList5

                g.DrawCurve(Pens.Black, points, tension)
                g.DrawCurve(Pens.Black, points2, tension)
                g.DrawCurve(Pens.Black, points3, tension)
                g.DrawCurve(Pens.Black, points4, tension)
                g.DrawCurve(Pens.Black, points5, tension)
                pen1.Dispose()
                g.Dispose()
            Catch ex As Exception
            End Try
        End If
        ' Labels 1 to 5 match the five curves of size 12. Here they are drawn after the curves,
        ' while for size 15 they come first, which only changes what lies on top where the two
        ' overlap.
        If CheckBox7.Checked = True And CDbl(ComboBox24R.Text) = 12 Then
            Dim im As Image = PictureBox1.Image
            Dim g As Graphics = Graphics.FromImage(im)

            pen1 = New Pen(Color.Black, 1.0F)
            Dim drawFont As New Font("Microsoft Sans Serif", 8)
            g.DrawString("1", drawFont, Brushes.Black, 166, 134)                        'avolum1
            g.DrawString("2", drawFont, Brushes.Black, 158, 119)
            g.DrawString("3", drawFont, Brushes.Black, 172, 118)                        'avolum2
            g.DrawString("4", drawFont, Brushes.Black, 152, 104)
            g.DrawString("5", drawFont, Brushes.Black, 175, 104)
            pen1.Dispose()
            drawFont.Dispose()
            g.Dispose()

        End If
        ' This is the same '-n' label as for size 15, drawn lower at y = 104.
        If CheckBox3.Checked = True And CDbl(ComboBox24R.Text) = 12 Then
            Try
                Dim im As Image = PictureBox1.Image
                Dim g As Graphics = Graphics.FromImage(im)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)
                g.DrawString("-n", drawFont, Brushes.Black, 180, 104) 'avolumM
                g.Dispose()
            Catch ex As Exception
            End Try
        End If
        ' Size 10 draws four curves in two rows. Every curve end moves with TextBox201R, and also
        ' with TextBox199R on the left or TextBox200R on the right.
        If RadioButton4.Checked = True And CDbl(ComboBox24R.Text) = 10 Then
            Try
                Dim im As Image = PictureBox1.Image
                Dim g As Graphics = Graphics.FromImage(im)
                pen1 = New Pen(Color.Black, 1.0F)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)


                ' Example with TextBox201R = 4, TextBox199R = 2 and TextBox200R = 2: p1 = (158,
                ' 130) and p3 = (182, 130).
                Dim p1 As New PointF(CSng(160 - TextBox201R.Text + TextBox199R.Text), 130)
                Dim p2 As New PointF(169, 128)
                Dim p3 As New PointF(CSng(180 + TextBox201R.Text - TextBox200R.Text), 130)

                Dim p11 As New PointF(CSng(150 - TextBox201R.Text + TextBox199R.Text), 115)
                Dim p22 As New PointF(170, 113)
                Dim p33 As New PointF(CSng(189 + TextBox201R.Text - TextBox200R.Text), 115)

                Dim s1 As New PointF(CSng(146 - TextBox201R.Text + TextBox199R.Text), 105)
                Dim s2 As New PointF(162, 104)
                Dim s3 As New PointF(CSng(177 + TextBox201R.Text - TextBox200R.Text), 112)

                Dim s11 As New PointF(CSng(160 - TextBox201R.Text + TextBox199R.Text), 103)
                Dim s22 As New PointF(175, 102)
                Dim s33 As New PointF(CSng(193 + TextBox201R.Text - TextBox200R.Text), 105)

                g.DrawString("-------", drawFont, Brushes.Black, CSng(170 + TextBox201R.Text), CSng(142 - TextBox200R.Text * 3))
                g.DrawString("m m", drawFont, Brushes.Black, CSng(190 + TextBox201R.Text), 164)
                g.DrawString("m m", drawFont, Brushes.Black, CSng(218 + TextBox201R.Text), CSng(142 - TextBox200R.Text * 3))
                g.DrawString("-", drawFont, Brushes.Black, 165, 164)                        'avolum2
                g.DrawString(TextBox215R.Text, drawFont, Brushes.Black, 150, 164)
                g.DrawString(TextBox201R.Text, drawFont, Brushes.Black, 180, 164)                        'avolum2
                g.DrawString(TextBox200R.Text, drawFont, Brushes.Black, CSng(200 + TextBox201R.Text), CSng(142 - TextBox200R.Text * 3))


                Dim pointList As PointF()
                pointList = New PointF(2) {}
                pointList(0) = p1
                pointList(1) = p2
                pointList(2) = p3
                Dim points As PointF() = pointList

                Dim pointList2 As PointF()
                pointList2 = New PointF(2) {}
                pointList2(0) = p11
                pointList2(1) = p22
                pointList2(2) = p33
                Dim points2 As PointF() = pointList2

                Dim pointList3 As PointF()
                pointList3 = New PointF(2) {}
                pointList3(0) = s1
                pointList3(1) = s2
                pointList3(2) = s3
                Dim points3 As PointF() = pointList3

                Dim pointList4 As PointF()
                pointList4 = New PointF(2) {}
                pointList4(0) = s11
                pointList4(1) = s22
                pointList4(2) = s33
                Dim points4 As PointF() = pointList4

                g.DrawCurve(Pens.Black, points, tension)
                g.DrawCurve(Pens.Black, points2, tension)
                g.DrawCurve(Pens.Black, points3, tension)
                g.DrawCurve(Pens.Black, points4, tension)
                pen1.Dispose()
                g.Dispose()
            Catch ex As Exception
            End Try
        End If

        ' There are four labels, one for each curve of size 10, at fixed positions.
        If CheckBox7.Checked = True And CDbl(ComboBox24R.Text) = 10 Then
            Dim im As Image = PictureBox1.Image
            Dim g As Graphics = Graphics.FromImage(im)

            pen1 = New Pen(Color.Black, 1.0F)
            Dim drawFont As New Font("Microsoft Sans Serif", 8)
            g.DrawString("1", drawFont, Brushes.Black, 166, 130)                        'avolum1
            g.DrawString("2", drawFont, Brushes.Black, 166, 115)
            g.DrawString("3", drawFont, Brushes.Black, 155, 103)                        'avolum2
            g.DrawString("4", drawFont, Brushes.Black, 175, 103)                        'avolum2
            pen1.Dispose()
            drawFont.Dispose()
            g.Dispose()


        End If
        ' The '-n' label for size 10 sits at y = 103, level with the upper curve row.
        If CheckBox3.Checked = True And CDbl(ComboBox24R.Text) = 10 Then
            Try
                Dim im As Image = PictureBox1.Image
                Dim g As Graphics = Graphics.FromImage(im)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)
                g.DrawString("-n", drawFont, Brushes.Black, 180, 103) 'avolumM
                g.Dispose()
            Catch ex As Exception
            End Try
        End If

        ' Size 8 draws three curves, one row each, at about y = 132, 118 and 103. The middle
        ' curve's right end ignores TextBox200R, and the top curve follows TextBox201R only.
        If RadioButton4.Checked = True And CDbl(ComboBox24R.Text) = 8 Then
            Try
                Dim im As Image = PictureBox1.Image
                Dim g As Graphics = Graphics.FromImage(im)
                pen1 = New Pen(Color.Black, 1.0F)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)

                Dim p1 As New PointF(CSng(160 - TextBox201R.Text + TextBox199R.Text), 132)
                Dim p2 As New PointF(169, 130)
                Dim p3 As New PointF(CSng(180 + TextBox201R.Text - TextBox200R.Text), 132)

                Dim s1 As New PointF(CSng(151 - TextBox201R.Text + TextBox199R.Text), 118)
                Dim s2 As New PointF(168, 116)
                Dim s3 As New PointF(CSng(186 + TextBox201R.Text), 118)

                Dim s11 As New PointF(CSng(145 - TextBox201R.Text), 103)
                Dim s22 As New PointF(170, 100)
                Dim s33 As New PointF(CSng(195 + TextBox201R.Text), 103)

                g.DrawString("-------", drawFont, Brushes.Black, CSng(170 + TextBox201R.Text), CSng(142 - TextBox200R.Text * 3))
                g.DrawString("m m", drawFont, Brushes.Black, CSng(190 + TextBox201R.Text), 164)
                ' For this size the right-hand 'm m' sits at 215 + TextBox201R instead of 218.
                g.DrawString("m m", drawFont, Brushes.Black, CSng(215 + TextBox201R.Text), CSng(142 - TextBox200R.Text * 3))
                g.DrawString("-", drawFont, Brushes.Black, 165, 164)                        'avolum2
                g.DrawString(TextBox215R.Text, drawFont, Brushes.Black, 150, 164)
                g.DrawString(TextBox201R.Text, drawFont, Brushes.Black, 180, 164)                        'avolum2
                g.DrawString(TextBox200R.Text, drawFont, Brushes.Black, CSng(200 + TextBox201R.Text), CSng(142 - TextBox200R.Text * 3))

                Dim pointList As PointF()
                pointList = New PointF(2) {}
                pointList(0) = p1
                pointList(1) = p2
                pointList(2) = p3
                Dim points As PointF() = pointList

                Dim pointList4 As PointF()
                pointList4 = New PointF(2) {}
                pointList4(0) = s1
                pointList4(1) = s2
                pointList4(2) = s3
                Dim points4 As PointF() = pointList4

                Dim pointList5 As PointF()
                pointList5 = New PointF(2) {}
                pointList5(0) = s11
                pointList5(1) = s22
                pointList5(2) = s33
                Dim points5 As PointF() = pointList5

                g.DrawCurve(Pens.Black, points, tension)
                g.DrawCurve(Pens.Black, points4, tension)
                g.DrawCurve(Pens.Black, points5, tension)
                pen1.Dispose()
                g.Dispose()
            Catch ex As Exception
            End Try
        End If

        ' There are three labels, one for each curve of size 8.
        If CheckBox7.Checked = True And CDbl(ComboBox24R.Text) = 8 Then
            Dim im As Image = PictureBox1.Image
            Dim g As Graphics = Graphics.FromImage(im)

            pen1 = New Pen(Color.Black, 1.0F)
            Dim drawFont As New Font("Microsoft Sans Serif", 8)
            g.DrawString("1", drawFont, Brushes.Black, 166, 130) 'avolum1
            g.DrawString("2", drawFont, Brushes.Black, 166, 117)
            g.DrawString("3", drawFont, Brushes.Black, 164, 105) 'avolum2
            pen1.Dispose()
            drawFont.Dispose()
            g.Dispose()


        End If
        ' For size 8, '-n' is moved left to x = 169, above the top curve.
        If CheckBox3.Checked = True And CDbl(ComboBox24R.Text) = 8 Then
            Try
                Dim im As Image = PictureBox1.Image
                Dim g As Graphics = Graphics.FromImage(im)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)
                g.DrawString("-n", drawFont, Brushes.Black, 169, 105) 'avolumM
                g.Dispose()
            Catch ex As Exception
            End Try
        End If


        ' Size 7 draws three curves. The middle curve runs from y = 105 down to y = 122 at its
        ' right end instead of staying level.
        If RadioButton4.Checked = True And CDbl(ComboBox24R.Text) = 7 Then
            Try
                Dim im As Image = PictureBox1.Image
                Dim g As Graphics = Graphics.FromImage(im)
                pen1 = New Pen(Color.Black, 1.0F)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)

                ' Example with TextBox201R = 4, TextBox199R = 2 and TextBox200R = 2: p1 = (151,
                ' 125) and p3 = (185, 125).
                Dim p1 As New PointF(CSng(153 - TextBox201R.Text + TextBox199R.Text), 125)
                Dim p2 As New PointF(169, 121)
                Dim p3 As New PointF(CSng(187 + TextBox201R.Text - TextBox200R.Text), 125)

                Dim s1 As New PointF(CSng(140 - TextBox201R.Text + TextBox199R.Text), 105)
                Dim s2 As New PointF(165, 109)
                Dim s3 As New PointF(CSng(180 + TextBox201R.Text), 122)

                Dim s11 As New PointF(CSng(160 - TextBox201R.Text + TextBox199R.Text), 105)
                Dim s22 As New PointF(178, 103)
                Dim s33 As New PointF(CSng(200 + TextBox201R.Text), 105)

                g.DrawString("-------", drawFont, Brushes.Black, CSng(170 + TextBox201R.Text), CSng(142 - TextBox200R.Text * 3))
                g.DrawString("m m", drawFont, Brushes.Black, CSng(190 + TextBox201R.Text), 164)
                g.DrawString("m m", drawFont, Brushes.Black, CSng(218 + TextBox201R.Text), CSng(142 - TextBox200R.Text * 3))
                g.DrawString("-", drawFont, Brushes.Black, 165, 164)                        'avolum2
                g.DrawString(TextBox215R.Text, drawFont, Brushes.Black, 150, 164)
                g.DrawString(TextBox201R.Text, drawFont, Brushes.Black, 180, 164)                        'avolum2
                g.DrawString(TextBox200R.Text, drawFont, Brushes.Black, CSng(200 + TextBox201R.Text), CSng(142 - TextBox200R.Text * 3))

                Dim pointList As PointF()
                pointList = New PointF(2) {}
                pointList(0) = p1
                pointList(1) = p2
                pointList(2) = p3
                Dim points As PointF() = pointList

                Dim pointList4 As PointF()
                pointList4 = New PointF(2) {}
                pointList4(0) = s1
                pointList4(1) = s2
                pointList4(2) = s3
                Dim points4 As PointF() = pointList4

                Dim pointList5 As PointF()
                pointList5 = New PointF(2) {}
                pointList5(0) = s11
                pointList5(1) = s22
                pointList5(2) = s33
                Dim points5 As PointF() = pointList5

                g.DrawCurve(Pens.Black, points, tension)
                g.DrawCurve(Pens.Black, points4, tension)
                g.DrawCurve(Pens.Black, points5, tension)
                pen1.Dispose()
                g.Dispose()
            Catch ex As Exception
            End Try
        End If

        ' There are three labels for the three curves of size 7, and the lower two are spread
        ' apart to follow the slanted middle curve.
        If CheckBox7.Checked = True And CDbl(ComboBox24R.Text) = 7 Then
            Dim im As Image = PictureBox1.Image
            Dim g As Graphics = Graphics.FromImage(im)

            pen1 = New Pen(Color.Black, 1.0F)
            Dim drawFont As New Font("Microsoft Sans Serif", 8)
            g.DrawString("1", drawFont, Brushes.Black, 165, 127) 'avolum1
            g.DrawString("2", drawFont, Brushes.Black, 154, 108)
            g.DrawString("3", drawFont, Brushes.Black, 173, 105) 'avolum2
            pen1.Dispose()
            drawFont.Dispose()
            g.Dispose()


        End If
        If CheckBox3.Checked = True And CDbl(ComboBox24R.Text) = 7 Then
            Try
                Dim im As Image = PictureBox1.Image
                Dim g As Graphics = Graphics.FromImage(im)
                Dim drawFont As New Font("Microsoft Sans Serif", 8)
                g.DrawString("-n", drawFont, Brushes.Black, 179, 105) 'avolumM
                g.Dispose()
            Catch ex As Exception
            End Try
        End If


        ' This call runs on every path that reaches the end of the handler, including when no size
        ' block matched or RadioButton4 is clear. The call after it runs only when RadioButton4 is
        ' checked.
        ResetPictureBox(PictureBox1)
        If RadioButton4.Checked = True Then
            ActivateAllTurnButtons()
        End If

    End Sub


End Class
