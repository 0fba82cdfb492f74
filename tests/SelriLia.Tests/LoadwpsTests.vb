Public Class LoadwpsTests
    <Fact>
    Public Sub ReadsEachPartOfASavedWpsFile()
        Dim fil As String = Path.GetTempFileName()
        Dim part As Func(Of String, String) = Function(s) Convert.ToBase64String(Text.Encoding.UTF8.GetBytes(s))
        File.WriteAllText(fil, "<?xml version=""1.0""?><WPS><WPS-SID1>" & part("sida ett") & "</WPS-SID1>" & vbLf & "<WPS-SID2>" & part("sida två")  &
                          "</WPS-SID2>" & vbLf & "<FOG1></FOG1>" & vbLf & "<LOGO>" & part("logo") & "</LOGO>" & vbLf & "<RTBOX>" & part("{\rtf1 noter}") & "</RTBOX></WPS>")
        Dim wps As New SelriLia.loadwps(fil)
        Assert.Equal("sida ett", Text.Encoding.UTF8.GetString(wps.wpssid1.ToArray()))
        Assert.Equal("sida två", Text.Encoding.UTF8.GetString(wps.wpssid2.ToArray()))
        Assert.Equal(0, wps.fog1.Length)
        Assert.Equal("logo", Text.Encoding.UTF8.GetString(wps.logo.ToArray()))
        Assert.Equal("{\rtf1 noter}", Text.Encoding.UTF8.GetString(wps.rtbox.ToArray()))
    End Sub
End Class
