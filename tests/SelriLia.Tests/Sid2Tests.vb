Imports System.Drawing.Printing

' Page two (WPS_sid2) and the jobs the other forms do with it.
Public Class Sid2Tests

    Private Shared Function Ruta(nummer As Integer) As TextBox
        Return CType(SelriLia.My.Forms.WPS_sid2.Panel1.Controls("TextBox" & nummer & "z"), TextBox)
    End Function

    <Fact>
    Public Sub HeatInputRowsLandInTheirPageTwoBoxes()
        Dim h = SelriLia.My.Forms.Beräkning_heatinput
        h.Show()
        h.TextBox4A.Text = "7a"
        h.TextBox19A.Text = "7p"
        Svara(Sub() h.ToolStripMenuItem1.PerformClick())
        Assert.Equal("7a", Ruta(1).Text)
        Assert.True(SelriLia.My.Forms.WPS_sid2.Visible)

        h.Show()
        h.TextBox4A.Text = "13a"
        Svara(Sub() h.SkickarTillRaderToolStripMenuItem.PerformClick())
        Assert.Equal("13a", Ruta(103).Text)
        SelriLia.My.Forms.WPS_sid2.Hide()
    End Sub

    <Fact>
    Public Sub MovesARowFromRow8ToRow9()
        Dim wps = Huvudform()
        For k = 0 To 15
            Ruta(17 + k).Text = "r8k" & k
            Ruta(33 + k).Text = ""
        Next
        wps.TextBox174.Text = "8"
        wps.TextBox199.Text = "9"
        For k = 0 To 15
            Assert.Equal("r8k" & k, Ruta(33 + k).Text)
        Next
        ' A letter typed in the row box fills no row and throws nothing.
        wps.TextBox199.Text = "9a"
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
            Assert.Empty(Svara(Sub() Skicka(sid2.PrintDocument2, "OnPrintPage", sida)))
            Assert.False(sida.Cancel)
            ' The frame of the pass table's first cell is drawn at (55, 156).
            Assert.Equal(Color.Black.ToArgb(), bild.GetPixel(55, 160).ToArgb())
        End Using
    End Sub

End Class
