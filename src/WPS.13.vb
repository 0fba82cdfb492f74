' Redraws the cross-section preview in PictureBox1 when Xfog_Kfog1 is clicked. With RadioButton2
' checked, it swaps in a blank bitmap and draws two plate outlines whose edge shapes come from the
' R-suffixed text boxes, then adds bead-layer curves for the thickness in ComboBox26R. Every
' dimension is read straight from control text and converted implicitly, so each drawing block has
' its own Try, and a conversion failure abandons the rest of that block only. The layer and label
' blocks draw onto whatever bitmap PictureBox1 already holds, so the outline block must run first
' for them to land on a fresh image.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click rebuilds the whole picture. The outline, the curves for the chosen thickness, and
    ''' the optional numbers and "-n" mark are drawn in that order, followed by the reset and button
    ''' activation calls.
    ''' </summary>
    Private Sub Xfog_Kfog1_Click(sender As Object, e As EventArgs) Handles Xfog_Kfog1.Click
        ' And evaluates both operands, so Created is read even when RadioButton2 is off. Drawing
        ' happens only once the clicked control exists and RadioButton2 is checked.
        If RadioButton2.Checked = True And Xfog_Kfog1.Created = True Then
            Try
                RadioButton7.Select()
                RadioButton8.Select()
                GroupBox4.Show()

                ' VB string comparison treats Nothing and "" as equal, so blank fields become "0"
                ' through implicit Integer-to-String conversion. Only 204R to 207R get this
                ' default. A blank 208R, 209R, 210R, 216R or thickness makes a later conversion
                ' throw, and PictureBox1 is left holding the new, still empty bitmap.
                If TextBox204R.Text = Nothing Then
                    TextBox204R.Text = 0
                End If
                If TextBox205R.Text = Nothing Then
                    TextBox205R.Text = 0
                End If
                If TextBox206R.Text = Nothing Then
                    TextBox206R.Text = 0
                End If
                If TextBox207R.Text = Nothing Then
                    TextBox207R.Text = 0
                End If
                ' Clearing the image makes the following check true, so every click starts from a
                ' new bitmap the size of the picture box instead of drawing over the previous
                ' preview.
                PictureBox1.Image = Nothing
                If PictureBox1.Image Is Nothing Then
                    Dim imgg As New Bitmap(PictureBox1.Width, PictureBox1.Height)
                    PictureBox1.Image = imgg

                    Dim winkel3 As Double
                    winkel3 = 2.0943951023931953
                    Dim tan_winkel3 As Double
                    tan_winkel3 = Math.Tan(winkel3)

                    Dim angle1 As Single
                    Dim angle2 As Single
                    Dim rundung1 As Single
                    Dim rundung1b As Single
                    ' Degrees are converted to radians with 3.14 and stored as Single. For
                    ' example, 30 gives 30*3.14/180 ≈ 0.5233.
                    angle1 = (TextBox210R.Text * 3.14) / 180
                    angle2 = (TextBox209R.Text * 3.14) / 180

                    ' Horizontal run added by the angled part of an edge: tangent of the angle
                    ' times a height. With 210R=30 and 206R=4, tan(0.5233) ≈ 0.577 gives rundung1
                    ' ≈ 2.31 px. rundung1b pairs 209R with 204R in the same way.
                    rundung1 = (Math.Tan(angle1)) * TextBox206R.Text
                    rundung1b = (Math.Tan(angle2)) * TextBox204R.Text
                    ' kreuz is the bitmap just assigned to PictureBox1, so everything drawn
                    ' through G ends up in the image the picture box holds.
                    Dim kreuz As Image = PictureBox1.Image
                    Dim G As Graphics = Graphics.FromImage(kreuz)

                    Dim myPen As New Pen(Drawing.Color.Black, 1)
                    Dim drawFont As New System.Drawing.Font("Microsoft Sans Serif", 8)
                    ' Heights map to pixels at 3 per unit upward from the baseline y=150, so
                    ' thickness 10 puts the top face at y=120 and 40 at y=30. Horizontal offsets
                    ' from the centre x=170 use 208R, 209R/2 and the rundung values without
                    ' scaling. This line is the left plate's top face, running from x=55 to the
                    ' left top corner.
                    G.DrawLine(myPen, 55, CSng(150 - CDbl(ComboBox26R.Text) * 3), CSng(170 - TextBox208R.Text - TextBox209R.Text / 2 - rundung1b), CSng(150 - CDbl(ComboBox26R.Text) * 3))
                    ' Left plate's bottom face, from x=55 to the point where the lower left slope
                    ' meets the baseline.
                    G.DrawLine(myPen, 55, 150, CSng(170 - TextBox209R.Text / 2 - TextBox208R.Text - rundung1), 150)
                    ' Outer vertical edge of the left plate. Its length tracks the thickness.
                    G.DrawLine(myPen, 55, CSng(150 - CDbl(ComboBox26R.Text) * 3), 55, 150)

                    ' Lower left slope, from the bottom of the left vertical face (150-205R*3)
                    ' down to the baseline point.
                    G.DrawLine(myPen, CSng(170 - TextBox208R.Text), CSng(150 - TextBox205R.Text * 3), CSng(170 - TextBox208R.Text - TextBox209R.Text / 2 - rundung1), 150)
                    ' Upper left slope. With 208R=1, 209R=6, 204R=2 and thickness 10, rundung1b ≈
                    ' 0.21, so it runs from (165.79,120) to (169,126).
                    G.DrawLine(myPen, CSng(170 - TextBox208R.Text - TextBox209R.Text / 2 - rundung1b), CSng(150 - CDbl(ComboBox26R.Text) * 3), CSng(170 - TextBox208R.Text), CSng(150 - CDbl(ComboBox26R.Text) * 3 + (TextBox204R.Text * 3)))
                    ' Upper right slope, from the right top corner at 170+208R+210R/2+rundung1
                    ' down to x=170+208R, 206R*3 px below the top face.
                    G.DrawLine(myPen, CSng(170 + TextBox208R.Text + (TextBox210R.Text / 2) + rundung1), CSng(150 - CDbl(ComboBox26R.Text) * 3), CSng(170 + TextBox208R.Text), CSng(150 - CDbl(ComboBox26R.Text) * 3 + (TextBox206R.Text * 3)))
                    ' Lower right slope. It starts on the baseline at the same x as the right top
                    ' corner and rises to the bottom of the right vertical face at 150-207R*3.
                    G.DrawLine(myPen, CSng(170 + (TextBox210R.Text / 2) + TextBox208R.Text + rundung1), 150, CSng(170 + TextBox208R.Text), CSng(150 - TextBox207R.Text * 3))
                    ' The left vertical face sits at x=170-208R and the right one at 170+208R, so
                    ' the gap between the plates is 2*208R px wide.
                    G.DrawLine(myPen, CSng(170 - TextBox208R.Text), CSng(150 - CDbl(ComboBox26R.Text) * 3 + (TextBox204R.Text * 3)), CSng(170 - TextBox208R.Text), CSng(150 - TextBox205R.Text * 3))
                    G.DrawLine(myPen, CSng(170 + TextBox208R.Text), CSng(150 - CDbl(ComboBox26R.Text) * 3 + (TextBox206R.Text * 3)), CSng(170 + TextBox208R.Text), CSng(150 - TextBox207R.Text * 3))
                    ' The right plate's top and bottom faces run from its corners out to x=280,
                    ' and a vertical line at x=280 closes the plate.
                    G.DrawLine(myPen, CSng(170 + TextBox208R.Text + (TextBox210R.Text / 2) + rundung1), CSng(150 - CDbl(ComboBox26R.Text) * 3), 280, CSng(150 - CDbl(ComboBox26R.Text) * 3))
                    G.DrawLine(myPen, CSng(170 + TextBox208R.Text + (TextBox210R.Text / 2) + rundung1), 150, 280, 150)
                    G.DrawLine(myPen, 280, CSng(150 - CDbl(ComboBox26R.Text) * 3), 280, 150)

                    ' Tick marks are drawn 8 px above the two ends of the right vertical face, so
                    ' they line up with its lower and upper ends.
                    G.DrawString("-------", drawFont, Brushes.Black, 170 + TextBox208R.Text, 142 - TextBox207R.Text * 3)
                    G.DrawString("-------", drawFont, Brushes.Black, 170 + TextBox208R.Text, 142 + TextBox206R.Text * 3 - CDbl(ComboBox26R.Text) * 3)
                    ' The bottom caption at y=165 reads 208R, "-", 216R, then "m m". The unit text
                    ' shifts right with 208R, while 216R stays at a fixed x.
                    G.DrawString(TextBox208R.Text, drawFont, Brushes.Black, 155, 165)
                    G.DrawString(TextBox216R.Text, drawFont, Brushes.Black, 175, 165)
                    G.DrawString("-", drawFont, Brushes.Black, 165, 165)

                    ' The right label is the height of the straight right face,
                    ' thickness-206R-207R. With thickness 10, 206R=2 and 207R=1 it shows "7" at
                    ' y=128.5, which is 8 px above the face's midpoint 136.5 (the face runs from
                    ' 147 to 126).
                    G.DrawString(CStr(CDbl(ComboBox26R.Text) - TextBox206R.Text - TextBox207R.Text), drawFont, Brushes.Black, 200 + TextBox208R.Text, 142 - CDbl(ComboBox26R.Text) * 1.5 + (TextBox206R.Text * 1.5 - TextBox207R.Text * 1.5))
                    ' The left label is built the same way from 205R and 204R. It moves further
                    ' left as 208R grows.
                    G.DrawString(CStr(CDbl(ComboBox26R.Text) - TextBox205R.Text - TextBox204R.Text), drawFont, Brushes.Black, 120 - TextBox208R.Text, 142 - CDbl(ComboBox26R.Text) * 1.5 + (TextBox204R.Text * 1.5 - TextBox205R.Text * 1.5))

                    ' Left tick marks at the ends of the left vertical face, mirroring the right
                    ' side at x=140-208R.
                    G.DrawString("-------", drawFont, Brushes.Black, 140 - TextBox208R.Text, 142 - TextBox205R.Text * 3)
                    G.DrawString("-------", drawFont, Brushes.Black, 140 - TextBox208R.Text, 142 + TextBox204R.Text * 3 - CDbl(ComboBox26R.Text) * 3)
                    ' Unit text placed next to the bottom caption and the two side labels, using
                    ' the same y offsets as those labels.
                    G.DrawString("m m", drawFont, Brushes.Black, 185 + TextBox208R.Text, 165)
                    G.DrawString("m m", drawFont, Brushes.Black, 215 + TextBox208R.Text, 142 - CDbl(ComboBox26R.Text) * 1.5 + (TextBox206R.Text * 1.5 - TextBox207R.Text * 1.5))
                    G.DrawString("m m", drawFont, Brushes.Black, 133 - TextBox208R.Text, 142 - CDbl(ComboBox26R.Text) * 1.5 + (TextBox204R.Text * 1.5 - TextBox205R.Text * 1.5))

                    myPen.Dispose()
                End If
            Catch ex As Exception

            End Try
        End If

        ' This CDbl sits outside any Try, so a non-numeric thickness ends the handler before it.
        ' Bead layers exist only for thicknesses 10, 16, 20, 30 and 40; any other value leaves
        ' just the outline.
        If Not IsNumeric(ComboBox26R.Text) Then Exit Sub
        ' Thickness 10 puts the top face at y=120, so the two curves sit on the top (crown 118)
        ' and bottom (crown 152) faces. Because And evaluates both sides, this CDbl runs even when
        ' RadioButton2 is off.
        If RadioButton2.Checked = True And CDbl(ComboBox26R.Text) = 10 Then
            Try
                Dim kreuz As Image = PictureBox1.Image
                Dim G As Graphics = Graphics.FromImage(kreuz)

                Dim myPen As New Pen(Drawing.Color.Black, 1)
                Dim drawFont As New System.Drawing.Font("Microsoft Sans Serif", 8)

                ' The curve ends follow the gap half-width 208R, while the crown x stays fixed.
                ' With 208R=2 the top curve passes (158,120), (169,118) and (182,120).
                Dim uno As New PointF(160 - TextBox208R.Text, 120)
                Dim due As New PointF(169, 118)
                Dim tre As New PointF(180 + TextBox208R.Text, 120)
                Dim pts() As PointF = {uno, due, tre}
                ' DrawCurve draws a cardinal spline through the three points, shaped by the
                ' tension field. A middle point 2 px above the ends gives a slight upward bulge.
                G.DrawCurve(Pens.Black, pts, tension)

                ' The bottom curve puts its middle point 2 px below the baseline, so it bulges
                ' downward.
                Dim uno_b As New PointF(160 - TextBox208R.Text, 150)
                Dim due_b As New PointF(169, 152)
                Dim tre_b As New PointF(180 + TextBox208R.Text, 150)
                Dim pts_b() As PointF = {uno_b, due_b, tre_b}
                G.DrawCurve(Pens.Black, pts_b, tension)

                myPen.Dispose()
            Catch ex As Exception

            End Try
        End If

        ' Layer numbers are drawn at x=164 whether or not RadioButton2 is checked, onto whatever
        ' image PictureBox1 currently holds.
        If CheckBox6.Checked = True And CDbl(ComboBox26R.Text) = 10 Then
            Try
                Dim kreuz As Image = PictureBox1.Image
                Dim G As Graphics = Graphics.FromImage(kreuz)

                Dim myPen As New Pen(Drawing.Color.Black, 1)
                Dim drawFont As New System.Drawing.Font("Microsoft Sans Serif", 8)

                G.DrawString("1", drawFont, Brushes.Black, 164, 120)
                G.DrawString("2", drawFont, Brushes.Black, 164, 140)

            Catch ex As Exception

            End Try
        End If

        ' The "-n" mark is placed just above the top curve for thickness 10.
        If CheckBox4.Checked = True And CDbl(ComboBox26R.Text) = 10 Then
            Try
                Dim kreuz As Image = PictureBox1.Image
                Dim G As Graphics = Graphics.FromImage(kreuz)
                Dim myPen As New Pen(Drawing.Color.Black, 1)
                Dim drawFont As New System.Drawing.Font("Microsoft Sans Serif", 8)

                G.DrawString("-n", drawFont, Brushes.Black, 167, 105)

            Catch ex As Exception
            End Try
        End If


        ' Thickness 16 puts the top face at y=102. Four curves are drawn, with crowns at 99, 110,
        ' 141 and 152.
        If RadioButton2.Checked = True And CDbl(ComboBox26R.Text) = 16 Then
            Try
                Dim kreuz As Image = PictureBox1.Image
                Dim G As Graphics = Graphics.FromImage(kreuz)

                Dim myPen As New Pen(Drawing.Color.Black, 1)
                Dim drawFont As New System.Drawing.Font("Microsoft Sans Serif", 8)


                ' Each curve's end x values spread with 208R while its crown x stays fixed, so a
                ' wider gap stretches the curves sideways only.
                Dim uno As New PointF(160 - TextBox208R.Text, 112)
                Dim due As New PointF(169, 110)
                Dim tre As New PointF(180 + TextBox208R.Text, 112)
                Dim uno_b As New PointF(162 - TextBox208R.Text, 139)
                Dim due_b As New PointF(168, 141)
                Dim tre_b As New PointF(178 + TextBox208R.Text, 139)
                Dim uno_c As New PointF(158 - TextBox208R.Text, 150)
                Dim due_c As New PointF(170, 152)
                Dim tre_c As New PointF(182 + TextBox208R.Text, 150)
                Dim uno_d As New PointF(157 - TextBox208R.Text, 101)
                Dim due_d As New PointF(170, 99)
                Dim tre_d As New PointF(183 + TextBox208R.Text, 101)


                Dim pts() As PointF = {uno, due, tre}
                G.DrawCurve(Pens.Black, pts, tension)
                Dim pts_b() As PointF = {uno_b, due_b, tre_b}
                G.DrawCurve(Pens.Black, pts_b, tension)
                Dim pts_c() As PointF = {uno_c, due_c, tre_c}
                G.DrawCurve(Pens.Black, pts_c, tension)
                Dim pts_d() As PointF = {uno_d, due_d, tre_d}
                G.DrawCurve(Pens.Black, pts_d, tension)

                myPen.Dispose()
            Catch ex As Exception

            End Try
        End If


        ' Numbers are not ordered top to bottom: "4" is at y=99, then "1" at 112, "2" at 128 and
        ' "3" at 140.
        If CheckBox6.Checked = True And CDbl(ComboBox26R.Text) = 16 Then
            Try
                Dim kreuz As Image = PictureBox1.Image
                Dim G As Graphics = Graphics.FromImage(kreuz)

                Dim myPen As New Pen(Drawing.Color.Black, 1)
                Dim drawFont As New System.Drawing.Font("Microsoft Sans Serif", 8)

                G.DrawString("1", drawFont, Brushes.Black, 164, 112)
                G.DrawString("2", drawFont, Brushes.Black, 164, 128)
                G.DrawString("3", drawFont, Brushes.Black, 164, 140)
                G.DrawString("4", drawFont, Brushes.Black, 164, 99)
            Catch ex As Exception
            End Try
        End If

        ' "-n" is placed near the topmost thickness-16 curve (y 99 to 101).
        If CheckBox4.Checked = True And CDbl(ComboBox26R.Text) = 16 Then
            Try
                Dim kreuz As Image = PictureBox1.Image
                Dim G As Graphics = Graphics.FromImage(kreuz)

                Dim myPen As New Pen(Drawing.Color.Black, 1)
                Dim drawFont As New System.Drawing.Font("Microsoft Sans Serif", 8)

                G.DrawString("-n", drawFont, Brushes.Black, 170, 97)
            Catch ex As Exception
            End Try
        End If

        ' Thickness 20 puts the top face at y=90. Six curves are drawn, with crowns at 87, 99,
        ' 110, 132, 141 and 152.
        If RadioButton2.Checked = True And CDbl(ComboBox26R.Text) = 20 Then
            Try
                Dim kreuz As Image = PictureBox1.Image
                Dim G As Graphics = Graphics.FromImage(kreuz)

                Dim myPen As New Pen(Drawing.Color.Black, 1)
                Dim drawFont As New System.Drawing.Font("Microsoft Sans Serif", 8)

                ' This top-face curve is the narrowest one, spanning 167-208R to 174+208R.
                Dim vier As New PointF(167 - TextBox208R.Text, 112)
                Dim sei As New PointF(170, 110)
                Dim sette As New PointF(174 + TextBox208R.Text, 112)
                Dim vier_b As New PointF(158 - TextBox208R.Text, 139)
                Dim sei_b As New PointF(168, 141)
                Dim sette_b As New PointF(182 + TextBox208R.Text, 139)
                Dim vier_c As New PointF(152 - TextBox208R.Text, 150)
                Dim sei_c As New PointF(170, 152)
                Dim sette_c As New PointF(187 + TextBox208R.Text, 150)
                Dim vier_d As New PointF(158 - TextBox208R.Text, 101)
                Dim sei_d As New PointF(170, 99)
                Dim sette_d As New PointF(182 + TextBox208R.Text, 101)
                ' The curve on the top face (crown 87) and the one on the bottom face (crown 152)
                ' span the widest range, 152-208R to 187+208R.
                Dim vier_e As New PointF(152 - TextBox208R.Text, 90)
                Dim sei_e As New PointF(170, 87)
                Dim sette_e As New PointF(187 + TextBox208R.Text, 90)
                Dim vier_f As New PointF(165 - TextBox208R.Text, 130)
                Dim sei_f As New PointF(167, 132)
                Dim sette_f As New PointF(175 + TextBox208R.Text, 130)

                Dim pts() As PointF = {vier, sei, sette}
                G.DrawCurve(Pens.Black, pts, tension)
                Dim pts_b() As PointF = {vier_b, sei_b, sette_b}
                G.DrawCurve(Pens.Black, pts_b, tension)
                Dim pts_c() As PointF = {vier_c, sei_c, sette_c}
                G.DrawCurve(Pens.Black, pts_c, tension)
                Dim pts_d() As PointF = {vier_d, sei_d, sette_d}
                G.DrawCurve(Pens.Black, pts_d, tension)
                Dim pts_e() As PointF = {vier_e, sei_e, sette_e}
                G.DrawCurve(Pens.Black, pts_e, tension)
                Dim pts_f() As PointF = {vier_f, sei_f, sette_f}
                G.DrawCurve(Pens.Black, pts_f, tension)

                myPen.Dispose()
            Catch ex As Exception

            End Try
        End If


        ' Five numbers for thickness 20, with "5" highest at y=89 and "4" lowest at y=140.
        If CheckBox6.Checked = True And CDbl(ComboBox26R.Text) = 20 Then
            Try
                Dim kreuz As Image = PictureBox1.Image
                Dim G As Graphics = Graphics.FromImage(kreuz)
                Dim myPen As New Pen(Drawing.Color.Black, 1)
                Dim drawFont As New System.Drawing.Font("Microsoft Sans Serif", 8)

                G.DrawString("1", drawFont, Brushes.Black, 164, 112)
                G.DrawString("2", drawFont, Brushes.Black, 164, 128)
                G.DrawString("3", drawFont, Brushes.Black, 164, 99)
                G.DrawString("4", drawFont, Brushes.Black, 164, 140)
                G.DrawString("5", drawFont, Brushes.Black, 164, 89)
            Catch ex As Exception
            End Try
        End If

        ' "-n" is placed at y=87, level with the topmost crown.
        If CheckBox4.Checked = True And CDbl(ComboBox26R.Text) = 20 Then
            Try
                Dim kreuz As Image = PictureBox1.Image
                Dim G As Graphics = Graphics.FromImage(kreuz)

                Dim myPen As New Pen(Drawing.Color.Black, 1)
                Dim drawFont As New System.Drawing.Font("Microsoft Sans Serif", 8)

                G.DrawString("-n", drawFont, Brushes.Black, 172, 87)
            Catch ex As Exception
            End Try
        End If

        ' Thickness 30 puts the top face at y=60. There are six full-width curves, crowns 68 to
        ' 142, plus two overlapping half spans at the bottom and two at the top.
        If RadioButton2.Checked = True And CDbl(ComboBox26R.Text) = 30 Then
            Try
                Dim kreuz As Image = PictureBox1.Image
                Dim G As Graphics = Graphics.FromImage(kreuz)

                Dim myPen As New Pen(Drawing.Color.Black, 1)
                Dim drawFont As New System.Drawing.Font("Microsoft Sans Serif", 8)

                ' The full-width curves keep a fixed crown at x=170. Their ends run from as narrow
                ' as 162/178 to as wide as 152/188, each widened by 208R.
                Dim uno As New PointF(162 - TextBox208R.Text, 90)
                Dim due As New PointF(170, 88)
                Dim tre As New PointF(178 + TextBox208R.Text, 90)
                Dim pts() As PointF = {uno, due, tre}
                G.DrawCurve(Pens.Black, pts, tension)

                Dim uno_m As New PointF(157 - TextBox208R.Text, 130)
                Dim due_m As New PointF(170, 132)
                Dim tre_m As New PointF(183 + TextBox208R.Text, 130)
                Dim pts_m() As PointF = {uno_m, due_m, tre_m}
                G.DrawCurve(Pens.Black, pts_m, tension)

                Dim uno_c As New PointF(152 - TextBox208R.Text, 140)
                Dim due_c As New PointF(170, 142)
                Dim tre_c As New PointF(188 + TextBox208R.Text, 140)
                Dim pts_c() As PointF = {uno_c, due_c, tre_c}
                G.DrawCurve(Pens.Black, pts_c, tension)

                Dim uno_d As New PointF(157 - TextBox208R.Text, 80)
                Dim due_d As New PointF(170, 78)
                Dim tre_d As New PointF(183 + TextBox208R.Text, 80)
                Dim pts_d() As PointF = {uno_d, due_d, tre_d}
                G.DrawCurve(Pens.Black, pts_d, tension)

                Dim uno_e As New PointF(152 - TextBox208R.Text, 70)
                Dim due_e As New PointF(170, 68)
                Dim tre_e As New PointF(188 + TextBox208R.Text, 70)
                Dim pts_e() As PointF = {uno_e, due_e, tre_e}
                G.DrawCurve(Pens.Black, pts_e, tension)

                Dim uno_f As New PointF(162 - TextBox208R.Text, 120)
                Dim due_f As New PointF(170, 122)
                Dim tre_f As New PointF(178 + TextBox208R.Text, 120)
                Dim pts_f() As PointF = {uno_f, due_f, tre_f}
                G.DrawCurve(Pens.Black, pts_f, tension)

                ' The bottom layer is drawn as two overlapping spans, 146..175 and 161..193. This
                ' span's right end rises to y=145, so it slants upward.
                Dim vier_g As New PointF(146 - TextBox208R.Text, 151)
                Dim sei_g As New PointF(160, 152)
                Dim sette_g As New PointF(175 + TextBox208R.Text, 145)
                Dim pts_g() As PointF = {vier_g, sei_g, sette_g}
                G.DrawCurve(Pens.Black, pts_g, tension)

                Dim vier_h As New PointF(161 - TextBox208R.Text, 151)
                Dim sei_h As New PointF(175, 153)
                Dim sette_h As New PointF(193 + TextBox208R.Text, 151)
                Dim pts_h() As PointF = {vier_h, sei_h, sette_h}
                G.DrawCurve(Pens.Black, pts_h, tension)

                ' The top layer mirrors the bottom one: this span's right end drops to y=65 and
                ' the second span stays level at y=60.
                Dim vier_i As New PointF(146 - TextBox208R.Text, 60)
                Dim sei_i As New PointF(160, 58)
                Dim sette_i As New PointF(175 + TextBox208R.Text, 65)
                Dim pts_i() As PointF = {vier_i, sei_i, sette_i}
                G.DrawCurve(Pens.Black, pts_i, tension)

                Dim vier_l As New PointF(161 - TextBox208R.Text, 60)
                Dim sei_l As New PointF(175, 58)
                Dim sette_l As New PointF(193 + TextBox208R.Text, 60)
                Dim pts_l() As PointF = {vier_l, sei_l, sette_l}
                G.DrawCurve(Pens.Black, pts_l, tension)

                myPen.Dispose()
            Catch ex As Exception

            End Try
        End If


        ' Six numbers for thickness 30, with "5" highest at y=68 and "6" lowest at y=130.
        If CheckBox6.Checked = True And CDbl(ComboBox26R.Text) = 30 Then
            Try
                Dim kreuz As Image = PictureBox1.Image
                Dim G As Graphics = Graphics.FromImage(kreuz)

                Dim myPen As New Pen(Drawing.Color.Black, 1)
                Dim drawFont As New System.Drawing.Font("Microsoft Sans Serif", 8)
                G.DrawString("1", drawFont, Brushes.Black, 164, 91)
                G.DrawString("2", drawFont, Brushes.Black, 164, 110)
                G.DrawString("3", drawFont, Brushes.Black, 164, 120)
                G.DrawString("4", drawFont, Brushes.Black, 164, 78)
                G.DrawString("5", drawFont, Brushes.Black, 164, 68)
                G.DrawString("6", drawFont, Brushes.Black, 164, 130)
            Catch ex As Exception
            End Try
        End If

        ' "-n" is placed at (170,129), beside the curve whose crown is at y=132.
        If CheckBox4.Checked = True And CDbl(ComboBox26R.Text) = 30 Then
            Try
                Dim kreuz As Image = PictureBox1.Image
                Dim G As Graphics = Graphics.FromImage(kreuz)

                Dim myPen As New Pen(Drawing.Color.Black, 1)
                Dim drawFont As New System.Drawing.Font("Microsoft Sans Serif", 8)

                G.DrawString("-n", drawFont, Brushes.Black, 170, 129)
            Catch ex As Exception
            End Try
        End If


        ' Thickness 40 puts the top face at y=30. The pattern matches thickness 30, except the
        ' upper three full curves move up 20 px, the lower three move up 10 px, and the top pair
        ' moves to y≈30.
        If RadioButton2.Checked = True And CDbl(ComboBox26R.Text) = 40 Then
            Try
                Dim kreuz As Image = PictureBox1.Image
                Dim G As Graphics = Graphics.FromImage(kreuz)

                Dim myPen As New Pen(Drawing.Color.Black, 1)
                Dim drawFont As New System.Drawing.Font("Microsoft Sans Serif", 8)

                ' Same end offsets as the thickness-30 curves. Only the y values differ.
                Dim uno As New PointF(162 - TextBox208R.Text, 70)
                Dim due As New PointF(170, 68)
                Dim tre As New PointF(178 + TextBox208R.Text, 70)
                Dim pts() As PointF = {uno, due, tre}
                G.DrawCurve(Pens.Black, pts, tension)

                Dim uno_m As New PointF(157 - TextBox208R.Text, 120)
                Dim due_m As New PointF(170, 122)
                Dim tre_m As New PointF(183 + TextBox208R.Text, 120)
                Dim pts_m1() As PointF = {uno_m, due_m, tre_m}
                G.DrawCurve(Pens.Black, pts_m1, tension)

                Dim uno_c As New PointF(152 - TextBox208R.Text, 130)
                Dim due_c As New PointF(170, 132)
                Dim tre_c As New PointF(188 + TextBox208R.Text, 130)
                Dim pts_c() As PointF = {uno_c, due_c, tre_c}
                G.DrawCurve(Pens.Black, pts_c, tension)

                Dim uno_d As New PointF(157 - TextBox208R.Text, 60)
                Dim due_d As New PointF(170, 58)
                Dim tre_d As New PointF(183 + TextBox208R.Text, 60)
                Dim pts_d() As PointF = {uno_d, due_d, tre_d}
                G.DrawCurve(Pens.Black, pts_d, tension)

                Dim uno_e As New PointF(152 - TextBox208R.Text, 50)
                Dim due_e As New PointF(170, 48)
                Dim tre_e As New PointF(188 + TextBox208R.Text, 50)
                Dim pts_e() As PointF = {uno_e, due_e, tre_e}
                G.DrawCurve(Pens.Black, pts_e, tension)

                Dim uno_f As New PointF(162 - TextBox208R.Text, 110)
                Dim due_f As New PointF(170, 112)
                Dim tre_f As New PointF(178 + TextBox208R.Text, 110)
                Dim pts_f() As PointF = {uno_f, due_f, tre_f}
                G.DrawCurve(Pens.Black, pts_f, tension)

                ' The bottom pair of half spans is identical to the one for thickness 30, because
                ' the baseline does not move.
                Dim vier_g As New PointF(146 - TextBox208R.Text, 151)
                Dim sei_g As New PointF(160, 152)
                Dim sette_g As New PointF(175 + TextBox208R.Text, 145)
                Dim pts_g() As PointF = {vier_g, sei_g, sette_g}
                G.DrawCurve(Pens.Black, pts_g, tension)

                Dim vier_h As New PointF(161 - TextBox208R.Text, 151)
                Dim sei_h As New PointF(175, 153)
                Dim sette_h As New PointF(193 + TextBox208R.Text, 151)
                Dim pts_h() As PointF = {vier_h, sei_h, sette_h}
                G.DrawCurve(Pens.Black, pts_h, tension)

                ' The top pair is named pts_m and pts_n, and the middle curve is named pts_m1, so
                ' the two do not clash within this block.
                Dim vier_m As New PointF(146 - TextBox208R.Text, 30)
                Dim sei_m As New PointF(160, 29)
                Dim sette_m As New PointF(175 + TextBox208R.Text, 32)
                Dim pts_m() As PointF = {vier_m, sei_m, sette_m}
                G.DrawCurve(Pens.Black, pts_m, tension)

                Dim vier_n As New PointF(161 - TextBox208R.Text, 30)
                Dim sei_n As New PointF(175, 29)
                Dim sette_n As New PointF(193 + TextBox208R.Text, 30)
                Dim pts_n() As PointF = {vier_n, sei_n, sette_n}
                G.DrawCurve(Pens.Black, pts_n, tension)

                myPen.Dispose()
            Catch ex As Exception

            End Try
        End If


        ' Six numbers for thickness 40, with "5" highest at y=48 and "6" lowest at y=120.
        If CheckBox6.Checked = True And CDbl(ComboBox26R.Text) = 40 Then
            Try
                Dim kreuz As Image = PictureBox1.Image
                Dim G As Graphics = Graphics.FromImage(kreuz)

                Dim myPen As New Pen(Drawing.Color.Black, 1)
                Dim drawFont As New System.Drawing.Font("Microsoft Sans Serif", 8)

                G.DrawString("1", drawFont, Brushes.Black, 164, 71)
                G.DrawString("2", drawFont, Brushes.Black, 164, 100)
                G.DrawString("3", drawFont, Brushes.Black, 164, 110)
                G.DrawString("4", drawFont, Brushes.Black, 164, 58)
                G.DrawString("5", drawFont, Brushes.Black, 164, 48)
                G.DrawString("6", drawFont, Brushes.Black, 164, 120)
            Catch ex As Exception
            End Try
        End If

        ' "-n" is placed at (171,119), near the curve at y=120.
        If CheckBox4.Checked = True And CDbl(ComboBox26R.Text) = 40 Then
            Try
                Dim kreuz As Image = PictureBox1.Image
                Dim G As Graphics = Graphics.FromImage(kreuz)

                Dim myPen As New Pen(Drawing.Color.Black, 1)
                Dim drawFont As New System.Drawing.Font("Microsoft Sans Serif", 8)
                G.DrawString("-n", drawFont, Brushes.Black, 171, 119)
            Catch ex As Exception
            End Try
        End If

        ' Runs after every layer block, even when RadioButton2 is off. A non-numeric thickness
        ' exits earlier, so this call and the one below are then skipped.
        ResetPictureBox(PictureBox1)

        ' ActivateAllTurnButtons runs only when RadioButton2 is checked, the same condition under
        ' which the outline was redrawn.
        If RadioButton2.Checked = True Then
            ActivateAllTurnButtons()
        End If
    End Sub


End Class
