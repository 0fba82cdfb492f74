' Handles the menu, toolbar and button events of the weld procedure sheet form. They title the
' sheet from the standard picked in ComboBox4, view, rotate, load and save the sketch in
' PictureBox1, load and save the sheet through loadwps and savewps, print, and switch captions
' between Swedish and English. The second page, WPS_sid2, is driven from here: the language
' routines copy column headings onto it, the print handler sends its PrintDocument2 after page
' one, and saving warns when its page number is empty. Label137, Label15z and TextBox10 are read
' or written by more than one of these paths.
Imports System.ServiceModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Imaging

Partial Public Class WPS
    Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Sets the sheet title in Label1A from the exact text of the chosen ComboBox4 entry. Each If is
   ''' tested on its own and the match is case-sensitive, so text outside this list leaves the
   ''' previous title in place.
   ''' </summary>
   Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged

        ' Any index other than 0 shows the label, including -1 when nothing is selected. Choosing
        ' index 0 later does not hide it again, because nothing here sets Visible to False.
        If ComboBox4.SelectedIndex <> 0 Then
            Label1A.Visible = True
        End If
        If ComboBox4.Text = "SS-EN ISO 15609-1" Then
            Label1A.Text = "Svetsdatablad (WPS) Bågsvetsning"
        End If
        If ComboBox4.Text = "SS-EN ISO 15609-2" Then
            Label1A.Text = "Svetsdatablad (WPS) Gassvetsning"
        End If
        If ComboBox4.Text = "SS-EN ISO 15609-3" Then
            Label1A.Text = "Svetsdatablad (WPS) Elektronstrålesvetsning"
        End If
        If ComboBox4.Text = "SS-EN ISO 15609-4" Then
            Label1A.Text = "Svetsdatablad (WPS) Lasersvetsning"
        End If
        If ComboBox4.Text = "SS-EN ISO 15609-5" Then
            Label1A.Text = "Kvalificering av svetsprocedur Motståndssvetsning"
        End If

        If ComboBox4.Text = "SS-EN ISO 14555" Then
            Label1A.Text = "Bultsvetsning av metalliska material"
        End If
        If ComboBox4.Text = "SS-EN ISO 15620" Then
            Label1A.Text = "Friktionssvetsning av metalliska material"
        End If
        If ComboBox4.Text = "SS-EN ISO 15610" Then
            Label1A.Text = "Kvalificering baserad på provade tillsatsmaterial"
        End If
        If ComboBox4.Text = "SS-EN ISO 15611" Then
            Label1A.Text = "Kvalificering med hänsyn till tidigare erfarenhet"
        End If
        If ComboBox4.Text = "SS-EN ISO 15612" Then
            Label1A.Text = "Kvalificering genom införande av en standardsvetsprocedur"
        End If
        If ComboBox4.Text = "SS-EN ISO 15613" Then
            Label1A.Text = "Kvalificering basersd på utfallsprovning"
        End If
        If ComboBox4.Text = "SS-EN ISO 15614-1" Then
            Label1A.Text = "Svetsprocedurkontroll Stål/Nickel/Nickellegeringar(WPS)"
        End If
        If ComboBox4.Text = "SS-EN ISO 15614-2" Then
            Label1A.Text = "Svetsprocedurkontroll Aluminium (WPS)"
        End If
        If ComboBox4.Text = "SS-EN ISO 15614-3" Then
            Label1A.Text = "Svetsprocedurkontroll Gjutjärn (WPS)"
        End If
        If ComboBox4.Text = "SS-EN ISO 15614-4" Then
            Label1A.Text = "Svetsprocedurkontroll färdigsvetsning av Aluminiumgjutgods (WPS)"
        End If
        If ComboBox4.Text = "SS-EN ISO 15614-5" Then
            Label1A.Text = "Svetsprocedurkontroll Titan/Zirkonium (WPS)"
        End If
        If ComboBox4.Text = "SS-EN ISO 15614-6" Then
            Label1A.Text = "Svetsprocedurkontroll Koppar (WPS)"
        End If
        If ComboBox4.Text = "SS-EN ISO 15614-7" Then
            Label1A.Text = "Svetsprocedurkontroll Påsvetsning (WPS)"
        End If
        If ComboBox4.Text = "SS-EN ISO 15614-8" Then
            Label1A.Text = "Svetsprocedurkontroll Tubinfästningar (WPS)"
        End If
        If ComboBox4.Text = "SS-EN ISO 15614-9" Then
            Label1A.Text = "Svetsprocedurkontroll Våt övertryckssvetsning (WPS)"
        End If
        If ComboBox4.Text = "SS-EN ISO 15614-10" Then
            Label1A.Text = "Svetsprocedurkontroll Torr övertryckssvetsning(WPS)"
        End If
        If ComboBox4.Text = "SS-EN ISO 15614-11" Then
            Label1A.Text = "Svetsprocedurkontroll Elektronstråle/Laser(WPS)"
        End If
        If ComboBox4.Text = "SS-EN ISO 15614-12" Then
            Label1A.Text = "Svetsprocedurkontroll Punkt/Söm/Pressvetsning(WPS)"
        End If
        If ComboBox4.Text = "SS-EN ISO 15614-13" Then
            Label1A.Text = "Svetsprocedurkontroll Bränn/Stuksvetsning(WPS)"
        End If
        ' These two entries carry a year suffix, unlike the other 9606 entries, so the list item
        ' must read exactly "SS-EN 9606-1:2013" or "SS-EN 9606-2:2005" for the title to change.
        If ComboBox4.Text = "SS-EN 9606-1:2013" Then
            Label1A.Text = "Svetsarprövning Stål"
        End If
        If ComboBox4.Text = "SS-EN 9606-2:2005" Then
            Label1A.Text = "Svetsarprövning Aluminium"
        End If
        If ComboBox4.Text = "SS-EN ISO 9606-3" Then
            Label1A.Text = "Svetsarprövning Koppar"
        End If
        If ComboBox4.Text = "SS-EN ISO 9606-4" Then
            Label1A.Text = "Svetsarprövning Nickel"
        End If
        If ComboBox4.Text = "SS-EN ISO 9606-5" Then
            Label1A.Text = "Svetsarprövning Titan"
        End If
        If ComboBox4.Text = "NorsokM101-ISO15614-1" Then
            Label1A.Text = "----------------"
        End If
        If ComboBox4.Text = "----------------------" Then
            Label1A.Text = "-----------------"

        End If

    End Sub

  

    ''' <summary>
    ''' Zoom scales the image to fit the box and keeps its aspect ratio. Any exception is swallowed,
    ''' so a failed click leaves the view as it was with no message.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Try
            Me.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
            Me.PictureBox1.Refresh()
        Catch ex As Exception


        End Try

    End Sub
    ''' <summary>
    ''' CenterImage shows the image at its own size, centred; an image larger than the box is
    ''' clipped at the edges.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Try
            Me.PictureBox1.SizeMode = PictureBoxSizeMode.CenterImage
            Me.PictureBox1.Refresh()
        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' StretchImage fills the whole box and ignores the aspect ratio. Unlike the Zoom and
    ''' CenterImage buttons, this handler has no Try block and makes no explicit Refresh call.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Me.PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage

    End Sub

    ''' <summary>
    ''' Each click turns the loaded image 90 degrees clockwise, so four clicks bring it back to
    ''' where it started. RotateFlip changes the Image object itself and swaps its width and height.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Try
            'an instance of Image 
            Dim img As Image = PictureBox1.Image

            ' Rotate the image 90 degrees
            img.RotateFlip(RotateFlipType.Rotate90FlipNone)
            ' The same rotated object is assigned back, and Refresh then repaints the box with the
            ' new orientation. When no image is loaded, img is Nothing, the RotateFlip call
            ' throws, and the Catch ignores it silently.
            PictureBox1.Image = img
            Me.PictureBox1.Refresh()
        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' Starts the Windows Paint program with f as its command-line argument. If the process cannot
    ''' start, the exception is dropped and the user sees no message.
    ''' </summary>
    Private Sub SkickalogotillPaintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkickalogotillPaintToolStripMenuItem.Click
        Try

            Dim startInfo As ProcessStartInfo = New ProcessStartInfo
            startInfo.FileName = "mspaint.exe"
            startInfo.Arguments = f
            Process.Start(startInfo)

        Catch ex As Exception


        End Try
    End Sub


    ''' <summary>
    ''' Closes the help form first, then loads the sheet through loadwps.
    ''' </summary>
    Private Sub HämtaXMLfilerWPSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HämtaXMLfilerWPSToolStripMenuItem.Click
        Hjälp.Close()
        loadwps()
        ToolStrip1.BackColor = Color.White
        ' This check runs after loadwps returns, so it sees Label137 as it stands once loading has
        ' finished. On a match, both labels are cleared before Label15z is given Label137's text.
        If Label137.Text = "Värmetillförsel beräknad enl:1011-1" Then
            Label137.ResetText()
            WPS_sid2.Label15z.ResetText()

            WPS_sid2.Label15z.Text = Label137.Text
        End If
    End Sub

    Private Sub SparaWPSxmlfilToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SparaWPSxmlfilToolStripMenuItem.Click
        Hjälp.Close()
        ' In VB, a String compared with Nothing is equal when it is empty, so the warning appears
        ' when page two has text in TextBox1z but an empty Label15z. Because And does not
        ' short-circuit, both sides are always evaluated. The warning does not stop the save;
        ' savewps runs afterwards either way.
        If WPS_sid2.TextBox1z.Text <> "" And WPS_sid2.Label15z.Text = Nothing Then
            MessageBox.Show("Sid nr saknas på nästa sida")
        End If
        savewps()

    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                  Handles PrintToolStripMenuItem.Click

        ' When the licence check fails, the handler does nothing at all: no dialog opens and no
        ' message is shown.
        If Me.licens.valid Then
            Try
                ' The chosen printer is held in todialog.PrinterSettings after the dialog closes,
                ' and page two reuses those settings further down.
                Dim todialog As New PrintDialog
                ' Mono's print and preview dialogs leave their own PrintController on a document,
                ' so each job starts from the default one.
                PrintDocument1.PrintController = New Printing.StandardPrintController
                todialog.Document = PrintDocument1
                Dim result As DialogResult = todialog.ShowDialog()
                If result = DialogResult.OK Then
                    PrintDocument1.Print()
                    ' Page two prints only when TextBox10 has at least one character and Label137
                    ' is not empty. It is sent straight to its own PrintDocument after page one,
                    ' without showing a dialog, on the printer chosen for page one.
                    If Me.TextBox10.TextLength >= 1 AndAlso Not String.IsNullOrEmpty(Label137.Text) Then
                        Dim todialog2 As New PrintDialog
                        todialog2.Document = WPS_sid2.PrintDocument2
                        If result = DialogResult.OK Then
                            WPS_sid2.PrintDocument2.PrinterSettings = todialog.PrinterSettings
                        End If
                        WPS_sid2.PrintDocument2.PrintController = New Printing.StandardPrintController
                        WPS_sid2.PrintDocument2.Print()
                    End If
                End If

            Catch ex As Exception
                ' Any failure, whether on page one or page two, appears as a message box with the
                ' exception text. If page one has already printed by then, it is not undone.
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Saves the sketch area as an image file and is shared by the menu item and four buttons. The
    ''' saved picture is the control as it is drawn on screen, so it reflects the current SizeMode,
    ''' rotation and any child controls, not the raw source file.
    ''' </summary>
    Private Sub SparabildToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SparabildToolStripMenuItem.Click, Button24.Click, Button26.Click, Button25.Click, Button35.Click

        Hjälp.Close()
        Try

            ' bm is exactly the control's client size. For example, a 400x300 box gives a 400x300
            ' file whatever the size of the loaded image.
            Dim bm As New Bitmap(PictureBox1.Width, PictureBox1.Height)
            PictureBox1.DrawToBitmap(bm, New Rectangle(0, 0, PictureBox1.Width, PictureBox1.Height))
            ' DrawToBitmap renders only the PictureBox itself; this call adds the controls inside
            ' it onto the same bitmap, starting at offset 0,0.
            DrawChildrenToBitmap(PictureBox1, bm, 0, 0)

            Dim b As New Bitmap(PictureBox1.Width, PictureBox1.Height)

            SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
            ' FilterIndex is 1-based and follows this order: 1 is JPEG, 2 is BMP, 3 is GIF, 4 is
            ' PNG. The Select Case below depends on the order, so reordering the filter string
            ' changes which format gets written.
            SaveFileDialog1.Filter = "JPEG Files|*.jpg|Bitmap Files|*.bmp|GIF Files|*.gif|Png Files|*.png"
            SaveFileDialog1.FilterIndex = 1
            SaveFileDialog1.Title = "Save an Image"

            ' Enable the user to select  a folder to receive the bitmap:
            If SaveFileDialog1.ShowDialog() = vbOK Then

                ' Save the image to the selected folder.
                PictureBox1.Image.Save(SaveFileDialog1.FileName)
                ' This path was just written by Image.Save; saving the rendered control here
                ' replaces it, in the format of the chosen filter, so the file on disk holds the
                ' control's current view rather than the loaded image.
                Dim s As String = SaveFileDialog1.FileName
                ' The format comes from the chosen filter, not from the file name's extension. For
                ' example, picking "Png Files" gives index 4, which falls to Case Else and writes
                ' PNG even if the name typed ends in .jpg.
                Select Case SaveFileDialog1.FilterIndex
                    Case 1
                        bm.Save(s, Imaging.ImageFormat.Jpeg)
                    Case 2
                        bm.Save(s, Imaging.ImageFormat.Bmp)
                    Case 3
                        bm.Save(s, Imaging.ImageFormat.Gif)
                    Case Else
                        bm.Save(s, Imaging.ImageFormat.Png)
                End Select

            End If

        Catch Except As Exception
            ' Any failure lands here, including PictureBox1.Image being Nothing at the Image.Save
            ' call, and the exception text is appended to a Swedish message.
            MessageBox.Show("Kan inte läsa filen." &
                            "Orginal fel:" & Except.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets every caption on page one to Swedish and then mirrors the run-table headings onto
    ''' WPS_sid2. The mirroring block reads Label58 to Label94 and Label135 after they have been
    ''' set, so it has to stay after the assignments; otherwise page two would get the old language.
    ''' </summary>
    Private Sub Svenska()
        ToolStrip1.BackColor = Color.White

        Label60.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        ' Label87 gets 9 pt here but 8 pt in the English routine, so switching language also
        ' changes this heading's size.
        Label87.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Label1.Text = "Svetsdatablad"
        Label2.Text = "Nr"
        Label3.Text = "Ritningsnummer"
        Label4.Text = "Grundad på WPQR"
        Label5.Text = "Utarbetad av"
        Label6.Text = "Prospekt"
        Label7.Text = "Stad/ort"
        Label8.Text = "Producent"
        Label9.Text = "Grundad på WPQR"
        Label10.Text = "Datum"
        Label11.Text = "Sida1av"
        Label12.Text = "Företag"
        Label13.Text = "Svetsare"
        Label14.Text = "Svetsmetod"
        Label15.Text = "Skyddsgas/Flux"
        Label16.Text = "Rotgas"
        Label17.Text = "Rör/Plåt"
        Label18.Text = "Svetsläge"
        Label19.Text = "Pendling"
        Label20.Text = "Fogtyp"
        Label21.Text = "Fogberedning"
        Label22.Text = "Rengöring/metod"
        Label23.Text = "Rotstöd"
        Label24.Text = "En/tvåsidig"
        Label25.Text = "Mejsling rot"
        Label26.Text = "Wolframelektrod"
        Label27.Text = "Gashylsa dia"
        Label28.Text = "Häftning"
        Label31.Text = "Ref:Standard"
        Label32.Text = "Svetsklass:enl 5817"
        Label33.Text = "L/min"
        Label34.Text = "Dia"
        Label35.Text = "Identifiering av grundmaterial CH:Nr"
        Label36.Text = "Spalt"

        Label37.Text = "Del"
        Label38.Text = "Material/grade"
        Label39.Text = "Standard"
        Label40.Text = "Beteckning"
        Label41.Text = "Grupp"
        Label42.Text = "Leveranstillstånd"
        Label43.Text = "Diameter"
        Label44.Text = "Tjocklek"
        Label45.Text = "Identifiering av tillsatsmaterial CH:Nr"

        Label46.Text = "Identifiering av tillsatsmaterial CH:Nr"
        Label47.Text = "Id"
        Label48.Text = "Tillverkare"
        Label49.Text = "Beteckning"
        Label50.Text = "Standard/klassifikation"
        Label51.Text = "Grupp/typ"
        Label52.Text = "Tillsatsmat/behandling"
        Label53.Text = "Svetsparametrar"
        Label54.Text = "Pulssvets"
        Label55.Text = "Genomsnitt-ström amp"
        Label56.Text = "Pulsfreqvens hertz"
        Label57.Text = "Övrigt"
        Label58.Text = "Sträng"
        Label84.Text = "Nr"

        Label59.Text = "Id"
        Label85.Text = "Nr"
        Label60.Text = "Tillsats"

        Label86.Text = "mm"
        Label61.Text = "Svets"
        Label87.Text = "metod"
        Label62.Text = "Trådmatning"
        Label88.Text = "m/min"
        Label63.Text = "Ampere"
        Label89.Text = "Min        Max"
        Label64.Text = "Volt"
        Label90.Text = "Min        Max"
        Label65.Text = "Polaritet"
        Label91.Text = "AC/DC"
        Label66.Text = "Svetshastighet"
        Label92.Text = "mm/min"
        Label67.Text = "Gas"
        Label93.Text = "L/min"
        Label68.Text = "Heat input"
        Label94.Text = "KJ/mm"
        Label69.Text = "Värmebehandling"
        Label70.Text = "Metod"
        Label71.Text = "PWHT"
        Label72.Text = "Min°"
        Label73.Text = "Max°"
        Label74.Text = "Hålltid"
        Label75.Text = "mm/min"
        Label76.Text = "Uppv.hast"
        Label77.Text = "C/h"
        Label78.Text = "Avkyl.hast"
        Label79.Text = "Grader° tim"
        Label80.Text = "Start temp min°"
        Label81.Text = "Max°"
        Label82.Text = "Mellansträngstemperatur"
        Label83.Text = "Temperaturkontroll"
        Label97.Text = "L/min"
        Label99.Text = "Plasma"
        Label100.Text = "Rätkant"
        Label101.Text = "A-Mått"
        Label135.Text = "Värmetillförsel beräknad enl:1011-1"
        Label138.Text = "Sida2:Nr"
        ' Resetting TextBox10 to "1" leaves it with one character, which meets the TextBox10 half
        ' of the print handler's test for sending page two.
        TextBox10.Text = "1"
        TextBox175.Text = "Certifieringsorgan:"
        TextBox184.Text = "Enl:"
        TextBox188.Text = "Svetsansvarig:"
        TextBox196.Text = "Godkänd för produktion enl:1090-2-xxxx"
        ' Only this routine sets Button45's caption; the English routine leaves it unchanged, so
        ' after a switch to English the button keeps the text last set here.
        Button45.Text = "Hämta text"

        WPS_sid2.Label1z.Text = Label58.Text
        WPS_sid2.Label2z.Text = Label59.Text
        WPS_sid2.Label3z.Text = Label60.Text
        WPS_sid2.Label4z.Text = Label61.Text
        WPS_sid2.Label5z.Text = Label62.Text
        WPS_sid2.Label6z.Text = Label63.Text
        WPS_sid2.Label7z.Text = Label64.Text
        WPS_sid2.Label8z.Text = Label65.Text
        WPS_sid2.Label9z.Text = Label66.Text
        WPS_sid2.Label10z.Text = Label67.Text
        WPS_sid2.Label11z.Text = Label68.Text
        ' The page-two section title has no counterpart label on page one, so it is written as a
        ' literal rather than copied.
        WPS_sid2.Label12z.Text = "Svetsinstruktioner"
        WPS_sid2.Label84z.Text = Label84.Text
        WPS_sid2.Label85z.Text = Label85.Text
        WPS_sid2.Label86z.Text = Label86.Text
        WPS_sid2.Label87z.Text = Label87.Text

        WPS_sid2.Label88z.Text = Label88.Text
        WPS_sid2.Label89z.Text = Label89.Text
        WPS_sid2.Label90z.Text = Label90.Text
        WPS_sid2.Label91z.Text = Label91.Text
        WPS_sid2.Label92z.Text = Label92.Text
        WPS_sid2.Label93z.Text = Label93.Text
        WPS_sid2.Label94z.Text = Label94.Text
        ' Page two takes its heat-input note, certification text and responsible-person text from
        ' page one's fields as they were just set, not from anything typed there earlier.
        WPS_sid2.TextBox97z.Text = Label135.Text
        WPS_sid2.TextBox98z.Text = TextBox175.Text
        WPS_sid2.TextBox101z.Text = TextBox188.Text


    End Sub
    ''' <summary>
    ''' The menu item only delegates, so Svenska() can also be called from elsewhere in the form to
    ''' apply Swedish captions.
    ''' </summary>
    Private Sub SvenskaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SvenskaToolStripMenuItem.Click
        Svenska()
    End Sub
    ''' <summary>
    ''' Applies the English captions inline, assigning the same controls in the same order as
    ''' Svenska() and then copying the same subset to WPS_sid2. Any control added to one language
    ''' routine needs the matching line here so both languages cover the same fields.
    ''' </summary>
    Private Sub EngelskaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EngelskaToolStripMenuItem.Click
        ToolStrip1.BackColor = Color.White

        Label60.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Label87.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Label1.Text = "Weld procedure"
        Label2.Text = "Nr"
        Label3.Text = "Drawing:Nr"
        Label4.Text = "Based on WPQR"
        Label5.Text = "Made by"
        Label6.Text = "Prospectus"
        Label7.Text = "City/place"
        Label8.Text = "Producer"
        Label9.Text = "Based on WPQR"
        Label10.Text = "Date"
        Label11.Text = "Side1of"
        Label12.Text = "Company"
        Label13.Text = "Welder"
        Label14.Text = "Weld method"
        Label15.Text = "Shielding/Flux"
        Label16.Text = "Shielding back"
        Label17.Text = "Pipe/Plate"
        Label18.Text = "Welding position"
        Label19.Text = "Weaving"
        Label20.Text = "Joint type"
        Label21.Text = "Joint preparation"
        Label22.Text = "Cleaning/method"
        Label23.Text = "Backing"
        Label24.Text = "One/twoside"
        Label25.Text = "Gouging"
        Label26.Text = "Tungsten elektro"
        Label27.Text = "Gas nozzle mm"
        Label28.Text = "Tacking"
        Label31.Text = "Ref:Standard"
        Label32.Text = "Weld class:enl 5817"
        Label33.Text = "L/min"
        Label34.Text = "Dia"
        Label35.Text = "Identification parent metalCH:Nr"
        Label36.Text = "Gap"

        Label37.Text = "Id"
        Label38.Text = "Parent/grade"
        Label39.Text = "Standard"
        Label40.Text = "Characteristic"
        Label41.Text = "Group"
        Label42.Text = "Heat treatment"
        Label43.Text = "Diameter"
        Label44.Text = "Thickness"
        Label45.Text = "Identification of welding consumables"

        Label46.Text = "Identification of welding consumables"
        Label47.Text = "Id"
        Label48.Text = "Manufacturer"
        Label49.Text = "Designation"
        Label50.Text = "Standard/classification"
        Label51.Text = "Group/typ"
        Label52.Text = "Fillermaterial/treatment"
        Label53.Text = "Weldings details"
        Label54.Text = "Pulz weld"
        Label55.Text = "Average current amp"
        Label56.Text = "Pulse frequency Hz"
        Label57.Text = "Moreover"
        Label58.Text = "Run"
        Label84.Text = "Nr"

        Label59.Text = "Id"
        Label85.Text = "Nr"
        Label60.Text = "Additive"

        Label86.Text = "mm"
        Label61.Text = "Weld"
        Label87.Text = "process"
        Label62.Text = "Wire feed"
        Label88.Text = "m/min"
        Label63.Text = "Current"
        Label89.Text = "Min        Max"
        Label64.Text = "Voltage"
        Label90.Text = "Min        Max"
        Label65.Text = "Polar"
        Label91.Text = "AC/DC"
        Label66.Text = "Travel speed"
        Label92.Text = "mm/min"
        Label67.Text = "Gas"
        Label93.Text = "L/min"
        Label68.Text = "Heat input"
        Label94.Text = "KJ/mm"
        Label69.Text = "Heat treatment"
        Label70.Text = "Process"
        Label71.Text = "PWHT"
        Label72.Text = "Min°"
        Label73.Text = "Max°"
        Label74.Text = "Soaking"
        Label75.Text = "mm/min"
        Label76.Text = "Heat rates"
        Label77.Text = "C/h"
        Label78.Text = "Cool rates"
        Label79.Text = "Degree C°/h"
        Label80.Text = "Starting temp min°"
        Label81.Text = "Max°"
        Label82.Text = "Interpass temperature"
        Label83.Text = "Temp control"
        Label97.Text = "L/min"
        Label99.Text = "Plasma"
        Label100.Text = "Root face"
        Label101.Text = "Fillet Weld"
        Label135.Text = "Heat input calculated according:1011-1"
        Label138.Text = "Side2:Nr"
        TextBox10.Text = "1"
        TextBox175.Text = "Certification:"
        TextBox184.Text = "En:"
        TextBox188.Text = "Weld responsible:"
        ' The mirroring below must follow the English assignments for the same reason as in
        ' Svenska(): it copies whatever text page one holds at that moment.
        TextBox196.Text = "Approved for production en:1090-2-xxxx"

        WPS_sid2.Label1z.Text = Label58.Text
        WPS_sid2.Label2z.Text = Label59.Text
        WPS_sid2.Label3z.Text = Label60.Text
        WPS_sid2.Label4z.Text = Label61.Text
        WPS_sid2.Label5z.Text = Label62.Text
        WPS_sid2.Label6z.Text = Label63.Text
        WPS_sid2.Label7z.Text = Label64.Text
        WPS_sid2.Label8z.Text = Label65.Text
        WPS_sid2.Label9z.Text = Label66.Text
        WPS_sid2.Label10z.Text = Label67.Text
        WPS_sid2.Label11z.Text = Label68.Text
        WPS_sid2.Label12z.Text = "Welding Instructions"
        WPS_sid2.Label84z.Text = Label84.Text
        WPS_sid2.Label85z.Text = Label85.Text
        WPS_sid2.Label86z.Text = Label86.Text
        WPS_sid2.Label87z.Text = Label87.Text

        WPS_sid2.Label88z.Text = Label88.Text
        WPS_sid2.Label89z.Text = Label89.Text
        WPS_sid2.Label90z.Text = Label90.Text
        WPS_sid2.Label91z.Text = Label91.Text
        WPS_sid2.Label92z.Text = Label92.Text
        WPS_sid2.Label93z.Text = Label93.Text
        WPS_sid2.Label94z.Text = Label94.Text
        WPS_sid2.TextBox97z.Text = Label135.Text
        WPS_sid2.TextBox98z.Text = TextBox175.Text
        WPS_sid2.TextBox101z.Text = TextBox188.Text


    End Sub

    ''' <summary>
    ''' Loads a joint sketch into PictureBox1, and is shared by the menu item and Button23. Before
    ''' the dialog opens it puts the drawing state back to defaults: the counter goes to zero, the
    ''' box is reset, dType is cleared and every drawing-tool button returns to silver.
    ''' </summary>
    Private Sub HämtafogarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HämtafogarToolStripMenuItem.Click, Button23.Click

        NumericUpDown1.Value = 0
        Hjälp.Close()
        Call ResetPictureBox(PictureBox1)
        dType = False
        dType = False
        dType = False
        dType = False
        dType = False
        btn_Line.BackColor = Color.Silver
        btn_Rect.BackColor = Color.Silver
        btn_Ellipse.BackColor = Color.Silver
        btn_Curve.BackColor = Color.Silver
        Btn_Erase.BackColor = Color.Silver
        btn_Exit.BackColor = Color.Silver
        Button19.BackColor = Color.Silver
        ' Calling Select on the three radio buttons one after another moves focus through them,
        ' ending on RadioButton8.
        RadioButton6.Select()
        RadioButton7.Select()
        RadioButton8.Select()

        Try

            Dim ofd As New OpenFileDialog

            ofd.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
            ofd.Filter = "Bitmap Files|*.bmp|JPEG Files|*.jpg|Gif Files|*.gif|Png Files|*.png"
            ' FilterIndex 2 preselects JPEG, because the filter here lists Bitmap first, unlike
            ' the save handler's order.
            ofd.FilterIndex = 2

            If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' myAL is cleared only when a file is chosen, so cancelling the dialog leaves it
                ' as it was, even though the box itself has already been reset above.
                myAL.Clear()
                PictureBox1.Invalidate()
                ' The path is shown in TextBox182 and then read back from it, so ImageLocation
                ' gets exactly the text shown in the field. The image is shown centred at its own
                ' size.
                TextBox182.Text = ofd.FileName
                PictureBox1.ImageLocation = TextBox182.Text
                PictureBox1.SizeMode = PictureBoxSizeMode.CenterImage
            End If
            ' These two lines run whether the dialog was confirmed or cancelled.
            ToolStrip1.BackColor = Color.White
            ToolStrip1.Focus()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' This call sits outside the Try, so it runs after a cancelled dialog and after a caught
        ' error as well as after a successful load.
        ActivateAllTurnButtons()

    End Sub


End Class
