' Prints a single page that rebuilds the form on paper. Two picture-box snapshots are pasted
' first. A grid of bordered cells is then drawn, each holding the current text of one of the
' form's labels, text boxes, combo boxes or date picker, in that control's font. Every coordinate
' is a fixed number in the page's default unit, and cells in most rows abut so that each row runs
' from x 55 to x 770. All drawing happens in one Try block, so any exception shows a message and
' cancels the print job; HasMorePages is never set, so the job ends after this page.
Partial Class WPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' PrintDocument1 raises PrintPage for each page and passes the printer's Graphics in e. The
    ''' default page unit for printer Graphics is hundredths of an inch, so x 770 is 7.7 inches from
    ''' the page origin and a 20-unit row is a fifth of an inch. Moving a cell means changing both
    ''' its DrawRectangle and its text position or layout RectangleF, because the two are separate
    ''' numbers.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' One-unit black pen for every cell border and the single vertical line. The same instance
        ' is reused for the whole page and disposed after the last draw call near the end of the
        ' Try block.
        Dim myPen As Pen = New Pen(Drawing.Color.Black, _
        1)
        ' Shared format for every DrawString call that takes a RectangleF. Calls that draw from a
        ' bare point pass no format, so their text starts at that point, left aligned, and is
        ' neither wrapped nor clipped.
        Dim myFormat = New StringFormat()
        ' Center alignment centres text horizontally in the layout rectangle, while vertical
        ' alignment keeps its default of Near (top). That is why most layout rectangles start 3
        ' units below their border's top edge: the offset is the only top padding the text gets.
        ' Text wider than its layout rectangle wraps, and lines beyond the rectangle's height are
        ' clipped.
        myFormat.Alignment = StringAlignment.Center

        ' Create an image.
        Dim image As New Bitmap(445, 335)

        ' DrawToBitmap renders the picture box into the target bounds, here placed at 90,105
        ' inside the 445 x 335 bitmap. Only the control's top-left 355 x 230 pixels fit, and the
        ' 90-wide left strip and 105-high top strip keep the new bitmap's initial transparent
        ' pixels, so nothing is printed there.
        PictureBox1.DrawToBitmap(image, _
        New System.Drawing.Rectangle(90, 105, image.Width, _
        image.Height))
        ' Receives the same bitmap and the same 90,105 offset as the call above, so whatever it
        ' renders into the image shares the picture box's origin.
        DrawChildrenToBitmap(PictureBox1, image, 90, 105)

        ' The image is pasted before any border or text, so every later cell paints on top of it.
        ' DrawImage with only a Point sizes the image from the bitmap's resolution, so its size on
        ' paper in hundredths of an inch depends on that DPI rather than being one unit per pixel.
        ' In pixel terms the visible content begins at 305 + 90, 150 + 105, that is 395,255, the
        ' block to the right of the combo-box column and below row 236.
        e.Graphics.DrawImage(image, _
              New Point(305, 150))

        ' Second snapshot: PictureBox2 is rendered at 32,15 inside a 272 x 89 bitmap, which leaves
        ' 272 - 32 = 240 by 89 - 15 = 74 pixels of the control. No DrawChildrenToBitmap pass is
        ' made for this one.
        Dim image1 As New Bitmap(272, 89)
        PictureBox2.DrawToBitmap(image1, _
            New System.Drawing.Rectangle(32, 15, image1.Width, _
            image1.Height))

        ' The visible part is 240 x 74 pixels, the same numbers as the frame drawn later at 55,61
        ' with size 240 x 74. In pixel terms the content starts at 24 + 32, 47 + 15 = 56,62, one
        ' unit inside that frame's corner; how exactly it lines up on paper again depends on the
        ' bitmap's resolution.
        e.Graphics.DrawImage(image1, _
              New Point(24, 47))
        ' The Try covers every cell, so an exception at any control abandons the rest of the page
        ' and goes to the handler at the bottom.
        Try
            ' Reading licens.eval inside the Try means any exception it raises produces the same
            ' error dialog and cancelled print as a drawing failure.
            Dim eval As Boolean = licens.eval
            '........VANSTER MARGINALEN.......
            'VERTIKALLA STRECK
            e.Graphics.DrawLine(myPen, 770, 236, 770, 495)
            ''HORISONTELLA
            'En bit upp på höger sida
            e.Graphics.DrawRectangle(myPen, 561, 61, 209, 26)
            ' The top-right strip (y 61 to 87, height 26) is made of three abutting cells:
            ' ComboBox1 at 480-536 and Label2 at 536-561, both drawn near the end of the method,
            ' then this TextBox2 cell at 561-770. The text starts 7 units below the top edge from
            ' a point, so it is left aligned and may run past the border if long.
            e.Graphics.DrawString(Me.TextBox2.Text, Me.TextBox2.Font, Brushes.Black, 561, 68)

            ' Rows at y 87 and y 111 are 24 high instead of 20. Label3 and Label4 fill 480-605 of
            ' these rows later on, and the text boxes here take 605-770, so 125 + 165 covers the
            ' 290 units from 480 to 770.
            e.Graphics.DrawRectangle(myPen, 605, 87, 165, 24)
            e.Graphics.DrawString(Me.TextBox3.Text, Me.TextBox3.Font, Brushes.Black, 605, 93)

            e.Graphics.DrawRectangle(myPen, 605, 111, 165, 24)
            e.Graphics.DrawString(Me.TextBox4.Text, Me.TextBox4.Font, Brushes.Black, 605, 117)

            ' The left block starts at the frame's bottom edge (y 135) and steps down 20 per row.
            ' Label5, Label6 and Label7 fill 55-170, and TextBox5, TextBox6 and TextBox7 fill
            ' 170-313. Their text starts 4 units below each top edge.
            e.Graphics.DrawRectangle(myPen, 170, 135, 143, 20)
            e.Graphics.DrawString(Me.TextBox5.Text, Me.TextBox5.Font, Brushes.Black, 170, 139)

            e.Graphics.DrawRectangle(myPen, 170, 155, 143, 20)
            e.Graphics.DrawString(Me.TextBox6.Text, Me.TextBox6.Font, Brushes.Black, 170, 159)

            e.Graphics.DrawRectangle(myPen, 170, 175, 143, 20)
            e.Graphics.DrawString(Me.TextBox7.Text, Me.TextBox7.Font, Brushes.Black, 170, 179)

            ' Row 135 tiles as Label5 55-170, TextBox5 170-313, Label8 313-480, Label9 480-605 and
            ' this cell 605-770. The widths 115 + 143 + 167 + 125 + 165 add up to 715, the
            ' distance from 55 to 770.
            e.Graphics.DrawRectangle(myPen, 605, 135, 165, 20)
            e.Graphics.DrawString(Me.TextBox8.Text, Me.TextBox8.Font, Brushes.Black, 605, 139)

            ' This is the narrow last cell of row 155 (733-770), and its text starts at 745, 12
            ' units in. The rest of that row is TextBox6 170-313, Label95 313-518, Label10
            ' 518-588, the date cell 588-663 and Label11 663-733.
            e.Graphics.DrawRectangle(myPen, 733, 155, 37, 20)
            e.Graphics.DrawString(Me.TextBox10.Text, Me.TextBox10.Font, Brushes.Black, 745, 159)

            ' Row 175 continues after TextBox7 with Label12 at 313-378, this 202-wide cell at
            ' 378-580, Label13 at 580-640 and TextBox12 at 640-770.
            e.Graphics.DrawRectangle(myPen, 378, 175, 202, 20)
            e.Graphics.DrawString(Me.TextBox11.Text, Me.TextBox11.Font, Brushes.Black, 378, 179)

            e.Graphics.DrawRectangle(myPen, 640, 175, 130, 20)
            e.Graphics.DrawString(Me.TextBox12.Text, Me.TextBox12.Font, Brushes.Black, 640, 179)

            ' From here most value cells centre their text. The border and the layout RectangleF
            ' share x and width, and the RectangleF starts 3 units lower. Here the 21-wide cell at
            ' 435 centres text on x 435 + 21 / 2 = 445.5, between Label33 (395-435) and Label99
            ' (456-504).
            e.Graphics.DrawRectangle(myPen, 435, 236, 21, 20)
            Dim r2f As New RectangleF(435, 239, 21, 20)
            e.Graphics.DrawString(Me.TextBox16.Text, Me.TextBox16.Font, Brushes.Black, r2f, myFormat)

            ' Row 496 holds eight cells with widths 225, 115, 65, 60, 65, 60, 65 and 60, which add
            ' up to 715. The label cells Label35, Label36, Label100 and Label101 are drawn further
            ' down and alternate with the text boxes here.
            e.Graphics.DrawRectangle(myPen, 280, 496, 115, 20)
            Dim r13f As New RectangleF(280, 499, 115, 20)
            e.Graphics.DrawString(Me.TextBox18.Text, Me.TextBox18.Font, Brushes.Black, r13f, myFormat)

            e.Graphics.DrawRectangle(myPen, 460, 496, 60, 20)
            ' This layout rectangle (x 455, width 67) is wider than its border (x 460, width 60).
            ' Centred text therefore sits on x 488.5 rather than the border's midpoint at 490, and
            ' text up to 67 wide can extend 5 units left and 2 units right of the border.
            Dim r25f As New RectangleF(455, 499, 67, 20)
            e.Graphics.DrawString(Me.TextBox19.Text, Me.TextBox19.Font, Brushes.Black, r25f, myFormat)
            'GIVEN WELDING PROCEDURE TABELL
            e.Graphics.DrawRectangle(myPen, 55, 536, 30, 20)
            ' This is the first of three data rows (y 536, 556 and 576) under the header labels
            ' drawn later at y 516. Columns break at x 55, 85, 180, 270, 450, 492, 602, 686 and
            ' 770, widths that add up to 715. The text-box number rises by 8 per row: 20-27, then
            ' 28-35, then 36-43.
            Dim r36f As New RectangleF(55, 539, 30, 20)
            e.Graphics.DrawString(Me.TextBox20.Text, Me.TextBox20.Font, Brushes.Black, r36f, myFormat)
            '......pass...
            e.Graphics.DrawRectangle(myPen, 85, 536, 95, 20)
            ' In the second column the layout rectangle (x 83, width 98) starts 2 units left of
            ' its border (x 85, width 95) and is 3 units wider. Text centres on x 132 against the
            ' border's 132.5. The same pair repeats in the two rows below.
            Dim r47f As New RectangleF(83, 539, 98, 20)
            e.Graphics.DrawString(Me.TextBox21.Text, Me.TextBox21.Font, Brushes.Black, r47f, myFormat)
            '....style

            e.Graphics.DrawRectangle(myPen, 180, 536, 90, 20)
            Dim r58f As New RectangleF(180, 539, 90, 20)
            e.Graphics.DrawString(Me.TextBox22.Text, Me.TextBox22.Font, Brushes.Black, r58f, myFormat)
            'processtyper
            e.Graphics.DrawRectangle(myPen, 270, 536, 180, 20)
            ' From the third column on, border and layout rectangle share x and width, so text
            ' centres exactly on the border's midpoint, for example 270 + 180 / 2 = 360 in this
            ' widest column of the table.
            Dim r69f As New RectangleF(270, 539, 180, 20)
            e.Graphics.DrawString(Me.TextBox23.Text, Me.TextBox23.Font, Brushes.Black, r69f, myFormat)
            'tjockleksområde
            e.Graphics.DrawRectangle(myPen, 450, 536, 42, 20)
            Dim r70f As New RectangleF(450, 539, 42, 20)
            e.Graphics.DrawString(Me.TextBox24.Text, Me.TextBox24.Font, Brushes.Black, r70f, myFormat)
            'Elektrisk data
            e.Graphics.DrawRectangle(myPen, 492, 536, 110, 20)
            Dim r81f As New RectangleF(492, 539, 110, 20)
            e.Graphics.DrawString(Me.TextBox25.Text, Me.TextBox25.Font, Brushes.Black, r81f, myFormat)
            'polaritet
            e.Graphics.DrawRectangle(myPen, 602, 536, 84, 20)
            Dim r92f As New RectangleF(602, 539, 84, 20)
            e.Graphics.DrawString(Me.TextBox26.Text, Me.TextBox26.Font, Brushes.Black, r92f, myFormat)
            'värmeinmatning
            e.Graphics.DrawRectangle(myPen, 686, 536, 84, 20)
            Dim r103f As New RectangleF(686, 539, 84, 20)
            e.Graphics.DrawString(Me.TextBox27.Text, Me.TextBox27.Font, Brushes.Black, r103f, myFormat)
            'pass
            e.Graphics.DrawRectangle(myPen, 55, 556, 30, 20)
            ' The second row repeats the first row's x positions and widths, with each border y
            ' moved from 536 to 556 and each layout y from 539 to 559.
            Dim r114f As New RectangleF(55, 559, 30, 20)
            e.Graphics.DrawString(Me.TextBox28.Text, Me.TextBox28.Font, Brushes.Black, r114f, myFormat)
            'pass
            e.Graphics.DrawRectangle(myPen, 85, 556, 95, 20)
            ' The same 2-unit-left, 3-unit-wider layout offset as in the first row's second
            ' column.
            Dim r125f As New RectangleF(83, 559, 98, 20)
            e.Graphics.DrawString(Me.TextBox29.Text, Me.TextBox29.Font, Brushes.Black, r125f, myFormat)
            'style
            e.Graphics.DrawRectangle(myPen, 180, 556, 90, 20)
            Dim r136f As New RectangleF(180, 559, 90, 20)
            e.Graphics.DrawString(Me.TextBox30.Text, Me.TextBox30.Font, Brushes.Black, r136f, myFormat)
            'processtypen
            e.Graphics.DrawRectangle(myPen, 270, 556, 180, 20)
            Dim r147f As New RectangleF(270, 559, 180, 20)
            e.Graphics.DrawString(Me.TextBox31.Text, Me.TextBox31.Font, Brushes.Black, r147f, myFormat)
            'tjockleksområde
            e.Graphics.DrawRectangle(myPen, 450, 556, 42, 20)
            Dim r158f As New RectangleF(450, 559, 42, 20)
            e.Graphics.DrawString(Me.TextBox32.Text, Me.TextBox32.Font, Brushes.Black, r158f, myFormat)
            'Elektrisk data
            e.Graphics.DrawRectangle(myPen, 492, 556, 110, 20)
            Dim r169f As New RectangleF(492, 559, 110, 20)
            e.Graphics.DrawString(Me.TextBox33.Text, Me.TextBox33.Font, Brushes.Black, r169f, myFormat)
            'polaritet
            e.Graphics.DrawRectangle(myPen, 602, 556, 84, 20)
            Dim r1710f As New RectangleF(602, 559, 84, 20)
            e.Graphics.DrawString(Me.TextBox34.Text, Me.TextBox34.Font, Brushes.Black, r1710f, myFormat)
            'värmeinmatning
            e.Graphics.DrawRectangle(myPen, 686, 556, 84, 20)
            Dim r1811f As New RectangleF(686, 559, 84, 20)
            e.Graphics.DrawString(Me.TextBox35.Text, Me.TextBox35.Font, Brushes.Black, r1811f, myFormat)
            'pass 
            e.Graphics.DrawRectangle(myPen, 55, 576, 30, 20)
            ' The third and last data row of the first table, 20 units lower again (576 border,
            ' 579 text). Its bottom edge at 596 is the top of the row holding TextBox44 and
            ' TextBox45.
            Dim r1912f As New RectangleF(55, 579, 30, 20)
            e.Graphics.DrawString(Me.TextBox36.Text, Me.TextBox36.Font, Brushes.Black, r1912f, myFormat)
            'passpecifikation
            e.Graphics.DrawRectangle(myPen, 85, 576, 95, 20)
            Dim r2013f As New RectangleF(83, 579, 98, 20)
            e.Graphics.DrawString(Me.TextBox37.Text, Me.TextBox37.Font, Brushes.Black, r2013f, myFormat)
            'style
            e.Graphics.DrawRectangle(myPen, 180, 576, 90, 20)
            Dim r2114f As New RectangleF(180, 579, 90, 20)
            e.Graphics.DrawString(Me.TextBox38.Text, Me.TextBox38.Font, Brushes.Black, r2114f, myFormat)
            'processtyp
            e.Graphics.DrawRectangle(myPen, 270, 576, 180, 20)
            Dim r2215f As New RectangleF(270, 579, 180, 20)
            e.Graphics.DrawString(Me.TextBox39.Text, Me.TextBox39.Font, Brushes.Black, r2215f, myFormat)
            'tjockleksområde
            e.Graphics.DrawRectangle(myPen, 450, 576, 42, 20)
            Dim r2316f As New RectangleF(450, 579, 42, 20)
            e.Graphics.DrawString(Me.TextBox40.Text, Me.TextBox40.Font, Brushes.Black, r2316f, myFormat)
            'Elektrisk data
            e.Graphics.DrawRectangle(myPen, 492, 576, 110, 20)
            Dim r2417f As New RectangleF(492, 579, 110, 20)
            e.Graphics.DrawString(Me.TextBox41.Text, Me.TextBox41.Font, Brushes.Black, r2417f, myFormat)
            'polaritet
            e.Graphics.DrawRectangle(myPen, 602, 576, 84, 20)
            Dim r2518f As New RectangleF(602, 579, 84, 20)
            e.Graphics.DrawString(Me.TextBox42.Text, Me.TextBox42.Font, Brushes.Black, r2518f, myFormat)
            'värmeinmatning
            e.Graphics.DrawRectangle(myPen, 686, 576, 84, 20)
            Dim r2619f As New RectangleF(686, 579, 84, 20)
            e.Graphics.DrawString(Me.TextBox43.Text, Me.TextBox43.Font, Brushes.Black, r2619f, myFormat)

            ' Row 596 alternates two labels and two values: Label45 at 55-290, this 122-wide cell
            ' at 290-412, Label46 at 412-648, and TextBox45 at 648-770.
            e.Graphics.DrawRectangle(myPen, 290, 596, 122, 20)
            Dim r2720f As New RectangleF(290, 599, 122, 20)
            e.Graphics.DrawString(Me.TextBox44.Text, Me.TextBox44.Font, Brushes.Black, r2720f, myFormat)

            e.Graphics.DrawRectangle(myPen, 648, 596, 122, 20)
            Dim r2821f As New RectangleF(648, 599, 122, 20)
            e.Graphics.DrawString(Me.TextBox45.Text, Me.TextBox45.Font, Brushes.Black, r2821f, myFormat)

            'POSITIONER O.D.
            'pass
            e.Graphics.DrawRectangle(myPen, 55, 636, 30, 20)
            ' Second table: the header is at y 616 and the three data rows are at 636, 656 and
            ' 676. Its six columns break at 55, 85, 170, 310, 540, 620 and 770 with widths 30, 85,
            ' 140, 230, 80 and 150, again adding up to 715. Text-box numbers advance by 6 per row:
            ' 46-51, 52-57, 58-63.
            Dim r2922f As New RectangleF(55, 639, 30, 20)

            e.Graphics.DrawString(Me.TextBox46.Text, Me.TextBox46.Font, Brushes.Black, r2922f, myFormat)
            'passpecifikation
            e.Graphics.DrawRectangle(myPen, 85, 636, 85, 20)
            ' Unlike the first table's second column, this layout rectangle matches its border
            ' exactly (x 85, width 85), so text centres on x 127.5.
            Dim r3023f As New RectangleF(85, 639, 85, 20)
            e.Graphics.DrawString(Me.TextBox47.Text, Me.TextBox47.Font, Brushes.Black, r3023f, myFormat)
            'style
            e.Graphics.DrawRectangle(myPen, 170, 636, 140, 20)
            Dim r3124f As New RectangleF(170, 639, 140, 20)
            e.Graphics.DrawString(Me.TextBox48.Text, Me.TextBox48.Font, Brushes.Black, r3124f, myFormat)
            'processtyp
            e.Graphics.DrawRectangle(myPen, 310, 636, 230, 20)
            Dim r3225f As New RectangleF(310, 639, 230, 20)
            e.Graphics.DrawString(Me.TextBox49.Text, Me.TextBox49.Font, Brushes.Black, r3225f, myFormat)
            'tjockleksområde
            e.Graphics.DrawRectangle(myPen, 540, 636, 80, 20)
            Dim r3326f As New RectangleF(540, 639, 80, 20)
            e.Graphics.DrawString(Me.TextBox50.Text, Me.TextBox50.Font, Brushes.Black, r3326f, myFormat)
            'Elektrisk data
            e.Graphics.DrawRectangle(myPen, 620, 636, 150, 20)
            Dim r3427f As New RectangleF(620, 639, 150, 20)
            e.Graphics.DrawString(Me.TextBox51.Text, Me.TextBox51.Font, Brushes.Black, r3427f, myFormat)
            'pass 
            e.Graphics.DrawRectangle(myPen, 55, 656, 30, 20)

            ' The second row of this table uses the same columns shifted down 20 (656 border, 659
            ' text).
            Dim r3528f As New RectangleF(55, 659, 30, 20)
            e.Graphics.DrawString(Me.TextBox52.Text, Me.TextBox52.Font, Brushes.Black, r3528f, myFormat)

            'passpecifikation
            e.Graphics.DrawRectangle(myPen, 85, 656, 85, 20)

            Dim r3629f As New RectangleF(85, 659, 85, 20)
            e.Graphics.DrawString(Me.TextBox53.Text, Me.TextBox53.Font, Brushes.Black, r3629f, myFormat)
            'style
            e.Graphics.DrawRectangle(myPen, 170, 656, 140, 20)
            Dim r3730f As New RectangleF(170, 659, 140, 20)
            e.Graphics.DrawString(Me.TextBox54.Text, Me.TextBox54.Font, Brushes.Black, r3730f, myFormat)
            'processtyp
            e.Graphics.DrawRectangle(myPen, 310, 656, 230, 20)

            Dim r3831f As New RectangleF(310, 659, 230, 20)
            e.Graphics.DrawString(Me.TextBox55.Text, Me.TextBox55.Font, Brushes.Black, r3831f, myFormat)
            'tjockleksområde
            e.Graphics.DrawRectangle(myPen, 540, 656, 80, 20)

            Dim r3932f As New RectangleF(540, 659, 80, 20)
            e.Graphics.DrawString(Me.TextBox56.Text, Me.TextBox56.Font, Brushes.Black, r3932f, myFormat)
            'Elektrisk data
            e.Graphics.DrawRectangle(myPen, 620, 656, 150, 20)

            Dim r4033f As New RectangleF(620, 659, 150, 20)
            e.Graphics.DrawString(Me.TextBox57.Text, Me.TextBox57.Font, Brushes.Black, r4033f, myFormat)
            'pass 
            e.Graphics.DrawRectangle(myPen, 55, 676, 30, 20)

            ' The third row sits at 676/679, and its bottom edge at 696 meets the row of preheat
            ' and interpass values below.
            Dim r4134f As New RectangleF(55, 679, 30, 20)
            e.Graphics.DrawString(Me.TextBox58.Text, Me.TextBox58.Font, Brushes.Black, r4134f, myFormat)
            'passpecifikation
            e.Graphics.DrawRectangle(myPen, 85, 676, 85, 20)

            Dim r4235f As New RectangleF(85, 679, 85, 20)

            e.Graphics.DrawString(Me.TextBox59.Text, Me.TextBox59.Font, Brushes.Black, r4235f, myFormat)
            'style
            e.Graphics.DrawRectangle(myPen, 170, 676, 140, 20)

            Dim r4336f As New RectangleF(170, 679, 140, 20)
            e.Graphics.DrawString(Me.TextBox60.Text, Me.TextBox60.Font, Brushes.Black, r4336f, myFormat)
            'processtyp
            e.Graphics.DrawRectangle(myPen, 310, 676, 230, 20)

            Dim r4437f As New RectangleF(310, 679, 230, 20)
            e.Graphics.DrawString(Me.TextBox61.Text, Me.TextBox61.Font, Brushes.Black, r4437f, myFormat)
            'tjockleksområde
            e.Graphics.DrawRectangle(myPen, 540, 676, 80, 20)

            Dim r4538f As New RectangleF(540, 679, 80, 20)
            e.Graphics.DrawString(Me.TextBox62.Text, Me.TextBox62.Font, Brushes.Black, r4538f, myFormat)
            'Elektrisk data
            e.Graphics.DrawRectangle(myPen, 620, 676, 150, 20)

            Dim r4639f As New RectangleF(620, 679, 150, 20)
            e.Graphics.DrawString(Me.TextBox63.Text, Me.TextBox63.Font, Brushes.Black, r4639f, myFormat)

            'styrka vid Preheating
            e.Graphics.DrawRectangle(myPen, 400, 696, 35, 20)

            ' Row 696 mixes labels with three short value cells: Label53 55-170, Label54 170-240,
            ' Label55 240-400, this 35-wide cell 400-435, Label56 435-570, TextBox65 570-605,
            ' Label57 605-670 and TextBox66 670-770.
            Dim r4740f As New RectangleF(400, 699, 35, 20)
            e.Graphics.DrawString(Me.TextBox64.Text, Me.TextBox64.Font, Brushes.Black, r4740f, myFormat)
            'styrka vid maximal interpass temp.
            e.Graphics.DrawRectangle(myPen, 570, 696, 35, 20)

            Dim r4841f As New RectangleF(570, 699, 35, 20)
            e.Graphics.DrawString(Me.TextBox65.Text, Me.TextBox65.Font, Brushes.Black, r4841f, myFormat)

            '°C (F EXEMPEL)
            e.Graphics.DrawRectangle(myPen, 670, 696, 100, 20)
            ' The layout rectangle starts 2 units left of its border (668 against 670) with the
            ' same width, so centred text sits on x 718 instead of 720.
            Dim r4942f As New RectangleF(668, 699, 100, 20)
            e.Graphics.DrawString(Me.TextBox66.Text, Me.TextBox66.Font, Brushes.Black, r4942f, myFormat)

            '  PASSDETALJER
            'PASS
            e.Graphics.DrawRectangle(myPen, 55, 751, 55, 20)
            ' Third table: six data rows at y 751, 771, 791, 811, 831 and 851 under a 35-high
            ' header at 716. Each row has 16 columns breaking at 55, 110, 135, 180, 225, 265, 305,
            ' 350, 395, 440, 485, 540, 590, 640, 680, 725 and 770. Each row uses 16 consecutive
            ' text boxes: 67-82, 83-98, 99-114, 115-130, 131-146 and 147-162.
            Dim r5043f As New RectangleF(55, 754, 55, 20)

            e.Graphics.DrawString(Me.TextBox67.Text, Me.TextBox67.Font, Brushes.Black, r5043f, myFormat)
            'SVETSNING/HOPSÖMNING
            e.Graphics.DrawRectangle(myPen, 110, 751, 25, 20)

            ' This is the narrowest column at 25 units. Centred text wider than that wraps, and
            ' any line below the 20-unit rectangle height is clipped, so only what fits on one
            ' short line appears.
            Dim r5144f As New RectangleF(110, 754, 25, 20)
            e.Graphics.DrawString(Me.TextBox68.Text, Me.TextBox68.Font, Brushes.Black, r5144f, myFormat)
            'PROCESSTYP
            e.Graphics.DrawRectangle(myPen, 135, 751, 45, 20)

            Dim r5245f As New RectangleF(135, 754, 45, 20)
            e.Graphics.DrawString(Me.TextBox69.Text, Me.TextBox69.Font, Brushes.Black, r5245f, myFormat)
            'elektriska/fysikalisk data tamperingstermperatur
            e.Graphics.DrawRectangle(myPen, 180, 751, 45, 20)

            Dim r5346f As New RectangleF(180, 754, 45, 20)
            e.Graphics.DrawString(Me.TextBox70.Text, Me.TextBox70.Font, Brushes.Black, r5346f, myFormat)
            'ELEKTRADIAMETER
            e.Graphics.DrawRectangle(myPen, 225, 751, 40, 20)

            Dim r5447f As New RectangleF(225, 754, 40, 20)
            e.Graphics.DrawString(Me.TextBox71.Text, Me.TextBox71.Font, Brushes.Black, r5447f, myFormat)
            'SKYDDSGAS
            e.Graphics.DrawRectangle(myPen, 265, 751, 40, 20)
            Dim r5548f As New RectangleF(265, 754, 40, 20)
            e.Graphics.DrawString(Me.TextBox72.Text, Me.TextBox72.Font, Brushes.Black, r5548f, myFormat)
            'ELEKTROD/FLUX KLASSIFICERING
            e.Graphics.DrawRectangle(myPen, 305, 751, 45, 20)
            Dim r5649f As New RectangleF(305, 754, 45, 20)
            e.Graphics.DrawString(Me.TextBox73.Text, Me.TextBox73.Font, Brushes.Black, r5649f, myFormat)
            'ELEKTROD/FULX FABRIKAT
            e.Graphics.DrawRectangle(myPen, 350, 751, 45, 20)

            Dim r5750f As New RectangleF(350, 754, 45, 20)
            e.Graphics.DrawString(Me.TextBox74.Text, Me.TextBox74.Font, Brushes.Black, r5750f, myFormat)
            'STRÖM A
            e.Graphics.DrawRectangle(myPen, 395, 751, 45, 20)

            Dim r5851f As New RectangleF(395, 754, 45, 20)
            e.Graphics.DrawString(Me.TextBox75.Text, Me.TextBox75.Font, Brushes.Black, r5851f, myFormat)
            'SPÄNNING
            e.Graphics.DrawRectangle(myPen, 440, 751, 45, 20)

            Dim r5952f As New RectangleF(440, 754, 45, 20)
            e.Graphics.DrawString(Me.TextBox76.Text, Me.TextBox76.Font, Brushes.Black, r5952f, myFormat)

            'POLARITET
            e.Graphics.DrawRectangle(myPen, 485, 751, 55, 20)

            Dim r6053f As New RectangleF(485, 754, 55, 20)
            e.Graphics.DrawString(Me.TextBox77.Text, Me.TextBox77.Font, Brushes.Black, r6053f, myFormat)
            'KONTROLL SPÄNNING
            e.Graphics.DrawRectangle(myPen, 540, 751, 50, 20)

            Dim r6154f As New RectangleF(540, 754, 50, 20)
            e.Graphics.DrawString(Me.TextBox78.Text, Me.TextBox78.Font, Brushes.Black, r6154f, myFormat)

            'SVETSHAST
            e.Graphics.DrawRectangle(myPen, 590, 751, 50, 20)

            Dim r6255f As New RectangleF(590, 754, 50, 20)
            e.Graphics.DrawString(Me.TextBox79.Text, Me.TextBox79.Font, Brushes.Black, r6255f, myFormat)

            'ALLM. VOLYM ML/MIN
            e.Graphics.DrawRectangle(myPen, 640, 751, 40, 20)

            Dim r6356f As New RectangleF(640, 754, 40, 20)
            e.Graphics.DrawString(Me.TextBox80.Text, Me.TextBox80.Font, Brushes.Black, r6356f, myFormat)
            'KONTAKTROR
            e.Graphics.DrawRectangle(myPen, 680, 751, 45, 20)

            Dim r6457f As New RectangleF(680, 754, 45, 20)
            e.Graphics.DrawString(Me.TextBox81.Text, Me.TextBox81.Font, Brushes.Black, r6457f, myFormat)
            'HAST
            e.Graphics.DrawRectangle(myPen, 725, 751, 45, 20)
            Dim r6558f As New RectangleF(725, 754, 45, 20)
            e.Graphics.DrawString(Me.TextBox82.Text, Me.TextBox82.Font, Brushes.Black, r6558f, myFormat)

            '2 pass
            'PASS
            e.Graphics.DrawRectangle(myPen, 55, 771, 55, 20)
            ' The second row repeats every column of the first, with borders moved from 751 to 771
            ' and layout rectangles from 754 to 774.
            Dim r6659f As New RectangleF(55, 774, 55, 20)
            e.Graphics.DrawString(Me.TextBox83.Text, Me.TextBox83.Font, Brushes.Black, r6659f, myFormat)
            'SVETSNING/HOPSÖMNING
            e.Graphics.DrawRectangle(myPen, 110, 771, 25, 20)
            Dim r6760f As New RectangleF(110, 774, 25, 20)
            e.Graphics.DrawString(Me.TextBox84.Text, Me.TextBox84.Font, Brushes.Black, r6760f, myFormat)
            'PROCESSTYP
            e.Graphics.DrawRectangle(myPen, 135, 771, 45, 20)
            Dim r6861f As New RectangleF(135, 774, 45, 20)
            e.Graphics.DrawString(Me.TextBox85.Text, Me.TextBox85.Font, Brushes.Black, r6861f, myFormat)
            'elektriska/fysikalisk data tamperingstemperatur
            e.Graphics.DrawRectangle(myPen, 180, 771, 45, 20)
            Dim r6962f As New RectangleF(180, 774, 45, 20)
            e.Graphics.DrawString(Me.TextBox86.Text, Me.TextBox86.Font, Brushes.Black, r6962f, myFormat)
            'ELEKTRAD-DIAMETER
            e.Graphics.DrawRectangle(myPen, 225, 771, 40, 20)
            Dim r7063f As New RectangleF(225, 774, 40, 20)
            e.Graphics.DrawString(Me.TextBox87.Text, Me.TextBox87.Font, Brushes.Black, r7063f, myFormat)
            'SKYDDSGAS
            e.Graphics.DrawRectangle(myPen, 265, 771, 40, 20)
            Dim r7164f As New RectangleF(265, 774, 40, 20)
            e.Graphics.DrawString(Me.TextBox88.Text, Me.TextBox88.Font, Brushes.Black, r7164f, myFormat)
            'ELEKTROD/FLUX KLASSIFICERING
            e.Graphics.DrawRectangle(myPen, 305, 771, 45, 20)
            Dim r7265f As New RectangleF(305, 774, 45, 20)
            e.Graphics.DrawString(Me.TextBox89.Text, Me.TextBox89.Font, Brushes.Black, r7265f, myFormat)
            'ELEKTROD/FULX FABRIKAT
            e.Graphics.DrawRectangle(myPen, 350, 771, 45, 20)
            Dim r7366f As New RectangleF(350, 774, 45, 20)
            e.Graphics.DrawString(Me.TextBox90.Text, Me.TextBox90.Font, Brushes.Black, r7366f, myFormat)
            'STRÖM A
            e.Graphics.DrawRectangle(myPen, 395, 771, 45, 20)

            Dim r7467f As New RectangleF(395, 774, 45, 20)
            e.Graphics.DrawString(Me.TextBox91.Text, Me.TextBox91.Font, Brushes.Black, r7467f, myFormat)

            'SPÄNNING
            e.Graphics.DrawRectangle(myPen, 440, 771, 45, 20)

            Dim r7568f As New RectangleF(440, 774, 45, 20)
            e.Graphics.DrawString(Me.TextBox92.Text, Me.TextBox92.Font, Brushes.Black, r7568f, myFormat)
            'POLARITET
            e.Graphics.DrawRectangle(myPen, 485, 771, 55, 20)
            Dim r7669f As New RectangleF(485, 774, 55, 20)
            e.Graphics.DrawString(Me.TextBox93.Text, Me.TextBox93.Font, Brushes.Black, r7669f, myFormat)
            'KONTROLL SPÄNNING
            e.Graphics.DrawRectangle(myPen, 540, 771, 50, 20)
            Dim r7770f As New RectangleF(540, 774, 50, 20)
            e.Graphics.DrawString(Me.TextBox94.Text, Me.TextBox94.Font, Brushes.Black, r7770f, myFormat)
            'SVETSHAST
            e.Graphics.DrawRectangle(myPen, 590, 771, 50, 20)
            Dim r7871f As New RectangleF(590, 774, 50, 20)
            e.Graphics.DrawString(Me.TextBox95.Text, Me.TextBox95.Font, Brushes.Black, r7871f, myFormat)

            'ALLM. VOLYM ML/MIN
            e.Graphics.DrawRectangle(myPen, 640, 771, 40, 20)
            Dim r7972f As New RectangleF(640, 774, 40, 20)
            e.Graphics.DrawString(Me.TextBox96.Text, Me.TextBox96.Font, Brushes.Black, r7972f, myFormat)
            'KONTAKTROR
            e.Graphics.DrawRectangle(myPen, 680, 771, 45, 20)
            Dim r8073f As New RectangleF(680, 774, 45, 20)
            e.Graphics.DrawString(Me.TextBox97.Text, Me.TextBox97.Font, Brushes.Black, r8073f, myFormat)
            'HAST
            e.Graphics.DrawRectangle(myPen, 725, 771, 45, 20)

            Dim r8174f As New RectangleF(725, 774, 45, 20)
            e.Graphics.DrawString(Me.TextBox98.Text, Me.TextBox98.Font, Brushes.Black, r8174f, myFormat)
            '3 pass
            'PASS
            e.Graphics.DrawRectangle(myPen, 55, 791, 55, 20)

            ' The third row sits at 791/794. Adding 20 per row to both border and layout y places
            ' the sixth row at 851/854.
            Dim r8275f As New RectangleF(55, 794, 55, 20)
            e.Graphics.DrawString(Me.TextBox99.Text, Me.TextBox99.Font, Brushes.Black, r8275f, myFormat)
            'SVETSNING/HOPSÖMNING
            e.Graphics.DrawRectangle(myPen, 110, 791, 25, 20)

            Dim r8376f As New RectangleF(110, 794, 25, 20)
            e.Graphics.DrawString(Me.TextBox100.Text, Me.TextBox100.Font, Brushes.Black, r8376f, myFormat)
            'PROCESSTYPP
            e.Graphics.DrawRectangle(myPen, 135, 791, 45, 20)

            Dim r8477f As New RectangleF(135, 794, 45, 20)
            e.Graphics.DrawString(Me.TextBox101.Text, Me.TextBox101.Font, Brushes.Black, r8477f, myFormat)
            'elektriska/fysikalisk data tamperingstemperatur
            e.Graphics.DrawRectangle(myPen, 180, 791, 45, 20)

            Dim r8578f As New RectangleF(180, 794, 45, 20)
            e.Graphics.DrawString(Me.TextBox102.Text, Me.TextBox102.Font, Brushes.Black, r8578f, myFormat)
            'ELEKTRAD-DIAMETER
            e.Graphics.DrawRectangle(myPen, 225, 791, 40, 20)

            Dim r8679f As New RectangleF(225, 794, 40, 20)
            e.Graphics.DrawString(Me.TextBox103.Text, Me.TextBox103.Font, Brushes.Black, r8679f, myFormat)
            'SKYDDSGAS
            e.Graphics.DrawRectangle(myPen, 265, 791, 40, 20)

            Dim r87710f As New RectangleF(265, 794, 40, 20)
            e.Graphics.DrawString(Me.TextBox104.Text, Me.TextBox104.Font, Brushes.Black, r87710f, myFormat)
            'ELEKTROD/FLUX KLASSIFICERING
            e.Graphics.DrawRectangle(myPen, 305, 791, 45, 20)

            Dim r88711f As New RectangleF(305, 794, 45, 20)
            e.Graphics.DrawString(Me.TextBox105.Text, Me.TextBox105.Font, Brushes.Black, r88711f, myFormat)
            'ELEKTROD/FULX FABRIKAT
            e.Graphics.DrawRectangle(myPen, 350, 791, 45, 20)

            Dim r89712f As New RectangleF(350, 794, 45, 20)
            e.Graphics.DrawString(Me.TextBox106.Text, Me.TextBox106.Font, Brushes.Black, r89712f, myFormat)
            'STRÖM A
            e.Graphics.DrawRectangle(myPen, 395, 791, 45, 20)

            Dim r90713f As New RectangleF(395, 794, 45, 20)
            e.Graphics.DrawString(Me.TextBox107.Text, Me.TextBox107.Font, Brushes.Black, r90713f, myFormat)
            'SPÄNNING
            e.Graphics.DrawRectangle(myPen, 440, 791, 45, 20)

            Dim r91714f As New RectangleF(440, 794, 45, 20)
            e.Graphics.DrawString(Me.TextBox108.Text, Me.TextBox108.Font, Brushes.Black, r91714f, myFormat)
            'POLARITET
            e.Graphics.DrawRectangle(myPen, 485, 791, 55, 20)
            Dim r92715f As New RectangleF(485, 794, 55, 20)
            e.Graphics.DrawString(Me.TextBox109.Text, Me.TextBox109.Font, Brushes.Black, r92715f, myFormat)
            'KONTROLL SPÄNNING
            e.Graphics.DrawRectangle(myPen, 540, 791, 50, 20)
            Dim r93716f As New RectangleF(540, 794, 50, 20)
            e.Graphics.DrawString(Me.TextBox110.Text, Me.TextBox110.Font, Brushes.Black, r93716f, myFormat)
            'SVETSHAST
            e.Graphics.DrawRectangle(myPen, 590, 791, 50, 20)
            Dim r94717f As New RectangleF(590, 794, 50, 20)
            e.Graphics.DrawString(Me.TextBox111.Text, Me.TextBox111.Font, Brushes.Black, r94717f, myFormat)

            'ALLM. VOLYM ML/MIN
            e.Graphics.DrawRectangle(myPen, 640, 791, 40, 20)
            Dim r95718f As New RectangleF(640, 794, 40, 20)
            e.Graphics.DrawString(Me.TextBox112.Text, Me.TextBox112.Font, Brushes.Black, r95718f, myFormat)
            'KONTAKTROR
            e.Graphics.DrawRectangle(myPen, 680, 791, 45, 20)
            Dim r96719f As New RectangleF(680, 794, 45, 20)
            e.Graphics.DrawString(Me.TextBox113.Text, Me.TextBox113.Font, Brushes.Black, r96719f, myFormat)
            'HAST
            e.Graphics.DrawRectangle(myPen, 725, 791, 45, 20)
            Dim r97720f As New RectangleF(725, 794, 45, 20)
            e.Graphics.DrawString(Me.TextBox114.Text, Me.TextBox114.Font, Brushes.Black, r97720f, myFormat)
            '4 pass
            'PASS 
            e.Graphics.DrawRectangle(myPen, 55, 811, 55, 20)

            ' The fourth row sits at 811/814. Its widths match the header groups above, so each
            ' header border covers whole data columns.
            Dim r98721f As New RectangleF(55, 814, 55, 20)
            e.Graphics.DrawString(Me.TextBox115.Text, Me.TextBox115.Font, Brushes.Black, r98721f, myFormat)
            'SVETSNING/ HOPSÖMNING
            e.Graphics.DrawRectangle(myPen, 110, 811, 25, 20)

            Dim r99722f As New RectangleF(110, 814, 25, 20)
            e.Graphics.DrawString(Me.TextBox116.Text, Me.TextBox116.Font, Brushes.Black, r99722f, myFormat)
            'PROCESTYP
            e.Graphics.DrawRectangle(myPen, 135, 811, 45, 20)

            Dim r100723f As New RectangleF(135, 814, 45, 20)
            e.Graphics.DrawString(Me.TextBox117.Text, Me.TextBox117.Font, Brushes.Black, r100723f, myFormat)
            'elektriska/fysikalisk data tamperingstemperatur
            e.Graphics.DrawRectangle(myPen, 180, 811, 45, 20)

            Dim r101724f As New RectangleF(180, 814, 45, 20)
            e.Graphics.DrawString(Me.TextBox118.Text, Me.TextBox118.Font, Brushes.Black, r101724f, myFormat)
            'ELEKTRAD-DIAMETER
            e.Graphics.DrawRectangle(myPen, 225, 811, 40, 20)

            Dim r102725f As New RectangleF(225, 814, 40, 20)
            e.Graphics.DrawString(Me.TextBox119.Text, Me.TextBox119.Font, Brushes.Black, r102725f, myFormat)
            'SKYDDSGAS
            e.Graphics.DrawRectangle(myPen, 265, 811, 40, 20)
            Dim r103726f As New RectangleF(265, 814, 40, 20)
            e.Graphics.DrawString(Me.TextBox120.Text, Me.TextBox120.Font, Brushes.Black, r103726f, myFormat)
            'ELEKTROD/FLUX KLASSIFICERING
            e.Graphics.DrawRectangle(myPen, 305, 811, 45, 20)
            Dim r104727f As New RectangleF(305, 814, 45, 20)
            e.Graphics.DrawString(Me.TextBox121.Text, Me.TextBox121.Font, Brushes.Black, r104727f, myFormat)

            'ELEKTROD/FULX FABRIKAT
            e.Graphics.DrawRectangle(myPen, 350, 811, 45, 20)

            Dim r105728f As New RectangleF(350, 814, 45, 20)
            e.Graphics.DrawString(Me.TextBox122.Text, Me.TextBox122.Font, Brushes.Black, r105728f, myFormat)
            'STRÖM A
            e.Graphics.DrawRectangle(myPen, 395, 811, 45, 20)

            Dim r106729f As New RectangleF(395, 814, 45, 20)
            e.Graphics.DrawString(Me.TextBox123.Text, Me.TextBox123.Font, Brushes.Black, r106729f, myFormat)
            'SPÄNNING
            e.Graphics.DrawRectangle(myPen, 440, 811, 45, 20)

            Dim r107730f As New RectangleF(440, 814, 45, 20)
            e.Graphics.DrawString(Me.TextBox124.Text, Me.TextBox124.Font, Brushes.Black, r107730f, myFormat)
            'POLARITET
            e.Graphics.DrawRectangle(myPen, 485, 811, 55, 20)

            Dim r108731f As New RectangleF(485, 814, 55, 20)
            e.Graphics.DrawString(Me.TextBox125.Text, Me.TextBox125.Font, Brushes.Black, r108731f, myFormat)
            'KONTROLL SPÄNNING
            e.Graphics.DrawRectangle(myPen, 540, 811, 50, 20)

            Dim r109732f As New RectangleF(540, 814, 50, 20)
            e.Graphics.DrawString(Me.TextBox126.Text, Me.TextBox126.Font, Brushes.Black, r109732f, myFormat)
            'SVETSHAST
            e.Graphics.DrawRectangle(myPen, 590, 811, 50, 20)

            Dim r110733f As New RectangleF(590, 814, 50, 20)
            e.Graphics.DrawString(Me.TextBox127.Text, Me.TextBox127.Font, Brushes.Black, r110733f, myFormat)

            'ALLM. VOLYM ML/MIN
            e.Graphics.DrawRectangle(myPen, 640, 811, 40, 20)
            Dim r111734f As New RectangleF(640, 814, 40, 20)
            e.Graphics.DrawString(Me.TextBox128.Text, Me.TextBox128.Font, Brushes.Black, r111734f, myFormat)
            'KONTAKTROR
            e.Graphics.DrawRectangle(myPen, 680, 811, 45, 20)
            Dim r112735f As New RectangleF(680, 814, 45, 20)
            e.Graphics.DrawString(Me.TextBox129.Text, Me.TextBox129.Font, Brushes.Black, r112735f, myFormat)
            'HAST
            e.Graphics.DrawRectangle(myPen, 725, 811, 45, 20)
            Dim r113736f As New RectangleF(725, 814, 45, 20)
            e.Graphics.DrawString(Me.TextBox130.Text, Me.TextBox130.Font, Brushes.Black, r113736f, myFormat)
            '5 pass __
            'PASS 
            e.Graphics.DrawRectangle(myPen, 55, 831, 55, 20)
            ' The fifth row sits at 831/834, with the same 16 column edges as the header-group
            ' borders at 716.
            Dim r114737f As New RectangleF(55, 834, 55, 20)
            e.Graphics.DrawString(Me.TextBox131.Text, Me.TextBox131.Font, Brushes.Black, r114737f, myFormat)
            'SVETSNING/HOPSÖMNING
            e.Graphics.DrawRectangle(myPen, 110, 831, 25, 20)
            Dim r115738f As New RectangleF(110, 834, 25, 20)
            e.Graphics.DrawString(Me.TextBox132.Text, Me.TextBox132.Font, Brushes.Black, r115738f, myFormat)
            'PROCESSTYP
            e.Graphics.DrawRectangle(myPen, 135, 831, 45, 20)
            Dim r116739f As New RectangleF(135, 834, 45, 20)
            e.Graphics.DrawString(Me.TextBox133.Text, Me.TextBox133.Font, Brushes.Black, r116739f, myFormat)
            'elektriska/fysikalisk data tamperingstemperatur
            e.Graphics.DrawRectangle(myPen, 180, 831, 45, 20)
            Dim r117740f As New RectangleF(180, 834, 45, 20)
            e.Graphics.DrawString(Me.TextBox134.Text, Me.TextBox134.Font, Brushes.Black, r117740f, myFormat)
            'ELEKTRAD-DIAMETER
            e.Graphics.DrawRectangle(myPen, 225, 831, 40, 20)
            Dim r118741f As New RectangleF(225, 834, 40, 20)
            e.Graphics.DrawString(Me.TextBox135.Text, Me.TextBox135.Font, Brushes.Black, r118741f, myFormat)
            'SKYDDSGAS
            e.Graphics.DrawRectangle(myPen, 265, 831, 40, 20)
            Dim r119742f As New RectangleF(265, 834, 40, 20)
            e.Graphics.DrawString(Me.TextBox136.Text, Me.TextBox136.Font, Brushes.Black, r119742f, myFormat)
            'ELEKTRODER/FULX KLASSIFICERING
            e.Graphics.DrawRectangle(myPen, 305, 831, 45, 20)
            Dim r120743f As New RectangleF(305, 834, 45, 20)
            e.Graphics.DrawString(Me.TextBox137.Text, Me.TextBox137.Font, Brushes.Black, r120743f, myFormat)
            'ELEKTROD/FULX FABRIKAT
            e.Graphics.DrawRectangle(myPen, 350, 831, 45, 20)
            Dim r121744f As New RectangleF(350, 834, 45, 20)
            e.Graphics.DrawString(Me.TextBox138.Text, Me.TextBox138.Font, Brushes.Black, r121744f, myFormat)
            'STRÖM A
            e.Graphics.DrawRectangle(myPen, 395, 831, 45, 20)
            Dim r122745f As New RectangleF(395, 834, 45, 20)
            e.Graphics.DrawString(Me.TextBox139.Text, Me.TextBox139.Font, Brushes.Black, r122745f, myFormat)
            'SPÄNNING
            e.Graphics.DrawRectangle(myPen, 440, 831, 45, 20)
            Dim r123746f As New RectangleF(440, 834, 45, 20)
            e.Graphics.DrawString(Me.TextBox140.Text, Me.TextBox140.Font, Brushes.Black, r123746f, myFormat)
            'POLARITET
            e.Graphics.DrawRectangle(myPen, 485, 831, 55, 20)
            Dim r124747f As New RectangleF(485, 834, 55, 20)
            e.Graphics.DrawString(Me.TextBox141.Text, Me.TextBox141.Font, Brushes.Black, r124747f, myFormat)
            'KONTROLL SPÄNNING
            e.Graphics.DrawRectangle(myPen, 540, 831, 50, 20)
            Dim r125748f As New RectangleF(540, 834, 50, 20)
            e.Graphics.DrawString(Me.TextBox142.Text, Me.TextBox142.Font, Brushes.Black, r125748f, myFormat)
            'SVETSHAST
            e.Graphics.DrawRectangle(myPen, 590, 831, 50, 20)
            Dim r126749f As New RectangleF(590, 834, 50, 20)
            e.Graphics.DrawString(Me.TextBox143.Text, Me.TextBox143.Font, Brushes.Black, r126749f, myFormat)

            'ALLM. VOLYM ML/MIN
            e.Graphics.DrawRectangle(myPen, 640, 831, 40, 20)
            Dim r127750f As New RectangleF(640, 834, 40, 20)
            e.Graphics.DrawString(Me.TextBox144.Text, Me.TextBox144.Font, Brushes.Black, r127750f, myFormat)
            'KONTAKTROR
            e.Graphics.DrawRectangle(myPen, 680, 831, 45, 20)
            Dim r128751f As New RectangleF(680, 834, 45, 20)
            e.Graphics.DrawString(Me.TextBox145.Text, Me.TextBox145.Font, Brushes.Black, r128751f, myFormat)
            'HAST 
            e.Graphics.DrawRectangle(myPen, 725, 831, 45, 20)
            Dim r129752f As New RectangleF(725, 834, 45, 20)
            e.Graphics.DrawString(Me.TextBox146.Text, Me.TextBox146.Font, Brushes.Black, r129752f, myFormat)
            '6 pass
            'PASS
            e.Graphics.DrawRectangle(myPen, 55, 851, 55, 20)
            ' The sixth and last row of the table sits at 851/854. Its bottom edge at 871 is where
            ' Label69's row begins.
            Dim r130753f As New RectangleF(55, 854, 55, 20)
            e.Graphics.DrawString(Me.TextBox147.Text, Me.TextBox147.Font, Brushes.Black, r130753f, myFormat)
            'SVETSNING/HOPSÖMNING
            e.Graphics.DrawRectangle(myPen, 110, 851, 25, 20)
            Dim r131754f As New RectangleF(110, 854, 25, 20)
            e.Graphics.DrawString(Me.TextBox148.Text, Me.TextBox148.Font, Brushes.Black, r131754f, myFormat)
            'PROCESSTYP
            e.Graphics.DrawRectangle(myPen, 135, 851, 45, 20)
            Dim r132755f As New RectangleF(135, 854, 45, 20)
            e.Graphics.DrawString(Me.TextBox149.Text, Me.TextBox149.Font, Brushes.Black, r132755f, myFormat)
            'ELEKTRISK-FYSIKALISK DATA TEMPERATUR
            e.Graphics.DrawRectangle(myPen, 180, 851, 45, 20)
            Dim r133756f As New RectangleF(180, 854, 45, 20)
            e.Graphics.DrawString(Me.TextBox150.Text, Me.TextBox150.Font, Brushes.Black, r133756f, myFormat)
            'ELEKTRAD-DIAMETER
            e.Graphics.DrawRectangle(myPen, 225, 851, 40, 20)
            Dim r134757f As New RectangleF(225, 854, 40, 20)
            e.Graphics.DrawString(Me.TextBox151.Text, Me.TextBox151.Font, Brushes.Black, r134757f, myFormat)
            'SKYDDSGAS
            e.Graphics.DrawRectangle(myPen, 265, 851, 40, 20)
            Dim r135758f As New RectangleF(265, 854, 40, 20)
            e.Graphics.DrawString(Me.TextBox152.Text, Me.TextBox152.Font, Brushes.Black, r135758f, myFormat)

            'ELEKTRODER/FULX ELEKTRODER/FLUX
            e.Graphics.DrawRectangle(myPen, 305, 851, 45, 20)
            Dim r136759f As New RectangleF(305, 854, 45, 20)
            e.Graphics.DrawString(Me.TextBox153.Text, Me.TextBox153.Font, Brushes.Black, r136759f, myFormat)

            'ELEKTRODER/FULX FABRIKANTANGIVELSE
            e.Graphics.DrawRectangle(myPen, 350, 851, 45, 20)
            Dim r137760f As New RectangleF(350, 854, 45, 20)
            e.Graphics.DrawString(Me.TextBox154.Text, Me.TextBox154.Font, Brushes.Black, r137760f, myFormat)

            'STRÖM A
            e.Graphics.DrawRectangle(myPen, 395, 851, 45, 20)

            Dim r138761f As New RectangleF(395, 854, 45, 20)
            e.Graphics.DrawString(Me.TextBox155.Text, Me.TextBox155.Font, Brushes.Black, r138761f, myFormat)
            'SPÄNNING
            e.Graphics.DrawRectangle(myPen, 440, 851, 45, 20)

            Dim r139763f As New RectangleF(440, 854, 45, 20)
            e.Graphics.DrawString(Me.TextBox156.Text, Me.TextBox156.Font, Brushes.Black, r139763f, myFormat)

            'POLARITET
            e.Graphics.DrawRectangle(myPen, 485, 851, 55, 20)

            Dim r140764f As New RectangleF(485, 854, 55, 20)
            e.Graphics.DrawString(Me.TextBox157.Text, Me.TextBox157.Font, Brushes.Black, r140764f, myFormat)

            'KONTROLL SPÄNNING
            e.Graphics.DrawRectangle(myPen, 540, 851, 50, 20)

            Dim r141765f As New RectangleF(540, 854, 50, 20)
            e.Graphics.DrawString(Me.TextBox158.Text, Me.TextBox158.Font, Brushes.Black, r141765f, myFormat)
            'SVETSHAST
            e.Graphics.DrawRectangle(myPen, 590, 851, 50, 20)

            Dim r142766f As New RectangleF(590, 854, 50, 20)
            e.Graphics.DrawString(Me.TextBox159.Text, Me.TextBox159.Font, Brushes.Black, r142766f, myFormat)
            'ALLM. VOLYM ML/MIN
            e.Graphics.DrawRectangle(myPen, 640, 851, 40, 20)
            Dim r143767f As New RectangleF(640, 854, 40, 20)
            e.Graphics.DrawString(Me.TextBox160.Text, Me.TextBox160.Font, Brushes.Black, r143767f, myFormat)
            'KONTAKTROR
            e.Graphics.DrawRectangle(myPen, 680, 851, 45, 20)
            Dim r144768f As New RectangleF(680, 854, 45, 20)
            e.Graphics.DrawString(Me.TextBox161.Text, Me.TextBox161.Font, Brushes.Black, r144768f, myFormat)
            'HAST
            e.Graphics.DrawRectangle(myPen, 725, 851, 45, 20)
            Dim r145769f As New RectangleF(725, 854, 45, 20)
            e.Graphics.DrawString(Me.TextBox162.Text, Me.TextBox162.Font, Brushes.Black, r145769f, myFormat)
            'TYPEAR KOLROT D5
            e.Graphics.DrawRectangle(myPen, 175, 871, 260, 20)

            ' Row 871 is Label69 at 55-175, this 260-wide cell at 175-435, Label70 at 435-490 and
            ' TextBox164 at 490-770.
            Dim r146770f As New RectangleF(175, 874, 260, 20)
            e.Graphics.DrawString(Me.TextBox163.Text, Me.TextBox163.Font, Brushes.Black, r146770f, myFormat)
            'PROCESTYP
            e.Graphics.DrawRectangle(myPen, 490, 871, 280, 20)

            Dim r147771f As New RectangleF(490, 874, 280, 20)
            e.Graphics.DrawString(Me.TextBox164.Text, Me.TextBox164.Font, Brushes.Black, r147771f, myFormat)
            'OXYGEN
            e.Graphics.DrawRectangle(myPen, 95, 891, 60, 20)

            ' Row 891 alternates labels and values in 14 cells from 55 to 770. The five value
            ' cells (TextBox165 to TextBox169) centre their text, while most labels in the row are
            ' drawn from a point.
            Dim r148772f As New RectangleF(95, 894, 60, 20)
            e.Graphics.DrawString(Me.TextBox165.Text, Me.TextBox165.Font, Brushes.Black, r148772f, myFormat)
            'ACETYLENE
            e.Graphics.DrawRectangle(myPen, 205, 891, 62, 20)
            Dim r149773f As New RectangleF(205, 894, 62, 20)
            e.Graphics.DrawString(Me.TextBox166.Text, Me.TextBox166.Font, Brushes.Black, r149773f, myFormat)
            'MTÖRTHET
            e.Graphics.DrawRectangle(myPen, 373, 891, 35, 20)
            Dim r150774f As New RectangleF(373, 894, 35, 20)
            e.Graphics.DrawString(Me.TextBox167.Text, Me.TextBox167.Font, Brushes.Black, r150774f, myFormat)
            'HELIUM
            e.Graphics.DrawRectangle(myPen, 523, 891, 40, 20)
            Dim r151775f As New RectangleF(523, 894, 40, 20)
            e.Graphics.DrawString(Me.TextBox168.Text, Me.TextBox168.Font, Brushes.Black, r151775f, myFormat)
            'ARGON
            e.Graphics.DrawRectangle(myPen, 653, 891, 40, 20)
            Dim r152776f As New RectangleF(653, 894, 40, 20)
            e.Graphics.DrawString(Me.TextBox169.Text, Me.TextBox169.Font, Brushes.Black, r152776f, myFormat)
            'TRÖGISKT BEK.
            e.Graphics.DrawRectangle(myPen, 180, 911, 45, 20)
            ' Row 911 is Label80 55-180, this cell 180-225, Label81 225-268, TextBox171 268-310,
            ' Label82 310-470, TextBox172 470-515, Label83 515-645 and TextBox173 645-770.
            Dim r153777f As New RectangleF(180, 914, 45, 20)
            e.Graphics.DrawString(Me.TextBox170.Text, Me.TextBox170.Font, Brushes.Black, r153777f, myFormat)
            'TRÖGISKT MOTSTÄNDS
            e.Graphics.DrawRectangle(myPen, 268, 911, 42, 20)
            Dim r154778f As New RectangleF(268, 914, 42, 20)
            e.Graphics.DrawString(Me.TextBox171.Text, Me.TextBox171.Font, Brushes.Black, r154778f, myFormat)
            'TJOCKLEK
            e.Graphics.DrawRectangle(myPen, 470, 911, 45, 20)
            Dim r155779f As New RectangleF(470, 914, 45, 20)
            e.Graphics.DrawString(Me.TextBox172.Text, Me.TextBox172.Font, Brushes.Black, r155779f, myFormat)
            'GODKÄND I ENLIGHET MED
            e.Graphics.DrawRectangle(myPen, 645, 911, 125, 20)
            Dim r156780f As New RectangleF(645, 914, 125, 20)
            e.Graphics.DrawString(Me.TextBox173.Text, Me.TextBox173.Font, Brushes.Black, r156780f, myFormat)
            'NAMN PÅ MYNDIGHET
            e.Graphics.DrawRectangle(myPen, 395, 931, 375, 70)
            ' One 375 x 70 box (395-770, y 931-1001) holds three left-aligned lines from points at
            ' y 931, 952 and 975, for TextBox175, TextBox196 and TextBox184. The lines are only 21
            ' to 23 units apart and nothing clips them, so taller fonts make them overlap.
            e.Graphics.DrawString(Me.TextBox175.Text, Me.TextBox175.Font, Brushes.Black, 396, 931)

            e.Graphics.DrawString(Me.TextBox196.Text, Me.TextBox196.Font, Brushes.Black, 396, 952)

            e.Graphics.DrawString(Me.TextBox184.Text, Me.TextBox184.Font, Brushes.Black, 396, 975)
            'datum
            e.Graphics.DrawRectangle(myPen, 350, 931, 45, 22)
            ' Row 931 is 22 high rather than 20: Label135 at 55-305, TextBox189 at 305-350, and
            ' this cell at 350-395. The layout rectangle keeps the usual 20 height, 3 units down.
            Dim r157781f As New RectangleF(350, 934, 45, 20)
            e.Graphics.DrawString(Me.TextBox187.Text, Me.TextBox187.Font, Brushes.Black, r157781f, myFormat)

            'WELD MAKER/SUPERVISER 
            e.Graphics.DrawRectangle(myPen, 55, 953, 340, 48)
            ' The 340 x 48 box spans 55-395 from y 953 to 1001. It ends at the same y as the
            ' 70-high box on the right, so together they close the form's bottom edge. The text
            ' starts one unit inside the left border, at the top.
            e.Graphics.DrawString(Me.TextBox188.Text, Me.TextBox188.Font, Brushes.Black, 56, 953)

            'KVALITET PLAN ACCEPTERAD
            e.Graphics.DrawRectangle(myPen, 305, 931, 45, 22)
            ' This 22-high cell ends at y 953, exactly where the lower-left box begins, so the two
            ' share an edge.
            Dim r158782f As New RectangleF(305, 934, 45, 20)
            e.Graphics.DrawString(Me.TextBox189.Text, Me.TextBox189.Font, Brushes.Black, r158782f, myFormat)


            ' Frame for the top-left block, 240 x 74 at 55,61, the same numbers as the visible
            ' part of the PictureBox2 snapshot pasted at the start. Its bottom at y 135 is where
            ' the left-column rows begin.
            e.Graphics.DrawRectangle(myPen, 55, 61, 240, 74)
            ' TextBox195 closes row 236 at 750-770. Its layout rectangle starts 4 units down
            ' rather than 3.
            e.Graphics.DrawRectangle(myPen, 750, 236, 20, 20)
            Dim r203f As New RectangleF(750, 240, 20, 20)
            e.Graphics.DrawString(Me.TextBox195.Text, Me.TextBox195.Font, Brushes.Black, r203f, myFormat)

            e.Graphics.DrawRectangle(myPen, 585, 496, 60, 20)
            ' The layout rectangle (x 580, width 67) is wider than its border (x 585, width 60),
            ' the same pattern used for TextBox19 and TextBox198. Text centres on 613.5 against a
            ' border midpoint of 615.
            Dim r204f As New RectangleF(580, 499, 67, 20)
            e.Graphics.DrawString(Me.TextBox197.Text, Me.TextBox197.Font, Brushes.Black, r204f, myFormat)


            e.Graphics.DrawRectangle(myPen, 710, 496, 60, 20)
            ' The same widening for the last cell of row 496: layout 705-772 around the 710-770
            ' border, so centred text can reach 2 units past the right edge of the form.
            Dim r205f As New RectangleF(705, 499, 67, 20)
            e.Graphics.DrawString(Me.TextBox198.Text, Me.TextBox198.Font, Brushes.Black, r205f, myFormat)

            ' The title frame spans 295-480 across the same 61-135 band as the picture frame on
            ' its left and the header cells on its right.
            e.Graphics.DrawRectangle(myPen, 295, 61, 185, 74)

            'SEHUB SE RUBRIK
            Dim rect As New RectangleF(295, 65, 185, 74)
            ' Label1 is centred across the frame's full 185 width, starting 4 units below its top.
            ' ComboBox23's text follows at y 100, left aligned from the frame's left edge with no
            ' border of its own.
            e.Graphics.DrawString(Me.Label1.Text, Me.Label1.Font, Brushes.Black, rect, myFormat)

            'SEHUB sE text1
            e.Graphics.DrawString(Me.ComboBox23.Text, Me.ComboBox23.Font, Brushes.Black, 295, 100)

            'Reggad
            e.Graphics.DrawRectangle(myPen, 536, 61, 25, 26)
            ' Label2 takes the 25-wide cell between ComboBox1 (480-536) and the TextBox2 cell
            ' (561-770), starting 2 units in from the left.
            e.Graphics.DrawString(Me.Label2.Text, Me.Label2.Font, Brushes.Black, 538, 68)

            'Label3 och label4
            e.Graphics.DrawRectangle(myPen, 480, 87, 125, 24)
            ' Label3 and Label4 fill the 480-605 parts of the 24-high rows at 87 and 111, whose
            ' right parts were drawn at the start of the method.
            e.Graphics.DrawString(Me.Label3.Text, Me.Label3.Font, Brushes.Black, 480, 93)

            e.Graphics.DrawRectangle(myPen, 480, 111, 125, 24)
            e.Graphics.DrawString(Me.Label4.Text, Me.Label4.Font, Brushes.Black, 480, 117)

            'Leverantör
            e.Graphics.DrawRectangle(myPen, 55, 135, 115, 20)
            ' The left-column labels from y 135 down to y 476 all share x 55 and width 115, each
            ' row 20 high except the 21-high row at 215. Their text starts 3 to 5 units below each
            ' top edge.
            e.Graphics.DrawString(Me.Label5.Text, Me.Label5.Font, Brushes.Black, 55, 140)

            'Kundempl,projnr,vart nr
            e.Graphics.DrawRectangle(myPen, 55, 155, 115, 20)
            e.Graphics.DrawString(Me.Label6.Text, Me.Label6.Font, Brushes.Black, 55, 160)
            e.Graphics.DrawRectangle(myPen, 55, 175, 115, 20)
            e.Graphics.DrawString(Me.Label7.Text, Me.Label7.Font, Brushes.Black, 55, 180)

            e.Graphics.DrawRectangle(myPen, 313, 135, 167, 20)

            ' The text starts at x 350, a fixed 37-unit indent from the cell's left edge at 313,
            ' rather than being centred.
            e.Graphics.DrawString(Me.Label8.Text, Me.Label8.Font, Brushes.Black, 350, 140)

            'kundens kravspecifikation
            e.Graphics.DrawRectangle(myPen, 480, 135, 125, 20)
            e.Graphics.DrawString(Me.Label9.Text, Me.Label9.Font, Brushes.Black, 480, 137)
            e.Graphics.DrawRectangle(myPen, 518, 155, 70, 20)
            Dim r128752 As New RectangleF(518, 158, 70, 20)
            ' Label10 is centred in the 70-wide cell at 518-588 of row 155, on x 553.
            e.Graphics.DrawString(Me.Label10.Text, Me.Label10.Font, Brushes.Black, r128752, myFormat)

            e.Graphics.DrawRectangle(myPen, 663, 155, 70, 20)

            ' Label11 starts 7 units into its 663-733 cell, drawn from a point.
            e.Graphics.DrawString(Me.Label11.Text, Me.Label11.Font, Brushes.Black, 670, 160)


            e.Graphics.DrawRectangle(myPen, 313, 175, 65, 20)
            Dim r10 As New RectangleF(313, 178, 65, 20)

            ' Label12 is centred in the 65-wide cell at 313-378 of row 175, on x 345.5.
            e.Graphics.DrawString(Me.Label12.Text, Me.Label12.Font, Brushes.Black, r10, myFormat)

            e.Graphics.DrawRectangle(myPen, 580, 175, 60, 20)
            e.Graphics.DrawString(Me.Label13.Text, Me.Label13.Font, Brushes.Black, 580, 180)

            e.Graphics.DrawRectangle(myPen, 55, 195, 115, 20)
            e.Graphics.DrawString(Me.Label14.Text, Me.Label14.Font, Brushes.Black, 55, 199)
            'processtyp
            e.Graphics.DrawRectangle(myPen, 55, 215, 115, 21)
            e.Graphics.DrawString(Me.Label15.Text, Me.Label15.Font, Brushes.Black, 55, 220)

            e.Graphics.DrawRectangle(myPen, 55, 236, 115, 20)
            e.Graphics.DrawString(Me.Label16.Text, Me.Label16.Font, Brushes.Black, 55, 240)

            'Svets/hopsömning
            e.Graphics.DrawRectangle(myPen, 55, 256, 115, 20)
            e.Graphics.DrawString(Me.Label17.Text, Me.Label17.Font, Brushes.Black, 55, 259)
            'kvalitetpl
            e.Graphics.DrawRectangle(myPen, 55, 276, 115, 20)
            e.Graphics.DrawString(Me.Label18.Text, Me.Label18.Font, Brushes.Black, 55, 279)
            'serviceplan
            e.Graphics.DrawRectangle(myPen, 55, 296, 115, 20)
            e.Graphics.DrawString(Me.Label19.Text, Me.Label19.Font, Brushes.Black, 55, 299)
            '.rapport
            e.Graphics.DrawRectangle(myPen, 55, 316, 115, 20)
            e.Graphics.DrawString(Me.Label20.Text, Me.Label20.Font, Brushes.Black, 55, 319)

            e.Graphics.DrawRectangle(myPen, 55, 336, 115, 20)
            e.Graphics.DrawString(Me.Label21.Text, Me.Label21.Font, Brushes.Black, 55, 339)
            e.Graphics.DrawRectangle(myPen, 55, 356, 115, 20)
            e.Graphics.DrawString(Me.Label22.Text, Me.Label22.Font, Brushes.Black, 55, 360)

            e.Graphics.DrawRectangle(myPen, 55, 376, 115, 20)
            e.Graphics.DrawString(Me.Label23.Text, Me.Label23.Font, Brushes.Black, 55, 380)

            e.Graphics.DrawRectangle(myPen, 55, 396, 115, 20)
            e.Graphics.DrawString(Me.Label24.Text, Me.Label24.Font, Brushes.Black, 55, 400)

            e.Graphics.DrawRectangle(myPen, 55, 416, 115, 20)
            e.Graphics.DrawString(Me.Label25.Text, Me.Label25.Font, Brushes.Black, 55, 420)

            e.Graphics.DrawRectangle(myPen, 55, 436, 115, 20)
            e.Graphics.DrawString(Me.Label26.Text, Me.Label26.Font, Brushes.Black, 55, 441)

            e.Graphics.DrawRectangle(myPen, 55, 456, 115, 20)
            e.Graphics.DrawString(Me.Label27.Text, Me.Label27.Font, Brushes.Black, 55, 460)

            e.Graphics.DrawRectangle(myPen, 55, 476, 115, 20)
            e.Graphics.DrawString(Me.Label28.Text, Me.Label28.Font, Brushes.Black, 55, 480)

            're cell
            e.Graphics.DrawRectangle(myPen, 170, 195, 15, 20)

            ' The text anchor sits 3 units left and 2 units above the corner of this 15-wide cell.
            ' Label30 below is placed the same way, 1 left and 2 above its 365,195 corner.
            e.Graphics.DrawString(Me.Label29.Text, Me.Label29.Font, Brushes.Black, 167, 193)
            'cell365
            e.Graphics.DrawRectangle(myPen, 365, 195, 17, 20)
            e.Graphics.DrawString(Me.Label30.Text, Me.Label30.Font, Brushes.Black, 364, 193)
            'cell744
            e.Graphics.DrawRectangle(myPen, 562, 195, 74, 20)
            ' Row 195 tiles as Label14 55-170, Label29 170-185, ComboBox2 185-365, Label30
            ' 365-382, ComboBox3 382-562, this Label31 cell 562-636 and ComboBox4 636-770.
            e.Graphics.DrawString(Me.Label31.Text, Me.Label31.Font, Brushes.Black, 563, 199)
            'cell616
            e.Graphics.DrawRectangle(myPen, 616, 215, 128, 21)

            ' Row 215 is 21 high: Label15 55-170, ComboBox19 170-395, ComboBox20 395-616, this
            ' Label32 cell 616-744 and ComboBox16 744-770.
            e.Graphics.DrawString(Me.Label32.Text, Me.Label32.Font, Brushes.Black, 617, 219)
            'cell395 réf på
            e.Graphics.DrawRectangle(myPen, 395, 236, 40, 20)
            ' Row 236 is split into eight cells with edges at 170, 395, 435, 456, 504, 714 and
            ' 750, holding Label16, ComboBox21, Label33, TextBox16, Label99, ComboBox22, Label97
            ' and TextBox195.
            e.Graphics.DrawString(Me.Label33.Text, Me.Label33.Font, Brushes.Black, 395, 240)

            e.Graphics.DrawRectangle(myPen, 170, 436, 25, 20)
            ' Row 436 divides the value area into Label34 at 170-195, ComboBox17 at 195-225 and
            ' ComboBox14 at 225-395. In the rows around it a single combo box fills 170-395.
            e.Graphics.DrawString(Me.Label34.Text, Me.Label34.Font, Brushes.Black, 170, 440)
            '-svetsteknik
            e.Graphics.DrawRectangle(myPen, 55, 496, 225, 20)
            ' Label35 opens row 496 with the widest label cell, 225 units.
            e.Graphics.DrawString(Me.Label35.Text, Me.Label35.Font, Brushes.Black, 55, 500)

            e.Graphics.DrawRectangle(myPen, 395, 496, 65, 20)
            ' The layout rectangle (x 394, width 70) is wider than its 395/65 border, so the
            ' centre moves from 427.5 to 429.
            Dim r395 As New RectangleF(394, 500, 70, 20)
            e.Graphics.DrawString(Me.Label36.Text, Me.Label36.Font, Brushes.Black, r395, myFormat)
            'följande lab cell
            e.Graphics.DrawRectangle(myPen, 55, 516, 30, 20)
            ' This is the header row of the first table at y 516, using the same column edges as
            ' its data rows. Some header layout rectangles are a few units wider than their
            ' borders: 32 against 30 here, and 45 against 42 for Label41.
            Dim r449 As New RectangleF(55, 519, 32, 20)
            e.Graphics.DrawString(Me.Label37.Text, Me.Label37.Font, Brushes.Black, r449, myFormat)

            e.Graphics.DrawRectangle(myPen, 85, 516, 95, 20)
            Dim r457 As New RectangleF(85, 519, 95, 20)
            e.Graphics.DrawString(Me.Label38.Text, Me.Label38.Font, Brushes.Black, r457, myFormat)

            'skyddsgas
            e.Graphics.DrawRectangle(myPen, 180, 516, 90, 20)
            Dim r466 As New RectangleF(180, 519, 90, 20)
            e.Graphics.DrawString(Me.Label39.Text, Me.Label39.Font, Brushes.Black, r466, myFormat)
            'processtryp
            e.Graphics.DrawRectangle(myPen, 270, 516, 180, 20)
            Dim r474 As New RectangleF(270, 519, 180, 20)
            e.Graphics.DrawString(Me.Label40.Text, Me.Label40.Font, Brushes.Black, r474, myFormat)
            'tjockleksområde
            e.Graphics.DrawRectangle(myPen, 450, 516, 42, 20)
            Dim r483 As New RectangleF(450, 519, 45, 20)
            e.Graphics.DrawString(Me.Label41.Text, Me.Label41.Font, Brushes.Black, r483, myFormat)
            'stöd material
            e.Graphics.DrawRectangle(myPen, 492, 516, 110, 20)
            Dim r492 As New RectangleF(492, 519, 110, 20)
            e.Graphics.DrawString(Me.Label42.Text, Me.Label42.Font, Brushes.Black, r492, myFormat)


            ' Label43 and Label44 close the header row in the two 84-wide columns at 602-686 and
            ' 686-770.
            e.Graphics.DrawRectangle(myPen, 602, 516, 84, 20)
            Dim r602 As New RectangleF(602, 519, 84, 20)
            e.Graphics.DrawString(Me.Label43.Text, Me.Label43.Font, Brushes.Black, r602, myFormat)
            e.Graphics.DrawRectangle(myPen, 686, 516, 84, 20)
            Dim r686 As New RectangleF(686, 519, 84, 20)
            e.Graphics.DrawString(Me.Label44.Text, Me.Label44.Font, Brushes.Black, r686, myFormat)

            ' Row 596 is drawn in halves: this label at 55-290 and Label46 at 412-648, each
            ' followed by a value cell drawn earlier.
            e.Graphics.DrawRectangle(myPen, 55, 596, 235, 20)
            e.Graphics.DrawString(Me.Label45.Text, Me.Label45.Font, Brushes.Black, 55, 600)
            e.Graphics.DrawRectangle(myPen, 412, 596, 236, 20)
            e.Graphics.DrawString(Me.Label46.Text, Me.Label46.Font, Brushes.Black, 413, 600)
            e.Graphics.DrawRectangle(myPen, 55, 616, 30, 20)
            ' This is the header row of the second table at y 616. It uses the same six columns
            ' (edges 55, 85, 170, 310, 540, 620, 770) as the data rows at 636 to 676.
            Dim r10204 As New RectangleF(55, 619, 30, 20)
            e.Graphics.DrawString(Me.Label47.Text, Me.Label47.Font, Brushes.Black, r10204, myFormat)

            e.Graphics.DrawRectangle(myPen, 85, 616, 85, 20)
            Dim r10303 As New RectangleF(85, 619, 85, 20)
            e.Graphics.DrawString(Me.Label48.Text, Me.Label48.Font, Brushes.Black, r10303, myFormat)
            e.Graphics.DrawRectangle(myPen, 170, 616, 140, 20)
            Dim r10402 As New RectangleF(170, 619, 140, 20)
            e.Graphics.DrawString(Me.Label49.Text, Me.Label49.Font, Brushes.Black, r10402, myFormat)

            e.Graphics.DrawRectangle(myPen, 310, 616, 230, 20)
            Dim rLabel50f As New RectangleF(310, 619, 230, 20)
            e.Graphics.DrawString(Me.Label50.Text, Me.Label50.Font, Brushes.Black, rLabel50f, myFormat)

            e.Graphics.DrawRectangle(myPen, 540, 616, 80, 20)
            Dim r502 As New RectangleF(540, 619, 80, 20)
            e.Graphics.DrawString(Me.Label51.Text, Me.Label51.Font, Brushes.Black, r502, myFormat)
            e.Graphics.DrawRectangle(myPen, 620, 616, 150, 20)
            Dim r512 As New RectangleF(620, 619, 150, 20)
            e.Graphics.DrawString(Me.Label52.Text, Me.Label52.Font, Brushes.Black, r512, myFormat)

            e.Graphics.DrawRectangle(myPen, 55, 696, 115, 20)

            ' Label53 and Label54 are left aligned from points 1 or 2 units inside their cells.
            ' Label55, Label56 and Label57 further along the row are centred in rectangles.
            e.Graphics.DrawString(Me.Label53.Text, Me.Label53.Font, Brushes.Black, 57, 700)

            e.Graphics.DrawRectangle(myPen, 170, 696, 70, 20)

            e.Graphics.DrawString(Me.Label54.Text, Me.Label54.Font, Brushes.Black, 171, 700)

            e.Graphics.DrawRectangle(myPen, 240, 696, 160, 20)
            Dim r1661 As New RectangleF(240, 699, 160, 20)

            e.Graphics.DrawString(Me.Label55.Text, Me.Label55.Font, Brushes.Black, r1661, myFormat)


            e.Graphics.DrawRectangle(myPen, 435, 696, 135, 20)
            Dim r1771 As New RectangleF(435, 699, 135, 20)
            e.Graphics.DrawString(Me.Label56.Text, Me.Label56.Font, Brushes.Black, r1771, myFormat)


            e.Graphics.DrawRectangle(myPen, 605, 696, 65, 20)
            ' The layout rectangle (x 603, width 67) wraps a 605/65 border, so text centres on
            ' 636.5 against the border's 637.5.
            Dim r1881 As New RectangleF(603, 699, 67, 20)
            e.Graphics.DrawString(Me.Label57.Text, Me.Label57.Font, Brushes.Black, r1881, myFormat)

            e.Graphics.DrawRectangle(myPen, 55, 716, 55, 35)
            ' The third table's header is 35 high (716-751). Two-line headers draw both labels
            ' inside one border: the first label's rectangle starts at 719 and the second's at
            ' 736, 17 units lower. Both are 35 high, so their text areas overlap and the second
            ' can reach y 771. Label58 and Label84 share the 55-110 column this way.
            Dim r1991 As New RectangleF(55, 719, 55, 35)
            e.Graphics.DrawString(Me.Label58.Text, Me.Label58.Font, Brushes.Black, r1991, myFormat)
            Dim r2101 As New RectangleF(55, 736, 55, 35)
            e.Graphics.DrawString(Me.Label84.Text, Me.Label84.Font, Brushes.Black, r2101, myFormat)

            'LAYER EN TEXT DER
            e.Graphics.DrawString(Me.Label59.Text, Me.Label59.Font, Brushes.Black, 114, 720)
            ' Label59 and Label85 head the 110-135 column from points at x 114, with no border of
            ' their own. The rectangles at 55-110 and 135-180, the row-696 cell above and the data
            ' cells below at 751 supply its edges.
            e.Graphics.DrawString(Me.Label85.Text, Me.Label85.Font, Brushes.Black, 114, 736)
            e.Graphics.DrawRectangle(myPen, 135, 716, 45, 35)
            ' The 135-180 header holds Label60 and Label86. Its first layout rectangle starts at
            ' 720, one unit lower than the 719 used by the other columns.
            Dim r2201 As New RectangleF(135, 720, 45, 35)
            e.Graphics.DrawString(Me.Label60.Text, Me.Label60.Font, Brushes.Black, r2201, myFormat)

            Dim r2311 As New RectangleF(135, 736, 45, 35)
            e.Graphics.DrawString(Me.Label86.Text, Me.Label86.Font, Brushes.Black, r2311, myFormat)
            e.Graphics.DrawRectangle(myPen, 180, 716, 45, 35)
            Dim r2421 As New RectangleF(180, 719, 45, 35)

            e.Graphics.DrawString(Me.Label61.Text, Me.Label61.Font, Brushes.Black, r2421, myFormat)

            ' The second-line rectangle here is x 179, width 48, so Label87 centres on 203 against
            ' the border midpoint of 202.5.
            Dim r2531 As New RectangleF(179, 736, 48, 35)
            e.Graphics.DrawString(Me.Label87.Text, Me.Label87.Font, Brushes.Black, r2531, myFormat)
            ' A header border can span two data columns. 225-305 covers the 225-265 and 265-305
            ' columns, and 305-395, 395-485, 540-640 and 680-770 each also cover two, while
            ' 485-540 and 640-680 match single columns.
            e.Graphics.DrawRectangle(myPen, 225, 716, 80, 35)
            Dim r2641 As New RectangleF(225, 719, 80, 35)

            e.Graphics.DrawString(Me.Label62.Text, Me.Label62.Font, Brushes.Black, r2641, myFormat)


            Dim r2751 As New RectangleF(225, 736, 80, 35)
            e.Graphics.DrawString(Me.Label88.Text, Me.Label88.Font, Brushes.Black, r2751, myFormat)
            e.Graphics.DrawRectangle(myPen, 305, 716, 90, 35)
            Dim r2861 As New RectangleF(305, 719, 90, 35)
            e.Graphics.DrawString(Me.Label63.Text, Me.Label63.Font, Brushes.Black, r2861, myFormat)
            Dim r2971 As New RectangleF(305, 736, 90, 35)
            e.Graphics.DrawString(Me.Label89.Text, Me.Label89.Font, Brushes.Black, r2971, myFormat)
            e.Graphics.DrawRectangle(myPen, 395, 716, 90, 35)
            Dim r3081 As New RectangleF(395, 719, 90, 35)

            e.Graphics.DrawString(Me.Label64.Text, Me.Label64.Font, Brushes.Black, r3081, myFormat)
            Dim r3191 As New RectangleF(395, 736, 90, 35)
            e.Graphics.DrawString(Me.Label90.Text, Me.Label90.Font, Brushes.Black, r3191, myFormat)
            e.Graphics.DrawRectangle(myPen, 485, 716, 55, 35)
            Dim r32101 As New RectangleF(485, 719, 55, 35)

            e.Graphics.DrawString(Me.Label65.Text, Me.Label65.Font, Brushes.Black, r32101, myFormat)
            Dim r33111 As New RectangleF(485, 736, 55, 35)
            e.Graphics.DrawString(Me.Label91.Text, Me.Label91.Font, Brushes.Black, r33111, myFormat)
            e.Graphics.DrawRectangle(myPen, 540, 716, 100, 35)
            Dim r34121 As New RectangleF(540, 719, 100, 35)
            e.Graphics.DrawString(Me.Label66.Text, Me.Label66.Font, Brushes.Black, r34121, myFormat)

            Dim r35131 As New RectangleF(540, 736, 100, 35)
            e.Graphics.DrawString(Me.Label92.Text, Me.Label92.Font, Brushes.Black, r35131, myFormat)
            e.Graphics.DrawRectangle(myPen, 640, 716, 40, 35)
            Dim r36141 As New RectangleF(640, 719, 40, 35)
            e.Graphics.DrawString(Me.Label67.Text, Me.Label67.Font, Brushes.Black, r36141, myFormat)

            Dim r37151 As New RectangleF(640, 736, 40, 35)
            e.Graphics.DrawString(Me.Label93.Text, Me.Label93.Font, Brushes.Black, r37151, myFormat)
            e.Graphics.DrawRectangle(myPen, 680, 716, 90, 35)
            Dim r38161 As New RectangleF(680, 719, 90, 35)

            e.Graphics.DrawString(Me.Label68.Text, Me.Label68.Font, Brushes.Black, r38161, myFormat)
            Dim r39171 As New RectangleF(680, 736, 90, 35)
            e.Graphics.DrawString(Me.Label94.Text, Me.Label94.Font, Brushes.Black, r39171, myFormat)
            ' Row 871's label cell is 120 wide and ends at 175, where TextBox163's cell begins.
            e.Graphics.DrawRectangle(myPen, 55, 871, 120, 20)

            e.Graphics.DrawString(Me.Label69.Text, Me.Label69.Font, Brushes.Black, 55, 875)

            e.Graphics.DrawRectangle(myPen, 435, 871, 55, 20)
            Dim r40202 As New RectangleF(435, 874, 55, 20)
            e.Graphics.DrawString(Me.Label70.Text, Me.Label70.Font, Brushes.Black, r40202, myFormat)
            ' The row-891 labels drawn from points sit 1 to 13 units inside their cells, for
            ' example Label72 at 165 in a cell starting at 155 and Label73 at 280 in one starting
            ' at 267.
            e.Graphics.DrawRectangle(myPen, 55, 891, 40, 20)

            e.Graphics.DrawString(Me.Label71.Text, Me.Label71.Font, Brushes.Black, 55, 895)

            e.Graphics.DrawRectangle(myPen, 155, 891, 50, 20)
            e.Graphics.DrawString(Me.Label72.Text, Me.Label72.Font, Brushes.Black, 165, 895)

            e.Graphics.DrawRectangle(myPen, 267, 891, 60, 20)
            e.Graphics.DrawString(Me.Label73.Text, Me.Label73.Font, Brushes.Black, 280, 895)

            e.Graphics.DrawRectangle(myPen, 327, 891, 46, 20)
            e.Graphics.DrawString(Me.Label74.Text, Me.Label74.Font, Brushes.Black, 328, 895)

            e.Graphics.DrawRectangle(myPen, 408, 891, 55, 20)
            Dim r43211 As New RectangleF(408, 895, 55, 20)
            ' Label75 and Label76 are the only labels in row 891 that are centred in layout
            ' rectangles, each starting 4 units below the border.
            e.Graphics.DrawString(Me.Label75.Text, Me.Label75.Font, Brushes.Black, r43211, myFormat)

            e.Graphics.DrawRectangle(myPen, 463, 891, 60, 20)
            Dim r44221 As New RectangleF(463, 895, 60, 20)
            e.Graphics.DrawString(Me.Label76.Text, Me.Label76.Font, Brushes.Black, r44221, myFormat)

            e.Graphics.DrawRectangle(myPen, 563, 891, 25, 20)
            e.Graphics.DrawString(Me.Label77.Text, Me.Label77.Font, Brushes.Black, 565, 895)

            e.Graphics.DrawRectangle(myPen, 588, 891, 65, 20)
            e.Graphics.DrawString(Me.Label78.Text, Me.Label78.Font, Brushes.Black, 590, 895)

            e.Graphics.DrawRectangle(myPen, 693, 891, 77, 20)
            e.Graphics.DrawString(Me.Label79.Text, Me.Label79.Font, Brushes.Black, 694, 895)
            e.Graphics.DrawRectangle(myPen, 55, 911, 125, 20)

            ' In row 911, Label80 and Label81 are drawn from points, while Label82 and Label83 are
            ' centred in rectangles matching their borders.
            e.Graphics.DrawString(Me.Label80.Text, Me.Label80.Font, Brushes.Black, 55, 914)

            e.Graphics.DrawRectangle(myPen, 225, 911, 43, 20)
            e.Graphics.DrawString(Me.Label81.Text, Me.Label81.Font, Brushes.Black, 226, 914)

            e.Graphics.DrawRectangle(myPen, 310, 911, 160, 20)
            Dim r46231 As New RectangleF(310, 914, 160, 20)
            e.Graphics.DrawString(Me.Label82.Text, Me.Label82.Font, Brushes.Black, r46231, myFormat)

            e.Graphics.DrawRectangle(myPen, 515, 911, 130, 20)
            Dim r47241 As New RectangleF(515, 914, 130, 20)
            e.Graphics.DrawString(Me.Label83.Text, Me.Label83.Font, Brushes.Black, r47241, myFormat)
            ' This cell of row 155 (313-518) is drawn late, but it only touches its neighbours
            ' along shared edges, so drawing order does not change the printed result.
            e.Graphics.DrawRectangle(myPen, 313, 155, 205, 20)
            Dim r48 As New RectangleF(313, 159, 205, 20)

            'svetsarens namn
            e.Graphics.DrawString(Me.Label95.Text, Me.Label95.Font, Brushes.Black, r48, myFormat)

            ' Label96 is the only text placed below the bottom frame at y 1001. It starts at
            ' 76,1005 with no border.
            e.Graphics.DrawString(Me.Label96.Text, Me.Label96.Font, Brushes.Black, 76, 1005)

            ' These complete row 236: Label97 at 714-750 and Label99 at 456-504.
            e.Graphics.DrawRectangle(myPen, 714, 236, 36, 20)
            e.Graphics.DrawString(Me.Label97.Text, Me.Label97.Font, Brushes.Black, 714, 240)
            e.Graphics.DrawRectangle(myPen, 456, 236, 48, 20)

            e.Graphics.DrawString(Me.Label99.Text, Me.Label99.Font, Brushes.Black, 456, 239)

            e.Graphics.DrawRectangle(myPen, 520, 496, 65, 20)
            Dim r393 As New RectangleF(519, 500, 70, 20)
            ' Label100 and Label101 fill the 520-585 and 645-710 label slots of row 496. Each
            ' layout rectangle is 70 wide and starts 1 unit left of a 65-wide border.
            e.Graphics.DrawString(Me.Label100.Text, Me.Label100.Font, Brushes.Black, r393, myFormat)
            e.Graphics.DrawRectangle(myPen, 645, 496, 65, 20)
            Dim r329 As New RectangleF(644, 500, 70, 20)
            e.Graphics.DrawString(Me.Label101.Text, Me.Label101.Font, Brushes.Black, r329, myFormat)
            ' The 250-wide first cell of row 931 (55-305), next to TextBox189's cell.
            e.Graphics.DrawRectangle(myPen, 55, 931, 250, 22)

            'Kontroll effectivitetsfunktion
            e.Graphics.DrawString(Me.Label135.Text, Me.Label135.Font, Brushes.Black, 57, 934)

            ' Date cell of row 155 (588-663). The picker's displayed Text is printed, so its
            ' current format decides what appears on paper.
            e.Graphics.DrawRectangle(myPen, 588, 155, 75, 20)

            'datepicker
            e.Graphics.DrawString(Me.DateTimePicker1.Text, Me.DateTimePicker1.Font, Brushes.Black, 589, 160)

            ' The first cell of the top-right strip, 480-536 by y 61-87, holding ComboBox1's text
            ' 3 units in.
            e.Graphics.DrawRectangle(myPen, 480, 61, 56, 26)
            e.Graphics.DrawString(Me.ComboBox1.Text, Me.ComboBox1.Font, Brushes.Black, 483, 70)


            ' Row 195's two wide combo cells are 185-365 and 382-562, each 180 wide.
            e.Graphics.DrawRectangle(myPen, 185, 195, 180, 20)

            e.Graphics.DrawString(Me.ComboBox2.Text, Me.ComboBox2.Font, Brushes.Black, 182, 197)

            e.Graphics.DrawRectangle(myPen, 382, 195, 180, 20)


            ' The text anchor at x 380 sits 2 units left of its cell edge at 382.
            e.Graphics.DrawString(Me.ComboBox3.Text, Me.ComboBox3.Font, Brushes.Black, 380, 197)


            e.Graphics.DrawRectangle(myPen, 636, 195, 134, 20)

            e.Graphics.DrawString(Me.ComboBox4.Text, Me.ComboBox4.Font, Brushes.Black, 636, 199)

            ' ComboBox5 to ComboBox13 fill the 170-395 value cell of the rows from 256 to 416, one
            ' per row with text 4 units down. ComboBox15 and ComboBox18 continue the column at 456
            ' and 476.
            e.Graphics.DrawRectangle(myPen, 170, 256, 225, 20)

            e.Graphics.DrawString(Me.ComboBox5.Text, Me.ComboBox5.Font, Brushes.Black, 170, 260)

            e.Graphics.DrawRectangle(myPen, 170, 276, 225, 20)

            e.Graphics.DrawString(Me.ComboBox6.Text, Me.ComboBox6.Font, Brushes.Black, 170, 280)

            e.Graphics.DrawRectangle(myPen, 170, 296, 225, 20)

            e.Graphics.DrawString(Me.ComboBox7.Text, Me.ComboBox7.Font, Brushes.Black, 170, 300)

            e.Graphics.DrawRectangle(myPen, 170, 316, 225, 20)

            e.Graphics.DrawString(Me.ComboBox8.Text, Me.ComboBox8.Font, Brushes.Black, 170, 320)

            e.Graphics.DrawRectangle(myPen, 170, 336, 225, 20)

            e.Graphics.DrawString(Me.ComboBox9.Text, Me.ComboBox9.Font, Brushes.Black, 170, 340)

            e.Graphics.DrawRectangle(myPen, 170, 356, 225, 20)

            e.Graphics.DrawString(Me.ComboBox10.Text, Me.ComboBox10.Font, Brushes.Black, 170, 360)

            e.Graphics.DrawRectangle(myPen, 170, 376, 225, 20)

            e.Graphics.DrawString(Me.ComboBox11.Text, Me.ComboBox11.Font, Brushes.Black, 170, 380)

            e.Graphics.DrawRectangle(myPen, 170, 396, 225, 20)

            e.Graphics.DrawString(Me.ComboBox12.Text, Me.ComboBox12.Font, Brushes.Black, 170, 400)

            e.Graphics.DrawRectangle(myPen, 170, 416, 225, 20)

            e.Graphics.DrawString(Me.ComboBox13.Text, Me.ComboBox13.Font, Brushes.Black, 170, 420)

            e.Graphics.DrawRectangle(myPen, 225, 436, 170, 20)

            e.Graphics.DrawString(Me.ComboBox14.Text, Me.ComboBox14.Font, Brushes.Black, 225, 440)

            e.Graphics.DrawRectangle(myPen, 170, 456, 225, 20)

            e.Graphics.DrawString(Me.ComboBox15.Text, Me.ComboBox15.Font, Brushes.Black, 170, 460)

            ' ComboBox16 occupies the 26-wide cell at the right end of the 21-high row at 215.
            e.Graphics.DrawRectangle(myPen, 744, 215, 26, 21)

            e.Graphics.DrawString(Me.ComboBox16.Text, Me.ComboBox16.Font, Brushes.Black, 745, 220)

            e.Graphics.DrawRectangle(myPen, 195, 436, 30, 20)

            e.Graphics.DrawString(Me.ComboBox17.Text, Me.ComboBox17.Font, Brushes.Black, 195, 440)

            e.Graphics.DrawRectangle(myPen, 170, 476, 225, 20)

            e.Graphics.DrawString(Me.ComboBox18.Text, Me.ComboBox18.Font, Brushes.Black, 170, 480)

            ' ComboBox19 and ComboBox20 split row 215 at x 395. ComboBox20's text starts 1 unit
            ' left of that edge, at 394.
            e.Graphics.DrawRectangle(myPen, 170, 215, 225, 21)

            e.Graphics.DrawString(Me.ComboBox19.Text, Me.ComboBox19.Font, Brushes.Black, 170, 220)

            e.Graphics.DrawRectangle(myPen, 395, 215, 221, 21)


            e.Graphics.DrawString(Me.ComboBox20.Text, Me.ComboBox20.Font, Brushes.Black, 394, 220)

            e.Graphics.DrawRectangle(myPen, 170, 236, 225, 20)

            e.Graphics.DrawString(Me.ComboBox21.Text, Me.ComboBox21.Font, Brushes.Black, 170, 240)
            ' ComboBox21 and ComboBox22 occupy row 236's 170-395 and 504-714 cells. ComboBox22's
            ' text starts 6 units down rather than 4.
            e.Graphics.DrawRectangle(myPen, 504, 236, 210, 20)

            e.Graphics.DrawString(Me.ComboBox22.Text, Me.ComboBox22.Font, Brushes.Black, 504, 242)

            ' The pen and format are disposed only after the last call that uses them. Any cell
            ' added after these two lines would be drawing with disposed objects.
            myPen.Dispose()
            myFormat.Dispose()
        Catch ex As Exception
            ' Any exception raised while drawing shows its message in an error dialog.
            MessageBox.Show(ex.Message, "Utskriften misslyckad", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Setting Cancel tells the print controller to cancel the whole print job.
            e.Cancel = True
        End Try
    End Sub

End Class
