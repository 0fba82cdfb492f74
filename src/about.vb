''' <summary>
''' Shows an about dialog with the program version, license owner and company, an evaluation notice
''' with the days left, and whether the program runs in system or user license mode (from the
''' systemlicense flag). Other buttons close the dialog, delete the license, or reset to the
''' database shipped with the program. The licens instance is created with the form and shared by
''' the load handler and the license delete.
''' </summary>
Public Class about
    Private licens As New licens
    Private Sub about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The licens fields used below are read only after checkit has run on this instance.
        licens.checkit()

        lblver.Text = My.Application.Info.Version.ToString
        lblowner.Text = licens.owner
        lblcompany.Text = licens.company
        ' The evaluation label is shown only in evaluation mode, so a licensed user sees no day
        ' count.
        If licens.eval Then
            lbleval.Visible = True
            lbleval.Text = "Utvärderingsversion, " & licens.daysleft & " dagar återstår."
        Else
            lbleval.Visible = False
        End If
        If systemlicense Then
            lblsystem.Text = "Systemlicensläge"
        Else
            lblsystem.Text = "Användarlicensläge"
        End If
    End Sub

    Private Sub lblver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblver.Click

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim answer As Windows.Forms.DialogResult
        ' Button2 is the default, so pressing Enter answers No and keeps the license.
        answer = MessageBox.Show("Detta tar bort din licens, är du säker?", "Bekräfta", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
        If answer = Windows.Forms.DialogResult.Yes Then
            licens.deletelicense()
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim answer As Windows.Forms.DialogResult
        answer = MessageBox.Show("Detta raderar din personliga databas och du får in den databas som distribueras med programmet." & vbNewLine _
                                 & "Eventuella personliga ändringar du gjort i databasen försvinner." & vbNewLine _
                                 & "Programmet kommer sedan avslutas och en ny databas läses in nästa gång du startar programmet. Om du ej sparat din WPS kommer den gå förlorad" & vbNewLine _
                                 & "Är du säker?", "Bekräfta", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
        If answer = Windows.Forms.DialogResult.Yes Then
            Dim standardconnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Databas-RENSALIX.mdb"
            ' The reset only acts when the saved connection string differs from the standard one;
            ' otherwise the user is told no personal database is in use.
            If My.Settings.Databas_RENSALIXConnectionString <> standardconnection Then
                Dim Path As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
                Dim StringArray() As String = Split(Path, "\")
                Dim NewPath As String = StringArray(0)
                For i = 1 To StringArray.Length - 2
                    NewPath = NewPath & "\" & StringArray(i)
                Next

                Dim newDBpath As String = NewPath & "\Databas-RENSALIX.mdb"

                ' The standard connection string is saved before the file is deleted and the
                ' program exits, so the next start uses the shipped database.
                My.Settings.Databas_RENSALIXConnectionString = standardconnection
                My.Settings.Save()
                IO.File.Delete(newDBpath)
                Application.Exit()


            Else
                MsgBox("Du använder inte en personlig databas")
            End If

        End If
    End Sub
End Class
