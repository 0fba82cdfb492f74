Public Class Jämförelse_grundmaterial
#Region " Spara ändring"

    Private Sub JämförelseBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JämförelseBindingNavigatorSaveItem.Click
        Try
            ' Validate pushes the focused text box's value into its binding before the edit is
            ' committed.
            Me.Validate()
            ' Mono does not implement Validate; the grid commits the cell still being typed.
            Me.JämförelseDataGridView.EndEdit()
            ' EndEdit writes the row still being edited into the table, so Update below also saves
            ' that last change.
            Me.JämförelseBindingSource.EndEdit()
            Me.JämförelseTableAdapter.Update(Me._Databas_RENSALIXDataSet.Jämförelse)
            MsgBox("Uppdatering OK")
        Catch ex As Exception
            MsgBox("Uppdateringen misslyckades")
        End Try

    End Sub
#End Region
#Region " Tabellen Load och hjälpform stänk "
    Private Sub Jämförelse_grundmaterial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so a new Fill replaces the rows instead of adding to them.
        Me.JämförelseTableAdapter.Fill(Me._Databas_RENSALIXDataSet.Jämförelse)
        ' Mono's BindingSource stays on its row after "+"; this runs after the navigator's AddNew.
        AddHandler BindingNavigatorAddNewItem.Click, AddressOf JämförelseBindingSource.MoveLast
        'Hjälpform stänk
        Hjälp.Close()
    End Sub
#End Region

#Region " Sök i DataGridView "
    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged
        Dim Sök As String
        Sök = CType(sender, ToolStripTextBox).Text.TrimStart
        'trim starta tecken
        If Sök <> String.Empty Then
            ' Each box sets Filter on its own, so only the box typed in last narrows the list.
            ' EscapeLike keeps the typed text inside the quoted literal, and the
            ' trailing % makes it a prefix match: typing 304 gives "UNS like'304%'". The UNS
            ' column is the one shown under the Material header.
            JämförelseBindingSource.Filter = "UNS like'" & EscapeLike(Sök) & "%'"
        Else
            JämförelseBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub ToolStripTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox2.TextChanged
        Dim Sök As String
        Sök = CType(sender, ToolStripTextBox).Text.TrimStart
        'trim starta tecken
        If Sök <> String.Empty Then
            JämförelseBindingSource.Filter = "ALSI like'" & EscapeLike(Sök) & "%'"
        Else
            JämförelseBindingSource.RemoveFilter()
        End If
    End Sub


    Private Sub ToolStripTextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox3.TextChanged
        Dim Sök As String
        Sök = CType(sender, ToolStripTextBox).Text.TrimStart
        'trim starta tecken
        If Sök <> String.Empty Then
            JämförelseBindingSource.Filter = "EN like'" & EscapeLike(Sök) & "%'"
        Else
            JämförelseBindingSource.RemoveFilter()
        End If
    End Sub


    Private Sub ToolStripTextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox4.TextChanged
        Dim Sök As String
        Sök = CType(sender, ToolStripTextBox).Text.TrimStart
        'trim starta tecken
        If Sök <> String.Empty Then
            JämförelseBindingSource.Filter = "Grupp_EN like'" & EscapeLike(Sök) & "%'"
        Else
            JämförelseBindingSource.RemoveFilter()
        End If
    End Sub

#End Region

#Region "Ritingsberedning till WPS"
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.ToolStripTextBox1.Clear()
        Me.ToolStripTextBox2.Clear()
        Me.ToolStripTextBox3.Clear()
        Me.ToolStripTextBox4.Clear()
        Dim newform As New WPS
        ' The default instance is shown, and this form is only hidden, so its rows and filter are
        ' still there on return.
        WPS.Show()
        Me.Hide()

    End Sub
#End Region
#Region "Komma till grundmaterial EN 10216-1 m.fl"
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim newform As New EN_Grundmaterial
        EN_Grundmaterial.Show()
        Me.Hide()
    End Sub
#End Region
#Region "Komma till grundmaterial ANNAN NORM m.fl"
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim newform As New ASME_Grundmaterial
        ASME_Grundmaterial.Show()
        Me.Hide()
    End Sub
#End Region

#Region "Komma till grundmaterial definierad grupp"
    Private Sub ToolStripLabel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel4.Click
    End Sub
#End Region



    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Detta är en knapp som skicka ENTextBox text till EN_Grundmaterial Form_Load  sedan stängs denna och EN_Grundmaterial kommer fram.
        EN_Grundmaterial.SeekToolStripTextBox1A.Text = ENTextBox.Text
        Dim newform As New EN_Grundmaterial
        EN_Grundmaterial.Show()
        Me.Hide()

    End Sub

End Class
