Imports System.Drawing.Printing

' Page two (WPS_sid2) and the jobs the other forms do with it.
Public Class Sid2Tests

    ' Runs a job that opens modal dialogs and answers them as a user would: a file dialog gets the
    ' path typed in and is accepted, any other dialog (a message) is closed. Returns the captions
    ' and texts of the program's messages it closed (not those a file dialog shows itself).
    Private Shared Function Svara(fil As String, jobb As Action) As List(Of String)
        Dim meddelanden As New List(Of String)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick,
            Sub()
                Dim modala = Application.OpenForms.Cast(Of Form)().Where(Function(m) m.Modal).ToList()
                If modala.Count = 0 Then Return
                Dim f = modala.Last()
                Dim namn = f.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                If namn IsNot Nothing AndAlso f.AcceptButton IsNot Nothing Then
                    namn.Text = fil
                    f.BeginInvoke(New Action(AddressOf f.AcceptButton.PerformClick))
                Else
                    If modala.Count = 1 Then meddelanden.Add(f.Text & ": " & String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
                    f.Close()
                End If
            End Sub
        t.Start()
        Try
            jobb()
        Finally
            t.Stop()
        End Try
        Return meddelanden
    End Function

    Private Shared Function Ruta(nummer As Integer) As TextBox
        Return CType(SelriLia.My.Forms.WPS_sid2.Panel1.Controls("TextBox" & nummer & "z"), TextBox)
    End Function

    Private Shared Function HuvudForm() As SelriLia.WPS
        Dim l As New SelriLia.licens() : l.valid = True : l.exitnow = False
        SelriLia.My.Forms.WPS.licens = l
        Return SelriLia.My.Forms.WPS
    End Function

    <Fact>
    Public Sub HeatInputRowsLandInTheirPageTwoBoxes()
        Dim h = SelriLia.My.Forms.Beräkning_heatinput
        h.Show()
        h.TextBox4A.Text = "7a"
        h.TextBox19A.Text = "7p"
        Svara(Nothing, Sub() h.ToolStripMenuItem1.PerformClick())
        Assert.Equal("7a", Ruta(1).Text)
        Assert.True(SelriLia.My.Forms.WPS_sid2.Visible)

        h.Show()
        h.TextBox4A.Text = "13a"
        Svara(Nothing, Sub() h.SkickarTillRaderToolStripMenuItem.PerformClick())
        Assert.Equal("13a", Ruta(103).Text)
        SelriLia.My.Forms.WPS_sid2.Hide()
    End Sub

    <Fact>
    Public Sub MovesARowFromRow8ToRow9()
        Dim wps = HuvudForm()
        For k = 0 To 15
            Ruta(17 + k).Text = "r8k" & k
            Ruta(33 + k).Text = ""
        Next
        wps.TextBox174.Text = "8"
        wps.TextBox199.Text = "9"
        For k = 0 To 15
            Assert.Equal("r8k" & k, Ruta(33 + k).Text)
        Next
    End Sub

    <Fact>
    Public Sub PageTwoSurvivesSaveAndLoadOfAWpsFile()
        Dim wps = HuvudForm()
        Dim sid2 = SelriLia.My.Forms.WPS_sid2
        Dim fil = Path.Combine(Path.GetTempPath(), "sid2-" & Guid.NewGuid().ToString("N") & ".xml")
        wps.ToolStripButton12.PerformClick()
        Assert.True(sid2.Visible)
        Ruta(1).Text = "rad 7"
        Ruta(198).Text = "rad 18" & vbCrLf & "\slut"
        sid2.TextBox102z.Text = "sidfot"
        sid2.RichTextBox2.Text = "anteckning"
        Assert.Empty(Svara(fil, Sub() wps.savewps()))
        Assert.True(File.Exists(fil))

        Ruta(1).Text = "" : Ruta(198).Text = "" : sid2.TextBox102z.Text = "" : sid2.RichTextBox2.Text = ""
        Assert.Empty(Svara(fil, Sub() wps.loadwps()))
        Assert.Equal("rad 7", Ruta(1).Text)
        Assert.Equal("rad 18" & vbCrLf & "\slut", Ruta(198).Text)
        Assert.Equal("sidfot", sid2.TextBox102z.Text)
        Assert.Equal("anteckning", sid2.RichTextBox2.Text.TrimEnd())
        File.Delete(fil)
    End Sub

    ' Mono prints only to an installed (CUPS) printer, so the page is drawn the way a print
    ' controller has PrintDocument2 draw it: its PrintPage on a page-sized picture.
    <Fact>
    Public Sub PrintsPageTwo()
        Dim sid2 = SelriLia.My.Forms.WPS_sid2
        Ruta(1).Text = "1"
        Ruta(198).Text = "198"
        sid2.RichTextBox2.Text = "anteckning"
        Using bild As New Bitmap(827, 1169), g = Graphics.FromImage(bild)
            g.Clear(Color.White)
            Dim sida As New PrintPageEventArgs(g, New Rectangle(100, 100, 627, 969), New Rectangle(0, 0, 827, 1169), Nothing)
            Dim onPrintPage = GetType(PrintDocument).GetMethod("OnPrintPage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Assert.Empty(Svara(Nothing, Sub() onPrintPage.Invoke(sid2.PrintDocument2, {sida})))
            Assert.False(sida.Cancel)
            ' The frame of the pass table's first cell is drawn at (55, 156).
            Assert.Equal(Color.Black.ToArgb(), bild.GetPixel(55, 160).ToArgb())
        End Using
    End Sub

End Class
