' Saves everything entered on the form and on the WPS_sid2 page into one XML file that the user
' picks. savewps gathers the data into five in-memory streams: page one's control texts as plain
' lines, page two's text boxes as escaped lines, page two's rich text as RTF, a rendered copy of
' PictureBox1 and PictureBox2's own image. savefile then writes each stream as a base64 element
' under a WPS root. fixlb keeps each page-two value on a single line when saving and restores its
' line breaks when reading back. Both StreamWriters must be flushed before savefile reads their
' streams, because savefile takes the bytes straight from the underlying MemoryStreams.
Imports System.IO
Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks for a target file and builds all five streams only when the dialog returns OK; a
    ''' cancelled dialog writes nothing. The radio-button steps at the end run in either case.
    ''' </summary>
    Public Sub savewps()
        ' Stays empty unless the dialog is confirmed, and it is only read inside that branch.
        Dim filenames As String
        '!!!!Detta behöver du inte ta mer hänsyn till som programmerare.

        Dim sfd As New SaveFileDialog
        ' FilterIndex is 1-based, so the value 1 on the next line preselects the XML filter, the
        ' first pair in this string.
        sfd.Filter = "XML Filer (*.xml)|*.xml|Alla Filer(*.*)|*.*"
        sfd.FilterIndex = 1
        ' The dialog opens in the WPSER_PDF folder under My Documents; RestoreDirectory puts the
        ' process's current directory back after the dialog closes.
        sfd.InitialDirectory = My.Computer.FileSystem. _
            SpecialDirectories.MyDocuments & "\WPSER_PDF\"
        sfd.RestoreDirectory = True

        filenames = ""
        If sfd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' m is not written to disk here; it is handed to savefile as the WPS-SID1 element, so
            ' its contents become the file's first page block.
            Dim m As New MemoryStream
            Dim w As New StreamWriter(m)
            'här tar vi fram de hittills gjorda inmatningarna . och spara dom.
            Try

                filenames = sfd.FileName
                ' The lines carry no field names, so each value is known only by its position.
                ' Adding, removing or reordering any WriteLine in this block shifts every later
                ' value by one line.
                w.WriteLine(DateTimePicker1.Text.ToString)
                w.WriteLine(ComboBox1.Text.ToString)
                w.WriteLine(ComboBox2.Text.ToString)
                w.WriteLine(ComboBox3.Text.ToString)
                w.WriteLine(ComboBox4.Text.ToString)
                w.WriteLine(ComboBox5.Text.ToString)
                w.WriteLine(ComboBox6.Text.ToString)
                w.WriteLine(ComboBox7.Text.ToString)
                w.WriteLine(ComboBox8.Text.ToString)
                w.WriteLine(ComboBox9.Text.ToString)
                w.WriteLine(ComboBox10.Text.ToString)
                w.WriteLine(ComboBox11.Text.ToString)
                w.WriteLine(ComboBox12.Text.ToString)
                w.WriteLine(ComboBox13.Text.ToString)
                w.WriteLine(ComboBox14.Text.ToString)
                w.WriteLine(ComboBox15.Text.ToString)
                w.WriteLine(ComboBox16.Text.ToString)
                w.WriteLine(ComboBox17.Text.ToString)
                w.WriteLine(ComboBox18.Text.ToString)
                w.WriteLine(ComboBox19.Text.ToString)
                w.WriteLine(ComboBox20.Text.ToString)
                w.WriteLine(ComboBox21.Text.ToString)
                w.WriteLine(ComboBox22.Text.ToString)
                w.WriteLine(ComboBox23.Text.ToString)
                ' The text boxes follow the 23 combo box lines in numeric order, but not every
                ' number is present (for example 9, 13 to 15 and 174 are skipped). The written
                ' order, not the control numbers, defines the layout.
                w.WriteLine(TextBox2.Text.ToString)
                w.WriteLine(TextBox3.Text.ToString)
                w.WriteLine(TextBox4.Text.ToString)
                w.WriteLine(TextBox5.Text.ToString)
                w.WriteLine(TextBox6.Text.ToString)
                w.WriteLine(TextBox7.Text.ToString)
                w.WriteLine(TextBox8.Text.ToString)
                w.WriteLine(TextBox10.Text.ToString)
                w.WriteLine(TextBox11.Text.ToString)
                w.WriteLine(TextBox12.Text.ToString)
                w.WriteLine(TextBox16.Text.ToString)
                w.WriteLine(TextBox18.Text.ToString)
                w.WriteLine(TextBox19.Text.ToString)
                w.WriteLine(TextBox20.Text.ToString)
                w.WriteLine(TextBox21.Text.ToString)
                w.WriteLine(TextBox22.Text.ToString)
                w.WriteLine(TextBox23.Text.ToString)
                w.WriteLine(TextBox24.Text.ToString)
                w.WriteLine(TextBox25.Text.ToString)
                w.WriteLine(TextBox26.Text.ToString)
                w.WriteLine(TextBox27.Text.ToString)
                w.WriteLine(TextBox28.Text.ToString)
                w.WriteLine(TextBox29.Text.ToString)
                w.WriteLine(TextBox30.Text.ToString)
                w.WriteLine(TextBox31.Text.ToString)
                w.WriteLine(TextBox32.Text.ToString)
                w.WriteLine(TextBox33.Text.ToString)
                w.WriteLine(TextBox34.Text.ToString)
                w.WriteLine(TextBox35.Text.ToString)
                w.WriteLine(TextBox36.Text.ToString)
                w.WriteLine(TextBox37.Text.ToString)
                w.WriteLine(TextBox38.Text.ToString)
                w.WriteLine(TextBox39.Text.ToString)
                w.WriteLine(TextBox40.Text.ToString)
                w.WriteLine(TextBox41.Text.ToString)
                w.WriteLine(TextBox42.Text.ToString)
                w.WriteLine(TextBox43.Text.ToString)
                w.WriteLine(TextBox44.Text.ToString)
                w.WriteLine(TextBox45.Text.ToString)
                w.WriteLine(TextBox46.Text.ToString)
                w.WriteLine(TextBox47.Text.ToString)
                w.WriteLine(TextBox48.Text.ToString)
                w.WriteLine(TextBox49.Text.ToString)
                w.WriteLine(TextBox50.Text.ToString)
                w.WriteLine(TextBox51.Text.ToString)
                w.WriteLine(TextBox52.Text.ToString)
                w.WriteLine(TextBox53.Text.ToString)
                w.WriteLine(TextBox54.Text.ToString)
                w.WriteLine(TextBox55.Text.ToString)
                w.WriteLine(TextBox56.Text.ToString)
                w.WriteLine(TextBox57.Text.ToString)
                w.WriteLine(TextBox58.Text.ToString)
                w.WriteLine(TextBox59.Text.ToString)
                w.WriteLine(TextBox60.Text.ToString)
                w.WriteLine(TextBox61.Text.ToString)
                w.WriteLine(TextBox62.Text.ToString)
                w.WriteLine(TextBox63.Text.ToString)
                w.WriteLine(TextBox64.Text.ToString)
                w.WriteLine(TextBox65.Text.ToString)
                w.WriteLine(TextBox66.Text.ToString)
                w.WriteLine(TextBox67.Text.ToString)
                w.WriteLine(TextBox68.Text.ToString)
                w.WriteLine(TextBox69.Text.ToString)
                w.WriteLine(TextBox70.Text.ToString)
                w.WriteLine(TextBox71.Text.ToString)
                w.WriteLine(TextBox72.Text.ToString)
                w.WriteLine(TextBox73.Text.ToString)
                w.WriteLine(TextBox74.Text.ToString)
                w.WriteLine(TextBox75.Text.ToString)
                w.WriteLine(TextBox76.Text.ToString)
                w.WriteLine(TextBox77.Text.ToString)
                w.WriteLine(TextBox78.Text.ToString)
                w.WriteLine(TextBox79.Text.ToString)
                w.WriteLine(TextBox80.Text.ToString)
                w.WriteLine(TextBox81.Text.ToString)
                w.WriteLine(TextBox82.Text.ToString)
                w.WriteLine(TextBox83.Text.ToString)
                w.WriteLine(TextBox84.Text.ToString)
                w.WriteLine(TextBox85.Text.ToString)
                w.WriteLine(TextBox86.Text.ToString)
                w.WriteLine(TextBox87.Text.ToString)
                w.WriteLine(TextBox88.Text.ToString)
                w.WriteLine(TextBox89.Text.ToString)
                w.WriteLine(TextBox90.Text.ToString)
                w.WriteLine(TextBox91.Text.ToString)
                w.WriteLine(TextBox92.Text.ToString)
                w.WriteLine(TextBox93.Text.ToString)
                w.WriteLine(TextBox94.Text.ToString)
                w.WriteLine(TextBox95.Text.ToString)
                w.WriteLine(TextBox96.Text.ToString)
                w.WriteLine(TextBox97.Text.ToString)
                w.WriteLine(TextBox98.Text.ToString)
                w.WriteLine(TextBox99.Text.ToString)
                w.WriteLine(TextBox100.Text.ToString)
                w.WriteLine(TextBox101.Text.ToString)
                w.WriteLine(TextBox102.Text.ToString)
                w.WriteLine(TextBox103.Text.ToString)
                w.WriteLine(TextBox104.Text.ToString)
                w.WriteLine(TextBox105.Text.ToString)
                w.WriteLine(TextBox106.Text.ToString)
                w.WriteLine(TextBox107.Text.ToString)
                w.WriteLine(TextBox108.Text.ToString)
                w.WriteLine(TextBox109.Text.ToString)
                w.WriteLine(TextBox110.Text.ToString)
                w.WriteLine(TextBox111.Text.ToString)
                w.WriteLine(TextBox112.Text.ToString)
                w.WriteLine(TextBox113.Text.ToString)
                w.WriteLine(TextBox114.Text.ToString)
                w.WriteLine(TextBox115.Text.ToString)
                w.WriteLine(TextBox116.Text.ToString)
                w.WriteLine(TextBox117.Text.ToString)
                w.WriteLine(TextBox118.Text.ToString)
                w.WriteLine(TextBox119.Text.ToString)
                w.WriteLine(TextBox120.Text.ToString)
                w.WriteLine(TextBox121.Text.ToString)
                w.WriteLine(TextBox122.Text.ToString)
                w.WriteLine(TextBox123.Text.ToString)
                w.WriteLine(TextBox124.Text.ToString)
                w.WriteLine(TextBox125.Text.ToString)
                w.WriteLine(TextBox126.Text.ToString)
                w.WriteLine(TextBox127.Text.ToString)
                w.WriteLine(TextBox128.Text.ToString)
                w.WriteLine(TextBox129.Text.ToString)
                w.WriteLine(TextBox130.Text.ToString)
                w.WriteLine(TextBox131.Text.ToString)
                w.WriteLine(TextBox132.Text.ToString)
                w.WriteLine(TextBox133.Text.ToString)
                w.WriteLine(TextBox134.Text.ToString)
                w.WriteLine(TextBox135.Text.ToString)
                w.WriteLine(TextBox136.Text.ToString)
                w.WriteLine(TextBox137.Text.ToString)
                w.WriteLine(TextBox138.Text.ToString)
                w.WriteLine(TextBox139.Text.ToString)
                w.WriteLine(TextBox140.Text.ToString)
                w.WriteLine(TextBox141.Text.ToString)
                w.WriteLine(TextBox142.Text.ToString)
                w.WriteLine(TextBox143.Text.ToString)
                w.WriteLine(TextBox144.Text.ToString)
                w.WriteLine(TextBox145.Text.ToString)
                w.WriteLine(TextBox146.Text.ToString)
                w.WriteLine(TextBox147.Text.ToString)
                w.WriteLine(TextBox148.Text.ToString)
                w.WriteLine(TextBox149.Text.ToString)
                w.WriteLine(TextBox150.Text.ToString)
                w.WriteLine(TextBox151.Text.ToString)
                w.WriteLine(TextBox152.Text.ToString)
                w.WriteLine(TextBox153.Text.ToString)
                w.WriteLine(TextBox154.Text.ToString)
                w.WriteLine(TextBox155.Text.ToString)
                w.WriteLine(TextBox156.Text.ToString)
                w.WriteLine(TextBox157.Text.ToString)
                w.WriteLine(TextBox158.Text.ToString)
                w.WriteLine(TextBox159.Text.ToString)
                w.WriteLine(TextBox160.Text.ToString)
                w.WriteLine(TextBox161.Text.ToString)
                w.WriteLine(TextBox162.Text.ToString)
                w.WriteLine(TextBox163.Text.ToString)
                w.WriteLine(TextBox164.Text.ToString)
                w.WriteLine(TextBox165.Text.ToString)
                w.WriteLine(TextBox166.Text.ToString)
                w.WriteLine(TextBox167.Text.ToString)
                w.WriteLine(TextBox168.Text.ToString)
                w.WriteLine(TextBox169.Text.ToString)
                w.WriteLine(TextBox170.Text.ToString)
                w.WriteLine(TextBox171.Text.ToString)
                w.WriteLine(TextBox172.Text.ToString)
                w.WriteLine(TextBox173.Text.ToString)
                w.WriteLine(TextBox175.Text.ToString)
                w.WriteLine(TextBox187.Text.ToString)
                w.WriteLine(TextBox188.Text.ToString)
                w.WriteLine(TextBox189.Text.ToString)
                w.WriteLine(TextBox195.Text.ToString)
                w.WriteLine(TextBox196.Text.ToString)
                w.WriteLine(TextBox197.Text.ToString)
                w.WriteLine(TextBox198.Text.ToString)       'kan gå att slå ihop dessa rader..tekniken är subefektiv men ok.

                ' Label captions are stored in the same positional stream, straight after the text
                ' boxes, so any code that reads them back must account for every line above.
                w.WriteLine(Label1.Text.ToString)
                w.WriteLine(Label2.Text.ToString)
                w.WriteLine(Label3.Text.ToString)
                w.WriteLine(Label4.Text.ToString)
                w.WriteLine(Label5.Text.ToString)
                w.WriteLine(Label6.Text.ToString)
                w.WriteLine(Label7.Text.ToString)
                w.WriteLine(Label8.Text.ToString)
                w.WriteLine(Label9.Text.ToString)
                w.WriteLine(Label10.Text.ToString)
                w.WriteLine(Label11.Text.ToString)
                w.WriteLine(Label12.Text.ToString)
                w.WriteLine(Label13.Text.ToString)
                w.WriteLine(Label14.Text.ToString)
                w.WriteLine(Label15.Text.ToString)
                w.WriteLine(Label16.Text.ToString)
                w.WriteLine(Label17.Text.ToString)
                w.WriteLine(Label18.Text.ToString)
                w.WriteLine(Label19.Text.ToString)
                w.WriteLine(Label20.Text.ToString)
                w.WriteLine(Label21.Text.ToString)
                w.WriteLine(Label22.Text.ToString)
                w.WriteLine(Label23.Text.ToString)
                w.WriteLine(Label24.Text.ToString)
                w.WriteLine(Label25.Text.ToString)
                w.WriteLine(Label26.Text.ToString)
                w.WriteLine(Label27.Text.ToString)
                w.WriteLine(Label28.Text.ToString)
                w.WriteLine(Label31.Text.ToString)
                w.WriteLine(Label32.Text.ToString)
                w.WriteLine(Label33.Text.ToString)
                w.WriteLine(Label34.Text.ToString)
                w.WriteLine(Label35.Text.ToString)
                w.WriteLine(Label36.Text.ToString)
                w.WriteLine(Label37.Text.ToString)
                w.WriteLine(Label38.Text.ToString)
                w.WriteLine(Label39.Text.ToString)

                w.WriteLine(Label40.Text.ToString)
                w.WriteLine(Label41.Text.ToString)
                w.WriteLine(Label42.Text.ToString)
                w.WriteLine(Label43.Text.ToString)
                w.WriteLine(Label44.Text.ToString)
                w.WriteLine(Label45.Text.ToString)
                w.WriteLine(Label46.Text.ToString)
                w.WriteLine(Label47.Text.ToString)
                w.WriteLine(Label48.Text.ToString)
                w.WriteLine(Label49.Text.ToString)
                w.WriteLine(Label50.Text.ToString)
                w.WriteLine(Label51.Text.ToString)
                w.WriteLine(Label52.Text.ToString)
                w.WriteLine(Label53.Text.ToString)
                w.WriteLine(Label54.Text.ToString)
                w.WriteLine(Label55.Text.ToString)
                w.WriteLine(Label56.Text.ToString)
                w.WriteLine(Label57.Text.ToString)
                w.WriteLine(Label58.Text.ToString)
                w.WriteLine(Label59.Text.ToString)
                w.WriteLine(Label60.Text.ToString)
                w.WriteLine(Label61.Text.ToString)
                w.WriteLine(Label62.Text.ToString)
                w.WriteLine(Label63.Text.ToString)
                w.WriteLine(Label64.Text.ToString)
                w.WriteLine(Label65.Text.ToString)
                w.WriteLine(Label66.Text.ToString)
                w.WriteLine(Label67.Text.ToString)
                w.WriteLine(Label68.Text.ToString)
                w.WriteLine(Label69.Text.ToString)
                w.WriteLine(Label70.Text.ToString)
                w.WriteLine(Label71.Text.ToString)
                w.WriteLine(Label72.Text.ToString)
                w.WriteLine(Label73.Text.ToString)
                w.WriteLine(Label74.Text.ToString)
                w.WriteLine(Label75.Text.ToString)
                w.WriteLine(Label76.Text.ToString)
                w.WriteLine(Label77.Text.ToString)
                w.WriteLine(Label78.Text.ToString)
                w.WriteLine(Label79.Text.ToString)
                w.WriteLine(Label80.Text.ToString)
                w.WriteLine(Label81.Text.ToString)
                w.WriteLine(Label82.Text.ToString)
                w.WriteLine(Label83.Text.ToString)
                w.WriteLine(Label84.Text.ToString)
                w.WriteLine(Label85.Text.ToString)
                w.WriteLine(Label86.Text.ToString)
                w.WriteLine(Label87.Text.ToString)
                w.WriteLine(Label88.Text.ToString)
                w.WriteLine(Label89.Text.ToString)
                w.WriteLine(Label90.Text.ToString)
                w.WriteLine(Label91.Text.ToString)
                w.WriteLine(Label92.Text.ToString)
                w.WriteLine(Label93.Text.ToString)
                w.WriteLine(Label94.Text.ToString)
                w.WriteLine(Label97.Text.ToString)
                w.WriteLine(Label99.Text.ToString)
                w.WriteLine(Label100.Text.ToString)
                w.WriteLine(Label101.Text.ToString)
                w.WriteLine(Label130.Text.ToString)
                w.WriteLine(Label131.Text.ToString)
                w.WriteLine(Label135.Text.ToString)
                w.WriteLine(Label137.Text.ToString)
                w.WriteLine(Label138.Text.ToString)
                ' TextBox184 is written after the labels and so ends the page-one stream, out of
                ' numeric order with the other text boxes.
                w.WriteLine(TextBox184.Text.ToString) 'detta gäller method
                ' StreamWriter buffers its output, and savefile reads m through ToArray, so
                ' without this Flush the last lines, or all of them, would be missing from the
                ' file.
                w.Flush()

            Catch ex As Exception
            End Try
            Dim m2 As New MemoryStream
            Dim W2 As New StreamWriter(m2)

            ' Only text boxes placed directly in Panel1 are visited, then those placed directly on
            ' the page; boxes inside any other container are not reached, because the loop does
            ' not recurse. Line order follows each Controls collection's order.
            For Each c As Control In WPS_sid2.Panel1.Controls
                If TypeOf c Is TextBox Then
                    ' A multi-line text box would otherwise spill onto several lines and shift
                    ' every later value, so fixlb turns its line breaks into escape sequences and
                    ' each box takes exactly one line.
                    W2.WriteLine(fixlb("save", c.Text.ToString))

                End If
            Next
            For Each c As Control In WPS_sid2.Controls
                If TypeOf c Is TextBox Then
                    W2.WriteLine(fixlb("save", c.Text.ToString))

                End If
            Next

            Dim memstream2 As MemoryStream = New MemoryStream
            ' RichText keeps the formatting of RichTextBox2, not just its text. The stream's
            ' position is left at the end, which does not matter because savefile copies the whole
            ' buffer with ToArray.
            WPS_sid2.RichTextBox2.SaveFile(memstream2, RichTextBoxStreamType.RichText)
            ' Needed before savefile, which reaches m2 only through W2.BaseStream and would
            ' otherwise see the buffered lines missing.
            W2.Flush()
            If Not PictureBox1.Image Is Nothing Then

                Try
                Catch ex As Exception
                    MessageBox.Show("Kan inte läsa filen.Orginal fel:" & ex.Message)

                End Try
            End If
            ' Both picture streams are created even when there is no image, so savefile always
            ' receives five streams. An empty one becomes an empty element.
            Dim memmypicstream As MemoryStream = New MemoryStream
            Dim memmypicstream2 As MemoryStream = New MemoryStream

            Try

                If Not PictureBox1.Image Is Nothing Then
                    ' The bitmap has the control's size, not the image's, so what is saved is the
                    ' picture as shown on screen. For a 200 by 100 control holding a 1000 by 500
                    ' photo, the stored bitmap is 200 by 100. The same bitmap is then passed to
                    ' DrawChildrenToBitmap with offsets 0, 0.
                    Dim img As New Bitmap(PictureBox1.Width, PictureBox1.Height)
                    Dim rect As New Rectangle(0, 0, PictureBox1.Width, PictureBox1.Height)
                    ' draw picturebox1's contents to bitmap
                    PictureBox1.DrawToBitmap(img, rect)
                    DrawChildrenToBitmap(PictureBox1, img, 0, 0)
                    ' BMP is written uncompressed, so this element grows with the control's area,
                    ' and base64 then enlarges it by about a third.
                    img.Save(memmypicstream, System.Drawing.Imaging.ImageFormat.Bmp)
                End If
                If Not PictureBox2.Image Is Nothing Then
                    ' Unlike PictureBox1, the logo is not rendered: its own image is saved in the
                    ' format it was loaded in, at its own size.
                    PictureBox2.Image.Save(memmypicstream2, PictureBox2.Image.RawFormat)
                End If
                ' The file is only created here, after every stream is ready. An exception from
                ' the image steps above or from savefile goes to the message below, not to the
                ' caller.
                savefile(filenames, m, W2, memmypicstream, memmypicstream2, memstream2)
            Catch ex As Exception
                MessageBox.Show("Kunde inte spara WPS." & ex.Message)
            End Try
        End If

        ' This line and the next run outside the If, so they also run when the dialog was
        ' cancelled.
        If WPS_sid2.RadioButton1.Checked = True Then WPS_sid2.RadioButton2.Select()
        If RadioButton9.Checked = True Then RadioButton10.Select()

    End Sub

    ''' <summary>
    ''' Writes the WPS file that loadwps reads: the elements WPS-SID1, WPS-SID2, FOG1, LOGO and
    ''' RTBOX in that order, each holding the base64 of its whole stream.
    ''' </summary>
    Private Sub savefile(ByVal fileName As String, ByVal sid1 As MemoryStream, ByVal sid2 As StreamWriter, ByVal fog As MemoryStream, ByVal logo As MemoryStream, ByVal rtb As MemoryStream)
        ' namn and strömmar are parallel: index i pairs an element name with its stream, so both
        ' arrays must change together and in the same order.
        Dim namn() As String = {"WPS-SID1", "WPS-SID2", "FOG1", "LOGO", "RTBOX"}
        ' The cast works because W2 was built over the MemoryStream m2. A writer over any other
        ' kind of stream would make CType throw InvalidCastException.
        Dim strömmar() As MemoryStream = {sid1, CType(sid2.BaseStream, MemoryStream), fog, logo, rtb}
        ' Opening the writer on a file name creates the file, or overwrites an existing one. Using
        ' closes it at the end even if a write throws.
        Using x As New System.Xml.XmlTextWriter(fileName, System.Text.Encoding.UTF8)
            ' Each element on a line of its own: loadwps seeks every element from the node after
            ' the previous one, and would step past one that follows with no break between.
            x.Formatting = System.Xml.Formatting.Indented
            ' Writes the XML declaration, which names the UTF-8 encoding given to the writer.
            x.WriteStartDocument()
            x.WriteStartElement("WPS")
            For i As Integer = 0 To namn.Length - 1
                ' ToArray copies the whole buffer no matter where the stream's position is, so the
                ' streams need no rewinding after being written.
                Dim data() As Byte = strömmar(i).ToArray()
                x.WriteStartElement(namn(i))
                ' Base64 makes any bytes (bitmap data, RTF, text with any characters) valid XML
                ' text. Every 3 bytes become 4 characters: 300 bytes become 400 characters, and an
                ' empty array writes no text.
                x.WriteBase64(data, 0, data.Length)
                ' Writes a separate closing tag even when data is empty (for example with no
                ' logo), so each of the five elements appears as an opening and closing pair,
                ' never as a self-closing tag.
                x.WriteFullEndElement()
            Next
            ' Closes the WPS root element; the Using block then flushes and closes the file.
            x.WriteEndElement()
        End Using
    End Sub

    ''' <summary>
    ''' Keeps a page-two value on one line of the file: "save" escapes its line breaks (and the
    ''' escape character itself), "load" restores them. A missing line on load stays Nothing.
    ''' </summary>
    Private Function fixlb(ByVal mode As String, ByVal text As String) As String
        ' Nothing comes back as Nothing in either mode, so a value can be passed through without a
        ' check first.
        If text Is Nothing Then Return Nothing
        ' Backslashes are doubled first so that the backslashes added for \r and \n are not
        ' doubled again, and so a literal backslash can be told apart from an escape. Example:
        ' "C:\new" saves as "C:\\new" and a CR LF pair saves as "\r\n". Without the first step,
        ' "C:\new" would come back as "C:", a line feed and "ew".
        If mode = "save" Then Return text.Replace("\", "\\").Replace(vbCr, "\r").Replace(vbLf, "\n")
        ' Any mode other than "save" restores. The pattern matches a backslash followed by a
        ' backslash, r or n. Matches are taken left to right without overlap, so "C:\\new" yields
        ' "\\" first and restores to "C:\new" rather than a line break. Other text, including a
        ' lone backslash, is left unchanged.
        Return System.Text.RegularExpressions.Regex.Replace(text, "\\[\\rn]", _
            Function(m) If(m.Value = "\r", vbCr, If(m.Value = "\n", vbLf, "\")))
    End Function
End Class
