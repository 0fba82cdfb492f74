Imports System.Reflection

' The cost, Schaeffler and checklist forms, driven through their own controls, in Swedish.
Public Class ToolsTests
    Inherits SvenskaTester

    ''' <summary>
    ''' Every form a test opens through Visa lands in this list, so Dispose can close it when the
    ''' test ends. xUnit builds a new instance of the class for each test, so the list never carries
    ''' forms from one test into the next.
    ''' </summary>
    Private ReadOnly former As New List(Of Form)

    ''' <summary>
    ''' The forms are disposed before MyBase.Dispose puts the thread's culture back. Any
    ''' number-formatting a form does while it closes therefore still runs under sv-SE.
    ''' </summary>
    Public Overrides Sub Dispose()
        For Each f In former
            f.Dispose()
        Next
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' The New constraint is what lets the method create a T without knowing its constructor.
    ''' Showing the form raises its Load, so the form's own setup has run before a test sets any
    ''' values in it.
    ''' </summary>
    Private Function Visa(Of T As {Form, New})() As T
        Dim f As New T
        former.Add(f)
        f.Show()
        Return f
    End Function

#Region "Kostnadsberäkning"
    <Fact>
    Public Sub ElectrodeCostAddsSurchargesAndSharesThePricePerElectrode()
        Dim f = Visa(Of SelriLia.Kostnadsberäkning)()
        ' Under the sv-SE culture set by SvenskaTester, results come back with a decimal comma.
        ' The expected figures agree with 100 plus 12, 5 and 3 making 120,00. Shared over 10
        ' electrodes that gives 12,00 each, and 3 electrodes give 36,00.
        f.txtPrisKg.Text = "100" : f.txtProcent.Text = "12" : f.txtLegering.Text = "5"
        f.txtMiljo.Text = "3" : f.txtAntal.Text = "10" : f.txtElektrod.Text = "3"
        f.btnCalculate.PerformClick()
        Assert.Equal("120,00", f.txtSumAlla.Text)
        Assert.Equal("12,00", f.txtSumStyck.Text)
        Assert.Equal("36,00", f.txtSumUsed.Text)
    End Sub

    <Fact>
    Public Sub RunOutLengthUsesTheRecoveryChosenInItsOwnGroup()
        Dim f = Visa(Of SelriLia.Kostnadsberäkning)()
        ' "1,2" and "4,0" are typed with the Swedish decimal comma, as a user of the form would
        ' enter them.
        f.ComboBox1.Text = "1,2" : f.ComboBox2.Text = "4,0" : f.TextBox1.Text = "100"
        f.RadioButton6.Checked = True
        f.Button1.PerformClick()
        Assert.Equal("81", f.TextBox2.Text)
        Assert.Equal("12,3", f.txtElektrod.Text)
        ' After a fillet calculation has selected "Svetsklass C", 110-130 % still counts.
        f.RadioButton4.Checked = True
        f.RadioButton3.Checked = True
        f.Button1.PerformClick()
        Assert.Equal("63", f.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub DepositionRateFromWireAndFeedSpeed()
        Dim f = Visa(Of SelriLia.Kostnadsberäkning)()
        f.txtNyttotal.Text = "0,95" : f.txtTråddiameter.Text = "1,2" : f.txtTrådmatningsHastighet.Text = "10"
        f.cbDensitet.SelectedItem = "Låglegerat stål"
        f.btnCalculateInsvetstal.PerformClick()
        Assert.Equal("0,08", f.txtInsvetstalA.Text)
        Assert.Equal("5,06", f.txtInsvetstalB.Text)
        ' A field emptied by a click gives a message, not an unhandled error.
        f.txtTrådmatningsHastighet.Text = ""
        Svara(AddressOf f.btnCalculateInsvetstal.PerformClick)
    End Sub

    <Fact>
    Public Sub SingleVButtWeldFillerPerMetreWithAndWithoutWeldClass()
        Dim f = Visa(Of SelriLia.Kostnadsberäkning)()
        f.txtPlatTjocklek.Text = "10" : f.txtGrader.Text = "30" : f.txtRatKant.Text = "2" : f.txtSpalt.Text = "2"
        f.txtInbränning.Text = "100" : f.txtUtbyte.Text = "100"
        f.cbDensity.Text = "Låglegerat stål" : f.cbKlass.Text = "Klass C"
        f.btnCalculateFogVolym.PerformClick()
        Assert.Equal("13,55", f.txtAvstand.Text)
        Assert.Equal("66,18", f.txtFogVolym.Text)
        Assert.Equal("0,52", f.txtKgTillsats.Text)
        Assert.Equal("3,23", f.txtHeightRek.Text)
        Assert.Equal("1,06", f.txtKgTillsatsInkRage.Text)
    End Sub

    <Fact>
    Public Sub FilletWeldCostPerMetre()
        Dim f = Visa(Of SelriLia.Kostnadsberäkning)()
        f.TextBox22.Text = "5" : f.TextBox21.Text = "0,7" : f.TextBox25.Text = "100"
        f.cmbDensity.Text = "Låglegerat stål"
        f.Button2.PerformClick()
        Assert.Equal("25,00", f.TextBox15.Text)
        Assert.Equal("0,20", f.TextBox19.Text)
        Assert.Equal("28,04", f.TextBox23.Text)
    End Sub

    <Fact>
    Public Sub CostAtTheLargestThroatUsesTheChosenDensity()
        Dim f = Visa(Of SelriLia.Kostnadsberäkning)()
        f.TextBox22.Text = "5" : f.TextBox21.Text = "0,7" : f.TextBox25.Text = "100"
        f.cmbDensity.Text = "Rostfritt 316/316L"
        f.RadioButton5.Checked = True
        f.Button4.PerformClick()
        Assert.Equal("1,75", f.TextBox29.Text)
        Assert.Equal("0,36", f.TextBox24.Text)
        Assert.Equal("51,75", f.TextBox26.Text)
    End Sub
#End Region

#Region "Schaeffler"
    ' The built-in example (Button14, which ends with a message box): base metals A and B, filler C.
    Private Function Schaeffler() As SelriLia.Schaeffler
        ' Button2 runs first, and then the three columns A, B and C are filled with decimal-comma
        ' values. Button4 then computes the equivalents from them.
        Dim f = Visa(Of SelriLia.Schaeffler)()
        f.Button2.PerformClick()
        f.TextBox1A.Text = "0,145" : f.TextBox2A.Text = "0,42" : f.TextBox3A.Text = "1,40"
        f.TextBox1B.Text = "0,023" : f.TextBox2B.Text = "0,33" : f.TextBox3B.Text = "1,54" : f.TextBox4B.Text = "18,45"
        f.TextBox5B.Text = "0,38" : f.TextBox7B.Text = "8,11"
        f.TextBox1C.Text = "0,023" : f.TextBox2C.Text = "0,55" : f.TextBox3C.Text = "1,40" : f.TextBox4C.Text = "23,4"
        f.TextBox7C.Text = "12,20" : f.TextBox11C.Text = "0,053"
        f.Button4.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub ChromiumAndNickelEquivalents()
        Dim f = Schaeffler()
        ' The Ni-equivalent of 13,59 for C matches 12,20 + 30 × 0,023 + 0,5 × 1,40 from the C
        ' column's values.
        Assert.Equal("0,63", f.TextBox9A.Text)
        Assert.Equal("5,05", f.TextBox10A.Text)
        Assert.Equal("13,59", f.TextBox10C.Text)
    End Sub

    <Fact>
    Public Sub DiagramMarksThePointsAndTheDilution()
        Dim f = Schaeffler()
        ' Button6 draws the diagram into PictureBox1. DirectCast fails the test if the image is
        ' not a Bitmap.
        f.Button6.PerformClick()
        Dim bild = DirectCast(f.PictureBox1.Image, Bitmap)
        ' The filler point C: Cr-equivalent 24,23 and Ni-equivalent 13,59 on the diagram's scales.
        Dim x = CInt(67 + 24.23 * 18.2), y = CInt(550 - 13.59 * 17)
        Dim ritat = 0
        For i = x - 8 To x + 2
            For j = y To y + 10
                ' A pixel counts as drawn when it is not fully transparent, whatever its colour.
                If bild.GetPixel(i, j).A > 0 Then ritat += 1
            Next
        Next
        Assert.True(ritat > 0)

        ' Base metal A of B's steel is marked on B's point (Cr-equivalent 19,3), on the same
        ' x scale as the grid, and no red marker lies to the right of it.
        For Each k In {"1", "2", "3", "4", "5", "6", "7", "8"}
            ' Controls.Find searches nested containers because its second argument is True.
            ' Indexing (0) throws if no box of that name exists. After this loop, columns A and B
            ' hold the same composition.
            f.Controls.Find("TextBox" & k & "A", True)(0).Text = f.Controls.Find("TextBox" & k & "B", True)(0).Text
        Next
        f.Button4.PerformClick()
        f.Button6.PerformClick()
        bild = DirectCast(f.PictureBox1.Image, Bitmap)
        ' CDbl reads the B equivalents with the current sv-SE culture, so "19,3" parses as 19.3.
        ' This check uses an offset of 66 and a y factor of 16.9, where the first check used 67
        ' and 17.
        x = CInt(66 + CDbl(f.TextBox9B.Text) * 18.2) : y = CInt(550 - CDbl(f.TextBox10B.Text) * 16.9)
        For i = x + 7 To x + 18
            For j = y - 6 To y + 6
                Dim p = bild.GetPixel(i, j)
                ' A pixel counts as red when it is not transparent, R is above 150, and G and B
                ' are both under 100. The message names the offending pixel.
                Assert.False(p.A > 0 AndAlso p.R > 150 AndAlso p.G < 100 AndAlso p.B < 100, "rött vid " & i & "," & j)
            Next
        Next
    End Sub

    <Fact>
    Public Sub WeldMetalAtTwelvePercentDilution()
        Dim f = Schaeffler()
        f.Button7.PerformClick()
        Assert.Equal("0,88", f.TextBox18D.Text)
        Assert.Equal("0,060", f.TextBox19D.Text)
        Assert.Equal("21,70", f.TextBox11D.Text)
        Assert.Equal("11,22", f.TextBox12D.Text)
    End Sub

    <Fact>
    Public Sub WeldMetalCountsEachBaseMetalWithHalfTheDilution()
        Dim f = Schaeffler()
        f.TextBox4A.Text = "1" : f.TextBox5A.Text = "1" : f.TextBox7A.Text = "1" : f.TextBox3A.Text = "0,80"
        f.Button11.PerformClick()
        Assert.Equal("0,200", f.TextBox19D.Text)
        Assert.Equal("17,93", f.TextBox11D.Text)
        Assert.Equal("9,14", f.TextBox12D.Text)
        Assert.Equal("0,28", f.TextBox14D.Text)
        Assert.Equal("1,31", f.TextBox16D.Text)
    End Sub

    <Fact>
    Public Sub PittingResistanceEquivalent()
        Dim f = Visa(Of SelriLia.Schaeffler)()
        f.ToolStripButton5.PerformClick()
        f.TextBox1.Text = "25" : f.TextBox2.Text = "4" : f.TextBox4.Text = "0,27"
        f.Button16.PerformClick()
        ' The expected 42,52 agrees with 25 + 3,3 × 4 + 16 × 0,27, the usual PREN weighting.
        Assert.Equal("42,52", f.TextBox5.Text)
    End Sub
#End Region

#Region "Lista1"
    Private Function Lista() As SelriLia.Lista1
        Return Visa(Of SelriLia.Lista1)()
    End Function

    <Fact>
    Public Sub HeaderFromTheMainForm()
        ' This uses the shared default instance of WPS, which other tests also use. The five
        ' header boxes are therefore saved first and put back in Finally, whether or not the
        ' assertions pass.
        Dim w = SelriLia.My.Forms.WPS
        Dim rutor = {w.TextBox2, w.TextBox3, w.TextBox23, w.TextBox31, w.TextBox39}
        Dim förut = rutor.Select(Function(r) r.Text).ToArray()
        Try
            w.TextBox2.Text = "WPS 12" : w.TextBox3.Text = "R-100" : w.TextBox23.Text = "S355" : w.TextBox31.Text = "P265" : w.TextBox39.Text = "ER70"
            Dim f = Lista()
            f.ToolStripButton8.PerformClick()
            f.ToolStripButton9.PerformClick()
            f.ToolStripButton10.PerformClick()
            ' The three toolbar buttons copy the main form's header into the list. TextBox7 joins
            ' the two base metals and the filler with "+".
            Assert.Equal({"R-100", "S355+P265+ER70", "WPS 12"}, {f.TextBox4.Text, f.TextBox7.Text, f.TextBox6.Text})
        Finally
            For i = 0 To rutor.Length - 1
                rutor(i).Text = förut(i)
            Next
        End Try
    End Sub

    ''' <summary>
    ''' This picks a deviation in the given list, types the measurement into TextBox204 and presses
    ''' Button1, as a user would. The tests then read the limits from the labels.
    ''' </summary>
    Private Shared Sub Avvikelse(f As SelriLia.Lista1, lista As ComboBox, fel As String, mått As String)
        lista.SelectedItem = fel
        f.TextBox204.Text = mått
        f.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub LimitsForExcessWeldMetalOnAButtWeld()
        Dim f = Lista()
        Avvikelse(f, f.ComboBox2, "Svetsråge BW", "20")
        Assert.Equal({"3,00", "4,00", "6,00"}, {f.Label26.Text, f.Label27.Text, f.Label63.Text})
        Assert.Equal({"0,00", "0,00", "0,00"}, {f.Label65.Text, f.Label72.Text, f.Label73.Text})
        ' Before any swap, Label110 shows the same limit as Label27.
        Assert.Equal(f.Label27.Text, f.Label110.Text)
        Assert.Equal("502", f.Label83.Text)
        Assert.Equal("20", f.Label81.Text)
        Assert.True(f.ListBox1.Visible AndAlso f.ListBox2.Visible AndAlso f.ListBox3.Visible AndAlso f.Button2.Visible)
    End Sub

    <Fact>
    Public Sub LimitsForTheThroatLieAroundTheNominalThroat()
        Dim f = Lista()
        Avvikelse(f, f.ComboBox1, "a-mått", "5")
        Assert.Equal({"5,00", "4,20", "4,20"}, {f.Label65.Text, f.Label72.Text, f.Label73.Text})
        Assert.Equal({"6,75", "7,00", "Obegr."}, {f.Label26.Text, f.Label27.Text, f.Label63.Text})
        Assert.Equal({"5213", "5214", "5", ""}, {f.Label83.Text, f.Label79.Text, f.Label80.Text, f.Label81.Text})
    End Sub

    <Fact>
    Public Sub SwapPutsTheLimitForThinMaterialInRuta2()
        Dim f = Lista()
        Avvikelse(f, f.ComboBox1, "Smältdike kälfog", "10")
        Assert.Equal({"1,00", "0,50"}, {f.Label110.Text, f.Label27.Text})
        ' Button2 swaps the two limits and colours Label27 orange. For 10 mm, 1,00 and 0,50 change
        ' places.
        f.Button2.PerformClick()
        Assert.Equal({"0,50", "1,00"}, {f.Label110.Text, f.Label27.Text})
        Assert.Equal(Color.Orange, f.Label27.BackColor)
    End Sub

    <Fact>
    Public Sub ListSendsTheClassLimitsToAChecklistRow()
        Dim f = Lista()
        Avvikelse(f, f.ComboBox2, "Svetsråge BW", "20")
        ' Choosing the third class (index 2) fills the c row with the class letter, the
        ' measurement, the 0,00 to 6,00 range and the code 502. It also fills TextBox26 with the
        ' next check's name.
        f.ListBox2.SelectedIndex = 2
        Assert.Equal({"", "20", "D", "0,00", "6,00", "502", ""},
                     {f.TextBox20c.Text, f.TextBox21c.Text, f.TextBox22c.Text, f.TextBox23c.Text, f.TextBox24c.Text, f.TextBox25c.Text, f.TextBox26c.Text})
        Assert.Equal("Svetsens bredd", f.TextBox26.Text)
    End Sub

    <Fact>
    Public Sub ManualMarksAndDoubleClickClearOnlyTheirOwnBox()
        Dim f = Lista()
        Skicka(f.TextBox9, "OnClick", EventArgs.Empty)
        Assert.Equal("X", f.TextBox9.Text)
        f.TextBox22.Text = "Krav" : f.TextBox23.Text = "2024-05-02"
        ' The double-click clears TextBox22 only. TextBox23, typed just before it, keeps its date.
        Skicka(f.TextBox22, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("", f.TextBox22.Text)
        Assert.Equal("2024-05-02", f.TextBox23.Text)
    End Sub

    <Fact>
    Public Sub ClearingThePageEmptiesTheSheetOnly()
        Dim f = Lista()
        f.TextBox1.Text = "Kund AB" : f.TextBox5c.Text = "X" : f.TextBox204.Text = "5"
        f.ToolStripButton6.PerformClick()
        ' TextBox204, the measurement box used for deviations, survives the page clear. TextBox1
        ' and TextBox5c are emptied.
        Assert.Equal({"", "", "5"}, {f.TextBox1.Text, f.TextBox5c.Text, f.TextBox204.Text})
    End Sub

    <Fact>
    Public Sub ChecklistSavedAndLoadedBack()
        Dim mapp = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(mapp)
        Try
            Dim f = Lista()
            f.TextBox1.Text = "Kund AB" : f.TextBox9.Text = "X" : f.TextBox180c.Text = "Ok" : f.TextBox35.Text = "Utkast"
            ' Svara types the path into the save dialog and accepts it.
            Svara(Sub() f.ToolStripButton4.PerformClick(), Path.Combine(mapp, "lista"))
            ' Saving again under the same name replaces the earlier sheet.
            f.TextBox35.Text = "Notering"
            Svara(Sub() f.ToolStripButton4.PerformClick(), Path.Combine(mapp, "lista"))
            Dim g = Lista()
            ' Single fails if the folder holds no file or more than one. This proves the second
            ' save under the same name replaced the first instead of adding a file beside it.
            Svara(Sub() g.ToolStripButton5.PerformClick(), Directory.GetFiles(mapp).Single())
            Assert.Equal({"Kund AB", "X", "Ok", "Notering"}, {g.TextBox1.Text, g.TextBox9.Text, g.TextBox180c.Text, g.TextBox35.Text})
        Finally
            ' The temporary folder and everything in it is removed even when an assertion fails.
            Directory.Delete(mapp, True)
        End Try
    End Sub

    <Fact>
    Public Sub PrintedSheetMarksEachBoxAndFillsBlankHeaders()
        Dim f = Lista()
        f.TextBox19.Text = "X"
        Using sida As New Bitmap(1150, 800), g = Graphics.FromImage(sida)
            g.Clear(Color.White)
            Dim r As New Rectangle(0, 0, 1150, 800)
            Skicka(f.PrintDocument1, "OnPrintPage", New Printing.PrintPageEventArgs(g, r, r, Nothing))
            ' The "Protokoll, mätintervall" box holds TextBox19's mark; TextBox18's row stays empty.
            Dim mörk = Function(y0 As Integer) Enumerable.Range(1077, 16).Sum(Function(x) Enumerable.Range(y0 + 2, 16).Count(Function(y) sida.GetPixel(x, y).R < 128))
            Assert.True(mörk(195) > 0)
            Assert.Equal(0, mörk(175))
        End Using
        ' Printing writes a filler starting with "XXX" into the empty header TextBox1. That text
        ' stays in the form after the page is drawn.
        Assert.StartsWith("XXX", f.TextBox1.Text)
    End Sub
#End Region

End Class
