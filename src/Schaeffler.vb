' Draws a Schaeffler-style constitution chart in a PictureBox and plots weld calculations on it.
' Button4 turns the alloy percentages in three input columns (A, B, C) into chromium and nickel
' equivalents, which it writes back as two-decimal text. Button6 and Button7 read that text, map
' it onto the chart's pixel grid, and draw markers into a transparent bitmap that becomes the
' PictureBox image. The Paint handler draws the fixed grid, tick labels and region names on top of
' that image on every repaint. Button4 must run before the plotting buttons, which parse its
' output boxes and show a message when that fails; the pixel origin (about x 66, y 550) and scales
' used in Paint and in the plotting code have to change together.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing.Graphics

Partial Public Class Schaeffler
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Everything here uses fixed pixel coordinates and reads no form data, so every repaint draws
    ''' the same chart. Cr equivalent 0 sits at x 67 and 40 at x 790, about 18 px per unit; Ni
    ''' equivalent 0 sits at y 550 and 30 at y 47, about 16.8 px per unit. The plotting handlers
    ''' rely on this layout.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint

        'SKAPAR PEUarna
        Dim pens As Pen = New Pen(Color.Black, 1)
        Dim pen1 As Pen = New Pen(Color.Black, 1)


        Dim pen2 As Pen = New Pen(Color.Red, 2)
        Dim pen3 As Pen = New Pen(Color.Blue, 3)
        Dim pen4 As Pen = New Pen(Color.YellowGreen)
        Dim pen5 As Pen = New Pen(Color.AliceBlue, 2)
        Dim pen6 As Pen = New Pen(Color.Red, 3)


        'SKAPAR DEN ALLMÄNNA RUTE FÖR ATT RÄKNA UT VÄRDEN
        e.Graphics.DrawLine(pen3, 67, 47, 790, 47)
        e.Graphics.DrawLine(pen3, 67, 548, 790, 548)
        e.Graphics.DrawLine(pen3, 67, 47, 67, 550)
        e.Graphics.DrawLine(pen3, 789, 47, 790, 550)

        'SKAPAR KNUTARNAS ANGE DIAGRAMMETS
        e.Graphics.DrawLine(pen1, 67, 116, 543, 467)
        ' These boundary lines start on the left or bottom edge and end inside the frame or on its
        ' top edge; the region names drawn further down sit between them.
        e.Graphics.DrawLine(pen1, 67, 215, 435, 500)
        e.Graphics.DrawLine(pen1, 67, 412, 120, 550)
        e.Graphics.DrawLine(pen1, 192, 549, 690, 49)
        e.Graphics.DrawLine(pen1, 340, 424, 743, 45)

        'SKAPAR FERRIT ANGEN I DIAGRAMMET
        e.Graphics.DrawLine(pen1, 354, 435, 790, 68)
        ' Each ferrite line ends on the right edge at x 790, and its percentage label is placed at
        ' x 790 just above that end. For example, the line ending at y 68 is labelled at y 55, and
        ' the one ending at y 151 is labelled at y 140.
        e.Graphics.DrawLine(pen1, 368, 447, 790, 151)
        e.Graphics.DrawLine(pen1, 392, 461, 790, 214)
        e.Graphics.DrawLine(pen1, 404, 475, 790, 303)
        e.Graphics.DrawLine(pen1, 285, 549, 790, 393)

        'Streck uppdela för Ni värdena
        e.Graphics.DrawLine(pen1, 103, 47, 103, 550)
        ' Vertical grid lines fall every 35 to 37 px, one per 2 units of Cr equivalent. The line
        ' at 103 (67 + 36) is 2, the line at 753 is 38, and the frame's right edge stands for 40.
        e.Graphics.DrawLine(pen1, 141, 47, 141, 550)
        e.Graphics.DrawLine(pen1, 176, 47, 176, 550)
        e.Graphics.DrawLine(pen1, 212, 47, 212, 550)
        e.Graphics.DrawLine(pen1, 248, 47, 248, 550)
        e.Graphics.DrawLine(pen1, 285, 47, 285, 550)
        e.Graphics.DrawLine(pen1, 321, 47, 321, 550)
        e.Graphics.DrawLine(pen1, 356, 47, 356, 550)
        e.Graphics.DrawLine(pen1, 392, 47, 392, 550)
        e.Graphics.DrawLine(pen1, 428, 47, 428, 550)
        e.Graphics.DrawLine(pen1, 464, 47, 464, 550)
        e.Graphics.DrawLine(pen1, 500, 47, 500, 550)
        e.Graphics.DrawLine(pen1, 536, 47, 536, 550)
        e.Graphics.DrawLine(pen1, 572, 47, 572, 550)
        e.Graphics.DrawLine(pen1, 609, 47, 609, 550)
        e.Graphics.DrawLine(pen1, 645, 47, 645, 550)
        e.Graphics.DrawLine(pen1, 681, 47, 681, 550)
        e.Graphics.DrawLine(pen1, 717, 47, 717, 550)
        e.Graphics.DrawLine(pen1, 753, 47, 753, 550)
        ' Horizontal grid lines fall every 33 to 34 px, one per 2 units of Ni equivalent. The line
        ' at 515 is 2, the line at 79 is 28, and the top edge at 47 is 30.
        e.Graphics.DrawLine(pen1, 67, 79, 790, 79)
        e.Graphics.DrawLine(pen1, 67, 113, 790, 113)
        e.Graphics.DrawLine(pen1, 67, 146, 790, 146)
        e.Graphics.DrawLine(pen1, 67, 181, 790, 181)
        e.Graphics.DrawLine(pen1, 67, 214, 790, 214)
        e.Graphics.DrawLine(pen1, 67, 248, 790, 248)
        e.Graphics.DrawLine(pen1, 67, 282, 790, 282)
        e.Graphics.DrawLine(pen1, 67, 315, 790, 315)
        e.Graphics.DrawLine(pen1, 67, 349, 790, 349)
        e.Graphics.DrawLine(pen1, 67, 382, 790, 382)
        e.Graphics.DrawLine(pen1, 67, 415, 790, 415)
        e.Graphics.DrawLine(pen1, 67, 449, 790, 449)
        e.Graphics.DrawLine(pen1, 67, 482, 790, 482)
        e.Graphics.DrawLine(pen1, 67, 515, 790, 515)


        'KNUTARNAS BESTÄMNING FÖR Ni och Cr
        Dim z0225 As String = "0"
        ' The y tick texts run 0 to 30 and the x tick texts 0 to 40, both in steps of 2, so each
        ' one matches a grid line drawn above.
        Dim z225 As String = "2"
        Dim z425 As String = "4"
        Dim z625 As String = "6"
        Dim z825 As String = "8"
        Dim z1025 As String = "10"
        Dim z1225 As String = "12"
        Dim z1425 As String = "14"
        Dim z1625 As String = "16"
        Dim z1825 As String = "18"
        Dim z2025 As String = "20"
        Dim z2225 As String = "22"
        Dim z2425 As String = "24"
        Dim z2625 As String = "26"
        Dim z2825 As String = "28"
        Dim z3025 As String = "30"
        Dim num0 As String = "0"
        Dim num2 As String = "2"
        Dim num4 As String = "4"
        Dim num6 As String = "6"
        Dim num8 As String = "8"
        Dim num10 As String = "10"
        Dim num12 As String = "12"
        Dim num14 As String = "14"
        Dim num16 As String = "16"
        Dim num18 As String = "18"
        Dim num20 As String = "20"
        Dim num22 As String = "22"
        Dim num24 As String = "24"
        Dim num26 As String = "26"
        Dim num28 As String = "28"
        Dim num30 As String = "30"
        Dim num32 As String = "32"
        Dim num34 As String = "34"
        Dim num36 As String = "36"
        Dim num38 As String = "38"
        Dim num40 As String = "40"
        Dim Martens As String = "Martensit"
        Dim Aut As String = "Austenit"
        Dim Texten As String = "A + M"
        Dim Texten1 As String = "M + F"
        Dim Texten2 As String = "A+M+F"
        Dim Ferrit0 As String = "0% Ferrit"
        Dim Ferrit10 As String = "5%"
        Dim Ferrit20 As String = "10%"
        Dim Ferrit40 As String = "20%"
        Dim Ferrit60 As String = "40%"
        Dim Ferrit80 As String = "80%"
        Dim Ferrit100 As String = "100%"
        Dim Frt As String = "Ferrit"
        Dim Martens1 As String = "F+M"
        Dim aust1 As String = "A+F"
        ' These weights are the same ones Button4 uses to compute TextBox9A/B/C, so the caption
        ' matches the plotted values.
        Dim Informak As String = "Kromekvivalent = %Cr + %Mo + 1,5 * %Si + 0,5 * %Nb + 2% Ti"

        Dim brush As SolidBrush = New SolidBrush(Color.Black)
        Dim fontInfo As Font = New Font("Arial", 12)
        Dim Mfont As Font = New Font("Arial", 12)
        ' DrawString treats a PointF as the top-left of the text. Placing these labels at x 44 to
        ' 47, about 7 px above each horizontal line (540 for 0 down to 41 for 30), centres each
        ' number beside its line.
        Dim PositionaF As PointF = New PointF(47, 540)
        Dim pointBF As PointF = New PointF(47, 507)
        Dim PositionaC As PointF = New PointF(47, 473)
        Dim PositionAF1 As PointF = New PointF(47, 439)
        Dim PositionBF As PointF = New PointF(47, 405)
        Dim PositionCF As PointF = New PointF(44, 373)
        Dim PositionDF As PointF = New PointF(44, 338)
        Dim PointionEF As PointF = New PointF(44, 305)
        Dim PointionFF As PointF = New PointF(44, 272)
        Dim Pointion0 As PointF = New PointF(44, 239)
        Dim PointionF As PointF = New PointF(44, 206)
        Dim PointionG As PointF = New PointF(44, 176)
        Dim PointionH As PointF = New PointF(44, 140)
        Dim PointionI As PointF = New PointF(44, 107)
        Dim PointionJ As PointF = New PointF(44, 74)
        Dim PointionK As PointF = New PointF(44, 41)

        ' The x tick labels sit at y 555, just below the bottom edge. Each one starts about 6 px
        ' left of its vertical line so the digits fall roughly under it.
        Dim PointionL As PointF = New PointF(60, 555)
        Dim PositionM As PointF = New PointF(97, 555)
        Dim PointionN As PointF = New PointF(134, 555)
        Dim PointionP As PointF = New PointF(169, 555)
        Dim PointionQ As PointF = New PointF(205, 555)
        Dim PointionR As PointF = New PointF(237, 555)
        Dim PointionS As PointF = New PointF(273, 555)
        Dim PositionT As PointF = New PointF(310, 555)
        Dim PointionU As PointF = New PointF(345, 555)
        Dim PointionV As PointF = New PointF(380, 555)
        Dim PositionX As PointF = New PointF(417, 555)
        Dim PointionY As PointF = New PointF(453, 555)
        Dim PointionZ As PointF = New PointF(490, 555)
        Dim PointionAA As PointF = New PointF(527, 555)
        Dim Position22 As PointF = New PointF(562, 555)
        Dim Position222 As PointF = New PointF(600, 555)
        Dim PointionAB As PointF = New PointF(635, 555)
        Dim PointionAC As PointF = New PointF(672, 555)
        Dim PointionAD As PointF = New PointF(708, 555)
        Dim Pointion2 As PointF = New PointF(744, 555)
        Dim PointionAE As PointF = New PointF(777, 555)

        ' The region names are placed inside the areas bounded by the knot lines. The ferrite
        ' percentages sit at the line ends described above.
        Dim pointionMT As PointF = New PointF(100, 400)
        Dim PositionAT As PointF = New PointF(300, 150)
        Dim PointionAM As PointF = New PointF(230, 300)
        Dim PointionFM As PointF = New PointF(300, 500)
        Dim PointionTF As PointF = New PointF(400, 425)
        Dim Positionferfet0 As PointF = New PointF(640, 28)
        Dim Positionferfet10 As PointF = New PointF(730, 28)
        Dim Positionferfet20 As PointF = New PointF(790, 55)
        Dim Positonfer40 As PointF = New PointF(790, 140)
        Dim Posferte60 As PointF = New PointF(790, 200)
        Dim Positionfe80 As PointF = New PointF(790, 290)
        Dim Positonferfet100 As PointF = New PointF(790, 378)
        Dim PoosFerrit As PointF = New PointF(712, 490)
        Dim PositionMffrit As PointF = New PointF(66, 500)
        Dim PointAfter As PointF = New PointF(535, 330)
        ' At y 580 the chromium-equivalent formula lies below the x tick labels and acts as the
        ' x-axis title.
        Dim PointInfo As PointF = New PointF(60, 580)
        Dim PointInfos As PointF = New PointF(30, 480)


        e.Graphics.DrawString(z0225, Mfont, brush, PositionaF)
        e.Graphics.DrawString(z225, Mfont, brush, pointBF)
        e.Graphics.DrawString(z425, Mfont, brush, PositionaC)
        e.Graphics.DrawString(z625, Mfont, brush, PositionAF1)
        e.Graphics.DrawString(z825, Mfont, brush, PositionBF)
        e.Graphics.DrawString(z1025, Mfont, brush, PositionCF)
        e.Graphics.DrawString(z1225, Mfont, brush, PositionDF)
        e.Graphics.DrawString(z1425, Mfont, brush, PointionEF)
        e.Graphics.DrawString(z1625, Mfont, brush, PointionFF)
        e.Graphics.DrawString(z1825, Mfont, brush, Pointion0)
        e.Graphics.DrawString(z2025, Mfont, brush, PointionF)
        e.Graphics.DrawString(z2225, Mfont, brush, PointionG)
        e.Graphics.DrawString(z2425, Mfont, brush, PointionH)
        e.Graphics.DrawString(z2625, Mfont, brush, PointionI)
        e.Graphics.DrawString(z2825, Mfont, brush, PointionJ)
        e.Graphics.DrawString(z3025, Mfont, brush, PointionK)

        e.Graphics.DrawString(num0, Mfont, brush, PointionL)
        e.Graphics.DrawString(num2, Mfont, brush, PositionM)
        e.Graphics.DrawString(num4, Mfont, brush, PointionN)
        e.Graphics.DrawString(num6, Mfont, brush, PointionP)
        e.Graphics.DrawString(num8, Mfont, brush, PointionQ)
        e.Graphics.DrawString(num10, Mfont, brush, PointionR)
        e.Graphics.DrawString(num12, Mfont, brush, PointionS)
        e.Graphics.DrawString(num14, Mfont, brush, PositionT)
        e.Graphics.DrawString(num16, Mfont, brush, PointionU)
        e.Graphics.DrawString(num18, Mfont, brush, PointionV)
        e.Graphics.DrawString(num20, Mfont, brush, PositionX)
        e.Graphics.DrawString(num22, Mfont, brush, PointionY)
        e.Graphics.DrawString(num24, Mfont, brush, PointionZ)
        e.Graphics.DrawString(num26, Mfont, brush, PointionAA)
        e.Graphics.DrawString(num28, Mfont, brush, Position22)
        e.Graphics.DrawString(num30, Mfont, brush, Position222)
        e.Graphics.DrawString(num32, Mfont, brush, PointionAB)
        e.Graphics.DrawString(num34, Mfont, brush, PointionAC)
        e.Graphics.DrawString(num36, Mfont, brush, PointionAD)
        e.Graphics.DrawString(num38, Mfont, brush, Pointion2)
        e.Graphics.DrawString(num40, Mfont, brush, PointionAE)

        e.Graphics.DrawString(Martens, Mfont, brush, pointionMT)
        e.Graphics.DrawString(Aut, Mfont, brush, PositionAT)
        e.Graphics.DrawString(Texten, Mfont, brush, PointionAM)
        e.Graphics.DrawString(Texten1, Mfont, brush, PointionFM)
        e.Graphics.DrawString(Texten2, Mfont, brush, PointionTF)
        e.Graphics.DrawString(Ferrit0, Mfont, brush, Positionferfet0)
        e.Graphics.DrawString(Ferrit10, Mfont, brush, Positionferfet10)
        e.Graphics.DrawString(Ferrit20, Mfont, brush, Positionferfet20)
        e.Graphics.DrawString(Ferrit40, Mfont, brush, Positonfer40)
        e.Graphics.DrawString(Ferrit60, Mfont, brush, Posferte60)
        e.Graphics.DrawString(Ferrit80, Mfont, brush, Positionfe80)
        e.Graphics.DrawString(Ferrit100, Mfont, brush, Positonferfet100)
        e.Graphics.DrawString(Frt, Mfont, brush, PoosFerrit)
        e.Graphics.DrawString(Martens1, Mfont, brush, PositionMffrit)
        e.Graphics.DrawString(aust1, Mfont, brush, PointAfter)
        e.Graphics.DrawString(Informak, Mfont, brush, PointInfo)

        ' After translating to (25, 550) and rotating by -90 degrees, text drawn at (0, 0) starts
        ' at the bottom-left margin and runs upward, which makes the nickel formula the y-axis
        ' title. The transform stays on e.Graphics for the rest of the handler, so any drawing
        ' added after this point is rotated too.
        e.Graphics.TranslateTransform(25, 550)
        e.Graphics.RotateTransform(-90)

        e.Graphics.DrawString("Nickelekvivalent= %Ni+30 x %C + 0,5 x %Mn", fontInfo, New SolidBrush(Color.Black), 0, 0)


        'ARBETAR MED PUNKTVÄRDENA FÖR GREEN DOT
        Dim x25 As Single = 35
        Dim w25, y25, z25 As Single
        Dim b25 As Single = 6
        w25 = 5
        y25 = 5
        z25 = 135
        '======================================

        Dim w100, y100, z100 As Single
        Dim b100 As Single = 6
        w100 = 5
        y100 = 5
        z100 = 235
        '=========================================
        Dim w200, y200, z200 As Single
        Dim b200 As Single = 6
        w200 = 5
        y200 = 5
        z200 = 345
        '=========================================
        Dim w300, y300 As Single
        Dim b300 As Single = 6
        w300 = 5
        y300 = 5

    End Sub

    ''' <summary>
    ''' Plots points A and B from columns A and B and their midpoint, then draws a line from that
    ''' midpoint to C and marks points found by repeated halving along it: 1/2, 3/4, 7/8, 11/16, 5/8
    ''' and 21/32 of the way toward C.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Try

            ' Label15 shows which plotting mode ran last; Button7 writes its own text into the
            ' same label.
            Label15.Text = " Visar samtliga beräkningari diagram"
            Label15.BackColor = Color.Red
            Label15.ForeColor = Color.White
            ' Clearing the image first means the Is Nothing test below always passes. A fresh
            ' bitmap replaces the previous plot, so markers from earlier clicks do not pile up.
            PictureBox1.Image = Nothing

            If PictureBox1.Image Is Nothing Then
                ' The new bitmap is sized to the control at click time and starts fully
                ' transparent, so only the drawn markers show. The Paint grid is drawn over the
                ' bitmap.
                Dim bmp As Bitmap = New Bitmap(PictureBox1.Width, PictureBox1.Height)
                PictureBox1.Image = bmp
                Dim bmps As Image = PictureBox1.Image
                Dim chart As Graphics = Graphics.FromImage(bmps)
                Dim redkant As Pen = New Pen(Color.Red, 2)
                Dim bla As Pen = New Pen(Color.Black, 2)
                Dim bl As Pen = New Pen(Color.Blue, 2)
                Dim gr As Pen = New Pen(Color.Green, 2)

                Dim ylw As Pen = New Pen(Color.Yellow, 2)
                Dim Textrit As Font = New Font("Microsoft Sans Serif", 8)
                Dim BX1A, BY1A, BX1A1, BY1A1, BEx, BEy, BEx1, BEy1, CEx, CEy, CEx1, CeY1 As Single
                Dim DEx, DEy, DEx1, DEy1, QEx, QeY, REx, REy, REx1, REy1, TEx, TEy, TEx1, TEy1 As Single
                ' Multiplying Text by a number compiles only with Option Strict Off and converts
                ' with the current culture, so the box must hold text Button4 wrote; an empty or
                ' non-numeric box throws and lands in the catch. A, B and C share the grid's x
                ' scale of 18.2 px per unit; the y scales differ slightly (17 or 16.9), so the same
                ' Ni equivalent lands a pixel or two apart.
                Dim INteckningsx As Single = 66 + (TextBox9A.Text * 18.2)
                Dim INteckningsy As Single = 550 - (TextBox10A.Text * 17)
                Dim INteckningsx1 As Single = 66 + (TextBox9B.Text * 18.2)
                Dim INteckningsy1 As Single = 550 - (TextBox10B.Text * 16.9)
                ' Worked example: with Cr equivalent "20,75" and Ni equivalent "10,00" in column
                ' A, x = 66 + 20.75 × 18.2 = 443.65 and y = 550 − 10 × 17 = 380.
                chart.DrawLine(redkant, INteckningsx, INteckningsy, INteckningsx1, INteckningsy1)

                ' DrawEllipse takes the top-left corner of a 7 × 7 box, so subtracting about half
                ' the size places each circle around its point. The offsets differ per marker
                ' (−5/−4 here, −3/−3 for A, 0/−4 for the midpoint), so markers sit a few pixels
                ' off the exact point.
                BX1A = INteckningsx1
                BY1A = INteckningsy1
                BX1A1 = 7
                BY1A1 = 7
                chart.DrawEllipse(redkant, BX1A - 5, BY1A - 4, BX1A1, BY1A1)
                BEx = INteckningsx
                BEy = INteckningsy
                BEx1 = 7
                BEy1 = 7
                chart.DrawEllipse(redkant, BEx - 3, BEy - 3, BEx1, BEy1)

                ' Halving each coordinate and adding gives the midpoint of A and B. Q repeats the
                ' same value as the start of the black line to C.
                DEx = (INteckningsx1 / 2) + (INteckningsx / 2)
                DEy = (INteckningsy1 / 2) + (INteckningsy / 2)
                DEx1 = 7
                DEy1 = 7
                chart.DrawEllipse(bla, DEx, DEy - 4, DEx1, DEy1)
                QEx = (INteckningsx1 / 2) + (INteckningsx / 2)
                QeY = (INteckningsy1 / 2) + (INteckningsy / 2)

                ' C's x uses an origin of 67 rather than 66, so it lands 1 px right of where the A
                ' and B formula would put it. The line to C ends 4 px below REy.
                REx = 67 + (TextBox9C.Text * 18.2)
                REy = 550 - (TextBox10C.Text * 17)
                chart.DrawLine(bla, QEx, QeY, REx, REy + 4)

                CEx = REx
                CEy = REy
                CEx1 = 7
                CeY1 = 7
                chart.DrawEllipse(bl, CEx - 7, CEy + 2, CEx1, CeY1)
                ' Each marker from here on is the midpoint of two earlier points. A is halfway
                ' from Q to C; E is the midpoint of A and C (3/4); F is the midpoint of E and C
                ' (7/8), since REx and CEy are C's coordinates. For example, with Q = (400, 380)
                ' and C = (480, 300), A = (440, 340), E = (460, 320) and F = (470, 310).
                Dim AEx As Single = (QEx / 2) + (CEx / 2)
                Dim AEy As Single = (REy / 2) + (QeY / 2)
                Dim AEx1 As Single = 7
                Dim AEy1 As Single = 7
                chart.DrawEllipse(bl, AEx - 0, AEy - 4, AEx1, AEy1)
                Dim EEx As Single = (AEx / 2) + (CEx / 2)
                Dim EEy As Single = (AEy / 2) + (CEy / 2)
                Dim EEx1 As Single = 7
                Dim EEy1 As Single = 7
                chart.DrawEllipse(gr, EEx - 7, EEy, EEx1 + 1, EEy1)
                Dim FEx As Single = (EEx / 2) + (REx / 2)
                Dim FEy As Single = (CEy / 2) + (EEy / 2)
                Dim FEx1 As Single = 7
                Dim FEy1 As Single = 7
                chart.DrawEllipse(redkant, FEx - 7, FEy, FEx1 + 2, FEy1)
                ' G lies between F and A at 11/16, giving (455, 325) in the example above. QE1
                ' lies between E and A at 5/8, giving (450, 330). V lies between QE1 and G at
                ' 21/32, giving (452.5, 327.5).
                Dim GEx As Single = (FEx / 2) + (AEx / 2)
                Dim GEy As Single = (AEy / 2) + (FEy / 2)
                Dim GEx1 As Single = 7
                Dim GEy1 As Single = 7
                chart.DrawEllipse(ylw, GEx - 7, GEy, GEx1 + 1, GEy1)
                Dim QEx1 As Single = (EEx / 2) + (AEx / 2)
                Dim QEy1 As Single = (AEy / 2) + (EEy / 2)
                Dim QEx2 As Single = 7
                Dim QEy2 As Single = 7
                chart.DrawEllipse(gr, QEx1 - 7, QEy1, QEx2 + 1, QEy2)
                Dim VEx1 As Single = (QEx1 / 2) + (GEx / 2)
                Dim VEy1 As Single = (GEy / 2) + (QEy1 / 2)
                Dim VEx2 As Single = 7
                Dim VEy2 As Single = 7
                chart.DrawEllipse(bl, VEx1 - 7, VEy1, VEx2 + 1, VEy2)


                ' Disposing the Graphics ends drawing but keeps the bitmap's pixels. The bitmap
                ' itself stays alive as the PictureBox image, so it is not disposed here.
                bla.Dispose()
                redkant.Dispose()
                bl.Dispose()
                gr.Dispose()
                chart.Dispose()
            End If


        Catch ex As Exception
            ' Any failed text-to-number conversion lands here. Because the empty bitmap was
            ' already assigned before the parsing, the chart is left without markers.
            MsgBox("Uppgifter saknas, beräkningarna för Cr equivalent och Ni equivalent saknas")
        End Try


    End Sub

    ''' <summary>
    ''' Computes the chromium and nickel equivalents for columns A, B and C. Results are assigned in
    ''' the order A-Cr, A-Ni, B-Cr and so on, so if one input fails to convert, the earlier boxes
    ''' already hold new values, the later ones keep their old text, and the rounding and Label24
    ''' steps are skipped.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try

            ' CDbl converts using the current culture. Example: 18 + 2 + 1.5 × 0,5 + 0.5 × 0 + 2 ×
            ' 0 = 20,75. Assigning the Double to Text formats it with the same culture, so the
            ' plotting handlers can parse it back.
            TextBox9A.Text = CDbl(TextBox4A.Text) + CDbl(TextBox5A.Text) + (CDbl(TextBox2A.Text) * 1.5) + (CDbl(TextBox6A.Text) * 0.5) + (CDbl(TextBox8A.Text) * 2)
            ' Example: 8 + 30 × 0,05 + 0.5 × 1,5 = 8 + 1,5 + 0,75 = 10,25.
            TextBox10A.Text = CDbl(TextBox7A.Text) + (CDbl(TextBox1A.Text) * 30) + (CDbl(TextBox3A.Text) * 0.5)
            TextBox9B.Text = CDbl(TextBox4B.Text) + CDbl(TextBox5B.Text) + (CDbl(TextBox2B.Text) * 1.5) + (CDbl(TextBox6B.Text) * 0.5) + (CDbl(TextBox8B.Text) * 2)
            TextBox10B.Text = CDbl(TextBox7B.Text) + (CDbl(TextBox1B.Text) * 30) + (CDbl(TextBox3B.Text) * 0.5)
            TextBox9C.Text = CDbl(TextBox4C.Text) + CDbl(TextBox5C.Text) + (CDbl(TextBox2C.Text) * 1.5) + (CDbl(TextBox6C.Text) * 0.5) + (CDbl(TextBox8C.Text) * 2)
            TextBox10C.Text = CDbl(TextBox7C.Text) + (CDbl(TextBox1C.Text) * 30) + (CDbl(TextBox3C.Text) * 0.5)

            ' FormatNumber rounds to two decimals. Button6 and Button7 parse this rounded text, so
            ' plotted positions use the rounded values.
            TextBox9A.Text = FormatNumber(TextBox9A.Text, 2)
            TextBox10A.Text = FormatNumber(TextBox10A.Text, 2)
            TextBox9B.Text = FormatNumber(TextBox9B.Text, 2)
            TextBox10B.Text = FormatNumber(TextBox10B.Text, 2)
            TextBox9C.Text = FormatNumber(TextBox9C.Text, 2)
            TextBox10C.Text = FormatNumber(TextBox10C.Text, 2)
            ' Label24 appears only when all six results were computed and formatted.
            Label24.Show()

        Catch ex As Exception
            ' The message asks for commas because the conversions follow the current culture's
            ' decimal separator.
            MsgBox("Något har gått fel,uppgifter saknas.Använd KOMMA inte punkt i nummren som skrivs in. ")
        End Try

    End Sub

    ''' <summary>
    ''' Sets up the 12% view. It writes two fixed values, reveals GroupBox1 and Button3, and marks
    ''' itself active. It then replots A, B, their midpoint and the line to C, adds a single marker
    ''' at 7/8 of the way from the midpoint to C, and finally triggers Button3's Click.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try

            Label15.Text = "12% uppblandning"
            Label15.BackColor = Color.Red
            Label15.ForeColor = Color.White
            ' The numbers become text through the current culture, so they read "0,88" and "0,06"
            ' under a comma-decimal setting. They are set before the PerformClick call below.
            TextBox18D.Text = 0.88
            TextBox19D.Text = 0.06
            GroupBox1.Show()
            Button3.Show()
            ' Khaki marks Button7 as the active mode and the other buttons go back to
            ' green-yellow; the catch block resets Button7 if anything fails.
            Button7.BackColor = Color.Khaki
            Button6.BackColor = Color.GreenYellow
            Button8.BackColor = Color.GreenYellow
            Button9.BackColor = Color.GreenYellow
            Button10.BackColor = Color.GreenYellow
            Button11.BackColor = Color.GreenYellow
            Button12.BackColor = Color.GreenYellow

            ' Unlike Button6 there is no Is Nothing test. bmps is re-pointed at the new bitmap
            ' before Graphics.FromImage, so the overlay always starts empty.
            PictureBox1.Image = Nothing
            Dim bmps As Image = PictureBox1.Image
            Dim bmp As Bitmap = New Bitmap(PictureBox1.Width, PictureBox1.Height)
            PictureBox1.Image = bmp
            bmps = PictureBox1.Image
            Dim chart As Graphics = Graphics.FromImage(bmps)
            Dim redkant As Pen = New Pen(Color.Red, 2)
            Dim bla As Pen = New Pen(Color.Black, 2)
            Dim bl As Pen = New Pen(Color.Blue, 2)
            Dim gr As Pen = New Pen(Color.Green, 2)

            Dim Textrit As Font = New Font("Microsoft Sans Serif", 8)
            Dim AEy As Single
            Dim DEx, DEx1, DEy, DEy1, QEx, QeY, QeX1, QeY1, REx, REy, REx1, REy1, TEx, TEy, TEx1, TEy1, AEx, AEx1, AEy1 As Single
            Dim INteckningsx As Single = 66 + (TextBox9A.Text * 18.2)
            Dim INteckningsy As Single = 550 - (TextBox10A.Text * 17)
            Dim INteckningsx1 As Single = 66 + (TextBox9B.Text * 18.2)
            Dim INteckningsy1 As Single = 550 - (TextBox10B.Text * 16.9)
            ' The red line starts 5 px right of and 2 px above point A, next to A's shifted
            ' marker.
            chart.DrawLine(redkant, INteckningsx + 5, INteckningsy - 2, INteckningsx1, INteckningsy1)
            AEx = INteckningsx1
            AEy = INteckningsy1
            AEx1 = 7
            AEy1 = 7
            chart.DrawEllipse(redkant, AEx - 5, AEy - 4, AEx1, AEy1)

            DEx = INteckningsx
            DEy = INteckningsy
            DEx1 = 7
            DEy1 = 7
            chart.DrawEllipse(redkant, DEx + 2, DEy - 5, DEx1, DEy1)
            ' M and Q are the same midpoint of A and B: M places the black marker and Q starts the
            ' line to C.
            Dim MEx As Single = (INteckningsx1 / 2) + (INteckningsx / 2)
            Dim MEy As Single = (INteckningsy1 / 2) + (INteckningsy / 2)
            Dim MEx1 As Single = 7
            Dim MEy1 As Single = 7
            chart.DrawEllipse(bla, MEx, MEy - 4, MEx1, MEy1)
            QEx = (INteckningsx1 / 2) + (INteckningsx / 2)
            QeY = (INteckningsy1 / 2) + (INteckningsy / 2)

            REx = 67 + (TextBox9C.Text * 18.2)
            REy = 550 - (TextBox10C.Text * 17)
            chart.DrawLine(bla, QEx, QeY, REx, REy + 4)

            TEx = REx
            TEy = REy
            TEx1 = 7
            TEy1 = 7
            chart.DrawEllipse(bl, TEx - 7, TEy + 2, TEx1, TEy1)
            ' U, V and Y are the 1/2, 3/4 and 7/8 points from Q toward C, but only Y gets a
            ' marker. Y sits 12.5% of the segment back from C; with Q = (400, 380) and C = (480,
            ' 300), Y = (470, 310).
            Dim UEx As Single = (QEx / 2) + (TEx / 2)
            Dim UEy As Single = (REy / 2) + (QeY / 2)
            Dim UEx1 As Single = 7
            Dim UEy1 As Single = 7

            Dim VEx As Single = (UEx / 2) + (REx / 2)
            Dim VEy As Single = (UEy / 2) + (TEy / 2)
            Dim VEx1 As Single = 7
            Dim VEy1 As Single = 7
            Dim YEx As Single = (VEx / 2) + (TEx / 2)
            Dim YEy As Single = (TEy / 2) + (VEy / 2)
            Dim YEx1 As Single = 7
            Dim YEy1 As Single = 7
            chart.DrawEllipse(redkant, YEx - 7, YEy, YEx1 + 2, YEy1)
            Dim WEx As Single = (YEx / 2) + ((UEx + 2) / 2)
            Dim WEy As Single = (UEy / 2) + (YEy / 2)
            Dim WEx1 As Single = 7
            Dim WEy1 As Single = 7
            ' PerformClick raises Button3's Click only when the button can be selected, that is,
            ' visible and enabled, which the earlier Show call helps ensure. The handler runs
            ' before the disposals below, and any exception it lets escape lands in this catch.
            Button3.PerformClick()

            redkant.Dispose()
            bla.Dispose()
            bl.Dispose()
            gr.Dispose()
            chart.Dispose()
        Catch ex As Exception
            ' Only the label and Button7's colour are reset here. GroupBox1, Button3 and the two D
            ' boxes keep the values set above, and the PictureBox keeps whatever bitmap was
            ' assigned before the failure.
            MsgBox("Uppgifter saknas, beräkningarna är inte slutförda")
            Label15.Text = ""
            Label15.BackColor = Color.Silver
            Button7.BackColor = Color.GreenYellow

        End Try


    End Sub
End Class
