''' <summary>
''' Lets the user browse and edit the ASME base-material table, narrow it by prefix search, and
''' gather up to three chosen materials into slot boxes that are then passed to other forms. Load
''' fills the table through the table adapter, and the save button sends grid edits back through the
''' same adapter. Each row button copies the five detail fields of the current record into one of
''' three slot groups. The send buttons read all fifteen slots into ASTgrund1 to ASTgrund15 and
''' write them into the WPS or EN_Grundmaterial form before showing it. The remaining buttons switch
''' to other forms, either closing or hiding this one.
''' </summary>
Public Class ASME_Grundmaterial
    Private wordpadFile As Object

    Private Sub ASME_Grundmaterial_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Closes the default instance of Hjälp before this form's data is loaded.
        Hjälp.Close()

        ' Loads every row of ASME_grundmaterial into the dataset; the binding source and its
        ' filters work on this in-memory copy until the save button sends changes back.
        Me.ASME_grundmaterialTableAdapter.Fill(Me._Databas_RENSALIXDataSet.ASME_grundmaterial)
        ' Mono's BindingSource stays on its row after "+"; this runs after the navigator's AddNew.
        AddHandler BindingNavigatorAddNewItem.Click, AddressOf ASME_grundmaterialBindingSource.MoveLast

    End Sub
    Private Sub ASME_grundmaterialBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles ASME_grundmaterialBindingNavigatorSaveItem.Click
        Try
            ' Any exception from validation, either EndEdit or Update ends in the same failure
            ' message, and the exception's own text is not shown.
            Me.Validate()
            ' Mono does not implement Validate; the grid commits the cell still being typed.
            Me.ASME_grundmaterialDataGridView.EndEdit()
            ' Commits the current row's pending edit into the DataTable; without it, Update would
            ' not see that row's last change.
            Me.ASME_grundmaterialBindingSource.EndEdit()
            ' Update sends the table's added, changed and deleted rows through the adapter's
            ' commands.
            Me.ASME_grundmaterialTableAdapter.Update(Me._Databas_RENSALIXDataSet.ASME_grundmaterial)
            MsgBox("Uppdatering OK")
        Catch ex As Exception
            MsgBox("Uppdateringen misslyckades")
        End Try
    End Sub

    Private Sub SeekToolStripTextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles SeekToolStripTextBox1.TextChanged
        ' TrimStart removes only leading blanks, so " 316" filters as "316", but "316 " keeps its
        ' trailing space and matches only values that begin with "316 ".
        Dim FilterString As String = CType(sender, ToolStripTextBox).Text.TrimStart()
        If FilterString <> String.Empty Then
            ' Each search box replaces the whole filter, so only the box typed in last takes
            ' effect. EscapeLike keeps the typed text literal, so O'B becomes
            ' "UNS_number like'O''B%'", a prefix match. An emptied box shows every row again.
            ASME_grundmaterialBindingSource.Filter = "UNS_number like'" & EscapeLike(FilterString) & "%'"
        Else
            ASME_grundmaterialBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub SeekToolStripTextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles SeekToolStripTextBox2.TextChanged
        Dim FilterString As String = CType(sender, ToolStripTextBox).Text.TrimStart()
        If FilterString <> String.Empty Then
            ' Same prefix match on Nominal_Composition; it replaces any filter set from the UNS or
            ' group box, and emptying this box removes the filter whatever the other boxes still
            ' hold.
            ASME_grundmaterialBindingSource.Filter = "Nominal_Composition like'" & EscapeLike(FilterString) & "%'"
        Else
            ASME_grundmaterialBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub SeekToolStripTextBox3_TextChanged(sender As System.Object, e As System.EventArgs) Handles SeekToolStripTextBox3.TextChanged
        Dim FilterString As String = CType(sender, ToolStripTextBox).Text.TrimStart()
        If FilterString <> String.Empty Then
            ' Typing "1" here gives "Grupp_EN like'1%'", which matches every group value that
            ' starts with 1.
            ASME_grundmaterialBindingSource.Filter = "Grupp_EN like'" & EscapeLike(FilterString) & "%'"
        Else
            ASME_grundmaterialBindingSource.RemoveFilter()
        End If
    End Sub

    'LÄGG TILL GRUNDMATERIAL 1
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ' Row 1 slots: UNS number to TextBox18C, type or grade to TextBox19C, composition to
        ' TextBox5C, group to TextBox6C, delivery state to TextBox7C; pressing again overwrites
        ' them.
        TextBox18C.Text = Uns_numberTextBox.Text
        TextBox19C.Text = Typ_or_gradeTextBox.Text
        TextBox5C.Text = Nominal_compositionTextBox.Text
        TextBox6C.Text = Grupp_ENTextBox.Text
        TextBox7C.Text = LeveranstillståndTextBox.Text
    End Sub
    'LÄGG TILL GRUNDMATERIAL 2
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        ' Row 2 uses TextBox8C to TextBox12C in the order UNS, type, composition, group, delivery
        ' state.
        TextBox8C.Text = Uns_numberTextBox.Text
        TextBox9C.Text = Typ_or_gradeTextBox.Text
        TextBox10C.Text = Nominal_compositionTextBox.Text
        TextBox11C.Text = Grupp_ENTextBox.Text
        TextBox12C.Text = LeveranstillståndTextBox.Text
    End Sub
    'LÄGG TILL GRUNDMATERIAL 3
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        ' Row 3 uses TextBox13C to TextBox17C in the same order as row 2.
        TextBox13C.Text = Uns_numberTextBox.Text
        TextBox14C.Text = Typ_or_gradeTextBox.Text
        TextBox15C.Text = Nominal_compositionTextBox.Text
        TextBox16C.Text = Grupp_ENTextBox.Text
        TextBox17C.Text = LeveranstillståndTextBox.Text
    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            ASTgrund1 = TextBox5C.Text
            TextBox5C.Text = ASTgrund1
            Visible = True
            ' ASTgrund1 to ASTgrund13 follow TextBox5C to TextBox17C in order, while ASTgrund14
            ' and ASTgrund15 take row 1's UNS number and type from TextBox18C and TextBox19C; the
            ' slots are then written back unchanged.
            ASTgrund1 = TextBox5C.Text
            ASTgrund2 = TextBox6C.Text
            ASTgrund3 = TextBox7C.Text
            ASTgrund4 = TextBox8C.Text
            ASTgrund5 = TextBox9C.Text
            ASTgrund6 = TextBox10C.Text
            ASTgrund7 = TextBox11C.Text
            ASTgrund8 = TextBox12C.Text
            ASTgrund9 = TextBox13C.Text
            ASTgrund10 = TextBox14C.Text
            ASTgrund11 = TextBox15C.Text
            ASTgrund12 = TextBox16C.Text
            ASTgrund13 = TextBox17C.Text
            ASTgrund14 = TextBox18C.Text
            ASTgrund15 = TextBox19C.Text
            TextBox5C.Text = ASTgrund1
            TextBox6C.Text = ASTgrund2
            TextBox7C.Text = ASTgrund3
            TextBox8C.Text = ASTgrund4
            TextBox9C.Text = ASTgrund5
            TextBox10C.Text = ASTgrund6
            TextBox11C.Text = ASTgrund7
            TextBox12C.Text = ASTgrund8
            TextBox13C.Text = ASTgrund9
            TextBox14C.Text = ASTgrund10
            TextBox15C.Text = ASTgrund11
            TextBox16C.Text = ASTgrund12
            TextBox17C.Text = ASTgrund13
            TextBox18C.Text = ASTgrund14
            TextBox19C.Text = ASTgrund15
            Visible = True
            ' Row 1 reaches WPS TextBox21 to TextBox25 in the order UNS, type, composition, group,
            ' delivery state; row 2 goes to TextBox29 to TextBox33 and row 3 to TextBox37 to
            ' TextBox41.
            WPS.TextBox21.Text = ASTgrund14
            WPS.TextBox22.Text = ASTgrund15
            WPS.TextBox23.Text = ASTgrund1
            WPS.TextBox24.Text = ASTgrund2
            WPS.TextBox25.Text = ASTgrund3
            WPS.TextBox29.Text = ASTgrund4
            WPS.TextBox30.Text = ASTgrund5
            WPS.TextBox31.Text = ASTgrund6
            WPS.TextBox32.Text = ASTgrund7
            WPS.TextBox33.Text = ASTgrund8
            WPS.TextBox37.Text = ASTgrund9
            WPS.TextBox38.Text = ASTgrund10
            WPS.TextBox39.Text = ASTgrund11
            WPS.TextBox40.Text = ASTgrund12
            WPS.TextBox41.Text = ASTgrund13
            ' Clearing a non-empty search box raises its TextChanged handler with empty text,
            ' which removes the binding source filter.
            SeekToolStripTextBox1.Clear()
            SeekToolStripTextBox2.Clear()
            SeekToolStripTextBox3.Clear()
            MsgBox("Skickat till WPS sid 1")
            Dim WpsForm As New WPS
            ' Shows the default WPS instance, then closes this form instead of hiding it as
            ' Button3 does.
            WPS.Show()
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ASTgrund1 = TextBox5C.Text
        TextBox5C.Text = ASTgrund1
        Visible = True
        EN_Grundmaterial.TextBox5B.Text = ASTgrund1
        ASTgrund1 = TextBox5C.Text
        ASTgrund2 = TextBox6C.Text
        ASTgrund3 = TextBox7C.Text
        ASTgrund4 = TextBox8C.Text
        ASTgrund5 = TextBox9C.Text
        ASTgrund6 = TextBox10C.Text
        ASTgrund7 = TextBox11C.Text
        ASTgrund8 = TextBox12C.Text
        ASTgrund9 = TextBox13C.Text
        ASTgrund10 = TextBox14C.Text
        ASTgrund11 = TextBox15C.Text
        ASTgrund12 = TextBox16C.Text
        ASTgrund13 = TextBox17C.Text
        ASTgrund14 = TextBox18C.Text
        ASTgrund15 = TextBox19C.Text
        TextBox5C.Text = ASTgrund1
        TextBox6C.Text = ASTgrund2
        TextBox7C.Text = ASTgrund3
        TextBox8C.Text = ASTgrund4
        TextBox9C.Text = ASTgrund5
        TextBox10C.Text = ASTgrund6
        TextBox11C.Text = ASTgrund7
        TextBox12C.Text = ASTgrund8
        TextBox13C.Text = ASTgrund9
        TextBox14C.Text = ASTgrund10
        TextBox15C.Text = ASTgrund11
        TextBox16C.Text = ASTgrund12
        TextBox17C.Text = ASTgrund13
        TextBox18C.Text = ASTgrund14
        TextBox19C.Text = ASTgrund15
        Visible = True
        ' Each slot box TextBoxnC reaches the EN_Grundmaterial box TextBoxnB with the same number;
        ' for example, TextBox18C's UNS number goes via ASTgrund14 to TextBox18B.
        EN_Grundmaterial.TextBox5B.Text = ASTgrund1
        EN_Grundmaterial.TextBox6B.Text = ASTgrund2
        EN_Grundmaterial.TextBox7B.Text = ASTgrund3
        EN_Grundmaterial.TextBox8B.Text = ASTgrund4
        EN_Grundmaterial.TextBox9B.Text = ASTgrund5
        EN_Grundmaterial.TextBox10B.Text = ASTgrund6
        EN_Grundmaterial.TextBox11B.Text = ASTgrund7
        EN_Grundmaterial.TextBox12B.Text = ASTgrund8
        EN_Grundmaterial.TextBox13B.Text = ASTgrund9
        EN_Grundmaterial.TextBox14B.Text = ASTgrund10
        EN_Grundmaterial.TextBox15B.Text = ASTgrund11
        EN_Grundmaterial.TextBox16B.Text = ASTgrund12
        EN_Grundmaterial.TextBox17B.Text = ASTgrund13
        EN_Grundmaterial.TextBox18B.Text = ASTgrund14
        EN_Grundmaterial.TextBox19B.Text = ASTgrund15
        Dim EN_grund As New EN_Grundmaterial
        ' Shows the default EN_Grundmaterial instance; unlike Button1, this handler has no Try
        ' block and leaves the search boxes as they are.
        EN_Grundmaterial.Show()
        Me.Close()
    End Sub
    'TILL WPS FORM 1
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Clears the search boxes, then hides this form rather than closing it, so its slot boxes
        ' keep their contents when it is shown again.
        SeekToolStripTextBox1.Clear()
        SeekToolStripTextBox2.Clear()
        SeekToolStripTextBox3.Clear()
        Dim WpsForm As New WPS
        WPS.Show()
        Me.Hide()
    End Sub
    'TILL WPS FORM 2
    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        ' In Visual Basic, comparing a string with Nothing is also true for an empty string, so an
        ' empty label gets "2" from the integer 2, and an existing value is left as it is.
        If WPS_sid2.Label15z.Text = Nothing Then
            WPS_sid2.Label15z.Text = 2
        End If
        SeekToolStripTextBox1.Clear()
        SeekToolStripTextBox2.Clear()
        SeekToolStripTextBox3.Clear()
        Dim WpsPage2 As New WPS_sid2
        WPS_sid2.Show()
        Me.Hide()
    End Sub
    'RENSA RAD 1
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        ' Clears the same five boxes that Button6 fills for row 1.
        TextBox5C.Clear()
        TextBox6C.Clear()
        TextBox7C.Clear()
        TextBox18C.Clear()
        TextBox19C.Clear()
    End Sub
    'RENSA RAD 2
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        ' Clears the row 2 boxes filled by Button7.
        TextBox8C.Clear()
        TextBox9C.Clear()
        TextBox10C.Clear()
        TextBox11C.Clear()
        TextBox12C.Clear()
    End Sub
    'RENSA RAD 3
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        ' Clears the row 3 boxes filled by Button8.
        TextBox13C.Clear()
        TextBox14C.Clear()
        TextBox15C.Clear()
        TextBox16C.Clear()
        TextBox17C.Clear()
    End Sub


    'TILL TILLSATSMATERIAL
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim TS As New Tillsatsmaterial
        ' Shows the default Tillsatsmaterial instance and closes this form; the other navigation
        ' buttons below that call Close follow the same pattern with their own target forms.
        Tillsatsmaterial.Show()
        Me.Close()
    End Sub
    'TILL VÄRMEBEHANDLING
    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        Dim VP1 As New Värmebehandling
        ' Same show-then-close pattern with Värmebehandling as the target.
        Värmebehandling.Show()
        Me.Close()
    End Sub

    'TILL JÄMFÖRELSE GRUNDMATERIAL
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        Dim JG As New Jämförelse_grundmaterial
        Jämförelse_grundmaterial.Show()
        Me.Close()
    End Sub


    'TILL HEATINPUT
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Dim HE As New Beräkning_heatinput
        Beräkning_heatinput.Show()
        Me.Close()
    End Sub
    'TILL SKYDDSGASER
    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click
        Dim SG As New Skyddsgas
        Skyddsgas.Show()
        Me.Close()
    End Sub

    'TILL KOSTNADSBERÄKNING
    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click
        Dim KS As New Kostnadsberäkning
        ' Same pattern with Kostnadsberäkning as the target; Button15 opens the same form but
        ' hides this one.
        Kostnadsberäkning.Show()
        Me.Close()
    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ' Starts Wordpad with wordpadFile as its argument string; if the process cannot be
            ' started, the exception's message is shown and nothing else changes.
            Dim x As New ProcessStartInfo
            x.FileName = "Wordpad.EXE"
            x.Arguments = wordpadFile
            Process.Start(x)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        ' Yes calls Application.Exit, which closes all open forms and ends the program; No returns
        ' without changing anything.
        Dim result As MsgBoxResult = MsgBox("Clicka Ja avsluta program, Clicka Nej stäng inte av", MsgBoxStyle.YesNo, "Avsluta program")
        If result = MsgBoxResult.Yes Then
            Application.Exit()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Opens the same form as Button17, but hides this form instead of closing it, so its slots and
    ''' current filter remain when it is shown again.
    ''' </summary>
    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
        Dim KS As New Kostnadsberäkning
        Kostnadsberäkning.Show()
        Me.Hide()
    End Sub
End Class
