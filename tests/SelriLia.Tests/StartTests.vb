' The start: the licence service, the about form and the licence file (issue 6).
Public Class StartTests
    Private ReadOnly licensfil As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\B9WT77Z2SD.xml"

    ' The start asks the licence service for a licence for the serial number typed in. The
    ' stand-in (started here, unless one runs already) refuses it with an empty answer, which
    ' licens.enterlicens takes as a wrong serial number; Nothing would make its Trim throw.
    <Fact>
    Public Sub LicenceServiceRefusesASerialAndTellsTheUtcTime()
        Dim start As New Diagnostics.ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LicenseServer.exe") & """")
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        Dim server As Diagnostics.Process = Diagnostics.Process.Start(start)
        Try
            Dim utc As Date = Date.MinValue
            For i As Integer = 1 To 50
                Try
                    utc = New SelriLia.RENSALIXWeldLicenseServer.LicenseManagerSoapClient().GetUtcDate()
                    Exit For
                Catch ex As ServiceModel.CommunicationException
                    Threading.Thread.Sleep(200)
                End Try
            Next
            Assert.InRange(utc, Date.UtcNow.AddMinutes(-1), Date.UtcNow.AddMinutes(1))
            Assert.Equal("", New SelriLia.RENSALIXWeldLicenseServer.LicenseManagerSoapClient().GetLicense("secret", "ABC-123"))
        Finally
            If Not server.HasExited Then server.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub AboutShowsVersionAndLicenceMode()
        Using om As New SelriLia.about()
            om.Show()
            Assert.Equal(GetType(SelriLia.about).Assembly.GetName().Version.ToString(), om.lblver.Text)
            Assert.Equal("Användarlicensläge", om.lblsystem.Text)
            Assert.False(om.lbleval.Visible)
        End Using
    End Sub

    ' "Radera licens" in the about form: after it the start finds no licence file and asks for
    ' a serial number again.
    <Fact>
    Public Sub RaderaLicensDeletesTheLicenceFile()
        File.WriteAllText(licensfil, "<license />")
        Try
            Assert.NotNull(New SelriLia.licens().licenseValidator)
            Dim l As New SelriLia.licens()
            l.deletelicense()
            Assert.False(File.Exists(licensfil))
            Assert.Null(New SelriLia.licens().licenseValidator)
        Finally
            File.Delete(licensfil)
        End Try
    End Sub
End Class
