' Saves edits from the form's typed dataset back to the database, one table per click handler.
' Every handler runs the same steps in order: it commits pending edits in the binding source,
' calls the table adapter's Update on the matching DataTable, reports the returned row count, and
' then sends that section's button and text box to the back of the z-order. The shared state is
' the dataset _Databas_RENSALIXDataSet, which this class loads elsewhere; each handler reads and
' writes only its own table in it. An exception from the commit or from the database write is
' caught and shown as one fixed message.
Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the Fogtyp table. The EndEdit call inside the Try has to run first. Without it, a
    ''' value still being typed in a bound control stays as a pending edit, the DataTable row is not
    ''' marked Modified, and Update would not send that value.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Try
            'Save ändringarna i minnet.
            Me.FogtypBindingSource.EndEdit()
            ' Starts at 0, so the count changes only if Update returns normally.
            Dim uppdateringsuccé As Integer = 0
            ' Update goes through the Fogtyp DataTable and runs the adapter's INSERT, UPDATE or
            ' DELETE command for each added, modified or deleted row. Unchanged rows are skipped.
            ' It returns the total number of rows affected.
            uppdateringsuccé = Me.FogtypTableAdapter.Update(Me._Databas_RENSALIXDataSet.Fogtyp)
            ' The raw count is always shown first. For example, "3" appears when three rows were
            ' written. The checks below add text only for the values 0 and 1.
            MessageBox.Show(uppdateringsuccé.ToString, "Informationen visar")


            ' Update also returns 0 when the table holds no pending changes, so this message
            ' appears after a click with nothing edited.
            If uppdateringsuccé = 0 Then
                MessageBox.Show("Kan inte spara en kopia!", "Informationen visade 0")
            End If
            ' Exactly one affected row gets this confirmation. For two or more rows, only the
            ' number shown above is displayed.
            If uppdateringsuccé = 1 Then
                MessageBox.Show("En ny uppdatering är registrerad och sparad OK", "Informationen visade 1")
            End If

            ' These calls run only when EndEdit and Update did not throw. After a failed save, the
            ' button and its text box stay in front.
            Button4.SendToBack()
            TextBox178.SendToBack()
        Catch ex As Exception
            ' Exceptions from EndEdit and from the database write both land here. The exception
            ' details are dropped and only this fixed text is shown. Rows not yet written keep
            ' their pending state, so a later click sends them again.
            Dim msg As String
            msg = "Uppdateringen misslyckades"
            MsgBox(msg)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the Fogberedning table with the same steps as Button4: commit, Update, report the
    ''' count, then move Button5 and TextBox179 back.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Try
            'Save ändringarna i minnet.
            Me.FogberedningBindingSource.EndEdit()
            Dim uppdateringsuccé As Integer = 0
            ' Returns how many Fogberedning rows were inserted, updated or deleted. The value is 0
            ' when the table had no changes.
            uppdateringsuccé = Me.FogberedningTableAdapter.Update(Me._Databas_RENSALIXDataSet.Fogberedning)
            MessageBox.Show(uppdateringsuccé.ToString, "Informationen visar")


            If uppdateringsuccé = 0 Then
                MessageBox.Show("Kan inte spara en kopia!", "Informationen visade 0")
            End If
            If uppdateringsuccé = 1 Then
                MessageBox.Show("En ny uppdatering är registrerad och sparad OK", "Informationen visade 1")
            End If

            ' Runs only after a save that did not throw.
            Button5.SendToBack()
            TextBox179.SendToBack()
        Catch ex As Exception
            Dim msg As String
            msg = "Uppdateringen misslyckades"
            MsgBox(msg)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the Rengöring table. The pending edit must be committed before Update, or the row in
    ''' progress is not written.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Try
            'Save ändringarna i minnet.
            Me.RengöringBindingSource.EndEdit()
            Dim uppdateringsuccé As Integer = 0
            ' Only rows whose state is Added, Modified or Deleted count toward the returned
            ' number.
            uppdateringsuccé = Me.RengöringTableAdapter.Update(Me._Databas_RENSALIXDataSet.Rengöring)
            MessageBox.Show(uppdateringsuccé.ToString, "Informationen visar")


            If uppdateringsuccé = 0 Then
                MessageBox.Show("Kan inte spara en kopia!", "Informationen visade 0")
            End If
            If uppdateringsuccé = 1 Then
                MessageBox.Show("En ny uppdatering är registrerad och sparad OK", "Informationen visade 1")
            End If

            ' Runs only after a save that did not throw. Button6 and TextBox180 move behind
            ' overlapping controls.
            Button6.SendToBack()
            TextBox180.SendToBack()
        Catch ex As Exception
            Dim msg As String
            msg = "Uppdateringen misslyckades"
            MsgBox(msg)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the Rotstöd table in the same order as the other handlers.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Try
            'Save ändringarna i minnet.
            Me.RotstödBindingSource.EndEdit()
            Dim uppdateringsuccé As Integer = 0
            ' If two Rotstöd rows change, the result is 2. The user then sees only "2" and neither
            ' message below.
            uppdateringsuccé = Me.RotstödTableAdapter.Update(Me._Databas_RENSALIXDataSet.Rotstöd)
            MessageBox.Show(uppdateringsuccé.ToString, "informationen visar")


            If uppdateringsuccé = 0 Then
                MessageBox.Show("Kan inte spara en kopia!", "Informationen visade 0")
            End If
            If uppdateringsuccé = 1 Then
                MessageBox.Show("En ny uppdatering är registrerad och sparad OK", "Informationen visade 1")
            End If

            ' Runs only after a save that did not throw.
            Button7.SendToBack()
            TextBox181.SendToBack()
        Catch ex As Exception
            Dim msg As String
            msg = "Uppdateringen misslyckades"
            MsgBox(msg)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the En_tvåsidig table. The binding source, the table adapter and the DataTable must
    ''' all refer to the same table, or the committed edits are not the ones sent.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        Try
            'Save ändringarna i minnet.
            Me.En_tvåsidigBindingSource.EndEdit()
            Dim uppdateringsuccé As Integer = 0
            ' Writes the En_tvåsidig rows that have pending changes and returns the count.
            uppdateringsuccé = Me.En_tvåsidigTableAdapter.Update(Me._Databas_RENSALIXDataSet.En_tvåsidig)
            MessageBox.Show(uppdateringsuccé.ToString, "Informationen Visar")


            If uppdateringsuccé = 0 Then
                MessageBox.Show("Kan inte spara en kopia!", "Informationen visade 0")
            End If
            If uppdateringsuccé = 1 Then
                MessageBox.Show("En ny uppdatering är registrerad och sparad OK", "Informationen visade 1")
            End If

            ' Runs only after a save that did not throw. Button8 pairs with TextBox183.
            Button8.SendToBack()
            TextBox183.SendToBack()
        Catch ex As Exception
            Dim msg As String
            msg = "Uppdateringen misslyckades"
            MsgBox(msg)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the Mejsling_rot table.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        Try
            'Save ändringarna i minnet.
            Me.Mejsling_rotBindingSource.EndEdit()
            Dim uppdateringsuccé As Integer = 0
            ' Returns the number of Mejsling_rot rows written. A count of 0 leads to the "Kan inte
            ' spara" message below.
            uppdateringsuccé = Me.Mejsling_rotTableAdapter.Update(Me._Databas_RENSALIXDataSet.Mejsling_rot)
            MessageBox.Show(uppdateringsuccé.ToString, "Informationen visar")


            If uppdateringsuccé = 0 Then
                MessageBox.Show("Kan inte spara en kopia!", "Informationen visade 0")
            End If
            If uppdateringsuccé = 1 Then
                MessageBox.Show("En ny uppdatering är registrerad och sparad OK", "Informationen visade 1")
            End If

            ' Runs only after a save that did not throw.
            Button9.SendToBack()
            TextBox186.SendToBack()
        Catch ex As Exception
            Dim msg As String
            msg = "Uppdateringen misslyckades"
            MsgBox(msg)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the Wolfram table.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        Try
            'Save ändringarna i minnet.
            Me.WolframBindingSource.EndEdit()
            Dim uppdateringsuccé As Integer = 0
            ' Each added, changed or deleted Wolfram row adds one to the returned count.
            uppdateringsuccé = Me.WolframTableAdapter.Update(Me._Databas_RENSALIXDataSet.Wolfram)
            MessageBox.Show(uppdateringsuccé.ToString, "Informationen visar")


            If uppdateringsuccé = 0 Then
                MessageBox.Show("Kan inte spara en kopia!", "Informationen visade 0")
            End If
            If uppdateringsuccé = 1 Then
                MessageBox.Show("En ny uppdatering är registrerad och sparad OK", "Informationen visade 1")
            End If

            ' Runs only after a save that did not throw.
            Button10.SendToBack()
            TextBox190.SendToBack()
        Catch ex As Exception
            Dim msg As String
            msg = "Uppdateringen misslyckades"
            MsgBox(msg)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the Gashylsa table.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click

        Try
            'Save ändringarna i minnet.
            Me.GashylsaBindingSource.EndEdit()
            Dim uppdateringsuccé As Integer = 0
            ' Returns how many Gashylsa rows were affected.
            uppdateringsuccé = Me.GashylsaTableAdapter.Update(Me._Databas_RENSALIXDataSet.Gashylsa)
            MessageBox.Show(uppdateringsuccé.ToString, "Informationen visar")


            If uppdateringsuccé = 0 Then
                MessageBox.Show("Kan inte spara en kopia!", "Informationen visade 0")
            End If
            If uppdateringsuccé = 1 Then
                MessageBox.Show("En ny uppdatering är registrerad och sparad OK", "Informationen visade 1")
            End If

            ' Runs only after a save that did not throw.
            Button11.SendToBack()
            TextBox191.SendToBack()
        Catch ex As Exception
            Dim msg As String
            msg = "Uppdateringen misslyckades"
            MsgBox(msg)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the Häftning table.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        Try
            'Save ändringarna i minnet.
            Me.HäftningBindingSource.EndEdit()
            Dim uppdateringsuccé As Integer = 0
            ' Returns how many Häftning rows were affected.
            uppdateringsuccé = Me.HäftningTableAdapter.Update(Me._Databas_RENSALIXDataSet.Häftning)
            MessageBox.Show(uppdateringsuccé.ToString, "Informationen visar")


            If uppdateringsuccé = 0 Then
                MessageBox.Show("Kan inte spara en kopia!", "Informationen visade 0")
            End If
            If uppdateringsuccé = 1 Then
                MessageBox.Show("En ny uppdatering är registrerad och sparad OK", "Informationen visade 1")
            End If

            ' Runs only after a save that did not throw.
            Button12.SendToBack()
            TextBox192.SendToBack()
        Catch ex As Exception
            Dim msg As String
            msg = "Uppdateringen misslyckades"
            MsgBox(msg)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the Standard table.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        Try
            'Save ändringarna i minnet.
            Me.StandardBindingSource.EndEdit()
            Dim uppdateringsuccé As Integer = 0
            ' Returns how many Standard rows were affected.
            uppdateringsuccé = Me.StandardTableAdapter.Update(Me._Databas_RENSALIXDataSet.Standard)
            MessageBox.Show(uppdateringsuccé.ToString, "Informationen visar")


            If uppdateringsuccé = 0 Then
                MessageBox.Show("Kan inte spara en kopia!", "Informationen visade 0")
            End If
            If uppdateringsuccé = 1 Then
                MessageBox.Show("En ny uppdatering är registrerad och sparad OK", "Informationen visade 1")
            End If

            ' Runs only after a save that did not throw.
            Button13.SendToBack()
            TextBox193.SendToBack()
        Catch ex As Exception
            Dim msg As String
            msg = "Uppdateringen misslyckades"
            MsgBox(msg)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the Skyddsgaser1 table. Its success path also moves Button16, which saves
    ''' Skyddsgaser2.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click

        Try
            'Save ändringarna i minnet.
            Me.Skyddsgaser1BindingSource.EndEdit()
            Dim uppdateringsuccé As Integer = 0
            ' Returns how many Skyddsgaser1 rows were affected.
            uppdateringsuccé = Me.Skyddsgaser1TableAdapter.Update(Me._Databas_RENSALIXDataSet.Skyddsgaser1)
            MessageBox.Show(uppdateringsuccé.ToString, "Informationen visade")


            If uppdateringsuccé = 0 Then
                MessageBox.Show("Kan inte spara en kopia!", "Informationen visade 0")
            End If
            If uppdateringsuccé = 1 Then
                MessageBox.Show("En ny uppdatering är registrerad och sparad OK", "Informationen visade 1")
            End If

            ' Both Button14 and Button16 are sent back here, but only TextBox13 moves with them.
            ' Button16_Click moves the same two buttons with TextBox14.
            Button14.SendToBack()
            Button16.SendToBack()
            TextBox13.SendToBack()
        Catch ex As Exception
            Dim msg As String
            msg = "Uppdateringen misslyckades"
            MsgBox(msg)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the Rotskyddsgas1 table.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        Try
            'Save ändringarna i minnet.
            Me.Rotskyddsgas1BindingSource.EndEdit()
            Dim uppdateringsuccé As Integer = 0
            ' Returns how many Rotskyddsgas1 rows were affected.
            uppdateringsuccé = Me.Rotskyddsgas1TableAdapter.Update(Me._Databas_RENSALIXDataSet.Rotskyddsgas1)
            MessageBox.Show(uppdateringsuccé.ToString, "Informationen visade")


            If uppdateringsuccé = 0 Then
                MessageBox.Show("Kan inte spara en kopia!", "Informationen visade 0")
            End If
            If uppdateringsuccé = 1 Then
                MessageBox.Show("En ny uppdatering är registrerad och sparad OK", "Informationen visade 1")
            End If

            ' Runs only after a save that did not throw. Button15 pairs with TextBox1.
            Button15.SendToBack()
            TextBox1.SendToBack()
        Catch ex As Exception
            Dim msg As String
            msg = "Uppdateringen misslyckades"
            MsgBox(msg)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the Skyddsgaser2 table with the same steps as Button14.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click

        Try
            'Save ändringarna i minnet.
            Me.Skyddsgaser2BindingSource.EndEdit()
            Dim uppdateringsuccé As Integer = 0
            ' Returns how many Skyddsgaser2 rows were affected.
            uppdateringsuccé = Me.Skyddsgaser2TableAdapter.Update(Me._Databas_RENSALIXDataSet.Skyddsgaser2)
            MessageBox.Show(uppdateringsuccé.ToString, "Informationen visade")


            If uppdateringsuccé = 0 Then
                MessageBox.Show("Kan inte spara en kopia!", "Informationen visade 0")
            End If
            If uppdateringsuccé = 1 Then
                MessageBox.Show("En ny uppdatering är registrerad och sparad OK", "Informationen visade 1")
            End If

            ' Moves the same pair of buttons as Button14_Click, so saving either gas table sends
            ' both buttons back. TextBox14 is the text box that moves here.
            Button14.SendToBack()
            Button16.SendToBack()
            TextBox14.SendToBack()
        Catch ex As Exception
            Dim msg As String
            msg = "Uppdateringen misslyckades"
            MsgBox(msg)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the Plasma_gas table.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click

        Try
            'Save ändringarna i minnet.
            Me.Plasma_gasBindingSource.EndEdit()
            Dim uppdateringsuccé As Integer = 0
            ' Returns how many Plasma_gas rows were affected.
            uppdateringsuccé = Me.Plasma_gasTableAdapter.Update(Me._Databas_RENSALIXDataSet.Plasma_gas)
            MessageBox.Show(uppdateringsuccé.ToString, "Informationen visade")


            If uppdateringsuccé = 0 Then
                MessageBox.Show("Kan inte spara en kopia!", "Informationen visade 0")
            End If
            If uppdateringsuccé = 1 Then
                MessageBox.Show("En ny uppdatering är registrerad och sparad OK", "Informationen visade 1")
            End If

            ' Runs only after a save that did not throw. Button17 pairs with TextBox15.
            Button17.SendToBack()
            TextBox15.SendToBack()
        Catch ex As Exception
            Dim msg As String
            msg = "Uppdateringen misslyckades"
            MsgBox(msg)
        End Try

    End Sub
End Class
