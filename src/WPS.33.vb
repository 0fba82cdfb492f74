' Rearranges the form's groups, grids and buttons and resets entry fields when the user clicks the
' tab control or the Förslag_tillsats button. It also copies a label's text into the
' Sök_material_nr search field when that label is double-clicked. TabControl1_Click picks one of
' two layouts from the selected tab index. Indexes 0 and 1 show Grp_tillsats with the
' Btn*_Tillsats buttons, and indexes 2 to 8 show Grp_EN_grundmat with the Btn*_hämta_en_grundmat
' buttons. Förslag_tillsats_Click applies the Grp_tillsats layout whatever tab is selected, and
' also hides the ASME, standard and comparison groups. Every label handler writes into
' Sök_material_nr, which the two layout handlers reset to Clear, so a value picked from a label
' lasts only until the next reset.
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every click on the tab control and reads SelectedIndex at that moment, so clicking
    ''' the tab that is already selected repeats the same reset and layout. Each branch assigns
    ''' absolute sizes and locations, so the visible groups look the same whichever tab was shown
    ''' before.
    ''' </summary>
    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        ' Rensar texten varje gång Parent tabcontrollen har bytts byts, eller ut efter behov, 
        'viktigt !
        Dim Text_Box_Clear As Control
        ' Controls holds only the direct children of TabPage1, so text boxes nested inside panels
        ' or group boxes on that page are not cleared. The four label and search-field resets sit
        ' inside the TextBox test. They run once per text box found and not at all if TabPage1 has
        ' no direct TextBox child.
        For Each Text_Box_Clear In TabPage1.Controls
            If TypeOf (Text_Box_Clear) Is TextBox Then
                Text_Box_Clear.Text = ""
                Label_ESAB_10.Text = Clear
                Label_ESAB_11.Text = Clear
                Label_ESAB_12.Text = Clear
                Sök_material_nr.Text = Clear

            End If
        Next
        ' Only indexes 0 to 8 change the layout. Any other index, including -1 when no tab is
        ' selected, leaves groups and buttons as they were after the TabPage1 clearing above.
        If TabControl1.SelectedIndex = 0 Then
            Grp_EN_grundmat.Visible = False
            Grp_Förslag_tillsats.Visible = True
            Grp_tillsats.Visible = True
            'Layout
            Grp_tillsats.Location = New Point(995, 50)
            Grp_tillsats.Height = 440
            Grp_tillsats.Width = 750
            TillsatsmaterialDataGridView.Width = 725
            TillsatsmaterialDataGridView.Height = 320
            Grp_Förslag_tillsats.Location = New Point(995, 500)
            Grp_Förslag_tillsats.Height = 455
            Grp_Förslag_tillsats.Width = 750
            ' Index 0 and index 1 use a 730 × 420 tab control. The base-material tabs shrink it to
            ' 640 × 365, so this branch must restore the larger size when the user comes back.
            TabControl1.Height = 420
            TabControl1.Width = 730
            TabControl1.Location = New Point(5, 20)

            ' Makes the two button sets mutually exclusive: the EN fetch buttons are hidden and
            ' the three Tillsats buttons are shown in GreenYellow. The base-material branches do
            ' the reverse.
            Btn1_hämta_en_grundmat.Visible = False
            Btn2_hämta_en_grundmat.Visible = False
            Btn3_hämta_en_grundmat.Visible = False
            Btn1_Tillsats.Visible = True
            Btn2_Tillsats.Visible = True
            Btn3_Tillsats.Visible = True
            Btn1_Tillsats.BackColor = Color.GreenYellow
            Btn2_Tillsats.BackColor = Color.GreenYellow
            Btn3_Tillsats.BackColor = Color.GreenYellow


        ElseIf TabControl1.SelectedIndex = 1 Then
            'tillsats 1 och 2
            Dim Text_Box_Clear2 As Control
            ' Index 1 also clears the direct TextBox children of TabPage2. As with TabPage1, the
            ' Label_Elga resets run only when at least one such text box exists.
            For Each Text_Box_Clear2 In TabPage2.Controls
                If TypeOf (Text_Box_Clear2) Is TextBox Then
                    Text_Box_Clear2.Text = ""
                    Label_Elga_10.Text = Clear
                    Label_Elga_11.Text = Clear
                    Label_Elga_12.Text = Clear
                End If
            Next
            ' Same positions and sizes as the index 0 branch. A layout change to one of these two
            ' branches has to be copied to the other, or switching between tabs 0 and 1 would make
            ' the form jump.
            Grp_tillsats.Visible = True
            Grp_EN_grundmat.Visible = False
            Grp_Förslag_tillsats.Visible = True
            Grp_tillsats.Location = New Point(995, 50)
            Grp_tillsats.Width = 750
            Grp_tillsats.Height = 440
            TillsatsmaterialDataGridView.Width = 725
            TillsatsmaterialDataGridView.Height = 320
            Grp_Förslag_tillsats.Location = New Point(995, 500)
            Grp_Förslag_tillsats.Height = 455
            Grp_Förslag_tillsats.Width = 750
            TabControl1.Location = New Point(5, 20)
            TabControl1.Height = 420
            TabControl1.Width = 730

            Btn1_hämta_en_grundmat.Visible = False
            Btn2_hämta_en_grundmat.Visible = False
            Btn3_hämta_en_grundmat.Visible = False
            Btn1_Tillsats.Visible = True
            Btn2_Tillsats.Visible = True
            Btn3_Tillsats.Visible = True
            Btn1_Tillsats.BackColor = Color.GreenYellow
            Btn2_Tillsats.BackColor = Color.GreenYellow
            Btn3_Tillsats.BackColor = Color.GreenYellow
            'grundmat 1 och 2
        ElseIf TabControl1.SelectedIndex = 2 Then

            ' Index 2 starts the base-material layout: Grp_tillsats is hidden and
            ' Grp_Förslag_tillsats shrinks from 750 × 455 to 650 × 400 while keeping its position
            ' at (995, 500).
            Grp_tillsats.Visible = False
            Grp_EN_grundmat.Visible = True
            Grp_Förslag_tillsats.Width = 650
            Grp_Förslag_tillsats.Height = 400
            ' The tab control becomes 640 × 365, narrower and shorter than the 730 × 420 used on
            ' tabs 0 and 1.
            TabControl1.Location = New Point(5, 20)
            TabControl1.Height = 365
            TabControl1.Width = 640
            Grp_Förslag_tillsats.Location = New Point(995, 500)
            Btn1_hämta_en_grundmat.Visible = True
            Btn2_hämta_en_grundmat.Visible = True
            Btn3_hämta_en_grundmat.Visible = True
            Btn1_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn2_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn3_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn1_Tillsats.Visible = False
            Btn2_Tillsats.Visible = False
            Btn3_Tillsats.Visible = False
            'Layout
            Grp_EN_grundmat.Visible = True
            ' Grp_EN_grundmat takes the same slot at (995, 50) that Grp_tillsats uses, which is
            ' why the two groups are never visible together. The grid is 600 + 45 = 645 wide
            ' inside the 660-wide group, a 15-pixel margin.
            Grp_EN_grundmat.Location = New Point(995, 50)
            Grp_EN_grundmat.Width = 660
            Grp_EN_grundmat.Height = 440
            ' The grid starts 143 pixels down and is 290 high, so its bottom edge is at 433,
            ' inside the group's 440 height.
            EN_grundmaterialDataGridView.Location = New Point(7, 143)
            EN_grundmaterialDataGridView.Width = 600 + 45
            EN_grundmaterialDataGridView.Height = 290

            ' Label214 is emptied with a literal "", while Label158 and Label160 take the Clear
            ' value. Both combo boxes get the prompt text back, so the user has to choose base
            ' materials again after every tab change.
            Label214.Text = ""
            Label158.Text = Clear
            Label160.Text = Clear
            cmb_Combo_grundmat1.Text = "Välj först grundmaterial här"
            cmb_Combob_grundmat2.Text = "Välj först grundmaterial här"
            'grundmat 3
        ElseIf TabControl1.SelectedIndex = 3 Then
            ' Indexes 3, 4, 5 and 7 repeat the index 2 layout value for value. Indexes 6 and 8 are
            ' the only base-material tabs with different numbers.
            Grp_tillsats.Visible = False
            Grp_EN_grundmat.Visible = True
            Grp_Förslag_tillsats.Width = 650
            Grp_Förslag_tillsats.Height = 400

            TabControl1.Location = New Point(5, 20)
            TabControl1.Height = 365
            TabControl1.Width = 640
            Grp_Förslag_tillsats.Location = New Point(995, 500)

            Btn1_hämta_en_grundmat.Visible = True
            Btn2_hämta_en_grundmat.Visible = True
            Btn3_hämta_en_grundmat.Visible = True
            Btn1_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn2_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn3_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn1_Tillsats.Visible = False
            Btn2_Tillsats.Visible = False
            Btn3_Tillsats.Visible = False
            'Layout
            Grp_EN_grundmat.Visible = True
            Grp_EN_grundmat.Location = New Point(995, 50)
            Grp_EN_grundmat.Width = 660
            Grp_EN_grundmat.Height = 440
            EN_grundmaterialDataGridView.Location = New Point(7, 143)
            EN_grundmaterialDataGridView.Width = 600 + 45
            EN_grundmaterialDataGridView.Height = 290

            Label214.Text = ""
            Label158.Text = Clear
            Label160.Text = Clear
            cmb_Combo_grundmat1.Text = "Välj först grundmaterial här"
            cmb_Combob_grundmat2.Text = "Välj först grundmaterial här"
            'grundmat 4
        ElseIf TabControl1.SelectedIndex = 4 Then
            Grp_tillsats.Visible = False
            Grp_EN_grundmat.Visible = True
            Grp_Förslag_tillsats.Width = 650
            Grp_Förslag_tillsats.Height = 400
            TabControl1.Location = New Point(5, 20)
            TabControl1.Height = 365
            TabControl1.Width = 640
            Grp_Förslag_tillsats.Location = New Point(995, 500)

            Btn1_hämta_en_grundmat.Visible = True
            Btn2_hämta_en_grundmat.Visible = True
            Btn3_hämta_en_grundmat.Visible = True
            Btn1_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn2_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn3_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn1_Tillsats.Visible = False
            Btn2_Tillsats.Visible = False
            Btn3_Tillsats.Visible = False
            'Layout
            Grp_EN_grundmat.Visible = True
            Grp_EN_grundmat.Location = New Point(995, 50)
            Grp_EN_grundmat.Width = 660
            Grp_EN_grundmat.Height = 440
            EN_grundmaterialDataGridView.Location = New Point(7, 143)
            EN_grundmaterialDataGridView.Width = 600 + 45
            EN_grundmaterialDataGridView.Height = 290

            Label214.Text = ""
            Label158.Text = Clear
            Label160.Text = Clear
            cmb_Combo_grundmat1.Text = "Välj först grundmaterial här"
            cmb_Combob_grundmat2.Text = "Välj först grundmaterial här"
            'grundmat 5
        ElseIf TabControl1.SelectedIndex = 5 Then
            Grp_tillsats.Visible = False
            Grp_EN_grundmat.Visible = True
            Grp_Förslag_tillsats.Width = 650
            Grp_Förslag_tillsats.Height = 400
            TabControl1.Location = New Point(5, 20)
            TabControl1.Height = 365
            TabControl1.Width = 640
            Grp_Förslag_tillsats.Location = New Point(995, 500)

            Btn1_hämta_en_grundmat.Visible = True
            Btn2_hämta_en_grundmat.Visible = True
            Btn3_hämta_en_grundmat.Visible = True
            Btn1_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn2_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn3_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn1_Tillsats.Visible = False
            Btn2_Tillsats.Visible = False
            Btn3_Tillsats.Visible = False
            'Layout
            Grp_EN_grundmat.Visible = True
            Grp_EN_grundmat.Location = New Point(995, 50)
            Grp_EN_grundmat.Width = 660
            Grp_EN_grundmat.Height = 440
            EN_grundmaterialDataGridView.Location = New Point(7, 143)
            EN_grundmaterialDataGridView.Width = 600 + 45
            EN_grundmaterialDataGridView.Height = 290

            Label214.Text = ""
            Label158.Text = Clear
            Label160.Text = Clear
            cmb_Combo_grundmat1.Text = "Välj först grundmaterial här"
            cmb_Combob_grundmat2.Text = "Välj först grundmaterial här"
            'grundmat 6
        ElseIf TabControl1.SelectedIndex = 6 Then
            ' Index 6 keeps the 650 width but uses the taller heights of the Tillsats layout: 455
            ' for Grp_Förslag_tillsats and 420 for the tab control, instead of 400 and 365.
            Grp_tillsats.Visible = False
            Grp_EN_grundmat.Visible = True
            Grp_Förslag_tillsats.Width = 650
            Grp_Förslag_tillsats.Height = 455
            TabControl1.Location = New Point(5, 20)
            TabControl1.Height = 420
            TabControl1.Width = 640
            Grp_Förslag_tillsats.Location = New Point(995, 500)

            Btn1_hämta_en_grundmat.Visible = True
            Btn2_hämta_en_grundmat.Visible = True
            Btn3_hämta_en_grundmat.Visible = True
            Btn1_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn2_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn3_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn1_Tillsats.Visible = False
            Btn2_Tillsats.Visible = False
            Btn3_Tillsats.Visible = False
            'Layout
            Grp_EN_grundmat.Visible = True
            Grp_EN_grundmat.Location = New Point(995, 50)
            Grp_EN_grundmat.Width = 660
            Grp_EN_grundmat.Height = 440
            EN_grundmaterialDataGridView.Location = New Point(7, 143)
            EN_grundmaterialDataGridView.Width = 600 + 45
            EN_grundmaterialDataGridView.Height = 290

            Label214.Text = ""
            Label158.Text = Clear
            Label160.Text = Clear
            cmb_Combo_grundmat1.Text = "Välj först grundmaterial här"
            cmb_Combob_grundmat2.Text = "Välj först grundmaterial här"
            'grundmat 7
        ElseIf TabControl1.SelectedIndex = 7 Then
            Grp_tillsats.Visible = False
            Grp_EN_grundmat.Visible = True
            Grp_Förslag_tillsats.Width = 650
            Grp_Förslag_tillsats.Height = 400
            TabControl1.Location = New Point(5, 20)
            TabControl1.Height = 365
            TabControl1.Width = 640
            Grp_Förslag_tillsats.Location = New Point(995, 500)

            Btn1_hämta_en_grundmat.Visible = True
            Btn2_hämta_en_grundmat.Visible = True
            Btn3_hämta_en_grundmat.Visible = True
            Btn1_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn2_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn3_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn1_Tillsats.Visible = False
            Btn2_Tillsats.Visible = False
            Btn3_Tillsats.Visible = False
            'Layout
            Grp_EN_grundmat.Visible = True
            Grp_EN_grundmat.Location = New Point(995, 50)
            Grp_EN_grundmat.Width = 660
            Grp_EN_grundmat.Height = 440
            EN_grundmaterialDataGridView.Location = New Point(7, 143)
            EN_grundmaterialDataGridView.Width = 600 + 45
            EN_grundmaterialDataGridView.Height = 290

            Label214.Text = ""
            Label158.Text = Clear
            Label160.Text = Clear
            cmb_Combo_grundmat1.Text = "Välj först grundmaterial här"
            cmb_Combob_grundmat2.Text = "Välj först grundmaterial här"
            'grundmat 8
        ElseIf TabControl1.SelectedIndex = 8 Then
            ' Index 8 is the widest base-material tab: Grp_Förslag_tillsats is 680 wide and the
            ' tab control is 670, against 650 and 640 on the other base-material tabs.
            Grp_tillsats.Visible = False
            Grp_EN_grundmat.Visible = True
            Grp_Förslag_tillsats.Width = 680
            Grp_Förslag_tillsats.Height = 400
            TabControl1.Location = New Point(5, 20)
            TabControl1.Height = 365
            TabControl1.Width = 670
            Grp_Förslag_tillsats.Location = New Point(995, 500)

            Btn1_hämta_en_grundmat.Visible = True
            Btn2_hämta_en_grundmat.Visible = True
            Btn3_hämta_en_grundmat.Visible = True
            Btn1_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn2_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn3_hämta_en_grundmat.BackColor = Color.GreenYellow
            Btn1_Tillsats.Visible = False
            Btn2_Tillsats.Visible = False
            Btn3_Tillsats.Visible = False
            'Layout
            Grp_EN_grundmat.Visible = True
            Grp_EN_grundmat.Location = New Point(995, 50)
            ' The group widens to 680 to hold the wider grid below.
            Grp_EN_grundmat.Width = 680
            Grp_EN_grundmat.Height = 440
            EN_grundmaterialDataGridView.Location = New Point(7, 143)
            ' 600 + 70 = 670 leaves a 10-pixel margin inside the 680-wide group, against 15 pixels
            ' on the other base-material tabs.
            EN_grundmaterialDataGridView.Width = 600 + 70
            EN_grundmaterialDataGridView.Height = 290

            Label214.Text = ""
            Label158.Text = Clear
            Label160.Text = Clear
            cmb_Combo_grundmat1.Text = "Välj först grundmaterial här"
            cmb_Combob_grundmat2.Text = "Välj först grundmaterial här"
        End If
    End Sub

    ''' <summary>
    ''' Shows the Grp_tillsats layout from any state, hiding every base-material group, both
    ''' families of fetch buttons and GroupBox1 to GroupBox3. Its resets do not depend on which tab
    ''' is selected.
    ''' </summary>
    Private Sub Förslag_tillsats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Förslag_tillsats.Click

        Grp_EN_grundmat.Visible = False
        Grp_materialstandard.Visible = False
        Grp_jämförelse_grundmat.Visible = False
        Grp_ASME_grundmat.Visible = False

        Grp_Förslag_tillsats.Visible = True

        ' The button disables itself, so further clicks raise no Click event while it stays
        ' disabled.
        Förslag_tillsats.Enabled = False

        Btn1_Tillsats.Visible = True
        Btn2_Tillsats.Visible = True
        Btn3_Tillsats.Visible = True
        Btn1_Tillsats.BackColor = Color.GreenYellow
        Btn2_Tillsats.BackColor = Color.GreenYellow
        Btn3_Tillsats.BackColor = Color.GreenYellow
        ' The ASME fetch buttons are hidden here as well. TabControl1_Click never changes their
        ' visibility, so after this handler they stay hidden through tab changes.
        Btn1_hämta_asme_grundmat.Visible = False
        Btn2_hämta_asme_grundmat.Visible = False
        Btn3_hämta_asme_grundmat.Visible = False

        Btn1_hämta_en_grundmat.Visible = False
        Btn2_hämta_en_grundmat.Visible = False
        Btn3_hämta_en_grundmat.Visible = False

        ' Same sizes as tab indexes 0 and 1. TabControl1.Location is not set here, so the tab
        ' control keeps its current position and only its size changes.
        Grp_tillsats.Location = New Point(995, 50)
        Grp_tillsats.Visible = True
        Grp_tillsats.Width = 750
        Grp_tillsats.Height = 440
        TillsatsmaterialDataGridView.Width = 725
        TillsatsmaterialDataGridView.Height = 320
        Grp_Förslag_tillsats.Location = New Point(995, 500)
        Grp_Förslag_tillsats.Height = 455
        Grp_Förslag_tillsats.Width = 750
        TabControl1.Height = 420
        TabControl1.Width = 730

        ' Label148 to Label151 and GroupBox1 to GroupBox3 are changed only by this handler among
        ' the code here. Tab clicks do not bring them back.
        Label148.Enabled = False
        Label149.Enabled = False
        Label150.Enabled = False
        Label151.Enabled = False
        GroupBox1.Visible = False
        GroupBox2.Visible = False
        GroupBox3.Visible = False

        ' Unlike TabControl1_Click, these resets run unconditionally and do not depend on any text
        ' box being present.
        Sök_material_nr.Text = Clear
        Label158.Text = Clear
        Label160.Text = Clear

        ' Restores the same prompt text that the base-material tab branches write, so both combo
        ' boxes start from the prompt after this click.
        cmb_Combo_grundmat1.Text = "Välj först grundmaterial här"
        cmb_Combob_grundmat2.Text = "Välj först grundmaterial här"


    End Sub

    ''' <summary>
    ''' The Handles clause decides the wiring: despite the TabPage3 in the method name, this runs on
    ''' a double-click of TabPage2_Lab31.
    ''' </summary>
    Private Sub TabPage3_Lab31_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2_Lab31.DoubleClick
        ' The field is set twice in a row. Any TextChanged handler on Sök_material_nr therefore
        ' fires first with the Clear value and then with the label text, unless the two values are
        ' equal.
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage2_Lab31.Text
    End Sub

    Private Sub TabPage3_Lab32_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3_Lab32.DoubleClick
        ' Same pattern for TabPage3_Lab32: the label's caption becomes the search text, replacing
        ' whatever the user typed.
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage3_Lab32.Text
    End Sub

    Private Sub TabPage3_Lab33_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3_Lab33.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage3_Lab33.Text
    End Sub

    Private Sub TabPage3_Lab34_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3_Lab34.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage3_Lab34.Text
    End Sub

    Private Sub TabPage3_Lab35_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3_Lab35.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage3_Lab35.Text
    End Sub

    ''' <summary>
    ''' This handler is attached to Click, not DoubleClick, so a single click on TabPage3_Lab36
    ''' already fills the search field.
    ''' </summary>
    Private Sub TabPage3_Lab36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3_Lab36.Click
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage3_Lab36.Text
    End Sub

    ''' <summary>
    ''' The remaining TabPage3 labels, Lab37 to Lab40, follow the double-click pattern and copy
    ''' their own caption.
    ''' </summary>
    Private Sub TabPage3_Lab37_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3_Lab37.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage3_Lab37.Text
    End Sub

    Private Sub TabPage3_Lab38_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3_Lab38.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage3_Lab38.Text
    End Sub

    Private Sub TabPage3_Lab39_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3_Lab39.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage3_Lab39.Text
    End Sub

    Private Sub TabPage3_Lab40_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3_Lab40.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage3_Lab40.Text
    End Sub

    ''' <summary>
    ''' The TabPage4 labels, Label213 to Label220, each copy their own caption into the search field
    ''' on double-click. The text is taken at the moment of the click, so any runtime change to a
    ''' label's caption is what gets copied.
    ''' </summary>
    Private Sub TabPage4_Label213_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4_Label213.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage4_Label213.Text
    End Sub

    Private Sub TabPage4_Label214_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4_Label214.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage4_Label214.Text
    End Sub

    Private Sub TabPage4_Label215_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4_Label215.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage4_Label215.Text
    End Sub

    Private Sub TabPage4_Label216_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4_Label216.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage4_Label216.Text
    End Sub

    Private Sub TabPage4_Label217_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4_Label217.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage4_Label217.Text
    End Sub

    Private Sub TabPage4_Label218_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4_Label218.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage4_Label218.Text
    End Sub

    Private Sub TabPage4_Label219_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4_Label219.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage4_Label219.Text
    End Sub

    Private Sub TabPage4_Label220_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4_Label220.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage4_Label220.Text
    End Sub

    ''' <summary>
    ''' The TabPage5 handlers run from Label281 down to Label274. Each reads only its own label, so
    ''' the order they are listed in has no effect.
    ''' </summary>
    Private Sub TabPage5_Label281_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5_Label281.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage5_Label281.Text
    End Sub

    ''' <summary>
    ''' The control name here starts with a lowercase "Tabpage5". VB is case-insensitive, so the
    ''' Handles clause still matches the control named Tabpage5_Label280.
    ''' </summary>
    Private Sub Tabpage5_Label280_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabpage5_Label280.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = Tabpage5_Label280.Text
    End Sub

    Private Sub TabPage5_Label279_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5_Label279.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage5_Label279.Text
    End Sub

    Private Sub TabPage5_Label278_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5_Label278.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage5_Label278.Text
    End Sub

    Private Sub TabPage5_Label277_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5_Label277.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage5_Label277.Text
    End Sub

    Private Sub TabPage5_Label276_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5_Label276.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage5_Label276.Text
    End Sub

    Private Sub TabPage5_Label275_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5_Label275.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage5_Label275.Text
    End Sub

    Private Sub TabPage5_Label274_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5_Label274.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage5_Label274.Text
    End Sub

    ''' <summary>
    ''' The TabPage6 labels, Label350 down to Label344, use the same clear-then-copy pattern.
    ''' </summary>
    Private Sub TabPage6_Label350_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6_Label350.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage6_Label350.Text
    End Sub

    Private Sub TabPage6_Label349_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6_Label349.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage6_Label349.Text
    End Sub

    Private Sub TabPage6_Label348_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6_Label348.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage6_Label348.Text
    End Sub

    Private Sub TabPage6_Label347_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6_Label347.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage6_Label347.Text
    End Sub

    Private Sub TabPage6_Label346_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6_Label346.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage6_Label346.Text
    End Sub

    Private Sub TabPage6_Label345_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6_Label345.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage6_Label345.Text
    End Sub

    Private Sub TabPage6_Label344_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6_Label344.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage6_Label344.Text
    End Sub

    ''' <summary>
    ''' TabPage7_Laben17 is the only TabPage7 label wired here. A double-click on it fills the
    ''' search field the same way as the labels on the other pages.
    ''' </summary>
    Private Sub TabPage7_Laben17_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben17.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben17.Text
    End Sub

End Class
