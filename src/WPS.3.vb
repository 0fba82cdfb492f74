' Restores a saved document into the WPS form, blanks page one's entry fields, prepares the form
' when it loads, and saves edits to three lookup tables. loadwps asks for a file and clears the
' current values with cleanUpForAAWhile. It then reads the streams of a loadwps object: two
' pictures, a line-per-field text stream for page one, another for the TextBoxes of WPS_sid2, and
' a rich-text stream. Page-one fields are matched purely by position, so the order of assignments
' is the file format. WPS_Load fills the data set, may copy the .mdb file to a per-user folder and
' rewrite the saved connection string, then hides panels and calls Init. Each Button handler
' commits one BindingSource and pushes its table through its TableAdapter.
Imports System.IO
Imports System.Drawing
Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    Public Sub loadwps()
        Dim openwps As New OpenFileDialog
        openwps.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        openwps.Filter = "XML Filer (*.xml)|*.xml" + "|Alla Filer (*.*)|*.*"
        ' FilterIndex is 1-based, so 1 selects the XML entry of the two-entry filter.
        openwps.FilterIndex = 1
        ' This replaces the InitialDirectory set above, so the dialog opens in the WPSER_PDF
        ' folder under Documents; RestoreDirectory puts the process's current directory back after
        ' the dialog closes.
        openwps.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\WPSER_PDF\"
        openwps.RestoreDirectory = True

        If (openwps.ShowDialog() = DialogResult.OK) Then
            ' Clearing happens only after OK and before parsing. A file that fails partway
            ' therefore leaves the earlier fields filled and the later TextBoxes and ComboBoxes
            ' blank, not showing the previous document.
            cleanUpForAAWhile()
            ' myAL is emptied and PictureBox1's image dropped together, so nothing drawn for the
            ' previous document survives in either.
            myAL.Clear()
            PictureBox1.Image = Nothing
            btn_Line.BackColor = Color.Silver
            btn_Rect.BackColor = Color.Silver
            btn_Ellipse.BackColor = Color.Silver
            btn_Curve.BackColor = Color.Silver
            Btn_Erase.BackColor = Color.Silver
            btn_Exit.BackColor = Color.Silver
            Button19.BackColor = Color.Silver

            ' loadwps here is a type with the same name as this method; the members read below
            ' (fog1, logo, wpssid1, wpssid2, rtbox) are used as streams through Length, Seek and
            ' readers.
            Dim wpsfil As loadwps = New loadwps(openwps.FileName)


            Try
                ' A stream of 10 bytes or fewer counts as no picture: a 0- or 10-byte fog1 leaves
                ' PictureBox1 empty, while 11 bytes or more is decoded.
                If wpsfil.fog1.Length > 10 Then
                    PictureBox1.Image = Image.FromStream(wpsfil.fog1)
                    'Spar fogbild som temporärfil
                    'Hämta sökv till tempfil
                    Dim sStempfil As String
                    ' GetTempFileName creates an empty, uniquely named file and returns its path,
                    ' and Save writes the bitmap into it. Setting ImageLocation then makes
                    ' PictureBox1 load from that path, replacing the image set from the stream
                    ' just above.
                    sStempfil = IO.Path.GetTempFileName
                    'Skapar Bildobjektet
                    Dim objBildobjekt As Bitmap
                    objBildobjekt = New Bitmap(Bitmap.FromStream(wpsfil.fog1))
                    'Skriver bildobjektet till filen 
                    objBildobjekt.Save(sStempfil)
                    'Laddar bilden i bildobjektet till PictureBox
                    PictureBox1.ImageLocation = sStempfil
                End If
                ' A failure while decoding fog1 skips the logo too, since both share this Try; the
                ' empty Catch lets the text loading below run regardless.
                If wpsfil.logo.Length > 10 Then
                    PictureBox2.Image = Image.FromStream(wpsfil.logo)
                End If

            Catch ex As Exception

            End Try
            Try
                ' When there is no page-one stream, the fields stay blank from the clearing above.
                If Not wpsfil.wpssid1 Is Nothing Then
                    Dim input As New StreamReader(wpsfil.wpssid1)
                    ' The seek runs before the first ReadLine, while the reader has buffered
                    ' nothing, so reading starts at byte 0 even if the stream was left at its end.
                    wpsfil.wpssid1.Seek(0, SeekOrigin.Begin) 'Laddar form1 systematiskt
                    'till formulär 1
                    Me.DateTimePicker1.Text = input.ReadLine 'Datum

                    ' From here each ReadLine feeds exactly one control, so the line order is the
                    ' contract: adding, removing or reordering an assignment shifts every later
                    ' field. Once the stream ends, ReadLine returns Nothing and the remaining
                    ' controls get Nothing as their text.
                    Me.ComboBox1.Text = input.ReadLine 'kundnamn

                    Me.ComboBox2.Text = input.ReadLine 'Kiss id
                    Me.ComboBox3.Text = input.ReadLine
                    Me.ComboBox4.Text = input.ReadLine
                    Me.ComboBox5.Text = input.ReadLine
                    Me.ComboBox6.Text = input.ReadLine
                    Me.ComboBox7.Text = input.ReadLine
                    Me.ComboBox8.Text = input.ReadLine
                    Me.ComboBox9.Text = input.ReadLine
                    Me.ComboBox10.Text = input.ReadLine
                    Me.ComboBox11.Text = input.ReadLine
                    Me.ComboBox12.Text = input.ReadLine
                    Me.ComboBox13.Text = input.ReadLine
                    Me.ComboBox14.Text = input.ReadLine

                    Me.ComboBox15.Text = input.ReadLine
                    Me.ComboBox16.Text = input.ReadLine
                    Me.ComboBox17.Text = input.ReadLine

                    Me.ComboBox18.Text = input.ReadLine
                    Me.ComboBox19.Text = input.ReadLine
                    Me.ComboBox20.Text = input.ReadLine
                    Me.ComboBox21.Text = input.ReadLine
                    Me.ComboBox22.Text = input.ReadLine 'sid 1
                    Me.ComboBox23.Text = input.ReadLine
                    ' The TextBox sequence skips numbers (no TextBox9, 13 to 15 or 17), so a
                    ' control's number is not its position in the file.
                    Me.TextBox2.Text = input.ReadLine
                    Me.TextBox3.Text = input.ReadLine

                    Me.TextBox4.Text = input.ReadLine
                    Me.TextBox5.Text = input.ReadLine
                    Me.TextBox6.Text = input.ReadLine
                    Me.TextBox7.Text = input.ReadLine
                    Me.TextBox8.Text = input.ReadLine
                    Me.TextBox10.Text = input.ReadLine
                    Me.TextBox11.Text = input.ReadLine
                    Me.TextBox12.Text = input.ReadLine
                    Me.TextBox16.Text = input.ReadLine
                    Me.TextBox18.Text = input.ReadLine
                    Me.TextBox19.Text = input.ReadLine
                    Me.TextBox20.Text = input.ReadLine
                    Me.TextBox21.Text = input.ReadLine
                    Me.TextBox22.Text = input.ReadLine 'sid 1 
                    Me.TextBox23.Text = input.ReadLine
                    Me.TextBox24.Text = input.ReadLine
                    Me.TextBox25.Text = input.ReadLine
                    Me.TextBox26.Text = input.ReadLine
                    Me.TextBox27.Text = input.ReadLine
                    Me.TextBox28.Text = input.ReadLine
                    Me.TextBox29.Text = input.ReadLine
                    Me.TextBox30.Text = input.ReadLine
                    Me.TextBox31.Text = input.ReadLine
                    Me.TextBox32.Text = input.ReadLine 'sid 1
                    Me.TextBox33.Text = input.ReadLine
                    Me.TextBox34.Text = input.ReadLine
                    Me.TextBox35.Text = input.ReadLine
                    Me.TextBox36.Text = input.ReadLine
                    Me.TextBox37.Text = input.ReadLine
                    Me.TextBox38.Text = input.ReadLine
                    Me.TextBox39.Text = input.ReadLine

                    Me.TextBox40.Text = input.ReadLine
                    Me.TextBox41.Text = input.ReadLine
                    Me.TextBox42.Text = input.ReadLine
                    Me.TextBox43.Text = input.ReadLine
                    Me.TextBox44.Text = input.ReadLine
                    Me.TextBox45.Text = input.ReadLine
                    Me.TextBox46.Text = input.ReadLine 'sid 1
                    Me.TextBox47.Text = input.ReadLine
                    Me.TextBox48.Text = input.ReadLine
                    Me.TextBox49.Text = input.ReadLine
                    Me.TextBox50.Text = input.ReadLine
                    Me.TextBox51.Text = input.ReadLine
                    Me.TextBox52.Text = input.ReadLine
                    Me.TextBox53.Text = input.ReadLine
                    Me.TextBox54.Text = input.ReadLine
                    Me.TextBox55.Text = input.ReadLine
                    Me.TextBox56.Text = input.ReadLine 'sid 1 
                    Me.TextBox57.Text = input.ReadLine
                    Me.TextBox58.Text = input.ReadLine
                    Me.TextBox59.Text = input.ReadLine
                    Me.TextBox60.Text = input.ReadLine
                    Me.TextBox61.Text = input.ReadLine
                    Me.TextBox62.Text = input.ReadLine
                    Me.TextBox63.Text = input.ReadLine
                    Me.TextBox64.Text = input.ReadLine
                    Me.TextBox65.Text = input.ReadLine
                    Me.TextBox66.Text = input.ReadLine
                    Me.TextBox67.Text = input.ReadLine
                    Me.TextBox68.Text = input.ReadLine
                    Me.TextBox69.Text = input.ReadLine
                    Me.TextBox70.Text = input.ReadLine
                    Me.TextBox71.Text = input.ReadLine
                    Me.TextBox72.Text = input.ReadLine
                    Me.TextBox73.Text = input.ReadLine
                    Me.TextBox74.Text = input.ReadLine
                    Me.TextBox75.Text = input.ReadLine
                    Me.TextBox76.Text = input.ReadLine
                    Me.TextBox77.Text = input.ReadLine
                    Me.TextBox78.Text = input.ReadLine
                    Me.TextBox79.Text = input.ReadLine
                    Me.TextBox80.Text = input.ReadLine
                    Me.TextBox81.Text = input.ReadLine
                    Me.TextBox82.Text = input.ReadLine
                    Me.TextBox83.Text = input.ReadLine
                    Me.TextBox84.Text = input.ReadLine
                    Me.TextBox85.Text = input.ReadLine
                    Me.TextBox86.Text = input.ReadLine
                    Me.TextBox87.Text = input.ReadLine
                    Me.TextBox88.Text = input.ReadLine
                    Me.TextBox89.Text = input.ReadLine
                    Me.TextBox90.Text = input.ReadLine
                    Me.TextBox91.Text = input.ReadLine
                    Me.TextBox92.Text = input.ReadLine
                    Me.TextBox93.Text = input.ReadLine
                    Me.TextBox94.Text = input.ReadLine
                    Me.TextBox95.Text = input.ReadLine
                    Me.TextBox96.Text = input.ReadLine
                    Me.TextBox97.Text = input.ReadLine
                    Me.TextBox98.Text = input.ReadLine
                    Me.TextBox99.Text = input.ReadLine
                    Me.TextBox100.Text = input.ReadLine
                    Me.TextBox101.Text = input.ReadLine
                    Me.TextBox102.Text = input.ReadLine
                    Me.TextBox103.Text = input.ReadLine
                    Me.TextBox104.Text = input.ReadLine
                    Me.TextBox105.Text = input.ReadLine
                    Me.TextBox106.Text = input.ReadLine
                    Me.TextBox107.Text = input.ReadLine
                    Me.TextBox108.Text = input.ReadLine
                    Me.TextBox109.Text = input.ReadLine
                    Me.TextBox110.Text = input.ReadLine
                    Me.TextBox111.Text = input.ReadLine
                    Me.TextBox112.Text = input.ReadLine
                    Me.TextBox113.Text = input.ReadLine
                    Me.TextBox114.Text = input.ReadLine
                    Me.TextBox115.Text = input.ReadLine
                    Me.TextBox116.Text = input.ReadLine
                    Me.TextBox117.Text = input.ReadLine
                    Me.TextBox118.Text = input.ReadLine
                    Me.TextBox119.Text = input.ReadLine
                    Me.TextBox120.Text = input.ReadLine
                    Me.TextBox121.Text = input.ReadLine
                    Me.TextBox122.Text = input.ReadLine
                    Me.TextBox123.Text = input.ReadLine
                    Me.TextBox124.Text = input.ReadLine
                    Me.TextBox125.Text = input.ReadLine
                    Me.TextBox126.Text = input.ReadLine
                    Me.TextBox127.Text = input.ReadLine
                    Me.TextBox128.Text = input.ReadLine
                    Me.TextBox129.Text = input.ReadLine
                    Me.TextBox130.Text = input.ReadLine
                    Me.TextBox131.Text = input.ReadLine
                    Me.TextBox132.Text = input.ReadLine
                    Me.TextBox133.Text = input.ReadLine
                    Me.TextBox134.Text = input.ReadLine
                    Me.TextBox135.Text = input.ReadLine
                    Me.TextBox136.Text = input.ReadLine
                    Me.TextBox137.Text = input.ReadLine
                    Me.TextBox138.Text = input.ReadLine
                    Me.TextBox139.Text = input.ReadLine
                    Me.TextBox140.Text = input.ReadLine
                    Me.TextBox141.Text = input.ReadLine
                    Me.TextBox142.Text = input.ReadLine
                    Me.TextBox143.Text = input.ReadLine
                    Me.TextBox144.Text = input.ReadLine
                    Me.TextBox145.Text = input.ReadLine
                    Me.TextBox146.Text = input.ReadLine
                    Me.TextBox147.Text = input.ReadLine
                    Me.TextBox148.Text = input.ReadLine
                    Me.TextBox149.Text = input.ReadLine
                    Me.TextBox150.Text = input.ReadLine
                    Me.TextBox151.Text = input.ReadLine
                    Me.TextBox152.Text = input.ReadLine
                    Me.TextBox153.Text = input.ReadLine
                    Me.TextBox154.Text = input.ReadLine
                    Me.TextBox155.Text = input.ReadLine
                    Me.TextBox156.Text = input.ReadLine
                    Me.TextBox157.Text = input.ReadLine
                    Me.TextBox158.Text = input.ReadLine
                    Me.TextBox159.Text = input.ReadLine
                    Me.TextBox160.Text = input.ReadLine
                    Me.TextBox161.Text = input.ReadLine
                    Me.TextBox162.Text = input.ReadLine
                    Me.TextBox163.Text = input.ReadLine
                    Me.TextBox164.Text = input.ReadLine
                    Me.TextBox165.Text = input.ReadLine
                    Me.TextBox166.Text = input.ReadLine
                    Me.TextBox167.Text = input.ReadLine
                    Me.TextBox168.Text = input.ReadLine
                    Me.TextBox169.Text = input.ReadLine
                    Me.TextBox170.Text = input.ReadLine
                    Me.TextBox171.Text = input.ReadLine
                    Me.TextBox172.Text = input.ReadLine
                    Me.TextBox173.Text = input.ReadLine
                    ' After TextBox173 the order jumps to 175, then 187 to 189, then 195 to 198.
                    Me.TextBox175.Text = input.ReadLine
                    Me.TextBox187.Text = input.ReadLine
                    Me.TextBox188.Text = input.ReadLine
                    Me.TextBox189.Text = input.ReadLine
                    Me.TextBox195.Text = input.ReadLine
                    Me.TextBox196.Text = input.ReadLine
                    Me.TextBox197.Text = input.ReadLine
                    Me.TextBox198.Text = input.ReadLine
                    ' Labels are part of the positional format as well, again with gaps (no
                    ' Label29, 30, 95, 96 or 98), and cleanUpForAAWhile never blanks them, so only
                    ' this step changes their text.
                    Me.Label1.Text = input.ReadLine
                    Me.Label2.Text = input.ReadLine
                    Me.Label3.Text = input.ReadLine
                    Me.Label4.Text = input.ReadLine
                    Me.Label5.Text = input.ReadLine
                    Me.Label6.Text = input.ReadLine
                    Me.Label7.Text = input.ReadLine
                    Me.Label8.Text = input.ReadLine
                    Me.Label9.Text = input.ReadLine
                    Me.Label10.Text = input.ReadLine
                    Me.Label11.Text = input.ReadLine
                    Me.Label12.Text = input.ReadLine
                    Me.Label13.Text = input.ReadLine
                    Me.Label14.Text = input.ReadLine
                    Me.Label15.Text = input.ReadLine
                    Me.Label16.Text = input.ReadLine
                    Me.Label17.Text = input.ReadLine
                    Me.Label18.Text = input.ReadLine
                    Me.Label19.Text = input.ReadLine
                    Me.Label20.Text = input.ReadLine
                    Me.Label21.Text = input.ReadLine
                    Me.Label22.Text = input.ReadLine
                    Me.Label23.Text = input.ReadLine
                    Me.Label24.Text = input.ReadLine
                    Me.Label25.Text = input.ReadLine
                    Me.Label26.Text = input.ReadLine
                    Me.Label27.Text = input.ReadLine
                    Me.Label28.Text = input.ReadLine
                    Me.Label31.Text = input.ReadLine
                    Me.Label32.Text = input.ReadLine
                    Me.Label33.Text = input.ReadLine
                    Me.Label34.Text = input.ReadLine
                    Me.Label35.Text = input.ReadLine
                    Me.Label36.Text = input.ReadLine
                    Me.Label37.Text = input.ReadLine
                    Me.Label38.Text = input.ReadLine
                    Me.Label39.Text = input.ReadLine
                    Me.Label40.Text = input.ReadLine
                    Me.Label41.Text = input.ReadLine
                    Me.Label42.Text = input.ReadLine
                    Me.Label43.Text = input.ReadLine
                    Me.Label44.Text = input.ReadLine
                    Me.Label45.Text = input.ReadLine
                    Me.Label46.Text = input.ReadLine
                    Me.Label47.Text = input.ReadLine
                    Me.Label48.Text = input.ReadLine
                    Me.Label49.Text = input.ReadLine
                    Me.Label50.Text = input.ReadLine
                    Me.Label51.Text = input.ReadLine
                    Me.Label52.Text = input.ReadLine
                    Me.Label53.Text = input.ReadLine
                    Me.Label54.Text = input.ReadLine
                    Me.Label55.Text = input.ReadLine
                    Me.Label56.Text = input.ReadLine
                    Me.Label57.Text = input.ReadLine
                    Me.Label58.Text = input.ReadLine
                    Me.Label59.Text = input.ReadLine
                    Me.Label60.Text = input.ReadLine
                    Me.Label61.Text = input.ReadLine
                    Me.Label62.Text = input.ReadLine
                    Me.Label63.Text = input.ReadLine
                    Me.Label64.Text = input.ReadLine
                    Me.Label65.Text = input.ReadLine
                    Me.Label66.Text = input.ReadLine
                    Me.Label67.Text = input.ReadLine
                    Me.Label68.Text = input.ReadLine
                    Me.Label69.Text = input.ReadLine
                    Me.Label70.Text = input.ReadLine
                    Me.Label71.Text = input.ReadLine
                    Me.Label72.Text = input.ReadLine
                    Me.Label73.Text = input.ReadLine
                    Me.Label74.Text = input.ReadLine
                    Me.Label75.Text = input.ReadLine
                    Me.Label76.Text = input.ReadLine
                    Me.Label77.Text = input.ReadLine
                    Me.Label78.Text = input.ReadLine
                    Me.Label79.Text = input.ReadLine
                    Me.Label80.Text = input.ReadLine
                    Me.Label81.Text = input.ReadLine
                    Me.Label82.Text = input.ReadLine
                    Me.Label83.Text = input.ReadLine
                    Me.Label84.Text = input.ReadLine
                    Me.Label85.Text = input.ReadLine 'sid 1 
                    Me.Label86.Text = input.ReadLine
                    Me.Label87.Text = input.ReadLine
                    Me.Label88.Text = input.ReadLine
                    Me.Label89.Text = input.ReadLine
                    Me.Label90.Text = input.ReadLine
                    Me.Label91.Text = input.ReadLine
                    Me.Label92.Text = input.ReadLine
                    Me.Label93.Text = input.ReadLine
                    Me.Label94.Text = input.ReadLine
                    Me.Label97.Text = input.ReadLine
                    Me.Label99.Text = input.ReadLine
                    Me.Label100.Text = input.ReadLine
                    Me.Label101.Text = input.ReadLine
                    ' Label130 and Label131 are hidden in WPS_Load, yet they still consume a line
                    ' each here.
                    Me.Label130.Text = input.ReadLine
                    Me.Label131.Text = input.ReadLine
                    Me.Label135.Text = input.ReadLine
                    Me.Label137.Text = input.ReadLine
                    Me.Label138.Text = input.ReadLine
                    ' TextBox184 comes last, after every label, so its line sits at the very end
                    ' of the page-one block.
                    Me.TextBox184.Text = input.ReadLine

                    'Laddar form2
                End If
                ' Page two is matched by enumeration order, not by name. TextBoxes take lines in
                ' the order their Controls collections list them: first those inside Panel1, then
                ' those placed directly on WPS_sid2. Moving or re-adding a TextBox in the designer
                ' changes which line it gets, and other control types consume no line.
                If Not wpsfil.wpssid2 Is Nothing Then
                    Dim input As New StreamReader(wpsfil.wpssid2)
                    wpsfil.wpssid2.Seek(0, SeekOrigin.Begin)
                    Dim Ctrl1 As Object
                    Dim Ctrl2 As Object
                    For Each Ctrl1 In WPS_sid2.Panel1.Controls
                        If TypeOf Ctrl1 Is TextBox Then
                            ' Each line passes through fixlb with "load" before display; Ctrl1 is
                            ' typed Object, so .text is resolved late-bound at run time.
                            Ctrl1.text = fixlb("load", input.ReadLine)

                        End If
                    Next Ctrl1
                    For Each Ctrl2 In WPS_sid2.Controls
                        If TypeOf Ctrl2 Is TextBox Then
                            Ctrl2.text = fixlb("load", input.ReadLine)
                        End If
                    Next Ctrl2

                End If

                'laddar rtb
                If wpsfil.rtbox.Length > 10 Then
                    ' The rich-text stream is rewound so LoadFile reads from the start; RichText
                    ' mode expects RTF content, and a stream that isn't RTF throws into the Catch
                    ' below.
                    wpsfil.rtbox.Seek(0, SeekOrigin.Begin)
                    WPS_sid2.RichTextBox2.LoadFile(wpsfil.rtbox, RichTextBoxStreamType.RichText)
                End If
            Catch ex As Exception
                ' Every exception from the field, page-two or rich-text loading lands here and
                ' shows the same fixed message, whatever the real cause.
                MessageBox.Show("Ni har inte valt någon fil")

            End Try
        End If
        ' These copies sit outside the If, so they run even when the dialog is cancelled, pushing
        ' the form's current values into WPS_sid2's header labels.
        WPS_sid2.Label15z.Text = Me.Label137.Text
        WPS_sid2.Label1.Text = Me.ComboBox1.Text
        WPS_sid2.Label10.Text = TextBox2.Text
        WPS_sid2.Label11.Text = TextBox4.Text
        WPS_sid2.Label12.Text = TextBox8.Text

    End Sub

    ''' <summary>
    ''' Blanks page one's fields, TextBox2–198 and ComboBox1–23, wherever they sit on the form. The
    ''' caption labels keep their text, since the callers read them right after.
    ''' </summary>
    Private Sub cleanUpForAAWhile()
        ' Controls.Find with True searches nested containers and returns an empty array when no
        ' control has the name, so gaps in the numbering pass silently; a name found more than
        ' once is cleared in every match.
        For i As Integer = 2 To 198
            For Each c As Control In Controls.Find("TextBox" & i, True)
                c.Text = String.Empty
            Next
        Next
        For i As Integer = 1 To 23
            For Each c As Control In Controls.Find("ComboBox" & i, True)
                c.Text = String.Empty
            Next
        Next
    End Sub

    ''' <summary>
    ''' Has exactly the effect of cleanUpForAAWhile, blanking the same TextBox and ComboBox range.
    ''' </summary>
    Private Sub cleanUpForBWhile()
        cleanUpForAAWhile()
    End Sub


    ''' <summary>
    ''' Fills the lookup tables, checks display scaling and the licens flag, and makes sure a
    ''' per-user copy of the database file exists. It then sets the form's initial selections and
    ''' visibility before handing over to Init.
    ''' </summary>
    Private Sub WPS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first three grids are sorted ascending on their first column and then filled, while
        ' Jämförelse is filled unsorted. These four tables load before the database check further
        ' down, so on a first run they use the connection string as it stood before any rewrite.
        TillsatsmaterialDataGridView.Sort(TillsatsmaterialDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Me.TillsatsmaterialTableAdapter.Fill(Me._Databas_RENSALIXDataSet.Tillsatsmaterial)
        ASME_grundmaterialDataGridView.Sort(ASME_grundmaterialDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Me.ASME_grundmaterialTableAdapter.Fill(Me._Databas_RENSALIXDataSet.ASME_grundmaterial)
        Me.JämförelseTableAdapter.Fill(Me._Databas_RENSALIXDataSet.Jämförelse)
        EN_grundmaterialDataGridView.Sort(EN_grundmaterialDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Me.EN_grundmaterialTableAdapter.Fill(Me._Databas_RENSALIXDataSet._EN_grundmaterial)
        ' Mono's BindingSource stays on its row after "+"; this runs after the navigators' AddNew.
        AddHandler BindingNavigatorAddNewItem.Click, AddressOf EN_grundmaterialBindingSource.MoveLast
        AddHandler BindingNavigatorAddNewItem1.Click, AddressOf JämförelseBindingSource.MoveLast
        AddHandler BindingNavigatorAddNewItem2.Click, AddressOf ASME_grundmaterialBindingSource.MoveLast
        AddHandler BindingNavigatorAddNewItem3.Click, AddressOf TillsatsmaterialBindingSource.MoveLast

        ' 96 DPI is 100% scaling; anything above it triggers a warning, but loading continues
        ' either way.
        Dim g As Graphics = Me.CreateGraphics()
        If g.DpiX > 96 Then
            MsgBox("Dina inställningar för 'Gör det enklare att läsa det som visas på skärmen' i kontrollpanelen är inställd på annat värde än 100%, ändra detta värde till 100% om ni vill köra programmet korrekt.", MsgBoxStyle.Critical, "Fönsterhantering")
        End If
        ' Application.Exit closes the forms and then returns here, so the rest of this handler
        ' still executes.
        If Me.licens.exitnow Then
            Application.Exit()
        End If
        ' When HIDEME is True the form is hidden but still finishes loading.
        If HIDEME = True Then
            Me.Hide()

        End If

        Dim delar() As String
        ' The saved connection string is split on semicolons, and only a part containing "Data
        ' Source" triggers the database check.
        delar = Split((My.Settings.Databas_RENSALIXConnectionString), ";")
        Dim piece As String
        Dim My_string As String = ""
        Dim tid() As String
        Dim path1, path2

        'loop through the broken string array 
        For Each piece In delar
            'Search for a Substring within the string and loop if any found 
            If InStr(piece, "Data Source") <> 0 Then
                ' tid(0) is the text before "=" in that part; it is reused as the key when the
                ' string is rebuilt.
                tid = Split(piece, "=")
                Dim mydocs As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
                ' The application-data path is split on backslashes and rejoined without its last
                ' segment, giving its parent folder: for C:\A\B\C the split gives four parts, the
                ' loop joins indices 1 and 2, and datapath becomes C:\A\B.
                Dim split1() As String = Split(mydocs, "\")

                Dim datapath As String = split1(0)
                For i As Integer = 1 To split1.Length - 2
                    datapath = datapath + "\" + split1(i)
                Next i

                ' installationpath is the folder of the running assembly, where the shipped
                ' database file is looked for.
                Dim installationpath As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location())

                path1 = installationpath + "\Databas-RENSALIX.mdb"
                path2 = datapath + "\Databas-RENSALIX.mdb"
                ' The copy happens only when the shipped file exists and no personal copy exists
                ' yet; if the personal copy is already there, the connection string is left
                ' untouched.
                If IO.File.Exists(path1) Then

                    If Not IO.File.Exists(path2) Then
                        IO.File.Copy(path1, path2)
                        MsgBox("No personal database could be found, one has been created and populated for you.")

                        ' The new string keeps only the first part plus the Data Source key:
                        ' Provider=P;Data Source=D;X=Y becomes Provider=P;Data Source= followed by
                        ' path2, and parts after the first are not carried over.
                        My_string = delar(0) + ";" + tid(0) + "=" & path2

                        My.Settings.Databas_RENSALIXConnectionString = My_string

                        ' Save writes the setting to the user's configuration and Reload reads it
                        ' back from there, so later reads of My.Settings see the new path.
                        My.Settings.Save()
                        My.Settings.Reload()

                    End If
                End If
            End If
        Next piece

        ' The remaining tables are filled only after the database check has run.
        Me.WolframTableAdapter.Fill(Me._Databas_RENSALIXDataSet.Wolfram)
        Me.SvetslägeTableAdapter.Fill(Me._Databas_RENSALIXDataSet.Svetsläge)
        Me.StandardTableAdapter.Fill(Me._Databas_RENSALIXDataSet.Standard)
        Me.Skyddsgaser2TableAdapter.Fill(Me._Databas_RENSALIXDataSet.Skyddsgaser2)
        Me.Skyddsgaser1TableAdapter.Fill(Me._Databas_RENSALIXDataSet.Skyddsgaser1)
        Me.RörTableAdapter.Fill(Me._Databas_RENSALIXDataSet.Rör)
        Me.RotstödTableAdapter.Fill(Me._Databas_RENSALIXDataSet.Rotstöd)
        Me.Rotskyddsgas1TableAdapter.Fill(Me._Databas_RENSALIXDataSet.Rotskyddsgas1)
        Me.RengöringTableAdapter.Fill(Me._Databas_RENSALIXDataSet.Rengöring)
        Me.Plasma_gasTableAdapter.Fill(Me._Databas_RENSALIXDataSet.Plasma_gas)
        Me.PendlingTableAdapter.Fill(Me._Databas_RENSALIXDataSet.Pendling)
        Me.Mejsling_rotTableAdapter.Fill(Me._Databas_RENSALIXDataSet.Mejsling_rot)

        Me.HäftningTableAdapter.Fill(Me._Databas_RENSALIXDataSet.Häftning)
        Me.GashylsaTableAdapter.Fill(Me._Databas_RENSALIXDataSet.Gashylsa)
        Me.FogtypTableAdapter.Fill(Me._Databas_RENSALIXDataSet.Fogtyp)
        Me.FogberedningTableAdapter.Fill(Me._Databas_RENSALIXDataSet.Fogberedning)
        Me.En_tvåsidigTableAdapter.Fill(Me._Databas_RENSALIXDataSet.En_tvåsidig)

        WPS_sid2.RadioButton2.Select()
        Me.RadioButton10.Select()
        Me.RadioButton6.Select()
        Me.RadioButton7.Select()
        Me.RadioButton8.Select()

        Me.GroupBox1.Visible = False

        Me.GroupBox2.Visible = False

        Me.GroupBox3.Visible = False

        Me.GroupBox5.Visible = False

        Me.GroupBox6.Visible = False

        Me.GroupBox10.Visible = False


        Me.Grp_EN_Material.Hide()
        Me.Grp_ASME.Hide()
        Me.Grp_tillsatsmat2.Hide()

        Me.Grp_EN_grundmat.Visible = False
        Me.Grp_jämförelse_grundmat.Visible = False
        Me.Grp_ASME_grundmat.Visible = False
        Me.Grp_tillsats.Visible = False
        Me.Grp_materialstandard.Visible = False


        ' hämta-knappar ska inte vara synliga förrän en ny SVETS ska läggas till. 


        Me.Btn1_hämta_en_grundmat.Visible = False
        Me.Btn2_hämta_en_grundmat.Visible = False
        Me.Btn3_hämta_en_grundmat.Visible = False
        Me.Btn1_hämta_asme_grundmat.Visible = False
        Me.Btn2_hämta_asme_grundmat.Visible = False
        Me.Btn3_hämta_asme_grundmat.Visible = False
        Me.Btn1_Tillsats.Visible = False
        Me.Btn2_Tillsats.Visible = False
        Me.Btn3_Tillsats.Visible = False
        WPS_sid2.GroupBox1.Hide()
        Me.TextBox182.Hide()
        Me.TextBox194.Hide()
        Me.Label130.Hide()
        Me.Label131.Hide()
        Me.Grp_Förslag_tillsats.Visible = False
        Me.Button45.Hide()

        PictureBox1.Image = My.Resources.Trs
        Me.ResetPictureBox(PictureBox1)

        Try
            Dim theImage As New Bitmap(Me.Icon.Width, Me.Icon.Height)
            Dim g2 As Graphics = Graphics.FromImage(theImage)
            g2.DrawIcon(Me.Icon, 0, 0)

            ' The setting is appended directly to the application base directory, so
            ' My.Settings.Logo holds a path relative to it. A missing or unreadable file is
            ' swallowed by the empty Catch, leaving PictureBox2 as it was.
            PictureBox2.Image = Image.FromFile(AppDomain.CurrentDomain.BaseDirectory + My.Settings.Logo)
            g2.Dispose()

        Catch ex As Exception

        End Try
        ' Init, DeactivateAllTurnButtons and Svenska run last, after every table is filled and
        ' every panel hidden.
        ToolStrip1.Focus()
        Init()
        DeactivateAllTurnButtons()
        Svenska()

    End Sub


    ''' <summary>
    ''' Commits pending edits on the Rör binding source and writes that table back to the database,
    ''' reporting how many rows changed.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' EndEdit moves the value still being edited into the DataTable; without it, the
            ' current row's change would not be among the rows Update sends.
            Me.RörBindingSource.EndEdit()
            Dim x As Integer = 0 'sparar 
            ' Update returns the number of rows inserted, updated or deleted. The raw count is
            ' always shown first; 0 and 1 then get a second message, while 2 or more get none.
            x = Me.RörTableAdapter.Update(Me._Databas_RENSALIXDataSet.Rör)
            MessageBox.Show(x.ToString, "Informationen visar")
            If x = 0 Then
                MessageBox.Show("Kan inte spara en kopia!", "Informationen visade 0")
            End If
            If x = 1 Then

                MessageBox.Show("En ny uppdatering är registrerad och sparad OK", "Informationen visade 1")

            End If

            ' The button and TextBox17 are sent behind overlapping controls once the save has gone
            ' through; an exception skips this step.
            Button1.SendToBack()
            Me.TextBox17.SendToBack()

        Catch ex As Exception
            ' Any exception from EndEdit or Update ends here with a generic message, whatever the
            ' cause.
            MsgBox("Uppdateringen misslyckades")
        End Try
    End Sub


    ''' <summary>
    ''' Same save sequence as Button1_Click, here for the Svetsläge table.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.SvetslägeBindingSource.EndEdit()
            Dim x As Integer = 0 'sparar 
            x = Me.SvetslägeTableAdapter.Update(Me._Databas_RENSALIXDataSet.Svetsläge)
            MessageBox.Show(x.ToString, "Informationen visar")
            If x = 0 Then
                MessageBox.Show("Kan inte spara en kopia!", "Informationen visade 0")
            End If
            If x = 1 Then

                MessageBox.Show("En ny uppdatering är registrerad och sparad OK", "Informationen visade 1")

            End If
            ' SendToBack only changes z-order; the controls stay visible wherever nothing overlaps
            ' them.
            Button2.SendToBack()
            Me.TextBox176.SendToBack()

        Catch ex As Exception
            MsgBox("Uppdateringen misslyckades")
        End Try
    End Sub


    ''' <summary>
    ''' Same save sequence again, for the Pendling table, finishing with Button3 and TextBox177 sent
    ''' to the back.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Me.PendlingBindingSource.EndEdit()
            Dim x As Integer = 0 'sparar 
            x = Me.PendlingTableAdapter.Update(Me._Databas_RENSALIXDataSet.Pendling)
            MessageBox.Show(x.ToString, "Informationen visar")
            If x = 0 Then
                MessageBox.Show("Kan inte spara en kopia!", "Informationen visade 0")
            End If
            ' Exactly 1 row counts as success; several rows saved at once produce only the numeric
            ' message above.
            If x = 1 Then

                MessageBox.Show("En ny uppdatering är registrerad och sparad OK", "Informationen visade 1")

            End If
            Button3.SendToBack()
            Me.TextBox177.SendToBack()

        Catch ex As Exception
            MsgBox("Uppdateringen misslyckades")
        End Try
    End Sub

End Class
