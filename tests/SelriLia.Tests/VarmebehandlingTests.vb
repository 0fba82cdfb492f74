' Värmebehandling (heat treatment), driven through its own controls, in Swedish.
Public Class VarmebehandlingTests
    Inherits SvenskaTester

    ''' <summary>
    ''' Each test gets a freshly shown form and disposes it through its own Using block, so no state
    ''' carries over from one test to the next.
    ''' </summary>
    Private Shared Function Visad() As SelriLia.Värmebehandling
        Dim f As New SelriLia.Värmebehandling()
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' A point counts as marked when Ritad finds white at that pixel of the diagram image, and the
    ''' tests use this to see whether a line was drawn there.
    ''' </summary>
    Private Shared Function Vit(f As SelriLia.Värmebehandling, x As Integer, y As Integer) As Boolean
        Return Ritad(CType(f.PictureBox1.Image, Bitmap), x, y, Color.White)
    End Function

    <Fact>
    Public Sub CarbonEquivalentFromTheAnalysisPicksItsCeListValue()
        Using f = Visad()
            ' The inputs use decimal commas, the same format as the expected "0,52" and "0,53".
            f.TextBox1.Text = "0,20"
            f.TextBox2.Text = "1,20"
            f.TextBox3.Text = "0,3"
            f.TextBox4.Text = "0,1"
            f.TextBox5.Text = "0,1"
            f.TextBox6.Text = "0,2"
            f.TextBox7.Text = "0,1"
            f.Button4.PerformClick()
            ' 0,20 + 1,20/6 + 0,5/5 + 0,3/15
            Assert.Equal("0,52", f.TextBox13.Text)

            ' The test expects ComboBox1 to show 0,53 rather than the computed 0,52, so the value
            ' Button1 places there is a list entry and not the raw result.
            f.RadioButton3.Checked = True
            f.Button1.PerformClick()
            Assert.Equal("0,53", f.ComboBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MarkIsDrawnIntoTheDiagramAndResetClearsIt()
        Using f = Visad()
            f.ComboBox2.Text = "3,0"
            f.ComboBox3.Text = "100"
            f.Button2.PerformClick()
            ' Thickness 3,0 with 100 should whiten both points.
            Assert.True(Vit(f, 308, 50))
            Assert.True(Vit(f, 300, 169))

            ' Reset leaves thickness "0", which marks nothing, so only the 115 line is drawn.
            f.Button3.PerformClick()
            f.ComboBox3.Text = "115"
            f.Button2.PerformClick()
            Assert.NotNull(f.PictureBox1.Image)
            Assert.True(Vit(f, 300, 145))
            ' Both points from the first drawing are no longer white, which shows that Button3
            ' cleared the earlier mark.
            Assert.False(Vit(f, 308, 50))
            Assert.False(Vit(f, 300, 169))
        End Using
    End Sub

    <Fact>
    Public Sub SendFillsPreheatInHeatInputAndWps()
        Using f = Visad()
            f.TextBox14.Text = "100"
            f.TextBox15.Text = "150"
            Svara(Sub() f.Button5.PerformClick())
            ' My.Forms returns the project's default instance of each form, and that is where the
            ' values sent by Button5 are read back.
            Dim heatinput = SelriLia.My.Forms.Beräkning_heatinput
            Assert.Equal("100", heatinput.TextBox101A.Text)
            Assert.Equal("150", heatinput.TextBox102A.Text)
            Dim wps = SelriLia.My.Forms.WPS
            Assert.Equal("100", wps.TextBox170.Text)
            Assert.Equal("150", wps.TextBox171.Text)
        End Using
    End Sub

    ' The diagram is saved in the format of the chosen filter, JPEG the first.
    <Fact>
    Public Sub SavedDiagramHasTheChosenFormat()
        Dim fil = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".jpg")
        Using f = Visad()
            f.ComboBox2.Text = "3,0"
            f.ComboBox3.Text = "100"
            f.Button2.PerformClick()
            Svara(Sub() f.ToolStripButton13.PerformClick(), fil)
        End Using
        Try
            ' FF-D8-FF is the JPEG start-of-image marker followed by the next marker's prefix, so
            ' the bytes prove the format whatever the extension says.
            Assert.Equal("FF-D8-FF", BitConverter.ToString(File.ReadAllBytes(fil), 0, 3))
        Finally
            ' Finally removes the temporary file even when the assertion fails.
            File.Delete(fil)
        End Try
    End Sub
End Class
