' Lets the user pick a mixing percentage from a row of buttons, redraws a diagram from three typed
' points, and computes a PREN number from four typed percentages. Each percentage handler writes
' two companion values, marks its button as active, and replaces PictureBox1's image with a fresh
' bitmap. It then draws line A between points A and B, and line B from A's midpoint to point C. It
' marks one point on line B found by repeated halving, then raises Button3's Click. The handlers
' share form controls rather than fields: TextBox18D and TextBox19D are written before Button3 is
' clicked, and button colors show which percentage is active. Any exception goes to a Catch that
' shows a "data missing" message, resets the label and button color, and releases what was created
' through DisposeAll.
Partial Public Class Schaeffler
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the 25% case. The x and y values typed in TextBox9A/10A, 9B/10B and 9C/10C are read
    ''' as numbers. An empty or non-numeric entry throws, and the Catch resets the label and this
    ''' button's color. It keeps the new bitmap, anything already drawn, and the values already
    ''' written to TextBox18D and TextBox19D.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        ' Declared outside the Try so the Catch can dispose whichever objects were created before
        ' a failure; any still Nothing are skipped by DisposeAll.
        Dim g As Graphics = Nothing
        Dim myPen As Pen = Nothing, myPenBlack As Pen = Nothing, myPenBlue As Pen = Nothing, myPenGreen As Pen = Nothing
        Try
            Label15.Text = "25% Uppblandning"
            Label15.BackColor = System.Drawing.Color.Green
            Label15.ForeColor = System.Drawing.Color.White
            ' The companion values follow the percentage p as 1 - p and p / 2: here 1 - 0.25 =
            ' 0.75 and 0.25 / 2 = 0.125. Assigning a Double to Text converts it with the current
            ' culture, so a comma-decimal culture shows 0,75.
            TextBox18D.Text = 0.75
            TextBox19D.Text = 0.125

            ' Shown before any input is read, so GroupBox1 and Button3 stay visible even when a
            ' later conversion fails.
            GroupBox1.Show()
            Button3.Show()

            ' Khaki marks the clicked percentage button. Button6, Button7 and the other percentage
            ' buttons go back to GreenYellow, so only the latest choice stands out.
            Button8.BackColor = Color.Khaki
            Button6.BackColor = Color.GreenYellow
            Button7.BackColor = Color.GreenYellow
            Button9.BackColor = Color.GreenYellow
            Button10.BackColor = Color.GreenYellow
            Button11.BackColor = Color.GreenYellow
            Button12.BackColor = Color.GreenYellow


            ' The old image is detached from PictureBox1 before it is disposed, so the control
            ' never holds a disposed bitmap. On the first click Image is Nothing and the Dispose
            ' is skipped.
            Dim oldImage As System.Drawing.Image = PictureBox1.Image
            PictureBox1.Image = Nothing
            If oldImage IsNot Nothing Then oldImage.Dispose()
            Dim imag_prw = PictureBox1.Image
            ' processing of the image
            Dim Bmp As New System.Drawing.Bitmap(PictureBox1.Width, PictureBox1.Height)
            ' A blank bitmap the size of the picture box replaces the old one, so each click
            ' starts from an empty drawing. A zero width or height makes the Bitmap constructor
            ' throw, which lands in the Catch.
            PictureBox1.Image = Bmp

            ' Drawing goes into the bitmap that is now PictureBox1's Image; the control shows it
            ' when it repaints after this handler returns.
            g = Graphics.FromImage(PictureBox1.Image)

            myPen = New Pen(Color.Red, 2)


            myPenBlack = New Pen(Color.Black, 2)
            myPenBlue = New Pen(Color.Blue, 2)
            myPenGreen = New Pen(Color.Green, 2)

            'VÄRDE A : X:9,1*18,2+66,  Y: 55-10,4*17
            Dim firstX As Single = 66 + TextBox9A.Text * 18.2
            ' Screen x starts at 66 and grows by 18.2 pixels per unit. Screen y is 550 minus 17
            ' pixels per unit, so larger values plot higher because bitmap y grows downward.
            ' Example: TextBox10A = 10.4 gives 550 - 176.8 = 373.2. Text is converted to Double
            ' with the current culture, and empty or non-numeric text throws InvalidCastException.
            Dim firstY As Single = 55 * 10 - TextBox10A.Text * 17

            'VÄRDE B: X:9,1*18,2+66,  Y :55-10,4*16,9
            Dim secondX As Single = 66 + TextBox9B.Text * 18.2
            ' Point B shares A's x scale but uses 16.9 pixels per unit in y, so 10.4 lands at 550
            ' - 175.76 = 374.24, about one pixel below where A's scale would put it.
            Dim secondY As Single = 55 * 10 - TextBox10B.Text * 16.9

            'DRAW LINE A and UPPBLANDNING 25%
            g.DrawLine(myPen, firstX + 5, firstY - 2, secondX, secondY)

            'DRAW A POINTS ON THE LINE START AND END
            Dim x6 As Single = secondX
            Dim y6 As Single = secondY
            Dim width6 As Single = 7
            Dim height6 As Single = 7
            ' DrawEllipse takes the top-left corner of its bounding box, so these offsets place
            ' the 7 by 7 circle near the end point rather than centering it on it. The start
            ' circle below uses its own offsets to match line A's shifted start at firstX + 5,
            ' firstY - 2.
            g.DrawEllipse(myPen, x6 - 5, y6 - 4, width6, height6)

            Dim x5 As Single = firstX
            Dim y5 As Single = firstY
            Dim width5 As Single = 7
            Dim height5 As Single = 7
            g.DrawEllipse(myPen, x5 + 2, y5 - 5, width5, height5)

            'CALCULATION MIDDLE POINT OF LINE A
            Dim x4 As Single = 1 * ((secondX) / 2 + (firstX / 2))
            ' Midpoint of line A, averaged from the typed points A and B rather than from the
            ' shifted start the line is drawn from. The black circle marks it.
            Dim y4 As Single = 1 * ((secondY) / 2 + (firstY / 2))
            Dim width4 As Single = 7
            Dim height4 As Single = 7
            g.DrawEllipse(myPenBlack, x4, y4 - 4, width4, height4)

            'DRAW LINE B 
            'CALCULATION MIDDLE POINT OF LINE B : on my drawing, end point at line A becomes the starting point of line B.
            Dim x4B As Single = 1 * ((secondX) / 2 + (firstX / 2))
            ' Same values as x4 and y4, recomputed so line B starts at A's midpoint.
            Dim y4B As Single = 1 * ((secondY) / 2 + (firstY / 2))
            ' Point C uses origin 67, x scale 18.2 and y scale 17, while A and B use origin 66 and
            ' their own y scales. The same value 9.1 lands at x 231.6 for A and B and 232.6 for C.
            Dim x1 As Single = 67 + (TextBox9C.Text * 18.2)
            ' Point C uses the same y scale as A. Line B is drawn to 4 pixels below (x1, y1), but
            ' every point computed further down uses y1 itself.
            Dim y1 As Single = 55 * 10 - TextBox10C.Text * 17
            'DRAWING LINE B
            g.DrawLine(myPenBlack, x4B, y4B, x1, y1 + 4)


            'DRAW A POINTS ON THE LINE START AND END
            Dim x1_2 As Single = x1
            Dim y1_2 As Single = y1
            Dim width1_2 As Single = 7
            Dim height1_2 As Single = 7
            ' Blue circle marking point C, the far end of line B.
            g.DrawEllipse(myPenBlue, x1_2 - 7, y1_2 + 2, width1_2, height1_2)

            ' From here each point is the average of two earlier ones, so each sits at a fixed
            ' fraction t of the way from A's midpoint (t = 0) toward C (t = 1). x2 is t = 1/2,
            ' x2_M1 is 3/4, x3_M2 is 7/8, x6_I4M is 5/8, x5_IX4 is 11/16 and x6_IX4 is 21/32. The
            ' + 2 inside x5_IX4 adds 1 pixel to its x and 0.5 to x6_IX4's x.
            Dim x2 As Single = 1 * ((x4B) / 2 + (x1_2 / 2))
            Dim y2 As Single = 1 * ((y1 / 2) + (y4B / 2))
            Dim width2 As Single = 7
            Dim height2 As Single = 7

            'MIDDLE POINT1
            Dim x2_M1 As Single = 1 * (x2 / 2 + x1_2 / 2)
            Dim y2_M1 As Single = 1 * (y1 / 2 + y2 / 2)
            Dim width2_M1 As Single = 7
            Dim height2_M1 As Single = 7
            ' The green marker for 25% sits at t = 3/4 on line B, the same number as the 0.75
            ' written to TextBox18D. Example: with A's midpoint at (300, 370) and C at (400, 300),
            ' x2 = 350 and y2 = 335, so x2_M1 = 375 and y2_M1 = 317.5.
            g.DrawEllipse(myPenGreen, x2_M1 - 7, y2_M1, width2_M1 + 1, height2_M1)
            'MIDDLE POINT 2
            Dim x3_M2 As Single = 1 * (x2_M1 / 2 + x1_2 / 2)
            Dim y3_M2 As Single = 1 * (y1_2 / 2 + y2_M1 / 2)
            Dim width3_M2 As Single = 7
            Dim height3_M2 As Single = 7

            ' Averaging with x2 + 2 instead of x2 puts this point 1 pixel right of the exact 11/16
            ' position.
            Dim x5_IX4 As Single = 1 * (x3_M2 / 2 + ((x2 + 2) / 2))
            Dim y5_IY4 As Single = 1 * (y2 / 2 + y3_M2 / 2)
            Dim width5_IX4 As Single = 7
            Dim height5_IY4 As Single = 7

            Dim x6_I4M As Single = 1 * (x2_M1 / 2 + x2 / 2)
            Dim y6_I4M As Single = 1 * (y2 / 2 + y2_M1 / 2)
            Dim width6_I4M As Single = 7
            Dim height6_I4M As Single = 7

            'CALCULATION of POINT ON MY DRAWING: x6_I4M and y5_IY4.
            Dim x6_IX4 As Single = 1 * (x6_I4M / 2 + x5_IX4 / 2)
            Dim y6_IY4 As Single = 1 * (y5_IY4 / 2 + y6_I4M / 2)
            Dim width6_IX4 As Single = 7
            Dim height6_IY4 As Single = 7

            ' Raises Button3's Click handler synchronously, after TextBox18D and TextBox19D hold
            ' the new values. If that handler throws, the exception reaches this Catch and the
            ' pens are released there instead of below.
            Button3.PerformClick()

            ' These Dispose calls run only when every step above succeeded; an earlier exception
            ' skips them and the Catch releases the same objects.
            myPenBlack.Dispose()
            myPen.Dispose()
            myPenBlue.Dispose()
            myPenGreen.Dispose()
            g.Dispose()
        Catch ex As Exception
            ' The message says data is missing and the calculation was not completed. Only the
            ' label and this button's color are restored; the bitmap and the companion values keep
            ' their new state.
            MsgBox("Uppgifter saknas, beräkningarna är inte slutförda")
            Label15.Text = ""
            Label15.BackColor = Color.Silver
            Button8.BackColor = Color.GreenYellow
            DisposeAll(g, myPen, myPenBlack, myPenBlue, myPenGreen)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the 30% case. It follows the same steps as the 25% handler but marks t = 11/16 =
    ''' 0.6875 on line B with a yellow pen, beside the companion value 0.7 (1 - 0.3) and 0.15 (0.3 /
    ''' 2).
    ''' </summary>
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        Dim g As Graphics = Nothing
        Dim myPen As Pen = Nothing, myPenBlack As Pen = Nothing, myPenBlue As Pen = Nothing, myPenGreen As Pen = Nothing
        ' The extra yellow pen is declared outside the Try like the others and passed to
        ' DisposeAll in the Catch.
        Dim myPenYe As Pen = Nothing
        Try
            Label15.Text = "30% Uppblandning"
            Label15.BackColor = Color.Yellow
            Label15.ForeColor = Color.Black
            TextBox18D.Text = 0.7
            TextBox19D.Text = 0.15

            GroupBox1.Show()
            Button3.Show()

            Button9.BackColor = Color.Khaki
            Button6.BackColor = Color.GreenYellow
            Button7.BackColor = Color.GreenYellow
            Button8.BackColor = Color.GreenYellow
            Button10.BackColor = Color.GreenYellow
            Button11.BackColor = Color.GreenYellow
            Button12.BackColor = Color.GreenYellow

            Dim oldImage As System.Drawing.Image = PictureBox1.Image
            PictureBox1.Image = Nothing
            If oldImage IsNot Nothing Then oldImage.Dispose()
            Dim imag_prw = PictureBox1.Image
            ' processing of the image
            Dim Bmp As New System.Drawing.Bitmap(PictureBox1.Width, PictureBox1.Height)
            PictureBox1.Image = Bmp

            g = Graphics.FromImage(PictureBox1.Image)

            myPen = New Pen(Color.Red, 2)

            myPenBlack = New Pen(Color.Black, 2)
            myPenBlue = New Pen(Color.Blue, 2)
            myPenGreen = New Pen(Color.Green, 2)

            myPenYe = New Pen(Color.Yellow, 2)

            'VÄRDE A : X:9,1*18,2+66,  Y: 55-10,4*17
            Dim firstX As Single = 66 + TextBox9A.Text * 18.2
            Dim firstY As Single = 55 * 10 - TextBox10A.Text * 17

            'VÄRDE B: X:9,1*18,2+66,  Y :55-10,4*16,9
            Dim secondX As Single = 66 + TextBox9B.Text * 18.2
            Dim secondY As Single = 55 * 10 - TextBox10B.Text * 16.9

            'DRAW LINE A
            g.DrawLine(myPen, firstX + 5, firstY - 2, secondX, secondY)

            'DRAW A POINTS ON THE LINE START AND END
            Dim x6 As Single = secondX
            Dim y6 As Single = secondY
            Dim width6 As Single = 7
            Dim height6 As Single = 7
            g.DrawEllipse(myPen, x6 - 5, y6 - 4, width6, height6)

            Dim x5 As Single = firstX
            Dim y5 As Single = firstY
            Dim width5 As Single = 7
            Dim height5 As Single = 7
            g.DrawEllipse(myPen, x5 + 2, y5 - 5, width5, height5)

            'CALCULATION MIDDLE POINT OF LINE A
            Dim x4 As Single = 1 * ((secondX) / 2 + (firstX / 2))
            Dim y4 As Single = 1 * ((secondY) / 2 + (firstY / 2))
            Dim width4 As Single = 7
            Dim height4 As Single = 7
            g.DrawEllipse(myPenBlack, x4, y4 - 4, width4, height4)

            'DRAW LINE B 
            'CALCULATION MIDDLE POINT OF LINE B : on my drawing, end point at line A becomes the starting point of line B.
            Dim x4B As Single = 1 * ((secondX) / 2 + (firstX / 2))
            Dim y4B As Single = 1 * ((secondY) / 2 + (firstY / 2))
            Dim x1 As Single = 67 + (TextBox9C.Text * 18.2)
            Dim y1 As Single = 55 * 10 - TextBox10C.Text * 17
            'DRAWING LINE B
            g.DrawLine(myPenBlack, x4B, y4B, x1, y1 + 4)

            'DRAW A POINTS ON THE LINE START AND END
            Dim x1_2 As Single = x1
            Dim y1_2 As Single = y1
            Dim width1_2 As Single = 7
            Dim height1_2 As Single = 7
            g.DrawEllipse(myPenBlue, x1_2 - 7, y1_2 + 2, width1_2, height1_2)

            ' Same chain of averages as in the 25% handler, each point halving the remaining
            ' distance toward C or between two earlier points.
            Dim x2 As Single = 1 * ((x4B) / 2 + (x1_2 / 2))
            Dim y2 As Single = 1 * ((y1 / 2) + (y4B / 2))
            Dim width2 As Single = 7
            Dim height2 As Single = 7

            'MIDDLE POINT1
            Dim x2_M1 As Single = 1 * (x2 / 2 + x1_2 / 2)
            Dim y2_M1 As Single = 1 * (y1_2 / 2 + y2 / 2)
            Dim width2_M1 As Single = 7
            Dim height2_M1 As Single = 7
            'MIDDLE POINT 2
            Dim x3_M2 As Single = 1 * (x2_M1 / 2 + x1_2 / 2)
            Dim y3_M2 As Single = 1 * (y1_2 / 2 + y2_M1 / 2)
            Dim width3_M2 As Single = 7
            Dim height3_M2 As Single = 7

            Dim x5_IX4 As Single = 1 * (x3_M2 / 2 + ((x2 + 2) / 2))
            Dim y5_IY4 As Single = 1 * (y2 / 2 + y3_M2 / 2)
            Dim width5_IX4 As Single = 7
            Dim height5_IY4 As Single = 7

            ' Example with A's midpoint at (300, 370) and C at (400, 300): x3_M2 = 387.5, so
            ' x5_IX4 = 387.5 / 2 + 352 / 2 = 369.75. y3_M2 = 308.75, so y5_IY4 = (335 + 308.75) /
            ' 2 = 321.875. That is 11/16 of the way along, plus 1 pixel in x.
            g.DrawEllipse(myPenYe, x5_IX4 - 7, y5_IY4, width5_IX4 + 1, height5_IY4)

            Button3.PerformClick()

            ' Released in the success path, including the yellow pen created only in this handler.
            myPen.Dispose()
            myPenBlack.Dispose()
            myPenBlue.Dispose()
            myPenGreen.Dispose()
            myPenYe.Dispose()
            g.Dispose()

        Catch ex As Exception
            MsgBox("Uppgifter saknas, beräkningarna är inte slutförda")
            Label15.Text = ""
            Label15.BackColor = Color.Silver
            Button9.BackColor = Color.GreenYellow
            DisposeAll(g, myPen, myPenBlack, myPenBlue, myPenGreen, myPenYe)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the 35% case, with companion values 0.65 and 0.175. The blue marker sits at t =
    ''' 21/32, about 0.656, on line B: the average of the 5/8 and 11/16 points.
    ''' </summary>
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        Dim g As Graphics = Nothing
        Dim myPen As Pen = Nothing, myPenBlack As Pen = Nothing, myPenBlue As Pen = Nothing, myPenGreen As Pen = Nothing
        ' The font is declared before the Try alongside the pens so the Catch can include it in
        ' DisposeAll.
        Dim font_Verdana8 As System.Drawing.Font = Nothing
        Try
            Label15.Text = "35% Uppblandning"
            Label15.BackColor = Color.Blue
            Label15.ForeColor = Color.White
            TextBox18D.Text = 0.65
            TextBox19D.Text = 0.175

            GroupBox1.Show()
            Button3.Show()

            Button10.BackColor = Color.Khaki
            Button6.BackColor = Color.GreenYellow
            Button7.BackColor = Color.GreenYellow
            Button8.BackColor = Color.GreenYellow
            Button9.BackColor = Color.GreenYellow
            Button11.BackColor = Color.GreenYellow
            Button12.BackColor = Color.GreenYellow


            Dim oldImage As System.Drawing.Image = PictureBox1.Image
            PictureBox1.Image = Nothing
            If oldImage IsNot Nothing Then oldImage.Dispose()
            Dim imag_prw = PictureBox1.Image
            ' processing of the image
            Dim Bmp As New System.Drawing.Bitmap(PictureBox1.Width, PictureBox1.Height)
            PictureBox1.Image = Bmp

            g = Graphics.FromImage(PictureBox1.Image)

            myPen = New Pen(Color.Red, 2)

            myPenBlack = New Pen(Color.Black, 2)
            myPenBlue = New Pen(Color.Blue, 2)
            myPenGreen = New Pen(Color.Green, 2)

            font_Verdana8 = New System.Drawing.Font("Microsoft Sans Serif", 8)
            'VÄRDE A : X:9,1*18,2+66,  Y: 55-10,4*17
            Dim firstX As Single = 66 + TextBox9A.Text * 18.2
            Dim firstY As Single = 55 * 10 - TextBox10A.Text * 17

            'VÄRDE B: X:9,1*18,2+66,  Y :55-10,4*16,9
            Dim secondX As Single = 66 + TextBox9B.Text * 18.2
            Dim secondY As Single = 55 * 10 - TextBox10B.Text * 16.9

            'DRAW LINE A
            g.DrawLine(myPen, firstX + 5, firstY - 2, secondX, secondY)

            'DRAW A POINTS ON THE LINE START AND END
            Dim x6 As Single = secondX
            Dim y6 As Single = secondY
            Dim width6 As Single = 7
            Dim height6 As Single = 7
            g.DrawEllipse(myPen, x6 - 5, y6 - 4, width6, height6)

            Dim x5 As Single = firstX
            Dim y5 As Single = firstY
            Dim width5 As Single = 7
            Dim height5 As Single = 7
            g.DrawEllipse(myPen, x5 + 2, y5 - 5, width5, height5)

            'CALCULATION MIDDLE POINT OF LINE A
            Dim x4 As Single = 1 * ((secondX) / 2 + (firstX / 2))
            Dim y4 As Single = 1 * ((secondY) / 2 + (firstY / 2))
            Dim width4 As Single = 7
            Dim height4 As Single = 7
            g.DrawEllipse(myPenBlack, x4, y4 - 4, width4, height4)

            'DRAW LINE B 
            'CALCULATION MIDDLE POINT OF LINE B : on my drawing, end point at line A becomes the starting point of line B.
            Dim x4B As Single = 1 * ((secondX) / 2 + (firstX / 2))
            Dim y4B As Single = 1 * ((secondY) / 2 + (firstY / 2))
            Dim x1 As Single = 67 + (TextBox9C.Text * 18.2)
            Dim y1 As Single = 55 * 10 - TextBox10C.Text * 17
            'DRAWING LINE B
            g.DrawLine(myPenBlack, x4B, y4B, x1, y1 + 4)

            'DRAW A POINTS ON THE LINE START AND END
            Dim x1_2 As Single = x1
            Dim y1_2 As Single = y1
            Dim width1_2 As Single = 7
            Dim height1_2 As Single = 7
            g.DrawEllipse(myPenBlue, x1_2 - 7, y1_2 + 2, width1_2, height1_2)


            Dim x2 As Single = 1 * ((x4B) / 2 + (x1_2 / 2))
            Dim y2 As Single = 1 * ((y1 / 2) + (y4B / 2))
            Dim width2 As Single = 7
            Dim height2 As Single = 7
            'MIDDLE POINT x2M1 AND y2M1
            Dim x2_M1 As Single = 1 * (x2 / 2 + x1_2 / 2)
            Dim y2_M1 As Single = 1 * (y1 / 2 + y2 / 2)
            Dim width2_M1 As Single = 7
            Dim height2_M1 As Single = 7
            'MIDDLE POINT x3M2_ and y3M2
            Dim x3_M2 As Single = 1 * (x2_M1 / 2 + x1_2 / 2)
            Dim y3_M2 As Single = 1 * (y1_2 / 2 + y2_M1 / 2)
            Dim width3_M2 As Single = 7
            Dim height3_M2 As Single = 7

            Dim x5_IX4 As Single = 1 * (x3_M2 / 2 + ((x2 + 2) / 2))
            Dim y5_IY4 As Single = 1 * (y2 / 2 + y3_M2 / 2)
            Dim width5_IX4 As Single = 7
            Dim height5_IY4 As Single = 7

            Dim x6_I4M As Single = 1 * (x2_M1 / 2 + x2 / 2)
            Dim y6_I4M As Single = 1 * (y2 / 2 + y2_M1 / 2)
            Dim width6_I4M As Single = 7
            Dim height6_I4M As Single = 7

            'CALCULATION of POINT ON MY DRAWING: x6_I4M and y5_IY4.
            Dim x6_IX4 As Single = 1 * (x6_I4M / 2 + x5_IX4 / 2)
            Dim y6_IY4 As Single = 1 * (y5_IY4 / 2 + y6_I4M / 2)
            Dim width6_IX4 As Single = 7
            Dim height6_IY4 As Single = 7


            ' The bounding box is 8 wide and 5 tall, a flatter circle than the other markers.
            ' Example with A's midpoint at (300, 370) and C at (400, 300): x6_I4M = 362.5 and
            ' x5_IX4 = 369.75 give x6_IX4 = 366.125; y6_I4M = 326.25 and y5_IY4 = 321.875 give
            ' y6_IY4 = 324.0625.
            g.DrawEllipse(myPenBlue, x6_IX4 - 7, y6_IY4, width6_IX4 + 1, height6_IY4 - 2)

            Button3.PerformClick()

            myPenBlack.Dispose()
            myPen.Dispose()
            myPenBlue.Dispose()
            myPenGreen.Dispose()
            ' The font is released together with the pens and the Graphics on the success path.
            font_Verdana8.Dispose()
            g.Dispose()
        Catch ex As Exception
            MsgBox("Uppgifter saknas, beräkningarna är inte slutförda")
            Label15.Text = ""
            Label15.BackColor = Color.Silver
            Button10.BackColor = Color.GreenYellow
            DisposeAll(g, myPen, myPenBlack, myPenBlue, myPenGreen, font_Verdana8)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the 40% case, with companion values 0.6 and 0.2. The red marker sits at t = 5/8 =
    ''' 0.625 on line B, the average of the t = 1/2 and t = 3/4 points.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        Dim g As Graphics = Nothing
        Dim myPen As Pen = Nothing, myPenBlack As Pen = Nothing, myPenBlue As Pen = Nothing, myPenGreen As Pen = Nothing
        Try
            Label15.Text = "40% Uppblandning"
            Label15.BackColor = Color.Red
            Label15.ForeColor = Color.White
            TextBox18D.Text = 0.6
            TextBox19D.Text = 0.2

            GroupBox1.Show()
            Button3.Show()

            Button11.BackColor = Color.Khaki
            Button6.BackColor = Color.GreenYellow
            Button7.BackColor = Color.GreenYellow
            Button8.BackColor = Color.GreenYellow
            Button9.BackColor = Color.GreenYellow
            Button10.BackColor = Color.GreenYellow
            Button12.BackColor = Color.GreenYellow


            Dim oldImage As System.Drawing.Image = PictureBox1.Image
            PictureBox1.Image = Nothing
            If oldImage IsNot Nothing Then oldImage.Dispose()
            Dim imag_prw = PictureBox1.Image
            ' processing of the image
            Dim Bmp As New System.Drawing.Bitmap(PictureBox1.Width, PictureBox1.Height)
            PictureBox1.Image = Bmp

            g = Graphics.FromImage(PictureBox1.Image)

            myPen = New Pen(Color.Red, 2)

            myPenBlack = New Pen(Color.Black, 2)
            myPenBlue = New Pen(Color.Blue, 2)
            myPenGreen = New Pen(Color.Green, 2)

            'VÄRDE A : X:9,1*18,2+66,  Y: 55-10,4*17
            Dim firstX As Single = 66 + TextBox9A.Text * 18.2
            Dim firstY As Single = 55 * 10 - TextBox10A.Text * 17

            'VÄRDE B: X:9,1*18,2+66,  Y :55-10,4*16,9
            Dim secondX As Single = 66 + TextBox9B.Text * 18.2
            Dim secondY As Single = 55 * 10 - TextBox10B.Text * 16.9

            'DRAW LINE A
            g.DrawLine(myPen, firstX + 5, firstY - 2, secondX, secondY)

            'DRAW A POINTS ON THE LINE START AND END
            Dim x6 As Single = secondX
            Dim y6 As Single = secondY
            Dim width6 As Single = 7
            Dim height6 As Single = 7
            g.DrawEllipse(myPen, x6 - 5, y6 - 4, width6, height6)

            Dim x5 As Single = firstX
            Dim y5 As Single = firstY
            Dim width5 As Single = 7
            Dim height5 As Single = 7
            g.DrawEllipse(myPen, x5 + 2, y5 - 5, width5, height5)

            'CALCULATION MIDDLE POINT OF LINE A
            Dim x4 As Single = 1 * ((secondX) / 2 + (firstX / 2))
            Dim y4 As Single = 1 * ((secondY) / 2 + (firstY / 2))
            Dim width4 As Single = 7
            Dim height4 As Single = 7
            g.DrawEllipse(myPenBlack, x4, y4 - 4, width4, height4)

            'DRAW LINE B 
            'CALCULATION MIDDLE POINT OF LINE B : on my drawing, end point at line A becomes the starting point of line B.
            Dim x4B As Single = 1 * ((secondX) / 2 + (firstX / 2))
            Dim y4B As Single = 1 * ((secondY) / 2 + (firstY / 2))
            Dim x1 As Single = 67 + (TextBox9C.Text * 18.2)
            Dim y1 As Single = 55 * 10 - TextBox10C.Text * 17
            'DRAWING LINE B
            g.DrawLine(myPenBlack, x4B, y4B, x1, y1 + 4)


            'DRAW A POINTS ON THE LINE START AND END
            Dim x1_2 As Single = x1
            Dim y1_2 As Single = y1
            Dim width1_2 As Single = 7
            Dim height1_2 As Single = 7
            g.DrawEllipse(myPenBlue, x1_2 - 7, y1_2 + 2, width1_2, height1_2)


            Dim x2 As Single = 1 * ((x4B) / 2 + (x1_2 / 2))
            Dim y2 As Single = 1 * ((y1 / 2) + (y4B / 2))
            Dim width2 As Single = 7
            Dim height2 As Single = 7
            'MIDDLE POINT x2M1 AND y2M1
            Dim x2_M1 As Single = 1 * (x2 / 2 + x1_2 / 2)
            Dim y2_M1 As Single = 1 * (y1 / 2 + y2 / 2)
            Dim width2_M1 As Single = 7
            Dim height2_M1 As Single = 7
            'MIDDLE POINT x3M2_ and y3M2
            Dim x3_M2 As Single = 1 * (x2_M1 / 2 + x1_2 / 2)
            Dim y3_M2 As Single = 1 * (y1_2 / 2 + y2_M1 / 2)
            Dim width3_M2 As Single = 7
            Dim height3_M2 As Single = 7

            Dim x5_IX4 As Single = 1 * (x3_M2 / 2 + ((x2 + 2) / 2))
            Dim y5_IY4 As Single = 1 * (y2 / 2 + y3_M2 / 2)
            Dim width5_IX4 As Single = 7
            Dim height5_IY4 As Single = 7

            Dim x6_I4M As Single = 1 * (x2_M1 / 2 + x2 / 2)
            Dim y6_I4M As Single = 1 * (y2 / 2 + y2_M1 / 2)
            Dim width6_I4M As Single = 7
            Dim height6_I4M As Single = 7

            ' The marker uses the red pen already used for line A. With A's midpoint at (300, 370)
            ' and C at (400, 300) it lands at ((375 + 350) / 2, (335 + 317.5) / 2) = (362.5,
            ' 326.25).
            g.DrawEllipse(myPen, x6_I4M - 7, y6_I4M, width6_I4M + 1, height6_I4M)

            'CALCULATION of POINT ON MY DRAWING: x6_I4M and y5_IY4.
            Dim x6_IX4 As Single = 1 * (x6_I4M / 2 + x5_IX4 / 2)
            Dim y6_IY4 As Single = 1 * (y5_IY4 / 2 + y6_I4M / 2)
            Dim width6_IX4 As Single = 7
            Dim height6_IY4 As Single = 7

            Button3.PerformClick()

            myPenBlack.Dispose()
            myPen.Dispose()
            myPenBlue.Dispose()
            myPenGreen.Dispose()
            g.Dispose()

        Catch ex As Exception
            MsgBox("Uppgifter saknas, beräkningarna är inte slutförda")
            Label15.Text = ""
            Label15.BackColor = Color.Silver
            Button11.BackColor = Color.GreenYellow
            DisposeAll(g, myPen, myPenBlack, myPenBlue, myPenGreen)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the 50% case, with companion values 0.5 and 0.25. The marker is the plain midpoint
    ''' of line B, t = 1/2, which matches 0.5.
    ''' </summary>
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        Dim g As Graphics = Nothing
        Dim myPen As Pen = Nothing, myPenBlack As Pen = Nothing, myPenBlue As Pen = Nothing, myPenGreen As Pen = Nothing
        Dim font_Verdana8 As System.Drawing.Font = Nothing
        Try
            Label15.Text = "50% Uppblandning"
            Label15.BackColor = Color.Blue
            Label15.ForeColor = Color.White
            TextBox18D.Text = 0.5
            TextBox19D.Text = 0.25

            GroupBox1.Show()
            Button3.Show()

            Button12.BackColor = Color.Khaki
            Button6.BackColor = Color.GreenYellow
            Button7.BackColor = Color.GreenYellow
            Button8.BackColor = Color.GreenYellow
            Button9.BackColor = Color.GreenYellow
            Button10.BackColor = Color.GreenYellow
            Button11.BackColor = Color.GreenYellow

            Dim oldImage As System.Drawing.Image = PictureBox1.Image
            PictureBox1.Image = Nothing
            If oldImage IsNot Nothing Then oldImage.Dispose()
            Dim imag_prw = PictureBox1.Image
            ' processing of the image
            Dim Bmp As New System.Drawing.Bitmap(PictureBox1.Width, PictureBox1.Height)
            PictureBox1.Image = Bmp

            g = Graphics.FromImage(PictureBox1.Image)

            myPen = New Pen(Color.Red, 2)

            myPenBlack = New Pen(Color.Black, 2)
            myPenBlue = New Pen(Color.Blue, 2)
            myPenGreen = New Pen(Color.Green, 2)

            font_Verdana8 = New System.Drawing.Font("Microsoft Sans Serif", 8)
            'VÄRDE A : X:9,1*18,2+66,  Y: 55-10,4*17
            Dim firstX As Single = 66 + TextBox9A.Text * 18.2
            Dim firstY As Single = 55 * 10 - TextBox10A.Text * 17

            'VÄRDE B: X:9,1*18,2+66,  Y :55-10,4*16,9
            Dim secondX As Single = 66 + TextBox9B.Text * 18.2
            Dim secondY As Single = 55 * 10 - TextBox10B.Text * 16.9

            'DRAW LINE A
            g.DrawLine(myPen, firstX + 5, firstY - 2, secondX, secondY)

            'DRAW A POINTS ON THE LINE START AND END
            Dim x6 As Single = secondX
            Dim y6 As Single = secondY
            Dim width6 As Single = 7
            Dim height6 As Single = 7
            g.DrawEllipse(myPen, x6 - 5, y6 - 4, width6, height6)

            Dim x5 As Single = firstX
            Dim y5 As Single = firstY
            Dim width5 As Single = 7
            Dim height5 As Single = 7
            g.DrawEllipse(myPen, x5 + 2, y5 - 5, width5, height5)

            'CALCULATION MIDDLE POINT OF LINE A
            Dim x4 As Single = 1 * ((secondX) / 2 + (firstX / 2))
            Dim y4 As Single = 1 * ((secondY) / 2 + (firstY / 2))
            Dim width4 As Single = 7
            Dim height4 As Single = 7
            g.DrawEllipse(myPenBlack, x4, y4 - 4, width4, height4)

            'DRAW LINE B 
            'CALCULATION MIDDLE POINT OF LINE B : on my drawing, end point at line A becomes the starting point of line B.
            Dim x4B As Single = 1 * ((secondX) / 2 + (firstX / 2))
            Dim y4B As Single = 1 * ((secondY) / 2 + (firstY / 2))
            Dim x1 As Single = 67 + (TextBox9C.Text * 18.2)
            Dim y1 As Single = 55 * 10 - TextBox10C.Text * 17
            'DRAWING LINE B
            g.DrawLine(myPenBlack, x4B, y4B, x1, y1 + 4)

            'DRAW A POINTS ON THE LINE START AND END
            Dim x1_2 As Single = x1
            Dim y1_2 As Single = y1
            Dim width1_2 As Single = 7
            Dim height1_2 As Single = 7
            g.DrawEllipse(myPenBlue, x1_2 - 7, y1_2 + 2, width1_2, height1_2)


            Dim x2 As Single = 1 * ((x4B) / 2 + (x1_2 / 2))
            Dim y2 As Single = 1 * ((y1 / 2) + (y4B / 2))
            Dim width2 As Single = 7
            Dim height2 As Single = 7
            ' Blue circle at the midpoint of line B, drawn in the same color as point C. With A's
            ' midpoint at (300, 370) and C at (400, 300) it sits at (350, 335).
            g.DrawEllipse(myPenBlue, x2 - 7, y2, width2 + 1, height2)
            'MIDDLE POINT x2M1 AND y2M1
            Dim x2_M1 As Single = 1 * (x2 / 2 + x1_2 / 2)
            Dim y2_M1 As Single = 1 * (y1 / 2 + y2 / 2)
            Dim width2_M1 As Single = 7
            Dim height2_M1 As Single = 7
            'MIDDLE POINT x3M2_ and y3M2
            Dim x3_M2 As Single = 1 * (x2_M1 / 2 + x1_2 / 2)
            Dim y3_M2 As Single = 1 * (y1_2 / 2 + y2_M1 / 2)
            Dim width3_M2 As Single = 7
            Dim height3_M2 As Single = 7

            Dim x5_IX4 As Single = 1 * (x3_M2 / 2 + ((x2 + 2) / 2))
            Dim y5_IY4 As Single = 1 * (y2 / 2 + y3_M2 / 2)
            Dim width5_IX4 As Single = 7
            Dim height5_IY4 As Single = 7

            Dim x6_I4M As Single = 1 * (x2_M1 / 2 + x2 / 2)
            Dim y6_I4M As Single = 1 * (y2 / 2 + y2_M1 / 2)
            Dim width6_I4M As Single = 7
            Dim height6_I4M As Single = 7

            'CALCULATION of POINT ON MY DRAWING: x6_I4M and y5_IY4.
            Dim x6_IX4 As Single = 1 * (x6_I4M / 2 + x5_IX4 / 2)
            Dim y6_IY4 As Single = 1 * (y5_IY4 / 2 + y6_I4M / 2)
            Dim width6_IX4 As Single = 7
            Dim height6_IY4 As Single = 7

            Button3.PerformClick()

            myPenBlack.Dispose()
            myPen.Dispose()
            myPenBlue.Dispose()
            myPenGreen.Dispose()
            font_Verdana8.Dispose()
            g.Dispose()
        Catch ex As Exception
            MsgBox("Uppgifter saknas, beräkningarna är inte slutförda")
            Label15.Text = ""
            Label15.BackColor = Color.Silver
            Button12.BackColor = Color.GreenYellow
            DisposeAll(g, myPen, myPenBlack, myPenBlue, myPenGreen, font_Verdana8)
        End Try
    End Sub

    ''' <summary>
    ''' Shows WPS first and then closes this form. Without a Handles clause this runs only if
    ''' attached with AddHandler or called directly; ToolStripButton1_Click_1 repeats the same steps
    ''' and is bound through Handles.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As System.EventArgs)
        Dim WpsCall As New WPS
        WPS.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reveals Panel4 and Label32, fills the label with the PREN explanation, then shows a notice.
    ''' MessageBox.Show blocks until it is closed, so the Khaki panel color and Button19 appear only
    ''' after that.
    ''' </summary>
    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click

        Panel4.Show()
        Panel4.Focus()
        Label32.Show()


        ' The explanation is built with & and line continuations, with vbCrLf splitting it into
        ' separate lines in the label.
        Label32.Text = "(Information om vad är PREN ?) Punktfrätningsmotståndsekvivalenttal (PREN) är en viktig egenskap att fundera på" & vbCrLf & "när man väljer komponänter och material för ett prospekt. Men motståndsnivåerna förändras baserat på mettalgurgisk sammansättning och med det stora utbudet av alternativ som finns idag är det nästan omöjligt" & vbCrLf & "att ha en klar uppfattning om korrosionsbeständigheten bara genom att se på namn eller en klass" & vbCrLf & "Det är här PRENs Nr kan hjälpa),även om det inte är absoluta siffror,erbjuder PREN ett enkelt sätt att jämföra olika legeringar.En PREN bör inte tas absolut! Med andra ord ,en skillnad på 0,5 indikerar inte nödvändigtvis en exakt skillnad i" & vbCrLf & _
            "gropkorrosionsbeständighet  eftersom egenskaperna för olika legeringar och kvaliteter varierar." & vbCrLf & "Faktum är att att Pren bara är jämförbara inom samma familj.(Austenitiska,ferritiska,duplexa,etc,)I de flesta fall kräver komponänter för användning i olje, gasindustrin, pappersbruk, ett PREN högre än 32." & vbCrLf & _
            "Speciellt superduplexa-stålen är föremål för strängare begränsningar för PREN än vad som antyds av den lägsta sammansättningen av EN-kvaliten." & vbCrLf & "Tillexempel kräver motsvarande ASTM-klass eller specifickationerna för olje och gasindustrin t,ex.NORSOK eller NACE, vanligtvis minst PREN 40" & vbCrLf & _
            "För vätesulfid miljöer (H2S) och havsvatten.Används vanligtvis ett PREN på 40 eller högre." & vbCrLf & "Denna formelen %Cr+3.3 x %Mo + 0.5 x %W + 16 x %N  används vanligtvis för rostfria och duplexlegeringar med eller utan Wolfram, Det finns ett antal räkne formler för olika grundmaterial." & vbCrLf


        ' The notice asks each user to check the computed PREN values and to ask an expert when
        ' unsure.
        MessageBox.Show("Varje användare får nu själv kontrollera framtagna PREN:NR så dessa stämmer enl förväntningarna." + vbCr +
                              " Finns en osäkerhet så ta kontakt med någon sakkunnig och rådfråga", "Information")
        Panel4.BackColor = Color.Khaki
        Button19.Show()


    End Sub

    ''' <summary>
    ''' Computes PREN from the four input boxes into TextBox5.
    ''' </summary>
    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click
        'Formel PREN talet: %Cr+3.3x(Mo+0.5xW)+16xN
        Try
            ' TextBox1 counts once, TextBox2 3.3 times, TextBox3 1.65 times (3.3 x 0.5) and
            ' TextBox4 16 times. Example: 22, 3, 0 and 0.17 give 22 + 9.9 + 0 + 2.72 = 34.62. CDbl
            ' reads each box with the current culture; an empty or non-numeric box throws before
            ' the assignment, so TextBox5 keeps its old text.
            TextBox5.Text = CDbl(TextBox1.Text) * (1) + 3.3 * (CDbl(TextBox2.Text) + 0.5 * CDbl(TextBox3.Text)) + (16 * CDbl(TextBox4.Text))
            ' FormatNumber parses the text just written back into a number and rounds it to two
            ' decimals. For example, 34.624 becomes 34.62, shown as 34,62 under a comma-decimal
            ' culture.
            TextBox5.Text = FormatNumber(TextBox5.Text, 2)
        Catch ex As Exception
            ' Same message as the drawing handlers: data is missing and the calculation was not
            ' completed.
            MsgBox("Uppgifter saknas, beräkningarna är inte slutförda")
        End Try
    End Sub

    ''' <summary>
    ''' Resets the four inputs and the result to zero, written with a comma as decimal separator.
    ''' </summary>
    Private Sub Button21_Click(sender As System.Object, e As System.EventArgs) Handles Button21.Click
        TextBox1.Text = "0,00"
        TextBox2.Text = "0,00"
        TextBox3.Text = "0,00"
        TextBox4.Text = "0,00"
        TextBox5.Text = "0,00"
    End Sub

    ''' <summary>
    ''' Bound to ToolStripButton1 through Handles: shows the WPS window, then closes this form.
    ''' </summary>
    Private Sub ToolStripButton1_Click_1(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        Dim WpsCall As New WPS
        WPS.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Disposes each argument in order and skips Nothing entries, so a Catch block can pass every
    ''' resource it declared whether or not it was created before the failure.
    ''' </summary>
    Private Sub DisposeAll(ParamArray items() As IDisposable)
        For Each item As IDisposable In items
            If item IsNot Nothing Then item.Dispose()
        Next
    End Sub
End Class
