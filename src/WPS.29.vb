' Drives the material and filler-metal selection panels of the WPS form. It filters three bound
' material lists as the user types, opens and closes their panels at a fixed spot on the form, and
' copies the values in the detail text boxes into one of three comparison slots. Opening a panel
' hides the other panels and swaps which set of fetch buttons is visible, so only one source feeds
' the slots at a time; closing a panel re-enables Labels 148 to 151. The save buttons push grid
' edits through the binding source into the shared dataset table and write that table back with
' its table adapter. Choosing a base-material group in the combo box clears the first tab's text
' boxes and shows example grades for that group.
Imports System.Data.OleDb
Imports SelriLia.Service
Imports System.IO
Partial Public Class WPS
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each keystroke refilters the list. TrimStart drops leading spaces, so "  1.43" filters like
    ''' "1.43", and a box holding only spaces counts as empty. Trailing spaces are kept and become
    ''' part of the prefix.
    ''' </summary>
    Private Sub Sök_material_nr_TextChanged(sender As Object, e As EventArgs) Handles Sök_material_nr.TextChanged
        Dim _SökMaterial_nr As String = CType(sender, TextBox).Text.TrimStart

        If _SökMaterial_nr <> String.Empty Then
            ' Setting Filter replaces the EN source's previous filter, so the material number,
            ' designation and group searches never combine and only the box typed in last applies.
            ' EscapeLike keeps a typed quote or wildcard literal. The trailing % makes this a prefix
            ' match, so "1.43" shows 1.4301 and 1.4307. An emptied box shows every row again.
            EN_grundmaterialBindingSource.Filter = "Material_nr Like'" & EscapeLike(_SökMaterial_nr) & "%'"
        Else
            EN_grundmaterialBindingSource.RemoveFilter()
        End If

    End Sub

    ''' <summary>
    ''' Applies the same prefix filter to the designation column of the EN source. It overwrites the
    ''' Filter set from the material number box, so typing here discards that box's narrowing even
    ''' though its text stays visible.
    ''' </summary>
    Private Sub Sök_material_betecning_TextChanged(sender As Object, e As EventArgs) Handles Sök_material_beteckning.TextChanged
        Dim _SökBeteckning As String = CType(sender, TextBox).Text.TrimStart

        If _SökBeteckning <> String.Empty Then
            EN_grundmaterialBindingSource.Filter = "Beteckning Like'" & EscapeLike(_SökBeteckning) & "%'"
        Else
            ' Clearing this box removes any filter on the EN source, including one set from the
            ' material number or group box.
            EN_grundmaterialBindingSource.RemoveFilter()
        End If

    End Sub

    ''' <summary>
    ''' Group search on the EN source, following the same replace-not-combine rule as the two boxes
    ''' above.
    ''' </summary>
    Private Sub Sök_material_grupp_TextChanged(sender As Object, e As EventArgs) Handles Sök_material_grupp.TextChanged
        Dim _SökGrupp As String = CType(sender, TextBox).Text.TrimStart

        If _SökGrupp <> String.Empty Then
            EN_grundmaterialBindingSource.Filter = "Grupp Like'" & EscapeLike(_SökGrupp) & "%'"
        Else
            EN_grundmaterialBindingSource.RemoveFilter()
        End If

    End Sub

    ''' <summary>
    ''' The three ASME boxes share ASME_grundmaterialBindingSource, so, as with the EN searches,
    ''' only the last edited box filters. The EN and filler sources are untouched.
    ''' </summary>
    Private Sub tbt_Sök_Uns_TextChanged(sender As Object, e As EventArgs) Handles tbt_Sök_Uns.TextChanged
        Dim _Uns As String = CType(sender, TextBox).Text.TrimStart
        If _Uns <> String.Empty Then
            ASME_grundmaterialBindingSource.Filter = "Uns_number Like'" & EscapeLike(_Uns) & "%'"
        Else
            ASME_grundmaterialBindingSource.RemoveFilter()
        End If

    End Sub

    Private Sub tbt_Sök_composition_TextChanged(sender As Object, e As EventArgs) Handles tbt_Sök_composition.TextChanged
        Dim _Composition As String = CType(sender, TextBox).Text.TrimStart
        If _Composition <> String.Empty Then
            ASME_grundmaterialBindingSource.Filter = "Nominal_composition Like'" & EscapeLike(_Composition) & "%'"
        Else
            ASME_grundmaterialBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub tbt_Sök_EN_TextChanged(sender As Object, e As EventArgs) Handles tbt_Sök_EN.TextChanged
        Dim _EN As String = CType(sender, TextBox).Text.TrimStart
        If _EN <> String.Empty Then
            ASME_grundmaterialBindingSource.Filter = "Grupp_EN Like'" & EscapeLike(_EN) & "%'"
        Else
            ASME_grundmaterialBindingSource.RemoveFilter()
        End If
    End Sub

    ''' <summary>
    ''' The filler-material list has its own source and its own three search boxes, so a filter here
    ''' leaves both base-material lists as they are.
    ''' </summary>
    Private Sub tbt_Sök_tillverkare_TextChanged(sender As Object, e As EventArgs) Handles tbt_Sök_tillverkare.TextChanged

        Dim _tillvarkare As String = CType(sender, TextBox).Text.TrimStart
        If _tillvarkare <> String.Empty Then
            TillsatsmaterialBindingSource.Filter = "Tillverkare Like'" & EscapeLike(_tillvarkare) & "%'"
        Else
            TillsatsmaterialBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub tbt_Sök_elektrod_beteckning_TextChanged(sender As Object, e As EventArgs) Handles tbt_Sök_elektrod_beteckning.TextChanged
        Dim _beteckning As String = CType(sender, TextBox).Text.TrimStart
        If _beteckning <> String.Empty Then
            TillsatsmaterialBindingSource.Filter = "Beteckning Like'" & EscapeLike(_beteckning) & "%'"
        Else
            TillsatsmaterialBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub tbt_Sök_grupp_TextChanged(sender As Object, e As EventArgs) Handles tbt_Sök_grupp.TextChanged
        Dim _grupp As String = CType(sender, TextBox).Text.TrimStart
        If _grupp <> String.Empty Then
            TillsatsmaterialBindingSource.Filter = "Grupp_typ Like'" & EscapeLike(_grupp) & "%'"
        Else
            TillsatsmaterialBindingSource.RemoveFilter()
        End If
    End Sub

    ''' <summary>
    ''' Hides the EN panel with its three fetch buttons and the comparison group, then re-enables
    ''' the labels that the ASME and filler openers disable.
    ''' </summary>
    Private Sub btn_Close_EN_Click(sender As Object, e As EventArgs) Handles btn_Close_EN.Click
        Btn1_hämta_en_grundmat.Visible = False
        Btn2_hämta_en_grundmat.Visible = False
        Btn3_hämta_en_grundmat.Visible = False
        Grp_jämförelse_grundmat.Visible = False
        Grp_EN_grundmat.Visible = False

        Label148.Enabled = True
        Label149.Enabled = True
        Label150.Enabled = True
        Label151.Enabled = True
        Sök_material_nr.Text = Clear
    End Sub

    ''' <summary>
    ''' Shows the EN list with the material-standard note below it. The comparison and
    ''' filler-suggestion groups are hidden so they cannot overlap the same area.
    ''' </summary>
    Private Sub btn_Material_std_Click(sender As Object, e As EventArgs) Handles btn_Material_std.Click

        Grp_Förslag_tillsats.Visible = False
        Grp_jämförelse_grundmat.Visible = False
        Grp_materialstandard.Visible = True
        ' X 995 lines up with the EN panel. The EN panel starts at Y 50 and is 700 high, so it
        ' ends at 750, and Y 755 places this group just under it with a 5 pixel gap.
        Grp_materialstandard.Location = New System.Drawing.Point(995, 755)
        Grp_materialstandard.Width = 670
        Grp_materialstandard.Height = 250
        Tbt_material_standard.Width = 650
        Tbt_material_standard.Height = 185

        Grp_EN_grundmat.Visible = True
        Grp_EN_grundmat.Location = New System.Drawing.Point(995, 50)
        Grp_EN_grundmat.Width = 670
        Grp_EN_grundmat.Height = 700
        EN_grundmaterialDataGridView.Location = New System.Drawing.Point(7, 143)

        EN_grundmaterialDataGridView.Width = 655
        EN_grundmaterialDataGridView.Height = 550

        ' The note is read from the file only while the box is empty, so text already in it, typed
        ' or loaded earlier, is not overwritten on reopen. The relative path resolves against the
        ' process working directory, and a missing file just leaves the box empty.
        If System.IO.File.Exists("./Tbt_Material_standard.txt") = True And Tbt_material_standard.Text.Length < 1 Then

            Tbt_material_standard.Clear()
            Tbt_material_standard.Text = My.Computer.FileSystem.ReadAllText("./Tbt_Material_standard.txt")

        End If

    End Sub

    ''' <summary>
    ''' Same layout as the material-standard view but 20 pixels narrower. The comparison grid takes
    ''' the place under the EN panel, and the standard note is hidden.
    ''' </summary>
    Private Sub btn_jämförelse_grundmat_Click(sender As Object, e As EventArgs) Handles btn_jämförelse_grundmat.Click
        Grp_Förslag_tillsats.Visible = False


        Grp_jämförelse_grundmat.Visible = True
        Grp_jämförelse_grundmat.Location = New System.Drawing.Point(995, 755)
        Grp_jämförelse_grundmat.Width = 650
        Grp_jämförelse_grundmat.Height = 300
        JämförelseDataGridView.Width = 540
        JämförelseDataGridView.Height = 240

        Grp_materialstandard.Visible = False

        'Centrera grupp och DataGridView
        Grp_EN_grundmat.Visible = True
        Grp_EN_grundmat.Location = New System.Drawing.Point(995, 50)
        Grp_EN_grundmat.Width = 650
        Grp_EN_grundmat.Height = 700
        EN_grundmaterialDataGridView.Location = New System.Drawing.Point(7, 143)

        EN_grundmaterialDataGridView.Width = 640
        EN_grundmaterialDataGridView.Height = 550


    End Sub

    ''' <summary>
    ''' Serves both the open button and btn_Till_asme_grundmaterial. It hides every other panel and
    ''' the EN and filler fetch buttons, so while it is open the three slots can only be filled from
    ''' the ASME list; the green-yellow fetch buttons mark the active source.
    ''' </summary>
    Private Sub btn_Open_Asme_grundmat_Click(sender As Object, e As EventArgs) Handles btn_Open_Asme_grundmat.Click, btn_Till_asme_grundmaterial.Click
        Grp_Förslag_tillsats.Visible = False
        Grp_EN_grundmat.Visible = False
        Grp_ASME_grundmat.Visible = True
        Grp_materialstandard.Visible = False
        Förslag_tillsats.Enabled = True
        Grp_jämförelse_grundmat.Visible = False
        Grp_tillsats.Visible = False
        Btn1_hämta_asme_grundmat.Visible = True
        Btn2_hämta_asme_grundmat.Visible = True
        Btn3_hämta_asme_grundmat.Visible = True
        Btn1_hämta_asme_grundmat.BackColor = Color.GreenYellow
        Btn2_hämta_asme_grundmat.BackColor = Color.GreenYellow
        Btn3_hämta_asme_grundmat.BackColor = Color.GreenYellow
        Btn1_hämta_en_grundmat.Visible = False
        Btn2_hämta_en_grundmat.Visible = False
        Btn3_hämta_en_grundmat.Visible = False
        Btn1_Tillsats.Visible = False
        Btn2_Tillsats.Visible = False
        Btn3_Tillsats.Visible = False

        Grp_ASME_grundmat.Location = New System.Drawing.Point(995, 50)
        Grp_ASME_grundmat.Width = 690
        Grp_ASME_grundmat.Height = 900
        ASME_grundmaterialDataGridView.Width = 670
        ASME_grundmaterialDataGridView.Height = 788
        ' Disabled while the ASME panel is open; btn_Close_Asme_Click turns them back on.
        Label148.Enabled = False
        Label149.Enabled = False
        Label150.Enabled = False
        Label151.Enabled = False
        GroupBox1.Visible = False
        GroupBox2.Visible = False
        GroupBox3.Visible = False
        Sök_material_nr.Text = Clear  'Töm sökfältet 

    End Sub


    Private Sub btn_Close_jämförelse_grund_mat_Click(sender As Object, e As EventArgs) Handles btn_Close_jämförelse_grund_mat.Click
        Grp_jämförelse_grundmat.Visible = False
    End Sub

    ''' <summary>
    ''' Filler counterpart of the ASME opener. It shows only the filler panel and its fetch buttons,
    ''' hides all base-material panels and fetch buttons, and disables the same four labels until
    ''' btn_Close_Grp_tillsatsClick re-enables them.
    ''' </summary>
    Private Sub btn_Open_tillsats_Click(sender As Object, e As EventArgs) Handles btn_Open_tillsats.Click
        Grp_materialstandard.Visible = False
        Grp_EN_grundmat.Visible = False
        Grp_jämförelse_grundmat.Visible = False
        Grp_ASME_grundmat.Visible = False
        Grp_Förslag_tillsats.Visible = False
        Förslag_tillsats.Enabled = True
        Btn1_Tillsats.Visible = True
        Btn2_Tillsats.Visible = True
        Btn3_Tillsats.Visible = True
        Btn1_Tillsats.BackColor = Color.GreenYellow
        Btn2_Tillsats.BackColor = Color.GreenYellow
        Btn3_Tillsats.BackColor = Color.GreenYellow
        Btn1_hämta_asme_grundmat.Visible = False
        Btn2_hämta_asme_grundmat.Visible = False
        Btn3_hämta_asme_grundmat.Visible = False
        Btn1_hämta_en_grundmat.Visible = False
        Btn2_hämta_en_grundmat.Visible = False
        Btn3_hämta_en_grundmat.Visible = False
        Grp_tillsats.Location = New System.Drawing.Point(995, 50)
        Grp_tillsats.Visible = True
        Grp_tillsats.Width = 750
        Grp_tillsats.Height = 900
        TillsatsmaterialDataGridView.Width = 725
        TillsatsmaterialDataGridView.Height = 770
        Label148.Enabled = False
        Label149.Enabled = False
        Label150.Enabled = False
        Label151.Enabled = False
        GroupBox1.Visible = False
        GroupBox2.Visible = False
        GroupBox3.Visible = False
        Sök_material_nr.Text = Clear  'Töm sökfältet 

    End Sub

    ''' <summary>
    ''' Hides the ASME panel and its fetch buttons and re-enables the labels, then shows GroupBox4.
    ''' The ASME search boxes keep their text, so the list is still filtered the next time it opens.
    ''' </summary>
    Private Sub btn_Close_Asme_Click(sender As Object, e As EventArgs) Handles btn_Close_Asme.Click

        Btn1_hämta_asme_grundmat.Visible = False
        Btn2_hämta_asme_grundmat.Visible = False
        Btn3_hämta_asme_grundmat.Visible = False
        Grp_ASME_grundmat.Visible = False
        Label148.Enabled = True
        Label149.Enabled = True
        Label150.Enabled = True
        Label151.Enabled = True
        GroupBox4.Visible = True
    End Sub

    ''' <summary>
    ''' Clearing the search boxes fires their TextChanged handlers. The box that held text then
    ''' finds it empty and removes the filter, so the filler list reopens unfiltered.
    ''' </summary>
    Private Sub btn_Close_Grp_tillsatsClick(sender As Object, e As EventArgs) Handles btn_Close_Grp_tillsats.Click
        Btn1_Tillsats.Visible = False
        Btn2_Tillsats.Visible = False
        Btn3_Tillsats.Visible = False
        tbt_Sök_tillverkare.Clear()
        tbt_Sök_elektrod_beteckning.Clear()
        tbt_Sök_grupp.Clear()
        Grp_tillsats.Visible = False

        Grp_Förslag_tillsats.Visible = False
        Förslag_tillsats.Enabled = True

        Label148.Enabled = True
        Label149.Enabled = True
        Label150.Enabled = True
        Label151.Enabled = True
    End Sub

    ''' <summary>
    ''' Fills comparison slot 1 (TextBox21 to TextBox25) from the EN detail boxes. ASME fetch button
    ''' 1 writes the same five boxes, so whichever button was pressed last wins. Slot 2 uses boxes
    ''' 29 to 33 and slot 3 uses 37 to 41.
    ''' </summary>
    Private Sub Btn1_hämta_en_grundmat_Click(sender As Object, e As EventArgs) Handles Btn1_hämta_en_grundmat.Click
        TextBox21.Text = Material_NrTextBox.Text
        TextBox22.Text = StandardTextBox.Text
        TextBox23.Text = BeteckningTextBox.Text
        TextBox24.Text = GruppTextBox.Text
        TextBox25.Text = LeveranstillståndTextBox.Text

    End Sub

    ''' <summary>
    ''' Slot 2 copy, in the same field order as slot 1: number, standard, designation, group,
    ''' delivery condition.
    ''' </summary>
    Private Sub Btn2_hämta_en_grundmat_Click(sender As Object, e As EventArgs) Handles Btn2_hämta_en_grundmat.Click
        TextBox29.Text = Material_NrTextBox.Text
        TextBox30.Text = StandardTextBox.Text
        TextBox31.Text = BeteckningTextBox.Text
        TextBox32.Text = GruppTextBox.Text
        TextBox33.Text = LeveranstillståndTextBox.Text


    End Sub

    Private Sub Btn3_hämta_en_grundmat_Click(sender As Object, e As EventArgs) Handles Btn3_hämta_en_grundmat.Click
        TextBox37.Text = Material_NrTextBox.Text
        TextBox38.Text = StandardTextBox.Text
        TextBox39.Text = BeteckningTextBox.Text
        TextBox40.Text = GruppTextBox.Text
        TextBox41.Text = LeveranstillståndTextBox.Text


    End Sub

    ''' <summary>
    ''' ASME values map onto the same slot positions: UNS number in the number box, type or grade in
    ''' the standard box, nominal composition in the designation box, and EN group in the group box.
    ''' </summary>
    Private Sub Btn1_hämta_asme_grundmat_Click(sender As Object, e As EventArgs) Handles Btn1_hämta_asme_grundmat.Click

        TextBox21.Text = Uns_numberTextBox.Text
        TextBox22.Text = Typ_or_gradeTextBox.Text
        TextBox23.Text = Nominal_compositionTextBox.Text
        TextBox24.Text = Grupp_ENTextBox.Text
        TextBox25.Text = LeveranstillståndTextBox1.Text
    End Sub

    Private Sub Btn2_hämta_asme_grundmat_Click(sender As Object, e As EventArgs) Handles Btn2_hämta_asme_grundmat.Click

        TextBox29.Text = Uns_numberTextBox.Text
        TextBox30.Text = Typ_or_gradeTextBox.Text
        TextBox31.Text = Nominal_compositionTextBox.Text
        TextBox32.Text = Grupp_ENTextBox.Text
        TextBox33.Text = LeveranstillståndTextBox1.Text
    End Sub

    Private Sub Btn3_hämta_asme_grundmat_Click(sender As Object, e As EventArgs) Handles Btn3_hämta_asme_grundmat.Click

        TextBox37.Text = Uns_numberTextBox.Text
        TextBox38.Text = Typ_or_gradeTextBox.Text
        TextBox39.Text = Nominal_compositionTextBox.Text
        TextBox40.Text = Grupp_ENTextBox.Text
        TextBox41.Text = LeveranstillståndTextBox1.Text
    End Sub

    ''' <summary>
    ''' The grid commits its open cell first, so the typed value reaches the row before the binding
    ''' source ends the row edit. Update then writes the table's added, changed and deleted rows to
    ''' the database. Any exception, including a database error, ends in the same failure message,
    ''' and the exception text is not shown.
    ''' </summary>
    Private Sub EN_grundmaterialBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles EN_grundmaterialBindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            ' Mono does not implement Validate; the grid commits the cell still being typed.
            Me.EN_grundmaterialDataGridView.EndEdit()
            Me.EN_grundmaterialBindingSource.EndEdit()
            Me.EN_grundmaterialTableAdapter.Update(Me._Databas_RENSALIXDataSet._EN_grundmaterial)
            MsgBox("Uppdatering OK")
        Catch ex As Exception
            MsgBox("Uppdateringen misslycades")
        End Try

    End Sub

    ''' <summary>
    ''' Same commit-then-update sequence for the comparison table.
    ''' </summary>
    Private Sub JämförelseBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles JämförelseBindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            ' Mono does not implement Validate; the grid commits the cell still being typed.
            Me.JämförelseDataGridView.EndEdit()
            Me.JämförelseBindingSource.EndEdit()
            Me.JämförelseTableAdapter.Update(Me._Databas_RENSALIXDataSet.Jämförelse)
            MsgBox("Uppdatering OK")
        Catch ex As Exception
            MsgBox("Uppdateringen misslyckades")
        End Try

    End Sub

    ''' <summary>
    ''' Saves only the ASME table. Each save button updates its own table, so unsaved edits in the
    ''' other grids are not written here.
    ''' </summary>
    Private Sub ASME_grundmaterialBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ASME_grundmaterialBindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            ' Mono does not implement Validate; the grid commits the cell still being typed.
            Me.ASME_grundmaterialDataGridView.EndEdit()
            Me.ASME_grundmaterialBindingSource.EndEdit()
            Me.ASME_grundmaterialTableAdapter.Update(Me._Databas_RENSALIXDataSet.ASME_grundmaterial)
            MsgBox("Uppdatering OK")
        Catch ex As Exception
            MsgBox("Uppdateringen misslyckades")
        End Try

    End Sub

    ''' <summary>
    ''' Same sequence for the filler-material table, which is written independently of the
    ''' base-material tables.
    ''' </summary>
    Private Sub TillsatsmaterialBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TillsatsmaterialBindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            ' Mono does not implement Validate; the grid commits the cell still being typed.
            Me.TillsatsmaterialDataGridView.EndEdit()
            Me.TillsatsmaterialBindingSource.EndEdit()
            Me.TillsatsmaterialTableAdapter.Update(Me._Databas_RENSALIXDataSet.Tillsatsmaterial)
            MsgBox("Uppdatering OK")
        Catch ex As Exception
            MsgBox("Uppdateringen misslyckades")
        End Try

    End Sub

    ''' <summary>
    ''' Handles both search buttons. Assigning the text raises Sök_material_nr's TextChanged, which
    ''' applies the prefix filter to the EN list, or removes it when EN_TextBox1 is empty or holds
    ''' only spaces.
    ''' </summary>
    Private Sub Sök_En_material_Click(sender As Object, e As EventArgs) Handles Sök_En_material.Click, Sök_En_material1.Click
        Sök_material_nr.Text = EN_TextBox1.Text
        ToolStrip1.Focus() 'Fokusera på en knapp (fix) så att cusor inte synns valbara gruppen
    End Sub

    ''' <summary>
    ''' Filler slot 1 is TextBox47 to TextBox51, filled in the order manufacturer, designation,
    ''' classification, group type, treatment. Slot 2 uses boxes 53 to 57 and slot 3 uses 59 to 63.
    ''' </summary>
    Private Sub Btn1_Tillsats_Click(sender As Object, e As EventArgs) Handles Btn1_Tillsats.Click
        TextBox47.Text = TillverkareTextBox.Text
        TextBox48.Text = BeteckningTextBox1.Text
        TextBox49.Text = Standard_klassifickationTextBox.Text
        TextBox50.Text = Grupp_typTextBox.Text
        TextBox51.Text = Tillsatsmaterial_behandlingTextBox.Text

    End Sub

    Private Sub Btn2_Tillsats_Click(sender As Object, e As EventArgs) Handles Btn2_Tillsats.Click
        TextBox53.Text = TillverkareTextBox.Text
        TextBox54.Text = BeteckningTextBox1.Text
        TextBox55.Text = Standard_klassifickationTextBox.Text
        TextBox56.Text = Grupp_typTextBox.Text
        TextBox57.Text = Tillsatsmaterial_behandlingTextBox.Text
    End Sub

    Private Sub Btn3_Tillsats_Click(sender As Object, e As EventArgs) Handles Btn3_Tillsats.Click
        TextBox59.Text = TillverkareTextBox.Text
        TextBox60.Text = BeteckningTextBox1.Text
        TextBox61.Text = Standard_klassifickationTextBox.Text
        TextBox62.Text = Grupp_typTextBox.Text
        TextBox63.Text = Tillsatsmaterial_behandlingTextBox.Text
    End Sub

    ''' <summary>
    ''' Empties slot 1 over TextBox20 to TextBox27. That range is wider than the five boxes the
    ''' fetch buttons fill, so boxes 20, 26 and 27 are reset here too.
    ''' </summary>
    Private Sub Btn1_grundmat_clean_Click(sender As Object, e As EventArgs) Handles Btn1_grundmat_clean.Click
        TextBox20.Clear()
        TextBox21.Clear()
        TextBox22.Clear()
        TextBox23.Clear()
        TextBox24.Clear()
        TextBox25.Clear()
        TextBox26.Clear()
        TextBox27.Clear()

    End Sub

    ''' <summary>
    ''' Slot 2 range is TextBox28 to TextBox35, which surrounds the fetched boxes 29 to 33.
    ''' </summary>
    Private Sub Btn2_grundmat_clean_Click(sender As Object, e As EventArgs) Handles Btn2_grundmat_clean.Click
        TextBox28.Clear()
        TextBox29.Clear()
        TextBox30.Clear()
        TextBox31.Clear()
        TextBox32.Clear()
        TextBox33.Clear()
        TextBox34.Clear()
        TextBox35.Clear()
    End Sub

    Private Sub Btn3_grundmat_clean_Click(sender As Object, e As EventArgs) Handles Btn3_grundmat_clean.Click
        TextBox36.Clear()
        TextBox37.Clear()
        TextBox38.Clear()
        TextBox39.Clear()
        TextBox40.Clear()
        TextBox41.Clear()
        TextBox42.Clear()
        TextBox43.Clear()
    End Sub

    ''' <summary>
    ''' Filler slot 1 is cleared from TextBox46 to TextBox51, one box more than its fetch buttons
    ''' write.
    ''' </summary>
    Private Sub Btn1_tillsats_clean_Click(sender As Object, e As EventArgs) Handles Btn1_tillsats_clean.Click
        TextBox46.Clear()
        TextBox47.Clear()
        TextBox48.Clear()
        TextBox49.Clear()
        TextBox50.Clear()
        TextBox51.Clear()

    End Sub

    Private Sub Btn2_tillsats_clean_Click(sender As Object, e As EventArgs) Handles Btn2_tillsats_clean.Click
        TextBox52.Clear()
        TextBox53.Clear()
        TextBox54.Clear()
        TextBox55.Clear()
        TextBox56.Clear()
        TextBox57.Clear()
    End Sub

    Private Sub Btn3_tillsats_clean_Click(sender As Object, e As EventArgs) Handles Btn3_tillsats_clean.Click
        TextBox58.Clear()
        TextBox59.Clear()
        TextBox60.Clear()
        TextBox61.Clear()
        TextBox62.Clear()
        TextBox63.Clear()

    End Sub

    ''' <summary>
    ''' Clear raises TextChanged with empty text, so the EN filter is removed and every row shows
    ''' again. Label214 is emptied along with it.
    ''' </summary>
    Private Sub Rensa_Sök_material_nr_Click(sender As Object, e As EventArgs) Handles Rensa_Sök_material_nr.Click
        Sök_material_nr.Clear()
        Label214.Text = ""

    End Sub

    Private Sub Rensa_Materialbeteckning_Click(sender As Object, e As EventArgs) Handles Rensa_Materialbeteckning.Click
        Sök_material_beteckning.Clear()
        Label214.Text = ""
    End Sub

    Private Sub Rensa_materialgrupp_Click(sender As Object, e As EventArgs) Handles Rensa_materialgrupp.Click
        Sök_material_grupp.Clear()
        Label214.Text = ""
    End Sub

    ''' <summary>
    ''' Writes fixed text into two boxes and then hides itself, so it can be used once until the
    ''' button is shown again.
    ''' </summary>
    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        TextBox196.Text = "Godkänd för produktion enl:1090-2-xxxx"
        TextBox184.Text = "Enl"
        Button45.Hide()

    End Sub

    ''' <summary>
    ''' TabPage1.Controls holds only the page's direct children, so text boxes inside a group box or
    ''' panel on the page keep their text.
    ''' </summary>
    Private Sub cmb_Combo_grundmat1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Combo_grundmat1.SelectedIndexChanged
        'Visa knappen vid själva val av desision 
        For Each ctr As Control In TabPage1.Controls
            If TypeOf (ctr) Is TextBox Then
                ctr.Text = ""
            End If
        Next

        ' Both buttons are shown on every change of selection, whatever index was chosen.
        bt_Button1_mma_tig.Visible = True 'Gjorde om från rbt1...
        bt_Button2_rörtråd.Visible = True

        ' Indexes 0 to 14 each set Label158 to a group's example grades; for example, index 3
        ' shows the 10025-5 line. Any other index, including -1 when the selection is cleared,
        ' leaves the previous text in the label.
        If cmb_Combo_grundmat1.SelectedIndex = 0 Then

            Label158.Text = "10025-2: Exempel på stål S235xxx, S275xxx, S355xxx"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 1 Then

            Label158.Text = "10025-3: Exempel på stål S275N, S355N,S420N,S460N, S275NL, S355NL, S420NL,  S460NL" & vbNewLine &
            " Se standard EN 10025-3 för information"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 2 Then

            Label158.Text = "10025-4: Exempel på stål S275N, S355N,S420N,S460N, S275NL, S355NL, S420NL,  S460NL" & vbNewLine &
            " Se standard En 10025-4 för information"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 3 Then

            Label158.Text = "10025-5: Exempel på stål  S235J0W, S235J2W S355J0WP, (t.ex COR-TEN A) , S355J2WP(S355J0W, S355J2W, (t.ex.COR-TEN B)"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 4 Then

            Label158.Text = "10025-6: Exempel på stål; S460Q, S460QL, S500Q, S500QL, S550Q, S550QL, S620Q, S620QL, S690Q, S690QL (t.ex. WELDOX 700D och E)S890Q,S890QL(t.ex.WELDOX 900D och E)" & vbNewLine &
            "Se standard EN 10025-6 för information"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 5 Then

            Label158.Text = "Exempel på stål; (SSAB/Rautaruukki) (Weldox 900/Optim 900QC), (Weldox 960/Optim 960QC), (Weldox 1100/Optim 1100QC)"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 6 Then

            Label158.Text = "10028-2 plåt)(10216-2 rör)Exempel på stål; P235GH, P355GH, 16Mo3 , 13CrMo4-5, 10CrMo9-10, X10CrMoVNb9-1"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 7 Then

            Label158.Text = "t.ex.Hardox 400...600 och Raex 400...500).Om behovet inte finns för matching av styrka och hårdhet:Olegerat tillsatsmaterial"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 8 Then

            Label158.Text = "Vi ser på t.ex.18Cr8-8Ni Stål" & vbNewLine &
            "1.4404 (304L),1.4307 (304L), 1.4301 (304) etc." & vbNewLine &
            "Vi ser på t.ex.18Cr8-12Ni-3Mo stål" & vbNewLine &
            "1.4404 och 1.4432 (316L)1.4401 och 1.4436 (316) etc."

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 9 Then

            Label158.Text = "1.4438(317L),(1.4539 (t.ex.904L),(1.4547 (t.ex.254SMO),(1.4652 (t.ex.654SMO)."
        ElseIf cmb_Combo_grundmat1.SelectedIndex = 10 Then

            Label158.Text = "1.4162 (t.ex. Outokumpu LDX2101) (1.4462 (t.ex. Avesta 2205)(1.4410 (t.ex. SAF 2507)"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 11 Then

            Label158.Text = "1050A (AL99,5),1070A (AL99,7), 1200 (AL99,0), (4045 (ALSi10),(5019 (ALMg5),5086 (ALMg4),5454 (ALMg2,5), (5083 (ALMg4,5Mn0,7), (6060 (ALMgSi), (6061 (ALMg1SiCu), (6063 (AlMg0,7Si), (6082 (ALSi1MgMn), (7021 (ALZn5,5Mg1,5Si),7029 (ALZn4,4Mg1Si)"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 12 Then

            Label158.Text = "Olika sorter),här är ett urval av elektroder, (OK 91.00 Konstruktionsstål),(OK 91.58 Gjutjärnssammansättning),(OK 92.18 Ren nickel),(OK 92.58 Nickellegerad),(OK 92.60 Nickellegerad),(OK 94.25 Tennbronselektrod)"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 13 Then

            Label158.Text = "Olegerade och låglegerade stål/Austenitiska rostfria stål"

        ElseIf cmb_Combo_grundmat1.SelectedIndex = 14 Then

            Label158.Text = "Svårsvetsade stål och stål med okänd analys och härdningsbenägna stål"

        End If

    End Sub
End Class
