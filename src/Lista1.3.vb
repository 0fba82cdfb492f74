' Prints one page that reproduces the Lista1 form: a snapshot of a picture box, a title, a header
' block of label and value cells, a grid of ten data rows by nineteen columns and a footer block
' of label pairs. Everything happens in a single PrintPage handler that reads each control's
' current Text and Font when the page is printed and draws it in black, outlining each cell with a
' one-unit black pen. Before drawing, empty text boxes 1 to 7 are filled with a placeholder, which
' changes the form itself. An exception inside the drawing block is shown to the user and cancels
' the print job.
Imports System
Imports System.Drawing
Imports System.Drawing.Text
Imports System.Drawing.Printing


Partial Public Class Lista1
    Inherits System.Windows.Forms.Form

#Region "Utskrift A4"
    ''' <summary>
    ''' Handles the PrintPage event and draws the whole page in one call. e.HasMorePages is never
    ''' set, so it stays False and the job ends after this page. Coordinates are in the printer
    ''' Graphics' default units, hundredths of an inch. The outer frame therefore reaches x 1105,
    ''' wider than an A4 sheet in portrait (827), so the page settings must give a landscape page
    ''' for the right-hand cells to print. The layout is fixed in code: moving or resizing a control
    ''' on the form does not move it on paper.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' One black pen of width 1 outlines every cell on the page. It is disposed only at the end
        ' of the Try block.
        Dim myPen As Pen = New System.Drawing.Pen(System.Drawing.Color.Black, 1)
        ' Centred horizontal alignment, used only for the grid cells fed by the numbered "c" text
        ' boxes. A new StringFormat has no flags set, so text wraps to the rectangle width and
        ' anything outside the rectangle is clipped.
        Dim drawFormatcenter As New StringFormat()
        drawFormatcenter.Alignment = StringAlignment.Center
        ' Scratch bitmap of 272 by 89 pixels that receives a snapshot of PictureBox1A. A new
        ' Bitmap of this kind starts fully transparent, so any area the snapshot does not cover
        ' prints as nothing.
        Dim b As New Bitmap(272, 89)


        ' DrawToBitmap puts the control's top-left corner at pixel 32,15 of the bitmap and copies
        ' a 272 by 89 block, so the part past the bitmap's edge is cut off. Only the control's
        ' first 240 by 74 pixels survive (272 - 32 and 89 - 15), and the left 32 columns and top
        ' 15 rows of the bitmap stay transparent. This call sits before the Try, so an exception
        ' here never reaches the message box below.
        PictureBox1A.DrawToBitmap(b, New Rectangle(32, 15, b.Width, b.Height))
        ' Draws the snapshot with its top-left corner at page point 35,40, which puts the
        ' control's own corner at 67,55. The Point overload sizes the image from the bitmap's
        ' resolution, not its pixel count, so the printed size depends on the DPI the bitmap
        ' carries.
        e.Graphics.DrawImage(b, New Point(35, 40))

        ' Everything from the placeholder step through the disposal calls is guarded. A failure in
        ' any draw skips the remaining draws and goes to the Catch, which cancels the job.
        Try
            ' Each empty box among TextBox1 to TextBox7 gets a run of X characters, so its printed
            ' value cell is visibly filled. The assignment writes to the form control itself: the
            ' placeholder stays on screen after printing, and a later print sees the box as
            ' non-empty. A box holding only spaces has a nonzero length, so it is left alone and
            ' prints blank.
            If TextBox1.Text.Length = 0 Then
                Me.TextBox1.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
            End If
            If TextBox2.Text.Length = 0 Then
                Me.TextBox2.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
            End If
            If TextBox3.Text.Length = 0 Then
                Me.TextBox3.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
            End If
            If TextBox4.Text.Length = 0 Then
                Me.TextBox4.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
            End If
            If TextBox5.Text.Length = 0 Then
                Me.TextBox5.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
            End If
            If TextBox6.Text.Length = 0 Then
                Me.TextBox6.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
            End If
            ' The check stops at TextBox7. TextBox8 is printed in the same value column at y 275
            ' and is drawn as it stands, even when empty.
            If TextBox7.Text.Length = 0 Then
                Me.TextBox7.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
            End If

            ' Outer frame of the page content, from x 45 to 1105 and y 50 to 750. Every other
            ' outlined cell lies inside it; the lowest footer row ends at y 740.
            e.Graphics.DrawRectangle(myPen, 45, 50, 1060, 700)
            ' The Using block disposes the StringFormat taken from GenericTypographic once the
            ' title is drawn. That format omits the extra leading and trailing padding the default
            ' format adds around text.
            Using drawFormat As StringFormat = StringFormat.GenericTypographic
                ' Title area 460 wide and 80 high starting at 400,60. Label61's text wraps between
                ' x 400 and 860 instead of running across the page, and no outline is drawn around
                ' it.
                Dim drawArea As New RectangleF(400, 60, 460, 80)
                e.Graphics.DrawString(Me.Label61.Text, Me.Label61.Font, Brushes.Black, drawArea, drawFormat)
            End Using


            ' Left header block: eight stacked cells, 100 wide by 20 high, at x 55 and y 135 to
            ' 275 in steps of 20, holding Label1 to Label8. Their matching values (TextBox1 to
            ' TextBox8) are drawn further down at x 155, so each label prints directly left of its
            ' value on the same row.
            e.Graphics.DrawRectangle(myPen, 55, 135, 100, 20)
            ' Text uses the point overload and is placed 2 units below the cell top. With no
            ' layout rectangle, nothing wraps or clips, so text longer than the cell runs past its
            ' right border.
            e.Graphics.DrawString(Me.Label1.Text, Me.Label1.Font, Brushes.Black, 55, 137)
            e.Graphics.DrawRectangle(myPen, 55, 155, 100, 20)
            e.Graphics.DrawString(Me.Label2.Text, Me.Label2.Font, Brushes.Black, 55, 157)
            e.Graphics.DrawRectangle(myPen, 55, 175, 100, 20)
            e.Graphics.DrawString(Me.Label3.Text, Me.Label3.Font, Brushes.Black, 55, 177)
            e.Graphics.DrawRectangle(myPen, 55, 195, 100, 20)
            e.Graphics.DrawString(Me.Label4.Text, Me.Label4.Font, Brushes.Black, 55, 197)
            e.Graphics.DrawRectangle(myPen, 55, 215, 100, 20)
            e.Graphics.DrawString(Me.Label5.Text, Me.Label5.Font, Brushes.Black, 55, 217)
            e.Graphics.DrawRectangle(myPen, 55, 235, 100, 20)
            e.Graphics.DrawString(Me.Label6.Text, Me.Label6.Font, Brushes.Black, 55, 237)
            e.Graphics.DrawRectangle(myPen, 55, 255, 100, 20)
            e.Graphics.DrawString(Me.Label7.Text, Me.Label7.Font, Brushes.Black, 55, 257)
            e.Graphics.DrawRectangle(myPen, 55, 275, 100, 20)
            e.Graphics.DrawString(Me.Label8.Text, Me.Label8.Font, Brushes.Black, 55, 277)

            ' The right header block starts with one 595-wide banner cell from x 500 to 1095.
            ' Label9's text begins at x 735, set by a fixed offset into the banner rather than by
            ' a centring format.
            e.Graphics.DrawRectangle(myPen, 500, 135, 595, 20)
            e.Graphics.DrawString(Me.Label9.Text, Me.Label9.Font, Brushes.Black, 735, 136)
            ' Row y 155 splits the same 595 width into three cells, 500-640, 640-840 and 840-1095
            ' (140 + 200 + 255 = 595), for Label10, Label11 and Label12. Each text starts at a
            ' fixed offset inside its cell.
            e.Graphics.DrawRectangle(myPen, 500, 155, 140, 20)
            e.Graphics.DrawString(Me.Label10.Text, Me.Label10.Font, Brushes.Black, 500, 157)
            e.Graphics.DrawRectangle(myPen, 640, 155, 200, 20)
            e.Graphics.DrawString(Me.Label11.Text, Me.Label11.Font, Brushes.Black, 650, 157)
            e.Graphics.DrawRectangle(myPen, 840, 155, 255, 20)
            e.Graphics.DrawString(Me.Label12.Text, Me.Label12.Font, Brushes.Black, 870, 157)
            ' Rows y 175 to 215 form a grid of four label columns, each followed by a 20-unit
            ' square box filled from a text box. The label columns are 500-620, 640-760, 780-900
            ' and 920-1075, with their boxes at 620, 760, 900 and 1075. This first column holds
            ' Label13 to Label15, paired with TextBox9 to TextBox11.
            e.Graphics.DrawRectangle(myPen, 500, 175, 120, 20)
            e.Graphics.DrawString(Me.Label13.Text, Me.Label13.Font, Brushes.Black, 500, 177)
            e.Graphics.DrawRectangle(myPen, 500, 195, 120, 20)
            e.Graphics.DrawString(Me.Label14.Text, Me.Label14.Font, Brushes.Black, 500, 197)
            e.Graphics.DrawRectangle(myPen, 500, 215, 120, 20)
            e.Graphics.DrawString(Me.Label15.Text, Me.Label15.Font, Brushes.Black, 500, 217)
            e.Graphics.DrawRectangle(myPen, 500, 235, 140, 20)
            ' Row y 235 prints the combo boxes' current Text, meaning the shown or typed value and
            ' not their item lists, in 140-wide cells at 500 and 640. The cells have no captions
            ' of their own.
            e.Graphics.DrawString(Me.ComboBox1.Text, Me.ComboBox1.Font, Brushes.Black, 500, 237)
            e.Graphics.DrawRectangle(myPen, 640, 235, 140, 20)
            e.Graphics.DrawString(Me.ComboBox2.Text, Me.ComboBox2.Font, Brushes.Black, 640, 237)

            ' Second label column: Label16 here, with Label18 and Label19 below it at y 195 and
            ' 215, all at 640-760. The third column, 780-900, holds Label17, Label20 and Label21.
            ' Code order does not follow page order, so find a cell by its coordinates rather than
            ' by its place in the code.
            e.Graphics.DrawRectangle(myPen, 640, 175, 120, 20)
            e.Graphics.DrawString(Me.Label16.Text, Me.Label16.Font, Brushes.Black, 640, 177)
            e.Graphics.DrawRectangle(myPen, 780, 175, 120, 20)
            e.Graphics.DrawString(Me.Label17.Text, Me.Label17.Font, Brushes.Black, 780, 177)
            e.Graphics.DrawRectangle(myPen, 640, 195, 120, 20)
            e.Graphics.DrawString(Me.Label18.Text, Me.Label18.Font, Brushes.Black, 640, 197)
            e.Graphics.DrawRectangle(myPen, 640, 215, 120, 20)
            e.Graphics.DrawString(Me.Label19.Text, Me.Label19.Font, Brushes.Black, 640, 217)
            e.Graphics.DrawRectangle(myPen, 780, 195, 120, 20)
            e.Graphics.DrawString(Me.Label20.Text, Me.Label20.Font, Brushes.Black, 780, 197)
            e.Graphics.DrawRectangle(myPen, 780, 215, 120, 20)
            e.Graphics.DrawString(Me.Label21.Text, Me.Label21.Font, Brushes.Black, 780, 217)
            ' Fourth label column, 155 wide from 920 to 1075. This leaves exactly 20 units to the
            ' 1095 right edge for the boxes of TextBox18 to TextBox20.
            e.Graphics.DrawRectangle(myPen, 920, 175, 155, 20)
            e.Graphics.DrawString(Me.Label22.Text, Me.Label22.Font, Brushes.Black, 920, 177)
            e.Graphics.DrawRectangle(myPen, 920, 195, 155, 20)
            e.Graphics.DrawString(Me.Label23.Text, Me.Label23.Font, Brushes.Black, 920, 197)
            e.Graphics.DrawRectangle(myPen, 920, 215, 155, 20)
            e.Graphics.DrawString(Me.Label24.Text, Me.Label24.Font, Brushes.Black, 920, 217)
            ' Grid header cell spanning x 420-495 and two 20-unit halves (y 315-355), with Label25
            ' in the upper half and Label62 in the lower. It sits above the two narrow data
            ' columns 420-457 and 457-495. Label62's text is printed a second time in the footer
            ' at 70,598.
            e.Graphics.DrawRectangle(myPen, 420, 315, 75, 40)
            e.Graphics.DrawString(Me.Label25.Text, Me.Label25.Font, Brushes.Black, 432, 317)
            e.Graphics.DrawString(Me.Label62.Text, Me.Label62.Font, Brushes.Black, 422, 335)

            ' Rows y 255, 275 and 295 each hold two 140-wide cells at x 500 and 640:
            ' Label28/Label29, Label31/Label32 and Label34/Label35. Together they fill the block
            ' under the combo boxes, down to the grid header at y 315.
            e.Graphics.DrawRectangle(myPen, 500, 255, 140, 20)
            e.Graphics.DrawString(Me.Label28.Text, Me.Label28.Font, Brushes.Black, 500, 257)
            e.Graphics.DrawRectangle(myPen, 640, 255, 140, 20)
            e.Graphics.DrawString(Me.Label29.Text, Me.Label29.Font, Brushes.Black, 640, 257)
            ' Label30 takes a 315-wide cell from 780 to 1095 on the combo-box row. Directly
            ' beneath it is the 60-high cell for TextBox21, TextBox22 and TextBox35.
            e.Graphics.DrawRectangle(myPen, 780, 235, 315, 20)
            e.Graphics.DrawString(Me.Label30.Text, Me.Label30.Font, Brushes.Black, 810, 237)
            e.Graphics.DrawRectangle(myPen, 500, 275, 140, 20)
            e.Graphics.DrawString(Me.Label31.Text, Me.Label31.Font, Brushes.Black, 500, 277)
            e.Graphics.DrawRectangle(myPen, 640, 275, 140, 20)
            e.Graphics.DrawString(Me.Label32.Text, Me.Label32.Font, Brushes.Black, 640, 277)
            ' Footer row at y 720 is made of four cells: Label33 (630-680), TextBox23's value
            ' (680-755), Label36 (755-880) and TextBox24's value (880-1095). Together they run
            ' without gaps from 630 to the 1095 right edge. Text in this row sits 4 units below
            ' the cell top, not 2 as in the header.
            e.Graphics.DrawRectangle(myPen, 630, 720, 50, 20)
            e.Graphics.DrawString(Me.Label33.Text, Me.Label33.Font, Brushes.Black, 630, 724)

            e.Graphics.DrawRectangle(myPen, 500, 295, 140, 20)
            e.Graphics.DrawString(Me.Label34.Text, Me.Label34.Font, Brushes.Black, 500, 297)
            e.Graphics.DrawRectangle(myPen, 640, 295, 140, 20)
            e.Graphics.DrawString(Me.Label35.Text, Me.Label35.Font, Brushes.Black, 640, 297)

            ' Label36's cell starts exactly where TextBox23's cell ends, at 755. Its text starts 1
            ' unit inside the border.
            e.Graphics.DrawRectangle(myPen, 755, 720, 125, 20)
            e.Graphics.DrawString(Me.Label36.Text, Me.Label36.Font, Brushes.Black, 756, 724)


            ' Label37 fills the 315-wide cell 780-1095 at y 315, directly below the three-line
            ' TextBox21 cell that ends there. It forms the upper half of the grid header above the
            ' right part of the y 335 sub-header row.
            e.Graphics.DrawRectangle(myPen, 780, 315, 315, 20)
            e.Graphics.DrawString(Me.Label37.Text, Me.Label37.Font, Brushes.Black, 780, 317)
            ' Grid header, left part: cells 40 high from y 315 to 355, each matching the width of
            ' a data column below. Label38 and Label39 stack in the 55-95 column, the upper text
            ' at y 315 and the lower at 335.
            e.Graphics.DrawRectangle(myPen, 55, 315, 40, 40)
            e.Graphics.DrawString(Me.Label38.Text, Me.Label38.Font, Brushes.Black, 60, 315)
            e.Graphics.DrawString(Me.Label39.Text, Me.Label39.Font, Brushes.Black, 69, 335)

            ' Header for column 256-286, with Label40 over Label41. The data in this column comes
            ' from the second text box of each grid row, not the fourth.
            e.Graphics.DrawRectangle(myPen, 256, 315, 30, 40)
            e.Graphics.DrawString(Me.Label40.Text, Me.Label40.Font, Brushes.Black, 266, 315)
            e.Graphics.DrawString(Me.Label41.Text, Me.Label41.Font, Brushes.Black, 257, 335)
            ' A 134-wide header from 286 to 420 spans the two 67-wide data columns. Label42 is the
            ' shared title on top, and Label43 and Label44 head the two halves at x 286 and 358.
            e.Graphics.DrawRectangle(myPen, 286, 315, 134, 40)
            e.Graphics.DrawString(Me.Label42.Text, Me.Label42.Font, Brushes.Black, 292, 317)
            e.Graphics.DrawString(Me.Label43.Text, Me.Label43.Font, Brushes.Black, 286, 335)
            e.Graphics.DrawString(Me.Label44.Text, Me.Label44.Font, Brushes.Black, 358, 335)
            ' Header for the 50-wide column 495-545, the last column before the sub-header row
            ' begins at 545. Label45 is above Label46, as in the other two-line header cells.
            e.Graphics.DrawRectangle(myPen, 495, 315, 50, 40)
            e.Graphics.DrawString(Me.Label45.Text, Me.Label45.Font, Brushes.Black, 499, 317)
            e.Graphics.DrawString(Me.Label46.Text, Me.Label46.Font, Brushes.Black, 505, 335)
            ' Header for column 95-125. Label47's text at x 94 starts one unit left of the cell
            ' border.
            e.Graphics.DrawRectangle(myPen, 95, 315, 30, 40)
            e.Graphics.DrawString(Me.Label47.Text, Me.Label47.Font, Brushes.Black, 94, 315)
            e.Graphics.DrawString(Me.Label48.Text, Me.Label48.Font, Brushes.Black, 95, 335)

            ' Sub-header row at y 335, 20 high, naming the nine right-hand grid columns with
            ' Label49 to Label57. The widths 46, 46, 48, 49, 50, 41, 54, 65 and 150 add up to 549,
            ' so the row spans 545 to 1094 and lines up exactly with the data cells below. Each
            ' label is placed at a fixed offset inside its cell, mostly 15 units, rather than
            ' centred.
            e.Graphics.DrawRectangle(myPen, 545, 335, 46, 20)
            e.Graphics.DrawString(Me.Label49.Text, Me.Label49.Font, Brushes.Black, 560, 337)
            e.Graphics.DrawRectangle(myPen, 591, 335, 46, 20)
            e.Graphics.DrawString(Me.Label50.Text, Me.Label50.Font, Brushes.Black, 606, 337)
            e.Graphics.DrawRectangle(myPen, 637, 335, 48, 20)
            e.Graphics.DrawString(Me.Label51.Text, Me.Label51.Font, Brushes.Black, 652, 337)
            e.Graphics.DrawRectangle(myPen, 685, 335, 49, 20)
            e.Graphics.DrawString(Me.Label52.Text, Me.Label52.Font, Brushes.Black, 700, 337)
            e.Graphics.DrawRectangle(myPen, 734, 335, 50, 20)
            e.Graphics.DrawString(Me.Label53.Text, Me.Label53.Font, Brushes.Black, 749, 337)
            e.Graphics.DrawRectangle(myPen, 784, 335, 41, 20)
            e.Graphics.DrawString(Me.Label54.Text, Me.Label54.Font, Brushes.Black, 799, 337)
            e.Graphics.DrawRectangle(myPen, 825, 335, 54, 20)
            e.Graphics.DrawString(Me.Label55.Text, Me.Label55.Font, Brushes.Black, 828, 337)
            e.Graphics.DrawRectangle(myPen, 879, 335, 65, 20)
            e.Graphics.DrawString(Me.Label56.Text, Me.Label56.Font, Brushes.Black, 883, 337)
            ' Widest column, 944-1094, with its label starting at 991. The data cells under it
            ' centre their text in only 140 of the 150 units.
            e.Graphics.DrawRectangle(myPen, 944, 335, 150, 20)
            e.Graphics.DrawString(Me.Label57.Text, Me.Label57.Font, Brushes.Black, 991, 337)

            ' Footer cell at y 720 in the middle column 215-370. Label58 is at the cell edge and
            ' Label59 starts at 245, the same two-text pattern as the other middle-column cells.
            e.Graphics.DrawRectangle(myPen, 215, 720, 155, 20)
            e.Graphics.DrawString(Me.Label58.Text, Me.Label58.Font, Brushes.Black, 216, 722)
            e.Graphics.DrawString(Me.Label59.Text, Me.Label59.Font, Brushes.Black, 245, 722)


            ' Header for column 225-256. On paper it sits left of column 256-286, even though its
            ' grid text box comes third in each row's code, after the one at 256.
            e.Graphics.DrawRectangle(myPen, 225, 315, 31, 40)
            e.Graphics.DrawString(Me.Label64.Text, Me.Label64.Font, Brushes.Black, 225, 315)
            e.Graphics.DrawString(Me.Label95.Text, Me.Label95.Font, Brushes.Black, 229, 335)

            ' Middle footer column: cells 155 wide at x 215, at y 596, 621, 646, 670, 695 and 720.
            ' Each cell holds a label at the left edge and a second one 30 to 35 units in. The
            ' tops are not evenly spaced: each cell ends 20 units down and the next starts 4 to 5
            ' units later. The left column uses slightly different tops: 594, 620, 644, 670, 695
            ' and 720.
            e.Graphics.DrawRectangle(myPen, 215, 596, 155, 20)
            e.Graphics.DrawString(Me.Label86.Text, Me.Label86.Font, Brushes.Black, 215, 598)
            e.Graphics.DrawString(Me.Label103.Text, Me.Label103.Font, Brushes.Black, 250, 598)

            ' Text in this cell sits at y 625 and 624, 3 to 4 units below the top rather than the
            ' 2 used at y 596.
            e.Graphics.DrawRectangle(myPen, 215, 621, 155, 20)
            e.Graphics.DrawString(Me.Label104.Text, Me.Label104.Font, Brushes.Black, 215, 625)
            e.Graphics.DrawString(Me.Label105.Text, Me.Label105.Font, Brushes.Black, 250, 624)

            ' Drawn before the y 646 cell although it lies below it. On paper the order is 596,
            ' 621, 646 (Label115/Label116), 670 (Label113/Label114), 695 and 720.
            e.Graphics.DrawRectangle(myPen, 215, 670, 155, 20)
            e.Graphics.DrawString(Me.Label113.Text, Me.Label113.Font, Brushes.Black, 215, 673)
            e.Graphics.DrawString(Me.Label114.Text, Me.Label114.Font, Brushes.Black, 245, 673)

            e.Graphics.DrawRectangle(myPen, 215, 646, 155, 20)
            e.Graphics.DrawString(Me.Label115.Text, Me.Label115.Font, Brushes.Black, 215, 649)
            e.Graphics.DrawString(Me.Label116.Text, Me.Label116.Font, Brushes.Black, 250, 649)


            ' Left footer column: cells 140 wide at x 70. The first cell holds only Label62, which
            ' also appears in the grid header at 422,335. Each cell below pairs a label at x 70
            ' with one at x 105.
            e.Graphics.DrawRectangle(myPen, 70, 594, 140, 20)
            e.Graphics.DrawString(Me.Label62.Text, Me.Label62.Font, Brushes.Black, 70, 598)
            e.Graphics.DrawRectangle(myPen, 70, 620, 140, 20)
            ' Label86a is a separate control from Label86, which is drawn in the middle column at
            ' 215,598, so the two print in different cells.
            e.Graphics.DrawString(Me.Label86a.Text, Me.Label86a.Font, Brushes.Black, 70, 624)
            e.Graphics.DrawString(Me.Label87a.Text, Me.Label87a.Font, Brushes.Black, 105, 624)
            e.Graphics.DrawRectangle(myPen, 70, 644, 140, 20)
            e.Graphics.DrawString(Me.Label88a.Text, Me.Label88a.Font, Brushes.Black, 70, 649)
            e.Graphics.DrawString(Me.Label89a.Text, Me.Label89a.Font, Brushes.Black, 105, 649)
            e.Graphics.DrawRectangle(myPen, 70, 670, 140, 20)
            e.Graphics.DrawString(Me.Label90a.Text, Me.Label90a.Font, Brushes.Black, 70, 674)
            e.Graphics.DrawString(Me.Label91a.Text, Me.Label91a.Font, Brushes.Black, 105, 674)
            ' Rows at y 644, 670 and 695 repeat the same two-label layout, with text 4 to 5 units
            ' below each cell top.
            e.Graphics.DrawRectangle(myPen, 70, 695, 140, 20)
            e.Graphics.DrawString(Me.Label92a.Text, Me.Label92a.Font, Brushes.Black, 70, 699)
            e.Graphics.DrawString(Me.Label93a.Text, Me.Label93a.Font, Brushes.Black, 105, 699)

            ' Middle-column cell at y 695 uses the "a" labels Label94a and Label95a. The second
            ' label starts at x 245, like the cells at 670 and 720, rather than at 250.
            e.Graphics.DrawRectangle(myPen, 215, 695, 155, 20)
            e.Graphics.DrawString(Me.Label94a.Text, Me.Label94a.Font, Brushes.Black, 215, 699)
            e.Graphics.DrawString(Me.Label95a.Text, Me.Label95a.Font, Brushes.Black, 245, 699)

            ' Bottom cell of the left column at y 720, level with the middle and right footer
            ' cells. It ends at y 740, inside the frame's 750 edge.
            e.Graphics.DrawRectangle(myPen, 70, 720, 140, 20)
            e.Graphics.DrawString(Me.Label96a.Text, Me.Label96a.Font, Brushes.Black, 70, 724)
            e.Graphics.DrawString(Me.Label97a.Text, Me.Label97a.Font, Brushes.Black, 105, 724)

            ' Header for the 125-225 column. This 100-wide column holds TextBox25 to TextBox34,
            ' not any grid "c" text box. Its single label is placed at 130,320 with no second
            ' line.
            e.Graphics.DrawRectangle(myPen, 125, 315, 100, 40)
            e.Graphics.DrawString(Me.Label107a.Text, Me.Label107a.Font, Brushes.Black, 130, 320)

            ' Value column 155-455, 300 wide, beside the left label cells, with the value text
            ' starting 5 units inside the border. TextBox1 to TextBox7 print the X placeholder
            ' here if they were empty.
            e.Graphics.DrawRectangle(myPen, 155, 135, 300, 20)
            e.Graphics.DrawString(Me.TextBox1.Text, Me.TextBox1.Font, Brushes.Black, 160, 137)
            e.Graphics.DrawRectangle(myPen, 155, 155, 300, 20)
            e.Graphics.DrawString(Me.TextBox2.Text, Me.TextBox2.Font, Brushes.Black, 160, 157)
            e.Graphics.DrawRectangle(myPen, 155, 175, 300, 20)
            e.Graphics.DrawString(Me.TextBox3.Text, Me.TextBox3.Font, Brushes.Black, 160, 177)
            e.Graphics.DrawRectangle(myPen, 155, 195, 300, 20)
            e.Graphics.DrawString(Me.TextBox4.Text, Me.TextBox4.Font, Brushes.Black, 160, 197)
            e.Graphics.DrawRectangle(myPen, 155, 215, 300, 20)
            e.Graphics.DrawString(Me.TextBox5.Text, Me.TextBox5.Font, Brushes.Black, 160, 217)
            e.Graphics.DrawRectangle(myPen, 155, 235, 300, 20)
            e.Graphics.DrawString(Me.TextBox6.Text, Me.TextBox6.Font, Brushes.Black, 160, 237)
            e.Graphics.DrawRectangle(myPen, 155, 255, 300, 20)
            e.Graphics.DrawString(Me.TextBox7.Text, Me.TextBox7.Font, Brushes.Black, 160, 257)
            e.Graphics.DrawRectangle(myPen, 155, 275, 300, 20)
            e.Graphics.DrawString(Me.TextBox8.Text, Me.TextBox8.Font, Brushes.Black, 160, 277)
            ' Square 20-unit boxes at x 620, 760, 900 and 1075 for rows 175 to 215. Text starts 3
            ' units in and uses the point overload, so longer text spills past the box.
            e.Graphics.DrawRectangle(myPen, 620, 175, 20, 20)
            e.Graphics.DrawString(Me.TextBox9.Text, Me.TextBox9.Font, Brushes.Black, 623, 177)
            e.Graphics.DrawRectangle(myPen, 620, 195, 20, 20)
            e.Graphics.DrawString(Me.TextBox10.Text, Me.TextBox10.Font, Brushes.Black, 623, 197)
            e.Graphics.DrawRectangle(myPen, 620, 215, 20, 20)
            e.Graphics.DrawString(Me.TextBox11.Text, Me.TextBox11.Font, Brushes.Black, 623, 217)
            e.Graphics.DrawRectangle(myPen, 760, 175, 20, 20)
            e.Graphics.DrawString(Me.TextBox12.Text, Me.TextBox12.Font, Brushes.Black, 763, 177)
            ' TextBox15 heads the column at x 900, while TextBox13 and TextBox14 fill the 760
            ' column below TextBox12. The text box numbers run down each column: 9-11, 12-14,
            ' 15-17 and 18-20.
            e.Graphics.DrawRectangle(myPen, 900, 175, 20, 20)
            e.Graphics.DrawString(Me.TextBox15.Text, Me.TextBox15.Font, Brushes.Black, 903, 177)
            e.Graphics.DrawRectangle(myPen, 760, 195, 20, 20)
            e.Graphics.DrawString(Me.TextBox13.Text, Me.TextBox13.Font, Brushes.Black, 763, 197)
            e.Graphics.DrawRectangle(myPen, 760, 215, 20, 20)
            e.Graphics.DrawString(Me.TextBox14.Text, Me.TextBox14.Font, Brushes.Black, 763, 217)
            e.Graphics.DrawRectangle(myPen, 900, 195, 20, 20)
            e.Graphics.DrawString(Me.TextBox16.Text, Me.TextBox16.Font, Brushes.Black, 903, 197)
            e.Graphics.DrawRectangle(myPen, 900, 215, 20, 20)
            e.Graphics.DrawString(Me.TextBox17.Text, Me.TextBox17.Font, Brushes.Black, 903, 217)

            e.Graphics.DrawRectangle(myPen, 1075, 175, 20, 20)
            e.Graphics.DrawString(Me.TextBox18.Text, Me.TextBox18.Font, Brushes.Black, 1078, 177)
            e.Graphics.DrawRectangle(myPen, 1075, 195, 20, 20)
            e.Graphics.DrawString(Me.TextBox19.Text, Me.TextBox19.Font, Brushes.Black, 1078, 197)
            e.Graphics.DrawRectangle(myPen, 1075, 215, 20, 20)
            e.Graphics.DrawString(Me.TextBox20.Text, Me.TextBox20.Font, Brushes.Black, 1078, 217)

            ' One 60-high cell, 780-1095 and y 255 to 315, holds three lines at 20-unit spacing:
            ' TextBox21, TextBox22 and TextBox35. Each text is drawn separately at its own y, so
            ' none of them wraps into the next.
            e.Graphics.DrawRectangle(myPen, 780, 255, 315, 60)
            e.Graphics.DrawString(Me.TextBox21.Text, Me.TextBox21.Font, Brushes.Black, 780, 257)
            e.Graphics.DrawString(Me.TextBox22.Text, Me.TextBox22.Font, Brushes.Black, 780, 277)
            e.Graphics.DrawString(Me.TextBox35.Text, Me.TextBox35.Font, Brushes.Black, 780, 297)
            ' TextBox23's value cell is 75 wide, between the Label33 and Label36 cells.
            e.Graphics.DrawRectangle(myPen, 680, 720, 75, 20)
            e.Graphics.DrawString(Me.TextBox23.Text, Me.TextBox23.Font, Brushes.Black, 681, 724)
            ' TextBox24's value cell runs from 880 to 1095, the widest cell in the footer row.
            e.Graphics.DrawRectangle(myPen, 880, 720, 215, 20)
            e.Graphics.DrawString(Me.TextBox24.Text, Me.TextBox24.Font, Brushes.Black, 882, 724)


            ' Grid column 125-225: one cell per data row from y 355 to 535, with TextBox(25 + r)
            ' for row r counting from 0, so TextBox25 is the first row and TextBox34 the tenth.
            ' Unlike the "c" cells, this text is left-aligned at x 126 with the point overload and
            ' is not clipped.
            e.Graphics.DrawRectangle(myPen, 125, 355, 100, 20)
            e.Graphics.DrawString(Me.TextBox25.Text, Me.TextBox25.Font, Brushes.Black, 126, 359)
            e.Graphics.DrawRectangle(myPen, 125, 375, 100, 20)
            e.Graphics.DrawString(Me.TextBox26.Text, Me.TextBox26.Font, Brushes.Black, 126, 379)
            e.Graphics.DrawRectangle(myPen, 125, 395, 100, 20)
            e.Graphics.DrawString(Me.TextBox27.Text, Me.TextBox27.Font, Brushes.Black, 126, 399)
            e.Graphics.DrawRectangle(myPen, 125, 415, 100, 20)
            e.Graphics.DrawString(Me.TextBox28.Text, Me.TextBox28.Font, Brushes.Black, 126, 419)
            e.Graphics.DrawRectangle(myPen, 125, 435, 100, 20)
            e.Graphics.DrawString(Me.TextBox29.Text, Me.TextBox29.Font, Brushes.Black, 126, 439)
            e.Graphics.DrawRectangle(myPen, 125, 455, 100, 20)
            e.Graphics.DrawString(Me.TextBox30.Text, Me.TextBox30.Font, Brushes.Black, 126, 459)
            e.Graphics.DrawRectangle(myPen, 125, 475, 100, 20)
            e.Graphics.DrawString(Me.TextBox31.Text, Me.TextBox31.Font, Brushes.Black, 126, 479)
            e.Graphics.DrawRectangle(myPen, 125, 495, 100, 20)
            e.Graphics.DrawString(Me.TextBox32.Text, Me.TextBox32.Font, Brushes.Black, 126, 499)
            e.Graphics.DrawRectangle(myPen, 125, 515, 100, 20)
            e.Graphics.DrawString(Me.TextBox33.Text, Me.TextBox33.Font, Brushes.Black, 126, 519)
            e.Graphics.DrawRectangle(myPen, 125, 535, 100, 20)
            e.Graphics.DrawString(Me.TextBox34.Text, Me.TextBox34.Font, Brushes.Black, 126, 539)
            ' Data grid of ten rows at y = 355 + 20r for r = 0 to 9, each with 18 cells fed by
            ' TextBox(18r + 1)c to TextBox(18r + 18)c. For r = 3 the row sits at y 415 and uses
            ' TextBox55c to TextBox72c. Every row repeats the same x positions and widths in the
            ' same order, so a change to one column must be made in all ten rows.
            e.Graphics.DrawRectangle(myPen, 55, 355, 40, 20)

            ' The text rectangle starts 4 units below the cell top but keeps the 20-unit height,
            ' so it reaches y 379, 4 units into the next row's cell. Centring is horizontal only;
            ' a single line sits at the top of its rectangle.
            Dim rectF1c As New RectangleF(55, 359, 40, 20)
            e.Graphics.DrawString(TextBox1c.Text, TextBox1c.Font, Brushes.Black, rectF1c, drawFormatcenter)

            ' The second cell of each row goes to x 256, right of the third cell at 225. On paper
            ' the first four cells run 55, 95, 225, 256, but in code they come as 55, 256, 225,
            ' 95.
            e.Graphics.DrawRectangle(myPen, 256, 355, 30, 20)
            Dim rectF2c As New RectangleF(256, 359, 30, 20)
            e.Graphics.DrawString(TextBox2c.Text, TextBox2c.Font, Brushes.Black, rectF2c, drawFormatcenter)
            ' Third cell, 31 wide at 225-256, under the Label64/Label95 header.
            e.Graphics.DrawRectangle(myPen, 225, 355, 31, 20)
            Dim rectF3c As New RectangleF(225, 359, 31, 20)
            e.Graphics.DrawString(TextBox3c.Text, TextBox3c.Font, Brushes.Black, rectF3c, drawFormatcenter)
            ' Fourth cell, 30 wide at 95-125, under the Label47/Label48 header. The 125-225 space
            ' after it is filled by TextBox25 to TextBox34.
            e.Graphics.DrawRectangle(myPen, 95, 355, 30, 20)
            Dim rectF4c As New RectangleF(95, 359, 30, 20)
            e.Graphics.DrawString(TextBox4c.Text, TextBox4c.Font, Brushes.Black, rectF4c, drawFormatcenter)
            ' Two 67-wide cells, 286-353 and 353-420, under the shared Label42 header, split as
            ' the Label43 and Label44 halves.
            e.Graphics.DrawRectangle(myPen, 286, 355, 67, 20)
            Dim rectF5c As New RectangleF(286, 359, 67, 20)
            e.Graphics.DrawString(TextBox5c.Text, TextBox5c.Font, Brushes.Black, rectF5c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 353, 355, 67, 20)
            Dim rectF6c As New RectangleF(353, 359, 67, 20)
            e.Graphics.DrawString(TextBox6c.Text, TextBox6c.Font, Brushes.Black, rectF6c, drawFormatcenter)
            ' The cell at 420 is outlined 37 wide but its text rectangle is 36 wide, so centred
            ' text lands on x 438 rather than 438.5. The same pair of widths repeats in every row.
            e.Graphics.DrawRectangle(myPen, 420, 355, 37, 20)
            Dim rectF7c As New RectangleF(420, 359, 36, 20)
            e.Graphics.DrawString(TextBox7c.Text, TextBox7c.Font, Brushes.Black, rectF7c, drawFormatcenter)
            ' Cells 457-495 and 495-545 complete the left half of the row. The sub-header row at y
            ' 335 begins at 545.
            e.Graphics.DrawRectangle(myPen, 457, 355, 38, 20)
            Dim rectF8c As New RectangleF(457, 359, 38, 20)
            e.Graphics.DrawString(TextBox8c.Text, TextBox8c.Font, Brushes.Black, rectF8c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 495, 355, 50, 20)
            Dim rectF9c As New RectangleF(495, 359, 50, 20)
            e.Graphics.DrawString(TextBox9c.Text, TextBox9c.Font, Brushes.Black, rectF9c, drawFormatcenter)

            ' Right half of the row: nine cells at x 545, 591, 637, 685, 734, 784, 825, 879 and
            ' 944. They match the Label49 to Label57 sub-header cells above them exactly.
            e.Graphics.DrawRectangle(myPen, 545, 355, 46, 20)
            Dim rectF10c As New RectangleF(545, 359, 46, 20)
            e.Graphics.DrawString(TextBox10c.Text, TextBox10c.Font, Brushes.Black, rectF10c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 591, 355, 46, 20)
            Dim rectF11c As New RectangleF(591, 359, 46, 20)
            e.Graphics.DrawString(TextBox11c.Text, TextBox11c.Font, Brushes.Black, rectF11c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 637, 355, 48, 20)
            Dim rectF12c As New RectangleF(637, 359, 48, 20)
            e.Graphics.DrawString(TextBox12c.Text, TextBox12c.Font, Brushes.Black, rectF12c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 685, 355, 49, 20)
            Dim rectF13c As New RectangleF(685, 359, 49, 20)
            e.Graphics.DrawString(TextBox13c.Text, TextBox13c.Font, Brushes.Black, rectF13c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 734, 355, 50, 20)
            Dim rectF14c As New RectangleF(734, 359, 50, 20)
            e.Graphics.DrawString(TextBox14c.Text, TextBox14c.Font, Brushes.Black, rectF14c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 784, 355, 41, 20)
            Dim rectF15c As New RectangleF(784, 359, 41, 20)
            e.Graphics.DrawString(TextBox15c.Text, TextBox15c.Font, Brushes.Black, rectF15c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 825, 355, 54, 20)
            Dim rectF16c As New RectangleF(825, 359, 54, 20)
            e.Graphics.DrawString(TextBox16c.Text, TextBox16c.Font, Brushes.Black, rectF16c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 879, 355, 65, 20)
            Dim rectF17c As New RectangleF(879, 359, 65, 20)
            e.Graphics.DrawString(TextBox17c.Text, TextBox17c.Font, Brushes.Black, rectF17c, drawFormatcenter)
            ' The last cell is outlined 150 wide but its text rectangle is 140, so centred text
            ' falls on x 1014, five units left of the cell's middle at 1019. A value wider than
            ' 140 wraps, and lines below the rectangle's bottom are clipped.
            e.Graphics.DrawRectangle(myPen, 944, 355, 150, 20)
            Dim rectF18c As New RectangleF(944, 359, 140, 20)
            e.Graphics.DrawString(TextBox18c.Text, TextBox18c.Font, Brushes.Black, rectF18c, drawFormatcenter)

            ' Second grid row, y 375, r = 1: TextBox19c to TextBox36c, the same x positions and
            ' widths as the first row. Its text rectangles run from y 379 to 399.
            e.Graphics.DrawRectangle(myPen, 55, 375, 40, 20)
            Dim rectF19c As New RectangleF(55, 379, 40, 20)
            e.Graphics.DrawString(TextBox19c.Text, TextBox19c.Font, Brushes.Black, rectF19c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 256, 375, 30, 20)
            Dim rectF20c As New RectangleF(256, 379, 30, 20)
            e.Graphics.DrawString(TextBox20c.Text, TextBox20c.Font, Brushes.Black, rectF20c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 225, 375, 31, 20)
            Dim rectF21c As New RectangleF(225, 379, 31, 20)
            e.Graphics.DrawString(TextBox21c.Text, TextBox21c.Font, Brushes.Black, rectF21c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 95, 375, 30, 20)
            Dim rectF22c As New RectangleF(95, 379, 30, 20)
            e.Graphics.DrawString(TextBox22c.Text, TextBox22c.Font, Brushes.Black, rectF22c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 286, 375, 67, 20)
            Dim rectF23c As New RectangleF(286, 379, 67, 20)
            e.Graphics.DrawString(TextBox23c.Text, TextBox23c.Font, Brushes.Black, rectF23c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 353, 375, 67, 20)
            Dim rectF24c As New RectangleF(353, 379, 67, 20)
            e.Graphics.DrawString(TextBox24c.Text, TextBox24c.Font, Brushes.Black, rectF24c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 420, 375, 37, 20)
            Dim rectF25c As New RectangleF(420, 379, 36, 20)
            e.Graphics.DrawString(TextBox25c.Text, TextBox25c.Font, Brushes.Black, rectF25c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 457, 375, 38, 20)
            Dim rectF26c As New RectangleF(457, 379, 38, 20)
            e.Graphics.DrawString(TextBox26c.Text, TextBox26c.Font, Brushes.Black, rectF26c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 495, 375, 50, 20)
            Dim rectF27c As New RectangleF(495, 379, 50, 20)
            e.Graphics.DrawString(TextBox27c.Text, TextBox27c.Font, Brushes.Black, rectF27c, drawFormatcenter)

            e.Graphics.DrawRectangle(myPen, 545, 375, 46, 20)
            Dim rectF28c As New RectangleF(545, 379, 46, 20)
            e.Graphics.DrawString(TextBox28c.Text, TextBox28c.Font, Brushes.Black, rectF28c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 591, 375, 46, 20)
            Dim rectF29c As New RectangleF(591, 379, 46, 20)
            e.Graphics.DrawString(TextBox29c.Text, TextBox29c.Font, Brushes.Black, rectF29c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 637, 375, 48, 20)
            Dim rectF30c As New RectangleF(637, 379, 48, 20)
            e.Graphics.DrawString(TextBox30c.Text, TextBox30c.Font, Brushes.Black, rectF30c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 685, 375, 49, 20)
            Dim rectF31c As New RectangleF(685, 379, 49, 20)
            e.Graphics.DrawString(TextBox31c.Text, TextBox31c.Font, Brushes.Black, rectF31c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 734, 375, 50, 20)
            Dim rectF32c As New RectangleF(734, 379, 50, 20)
            e.Graphics.DrawString(TextBox32c.Text, TextBox32c.Font, Brushes.Black, rectF32c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 784, 375, 41, 20)
            Dim rectF33c As New RectangleF(784, 379, 41, 20)
            e.Graphics.DrawString(TextBox33c.Text, TextBox33c.Font, Brushes.Black, rectF33c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 825, 375, 54, 20)
            Dim rectF34c As New RectangleF(825, 379, 54, 20)
            e.Graphics.DrawString(TextBox34c.Text, TextBox34c.Font, Brushes.Black, rectF34c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 879, 375, 65, 20)
            Dim rectF35c As New RectangleF(879, 379, 65, 20)
            e.Graphics.DrawString(TextBox35c.Text, TextBox35c.Font, Brushes.Black, rectF35c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 944, 375, 150, 20)
            Dim rectF36c As New RectangleF(944, 379, 140, 20)
            e.Graphics.DrawString(TextBox36c.Text, TextBox36c.Font, Brushes.Black, rectF36c, drawFormatcenter)

            ' Third row, y 395, r = 2: TextBox37c (18 x 2 + 1) to TextBox54c, same column layout.
            e.Graphics.DrawRectangle(myPen, 55, 395, 40, 20)
            Dim rectF37c As New RectangleF(55, 399, 40, 20)
            e.Graphics.DrawString(TextBox37c.Text, TextBox37c.Font, Brushes.Black, rectF37c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 256, 395, 30, 20)
            Dim rectF38c As New RectangleF(256, 399, 30, 20)
            e.Graphics.DrawString(TextBox38c.Text, TextBox38c.Font, Brushes.Black, rectF38c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 225, 395, 31, 20)
            Dim rectF39c As New RectangleF(225, 399, 31, 20)
            e.Graphics.DrawString(TextBox39c.Text, TextBox39c.Font, Brushes.Black, rectF39c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 95, 395, 30, 20)
            Dim rectF40c As New RectangleF(95, 399, 30, 20)
            e.Graphics.DrawString(TextBox40c.Text, TextBox40c.Font, Brushes.Black, rectF40c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 286, 395, 67, 20)
            Dim rectF41c As New RectangleF(286, 399, 67, 20)
            e.Graphics.DrawString(TextBox41c.Text, TextBox41c.Font, Brushes.Black, rectF41c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 353, 395, 67, 20)
            Dim rectF42c As New RectangleF(353, 399, 67, 20)
            e.Graphics.DrawString(TextBox42c.Text, TextBox42c.Font, Brushes.Black, rectF42c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 420, 395, 37, 20)
            Dim rectF43c As New RectangleF(420, 399, 36, 20)
            e.Graphics.DrawString(TextBox43c.Text, TextBox43c.Font, Brushes.Black, rectF43c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 457, 395, 38, 20)
            Dim rectF44c As New RectangleF(457, 399, 38, 20)
            e.Graphics.DrawString(TextBox44c.Text, TextBox44c.Font, Brushes.Black, rectF44c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 495, 395, 50, 20)
            Dim rectF45c As New RectangleF(495, 399, 50, 20)
            e.Graphics.DrawString(TextBox45c.Text, TextBox45c.Font, Brushes.Black, rectF45c, drawFormatcenter)

            e.Graphics.DrawRectangle(myPen, 545, 395, 46, 20)
            Dim rectF46c As New RectangleF(545, 399, 46, 20)
            e.Graphics.DrawString(TextBox46c.Text, TextBox46c.Font, Brushes.Black, rectF46c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 591, 395, 46, 20)
            Dim rectF47c As New RectangleF(591, 399, 46, 20)
            e.Graphics.DrawString(TextBox47c.Text, TextBox47c.Font, Brushes.Black, rectF47c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 637, 395, 48, 20)
            Dim rectF48c As New RectangleF(637, 399, 48, 20)
            e.Graphics.DrawString(TextBox48c.Text, TextBox48c.Font, Brushes.Black, rectF48c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 685, 395, 49, 20)
            Dim rectF49c As New RectangleF(685, 399, 49, 20)
            e.Graphics.DrawString(TextBox49c.Text, TextBox49c.Font, Brushes.Black, rectF49c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 734, 395, 50, 20)
            Dim rectF50c As New RectangleF(734, 399, 50, 20)
            e.Graphics.DrawString(TextBox50c.Text, TextBox50c.Font, Brushes.Black, rectF50c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 784, 395, 41, 20)
            Dim rectF51c As New RectangleF(784, 399, 41, 20)
            e.Graphics.DrawString(TextBox51c.Text, TextBox51c.Font, Brushes.Black, rectF51c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 825, 395, 54, 20)
            Dim rectF52c As New RectangleF(825, 399, 54, 20)
            e.Graphics.DrawString(TextBox52c.Text, TextBox52c.Font, Brushes.Black, rectF52c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 879, 395, 65, 20)
            Dim rectF53c As New RectangleF(879, 399, 65, 20)
            e.Graphics.DrawString(TextBox53c.Text, TextBox53c.Font, Brushes.Black, rectF53c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 944, 395, 150, 20)
            Dim rectF54c As New RectangleF(944, 399, 140, 20)
            e.Graphics.DrawString(TextBox54c.Text, TextBox54c.Font, Brushes.Black, rectF54c, drawFormatcenter)

            ' Fourth row, y 415, r = 3: TextBox55c to TextBox72c.
            e.Graphics.DrawRectangle(myPen, 55, 415, 40, 20)
            Dim rectF55c As New RectangleF(55, 419, 40, 20)
            e.Graphics.DrawString(TextBox55c.Text, TextBox55c.Font, Brushes.Black, rectF55c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 256, 415, 30, 20)
            Dim rectF56c As New RectangleF(256, 419, 30, 20)
            e.Graphics.DrawString(TextBox56c.Text, TextBox56c.Font, Brushes.Black, rectF56c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 225, 415, 31, 20)
            Dim rectF57c As New RectangleF(225, 419, 31, 20)
            e.Graphics.DrawString(TextBox57c.Text, TextBox57c.Font, Brushes.Black, rectF57c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 95, 415, 30, 20)
            Dim rectF58c As New RectangleF(95, 419, 30, 20)
            e.Graphics.DrawString(TextBox58c.Text, TextBox58c.Font, Brushes.Black, rectF58c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 286, 415, 67, 20)
            Dim rectF59c As New RectangleF(286, 419, 67, 20)
            e.Graphics.DrawString(TextBox59c.Text, TextBox59c.Font, Brushes.Black, rectF59c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 353, 415, 67, 20)
            Dim rectF60c As New RectangleF(353, 419, 67, 20)
            e.Graphics.DrawString(TextBox60c.Text, TextBox60c.Font, Brushes.Black, rectF60c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 420, 415, 37, 20)
            Dim rectF61c As New RectangleF(420, 419, 36, 20)
            e.Graphics.DrawString(TextBox61c.Text, TextBox61c.Font, Brushes.Black, rectF61c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 457, 415, 38, 20)
            Dim rectF62c As New RectangleF(457, 419, 38, 20)
            e.Graphics.DrawString(TextBox62c.Text, TextBox62c.Font, Brushes.Black, rectF62c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 495, 415, 50, 20)
            Dim rectF63c As New RectangleF(495, 419, 50, 20)
            e.Graphics.DrawString(TextBox63c.Text, TextBox63c.Font, Brushes.Black, rectF63c, drawFormatcenter)

            e.Graphics.DrawRectangle(myPen, 545, 415, 46, 20)
            Dim rectF64c As New RectangleF(545, 419, 46, 20)
            e.Graphics.DrawString(TextBox64c.Text, TextBox64c.Font, Brushes.Black, rectF64c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 591, 415, 46, 20)
            Dim rectF65c As New RectangleF(591, 419, 46, 20)
            e.Graphics.DrawString(TextBox65c.Text, TextBox65c.Font, Brushes.Black, rectF65c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 637, 415, 48, 20)
            Dim rectF66c As New RectangleF(637, 419, 48, 20)
            e.Graphics.DrawString(TextBox66c.Text, TextBox66c.Font, Brushes.Black, rectF66c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 685, 415, 49, 20)
            Dim rectF67c As New RectangleF(685, 419, 49, 20)
            e.Graphics.DrawString(TextBox67c.Text, TextBox67c.Font, Brushes.Black, rectF67c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 734, 415, 50, 20)
            Dim rectF68c As New RectangleF(734, 419, 50, 20)
            e.Graphics.DrawString(TextBox68c.Text, TextBox68c.Font, Brushes.Black, rectF68c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 784, 415, 41, 20)
            Dim rectF69c As New RectangleF(784, 419, 41, 20)
            e.Graphics.DrawString(TextBox69c.Text, TextBox69c.Font, Brushes.Black, rectF69c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 825, 415, 54, 20)
            Dim rectF70c As New RectangleF(825, 419, 54, 20)
            e.Graphics.DrawString(TextBox70c.Text, TextBox70c.Font, Brushes.Black, rectF70c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 879, 415, 65, 20)
            Dim rectF71c As New RectangleF(879, 419, 65, 20)
            e.Graphics.DrawString(TextBox71c.Text, TextBox71c.Font, Brushes.Black, rectF71c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 944, 415, 150, 20)
            Dim rectF72c As New RectangleF(944, 419, 140, 20)
            e.Graphics.DrawString(TextBox72c.Text, TextBox72c.Font, Brushes.Black, rectF72c, drawFormatcenter)

            ' Fifth row, y 435, r = 4: TextBox73c to TextBox90c.
            e.Graphics.DrawRectangle(myPen, 55, 435, 40, 20)
            Dim rectF73c As New RectangleF(55, 439, 40, 20)
            e.Graphics.DrawString(TextBox73c.Text, TextBox73c.Font, Brushes.Black, rectF73c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 256, 435, 30, 20)
            Dim rectF74c As New RectangleF(256, 439, 30, 20)
            e.Graphics.DrawString(TextBox74c.Text, TextBox74c.Font, Brushes.Black, rectF74c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 225, 435, 31, 20)
            Dim rectF75c As New RectangleF(225, 439, 31, 20)
            e.Graphics.DrawString(TextBox75c.Text, TextBox75c.Font, Brushes.Black, rectF75c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 95, 435, 30, 20)
            Dim rectF76c As New RectangleF(95, 439, 30, 20)
            e.Graphics.DrawString(TextBox76c.Text, TextBox76c.Font, Brushes.Black, rectF76c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 286, 435, 67, 20)
            Dim rectF77c As New RectangleF(286, 439, 67, 20)
            e.Graphics.DrawString(TextBox77c.Text, TextBox77c.Font, Brushes.Black, rectF77c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 353, 435, 67, 20)
            Dim rectF78c As New RectangleF(353, 439, 67, 20)
            e.Graphics.DrawString(TextBox78c.Text, TextBox78c.Font, Brushes.Black, rectF78c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 420, 435, 37, 20)
            Dim rectF79c As New RectangleF(420, 439, 36, 20)
            e.Graphics.DrawString(TextBox79c.Text, TextBox79c.Font, Brushes.Black, rectF79c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 457, 435, 38, 20)
            Dim rectF80c As New RectangleF(457, 439, 38, 20)
            e.Graphics.DrawString(TextBox80c.Text, TextBox80c.Font, Brushes.Black, rectF80c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 495, 435, 50, 20)
            Dim rectF81c As New RectangleF(495, 439, 50, 20)
            e.Graphics.DrawString(TextBox81c.Text, TextBox81c.Font, Brushes.Black, rectF81c, drawFormatcenter)

            e.Graphics.DrawRectangle(myPen, 545, 435, 46, 20)
            Dim rectF82c As New RectangleF(545, 439, 46, 20)
            e.Graphics.DrawString(TextBox82c.Text, TextBox82c.Font, Brushes.Black, rectF82c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 591, 435, 46, 20)
            Dim rectF83c As New RectangleF(591, 439, 46, 20)
            e.Graphics.DrawString(TextBox83c.Text, TextBox83c.Font, Brushes.Black, rectF83c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 637, 435, 48, 20)
            Dim rectF84c As New RectangleF(637, 439, 48, 20)
            e.Graphics.DrawString(TextBox84c.Text, TextBox84c.Font, Brushes.Black, rectF84c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 685, 435, 49, 20)
            Dim rectF85c As New RectangleF(685, 439, 49, 20)
            e.Graphics.DrawString(TextBox85c.Text, TextBox85c.Font, Brushes.Black, rectF85c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 734, 435, 50, 20)
            Dim rectF86c As New RectangleF(734, 439, 50, 20)
            e.Graphics.DrawString(TextBox86c.Text, TextBox86c.Font, Brushes.Black, rectF86c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 784, 435, 41, 20)
            Dim rectF87c As New RectangleF(784, 439, 41, 20)
            e.Graphics.DrawString(TextBox87c.Text, TextBox87c.Font, Brushes.Black, rectF87c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 825, 435, 54, 20)
            Dim rectF88c As New RectangleF(825, 439, 54, 20)
            e.Graphics.DrawString(TextBox88c.Text, TextBox88c.Font, Brushes.Black, rectF88c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 879, 435, 65, 20)
            Dim rectF89c As New RectangleF(879, 439, 65, 20)
            e.Graphics.DrawString(TextBox89c.Text, TextBox89c.Font, Brushes.Black, rectF89c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 944, 435, 150, 20)
            Dim rectF90c As New RectangleF(944, 439, 140, 20)
            e.Graphics.DrawString(TextBox90c.Text, TextBox90c.Font, Brushes.Black, rectF90c, drawFormatcenter)


            ' Sixth row, y 455, r = 5: TextBox91c to TextBox108c.
            e.Graphics.DrawRectangle(myPen, 55, 455, 40, 20)
            Dim rectF91c As New RectangleF(55, 459, 40, 20)
            e.Graphics.DrawString(TextBox91c.Text, TextBox91c.Font, Brushes.Black, rectF91c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 256, 455, 30, 20)
            Dim rectF92c As New RectangleF(256, 459, 30, 20)
            e.Graphics.DrawString(TextBox92c.Text, TextBox92c.Font, Brushes.Black, rectF92c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 225, 455, 31, 20)
            Dim rectF93c As New RectangleF(225, 459, 31, 20)
            e.Graphics.DrawString(TextBox93c.Text, TextBox93c.Font, Brushes.Black, rectF93c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 95, 455, 30, 20)
            Dim rectF94c As New RectangleF(95, 459, 30, 20)
            e.Graphics.DrawString(TextBox94c.Text, TextBox94c.Font, Brushes.Black, rectF94c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 286, 455, 67, 20)
            Dim rectF95c As New RectangleF(286, 459, 67, 20)
            e.Graphics.DrawString(TextBox95c.Text, TextBox95c.Font, Brushes.Black, rectF95c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 353, 455, 67, 20)
            Dim rectF96c As New RectangleF(353, 459, 67, 20)
            e.Graphics.DrawString(TextBox96c.Text, TextBox96c.Font, Brushes.Black, rectF96c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 420, 455, 37, 20)
            Dim rectF97c As New RectangleF(420, 459, 36, 20)
            e.Graphics.DrawString(TextBox97c.Text, TextBox97c.Font, Brushes.Black, rectF97c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 457, 455, 38, 20)
            Dim rectF98c As New RectangleF(457, 459, 38, 20)
            e.Graphics.DrawString(TextBox98c.Text, TextBox98c.Font, Brushes.Black, rectF98c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 495, 455, 50, 20)
            Dim rectF99c As New RectangleF(495, 459, 50, 20)
            e.Graphics.DrawString(TextBox99c.Text, TextBox99c.Font, Brushes.Black, rectF99c, drawFormatcenter)

            e.Graphics.DrawRectangle(myPen, 545, 455, 46, 20)
            Dim rectF100c As New RectangleF(545, 459, 46, 20)
            e.Graphics.DrawString(TextBox100c.Text, TextBox100c.Font, Brushes.Black, rectF100c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 591, 455, 46, 20)
            Dim rectF101c As New RectangleF(591, 459, 46, 20)
            e.Graphics.DrawString(TextBox101c.Text, TextBox101c.Font, Brushes.Black, rectF101c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 637, 455, 48, 20)
            Dim rectF102c As New RectangleF(637, 459, 48, 20)
            e.Graphics.DrawString(TextBox102c.Text, TextBox102c.Font, Brushes.Black, rectF102c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 685, 455, 49, 20)
            Dim rectF103c As New RectangleF(685, 459, 49, 20)
            e.Graphics.DrawString(TextBox103c.Text, TextBox103c.Font, Brushes.Black, rectF103c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 734, 455, 50, 20)
            Dim rectF104c As New RectangleF(734, 459, 50, 20)
            e.Graphics.DrawString(TextBox104c.Text, TextBox104c.Font, Brushes.Black, rectF104c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 784, 455, 41, 20)
            Dim rectF105c As New RectangleF(784, 459, 41, 20)
            e.Graphics.DrawString(TextBox105c.Text, TextBox105c.Font, Brushes.Black, rectF105c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 825, 455, 54, 20)
            Dim rectF106c As New RectangleF(825, 459, 54, 20)
            e.Graphics.DrawString(TextBox106c.Text, TextBox106c.Font, Brushes.Black, rectF106c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 879, 455, 65, 20)
            Dim rectF107c As New RectangleF(879, 459, 65, 20)
            e.Graphics.DrawString(TextBox107c.Text, TextBox107c.Font, Brushes.Black, rectF107c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 944, 455, 150, 20)
            Dim rectF108c As New RectangleF(944, 459, 140, 20)
            e.Graphics.DrawString(TextBox108c.Text, TextBox108c.Font, Brushes.Black, rectF108c, drawFormatcenter)

            ' Seventh row, y 475, r = 6: TextBox109c to TextBox126c.
            e.Graphics.DrawRectangle(myPen, 55, 475, 40, 20)
            Dim rectF109c As New RectangleF(55, 479, 40, 20)
            e.Graphics.DrawString(TextBox109c.Text, TextBox109c.Font, Brushes.Black, rectF109c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 256, 475, 30, 20)
            Dim rectF110c As New RectangleF(256, 479, 30, 20)
            e.Graphics.DrawString(TextBox110c.Text, TextBox110c.Font, Brushes.Black, rectF110c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 225, 475, 31, 20)
            Dim rectF111c As New RectangleF(225, 479, 31, 20)
            e.Graphics.DrawString(TextBox111c.Text, TextBox111c.Font, Brushes.Black, rectF111c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 95, 475, 30, 20)
            Dim rectF112c As New RectangleF(95, 479, 30, 20)
            e.Graphics.DrawString(TextBox112c.Text, TextBox112c.Font, Brushes.Black, rectF112c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 286, 475, 67, 20)
            Dim rectF113c As New RectangleF(286, 479, 67, 20)
            e.Graphics.DrawString(TextBox113c.Text, TextBox113c.Font, Brushes.Black, rectF113c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 353, 475, 67, 20)
            Dim rectF114c As New RectangleF(353, 479, 67, 20)
            e.Graphics.DrawString(TextBox114c.Text, TextBox114c.Font, Brushes.Black, rectF114c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 420, 475, 37, 20)
            Dim rectF115c As New RectangleF(420, 479, 36, 20)
            e.Graphics.DrawString(TextBox115c.Text, TextBox115c.Font, Brushes.Black, rectF115c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 457, 475, 38, 20)
            Dim rectF116c As New RectangleF(457, 479, 38, 20)
            e.Graphics.DrawString(TextBox116c.Text, TextBox116c.Font, Brushes.Black, rectF116c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 495, 475, 50, 20)
            Dim rectF117c As New RectangleF(495, 479, 50, 20)
            e.Graphics.DrawString(TextBox117c.Text, TextBox117c.Font, Brushes.Black, rectF117c, drawFormatcenter)

            e.Graphics.DrawRectangle(myPen, 545, 475, 46, 20)
            Dim rectF118c As New RectangleF(545, 479, 46, 20)
            e.Graphics.DrawString(TextBox118c.Text, TextBox118c.Font, Brushes.Black, rectF118c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 591, 475, 46, 20)
            Dim rectF119c As New RectangleF(591, 479, 46, 20)
            e.Graphics.DrawString(TextBox119c.Text, TextBox119c.Font, Brushes.Black, rectF119c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 637, 475, 48, 20)
            Dim rectF120c As New RectangleF(637, 479, 48, 20)
            e.Graphics.DrawString(TextBox120c.Text, TextBox120c.Font, Brushes.Black, rectF120c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 685, 475, 49, 20)
            Dim rectF121c As New RectangleF(685, 479, 49, 20)
            e.Graphics.DrawString(TextBox121c.Text, TextBox121c.Font, Brushes.Black, rectF121c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 734, 475, 50, 20)
            Dim rectF122c As New RectangleF(734, 479, 50, 20)
            e.Graphics.DrawString(TextBox122c.Text, TextBox122c.Font, Brushes.Black, rectF122c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 784, 475, 41, 20)
            Dim rectF123c As New RectangleF(784, 479, 41, 20)
            e.Graphics.DrawString(TextBox123c.Text, TextBox123c.Font, Brushes.Black, rectF123c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 825, 475, 54, 20)
            Dim rectF124c As New RectangleF(825, 479, 54, 20)
            e.Graphics.DrawString(TextBox124c.Text, TextBox124c.Font, Brushes.Black, rectF124c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 879, 475, 65, 20)
            Dim rectF125c As New RectangleF(879, 479, 65, 20)
            e.Graphics.DrawString(TextBox125c.Text, TextBox125c.Font, Brushes.Black, rectF125c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 944, 475, 150, 20)
            Dim rectF126c As New RectangleF(944, 479, 140, 20)
            e.Graphics.DrawString(TextBox126c.Text, TextBox126c.Font, Brushes.Black, rectF126c, drawFormatcenter)

            ' Eighth row, y 495, r = 7: TextBox127c to TextBox144c.
            e.Graphics.DrawRectangle(myPen, 55, 495, 40, 20)
            Dim rectF127c As New RectangleF(55, 499, 40, 20)
            e.Graphics.DrawString(TextBox127c.Text, TextBox127c.Font, Brushes.Black, rectF127c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 256, 495, 30, 20)
            Dim rectF128c As New RectangleF(256, 499, 30, 20)
            e.Graphics.DrawString(TextBox128c.Text, TextBox128c.Font, Brushes.Black, rectF128c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 225, 495, 31, 20)
            Dim rectF129c As New RectangleF(225, 499, 31, 20)
            e.Graphics.DrawString(TextBox129c.Text, TextBox129c.Font, Brushes.Black, rectF129c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 95, 495, 30, 20)
            Dim rectF130c As New RectangleF(95, 499, 30, 20)
            e.Graphics.DrawString(TextBox130c.Text, TextBox130c.Font, Brushes.Black, rectF130c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 286, 495, 67, 20)
            Dim rectF131c As New RectangleF(286, 499, 67, 20)
            e.Graphics.DrawString(TextBox131c.Text, TextBox131c.Font, Brushes.Black, rectF131c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 353, 495, 67, 20)
            Dim rectF132c As New RectangleF(353, 499, 67, 20)
            e.Graphics.DrawString(TextBox132c.Text, TextBox132c.Font, Brushes.Black, rectF132c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 420, 495, 37, 20)
            Dim rectF133c As New RectangleF(420, 499, 36, 20)
            e.Graphics.DrawString(TextBox133c.Text, TextBox133c.Font, Brushes.Black, rectF133c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 457, 495, 38, 20)
            Dim rectF134c As New RectangleF(457, 499, 38, 20)
            e.Graphics.DrawString(TextBox134c.Text, TextBox134c.Font, Brushes.Black, rectF134c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 495, 495, 50, 20)
            Dim rectF135c As New RectangleF(495, 499, 50, 20)
            e.Graphics.DrawString(TextBox135c.Text, TextBox135c.Font, Brushes.Black, rectF135c, drawFormatcenter)

            e.Graphics.DrawRectangle(myPen, 545, 495, 46, 20)
            Dim rectF136c As New RectangleF(545, 499, 46, 20)
            e.Graphics.DrawString(TextBox136c.Text, TextBox136c.Font, Brushes.Black, rectF136c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 591, 495, 46, 20)
            Dim rectF137c As New RectangleF(591, 499, 46, 20)
            e.Graphics.DrawString(TextBox137c.Text, TextBox137c.Font, Brushes.Black, rectF137c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 637, 495, 48, 20)
            Dim rectF138c As New RectangleF(637, 499, 48, 20)
            e.Graphics.DrawString(TextBox138c.Text, TextBox138c.Font, Brushes.Black, rectF138c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 685, 495, 49, 20)
            Dim rectF139c As New RectangleF(685, 499, 49, 20)
            e.Graphics.DrawString(TextBox139c.Text, TextBox139c.Font, Brushes.Black, rectF139c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 734, 495, 50, 20)
            Dim rectF140c As New RectangleF(734, 499, 50, 20)
            e.Graphics.DrawString(TextBox140c.Text, TextBox140c.Font, Brushes.Black, rectF140c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 784, 495, 41, 20)
            Dim rectF141c As New RectangleF(784, 499, 41, 20)
            e.Graphics.DrawString(TextBox141c.Text, TextBox141c.Font, Brushes.Black, rectF141c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 825, 495, 54, 20)
            Dim rectF142c As New RectangleF(825, 499, 54, 20)
            e.Graphics.DrawString(TextBox142c.Text, TextBox142c.Font, Brushes.Black, rectF142c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 879, 495, 65, 20)
            Dim rectF143c As New RectangleF(879, 499, 65, 20)
            e.Graphics.DrawString(TextBox143c.Text, TextBox143c.Font, Brushes.Black, rectF143c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 944, 495, 150, 20)
            Dim rectF144c As New RectangleF(944, 499, 140, 20)
            e.Graphics.DrawString(TextBox144c.Text, TextBox144c.Font, Brushes.Black, rectF144c, drawFormatcenter)


            ' Ninth row, y 515, r = 8: TextBox145c to TextBox162c.
            e.Graphics.DrawRectangle(myPen, 55, 515, 40, 20)
            Dim rectF145c As New RectangleF(55, 519, 40, 20)
            e.Graphics.DrawString(TextBox145c.Text, TextBox145c.Font, Brushes.Black, rectF145c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 256, 515, 30, 20)
            Dim rectF146c As New RectangleF(256, 519, 30, 20)
            e.Graphics.DrawString(TextBox146c.Text, TextBox146c.Font, Brushes.Black, rectF146c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 225, 515, 31, 20)
            Dim rectF147c As New RectangleF(225, 519, 31, 20)
            e.Graphics.DrawString(TextBox147c.Text, TextBox147c.Font, Brushes.Black, rectF147c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 95, 515, 30, 20)
            Dim rectF148c As New RectangleF(95, 519, 30, 20)
            e.Graphics.DrawString(TextBox148c.Text, TextBox148c.Font, Brushes.Black, rectF148c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 286, 515, 67, 20)
            Dim rectF149c As New RectangleF(286, 519, 67, 20)
            e.Graphics.DrawString(TextBox149c.Text, TextBox149c.Font, Brushes.Black, rectF149c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 353, 515, 67, 20)
            Dim rectF150c As New RectangleF(353, 519, 67, 20)
            e.Graphics.DrawString(TextBox150c.Text, TextBox150c.Font, Brushes.Black, rectF150c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 420, 515, 37, 20)
            Dim rectF151c As New RectangleF(420, 519, 36, 20)
            e.Graphics.DrawString(TextBox151c.Text, TextBox151c.Font, Brushes.Black, rectF151c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 457, 515, 38, 20)
            Dim rectF152c As New RectangleF(457, 519, 38, 20)
            e.Graphics.DrawString(TextBox152c.Text, TextBox152c.Font, Brushes.Black, rectF152c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 495, 515, 50, 20)
            Dim rectF153c As New RectangleF(495, 519, 50, 20)
            e.Graphics.DrawString(TextBox153c.Text, TextBox153c.Font, Brushes.Black, rectF153c, drawFormatcenter)

            e.Graphics.DrawRectangle(myPen, 545, 515, 46, 20)
            Dim rectF154c As New RectangleF(545, 519, 46, 20)
            e.Graphics.DrawString(TextBox154c.Text, TextBox154c.Font, Brushes.Black, rectF154c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 591, 515, 46, 20)
            Dim rectF155c As New RectangleF(591, 519, 46, 20)
            e.Graphics.DrawString(TextBox155c.Text, TextBox155c.Font, Brushes.Black, rectF155c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 637, 515, 48, 20)
            Dim rectF156c As New RectangleF(637, 519, 48, 20)
            e.Graphics.DrawString(TextBox156c.Text, TextBox156c.Font, Brushes.Black, rectF156c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 685, 515, 49, 20)
            Dim rectF157c As New RectangleF(685, 519, 49, 20)
            e.Graphics.DrawString(TextBox157c.Text, TextBox157c.Font, Brushes.Black, rectF157c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 734, 515, 50, 20)
            Dim rectF158c As New RectangleF(734, 519, 50, 20)
            e.Graphics.DrawString(TextBox158c.Text, TextBox158c.Font, Brushes.Black, rectF158c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 784, 515, 41, 20)
            Dim rectF159c As New RectangleF(784, 519, 41, 20)
            e.Graphics.DrawString(TextBox159c.Text, TextBox159c.Font, Brushes.Black, rectF159c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 825, 515, 54, 20)
            Dim rectF160c As New RectangleF(825, 519, 54, 20)
            e.Graphics.DrawString(TextBox160c.Text, TextBox160c.Font, Brushes.Black, rectF160c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 879, 515, 65, 20)
            Dim rectF161c As New RectangleF(879, 519, 65, 20)
            e.Graphics.DrawString(TextBox161c.Text, TextBox161c.Font, Brushes.Black, rectF161c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 944, 515, 150, 20)
            Dim rectF162c As New RectangleF(944, 519, 140, 20)
            e.Graphics.DrawString(TextBox162c.Text, TextBox162c.Font, Brushes.Black, rectF162c, drawFormatcenter)

            ' Tenth and last row, y 535, r = 9: TextBox163c to TextBox180c, paired with TextBox34
            ' in the 125-225 column. The cells end at y 555, and nothing is outlined between there
            ' and the footer cells starting at 594.
            e.Graphics.DrawRectangle(myPen, 55, 535, 40, 20)
            Dim rectF163c As New RectangleF(55, 539, 40, 20)
            e.Graphics.DrawString(TextBox163c.Text, TextBox163c.Font, Brushes.Black, rectF163c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 256, 535, 30, 20)
            Dim rectF164c As New RectangleF(256, 539, 30, 20)
            e.Graphics.DrawString(TextBox164c.Text, TextBox164c.Font, Brushes.Black, rectF164c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 225, 535, 31, 20)
            Dim rectF165c As New RectangleF(225, 539, 31, 20)
            e.Graphics.DrawString(TextBox165c.Text, TextBox165c.Font, Brushes.Black, rectF165c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 95, 535, 30, 20)
            Dim rectF166c As New RectangleF(95, 539, 30, 20)
            e.Graphics.DrawString(TextBox166c.Text, TextBox166c.Font, Brushes.Black, rectF166c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 286, 535, 67, 20)
            Dim rectF167c As New RectangleF(286, 539, 67, 20)
            e.Graphics.DrawString(TextBox167c.Text, TextBox167c.Font, Brushes.Black, rectF167c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 353, 535, 67, 20)
            Dim rectF168c As New RectangleF(353, 539, 67, 20)
            e.Graphics.DrawString(TextBox168c.Text, TextBox168c.Font, Brushes.Black, rectF168c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 420, 535, 37, 20)
            Dim rectF169c As New RectangleF(420, 539, 36, 20)
            e.Graphics.DrawString(TextBox169c.Text, TextBox169c.Font, Brushes.Black, rectF169c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 457, 535, 38, 20)
            Dim rectF170c As New RectangleF(457, 539, 38, 20)
            e.Graphics.DrawString(TextBox170c.Text, TextBox170c.Font, Brushes.Black, rectF170c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 495, 535, 50, 20)
            Dim rectF171c As New RectangleF(495, 539, 50, 20)
            e.Graphics.DrawString(TextBox171c.Text, TextBox171c.Font, Brushes.Black, rectF171c, drawFormatcenter)

            e.Graphics.DrawRectangle(myPen, 545, 535, 46, 20)
            Dim rectF172c As New RectangleF(545, 539, 46, 20)
            e.Graphics.DrawString(TextBox172c.Text, TextBox172c.Font, Brushes.Black, rectF172c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 591, 535, 46, 20)
            Dim rectF173c As New RectangleF(591, 539, 46, 20)
            e.Graphics.DrawString(TextBox173c.Text, TextBox173c.Font, Brushes.Black, rectF173c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 637, 535, 48, 20)
            Dim rectF174c As New RectangleF(637, 539, 48, 20)
            e.Graphics.DrawString(TextBox174c.Text, TextBox174c.Font, Brushes.Black, rectF174c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 685, 535, 49, 20)
            Dim rectF175c As New RectangleF(685, 539, 49, 20)
            e.Graphics.DrawString(TextBox175c.Text, TextBox175c.Font, Brushes.Black, rectF175c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 734, 535, 50, 20)
            Dim rectF176c As New RectangleF(734, 539, 50, 20)
            e.Graphics.DrawString(TextBox176c.Text, TextBox176c.Font, Brushes.Black, rectF176c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 784, 535, 41, 20)
            Dim rectF177c As New RectangleF(784, 539, 41, 20)
            e.Graphics.DrawString(TextBox177c.Text, TextBox177c.Font, Brushes.Black, rectF177c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 825, 535, 54, 20)
            Dim rectF178c As New RectangleF(825, 539, 54, 20)
            e.Graphics.DrawString(TextBox178c.Text, TextBox178c.Font, Brushes.Black, rectF178c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 879, 535, 65, 20)
            Dim rectF179c As New RectangleF(879, 539, 65, 20)
            e.Graphics.DrawString(TextBox179c.Text, TextBox179c.Font, Brushes.Black, rectF179c, drawFormatcenter)
            e.Graphics.DrawRectangle(myPen, 944, 535, 150, 20)
            Dim rectF180c As New RectangleF(944, 539, 140, 20)
            e.Graphics.DrawString(TextBox180c.Text, TextBox180c.Font, Brushes.Black, rectF180c, drawFormatcenter)


            ' Disposal is reached only when every draw has succeeded. On an exception, control
            ' jumps to the Catch and these three objects are not disposed here. The pen, format
            ' and bitmap are created on each call, so each page releases only its own.
            myPen.Dispose()
            drawFormatcenter.Dispose()
            b.Dispose()

        Catch ex As Exception
            ' Shows the exception's message in an error message box. The box is modal, so the
            ' handler waits until the user closes it.
            MessageBox.Show(ex.Message, "Utskriften misslyckad", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Setting Cancel stops the print job, so the partly drawn page is not printed. The X
            ' placeholders written into the form earlier stay in place.
            e.Cancel = True
        End Try


    End Sub
#End Region

End Class
