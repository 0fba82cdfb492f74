Imports System.Reflection

' The main form WPS and the jobs it offers, run through the real form behind the licence check.
Public Class MainFormTests

    Private Shared Sub Dra(w As SelriLia.WPS, x1 As Integer, y1 As Integer, x2 As Integer, y2 As Integer)
        Skicka(w.PictureBox1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x1, y1, 0))
        Skicka(w.PictureBox1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, x2, y1, 0))
        Skicka(w.PictureBox1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, x2, y2, 0))
        Skicka(w.PictureBox1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, x2, y2, 0))
    End Sub

    Private Shared Function Figurer(w As SelriLia.WPS) As ArrayList
        Return CType(GetType(SelriLia.WPS).GetField("myAL", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(w), ArrayList)
    End Function

    ' A V joint of the given thickness, drawn as the user does: open the V panel, pick the first
    ' variant (which fills in the angles and faces), set thickness and faces, press V-fog.
    Private Shared Function VFog(w As SelriLia.WPS, tjocklek As String, vänster As String, höger As String) As Bitmap
        Skicka(w.Label150, "OnClick", EventArgs.Empty)
        w.RadioButton3.Checked = True
        w.ComboBox23R.Text = tjocklek
        w.TextBox199R.Text = vänster
        w.TextBox200R.Text = höger
        w.Vfog1.PerformClick()
        Return Bild(w)
    End Function

    ' The sketch once PictureBox1 has loaded the file its ImageLocation names; Mono loads it in the
    ' background and shows the InitialImage meanwhile.
    Private Shared Function Bild(w As SelriLia.WPS) As Bitmap
        Dim klocka = Diagnostics.Stopwatch.StartNew()
        While w.PictureBox1.Image Is w.PictureBox1.InitialImage AndAlso klocka.ElapsedMilliseconds < 5000
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return CType(w.PictureBox1.Image, Bitmap)
    End Function

    <Fact>
    Public Sub SavedFileLoadsBackBothPagesAndTheSketch()
        Dim w = Huvudform()
        Dim sid2 = SelriLia.My.Forms.WPS_sid2
        VFog(w, "20", "2", "2")
        w.TextBox2.Text = "Anna"
        w.TextBox99.Text = "rad 3"
        sid2.TextBox1z.Text = "rad 7" & vbCrLf & "andra raden"
        sid2.TextBox98z.Text = "Certifiering"
        sid2.RichTextBox2.Text = "noter"
        Dim fil = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".xml")
        Svara(Sub() w.SparaWPSxmlfilToolStripMenuItem.PerformClick(), fil)

        w.TextBox2.Text = "" : w.TextBox99.Text = "" : sid2.TextBox1z.Text = "" : sid2.TextBox98z.Text = ""
        sid2.RichTextBox2.Clear()
        w.PictureBox1.Image = Nothing
        Svara(Sub() w.HämtaXMLfilerWPSToolStripMenuItem.PerformClick(), fil)

        Assert.Equal("Anna", w.TextBox2.Text)
        Assert.Equal("rad 3", w.TextBox99.Text)
        Assert.Equal("rad 7" & vbCrLf & "andra raden", sid2.TextBox1z.Text)
        Assert.Equal("Certifiering", sid2.TextBox98z.Text)
        Assert.Contains("noter", sid2.RichTextBox2.Text)
        ' The top face of the left plate, 20 thick at 3 px a unit above the underside at y 150.
        Assert.True(Ritad(Bild(w), 80, 90, Color.Black))
    End Sub

    <Fact>
    Public Sub JointSketchesDrawIntoThePictureBox()
        Dim w = Huvudform()
        Dim v = VFog(w, "20", "2", "2")
        Assert.True(Ritad(v, 80, 90, Color.Black))
        Assert.True(Ritad(v, 80, 150, Color.Black))
        Assert.False(Ritad(v, 80, 60, Color.Black))
        ' An emptied thickness draws no passes and throws nothing out of the V and N buttons.
        VFog(w, "", "2", "2")
        Svara(Sub() Skicka(w.N_funktion1, "OnClick", EventArgs.Empty))
    End Sub

    <Fact>
    Public Sub FreehandShapesRecordedByTheMouseLandInTheSketch()
        Dim w = Huvudform()
        w.Button19.PerformClick()
        w.btn_Line.PerformClick()
        Dra(w, 10, 10, 200, 100)
        w.btn_Rect.PerformClick()
        Dra(w, 250, 150, 150, 60)
        w.btn_Curve.PerformClick()
        Dra(w, 20, 20, 40, 60)

        Dim lista = Figurer(w)
        Assert.Equal(3, lista.Count)
        Dim linje = Assert.IsType(Of SelriLia.DLine)(lista(0))
        Assert.Equal(New Point(10, 10), linje.Start)
        Assert.Equal(New Point(200, 100), linje.Finish)
        ' Dragged up and to the left: the corner is the smaller x and y, the size is positive.
        Dim rektangel = Assert.IsType(Of SelriLia.DRectangle)(lista(1))
        Assert.Equal({150, 60, 100, 90}, {rektangel.Left, rektangel.Top, rektangel.Width, rektangel.Height})
        Assert.Equal(4, Assert.IsType(Of SelriLia.DCurve)(lista(2)).Points.Count)

        w.Button19.PerformClick()
        Assert.Empty(Figurer(w))
    End Sub

    <Fact>
    Public Sub ClearingPagesOneAndTwoEmptiesThem()
        Dim w = Huvudform()
        Dim sid2 = SelriLia.My.Forms.WPS_sid2
        w.TextBox2.Text = "Anna"
        w.ComboBox1.Text = "Kund"
        sid2.TextBox1z.Text = "rad 7"
        sid2.TextBox98z.Text = "Certifiering"
        sid2.RichTextBox2.Text = "noter"

        w.RensaSid1ochsid2ToolStripMenuItem.PerformClick()

        Assert.Equal("", w.TextBox2.Text)
        Assert.Equal("", w.ComboBox1.Text)
        Assert.Equal("Svetsansvarig:", w.TextBox188.Text)
        Assert.Equal("", sid2.TextBox1z.Text)
        Assert.Equal("", sid2.TextBox98z.Text)
        Assert.Equal("", sid2.RichTextBox2.Text)
    End Sub

    <Fact>
    Public Sub LookupEntrySavedIsInTheDatabaseFile()
        Dim w = Huvudform()
        Skicka(w.Label17, "OnDoubleClick", EventArgs.Empty)
        Dim förut = w.TextBox17.Text
        Try
            w.TextBox17.Text = "Provrör 42"
            ' What Button1 does, without its message boxes: end the edit and write the table.
            w.RörBindingSource.EndEdit()
            Assert.Equal(1, w.RörTableAdapter.Update(w._Databas_RENSALIXDataSet.Rör))

            Dim tabell = New SelriLia._Databas_RENSALIXDataSet().Rör
            Call New SelriLia._Databas_RENSALIXDataSetTableAdapters.RörTableAdapter().Fill(tabell)
            Assert.Contains(tabell.Rows.Cast(Of DataRow)(), Function(r) "Provrör 42".Equals(r("Rör")))
        Finally
            w.TextBox17.Text = förut
            w.RörBindingSource.EndEdit()
            w.RörTableAdapter.Update(w._Databas_RENSALIXDataSet.Rör)
        End Try
    End Sub

    <Fact>
    Public Sub ProcessSetsTheEfficiencyFactorAndStandardTheTitle()
        Dim w = Huvudform()
        Dim välj = Sub(c As ComboBox, text As String) c.SelectedIndex = c.FindStringExact(text)
        välj(w.ComboBox2, "111 Metallbågsvetsning")
        Assert.Equal(CStr(0.8), w.TextBox189.Text)
        Assert.Equal(CStr(0.8), SelriLia.My.Forms.WPS_sid2.TextBox99z.Text)
        välj(w.ComboBox2, "121 Pulverbågsvetsning")
        Assert.Equal("1", w.TextBox189.Text)
        välj(w.ComboBox2, "------------------------")
        Assert.Equal("0", w.TextBox189.Text)

        välj(w.ComboBox4, "SS-EN ISO 15614-2")
        Assert.Equal("Svetsprocedurkontroll Aluminium (WPS)", w.Label1A.Text)
    End Sub

    <Fact>
    Public Sub WpqrGuideMarksTheFieldsAProcessNeeds()
        Dim w = Huvudform()
        w.Skriv_av_wpqr.PerformClick()
        w.RadioButton9.Checked = True
        Try
            w.ComboBox26.SelectedIndex = w.ComboBox26.FindStringExact("12")
            Assert.Equal("12", w.TextBox102.Text)
            Assert.Equal(Color.GreenYellow, w.TextBox103.BackColor)
            ' Typing in a marked field of row 3 clears its mark.
            w.TextBox103.Text = "x"
            Assert.Equal(Color.White, w.TextBox103.BackColor)

            ' Process 12 on row 5 empties that row's TextBox144, not row 4's TextBox128.
            w.TextBox128.Text = "rad 4"
            w.TextBox144.Text = "rad 5"
            w.ComboBox28.SelectedIndex = w.ComboBox28.FindStringExact("12")
            Assert.Equal("rad 4", w.TextBox128.Text)
            Assert.Equal("", w.TextBox144.Text)
        Finally
            w.RadioButton10.Checked = True
        End Try
    End Sub

    <Fact>
    Public Sub XJointTakesEmptyFacesAsZero()
        Dim w = Huvudform()
        Skicka(w.Label149, "OnClick", EventArgs.Empty)
        w.RadioButton2.Checked = True
        w.ComboBox26R.SelectedIndex = w.ComboBox26R.FindStringExact("20")
        w.TextBox206R.Text = ""
        w.TextBox207R.Text = ""
        w.Xfog_Kfog1.PerformClick()
        Assert.Equal("0", w.TextBox206R.Text)
        Assert.Equal("0", w.TextBox207R.Text)
        Assert.True(Ritad(Bild(w), 80, 90, Color.Black))
        w.ComboBox26R.Text = ""
        w.Xfog_Kfog1.PerformClick()
    End Sub

    <Fact>
    Public Sub SecondBeadEndsAtTheRightRootFace()
        Dim w = Huvudform()
        ' 18 thick, gap 4, left face 2, right face 6: the second bead row (y 123) ends at
        ' 184 + 4 - 6 = 182, on the right groove wall, not 4 px past it as the left face would put it.
        Dim bilder As New List(Of Bitmap) From {VFog(w, "18", "2", "6")}
        ' The N joint of thickness 20 and 18, from the same panel.
        For Each tjocklek In {"20", "18"}
            VFog(w, tjocklek, "2", "6")
            Skicka(w.N_funktion1, "OnClick", EventArgs.Empty)
            bilder.Add(Bild(w))
        Next
        Assert.Equal("4", w.TextBox201R.Text)
        For Each b In bilder
            Assert.True(Ritad(b, 182, 123, Color.Black))
            Assert.False(Ritad(b, 185, 123, Color.Black))
            Assert.False(Ritad(b, 186, 123, Color.Black))
        Next
    End Sub

    <Fact>
    Public Sub PageOnePrintsThePassNumberInItsOwnFont()
        Dim w = Huvudform()
        w.TextBox50.Font = New Font("Arial", 1)
        w.TextBox52.Font = New Font("Arial", 12, FontStyle.Bold)
        w.TextBox52.Text = "88"
        Dim sida As New Bitmap(850, 1100)
        Using g = Graphics.FromImage(sida)
            g.Clear(Color.White)
            Skicka(w.PrintDocument1, "OnPrintPage", New Printing.PrintPageEventArgs(g, New Rectangle(50, 50, 750, 1000), New Rectangle(0, 0, 850, 1100), New Printing.PageSettings()))
        End Using
        ' The pass box is at (55, 656) and 30 x 20; 12 pt bold digits darken far more than 1 pt.
        Dim mörka = Enumerable.Range(56, 28).Sum(Function(x) Enumerable.Range(658, 17).Count(Function(y) sida.GetPixel(x, y).GetBrightness() < 0.5))
        w.TextBox50.Font = w.TextBox52.Font
        Assert.True(mörka > 40, mörka.ToString())
    End Sub

    <Fact>
    Public Sub AluminiumFillerSuggestionsFillTheThirdColumnInOrder()
        Dim w = Huvudform()
        w.Förslag_tillsats.PerformClick()
        w.TabControl1.SelectedTab = w.TabPage1
        w.cmb_Combo_grundmat1.SelectedIndex = 11
        w.bt_Button1_mma_tig.PerformClick()
        Assert.Equal({"1070", "4043,4047", "5356", "5183", "4043,5356", "4043,5356", "5356"},
                     {w.tb_TextBox34.Text, w.tb_TextBox35.Text, w.tb_TextBox36.Text, w.tb_TextBox37.Text, w.tb_TextBox38.Text, w.tb_TextBox39.Text, w.tb_TextBox40.Text})
        Assert.Equal("4043,5356", w.tb_TextBox27.Text)
        w.btn_Close_Grp_tillsats.PerformClick()
    End Sub

    <Fact>
    Public Sub EachEn10250PartHasItsOwnDescription()
        Dim w = Huvudform()
        w.btb_Open_EN_grundmat.PerformClick()
        Dim tabell = w._Databas_RENSALIXDataSet._EN_grundmaterial
        Dim rader = {"EN 10250 -2", "EN 10250 -3"}.Select(Function(s) tabell.Rows.Add(Nothing, "9.9999", s)).ToList()
        w.Sök_material_nr.Text = "9.9999"
        Try
            Dim text = Function(standard As String)
                           Dim rad = w.EN_grundmaterialDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) standard.Equals(r.Cells(2).Value))
                           Skicka(w.EN_grundmaterialDataGridView, "OnCellClick", New DataGridViewCellEventArgs(2, rad.Index))
                           Return w.Label214.Text
                       End Function
            Assert.StartsWith("EN 10250-2:2000", text("EN 10250 -2"))
            Assert.StartsWith("Friformsmide", text("EN 10250 -3"))
        Finally
            rader.ForEach(Sub(r) tabell.Rows.Remove(r))
            w.Btb_Close.PerformClick()
        End Try
    End Sub

    ' "Spara skiss" saves the sketch and opens page two each time it is clicked: the sketch's
    ' ImageLocation, set twice on each save, is loaded at once and not by a background load.
    <Fact>
    Public Sub SparaSkissOpensPageTwoEachTime()
        Dim w = Huvudform()
        Dim sid2 = SelriLia.My.Forms.WPS_sid2
        For i As Integer = 1 To 2
            w.ToolStripButton12.PerformClick()
            Assert.True(sid2.Visible)
            sid2.TillWPSSid1ToolStripButton.PerformClick()
        Next
    End Sub

    ' The groups that "Flytta rader svetsparametrar" and "Skriv av WPQR" open are seen on the
    ' screen in front of the page they lie on.
    <Fact>
    Public Sub OpenedGroupsShowInFrontOfThePage()
        Dim w = Huvudform()
        w.Location = Point.Empty ' the whole page on the screen
        For Each par In {Tuple.Create(Of ToolStripItem, GroupBox)(w.FlyttaRaderSvetsparametrarToolStripMenuItem, w.GroupBox6),
                         Tuple.Create(Of ToolStripItem, GroupBox)(w.Skriv_av_wpqr, w.GroupBox10)}
            par.Item1.PerformClick()
            Dim punkt = par.Item2.PointToScreen(New Point(par.Item2.Width - 10, 20))
            Using skärm As New Bitmap(1, 1), g = Graphics.FromImage(skärm)
                Dim klocka = Diagnostics.Stopwatch.StartNew()
                Do
                    Application.DoEvents()
                    g.CopyFromScreen(punkt, Point.Empty, New Size(1, 1))
                Loop Until Ritad(skärm, 0, 0, par.Item2.BackColor) OrElse klocka.ElapsedMilliseconds > 2000
                Assert.True(Ritad(skärm, 0, 0, par.Item2.BackColor))
            End Using
        Next
        w.GroupBox10.Hide()
    End Sub
End Class
