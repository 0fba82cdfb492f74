''' <summary>
''' Lists base materials from the EN_grundmaterial table in a grid, saves edits made there back
''' through the table adapter, and lets the user collect up to three materials into fifteen text
''' boxes. Buttons 2 to 4 copy the detail fields into one of three five-box groups and Buttons 5 to
''' 7 clear those groups. Button1 or Button9 then passes all fifteen boxes through ENgrund1 to
''' ENgrund15 into the WPS or ASME_Grundmaterial form. Each of the three search boxes replaces the
''' BindingSource filter with a prefix match. Other buttons open other forms, and Buttons 18 to 20
''' keep a plain-text note in RichTextBox1.
''' </summary>
Public Class EN_Grundmaterial

    ''' <summary>
    ''' Used only as the argument string handed to Wordpad in ToolStripButton2_Click.
    ''' </summary>
    Private f As Object

    Private Sub EN_Grundmaterial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' On a bound grid the sort goes to the binding source, so the rows loaded by Fill below
        ' still come out ascending by the first column.
        Me.EN_grundmaterialDataGridView.Sort(Me.EN_grundmaterialDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        ' Loads every table row into the dataset; the grid, the detail boxes and the search
        ' filters all work on this in-memory copy until a save.
        Me.EN_grundmaterialTableAdapter.Fill(Me._Databas_RENSALIXDataSet._EN_grundmaterial)
        ' Mono's BindingSource stays on its row after "+"; this runs after the navigator's AddNew.
        AddHandler BindingNavigatorAddNewItem.Click, AddressOf EN_grundmaterialBindingSource.MoveLast
        ' The save and clear buttons for the note file stay hidden until Button19 has tried to
        ' load it.
        Me.Button18.Hide()
        Me.Button20.Hide()
        ' Closes the help form if it is open, so help from an earlier screen does not stay up over
        ' this one.
        Hjälp.Close()

    End Sub

    Private Sub EN_grundmaterialBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EN_grundmaterialBindingNavigatorSaveItem.Click
        Try
            ' The order matters: edits must be committed into the DataTable before Update, or the
            ' row being edited is not written.
            Me.Validate()
            ' Mono does not implement Validate; the grid commits the cell still being typed.
            Me.EN_grundmaterialDataGridView.EndEdit()
            ' Commits the current row from the binding source into the DataTable so Update sees it
            ' as added or modified.
            Me.EN_grundmaterialBindingSource.EndEdit()
            ' Update sends every pending insert, update and delete to the database; rows it has
            ' not yet written stay pending, so a later save can try them again.
            Me.EN_grundmaterialTableAdapter.Update(Me._Databas_RENSALIXDataSet._EN_grundmaterial)
            MsgBox("Uppdatering OK")

        Catch ex As Exception

            ' Any exception reaches this branch, and only a generic message is shown.
            MsgBox("Uppdateringen misslyckades")
        End Try

    End Sub
    Private Sub SeekToolStripTextBox1A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeekToolStripTextBox1A.TextChanged
        ' Only leading spaces are removed, so a box holding nothing but spaces clears the filter,
        ' while trailing spaces stay in the search text.
        Dim s As String = CType(sender, ToolStripTextBox).Text.TrimStart()
        If s <> String.Empty Then
            ' EscapeLike keeps a typed quote or wildcard literal, and an emptied box shows every row
            ' again. The trailing % makes this a prefix match, so typing 1.4 gives the filter
            ' Material_nr like'1.4%'. Each search box replaces the filter set by the others, so
            ' searches never combine.
            Me.EN_grundmaterialBindingSource.Filter = "Material_nr like'" & EscapeLike(s) & "%'"
        Else
            Me.EN_grundmaterialBindingSource.RemoveFilter()
        End If

    End Sub

    ''' <summary>
    ''' Works the same as the material number search, but matches the start of Beteckning.
    ''' </summary>
    Private Sub SeekToolStripTextBox2A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeekToolStripTextBox2A.TextChanged
        Dim s As String = CType(sender, ToolStripTextBox).Text.TrimStart()
        If s <> String.Empty Then
            Me.EN_grundmaterialBindingSource.Filter = "Beteckning like'" & EscapeLike(s) & "%'"
        Else
            ' Removes any filter, including one set from another search box.
            Me.EN_grundmaterialBindingSource.RemoveFilter()
        End If
    End Sub

    ''' <summary>
    ''' Works the same as the material number search, but matches the start of Grupp.
    ''' </summary>
    Private Sub SeekToolStripTextBox3A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeekToolStripTextBox3A.TextChanged
        Dim s As String = CType(sender, ToolStripTextBox).Text.TrimStart()
        If s <> String.Empty Then
            Me.EN_grundmaterialBindingSource.Filter = "Grupp like'" & EscapeLike(s) & "%'"
        Else
            Me.EN_grundmaterialBindingSource.RemoveFilter()
        End If
    End Sub


    ''' <summary>
    ''' Sends the fifteen collected fields to the WPS form and leaves this form; an exception ends
    ''' the transfer with no message, and this form stays open.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try

            ENgrund1 = TextBox5B.Text
            TextBox5B.Text = ENgrund1
            Me.Visible = True
            WPS.TextBox23.Text = ENgrund1

            ' TextBox5B to TextBox19B go to ENgrund1 to ENgrund15 in order. Writing them back into
            ' the boxes changes nothing visible.
            ENgrund1 = TextBox5B.Text
            ENgrund2 = TextBox6B.Text
            ENgrund3 = TextBox7B.Text
            ENgrund4 = TextBox8B.Text
            ENgrund5 = TextBox9B.Text
            ENgrund6 = TextBox10B.Text
            ENgrund7 = TextBox11B.Text
            ENgrund8 = TextBox12B.Text
            ENgrund9 = TextBox13B.Text
            ENgrund10 = TextBox14B.Text
            ENgrund11 = TextBox15B.Text
            ENgrund12 = TextBox16B.Text
            ENgrund13 = TextBox17B.Text
            ENgrund14 = TextBox18B.Text
            ENgrund15 = TextBox19B.Text
            TextBox5B.Text = ENgrund1
            TextBox6B.Text = ENgrund2
            TextBox7B.Text = ENgrund3
            TextBox8B.Text = ENgrund4
            TextBox9B.Text = ENgrund5
            TextBox10B.Text = ENgrund6
            TextBox11B.Text = ENgrund7
            TextBox12B.Text = ENgrund8
            TextBox13B.Text = ENgrund9
            TextBox14B.Text = ENgrund10
            TextBox15B.Text = ENgrund11
            TextBox16B.Text = ENgrund12
            TextBox17B.Text = ENgrund13
            TextBox18B.Text = ENgrund14
            TextBox19B.Text = ENgrund15
            Me.Visible = True
            ' The WPS box numbers do not follow the source order. For example TextBox18B, held in
            ' ENgrund14, lands in WPS.TextBox21, and TextBox19B lands in WPS.TextBox22.
            WPS.TextBox23.Text = ENgrund1
            WPS.TextBox24.Text = ENgrund2
            WPS.TextBox25.Text = ENgrund3
            WPS.TextBox29.Text = ENgrund4
            WPS.TextBox30.Text = ENgrund5
            WPS.TextBox31.Text = ENgrund6
            WPS.TextBox32.Text = ENgrund7
            WPS.TextBox33.Text = ENgrund8
            WPS.TextBox37.Text = ENgrund9
            WPS.TextBox38.Text = ENgrund10
            WPS.TextBox39.Text = ENgrund11
            WPS.TextBox40.Text = ENgrund12
            WPS.TextBox41.Text = ENgrund13
            WPS.TextBox21.Text = ENgrund14
            WPS.TextBox22.Text = ENgrund15
            ' Clearing a search box that holds text fires its TextChanged handler, which removes
            ' the grid filter.
            SeekToolStripTextBox1A.Clear()
            SeekToolStripTextBox2A.Clear()
            SeekToolStripTextBox3A.Clear()
            MsgBox("Skickat till WPS sid 1")
            Dim nyWPS As WPS = New WPS
            ' The default WPS instance is the one filled above, and it is the one shown.
            WPS.Show()

            ' Closing disposes this form, so its fifteen boxes are empty the next time its default
            ' instance is opened.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The first group does not follow the order of the other two: Beteckning, Grupp and
        ' Leveranstillstånd go to 5B to 7B, while Material_Nr and Standard go to 18B and 19B.
        TextBox5B.Text = BeteckningTextBox.Text
        TextBox6B.Text = GruppTextBox.Text
        TextBox7B.Text = LeveranstillståndTextBox.Text
        TextBox18B.Text = Material_NrTextBox.Text
        TextBox19B.Text = StandardTextBox.Text
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The second and third groups both take Material_Nr, Standard, Beteckning, Grupp and
        ' Leveranstillstånd in that order.
        TextBox8B.Text = Material_NrTextBox.Text
        TextBox9B.Text = StandardTextBox.Text
        TextBox10B.Text = BeteckningTextBox.Text
        TextBox11B.Text = GruppTextBox.Text
        TextBox12B.Text = LeveranstillståndTextBox.Text
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBox13B.Text = Material_NrTextBox.Text
        TextBox14B.Text = StandardTextBox.Text
        TextBox15B.Text = BeteckningTextBox.Text
        TextBox16B.Text = GruppTextBox.Text
        TextBox17B.Text = LeveranstillståndTextBox.Text
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Clears the same five boxes that Button2 fills.
        TextBox5B.Clear()
        TextBox6B.Clear()
        TextBox7B.Clear()
        TextBox18B.Clear()
        TextBox19B.Clear()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Clears the same five boxes that Button3 fills.
        TextBox8B.Clear()
        TextBox9B.Clear()
        TextBox10B.Clear()
        TextBox11B.Clear()
        TextBox12B.Clear()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Clears the same five boxes that Button4 fills.
        TextBox13B.Clear()
        TextBox14B.Clear()
        TextBox15B.Clear()
        TextBox16B.Clear()
        TextBox17B.Clear()
    End Sub




    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        SeekToolStripTextBox1A.Clear()
        SeekToolStripTextBox2A.Clear()
        SeekToolStripTextBox3A.Clear()
        Dim nyWPS As WPS = New WPS
        WPS.Show()
        ' Hiding instead of closing keeps this form's collected fields and grid position for the
        ' next visit.
        Me.Hide()
        WPS.ToolStrip1.Show()

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' For a string, comparing with Nothing is also true for an empty Text. So an empty label
        ' becomes "2" and any other text is kept.
        If WPS_sid2.Label15z.Text = Nothing Then WPS_sid2.Label15z.Text = 2
        SeekToolStripTextBox1A.Clear()
        SeekToolStripTextBox2A.Clear()
        SeekToolStripTextBox3A.Clear()
        Dim nyWPS_sid2 As WPS_sid2 = New WPS_sid2
        WPS_sid2.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Does the same transfer as Button1 but into ASME_Grundmaterial. It has no Try block, shows no
    ''' message and hides this form instead of closing it.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        ENgrund1 = TextBox5B.Text
        TextBox5B.Text = ENgrund1
        Me.Visible = True
        ASME_Grundmaterial.TextBox5C.Text = ENgrund1

        ENgrund1 = TextBox5B.Text
        ENgrund2 = TextBox6B.Text
        ENgrund3 = TextBox7B.Text
        ENgrund4 = TextBox8B.Text
        ENgrund5 = TextBox9B.Text
        ENgrund6 = TextBox10B.Text
        ENgrund7 = TextBox11B.Text
        ENgrund8 = TextBox12B.Text
        ENgrund9 = TextBox13B.Text
        ENgrund10 = TextBox14B.Text
        ENgrund11 = TextBox15B.Text
        ENgrund12 = TextBox16B.Text
        ENgrund13 = TextBox17B.Text
        ENgrund14 = TextBox18B.Text
        ENgrund15 = TextBox19B.Text
        TextBox5B.Text = ENgrund1
        TextBox6B.Text = ENgrund2
        TextBox7B.Text = ENgrund3
        TextBox8B.Text = ENgrund4
        TextBox9B.Text = ENgrund5
        TextBox10B.Text = ENgrund6
        TextBox11B.Text = ENgrund7
        TextBox12B.Text = ENgrund8
        TextBox13B.Text = ENgrund9
        TextBox14B.Text = ENgrund10
        TextBox15B.Text = ENgrund11
        TextBox16B.Text = ENgrund12
        TextBox17B.Text = ENgrund13
        TextBox18B.Text = ENgrund14
        TextBox19B.Text = ENgrund15
        Me.Visible = True
        ' Unlike the WPS mapping, the box numbers match one to one: TextBox5B goes to TextBox5C,
        ' up to TextBox19B to TextBox19C.
        ASME_Grundmaterial.TextBox5C.Text = ENgrund1
        ASME_Grundmaterial.TextBox6C.Text = ENgrund2
        ASME_Grundmaterial.TextBox7C.Text = ENgrund3
        ASME_Grundmaterial.TextBox8C.Text = ENgrund4
        ASME_Grundmaterial.TextBox9C.Text = ENgrund5
        ASME_Grundmaterial.TextBox10C.Text = ENgrund6
        ASME_Grundmaterial.TextBox11C.Text = ENgrund7
        ASME_Grundmaterial.TextBox12C.Text = ENgrund8
        ASME_Grundmaterial.TextBox13C.Text = ENgrund9
        ASME_Grundmaterial.TextBox14C.Text = ENgrund10
        ASME_Grundmaterial.TextBox15C.Text = ENgrund11
        ASME_Grundmaterial.TextBox16C.Text = ENgrund12
        ASME_Grundmaterial.TextBox17C.Text = ENgrund13
        ASME_Grundmaterial.TextBox18C.Text = ENgrund14
        ASME_Grundmaterial.TextBox19C.Text = ENgrund15


        Dim nyASME_Grundmaterial As ASME_Grundmaterial = New ASME_Grundmaterial
        ASME_Grundmaterial.Show()
        Me.Hide()

    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim nyTillsatsmaterial As Tillsatsmaterial = New Tillsatsmaterial
        Tillsatsmaterial.Show()
        ' Like the other buttons that close this form, this discards its entries; the navigation
        ' buttons that only hide it keep them.
        Me.Close()

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim Heatinput As Beräkning_heatinput = New Beräkning_heatinput
        Beräkning_heatinput.Show()
        Me.Close()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim nyJämförelse As Jämförelse_grundmaterial = New Jämförelse_grundmaterial
        Jämförelse_grundmaterial.Show()
        Me.Close()

    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim nyVärmebehandling As Värmebehandling = New Värmebehandling
        Värmebehandling.Show()
        Me.Close()

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim Skyddsgaser As Skyddsgas = New Skyddsgas
        Skyddsgas.Show()
        Me.Close()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' Only a Yes answer ends the application; No leaves everything as it was.
        If MsgBox("Clicka Ja avsluta program, Clicka Nej stäng inte av", MsgBoxStyle.YesNo, "Avsluta program") = MsgBoxResult.Yes Then
            Application.Exit()
        End If

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Only the material number box is cleared. A filter typed in the Beteckning or Grupp box
        ' stays on the grid.
        SeekToolStripTextBox1A.Clear()
        Dim nyKostnadsberäkning As Kostnadsberäkning = New Kostnadsberäkning
        Kostnadsberäkning.Show()
        Me.Hide()

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        Try
            Dim visa = New ProcessStartInfo
            visa.FileName = "Wordpad.EXE"
            ' Launches Wordpad. A failure to start it is shown in a message.
            visa.Arguments = f
            Process.Start(visa)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Try
            ' Writes RichTextBox1 as plain text to a fixed file path and replaces whatever that
            ' file held.
            RichTextBox1.SaveFile("C:\Mat_standard.txt", RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            MsgBox("Kunde inte spara")
        End Try
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Try
            RichTextBox1.LoadFile("C:\Mat_standard.txt", RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            MsgBox("Hittar inte filen")
        End Try
        ' Both buttons are shown even when loading failed, so an empty or edited text can still be
        ' saved to the same path.
        Me.Button18.Show()
        Me.Button20.Show()
    End Sub


    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Me.RichTextBox1.Clear()
        ' Hiding the save button after clearing means the emptied box cannot overwrite the file
        ' until Button19 loads it again; the file itself is not touched here.
        Me.Button18.Hide()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Clearing all three search boxes removes any active filter before leaving.
        SeekToolStripTextBox1A.Clear()
        SeekToolStripTextBox2A.Clear()
        SeekToolStripTextBox3A.Clear()
        Dim nySchaeffler As Schaeffler = New Schaeffler

        Schaeffler.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Opens the same form as ToolStripButton1 but leaves the search boxes and filter as they are.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim nyKostnadsberäkning As Kostnadsberäkning = New Kostnadsberäkning
        Kostnadsberäkning.Show()
        Me.Hide()
    End Sub


End Class
