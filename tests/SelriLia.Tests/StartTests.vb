' The start: the licence check with its serial prompt, the main form behind it, the settings,
' the about form and the licence file.
Public Class StartTests
    Private ReadOnly licensfil As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\B9WT77Z2SD.xml"

    ' The start asks the licence service for a licence for the serial number typed in. The
    ' stand-in (started here) refuses it, so enterlicens says so, writes no licence file and asks
    ' again; the next prompt left empty ends the program.
    <Fact>
    Public Sub TypedSerialIsRefusedAndNoLicenceIsWritten()
        Dim start As New Diagnostics.ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LicenseServer.exe") & """")
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        Dim server As Diagnostics.Process = Diagnostics.Process.Start(start)
        Try
            server.StandardOutput.ReadLine() ' "Licence server stand-in on …" once it listens
            Dim l As New SelriLia.licens()
            Dim meddelanden = Svara(Sub() l.enterlicens(), "ABC-123")
            ' Mono draws a message's text itself; the prompt is the one that asks again.
            Assert.Contains(meddelanden, Function(m) m.Contains("Skriv in serienummer"))
            Assert.True(l.exitnow)
            Assert.False(File.Exists(licensfil))
        Finally
            If Not server.HasExited Then server.Kill()
        End Try
    End Sub

    ' Behind the licence check the main form loads: WPS_Load fills the lookup tables its lists
    ' show. (The test host runs a shadow copy of the program, so WPS_Load finds no installed
    ' database to copy as a personal one and shows no message about it.)
    <Fact>
    Public Sub WpsLoadsFillsTheLookupsAndOpensAGroup()
        Dim w = Huvudform()
        Try
            Assert.True(w.Visible)
            Dim ds = w._Databas_RENSALIXDataSet
            For Each tabell As DataTable In {ds.Tillsatsmaterial, ds.ASME_grundmaterial, ds.Jämförelse, ds._EN_grundmaterial, ds.Svetsläge, ds.Wolfram, ds.Fogtyp}
                Assert.NotEqual(0, tabell.Rows.Count)
            Next
            Assert.Equal(ds.Fogtyp.Rows.Count, w.ComboBox8.Items.Count)
            w.Grp_EN_grundmat.Hide()
            w.btb_Open_EN_grundmat.PerformClick()
            Assert.True(w.Grp_EN_grundmat.Visible)
        Finally
            w.Close()
        End Try
    End Sub

    ' A save of one setting (the logo) keeps the others, so the next start finds its databases.
    <Fact>
    Public Sub SavingOneSettingKeepsTheConnectionStrings()
        Dim s = SelriLia.My.Settings
        Dim wps As String = s.Databas_WPSConnectionString
        s.Logo = s.Logo
        s.Save()
        s.Reload()
        Assert.Equal(wps, s.Databas_WPSConnectionString)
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

    ' "Radera licens" in the about form, answered Yes: after it the start finds no licence file
    ' and asks for a serial number again.
    <Fact>
    Public Sub RaderaLicensDeletesTheLicenceFile()
        File.WriteAllText(licensfil, "<license />")
        Try
            Assert.NotNull(New SelriLia.licens().licenseValidator)
            Using om As New SelriLia.about()
                Svara(Sub() om.Show()) ' "Licensfilen är korrupt" for this file
                Svara(Sub() om.Button2.PerformClick(), "Yes")
            End Using
            Assert.False(File.Exists(licensfil))
            Assert.Null(New SelriLia.licens().licenseValidator)
        Finally
            File.Delete(licensfil)
        End Try
    End Sub
End Class
