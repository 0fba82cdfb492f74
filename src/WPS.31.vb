' Fills a table on TabPage2 with welding consumable names for the base-material group chosen in
' cmb_Combob_grundmat2, with one click handler per process family. Each click first empties every
' TextBox directly on TabPage2 and restores its font. It then sets which header labels and box
' columns are visible, writes the header texts, and finally fills only the boxes that the selected
' index has entries for. Both handlers clear the boxes and set visibility themselves, so the
' buttons can be pressed in any order and the result depends only on the button and the current
' combo box index. Boxes tb1 to tb8 hold base material names, while tb12 to tb19, tb23 to tb30 and
' tb34 to tb41 hold the entries under Label_Elga_10, Label_Elga_11 and Label_Elga_12.
Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the button that shows three process columns, whose headers name processes 111,
    ''' 131/135 and 141, and makes all three label columns visible, tb34 to tb41 included, before
    ''' filling. Any box that a branch does not name stays empty from the clearing loop, so the loop
    ''' must run before any branch.
    ''' </summary>
    Private Sub btb2_Button_mma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btb2_Button_mma.Click
        ' Nollställning av alla rutor på flik 1.
        Dim c As Control
        ' TabPage2.Controls lists only the page's direct children, so a TextBox placed inside a
        ' panel or group box on the page is neither cleared nor given its font back. Controls that
        ' are not TextBoxes, such as the labels, keep their text here and are set further down.
        For Each c In TabPage2.Controls
            If TypeOf (c) Is TextBox Then
                c.Text = vbNullString
                ' A box that a long text switched to Arial 8 gets the tab's font back.
                c.ResetFont()
            End If
            ' This assignment runs once for each child control of TabPage2, so the page is brought
            ' to the front on the first pass and the later passes change nothing; with no children
            ' on the page the loop body never runs and the tab is not selected.
            TabControl1.SelectedTab = TabPage2
        Next
        ' Visibility is set on every click because the other handler hides Label_Elga_12 and tb34
        ' to tb41; without these lines, a press after that handler would leave the third column
        ' hidden.
        Label_Elga_10.Visible = True
        Label_Elga_11.Visible = True
        Label_Elga_12.Visible = True
        tb34_TextBox34.Visible = True
        tb35_TextBox35.Visible = True
        tb36_TextBox36.Visible = True
        tb37_TextBox37.Visible = True
        tb38_TextBox38.Visible = True
        tb39_TextBox39.Visible = True
        tb40_TextBox40.Visible = True
        tb41_TextBox41.Visible = True
        ' Chr(13) + Chr(10) is a carriage return and line feed, so each header label shows the
        ' process number on one line and a series name on the next.
        Label_Elga_10.Text = "MMA:111" + Chr(13) + Chr(10) + "ELGA"
        Label_Elga_11.Text = "Mig/Mag:131/135" + Chr(13) + Chr(10) + "Elgamatic"
        Label_Elga_12.Text = "Tig:141" + Chr(13) + Chr(10) + "Elgatig"

        ' The branches test SelectedIndex against 0 through 11 one at a time. With no item chosen
        ' the index is -1 and no branch runs, so the page shows only the headers and empty boxes;
        ' an index above 11 gives the same result.
        If cmb_Combob_grundmat2.SelectedIndex = 0 Then

            ' Group 0 spreads its base materials over two boxes and puts seven lines in the first
            ' consumable column; the last line of each column, such as "*) - 40°C", is the note
            ' that the starred entries above it point to.
            tb1_TextBox1.Text = " S235 JR, NVA, A106 GrB, A333 Gr6, S275."
            tb2_TextBox2.Text = " St35.8, P235GH, S275J0, S275JR."


            tb12_TextBox12.Text = " Alla olegerade "
            tb13_TextBox13.Text = "P 48M, P 48S, P 51"
            tb14_TextBox14.Text = "P47D, Maxeta11 etc."
            tb15_TextBox15.Text = "(P48M, P48S,P51)*"
            tb16_TextBox16.Text = "(P47, P62MR)*"
            tb17_TextBox17.Text = "(Maxeta21,22,24)*"
            tb18_TextBox18.Text = "*) - 40°C"


            tb23_TextBox23.Text = "Elgamatic 100"
            tb24_TextBox24.Text = "(Elgamatic 103)*"
            tb25_TextBox25.Text = "*) - 40°C"

            tb34_TextBox34.Text = "Elgatig 100"
            tb35_TextBox35.Text = "(Elgatig 162)*"
            tb36_TextBox36.Text = "*) - 40°C"

        ElseIf cmb_Combob_grundmat2.SelectedIndex = 1 Then

            ' Group 1 fills just one box per column, so tb2, tb13 and the boxes after them stay
            ' empty, and the third column shows only a dash line.
            tb1_TextBox1.Text = "S235J0W, S355J2WP, P355J2G2W, COR-TEN"

            tb12_TextBox12.Text = "(P62MR)"


            tb23_TextBox23.Text = "Elgamatic 140"


            tb34_TextBox34.Text = "-------"


        ElseIf cmb_Combob_grundmat2.SelectedIndex = 2 Then

            tb1_TextBox1.Text = "S355J2, S355 N, P355NL1, NVE36, X52,"
            tb2_TextBox2.Text = "L360, S355MCD, S355ML, S355G10+N"

            tb12_TextBox12.Text = "(P48M,P48S,P48P *)"
            tb13_TextBox13.Text = "(P51, P47 *), P47D"
            tb14_TextBox14.Text = "P52T, P54, (P62MR **)"
            tb15_TextBox15.Text = "*) - 40°C"
            tb16_TextBox16.Text = "**) - 60°C"


            tb23_TextBox23.Text = "Elgamatic 100"
            tb24_TextBox24.Text = "*) Elgamatic 103"
            tb25_TextBox25.Text = "*) - 40°"

            tb34_TextBox34.Text = "Elgatig 100"
            tb35_TextBox35.Text = "*) Elgatig 162"
            tb36_TextBox36.Text = "*) - 40°C"

        ElseIf cmb_Combob_grundmat2.SelectedIndex = 3 Then

            ' A list too long for one box is split over two, with a slash at the end of the first
            ' part and at the start of the second to show that they belong together; tb12 to tb14
            ' follow the same pattern here.
            tb1_TextBox1.Text = "S420N, S460ML, S420ML2, S420MCD./"
            tb2_TextBox2.Text = "/ S420G2+M, X60, L450, NVE420, NVF420"

            tb12_TextBox12.Text = "(P48M,P48S*),P48P /"
            tb13_TextBox13.Text = "/ (P51, P47*), P47D"
            tb14_TextBox14.Text = "/ P52T, P54, (P62MR**)"
            tb15_TextBox15.Text = "Maxeta 20,(21,22,24*)"
            tb16_TextBox16.Text = "*) - 40°C"
            tb17_TextBox17.Text = "**) - 60°C"


            tb23_TextBox23.Text = "Elgamatic 100"
            tb24_TextBox24.Text = "(Elgamatic 103*)"
            tb25_TextBox25.Text = "*) - 40°"

            tb34_TextBox34.Text = "Elgatig 100"
            tb35_TextBox35.Text = "(Elgatig 162*)"
            tb36_TextBox36.Text = "*) - 60°"

        ElseIf cmb_Combob_grundmat2.SelectedIndex = 4 Then

            tb1_TextBox1.Text = "S460M, S460ML, S460ML2, S460MCD /"
            tb2_TextBox2.Text = "/ S460G2+M, X65, L450, NVE460, NVF460"

            tb12_TextBox12.Text = "(P62MR*,Maxeta24*)."
            tb13_TextBox13.Text = "P48P, (P51, P47*)"
            tb14_TextBox14.Text = " (P62MR**)"
            tb15_TextBox15.Text = "*) - 40°C"
            tb16_TextBox16.Text = "**) - 60°C"


            tb23_TextBox23.Text = "(Elgamatic 103*)"
            tb24_TextBox24.Text = "*) - 40°"

            tb34_TextBox34.Text = "(Elgatig 162*)"
            tb35_TextBox35.Text = "*) - 60°"

        ElseIf cmb_Combob_grundmat2.SelectedIndex = 5 Then

            ' Group 5 writes nothing into tb23 or any later box, so the second and third columns
            ' stay empty under their visible headers.
            tb1_TextBox1.Text = "S500QL, S500QL1, P500QL1, P50QL2, S500G2+M"

            tb12_TextBox12.Text = "P65MR ( - 60°)"



        ElseIf cmb_Combob_grundmat2.SelectedIndex = 6 Then

            tb1_TextBox1.Text = "S690Q, S690QL, P690QL1, P500QL2.-"
            tb2_TextBox2.Text = "S500G2+M, NVE 690."

            tb12_TextBox12.Text = "P110MR ( - 60°)"


            tb23_TextBox23.Text = "(Elgamatic 135*)"
            tb24_TextBox24.Text = "*) - 40°"

            tb34_TextBox34.Text = "(Elgatig 135*)"
            tb35_TextBox35.Text = "*) - 40°"

        ElseIf cmb_Combob_grundmat2.SelectedIndex = 7 Then

            ' Group 7 is the only branch in this handler that uses all eight rows: tb1 to tb8 each
            ' hold one material line, and the boxes at the same offset in each column (tb12 to
            ' tb19, tb23 to tb30 and tb34 to tb41) hold the entry for that row.
            tb1_TextBox1.Text = "1.4301, 1.4307, 1.4311, 304, 304L, 304LN."
            tb2_TextBox2.Text = "1.4541, 1.4550, 321, 347"
            tb3_TextBox3.Text = "1.4401, 1.4404, 1.4406, 1.4432, 1.4436, 316, 316L, 316LN"
            tb4_TextBox4.Text = "1.4571, 316Ti"
            tb5_TextBox5.Text = "1.4845, 310S"
            tb6_TextBox6.Text = "1.4835, S30815"
            tb7_TextBox7.Text = "1.4539, 904L"
            tb8_TextBox8.Text = "1.4547, S31254, 6Mo"

            tb12_TextBox12.Text = "308L,308LP"
            tb13_TextBox13.Text = "308L,308LP"
            tb14_TextBox14.Text = "316L-LP-LV-L140-B316L"
            tb15_TextBox15.Text = "318"
            tb16_TextBox16.Text = "310"
            tb17_TextBox17.Text = "253"
            tb18_TextBox18.Text = "385"
            tb19_TextBox19.Text = "625"

            tb23_TextBox23.Text = "308LSi"
            tb24_TextBox24.Text = "347Si"
            tb25_TextBox25.Text = "316LSi"
            tb26_TextBox26.Text = "????"
            tb27_TextBox27.Text = "310"
            tb28_TextBox28.Text = "????"
            tb29_TextBox29.Text = "????"
            tb30_TextBox30.Text = "625"

            tb34_TextBox34.Text = "308LSi"
            tb35_TextBox35.Text = "347Si"
            tb36_TextBox36.Text = "316LSi"
            tb37_TextBox37.Text = "????"
            tb38_TextBox38.Text = "????"
            tb39_TextBox39.Text = "????"
            tb40_TextBox40.Text = "????"
            tb41_TextBox41.Text = "625"


        ElseIf cmb_Combob_grundmat2.SelectedIndex = 8 Then

            tb1_TextBox1.Text = " 1.4162, 1.4362, 1.4462, S32101, S32304, S32205."
            tb2_TextBox2.Text = " -------------------------------------."
            tb3_TextBox3.Text = " 1.4410, 1.4507, S32750, S32550, S32760."
            tb12_TextBox12.Text = "Duplex, Duplex LP./ "
            tb13_TextBox13.Text = "/ DuplexB"
            tb14_TextBox14.Text = " 2507B "


            tb23_TextBox23.Text = "Duplex"
            tb24_TextBox24.Text = "--------"
            tb25_TextBox25.Text = "--------"

            tb34_TextBox34.Text = "Duplex"
            tb35_TextBox35.Text = "------"
            tb36_TextBox36.Text = "2507"


        ElseIf cmb_Combob_grundmat2.SelectedIndex = 9 Then

            tb1_TextBox1.Text = " 1.4016, 1.4003, 430, 409"
            tb12_TextBox12.Text = "308L, 309L, 316L,  "
            tb23_TextBox23.Text = "308, 309, 316LSi"
            tb34_TextBox34.Text = "308, 309,316LSi"


        ElseIf cmb_Combob_grundmat2.SelectedIndex = 10 Then

            tb1_TextBox1.Text = " 2.4816, 1.4876, N06600, N08800."
            tb2_TextBox2.Text = " 2.4856, N06625."

            tb12_TextBox12.Text = "82 (625)."
            tb13_TextBox13.Text = "625."


            tb23_TextBox23.Text = "(625)"
            tb24_TextBox24.Text = "625"

            tb34_TextBox34.Text = "(625)"
            tb35_TextBox35.Text = "625"


        ElseIf cmb_Combob_grundmat2.SelectedIndex = 11 Then

            ' Group 11 covers joining stainless steel to unalloyed and low-alloy steel, as the
            ' text in tb1 says, and puts at most two entries in any consumable column.
            tb1_TextBox1.Text = "Rostfritt mot olegerat och låglegerat stål"

            tb12_TextBox12.Text = "309L, 309MoL."

            tb13_TextBox13.Text = " Duplex312. "

            tb23_TextBox23.Text = "309LSi, Duplex "


            tb34_TextBox34.Text = "309LSi, Duplex "



        End If

    End Sub

    ''' <summary>
    ''' Handles the button for two process columns, 138 and 136. It shows Label_Elga_10 and
    ''' Label_Elga_11, hides Label_Elga_12 together with tb34 to tb41, and then fills the material
    ''' boxes and the first two columns for the chosen index. Its clearing loop matches the other
    ''' handler's, so a font that either handler shrank to Arial 8 is reset here as well.
    ''' </summary>
    Private Sub btb3_Button_rörtråd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btb3_Button_rörtråd.Click
        ' Nollställning av alla rutor på flik 1.
        Dim c As Control
        For Each c In TabPage2.Controls
            If TypeOf (c) Is TextBox Then
                c.Text = vbNullString
                c.ResetFont()
            End If
            TabControl1.SelectedTab = TabPage2
        Next

        ' The third column is hidden on every click of this button and made visible again by the
        ' other handler, so each handler decides the layout on its own.
        Label_Elga_10.Visible = True
        Label_Elga_11.Visible = True
        Label_Elga_12.Visible = False
        tb34_TextBox34.Visible = False
        tb35_TextBox35.Visible = False
        tb36_TextBox36.Visible = False
        tb37_TextBox37.Visible = False
        tb38_TextBox38.Visible = False
        tb39_TextBox39.Visible = False
        tb40_TextBox40.Visible = False
        tb41_TextBox41.Visible = False
        tb34_TextBox34.Visible = False

        ' These two-line headers are the defaults. Indexes 0 and 6, and an index with no branch,
        ' keep them, while indexes 1 to 5 and 7 to 11 overwrite them with a third line naming a
        ' series.
        Label_Elga_10.Text = "FCAW/138" + Chr(13) + Chr(10) + "Metallpulver fylld"
        Label_Elga_11.Text = "FCAW/136" + Chr(13) + Chr(10) + "Rutila rörtrådar"

        If cmb_Combob_grundmat2.SelectedIndex = 0 Then

            tb1_TextBox1.Text = "S235 JR, NVA, A106 GrB, A333 Gr6, S275"
            tb2_TextBox2.Text = "St35.8, P235GH, S275J0, S275JR"

            tb12_TextBox12.Text = "MXX100, MX100T"
            tb13_TextBox13.Text = "(MXA100, 100XP, 55T*)"
            tb14_TextBox14.Text = "*)-40°"

            tb23_TextBox23.Text = "DWA-50,52F,55E,55L"
            tb24_TextBox24.Text = "55Ni1,55LSR,51B,DWX50"
            tb25_TextBox25.Text = "(DWA 55E,55L*)"
            tb26_TextBox26.Text = "(DWA-55Ni1,55LSR*)"
            tb27_TextBox27.Text = "*)-40°"

            ' Only this box in group 0 is checked, and its limit is 25 characters rather than the
            ' 18 used below. "55Ni1,55LSR,51B,DWX50" is 21 characters, so with the current text
            ' the box keeps the tab's font; it switches to Arial 8 only if the text grows past 25.
            If tb24_TextBox24.TextLength > 25 Then
                tb24_TextBox24.Font = New System.Drawing.Font("Arial", 8, FontStyle.Regular)
            End If




        ElseIf cmb_Combob_grundmat2.SelectedIndex = 1 Then

            ' Chr(13) + Chr(10) appears twice, so the label shows three lines; each index from 1
            ' to 5 writes this same three-line form.
            Label_Elga_10.Text = "FCAW/138" + Chr(13) + Chr(10) + "Metallpulver fylld" + Chr(13) + Chr(10) + "Elgacore"
            Label_Elga_11.Text = "FCAW/136" + Chr(13) + Chr(10) + "Rutila rörtrådar" + Chr(13) + Chr(10) + "Elgacore"
            Label_Elga_12.Hide()

            tb1_TextBox1.Text = "S235J0W, S355J2WP, P355J2G2W, COR-TEN"

            tb23_TextBox23.Text = "DW 588"


        ElseIf cmb_Combob_grundmat2.SelectedIndex = 2 Then

            Label_Elga_10.Text = "FCAW/138" + Chr(13) + Chr(10) + "Metallpulver fylld" + Chr(13) + Chr(10) + "Elgacore"
            Label_Elga_11.Text = "FCAW/136" + Chr(13) + Chr(10) + "Rutila rörtrådar" + Chr(13) + Chr(10) + "Elgacore"
            Label_Elga_12.Hide()


            tb1_TextBox1.Text = "S355J2, S355 N, P355NL1, NVE36, X52"
            tb2_TextBox2.Text = "L360, S355MCD, S355ML, S355G10+N"

            tb12_TextBox12.Text = "MXX100,MX100T."
            tb13_TextBox13.Text = "(MXA100,MXA100XP *)"
            tb14_TextBox14.Text = "(MXA55T *)"
            tb15_TextBox15.Text = "*) - 40°C"
            ' "MXX100,MX100T." is 14 characters, within the limit of 18, so tb12 keeps its font
            ' here; the check acts only if a longer entry is written above it.
            If tb12_TextBox12.TextLength > 18 Then
                tb12_TextBox12.Font = New System.Drawing.Font("Arial", 8, FontStyle.Regular)
            End If
            ' "(MXA100,MXA100XP *)" is 19 characters, one over the limit of 18, so this box always
            ' switches to Arial 8 here. The clearing loop sets the font back.
            If tb13_TextBox13.TextLength > 18 Then
                tb13_TextBox13.Font = New System.Drawing.Font("Arial", 8, FontStyle.Regular)
            End If



            tb23_TextBox23.Text = "DWA-50,52F,55E,55L"
            tb24_TextBox24.Text = "55Ni1,55LSR,51B"
            tb25_TextBox25.Text = "DWX-50 (DWA-55L*)"
            tb26_TextBox26.Text = "(DWA-55Ni1,55LSR*)"
            tb27_TextBox27.Text = "*) - 60°"

        ElseIf cmb_Combob_grundmat2.SelectedIndex = 3 Then

            Label_Elga_10.Text = "FCAW/138" + Chr(13) + Chr(10) + "Metallpulver fylld" + Chr(13) + Chr(10) + "Elgacore"
            Label_Elga_11.Text = "FCAW/136" + Chr(13) + Chr(10) + "Rutila rörtrådar" + Chr(13) + Chr(10) + "Elgacore"
            Label_Elga_12.Hide()

            tb1_TextBox1.Text = "S420N, S460ML, S420ML2, S420MCD."
            tb2_TextBox2.Text = "S420G2+M, X60, L450, NVE420, NVF420"

            tb12_TextBox12.Text = "MXX100,MX100T."
            tb13_TextBox13.Text = "(MXA100,MXA100XP*)"
            tb14_TextBox14.Text = "(MXA55T*)"
            tb15_TextBox15.Text = "*)-40°C"


            tb23_TextBox23.Text = "DWA-50,52F,55E,55L"
            tb24_TextBox24.Text = "55Ni1,55LSR,51B"
            tb25_TextBox25.Text = "DWX-50 (DWA-55L*)"
            tb26_TextBox26.Text = "(DWA-55Ni1,55LSR*)"
            tb27_TextBox27.Text = "*)-60°"

        ElseIf cmb_Combob_grundmat2.SelectedIndex = 4 Then

            Label_Elga_10.Text = "FCAW/138" + Chr(13) + Chr(10) + "Metallpulver fylld" + Chr(13) + Chr(10) + "Elgacore"
            Label_Elga_11.Text = "FCAW/136" + Chr(13) + Chr(10) + "Rutila rörtrådar" + Chr(13) + Chr(10) + "Elgacore"

            tb1_TextBox1.Text = "S460M, S460ML, S460ML2, S460MCD."
            tb2_TextBox2.Text = "S460G2+M, X65, L450, NVE460, NVF460"

            tb12_TextBox12.Text = "(MXA100XP,MXA55T*)."
            tb13_TextBox13.Text = "(MXA55T**)"
            tb14_TextBox14.Text = "*)-40°C)"
            tb15_TextBox15.Text = "**)-60°C"


            tb23_TextBox23.Text = "(DWA-55L,55Ni1*)."
            tb24_TextBox24.Text = "(DWA-55LSR*)."
            tb25_TextBox25.Text = "*)-60°C"


        ElseIf cmb_Combob_grundmat2.SelectedIndex = 5 Then

            Label_Elga_10.Text = "FCAW/138" + Chr(13) + Chr(10) + "Metallpulver fylld" + Chr(13) + Chr(10) + "Elgacore"
            Label_Elga_11.Text = "FCAW/136" + Chr(13) + Chr(10) + "Rutila rörtrådar" + Chr(13) + Chr(10) + "Elgacore"

            tb1_TextBox1.Text = "S500QL, S500QL1, P500QL1, P500QL2."
            tb2_TextBox2.Text = "S500G2+M, B14NVE 500."


            ' Group 5 puts a single entry in the second column and none in the first, so tb12 and
            ' the boxes after it stay empty.
            tb23_TextBox23.Text = "(DWA-65L (-40°C)"

        ElseIf cmb_Combob_grundmat2.SelectedIndex = 6 Then

            ' Group 6 keeps the two-line default headers because this branch, like group 0, does
            ' not rewrite Label_Elga_10 or Label_Elga_11.
            tb1_TextBox1.Text = "S690Q, S690QL, P690QL1, P500QL2."
            tb2_TextBox2.Text = "S500G2+M, NVE 690."

            tb12_TextBox12.Text = "????"


            tb23_TextBox23.Text = "????"


        ElseIf cmb_Combob_grundmat2.SelectedIndex = 7 Then

            ' For indexes 7 to 11 the third header line carries a different series name than for
            ' indexes 1 to 5, so the header changes together with the base material group.
            Label_Elga_10.Text = "FCAW/138" + Chr(13) + Chr(10) + "Metallpulver fylld" + Chr(13) + Chr(10) + "Cromacore"
            Label_Elga_11.Text = "FCAW/136" + Chr(13) + Chr(10) + "Rutila rörtrådar" + Chr(13) + Chr(10) + "Cromacore"
            tb1_TextBox1.Text = "1.4301, 1.4307, 1.4311, 304, 304L, 304LN."
            tb2_TextBox2.Text = "1.4541, 1.4550, 321, 347"
            tb3_TextBox3.Text = "1.4401, 1.4404, 1.4406, 1.4432, 1.4436, 316, 316L, 316LN"
            tb4_TextBox4.Text = "1.4571, 316Ti"


            tb12_TextBox12.Text = "????"
            tb13_TextBox13.Text = "????"
            tb14_TextBox14.Text = "????"
            tb15_TextBox15.Text = "????"
            tb16_TextBox16.Text = "????"
            tb17_TextBox17.Text = "????"
            tb18_TextBox18.Text = "????"
            tb19_TextBox19.Text = "????"

            tb23_TextBox23.Text = "DW 308L,308LP"
            tb24_TextBox24.Text = "????"
            tb25_TextBox25.Text = "DW 316L, DW 316LP"
            tb26_TextBox26.Text = "????"
            tb27_TextBox27.Text = "????"
            tb28_TextBox28.Text = "????"
            tb29_TextBox29.Text = "????"
            tb30_TextBox30.Text = "????"


        ElseIf cmb_Combob_grundmat2.SelectedIndex = 8 Then

            Label_Elga_10.Text = "FCAW/138" + Chr(13) + Chr(10) + "Metallpulver fylld" + Chr(13) + Chr(10) + "Cromacore"
            Label_Elga_11.Text = "FCAW/136" + Chr(13) + Chr(10) + "Rutila rörtrådar" + Chr(13) + Chr(10) + "Cromacore"

            tb1_TextBox1.Text = " 1.4162, 1.4362, 1.4462, S32101, S32304, S32205."
            tb2_TextBox2.Text = "1.4410, 1.4507, S32750, S32550, S32760."
            tb3_TextBox3.Text = ""
            tb12_TextBox12.Text = "?????? "
            tb13_TextBox13.Text = "?????? "


            tb23_TextBox23.Text = "DW 329A,329AP "
            tb24_TextBox24.Text = "-------"


        ElseIf cmb_Combob_grundmat2.SelectedIndex = 9 Then

            Label_Elga_10.Text = "FCAW/138" + Chr(13) + Chr(10) + "Metallpulver fylld" + Chr(13) + Chr(10) + "Cromacore"
            Label_Elga_11.Text = "FCAW/136" + Chr(13) + Chr(10) + "Rutila rörtrådar" + Chr(13) + Chr(10) + "Cromacore"

            Label_Elga_12.Hide()

            tb1_TextBox1.Text = " 1.4016, 1.4003, 430, 409"

            tb23_TextBox23.Text = "DW 308L/LP,309L/LP "
            tb24_TextBox24.Text = "316L/LP"


        ElseIf cmb_Combob_grundmat2.SelectedIndex = 10 Then

            Label_Elga_10.Text = "FCAW/138" + Chr(13) + Chr(10) + "Metallpulver fylld" + Chr(13) + Chr(10) + "Cromacore"
            Label_Elga_11.Text = "FCAW/136" + Chr(13) + Chr(10) + "Rutila rörtrådar" + Chr(13) + Chr(10) + "Cromacore"

            Label_Elga_12.Hide()

            ' Group 10 puts all its base materials into tb1 as one line, whereas the other handler
            ' splits the same list over tb1 and tb2.
            tb1_TextBox1.Text = " 2.4816, 1.4876, N06600, N08800,2.4856, N06625."
            tb12_TextBox12.Text = "Saknas"
            tb23_TextBox23.Text = "Saknas"


        ElseIf cmb_Combob_grundmat2.SelectedIndex = 11 Then

            Label_Elga_10.Text = "FCAW/138" + Chr(13) + Chr(10) + "Metallpulver fylld" + Chr(13) + Chr(10) + "Cromacore"
            Label_Elga_11.Text = "FCAW/136" + Chr(13) + Chr(10) + "Rutila rörtrådar" + Chr(13) + Chr(10) + "Cromacore"

            Label_Elga_12.Hide()

            tb1_TextBox1.Text = "Rostfritt mot olegerat och låglegerat stål"


            tb23_TextBox23.Text = "DW 309L/LP,309MoL/MoLP "
            tb24_TextBox24.Text = "329A/AP"
            ' "DW 309L/LP,309MoL/MoLP " is 23 characters with its trailing space, so it is over 18
            ' and the box always gets Arial 8 here. The clearing loop sets the font back.
            If tb23_TextBox23.TextLength > 18 Then
                tb23_TextBox23.Font = New System.Drawing.Font("Arial", 8, FontStyle.Regular)
            End If

        End If

    End Sub

End Class
