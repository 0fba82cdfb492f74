' Menu and toolbar handlers for the main WPS form. They load or remove a company logo, clear the
' sketch and page fields, open the other forms, and preview printing. Page 2 is the default
' WPS_sid2 instance. It is shared by the clear, copy and preview handlers: values are written into
' it before it is shown, and its own preview runs only when Label137 has text. Label5's text
' ("Made by" or "Utarbetad av") selects English or Swedish captions wherever defaults are written.
Imports System.Drawing.Text
Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lets the user pick a PNG, BMP, JPEG or GIF logo, starting in the user's Pictures folder.
    ''' </summary>
    Private Sub HämtaföretagslogoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HämtaföretagslogoToolStripMenuItem.Click
        Try
            ' Skapa en ny instans av FileDialog.
            Dim ff As New OpenFileDialog
            ff.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
            ff.Filter = "Png Files|*.png|Bitmap Files|*.bmp|JPEG Files|*.jpg|Gif Files|*.gif"
            ' FilterIndex is 1-based, so 1 preselects the first pair, PNG files.
            ff.FilterIndex = 1
            ' Visa dialogen.
            If ff.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The chosen path is kept in TextBox194, and PictureBox2 loads from that same
                ' text, so the shown logo and the stored path match.
                TextBox194.Text = ff.FileName
                PictureBox2.ImageLocation = TextBox194.Text
            End If


        Catch ex As Exception
            ' Any exception, from the dialog or from setting the image path, is shown as a message
            ' instead of propagating.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the sketch and sets each of the seven drawing-tool buttons back to Silver.
    ''' </summary>
    Private Sub TabortbilderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TabortbilderToolStripMenuItem.Click
        Dim Image1 As Bitmap
        ' Clearing works by saving a blank 356x230 bitmap to a new temp file and loading it
        ' through ImageLocation. The blank file shown before it is deleted.
        Dim BlankURL As String = System.IO.Path.GetTempFileName()
        Image1 = New Bitmap(356, 230)
        Image1.Save(BlankURL)
        Image1.Dispose()
        ShowBlankSketch(BlankURL)
        ' Clearing PictureBox1.Controls removes child controls placed on the picture box, and
        ' Invalidate makes it repaint without them.
        PictureBox1.Controls.Clear()

        PictureBox1.Invalidate()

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
    End Sub

    ''' <summary>
    ''' Only Image is cleared, so TextBox194 still holds the last logo path. Any exception is
    ''' ignored.
    ''' </summary>
    Private Sub TabortlogoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TabortlogoToolStripMenuItem.Click
        Try
            PictureBox2.Image = Nothing
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Resets page 1: both labels, the sketch (without the tool-button reset), cleanUpForBWhile and
    ''' the default captions.
    ''' </summary>
    Private Sub RensaWPSsid1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RensaWPSsid1ToolStripMenuItem.Click
        Label1A.ResetText()
        Label137.ResetText()

        Dim Image1 As Bitmap
        Dim BlankURL As String = System.IO.Path.GetTempFileName()
        Image1 = New Bitmap(356, 230)
        Image1.Save(BlankURL)
        Image1.Dispose()
        ShowBlankSketch(BlankURL)
        PictureBox1.Controls.Clear()

        PictureBox1.Invalidate()
        cleanUpForBWhile()
        ' The Swedish captions are written first and replaced when Label5 shows the English "Made
        ' by". For example, with "Made by" TextBox188 ends as " Weld responsible:", leading space
        ' included.
        TextBox188.Text = "Svetsansvarig:"

        TextBox175.Text = "Certifieringsorgan:"

        If Label5.Text = "Made by" Then
            TextBox188.Text = " Weld responsible:"

            TextBox175.Text = "Certification:"
        End If

        ' Leaves the form with RadioButton10 chosen, both groups hidden and the cursor in
        ' TextBox9, ready for a new entry.
        RadioButton10.Select()
        GroupBox5.Hide()
        GroupBox10.Hide()
        TextBox9.Focus()

    End Sub

    ''' <summary>
    ''' Page 1 is reset as above, then page 2's text boxes (those the file keeps) and its notes are
    ''' emptied.
    ''' </summary>
    Private Sub RensaSid1ochsid2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RensaSid1ochsid2ToolStripMenuItem.Click
        ' Runs the full page-1 reset first, passing the same sender and event args.
        RensaWPSsid1ToolStripMenuItem_Click(sender, e)
        ' Controls holds only direct children, so the panel and the form are walked separately. A
        ' text box inside any other container on page 2 is not emptied.
        For Each c As Control In WPS_sid2.Panel1.Controls
            If TypeOf c Is TextBox Then c.Text = String.Empty
        Next
        For Each c As Control In WPS_sid2.Controls
            If TypeOf c Is TextBox Then c.Text = String.Empty
        Next
        WPS_sid2.RichTextBox2.Clear()
    End Sub

    ''' <summary>
    ''' Shows the default Värmebehandling form and hides this one.
    ''' </summary>
    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs)
        Dim frm As New Värmebehandling
        Värmebehandling.Show()
        Me.Hide()


    End Sub

    Private Sub ToolStripButton11_Click(sender As Object, e As EventArgs) Handles ToolStripButton11.Click
        ' Closes the help form before asking, so it does not stay open behind the prompt.
        Hjälp.Close()
        ' Only Yes exits the application. No returns to the form unchanged.
        If MsgBox("Clicka Ja avsluta program, Clicka Nej stäng inte av", MsgBoxStyle.YesNo, "Avsluta program") = MsgBoxResult.Yes Then
            Application.Exit()
        End If

    End Sub


    ''' <summary>
    ''' Copies the current page-1 values into the default WPS_sid2 instance before showing it, so
    ''' page 2 reflects edits made since it was last opened.
    ''' </summary>
    Private Sub ToolStripButton12_Click(sender As Object, e As EventArgs) Handles ToolStripButton12.Click
        WPS_sid2.Label1.Text = ComboBox1.Text   'Svetsprocess
        WPS_sid2.Label10.Text = TextBox2.Text   'Utarbetad av
        WPS_sid2.Label11.Text = TextBox4.Text   'Rev
        WPS_sid2.Label12.Text = TextBox8.Text  'Dokuhanterings ID
        WPS_sid2.Label1z.Text = Label58.Text  'Material 1
        WPS_sid2.Label2z.Text = Label59.Text  'Material 2

        WPS_sid2.Label3z.Text = Label60.Text  'Typ av foge
        WPS_sid2.Label4z.Text = Label61.Text  'Sveslstallning foge(prov)
        WPS_sid2.Label5z.Text = Label62.Text  'Sveslstallning PWHT
        WPS_sid2.Label6z.Text = Label63.Text  'Svets position(PWHT)
        WPS_sid2.Label7z.Text = Label64.Text  'Svets position prodstycket
        WPS_sid2.Label8z.Text = Label65.Text  'Filler-material
        WPS_sid2.Label9z.Text = Label66.Text  'Gasflode back purging
        WPS_sid2.Label10z.Text = Label67.Text  'Gasflode
        WPS_sid2.Label11z.Text = Label68.Text  'Baspenetration
        WPS_sid2.Label84z.Text = Label84.Text  'Svastrubad 1m/min
        WPS_sid2.Label85z.Text = Label85.Text  'Svastrubad 2m/min
        WPS_sid2.Label86z.Text = Label86.Text  'Svastrubad 3m/min
        WPS_sid2.Label87z.Text = Label87.Text  'Svastrubad 4m/min
        WPS_sid2.Label88z.Text = Label88.Text  'Svastrubad 5m/min
        WPS_sid2.Label89z.Text = Label89.Text  'Svastrubad 6m/min
        WPS_sid2.Label90z.Text = Label90.Text 'Svastrubad 7m/min
        WPS_sid2.Label91z.Text = Label91.Text 'Svastrubad 8m/min
        WPS_sid2.Label92z.Text = Label92.Text  'Svastrubad 9m/min
        WPS_sid2.Label93z.Text = Label93.Text  'Svastrubad 10m/min
        WPS_sid2.Label94z.Text = Label94.Text  'Svastrubad 11m/min
        WPS_sid2.TextBox101z.Text = TextBox188.Text  'ansvarig
        WPS_sid2.TextBox98z.Text = TextBox175.Text  'ceriferingsorgan
        WPS_sid2.TextBox99z.Text = TextBox189.Text  'svetsinstruktion
        WPS_sid2.TextBox100z.Text = TextBox187.Text  'prodstycksinstruktion.text
        WPS_sid2.TextBox102z.Text = TextBox196.Text  'sidnummer
        ' If Label5 holds neither caption, Label12z keeps whatever text it had before.
        If Label5.Text = "Made by" Then
            WPS_sid2.Label12z.Text = "Welding Instructions"
        End If
        If Label5.Text = "Utarbetad av" Then
            WPS_sid2.Label12z.Text = "Svetsinstruktioner"
        End If

        Dim frm As New WPS_sid2
        ' Shows the default instance, the one filled above, and hides this form.
        WPS_sid2.Show()
        Me.Hide()
    End Sub

    Private Sub BeräkningheatinputToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeräkningheatinputToolStripMenuItem.Click
        ' Same copy-then-show pattern for the heat input form: revision, document ID and Label80.
        Beräkning_heatinput.TextBox105A.Text = TextBox4.Text  'Rev
        Beräkning_heatinput.TextBox106A.Text = TextBox8.Text  'Dokuhanterings ID
        Beräkning_heatinput.TextBox107A.Text = Label80.Text
        Dim frm As New Beräkning_heatinput
        Beräkning_heatinput.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Opens the cost calculation form and hides this one.
    ''' </summary>
    Private Sub KostnadsberäkningToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KostnadsberäkningToolStripMenuItem.Click
        Dim frm As New Kostnadsberäkning
        Kostnadsberäkning.Show()
        Me.Hide()
    End Sub

    Private Sub VärmebehandlingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VärmebehandlingToolStripMenuItem.Click
        Dim frm As New Värmebehandling
        Värmebehandling.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Shows the shared Schaeffler form and hides this one.
    ''' </summary>
    Private Sub SchafflerdiagramToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SchafflerdiagramToolStripMenuItem.Click
        Schaeffler.Show()
        Me.Hide()
    End Sub

    Private Sub SökinfoomwpsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SökinfoomwpsToolStripMenuItem.Click
        ' Shows the WPS search form and hides this one.
        Sök_WPS.Show()
        Me.Hide()
    End Sub

    Private Sub FörhandsgranskaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FörhandsgranskaToolStripMenuItem.Click
        Try
            ' Mono's print dialog leaves its own PrintController, which the preview would print with.
            PrintDocument1.PrintController = New Printing.StandardPrintController
            PrintPreviewDialog1.Document = PrintDocument1
            ' Sets the preview window to 1000×900 before showing it.
            PrintPreviewDialog1.TopLevelControl.Size = New System.Drawing.Size(1000, 900)
            PrintPreviewDialog1.ShowDialog()
            ' Page 2 is previewed only when Label137 has text. Because
            ' RensaWPSsid1ToolStripMenuItem_Click resets Label137, a preview right after clearing
            ' page 1 shows page 1 alone.
            If Not String.IsNullOrEmpty(Label137.Text) Then
                WPS_sid2.PrintPreviewDialog2.Document = WPS_sid2.PrintDocument2
                WPS_sid2.PrintPreviewDialog2.TopLevelControl.Size = New System.Drawing.Size(1000, 900)
                WPS_sid2.PrintPreviewDialog2.ShowDialog()
            End If

        Catch ex As Exception
            ' An error from either preview is shown as a message, and any remaining preview is
            ' skipped.
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
