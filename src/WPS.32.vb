' Shows the EN base-material grid with a text description of the selected row, closes it back to
' the Grp_tillsats view, and owner-draws the TabControl1 tab headers. The open and close handlers
' mirror each other. Opening shows Grp_EN_grundmat and its three pick buttons, hides the other
' material groups and disables Label148–151. Closing hides the EN group, hides all nine pick
' buttons, re-enables those labels and blanks every TextBox and ComboBox on the first two tabs.
' The cell handler reads column 2 of the clicked grid row and writes a matching description into
' Label214, so it is meant to run while the EN group is open. Each tab gets a background colour by
' index, and the selected tab's caption is bold red.
Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hooked to four grid events, so one double-click can run this several times in a row. Each
    ''' run first clears and then rewrites Label214, so repeated runs leave the same result.
    ''' </summary>
    Private Sub EN_grundmaterialDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles EN_grundmaterialDataGridView.CellContentDoubleClick, EN_grundmaterialDataGridView.CellDoubleClick, EN_grundmaterialDataGridView.CellContentClick, EN_grundmaterialDataGridView.CellClick
        ' Clearing first means a header click or an empty cell leaves the label blank rather than
        ' showing the previous row's description.
        Label214.Text = ""
        ' Header cells report RowIndex -1, and Rows(-1) would throw, so header clicks stop here.
        If e.RowIndex < 0 Then Return

        ' Column index 2 holds the standard number. Assigning a DBNull value to the String below
        ' would throw, so empty cells return with the label left blank.
        If IsDBNull(EN_grundmaterialDataGridView.Rows(e.RowIndex).Cells(2).Value) Then
            Return
        End If

        Dim EN_nummer As String
        ' The cell's Object value is converted implicitly to its text.
        EN_nummer = EN_grundmaterialDataGridView.Rows(e.RowIndex).Cells(2).Value

        ' Matching is an exact text comparison, including the space before the hyphen. For
        ' example, "EN 10025 -2" hits this branch, while "EN 10025-2" without the space falls
        ' through to the Else branch and is shown as is.
        If EN_nummer = "EN 10025 -2" Then
            Label214.Text = "Varmvalsade konstruktionsstål "
        ElseIf EN_nummer = "EN 10025 -3" Then
            Label214.Text = "Varmvalsade produkter av svetsbart finkorns konstruktionsstål normaliserat"
        ElseIf EN_nummer = "EN 10025 -4" Then
            Label214.Text = "Varmvalsade produkter av svetsbart finkorns konstruktionsstål termomekaniskt valsat"
        ElseIf EN_nummer = "EN 10025 -5" Then
            Label214.Text = "Konstruktionsstål med förbättrade egenskaper mot atmosfärisk korrosion"
        ElseIf EN_nummer = "EN 10025 -6" Then
            Label214.Text = "Varmvalsade produkter av höghållfast svetsbart- konstruktionsstål - seghärdat tillstånd"
        ElseIf EN_nummer = "EN 10028 -2" Then
            ' vbCrLf splits the longer descriptions onto two lines inside the label.
            Label214.Text = "Platta produkter av stål för tryckändamål olegerade och legerade  " & vbCrLf & "stål med fordrande egenskaper vid förhöjd temp"
        ElseIf EN_nummer = "EN 10028 -3" Then
            Label214.Text = "Platta produkter av stål för tryckändamål,svetsbara finkornstål i normaliserat tillstånd"
        ElseIf EN_nummer = "EN 10028 -4" Then
            Label214.Text = "Platta produkter av stål för tryckändamål" & vbCrLf & "Nickellegerade stål med fordrande lågtemperaturegenskaper"
        ElseIf EN_nummer = "EN 10028 -5" Then
            Label214.Text = "Platta produkter av stål för tryckändamål" & vbCrLf & "svetsbara finkornstål,termomekaniskt valsade tillstånd"
        ElseIf EN_nummer = "EN 10028 -6" Then
            Label214.Text = "Platta produkter av stål för tryckändamål" & vbCrLf & "svetsbara finkornstål i seghärdat tillstånd"
        ElseIf EN_nummer = "EN 10028 -7" Then
            Label214.Text = "Platta produkter av stål för tryckändamål" & vbCrLf & "Rostfria stål"
        ElseIf EN_nummer = "EN 10085" Then
            Label214.Text = "Nitrerande stål"
        ElseIf EN_nummer = "EN 10083 -2" Then
            Label214.Text = "Kontinuerligt varmvalsad plåt och band av lågkolhaltigt stål för kallformning"
        ElseIf EN_nummer = "EN 10083 -3" Then
            Label214.Text = "Stål för värmebehandling - Legerade seghärdningsstål"
        ElseIf EN_nummer = "EN 10088 -1" Then
            Label214.Text = "Rostfria stål- Del1: Förteckning över rostfria stål"
        ElseIf EN_nummer = "EN 10120" Then
            Label214.Text = "Plåt och band av stål för svetsade gasflaskor"
        ElseIf EN_nummer = "EN 10132 -2" Then
            Label214.Text = "Kallvalsade smala band för värmebehandling: Sätthärdningsstål"
        ElseIf EN_nummer = "EN 10137 -3" Then
            Label214.Text = "Plåt och bredplattstång av höghållfast konstruktionsstål i seghärdat eller" & vbCrLf & "utskiljningshärdat tillstånd"
        ElseIf EN_nummer = "EN 10149 -2" Then
            Label214.Text = "Varmvalsade platta produkter av höghållfast kallformningsstål" & vbCrLf & "Leveransbestämmelser för termomekaniskt valsat stål"
        ElseIf EN_nummer = "EN 10149 -3" Then
            Label214.Text = "Varmvalsade platta produkter av höghållfast kallformningsstålleveransbestämelser för" & vbCrLf & "normaliserat och normaliservalsat stål"
        ElseIf EN_nummer = "EN 10207" Then
            Label214.Text = "Stål för enkla tryckkärl, för plåt, band och stång"
        ElseIf EN_nummer = "EN 10208 -1" Then
            Label214.Text = "Stål till rörledningar (piplaines) för brännbara vätskor: Del1:Rör i kravklass A"
        ElseIf EN_nummer = "EN 10208 -2" Then
            Label214.Text = "Stål till rörledningar (piplaines) för brännbara vätskor: Del1:Rör i kravklass B"
        ElseIf EN_nummer = "EN 10210 -1" Then
            Label214.Text = "Varmformade eller värmebehandlade konstruktionsrör av olegerat stål och finkornstål"
        ElseIf EN_nummer = "EN 10213" Then
            Label214.Text = "Gjutstål för tryckkärlsändamål"
        ElseIf EN_nummer = "EN 10216 -1" Then
            Label214.Text = "Sömlösa rör av stål för tryckändamål" & vbCrLf & " olegerade och legerade stål med fordrande rumstemperaturegenskaper"
        ElseIf EN_nummer = "EN 10216 -2" Then
            Label214.Text = "Sömlösa rör av stål för tryckändamål" & vbCrLf & " olegerade och legerade stål med fordrande högtemperaturegenskaper"
        ElseIf EN_nummer = "EN 10216 -3" Then
            Label214.Text = "Sömlösa rör av stål för tryckändamål - Legerade finkornstål"
        ElseIf EN_nummer = "EN 10216 -4" Then
            Label214.Text = "Sömlösa rör av stål för tryckändamål  Elektriskt motståndssvetsade och pulverbågsvetsade" & vbCrLf & "rör av olegerade stål med fordrande rumstemperaturegenskaper"
        ElseIf EN_nummer = "EN 10216 -5" Then
            Label214.Text = "Sömlösa rör av stål för tryckändamål  tekniska leveransbestämmelser" & vbCrLf & "rostfria stål"
        ElseIf EN_nummer = "EN 10217 -1" Then
            Label214.Text = "Svetsade rör av stål för tryckändamål-elektriskt motståndsvetsade rör" & vbCrLf & "olegerade och legerade stål med fordrande högtemperaturegenskaper"
        ElseIf EN_nummer = "EN 10217 -2" Then
            Label214.Text = "Svetsade rör av stål för tryckändamål-elektriskt motståndsvetsade rör" & vbCrLf & "olegerade och legerade stål med fordrande högtemperaturegenskaper"
        ElseIf EN_nummer = "EN 10217 -3" Then
            Label214.Text = "Svetsade rör av stål för tryckändamål-elektriskt motståndsvetsade och pulverbågsvetsade" & vbCrLf & "olegerade och legerade stål med fordrande högtemperaturegenskaper"
        ElseIf EN_nummer = "EN 10217 -4" Then
            Label214.Text = "Svetsade rör av stål för tryckändamål" & vbCrLf & " elektriskt motståndsvetsade rör av olegerade stål med fordrande lågtemeraturegenskaper"
        ElseIf EN_nummer = "EN 10217 -5" Then
            Label214.Text = "Svetsade rör av stål för tryckändamål Pulverbågsvetsade rör av olegerade och legerade" & vbCrLf & "stål med fordrande högtemeraturegenskaper"
        ElseIf EN_nummer = "EN 10217 -6" Then
            Label214.Text = "Svetsade rör av stål för tryckändamål-Rör av rostfria stål"
        ElseIf EN_nummer = "EN 10217 -7" Then
            Label214.Text = "Svetsade rör av stål för tryckändamål Pulverbågsvetsade rör av olegerade och legerade" & vbCrLf & "stål med fordrande lågtemeraturegenskaper"
        ElseIf EN_nummer = "EN 10219 -1" Then
            Label214.Text = "Kallformade svetsade konstruktionsrör av olegerat stål och finkornstål"
        ElseIf EN_nummer = "EN 10222 -2" Then
            Label214.Text = "Smide av stål för tryckbärande anordningar." & vbCrLf & " Ferritiska och martensitiska stål med fordrande egenskaper vid förhöjd temperatur"
        ElseIf EN_nummer = "EN 10222 -4" Then
            Label214.Text = "Smide av stål för tryckbärande anordningar - Svetsbara finkornstål med förhöjd sträckgräns"
        ElseIf EN_nummer = "EN 10222 -5" Then
            Label214.Text = "Smide av stål för tryckkärlsändamål - Martensitiska,austenitiska,austenitferritiska rostfria stål"
        ElseIf EN_nummer = "EN 10224" Then
            Label214.Text = "Rör och rördelar och olegerat stål för vattenledningar inklusive rör för" & vbCrLf & "Dricksvatten-Tekniska leveransbestämmelser"
        ElseIf EN_nummer = "EN 10225" Then
            Label214.Text = "Svetsbara konstruktionsstål för fasta offshore konstruktioner" & vbCrLf & "Dricksvatten-Tekniska leveransbestämmelser"
        ElseIf EN_nummer = "EN 10248 -1" Then
            Label214.Text = "Varmvalsade spontplankor av olegerat stål"
        ElseIf EN_nummer = "EN 10248 -2" Then
            Label214.Text = "Varmvalsade spontplankor av olegerat stål: Toleranser för form och dimmensioner"
        ElseIf EN_nummer = "EN 10250 -2" Then
            Label214.Text = "EN 10250-2:2000 Öppna stålgjutgods för allmäna" & vbCrLf & " tekniska ändamål icke-legerad"
        ElseIf EN_nummer = "EN 10250 -3" Then
            Label214.Text = "Friformsmide för allmänna ändamål: olegerade kvalitetsstål och specialstål"
        ElseIf EN_nummer = "EN 10268" Then
            Label214.Text = "Kallvalsade platta produkter av höghållfasta stål för kallformning" & vbCrLf & "Tekniska leveransbestämmelser"
        ElseIf EN_nummer = "EN 10273" Then
            Label214.Text = "Varmvalsad stång av svetsbara stål för tryckbärande anordningar med fordrande" & vbCrLf & "egenskaper vid förhöjd temperatur högtemeraturegenskaper"
        ElseIf EN_nummer = "EN 10277 -2" Then
            Label214.Text = "Blanka stålprodukter-Tekniska leveransbestämmelser"
        ElseIf EN_nummer = "EN 10296 -1" Then
            Label214.Text = "Svetsade runda rör av stål för allmänna ändamål: Rör av olegerade och legerade stål"
        ElseIf EN_nummer = "EN 10296 -2" Then
            Label214.Text = "Svetsade runda rör för allänna ändamål: Rostfria stål"
        ElseIf EN_nummer = "EN 10297 -1" Then
            Label214.Text = "Sömlösa stålrör för mekaniska konstruktioner: Rör av olegerat och låglegerat stål"
        ElseIf EN_nummer = "EN 10305 -1" Then
            Label214.Text = "Presionsstålrör: kalldragna sömlösa presionsstålrör"
        ElseIf EN_nummer = "EN 10305 -2" Then
            Label214.Text = "Presionsstålrör: kalldragna svetsade presionsstålrör"
        ElseIf EN_nummer = "EN 10305 -3" Then
            Label214.Text = "Presionsstålrör: kallbearbetade kalibrerade svetsade presionsstålrör"
        ElseIf EN_nummer = "EN 10305 -4" Then
            Label214.Text = "Presionsstålrör - Kalldragna sömlösa presionsstålrör för hydraliska och pneumatiska anläggningar"
        ElseIf EN_nummer = "EN 10305 -5" Then
            Label214.Text = "Presionsstålrör: kallbearbetade kalibrerade fyrkantiga eller rektangulära svetsade presionsstålrör"
        ElseIf EN_nummer = "EN 10305 -6" Then
            Label214.Text = "Presionsstålrör: Kalldragna svetsade presionsstålrör för hydraliska och pneumatiska anläggningar"
        Else
            Label214.Text = EN_nummer
        End If
        ' Forces an immediate repaint, so the new text appears while the grid is still handling
        ' the click events.
        Label214.Refresh()
    End Sub

    ''' <summary>
    ''' Shared by three buttons. It switches the right-hand area to the EN base-material group by
    ''' hiding the other material groups around it.
    ''' </summary>
    Private Sub btb_Open_grundmat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Till_En_grundmaterial.Click, btb_Open_EN_grundmat.Click, Till_En_grundmaterial.Click
        Grp_Förslag_tillsats.Visible = False
        Grp_tillsats.Visible = False
        Grp_ASME_grundmat.Visible = False
        Grp_jämförelse_grundmat.Visible = False
        Grp_Förslag_tillsats.Visible = False
        ' Förslag_tillsats and btn_Material_std are enabled here. Btb_Close enables
        ' Förslag_tillsats again as well.
        Förslag_tillsats.Enabled = True
        btn_Material_std.Enabled = True

        ' Only the EN pick buttons are shown and highlighted. The ASME and Tillsats pick buttons
        ' are hidden, so just one set of pick buttons is visible at a time.
        Btn1_hämta_en_grundmat.Visible = True
        Btn2_hämta_en_grundmat.Visible = True
        Btn3_hämta_en_grundmat.Visible = True
        Btn1_hämta_en_grundmat.BackColor = Color.GreenYellow
        Btn2_hämta_en_grundmat.BackColor = Color.GreenYellow
        Btn3_hämta_en_grundmat.BackColor = Color.GreenYellow


        Btn1_hämta_asme_grundmat.Visible = False
        Btn2_hämta_asme_grundmat.Visible = False
        Btn3_hämta_asme_grundmat.Visible = False
        Btn1_Tillsats.Visible = False
        Btn2_Tillsats.Visible = False
        Btn3_Tillsats.Visible = False

        Grp_EN_grundmat.Visible = True

        ' Fixed pixel geometry. The grid at (7,143), sized 655 by 748, fits inside the 670 by 900
        ' group: 7+655=662 is less than 670, and 143+748=891 is less than 900.
        Grp_EN_grundmat.Location = New System.Drawing.Point(995, 50)
        Grp_EN_grundmat.Width = 670
        Grp_EN_grundmat.Height = 900
        EN_grundmaterialDataGridView.Location = New System.Drawing.Point(7, 143)
        EN_grundmaterialDataGridView.Width = 655
        EN_grundmaterialDataGridView.Height = 748


        ' These four labels stay disabled while the EN group is open. Btb_Close enables them
        ' again.
        Label148.Enabled = False
        Label149.Enabled = False
        Label150.Enabled = False
        Label151.Enabled = False
        ' GroupBox1–3 are hidden here. The close handler shows GroupBox4 and leaves these three as
        ' they are.
        GroupBox1.Visible = False
        GroupBox2.Visible = False
        GroupBox3.Visible = False

    End Sub

    ''' <summary>
    ''' Returns from the EN view to the Grp_tillsats view and blanks the entry fields on the first
    ''' two tabs.
    ''' </summary>
    Private Sub Btb_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btb_Close.Click
        Dim c1 As Control
        Dim c2 As Control

        ' Moves keyboard focus to ToolStrip1 before the EN group, which may hold the focus, is
        ' hidden.
        Me.ToolStrip1.Focus()
        Sök_material_nr.Text = Clear
        Grp_EN_grundmat.Visible = False
        Grp_Förslag_tillsats.Visible = False
        Grp_tillsats.Visible = True

        ' Grp_tillsats is placed at the same origin (995,50) as the EN group, so it takes the same
        ' spot on the form.
        Grp_tillsats.Location = New System.Drawing.Point(995, 50)
        Grp_tillsats.Width = 750
        Grp_tillsats.Height = 900
        TillsatsmaterialDataGridView.Width = 725
        TillsatsmaterialDataGridView.Height = 770

        ' All nine pick buttons are hidden after closing, including the three EN ones shown by the
        ' open handler.
        Btn1_hämta_asme_grundmat.Visible = False
        Btn2_hämta_asme_grundmat.Visible = False
        Btn3_hämta_asme_grundmat.Visible = False

        Btn1_hämta_en_grundmat.Visible = False
        Btn2_hämta_en_grundmat.Visible = False
        Btn3_hämta_en_grundmat.Visible = False
        Btn1_Tillsats.Visible = False
        Btn2_Tillsats.Visible = False
        Btn3_Tillsats.Visible = False

        ' Undoes the label disabling done when the EN group was opened.
        Label148.Enabled = True
        Label149.Enabled = True
        Label150.Enabled = True
        Label151.Enabled = True
        GroupBox4.Visible = True

        ' Controls lists only direct children of TabPage1. TextBoxes or ComboBoxes nested inside
        ' panels or group boxes on the tab keep their text.
        For Each c1 In Me.TabPage1.Controls
            If TypeOf c1 Is TextBox Then c1.Text = vbNullString
            If TypeOf c1 Is ComboBox Then c1.Text = vbNullString

            ' The selected tab is set on every pass. The final selection is decided after both
            ' loops.
            Me.TabControl1.SelectedTab = Me.TabPage1

        Next


        ' Same blanking for the direct children of TabPage2, again matching only TextBox and
        ' ComboBox by type.
        For Each c2 In Me.TabPage2.Controls
            If TypeOf c2 Is TextBox Then c2.Text = vbNullString
            If TypeOf c2 Is ComboBox Then c2.Text = vbNullString

            Me.TabControl1.SelectedTab = Me.TabPage2
        Next

        ' Makes TabPage1 the tab left selected once both pages have been cleared.
        Me.TabControl1.SelectedTab = Me.TabPage1

        Label160.Text = Clear
        Label158.Text = Clear
        Förslag_tillsats.Enabled = True

    End Sub

    ''' <summary>
    ''' DrawItem is raised only when the TabControl's DrawMode is owner-drawn. The handler paints
    ''' the background first and the caption text on top of it.
    ''' </summary>
    Private Sub TabControl1_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem
        ' Background colours are set for indexes 0 to 8. A tab at index 9 or higher gets no fill,
        ' only its caption.
        Select Case e.Index '*** Å FÅ ÄGARE TILL OM FLIKARNA BLIR RÖDA.
            Case 0
                e.Graphics.FillRectangle(New SolidBrush(Color.YellowGreen), e.Bounds)
            Case 1
                e.Graphics.FillRectangle(New SolidBrush(Color.LightBlue), e.Bounds)
            Case 2
                e.Graphics.FillRectangle(New SolidBrush(Color.NavajoWhite), e.Bounds)
            Case 3
                e.Graphics.FillRectangle(New SolidBrush(Color.NavajoWhite), e.Bounds)
            Case 4
                e.Graphics.FillRectangle(New SolidBrush(Color.NavajoWhite), e.Bounds)
            Case 5
                e.Graphics.FillRectangle(New SolidBrush(Color.NavajoWhite), e.Bounds)
            Case 6
                e.Graphics.FillRectangle(New SolidBrush(Color.NavajoWhite), e.Bounds)
            Case 7
                e.Graphics.FillRectangle(New SolidBrush(Color.PaleGreen), e.Bounds)
            Case 8
                e.Graphics.FillRectangle(New SolidBrush(Color.PaleGreen), e.Bounds)
        End Select

        ' The caption is centred in the rectangle from GetTabRect for the same index that e.Bounds
        ' describes.
        Dim oTabPage As TabPage = TabControl1.TabPages(e.Index)
        Dim oTabRect As Rectangle = TabControl1.GetTabRect(e.Index)

        Dim oFontBrush As SolidBrush = New SolidBrush(Color.Black)
        Dim oSelBrush As SolidBrush = New SolidBrush(Color.Red)

        ' Centring on both axes puts the caption in the middle of the tab rectangle.
        Dim oFormat As StringFormat = New StringFormat()
        oFormat.Alignment = StringAlignment.Center
        oFormat.LineAlignment = StringAlignment.Center

        ' e.State is a set of flags. And isolates the Selected bit, and any nonzero result
        ' converts to True.
        If Convert.ToBoolean(e.State And DrawItemState.Selected) Then
            ' The selected tab uses a 10-point bold font in TabControl1's font family with the red
            ' brush. Other tabs use e.Font with the black brush.
            Dim _Font As Font = New Font(TabControl1.Font.Name, 10, FontStyle.Bold)
            e.Graphics.DrawString(oTabPage.Text, _Font, oSelBrush, oTabRect, oFormat)
        Else
            e.Graphics.DrawString(oTabPage.Text, e.Font, oFontBrush, oTabRect, oFormat)
        End If

        ' Disposes the two text brushes created on each draw.
        oFontBrush.Dispose()
        oSelBrush.Dispose()

    End Sub

End Class
