' Fills two tabs of the WPS form with fixed text tables picked by combo-box indexes; nothing is
' read from outside or computed. Two button handlers share one grid on TabPage1. Each clears the
' TextBoxes placed directly on that tab, sets the heading labels and the visibility of
' tb_TextBox34 to tb_TextBox41, then writes the rows for cmb_Combo_grundmat1.SelectedIndex.
' Visibility set by one handler lasts until the other runs, so the first handler turns the fourth
' column back on after the second has hidden it. A selection change on cmb_Combob_grundmat2 sets
' Label160, shows two buttons and clears the TextBoxes on TabPage2.
Option Strict Off

Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the four-column view: after clearing, it makes the three heading labels and
    ''' tb_TextBox34 to tb_TextBox41 visible, because the rörtråd handler below hides Label_ESAB_12
    ''' and those boxes. This handler reads cmb_Combo_grundmat1.SelectedIndex only when the button
    ''' is clicked.
    ''' </summary>
    Private Sub btb_Button1_mma_tig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Button1_mma_tig.Click
        ' Clearing comes first because each branch below writes only some boxes. Without it, going
        ' from index 4, which fills tb_TextBox1 to 6, to index 0, which fills only tb_TextBox1,
        ' 12, 23 and 34, would leave rows 2 to 6 with the old values. Only controls directly in
        ' TabPage1.Controls are visited, so a TextBox inside a panel or group box on the tab is
        ' not cleared here.
        For Each ctrl As Control In TabPage1.Controls
            If TypeOf ctrl Is TextBox Then ctrl.Text = Nothing
            ' Runs once per control in the loop, with the same effect as one assignment, so the
            ' tab is selected only when TabPage1 holds at least one control.
            TabControl1.SelectedTab = TabPage1
        Next

        Label_ESAB_10.Visible = True
        Label_ESAB_11.Visible = True
        Label_ESAB_12.Visible = True
        tb_TextBox34.Visible = True
        tb_TextBox35.Visible = True
        tb_TextBox36.Visible = True
        tb_TextBox37.Visible = True
        tb_TextBox38.Visible = True
        tb_TextBox39.Visible = True
        tb_TextBox40.Visible = True
        tb_TextBox41.Visible = True


        ' Each heading is two lines joined by vbCrLf. The headings are set after the clear loop,
        ' and that loop only touches TextBoxes, so labels are never emptied by it.
        Label_ESAB_10.Text = "MMA:111" & vbCrLf & "OK_ESAB"
        Label_ESAB_11.Text = "Mig/Mag:131/135" & vbCrLf & "AristoRod/Autrod"
        Label_ESAB_12.Text = "Tig:141" & vbCrLf & "OK_Tigrod"

        ' Indexes 0 to 14 each pick one fixed table. Within a branch, box n in the first column is
        ' filled together with n+11, n+22 and n+33 in the next three columns; for example, index 3
        ' fills tb_TextBox1 to 3, 12 to 14, 23 to 25 and 34 to 36. An index outside 0 to 14,
        ' including -1 when nothing is selected, matches no branch, so the grid stays empty while
        ' the headings still show.
        If (cmb_Combo_grundmat1.SelectedIndex = 0) Then
            tb_TextBox1.Text = "S235xxx, S275xxx, S355xxx"
            tb_TextBox12.Text = "48.00,53.05"
            tb_TextBox23.Text = "12.50, 12.51"
            tb_TextBox34.Text = "12.64"


        ElseIf cmb_Combo_grundmat1.SelectedIndex = 1 Then

            ' Four rows: tb_TextBox1 to 4 with their partners 12 to 15, 23 to 26 and 34 to 37.
            ' Index 2 below fills the same boxes with parallel texts.
            tb_TextBox1.Text = "S275N, S355N,S420N,"
            tb_TextBox2.Text = "S460N"
            tb_TextBox3.Text = "S275NL, S355NL, S420NL"
            tb_TextBox4.Text = "S460NL"
            tb_TextBox12.Text = "48.00, 53.05"
            tb_TextBox13.Text = "55.00"
            tb_TextBox14.Text = "48.08, 55.00"
            tb_TextBox15.Text = "48.08, 55.00"
            tb_TextBox23.Text = "12.50, 12.51"
            tb_TextBox24.Text = "12.63, 12.64"
            tb_TextBox25.Text = "13.28,(12.63, 12.64)"
            tb_TextBox26.Text = "13.28,(12.63, 12.64)"
            tb_TextBox34.Text = "12.64"
            tb_TextBox35.Text = "12.64"
            tb_TextBox36.Text = "13.28"
            tb_TextBox37.Text = "13.28"
        ElseIf cmb_Combo_grundmat1.SelectedIndex = 2 Then

            ' Same row layout as index 1, but it differs in the fourth column (tb_TextBox35 gets a
            ' different value) and adds the footnote at tb_TextBox27.
            tb_TextBox1.Text = "S275M, S355M, S420M"
            tb_TextBox2.Text = "S460M"
            tb_TextBox3.Text = "S275ML, S355ML, S420ML"
            tb_TextBox4.Text = "S460ML"
            tb_TextBox12.Text = "48.00, 53.05"
            tb_TextBox13.Text = "55.00"
            tb_TextBox14.Text = "48.08, 55.00"
            tb_TextBox15.Text = "48.08, 55.00"
            tb_TextBox23.Text = "12.50, 12.51"
            tb_TextBox24.Text = "12.63, 12.64"
            tb_TextBox25.Text = "13.28,(12.63, 12.64)*"
            tb_TextBox26.Text = "13.28,(12.63, 12.64)*"
            ' tb_TextBox27 sits in row 5 of the third column but holds the note for the asterisks
            ' in tb_TextBox25 and 26, not a fifth row. The first column has no fifth entry for
            ' this index.
            tb_TextBox27.Text = "*) -40°C"
            tb_TextBox34.Text = "12.64"
            tb_TextBox35.Text = "13.28"
            tb_TextBox36.Text = "13.28"
            tb_TextBox37.Text = "13.28"
        

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 3 Then

            tb_TextBox1.Text = "S235J0W, S235J2W"
            tb_TextBox2.Text = "S355J0WP,(t.ex COR-TEN A),S355J2WP"
            tb_TextBox3.Text = "S355J0W, S355J2W,(t.ex.COR-TEN B)"
            ' Three rows only, and every second-column box gets the same value, as do the third
            ' and fourth columns.
            tb_TextBox12.Text = "73.08"
            tb_TextBox13.Text = "73.08"
            tb_TextBox14.Text = "73.08"
            tb_TextBox23.Text = "13.26"
            tb_TextBox24.Text = "13.26"
            tb_TextBox25.Text = "13.26"

            tb_TextBox34.Text = "13.26"
            tb_TextBox35.Text = "13.26"
            tb_TextBox36.Text = "13.26"

        
        ElseIf cmb_Combo_grundmat1.SelectedIndex = 4 Then

            ' Six rows, so this branch reaches tb_TextBox6, 17, 28 and 39.
            tb_TextBox1.Text = "S460Q, S460QL"
            tb_TextBox2.Text = "S500Q, S500QL"
            tb_TextBox3.Text = "S550Q, S550QL"
            tb_TextBox4.Text = "S620Q, S620QL"
            tb_TextBox5.Text = "S690Q, S690QL( t.ex WELDOX700 D och E)"
            tb_TextBox6.Text = "S890Q, S890QL( t.ex WELDOX900 D och E)"
            tb_TextBox12.Text = "48.08"
            tb_TextBox13.Text = "74.70"
            tb_TextBox14.Text = "74.78"
            tb_TextBox15.Text = "75.75"
            tb_TextBox16.Text = "75.75"
            tb_TextBox17.Text = "75.78"
            tb_TextBox23.Text = "12.63, 12.64"
            tb_TextBox24.Text = "55"
            tb_TextBox25.Text = "55"
            tb_TextBox26.Text = "62"
            tb_TextBox27.Text = "69"
            tb_TextBox28.Text = "89"
            tb_TextBox34.Text = "13.28"
            tb_TextBox35.Text = "13.13"
            tb_TextBox36.Text = "13.29"
            tb_TextBox37.Text = "13.29"
            tb_TextBox38.Text = "13.29"
            tb_TextBox39.Text = "xxxxx"

        
        ElseIf cmb_Combo_grundmat1.SelectedIndex = 5 Then

            tb_TextBox1.Text = "Weldox 900 / Optim 900 QC"
            tb_TextBox2.Text = "Weldox 960 / Optim 960 QC"
            tb_TextBox3.Text = "Weldox 1100 / Optim 1100 QC"
            ' The note text takes row 4 of the first column and explains the asterisks in rows 2
            ' and 3 of the second and third columns. Row 4 of those columns stays empty.
            tb_TextBox4.Text = "*) Undermatchande tillsatsmaterial"
            tb_TextBox12.Text = "75.78"
            tb_TextBox13.Text = "(75.78) *"
            tb_TextBox14.Text = "(75.78) *"
            tb_TextBox23.Text = "89"
            tb_TextBox24.Text = "89 *"
            tb_TextBox25.Text = "89 *"

            tb_TextBox34.Text = "xxxx"
            tb_TextBox35.Text = "xxxx"
            tb_TextBox36.Text = "xxxx"
       
        ElseIf cmb_Combo_grundmat1.SelectedIndex = 6 Then

            tb_TextBox1.Text = "P235GH....P355GH"
            tb_TextBox2.Text = "16Mo3"
            tb_TextBox3.Text = "13CrMo4-5"
            tb_TextBox4.Text = "10CrMo9-10"
            tb_TextBox5.Text = "X10CrMoVNb9-1"
            tb_TextBox12.Text = "48.00"
            tb_TextBox13.Text = "74.46"
            tb_TextBox14.Text = "76.18"
            tb_TextBox15.Text = "76.28"
            tb_TextBox16.Text = "76.98"
            tb_TextBox23.Text = "12.50, 12.51"
            tb_TextBox24.Text = "13.09"
            tb_TextBox25.Text = "13.12"
            tb_TextBox26.Text = "13.22"
            tb_TextBox27.Text = "13.38"
            tb_TextBox34.Text = "12.64"
            tb_TextBox35.Text = "13.09"
            tb_TextBox36.Text = "13.12"
            tb_TextBox37.Text = "13.22"
            tb_TextBox38.Text = "13.38"

       
        ElseIf cmb_Combo_grundmat1.SelectedIndex = 7 Then

            ' Rows 1 to 3 here are descriptions rather than material lists. Their partner boxes
            ' follow the same plus-11 steps as the other branches.
            tb_TextBox1.Text = "Olegerat Tillsatsmaterial"
            tb_TextBox2.Text = "Vid matching av hårdhet,täcksträngar "
            tb_TextBox3.Text = "Låglegerat tillsats material **"
            tb_TextBox12.Text = "48.00,53.00"
            tb_TextBox13.Text = "83.50"
            tb_TextBox14.Text = "75.75"
            tb_TextBox23.Text = "12.50, 12.51"
            tb_TextBox24.Text = "13.91"
            tb_TextBox25.Text = "13.29"
            tb_TextBox34.Text = "12.64"
            tb_TextBox35.Text = "xxxx"
            tb_TextBox36.Text = "13.29"
        
        ElseIf cmb_Combo_grundmat1.SelectedIndex = 8 Then

            tb_TextBox1.Text = "1.4404(304L),1.4307(304L),1.4301 (304)"
            tb_TextBox2.Text = "1.4541(321),1.4550(347)"
            tb_TextBox3.Text = "1.4404 & 1.4432(316L),1.4401 & 1.4436 (316)"
            tb_TextBox12.Text = "61.30"
            tb_TextBox13.Text = "61.30,61.81"
            tb_TextBox14.Text = "63.30"
            tb_TextBox23.Text = "308 LSi"
            tb_TextBox24.Text = "308 LSi,347"
            tb_TextBox25.Text = "316 LSi"

            tb_TextBox34.Text = "308 LSi"
            tb_TextBox35.Text = "308 LSi,347"
            tb_TextBox36.Text = "316 LSi"
        
        ElseIf cmb_Combo_grundmat1.SelectedIndex = 9 Then

            tb_TextBox1.Text = "1.4438(317L)"
            tb_TextBox2.Text = "1.4539 (t.ex.904L)"
            tb_TextBox3.Text = "1.4547 (t.ex.254SMO)"
            tb_TextBox4.Text = "1.4652 (t.ex.654SMO)"
            tb_TextBox12.Text = "64.30"
            tb_TextBox13.Text = "69.33"
            tb_TextBox14.Text = "92.45"
            tb_TextBox15.Text = "92.59"
            tb_TextBox23.Text = "317L"
            tb_TextBox24.Text = "385"
            tb_TextBox25.Text = "19.82"
            tb_TextBox26.Text = "19.81"

            tb_TextBox34.Text = "317L"
            tb_TextBox35.Text = "385"
            tb_TextBox36.Text = "19.82"
            tb_TextBox37.Text = "19.81"
       
        ElseIf cmb_Combo_grundmat1.SelectedIndex = 10 Then

            tb_TextBox1.Text = "1.4162 (t.ex. Outokumpu LDX2101)"
            tb_TextBox2.Text = "1.4462 (t.ex. Avesta 2205)"
            tb_TextBox3.Text = "1.4410 (t.ex. SAF 2507)"
            tb_TextBox12.Text = "67.56*, 67.50"
            tb_TextBox13.Text = "67.50"
            tb_TextBox14.Text = "68.53"
            ' Here the note takes row 4 of the second, third and fourth columns (tb_TextBox15, 26
            ' and 37), while tb_TextBox4 in the first column stays empty.
            tb_TextBox15.Text = ")* Motsvarar grundmaterial"
            tb_TextBox23.Text = "2307*, 2209"
            tb_TextBox24.Text = "2209"
            tb_TextBox25.Text = "2509"
            tb_TextBox26.Text = ")*Motsvarar grundmaterial"


            tb_TextBox34.Text = "2307*, 2209"
            tb_TextBox35.Text = "2209"
            tb_TextBox36.Text = "2209"
            tb_TextBox37.Text = ")* Motsvarar grundmaterial"

       
        ElseIf cmb_Combo_grundmat1.SelectedIndex = 11 Then

            ' Seven rows make this the widest table in this handler: tb_TextBox1 to 7, 12 to 18,
            ' 23 to 29 and 34 to 40.
            tb_TextBox1.Text = "1050A (AL99,5),1070A (AL99,7),1200 (AL99,0)"
            tb_TextBox2.Text = "4045 (ALSi10)"
            tb_TextBox3.Text = "5019 (ALMg5),5086 (ALMg4),5454 (ALMg2,5)"
            tb_TextBox4.Text = "5083 (ALMg4,5Mn0,7"
            tb_TextBox5.Text = "6060 (ALMgSi),6061 (ALMg1SiCu),6063 (AlMg0,7Si)"
            tb_TextBox6.Text = "6082 (ALSi1MgMn)"
            tb_TextBox7.Text = "7021 (ALZn5,5Mg1,5Si),7029 (ALZn4,4Mg1Si)"
            tb_TextBox12.Text = "xxxxx"
            tb_TextBox13.Text = "xxxxx"
            tb_TextBox14.Text = "xxxxx"
            tb_TextBox15.Text = "xxxxx"
            tb_TextBox16.Text = "xxxxx"
            tb_TextBox17.Text = "xxxxx"
            tb_TextBox18.Text = "xxxxx"
            tb_TextBox23.Text = "1070"
            tb_TextBox24.Text = "4043,4047"
            tb_TextBox25.Text = "5356"
            tb_TextBox26.Text = "5183"
            tb_TextBox27.Text = "4043,5356"
            tb_TextBox28.Text = "4043,5356"
            tb_TextBox29.Text = "5356"

            tb_TextBox34.Text = "1070"
            tb_TextBox35.Text = "4043,4047"
            tb_TextBox36.Text = "5356"
            tb_TextBox37.Text = "5183"
            tb_TextBox38.Text = "4043,5356"
            tb_TextBox39.Text = "4043,5356"
            tb_TextBox40.Text = "5356"

        
        ElseIf cmb_Combo_grundmat1.SelectedIndex = 12 Then

            ' Only row 1 is filled, in every column.
            tb_TextBox1.Text = "Olika sorter"

            tb_TextBox12.Text = "92.18, 92.58"
            tb_TextBox23.Text = "-----"


            tb_TextBox34.Text = "-----"
      
        ElseIf cmb_Combo_grundmat1.SelectedIndex = 13 Then

            ' Each description is split over two first-column boxes (rows 1 to 2 and rows 3 to 4).
            ' The matching entries therefore sit in rows 2 and 4 of the other columns, and rows 1
            ' and 3 there get a string of x characters.
            tb_TextBox1.Text = "Applikation vid temperatur under 300°C och utan "
            tb_TextBox2.Text = "avspänningsglödgning"
            tb_TextBox3.Text = "Applikationer vid temperatur över 300°C eller "
            tb_TextBox4.Text = "avspänningsglödgning"
            tb_TextBox12.Text = "xxxxx"
            tb_TextBox13.Text = "67.45, 67.60, 67.70"
            tb_TextBox14.Text = "xxxxx"
            tb_TextBox15.Text = "92.26"
            tb_TextBox23.Text = "xxxxx"
            tb_TextBox24.Text = "16.95,309LSi,309MoL"

            tb_TextBox25.Text = "xxxxx"
            tb_TextBox26.Text = "19.85"


            tb_TextBox34.Text = "xxxxx"
            tb_TextBox35.Text = "309LSi,309MoL"
            tb_TextBox36.Text = "xxxx"
            tb_TextBox37.Text = "19.85"
        
        ElseIf cmb_Combo_grundmat1.SelectedIndex = 14 Then

            ' Two rows, with one box per column for each row.
            tb_TextBox1.Text = "Svårsvetsade stål & stål med okänd analys"
            tb_TextBox2.Text = "Härdningsbenägna stål"
            tb_TextBox12.Text = "68.82, 67.45"
            tb_TextBox13.Text = "92.26"
            tb_TextBox23.Text = "312, 16.95"

            tb_TextBox24.Text = "19.85"


            tb_TextBox34.Text = "312, 16.95"
            tb_TextBox35.Text = "19.85"

        End If


    End Sub

    ''' <summary>
    ''' Follows the same clear-then-fill steps as the handler above, but for a three-column view. It
    ''' hides Label_ESAB_12 and tb_TextBox34 to tb_TextBox41, and its branches write only up to the
    ''' third column, at most tb_TextBox28.
    ''' </summary>
    Private Sub btb_Button_rörtråd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Button2_rörtråd.Click

        ' Clearing matters here too: without it, values from a table shown earlier by either
        ' handler would remain next to the new rows.
        For Each ctrl As Control In TabPage1.Controls
            If TypeOf ctrl Is TextBox Then ctrl.Text = Nothing
            TabControl1.SelectedTab = TabPage1
        Next

        Label_ESAB_10.Visible = True
        Label_ESAB_11.Visible = True
        ' Hiding the third heading and the fourth-column boxes is the only layout change from the
        ' other handler. It stays in effect until that handler makes them visible again.
        Label_ESAB_12.Visible = False
        tb_TextBox34.Visible = False
        tb_TextBox35.Visible = False
        tb_TextBox36.Visible = False
        tb_TextBox37.Visible = False
        tb_TextBox38.Visible = False
        tb_TextBox39.Visible = False
        tb_TextBox40.Visible = False
        tb_TextBox41.Visible = False
        ' Only two headings are set. Label_ESAB_12 keeps its old text but is hidden just above.
        Label_ESAB_10.Text = "FCAW/138" & vbCrLf & "Metallpulver fylld"
        Label_ESAB_11.Text = "FCAW/136" & vbCrLf & "Rutila rörtrådar"


        ' Same index range, 0 to 14, as the other handler. Apart from index 7, where tb_TextBox3
        ' differs, the first-column texts match the other handler's, so a row's label does not
        ' depend on which button was pressed. An unmatched index again leaves the grid empty.
        If (cmb_Combo_grundmat1.SelectedIndex = 0) Then
            tb_TextBox1.Text = "S235xxx, S275xxx, S355xxx"
            tb_TextBox12.Text = "14.11, 14.13"
            tb_TextBox23.Text = "15.14"


        ElseIf cmb_Combo_grundmat1.SelectedIndex = 1 Then

            tb_TextBox1.Text = "S275N, S355N,S420N,"
            tb_TextBox2.Text = "S460N"
            tb_TextBox3.Text = "S275NL, S355NL, S420NL"
            tb_TextBox4.Text = "S460NL"
            tb_TextBox12.Text = "14.11, 14.13"
            tb_TextBox13.Text = "14.02"
            tb_TextBox14.Text = "14.04"
            tb_TextBox23.Text = "15.14"
            tb_TextBox24.Text = "15.14"
            tb_TextBox25.Text = "15.11, (15.17)*"
            tb_TextBox26.Text = "15.11, (15.17)*"
            ' The note explaining the asterisks in tb_TextBox25 and 26 again falls in row 5 of the
            ' third column, where no first-column row exists.
            tb_TextBox27.Text = ")* -40°C"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 2 Then

            tb_TextBox1.Text = "S275M, S355M, S420M"
            tb_TextBox2.Text = "S460M"
            tb_TextBox3.Text = "S275ML, S355ML, S420ML"
            tb_TextBox4.Text = "S460ML"
            tb_TextBox12.Text = "14.11, 14.13"
            tb_TextBox13.Text = "14.02"
            tb_TextBox14.Text = "14.04"
            tb_TextBox23.Text = "15.14"
            tb_TextBox24.Text = "15.14"
            tb_TextBox25.Text = "15.11, (15.17)*"
            tb_TextBox26.Text = "15.11, (15.17)*"
            tb_TextBox27.Text = ")* -40°C"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 3 Then

            tb_TextBox1.Text = "S235J0W, S235J2W"
            tb_TextBox2.Text = "S355J0WP,(t.ex COR-TEN A),S355J2WP"
            tb_TextBox3.Text = "S355J0W, S355J2W,(t.ex.COR-TEN B)"
            tb_TextBox12.Text = "14.01"
            tb_TextBox13.Text = "14.01"
            tb_TextBox14.Text = "14.01"
            tb_TextBox23.Text = "15.17"
            tb_TextBox24.Text = "15.17"
            tb_TextBox25.Text = "15.17"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 4 Then

            tb_TextBox1.Text = "S460Q, S460QL"
            tb_TextBox2.Text = "S500Q, S500QL"
            tb_TextBox3.Text = "S550Q, S550QL"
            tb_TextBox4.Text = "S620Q, S620QL"
            tb_TextBox5.Text = "S690Q, S690QL( t.ex WELDOX700 D och E)"
            tb_TextBox6.Text = "S890Q, S890QL( t.ex WELDOX900 D och E)"
            ' Six first-column rows, but only the second and third columns are written
            ' (tb_TextBox12 to 17 and 23 to 28).
            tb_TextBox12.Text = "14.02"
            tb_TextBox13.Text = "14.02"
            tb_TextBox14.Text = "14.03"
            tb_TextBox15.Text = "14.03"
            tb_TextBox16.Text = "14.03"
            tb_TextBox17.Text = "Coreweld 89"
            tb_TextBox23.Text = "15.17"
            tb_TextBox24.Text = "15.11"
            tb_TextBox25.Text = "Dual Shield"
            tb_TextBox26.Text = "Dual Shield 62"
            tb_TextBox27.Text = "15.09"
            tb_TextBox28.Text = "xxxxx"


        ElseIf cmb_Combo_grundmat1.SelectedIndex = 5 Then

            tb_TextBox1.Text = "Weldox 900 / Optim 900 QC"
            tb_TextBox2.Text = "Weldox 960 / Optim 960 QC"
            tb_TextBox3.Text = "Weldox 1100 / Optim 1100 QC"
            ' The asterisks on tb_TextBox13 and 14 refer to this note in row 4 of the first
            ' column.
            tb_TextBox4.Text = "*) Undermatchande tillsatsmaterial"
            tb_TextBox12.Text = "Coreweld 89"
            tb_TextBox13.Text = "Coreweld 89*"
            tb_TextBox14.Text = "Coreweld 89*"
            tb_TextBox23.Text = "xxxx"
            tb_TextBox24.Text = "xxxx"
            tb_TextBox25.Text = "xxxx"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 6 Then

            tb_TextBox1.Text = "P235GH....P355GH"
            tb_TextBox2.Text = "16Mo3"
            tb_TextBox3.Text = "13CrMo4-5"
            tb_TextBox4.Text = "10CrMo9-10"
            tb_TextBox5.Text = "X10CrMoVNb9-1"
            ' Five first-column rows, but the second column gets only rows 1 and 2 and the third
            ' column rows 1 to 4, so the other boxes stay empty after the clear.
            tb_TextBox12.Text = "14.11, 14.13"
            tb_TextBox13.Text = "14.02"
            tb_TextBox23.Text = "15.14"
            tb_TextBox24.Text = "Dual Shield MoL"
            tb_TextBox25.Text = "Dual Shield CrMo1"
            tb_TextBox26.Text = "Dual Shield CrMo2"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 7 Then

            tb_TextBox1.Text = "Olegerat Tillsatsmaterial"
            tb_TextBox2.Text = "Vid matching av hårdhet,täcksträngar "
            tb_TextBox3.Text = "För matchande hållfasthet låglegerat tillsats."
            tb_TextBox12.Text = "14.11,14.13"
            tb_TextBox13.Text = "xxxxx"
            tb_TextBox14.Text = "14.03"
            tb_TextBox23.Text = "15.14"
            tb_TextBox24.Text = "15.50"
            tb_TextBox25.Text = "15.09"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 8 Then

            tb_TextBox1.Text = "1.4404(304L),1.4307(304L),1.4301 (304)"
            tb_TextBox2.Text = "1.4541(321),1.4550(347)"
            tb_TextBox3.Text = "1.4404 & 1.4432(316L),1.4401 & 1.4436 (316)"
            tb_TextBox12.Text = "15.30"
            tb_TextBox13.Text = "15.30"
            tb_TextBox14.Text = "15.31"
            tb_TextBox23.Text = "308L,308L X-tra"
            tb_TextBox24.Text = "308L,308L X-tra"
            tb_TextBox25.Text = "316L,316L X-tra"


        ElseIf cmb_Combo_grundmat1.SelectedIndex = 9 Then

            tb_TextBox1.Text = "1.4438(317L)"
            tb_TextBox2.Text = "1.4539 (t.ex.904L)"
            tb_TextBox3.Text = "1.4547 (t.ex.254SMO)"
            tb_TextBox4.Text = "1.4652 (t.ex.654SMO)"
            ' Four first-column rows are filled, but only row 1 of the second and third columns
            ' gets a value, so rows 2 to 4 there stay empty.
            tb_TextBox12.Text = "xxxxx"
            tb_TextBox23.Text = "xxxxx"
           
        ElseIf cmb_Combo_grundmat1.SelectedIndex = 10 Then

            tb_TextBox1.Text = "1.4162 (t.ex. Outokumpu LDX2101)"
            tb_TextBox2.Text = "1.4462 (t.ex. Avesta 2205)"
            tb_TextBox3.Text = "1.4410 (t.ex. SAF 2507)"
            tb_TextBox12.Text = "15.37"
            tb_TextBox13.Text = "15.37"
            tb_TextBox23.Text = "14.27"
            tb_TextBox24.Text = "14.27"
            tb_TextBox25.Text = "14.28"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 11 Then

            tb_TextBox1.Text = "1050A (AL99,5),1070A (AL99,7),1200 (AL99,0)"
            tb_TextBox2.Text = "4045 (ALSi10)"
            tb_TextBox3.Text = "5019 (ALMg5),5086 (ALMg4),5454 (ALMg2,5)"
            tb_TextBox4.Text = "5083 (ALMg4,5Mn0,7"
            tb_TextBox5.Text = "6060 (ALMgSi),6061 (ALMg1SiCu),6063 (AlMg0,7Si)"
            tb_TextBox6.Text = "6082 (ALSi1MgMn)"
            tb_TextBox7.Text = "7021 (ALZn5,5Mg1,5Si),7029 (ALZn4,4Mg1Si)"
            ' As with index 9, only row 1 of the second and third columns is written, although
            ' seven first-column rows are shown.
            tb_TextBox12.Text = "xxxxx"
            tb_TextBox23.Text = "xxxxx"
           
        ElseIf cmb_Combo_grundmat1.SelectedIndex = 12 Then

            tb_TextBox1.Text = "Olika sorter"

            tb_TextBox12.Text = "xxxxx"
            tb_TextBox23.Text = "Nicore 55"
           

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 13 Then

            tb_TextBox1.Text = "Applikation vid temperatur under 300°C och utan "
            tb_TextBox2.Text = "avspänningsglödgning"
            tb_TextBox3.Text = "Applikationer vid temperatur över 300°C eller "
            tb_TextBox4.Text = "avspänningsglödgning"
            ' Uses the same split-description layout as in the other handler: the values are in
            ' row 2 of the second and third columns, and rows 1, 3 and 4 get the string of x
            ' characters.
            tb_TextBox12.Text = "xxxxx"
            tb_TextBox13.Text = "15.34"
            tb_TextBox14.Text = "xxxxx"
            tb_TextBox15.Text = "xxxxx"
            tb_TextBox23.Text = "xxxxx"
            tb_TextBox24.Text = "309L, 309L X-tra"
            tb_TextBox25.Text = "xxxxx"
            tb_TextBox26.Text = "xxxxx"
         

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 14 Then

            tb_TextBox1.Text = "Svårsvetsade stål & stål med okänd analys"
            tb_TextBox2.Text = "Härdningsbenägna stål"
            ' Rows 1 and 2 of the second column and row 2 of the third column get dashes; only
            ' tb_TextBox23 holds a named entry.
            tb_TextBox12.Text = "-----"
            tb_TextBox13.Text = "-----"
            tb_TextBox23.Text = "OK Tubrodur 14.71"
            tb_TextBox24.Text = "-----"
          
        End If
    End Sub

    ''' <summary>
    ''' Runs on every index change of cmb_Combob_grundmat2, including changes made in code and a
    ''' reset to -1, rather than waiting for a button click like the TabPage1 handlers. The two
    ''' buttons become visible whatever the index, even for -1.
    ''' </summary>
    Private Sub cmb_Combob_grundmat2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Combob_grundmat2.SelectedIndexChanged
        btb2_Button_mma.Visible = True
        btb3_Button_rörtråd.Visible = True

        ' Indexes 0 to 11 each set Label160. For any other index, such as -1, no branch runs and
        ' the label keeps the text from the previous selection.
        If (cmb_Combob_grundmat2.SelectedIndex = 0) Then
            Label160.Text = "Sträckgräns: 235-275-N/mm²: Exempel på stål S235 JR, NVA, A106 GrB, A333 Gr6, S275, St35.8, P235GH, S275J0, S275JR."
       
        ElseIf cmb_Combob_grundmat2.SelectedIndex = 1 Then
            Label160.Text = "Sträckgräns: 235-355-N/mm²:Exempel på stål S235J0W, S355J2WP, P355J2G2W, COR-TEN."
                   
        ElseIf cmb_Combob_grundmat2.SelectedIndex = 2 Then
            ' This text has two lines joined by vbCrLf, so the note after the break only shows if
            ' Label160 has room for a second line.
            Label160.Text = "Sträckgräns: 355-N/mm²:Exempel på stål S355J2, S355 N, P355NL1, NVE36, X52, L360, S355MCD, S355ML, S355G10+N" & vbCrLf & "OBS:Vid svetsning med rutila elektroder metod 111 max. t15 mm"
         
        ElseIf cmb_Combob_grundmat2.SelectedIndex = 3 Then
            Label160.Text = "Sträckgräns: 420-N/mm² :  Exempel på stål S420N, S460ML, S420ML2, S420MCD, S460G2+M, X60, L450, NVE420, NVF420 "

        ElseIf (cmb_Combob_grundmat2.SelectedIndex = 4) Then
            Label160.Text = "Sträckgräns: 460-N/mm² :  Exempel på stål S460M, S460ML, S420MCD, S460ML2, S460MCD, S460G2+M, X65, L450,NVE460, NVF460. "
         

        ElseIf (cmb_Combob_grundmat2.SelectedIndex = 5) Then
            Label160.Text = "Sträckgräns: 500-N/mm² :  Exempel på stål S500QL, S500QL1, P500QL1, P50QL2, S500G2+M"
          
        ElseIf (cmb_Combob_grundmat2.SelectedIndex = 6) Then
            Label160.Text = "Sträckgräns: 690-N/mm² :  Exempel på stål S690Q, S690QL, S690QL1, NVE690"
          
        ElseIf (cmb_Combob_grundmat2.SelectedIndex = 7) Then
            Label160.Text = "Austenitiska rostfra stål :  Exempel på stål 1.4301, 1.4307, 1.4311, 304, 304L, 304LN"
         
        ElseIf (cmb_Combob_grundmat2.SelectedIndex = 8) Then
            Label160.Text = "Austenit-ferritiska stål : ( Duplex Stål ) : 1.4162, 1.4362, 1.4462, S32101, S32304, S32205."
          
        ElseIf (cmb_Combob_grundmat2.SelectedIndex = 9) Then
            Label160.Text = "Ferritiska rostfria stål : Exempel på stål 1.4016, 1.4003, 430, 409."
         
        ElseIf (cmb_Combob_grundmat2.SelectedIndex = 10) Then
            Label160.Text = "Nickellegeringar : Exempel 2.4816, 1.4876, N06600, N08800, 2.4856, N06625."
        
        ElseIf (cmb_Combob_grundmat2.SelectedIndex = 11) Then
            ' Index 11 is the last one handled. A combo with more items would leave the label
            ' unchanged for them.
            Label160.Text = "Kombinationer : Rostfritt mot olegerat och låglegerat stål."

        End If

        ' The clear runs after the label is set and only touches TextBoxes directly on TabPage2,
        ' so Label160 keeps its new text wherever it sits. Because the tab switch is inside the
        ' loop, TabPage2 is selected only when it holds at least one control.
        For Each ctrl As Control In TabPage2.Controls
            If TypeOf ctrl Is TextBox Then ctrl.Text = Nothing
            TabControl1.SelectedTab = TabPage2
        Next

    End Sub
End Class
