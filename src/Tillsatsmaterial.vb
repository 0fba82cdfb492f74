' Shows the Tillsatsmaterial table in a grid and lets the user filter it with three prefix
' searches and save edits back to the database. The user copies the current record's five fields
' into one of three slots of five text boxes each, then sends all fifteen values to the Tillsats1
' to Tillsats15 variables and to the text boxes of the WPS form. The remaining buttons open other
' forms and either close or hide this one.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Drawing.Printing
Public Class Tillsatsmaterial

    ''' <summary>
    ''' Passed as the argument string when Wordpad is started from ToolStripButton2.
    ''' </summary>
    Private f As Object

    Private Sub Tillsatsmaterial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sorts by the first column, ascending, so the list opens in that order.
        TillsatsmaterialDataGridView.Sort(TillsatsmaterialDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        ' Loads every row of the Tillsatsmaterial table into the data set that the grid and
        ' binding source show.
        Me.TillsatsmaterialTableAdapter.Fill(Me._Databas_RENSALIXDataSet.Tillsatsmaterial)
        ' Mono's BindingSource stays on its row after "+"; this runs after the navigator's AddNew.
        AddHandler BindingNavigatorAddNewItem.Click, AddressOf TillsatsmaterialBindingSource.MoveLast

        ' Closes the Hjälp form whenever this form loads.
        Hjälp.Close()
    End Sub

    Private Sub TillsatsmaterialBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TillsatsmaterialBindingNavigatorSaveItem.Click

        Try
            Me.Validate()
            ' Mono does not implement Validate; the grid commits the cell still being typed.
            Me.TillsatsmaterialDataGridView.EndEdit()
            ' Pending edits must be committed to the DataTable before Update; otherwise the row
            ' being edited is not in the table and is not written.
            Me.TillsatsmaterialBindingSource.EndEdit()
            ' Writes the changed rows of the table to the database through the adapter's commands.
            Me.TillsatsmaterialTableAdapter.Update(Me._Databas_RENSALIXDataSet.Tillsatsmaterial)
            MsgBox("Uppdatering OK")
        Catch ex As Exception
            ' Any exception from validation, commit or the database ends up here, and only this
            ' fixed text is shown, not ex's message.
            MsgBox("Uppdateringen misslyckades")
        End Try

    End Sub

    Private Sub SeekToolStripTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SeekToolStripTextBox1.TextChanged
        ' TrimStart removes only leading spaces, so "  AB" searches for "AB", but trailing spaces
        ' stay part of the prefix.
        Dim strpath As String = CType(sender, ToolStripTextBox).Text.TrimStart()

        If strpath = String.Empty Then
            ' Clearing any one box removes whatever filter is set, including one set from another
            ' box.
            Me.TillsatsmaterialBindingSource.RemoveFilter()
        Else
            ' Each search box replaces the whole filter, so only one prefix search applies at a
            ' time. EscapeLike keeps the typed text literal: typing O'K gives "Tillverkare
            ' like'O''K%'".
            Me.TillsatsmaterialBindingSource.Filter = "Tillverkare like'" & EscapeLike(strpath) & "%'"

        End If

    End Sub

    Private Sub SeekToolStripTextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SeekToolStripTextBox2.TextChanged
        Dim strpath As String = CType(sender, ToolStripTextBox).Text.TrimStart()

        If strpath = String.Empty Then
            Me.TillsatsmaterialBindingSource.RemoveFilter()
        Else
            ' Typing E71 gives "Beteckning like'E71%'", which keeps rows whose Beteckning starts
            ' with E71.
            Me.TillsatsmaterialBindingSource.Filter = "Beteckning like'" & EscapeLike(strpath) & "%'"

        End If

    End Sub

    Private Sub SeekToolStripTextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SeekToolStripTextBox3.TextChanged
        Dim strpath As String = CType(sender, ToolStripTextBox).Text.TrimStart()

        If strpath = String.Empty Then
            Me.TillsatsmaterialBindingSource.RemoveFilter()
        Else
            ' Same prefix search as the other two boxes, on the Grupp_typ column.
            Me.TillsatsmaterialBindingSource.Filter = "Grupp_typ like'" & EscapeLike(strpath) & "%'"

        End If

    End Sub


    ''' <summary>
    ''' Fills slot 1 (TextBox1A to TextBox5A) from the current record's detail boxes; Button2 and
    ''' Button3 do the same for slots 2 and 3, in the same field order.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox1A.Text = TillverkareTextBox.Text
        TextBox2A.Text = BeteckningTextBox.Text
        TextBox3A.Text = Standard_klassifickationTextBox.Text
        TextBox4A.Text = Grupp_typTextBox.Text
        TextBox5A.Text = Tillsatsmaterial_behandlingTextBox.Text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox6A.Text = TillverkareTextBox.Text
        TextBox7A.Text = BeteckningTextBox.Text
        TextBox8A.Text = Standard_klassifickationTextBox.Text
        TextBox9A.Text = Grupp_typTextBox.Text
        TextBox10A.Text = Tillsatsmaterial_behandlingTextBox.Text
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TextBox11A.Text = TillverkareTextBox.Text
        TextBox12A.Text = BeteckningTextBox.Text
        TextBox13A.Text = Standard_klassifickationTextBox.Text
        TextBox14A.Text = Grupp_typTextBox.Text
        TextBox15A.Text = Tillsatsmaterial_behandlingTextBox.Text
    End Sub


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Try


            ' Tillsats1 to Tillsats15 are declared outside this class, so they keep the values
            ' after this form closes.
            Tillsats1 = TextBox1A.Text
            TextBox1A.Text = Tillsats1
            Me.Visible = True
            WPS.TextBox47.Text = Tillsats1
            ' Each slot maps to five variables in order: slot 1 to Tillsats1–5, slot 2 to
            ' Tillsats6–10, slot 3 to Tillsats11–15.
            Tillsats1 = TextBox1A.Text
            Tillsats2 = TextBox2A.Text
            Tillsats3 = TextBox3A.Text
            Tillsats4 = TextBox4A.Text
            Tillsats5 = TextBox5A.Text
            Tillsats6 = TextBox6A.Text
            Tillsats7 = TextBox7A.Text
            Tillsats8 = TextBox8A.Text
            Tillsats9 = TextBox9A.Text
            Tillsats10 = TextBox10A.Text
            Tillsats11 = TextBox11A.Text
            Tillsats12 = TextBox12A.Text
            Tillsats13 = TextBox13A.Text
            Tillsats14 = TextBox14A.Text
            Tillsats15 = TextBox15A.Text

            TextBox1A.Text = Tillsats1
            TextBox2A.Text = Tillsats2
            TextBox3A.Text = Tillsats3
            TextBox4A.Text = Tillsats4
            TextBox5A.Text = Tillsats5
            TextBox6A.Text = Tillsats6
            TextBox7A.Text = Tillsats7
            TextBox8A.Text = Tillsats8
            TextBox9A.Text = Tillsats9
            TextBox10A.Text = Tillsats10
            TextBox11A.Text = Tillsats11
            TextBox12A.Text = Tillsats12
            TextBox13A.Text = Tillsats13
            TextBox14A.Text = Tillsats14
            TextBox15A.Text = Tillsats15

            Me.Visible = True
            ' Slot 1 goes to WPS TextBox47–51, slot 2 to TextBox53–57 and slot 3 to TextBox59–63;
            ' TextBox52 and TextBox58 are not written.
            WPS.TextBox47.Text = Tillsats1
            WPS.TextBox48.Text = Tillsats2
            WPS.TextBox49.Text = Tillsats3
            WPS.TextBox50.Text = Tillsats4
            WPS.TextBox51.Text = Tillsats5
            WPS.TextBox53.Text = Tillsats6
            WPS.TextBox54.Text = Tillsats7
            WPS.TextBox55.Text = Tillsats8
            WPS.TextBox56.Text = Tillsats9
            WPS.TextBox57.Text = Tillsats10
            WPS.TextBox59.Text = Tillsats11
            WPS.TextBox60.Text = Tillsats12
            WPS.TextBox61.Text = Tillsats13
            WPS.TextBox62.Text = Tillsats14
            WPS.TextBox63.Text = Tillsats15
            ' Clearing a search box raises its TextChanged with empty text, which removes the
            ' filter.
            SeekToolStripTextBox1.Clear()
            SeekToolStripTextBox2.Clear()
            SeekToolStripTextBox3.Clear()

            MsgBox("Skickat till WPS sid 1")

            Dim Skickatup As New WPS
            ' Shows the WPS default instance, the same form whose text boxes were just filled, not
            ' the Skickatup object.
            WPS.Show()

            ' If any step above throws, the empty catch skips the remaining steps without a
            ' message, and this form stays open.
            Me.Close()
        Catch ex As System.Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns to WPS without sending the slots; Hide keeps this form and its slot contents for the
    ''' next time it is shown.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        SeekToolStripTextBox1.Clear()
        SeekToolStripTextBox2.Clear()
        SeekToolStripTextBox3.Clear()

        Dim Skickatup As New WPS
        WPS.Show()
        Me.Hide()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' For a string, "= Nothing" in VB is also true for an empty string, so both cases set the
        ' label to "2".
        If WPS_sid2.Label15z.Text = Nothing Then
            WPS_sid2.Label15z.Text = 2
        End If

        SeekToolStripTextBox1.Clear()
        SeekToolStripTextBox2.Clear()
        SeekToolStripTextBox3.Clear()

        Dim Skickatup As New WPS_sid2
        WPS_sid2.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Empties slot 1 only; Button5 and Button6 do the same for slots 2 and 3.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBox1A.Clear()
        TextBox2A.Clear()
        TextBox3A.Clear()
        TextBox4A.Clear()
        TextBox5A.Clear()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        TextBox6A.Clear()
        TextBox7A.Clear()
        TextBox8A.Clear()
        TextBox9A.Clear()
        TextBox10A.Clear()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        TextBox11A.Clear()
        TextBox12A.Clear()
        TextBox13A.Clear()
        TextBox14A.Clear()
        TextBox15A.Clear()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' As in the other navigation buttons, the form shown is the default instance named by the
        ' class, not Skickatup, and this form is closed.
        Dim Skickatup As New EN_Grundmaterial
        EN_Grundmaterial.Show()
        Me.Close()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim Skickatup As New Värmebehandling
        Värmebehandling.Show()
        Me.Close()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim Skickatup As New Beräkning_heatinput
        Beräkning_heatinput.Show()
        Me.Close()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim Skickatup As New Jämförelse_grundmaterial
        Jämförelse_grundmaterial.Show()
        Me.Close()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim Skickatup As New ASME_Grundmaterial
        ASME_Grundmaterial.Show()
        Me.Close()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim Skickatup As New Skyddsgas
        Skyddsgas.Show()
        Me.Close()
    End Sub


    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' Yes ends the whole application; No leaves everything as it is.
        If MsgBox("Clicka Ja avsluta program, Clicka Nej stäng inte av", MsgBoxStyle.YesNo, "Avsluta program") = MsgBoxResult.Yes Then

            Application.Exit()

        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim Skickatup As New Kostnadsberäkning
        Kostnadsberäkning.Show()
        Me.Close()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' If Wordpad fails to start, the error is shown in a message.
        Try
            Dim startInfo As New System.Diagnostics.ProcessStartInfo()
            startInfo.FileName = "Wordpad.EXE"

            ' Use the Arguments property to pass the file name of the file 
            ' for Open With to work.
            startInfo.Arguments = f

            ' Start the process.
            System.Diagnostics.Process.Start(startInfo)

        Catch ex As Exception
            ' Shows the exception text, for example when Wordpad cannot be found.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim Skickatup As New Schaeffler
        Schaeffler.Show()

        Me.Close()

    End Sub

    ''' <summary>
    ''' Opens the same form as ToolStripButton1, but hides this form instead of closing it, so its
    ''' filters and slots remain.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim Skickatup As New Kostnadsberäkning
        Kostnadsberäkning.Show()
        Me.Hide()

    End Sub


End Class
