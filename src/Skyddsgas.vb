''' <summary>
''' Maintains a shielding-gas table that a BindingSource binds to a grid and text boxes. A table
''' adapter loads and saves it against the Skyddsgas table of a typed dataset. Two toolbar search
''' boxes narrow the rows by prefix, one on Tillverkare and one on Skyddsgas. The send buttons copy
''' the current gas into fixed controls on the default WPS form instance, and two of them also copy
''' a second text box. The remaining buttons hide this form and show the default instance of another
''' form.
''' </summary>
Public Class Skyddsgas

    Private Sub SkyddsgasBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkyddsgasBindingNavigatorSaveItem.Click
        Try

            ' An error in any of these steps, not only in Update, lands in the Catch and shows the
            ' failure message.
            Me.Validate()
            ' Mono does not implement Validate; the grid commits the cell still being typed.
            Me.SkyddsgasDataGridView.EndEdit()
            ' Commits the row being edited into the DataTable so that Update below sees it as
            ' added or modified.
            Me.SkyddsgasBindingSource.EndEdit()
            Me.SkyddsgasTableAdapter.Update(Me._Databas_RENSALIXDataSet.Skyddsgas)
            MsgBox("Uppdatering OK")
        Catch ex As Exception
            MsgBox("Uppdateringen misslyckades")
        End Try

    End Sub

    Private Sub Skyddsgas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid is bound, so the data source holds this sort and applies it to the rows that
        ' Fill loads next, in ascending order of the first column.
        Me.SkyddsgasDataGridView.Sort(Me.SkyddsgasDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Me.SkyddsgasTableAdapter.Fill(Me._Databas_RENSALIXDataSet.Skyddsgas)
        ' Mono's BindingSource stays on its row after "+"; this runs after the navigator's AddNew.
        AddHandler BindingNavigatorAddNewItem.Click, AddressOf SkyddsgasBindingSource.MoveLast
        'Stäng Hjälp formen
        Hjälp.Close()
    End Sub
    Private Sub SeekToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeekToolStripTextBox1.TextChanged
        ' TrimStart drops leading spaces, so typing "  Ag" gives the filter Tillverkare like'Ag%'.
        ' Text of only spaces counts as empty.
        Dim tboxValue As String = DirectCast(sender, ToolStripTextBox).Text.TrimStart
        If tboxValue <> String.Empty Then
            ' EscapeLike keeps a name with an apostrophe from breaking the filter expression. The
            ' trailing % makes this a prefix match on Tillverkare.
            SkyddsgasBindingSource.Filter = "Tillverkare like'" & EscapeLike(tboxValue) & "%'"
        Else
            ' Both search boxes write the same Filter property, so a search in one replaces the
            ' other, and emptying either box removes all filtering.
            SkyddsgasBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub SeekToolStripTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeekToolStripTextBox2.TextChanged
        Dim tboxValue As String = DirectCast(sender, ToolStripTextBox).Text.TrimStart
        If tboxValue <> String.Empty Then
            SkyddsgasBindingSource.Filter = "Skyddsgas like'" & EscapeLike(tboxValue) & "%'"
        Else
            SkyddsgasBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            ' Skydd1 takes the gas from the current row, which then goes into ComboBox19 on page 1
            ' of WPS.
            Skydd1 = SkyddsgasTextBox.Text

            SkyddsgasTextBox.Text = Skydd1

            Me.Visible = True
            WPS.ComboBox19.Text = Skydd1

            MsgBox("Skickat till WPS sid 1")
            'töm sökruta
            SeekToolStripTextBox1.Clear()
            SeekToolStripTextBox2.Clear()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Try

            Skydd1 = SkyddsgasTextBox.Text

            SkyddsgasTextBox.Text = Skydd1
            Me.Visible = True
            ' Works the same way as Button1 but fills ComboBox20.
            WPS.ComboBox20.Text = Skydd1

            MsgBox("Skickat till WPS sid 1")
            'töm sökruta
            SeekToolStripTextBox1.Clear()
            SeekToolStripTextBox2.Clear()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try


            Skydd1 = SkyddsgasTextBox.Text
            ' Button2 also sends TextBox1D, through Skydd2, into TextBox16 on WPS, alongside the
            ' gas in ComboBox21.
            Skydd2 = TextBox1D.Text

            SkyddsgasTextBox.Text = Skydd1
            TextBox1D.Text = Skydd2

            Me.Visible = True

            WPS.ComboBox21.Text = Skydd1
            WPS.TextBox16.Text = Skydd2

            MsgBox("Skickat till WPS sid 1")
            'töm sökruta
            SeekToolStripTextBox1.Clear()
            SeekToolStripTextBox2.Clear()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Try


            Skydd1 = SkyddsgasTextBox.Text
            ' Pairs ComboBox22 with TextBox195 and takes the second value from TextBox2D.
            Skydd2 = TextBox2D.Text

            SkyddsgasTextBox.Text = Skydd1
            TextBox2D.Text = Skydd2

            Me.Visible = True
            WPS.ComboBox22.Text = Skydd1
            WPS.TextBox195.Text = Skydd2

            MsgBox("Skickat till WPS sid 1")
            'töm sökruta
            SeekToolStripTextBox1.Clear()
            SeekToolStripTextBox2.Clear()
        Catch ex As Exception
        End Try
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'töm sökruta
        SeekToolStripTextBox1.Clear()
        SeekToolStripTextBox2.Clear()
        Dim ark As New WPS
        ' WPS here is the form's default instance, so it shows the values that the send buttons
        ' set.
        WPS.Show()
        Me.Hide()
        WPS.ToolStrip1.Focus()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' In VB an empty string equals Nothing, so an empty label is given the value 2 before the
        ' second WPS page is shown.
        If WPS_sid2.Label15z.Text = Nothing Then
            WPS_sid2.Label15z.Text = 2
        End If
        'töm sökruta
        SeekToolStripTextBox1.Clear()
        SeekToolStripTextBox2.Clear()
        Dim ark As New WPS_sid2
        WPS_sid2.Show()
        Me.Hide()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim ark As New EN_Grundmaterial
        EN_Grundmaterial.Show()
        Me.Hide()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim ark As New ASME_Grundmaterial
        ASME_Grundmaterial.Show()
        Me.Hide()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim ark As New Beräkning_heatinput
        Beräkning_heatinput.Show()
        Me.Hide()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim ark As New Tillsatsmaterial
        Tillsatsmaterial.Show()
        Me.Hide()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim ark As New Värmebehandling
        Värmebehandling.Show()
        Me.Hide()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim ark As New Kostnadsberäkning
        Kostnadsberäkning.Show()
        Me.Hide()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim ark As New Kostnadsberäkning
        Kostnadsberäkning.Show()
        Me.Hide()
    End Sub
End Class
