' The database forms' jobs. Each test works on its own copies of the database files the build
' puts beside the program, named by the connection-string settings as the program names them.
Public Class DataTests
    Implements IDisposable

    Private ReadOnly rensalix As String = SelriLia.My.Settings.Databas_RENSALIXConnectionString
    Private ReadOnly wps As String = SelriLia.My.Settings.Databas_WPSConnectionString
    Private ReadOnly mapp As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(mapp)
        For Each namn As String In {"Databas-RENSALIX.mdb", "Databas-WPS.mdb"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, namn), Path.Combine(mapp, namn))
        Next
        SelriLia.My.Settings.Databas_RENSALIXConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mapp & "\Databas-RENSALIX.mdb"
        SelriLia.My.Settings.Databas_WPSConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mapp & "\Databas-WPS.mdb"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SelriLia.My.Forms.ASME_Grundmaterial.Close()
        SelriLia.My.Forms.EN_Grundmaterial.Close()
        SelriLia.My.Forms.Jämförelse_grundmaterial.Close()
        SelriLia.My.Forms.Tillsatsmaterial.Close()
        SelriLia.My.Forms.Sök_WPS.Close()
        SelriLia.My.Settings.Databas_RENSALIXConnectionString = rensalix
        SelriLia.My.Settings.Databas_WPSConnectionString = wps
        Directory.Delete(mapp, True)
    End Sub

    ' Sök_WPS greets with a message box when it loads, so it is not shown: it is filled as its Load
    ' fills it, its controls get the windows that showing gives them, and its buttons are clicked
    ' as a user's click raises them.
    Private Shared Function VisaSökWps() As SelriLia.Sök_WPS
        Dim s = SelriLia.My.Forms.Sök_WPS
        s.KundTableAdapter.Fill(s.Databas_WPSDataSet.Kund)
        SkapaFönster(s)
        Return s
    End Function

    Private Shared Sub SkapaFönster(ByVal c As Control)
        c.Handle.ToInt64()
        For Each barn As Control In c.Controls
            SkapaFönster(barn)
        Next
    End Sub

    ' The values a grid shows in the column bound to the given field, row by row.
    Private Shared Function Kolumn(ByVal grid As DataGridView, ByVal fält As String) As String()
        Dim k As DataGridViewColumn = grid.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = fält)
        Return (From r As DataGridViewRow In grid.Rows Where Not r.IsNewRow Select CStr(r.Cells(k.Index).Value)).ToArray()
    End Function

    Private Shared Function ENFrånFilen() As DataTable
        Dim ds As New SelriLia._Databas_RENSALIXDataSet()
        Call New SelriLia._Databas_RENSALIXDataSetTableAdapters.EN_grundmaterialTableAdapter().Fill(ds._EN_grundmaterial)
        Return ds._EN_grundmaterial
    End Function

    Private Shared Function KunderFrånFilen() As DataTable
        Dim ds As New SelriLia.Databas_WPSDataSet()
        Call New SelriLia.Databas_WPSDataSetTableAdapters.KundTableAdapter().Fill(ds.Kund)
        Return ds.Kund
    End Function

    ' Clicks the navigator's save button; its message box is closed.
    Private Shared Sub Spara(ByVal f As SelriLia.EN_Grundmaterial)
        Svara(AddressOf f.EN_grundmaterialBindingNavigatorSaveItem.PerformClick)
    End Sub

    <Fact>
    Public Sub RowsAddedChangedAndDeletedInAMaterialFormAreInTheFile()
        Dim f = SelriLia.My.Forms.EN_Grundmaterial
        f.Show()
        Dim antal As Integer = f.EN_grundmaterialBindingSource.Count
        Assert.True(antal > 0)
        Dim före As String = f.Material_NrTextBox.Text
        ' "+" moves to the row it adds, so what is typed next goes into the new row and the row the
        ' form stood on keeps its values.
        f.BindingNavigatorAddNewItem.PerformClick()
        f.Material_NrTextBox.Text = "1.4571"
        f.StandardTextBox.Text = "EN 10028 -7"
        f.BeteckningTextBox.Text = "X6CrNiMoTi17-12-2"
        Spara(f)
        Assert.Equal(antal + 1, ENFrånFilen().Rows.Count)
        Assert.Single(ENFrånFilen().Select("Material_Nr = '" & före & "'"))
        ' The new row keeps the number the file gave it, so a second change reaches the same row.
        f.GruppTextBox.Text = "8.1"
        Spara(f)
        f.EN_grundmaterialBindingSource.MoveFirst()
        Dim borttagen As Object = f.EN_grundmaterialBindingSource.Current("Material_Nr")
        f.BindingNavigatorDeleteItem.PerformClick()
        Spara(f)

        Dim fil As DataTable = ENFrånFilen()
        Assert.Equal(antal, fil.Rows.Count)
        Assert.Equal("8.1", fil.Select("Material_Nr = '1.4571'").Single()("Grupp"))
        Assert.Empty(fil.Select("Material_Nr = '" & borttagen & "'"))
    End Sub

    ' A value still being typed in a grid cell is saved without leaving the cell.
    <Fact>
    Public Sub ValueTypedInAGridCellIsSavedWithoutLeavingIt()
        Dim f = SelriLia.My.Forms.EN_Grundmaterial
        f.Show()
        Dim grid = f.EN_grundmaterialDataGridView
        grid.CurrentCell = grid.Rows(0).Cells(grid.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = "Beteckning").Index)
        grid.BeginEdit(True)
        grid.EditingControl.Text = "P355NH"
        Spara(f)
        Assert.Equal("P355NH", ENFrånFilen().Select("ID = " & grid.Rows(0).Cells(0).Value).Single()("Beteckning"))
    End Sub

    ' An empty search box shows at the width it was designed with, so it can be seen and clicked.
    <Fact>
    Public Sub EmptySearchBoxShowsAtItsDesignedWidth()
        Dim s = SelriLia.My.Forms.Sök_WPS
        Svara(Sub() s.Show())
        Assert.Equal(150, s.ToolStripTextBox1.Width)
    End Sub

    ' Each search shows its matches in the grid and the bound boxes, also when it starts from the
    ' last row and after a search that found nothing. A typed wildcard is searched for as text, and
    ' an emptied box shows every row again.
    <Fact>
    Public Sub SearchShowsTheMatchesInTheGridAndTheBoxes()
        Dim f = SelriLia.My.Forms.Tillsatsmaterial
        f.Show()
        f.BindingNavigatorMoveLastItem.PerformClick()
        f.SeekToolStripTextBox3.Text = "8.1"
        Assert.Equal({"8.1"}, Kolumn(f.TillsatsmaterialDataGridView, "Grupp_typ").Select(Function(v) Left(v, 3)).Distinct())
        Assert.StartsWith("8.1", f.Grupp_typTextBox.Text)
        f.SeekToolStripTextBox2.Text = "O'K"
        Assert.Empty(Kolumn(f.TillsatsmaterialDataGridView, "Beteckning"))
        f.SeekToolStripTextBox2.Text = "OK T"
        Assert.Equal({"OK Tigrod 12.64"}, Kolumn(f.TillsatsmaterialDataGridView, "Beteckning"))
        Assert.Equal("OK Tigrod 12.64", f.BeteckningTextBox.Text)
        f.SeekToolStripTextBox2.Text = "OK*"
        Assert.Empty(Kolumn(f.TillsatsmaterialDataGridView, "Beteckning"))
        f.SeekToolStripTextBox2.Text = ""
        Assert.Equal(f._Databas_RENSALIXDataSet.Tillsatsmaterial.Rows.Count, Kolumn(f.TillsatsmaterialDataGridView, "Beteckning").Length)
    End Sub

    <Fact>
    Public Sub ComparisonJumpsToTheEnSteel()
        Dim f = SelriLia.My.Forms.Jämförelse_grundmaterial
        f.Show()
        f.ToolStripTextBox1.Text = "S31603"
        f.Button1.PerformClick()
        Dim en = SelriLia.My.Forms.EN_Grundmaterial
        Assert.True(en.Visible)
        Assert.Equal(1, en.EN_grundmaterialBindingSource.Count)
        Assert.Equal("X2CrNiMo17-12-2", en.BeteckningTextBox.Text)
    End Sub

    <Fact>
    Public Sub CopySlotsTravelBetweenEnAndAsme()
        Dim en = SelriLia.My.Forms.EN_Grundmaterial
        en.Show()
        en.SeekToolStripTextBox1A.Text = "1.4301"
        en.Button2.PerformClick()
        en.Button9.PerformClick()
        Dim asme = SelriLia.My.Forms.ASME_Grundmaterial
        Assert.True(asme.Visible)
        Assert.Equal({"1.4301", "EN 10028 -7", "X5CrNi18-10", "8.1"}, {asme.TextBox18C.Text, asme.TextBox19C.Text, asme.TextBox5C.Text, asme.TextBox6C.Text})

        asme.SeekToolStripTextBox1.Text = "S32205"
        asme.Button7.PerformClick()
        asme.Button2.PerformClick()
        Assert.True(en.Visible)
        Assert.Equal({"S32205", "SA-240 S32205", "22Cr-5Ni-3Mo-N", "10.1"}, {en.TextBox8B.Text, en.TextBox9B.Text, en.TextBox10B.Text, en.TextBox11B.Text})
        Assert.Equal("1.4301", en.TextBox18B.Text)
    End Sub

    <Fact>
    Public Sub SkickaTillWpsFillsTheMainFormsBoxes()
        Huvudform().Hide()
        Dim en = SelriLia.My.Forms.EN_Grundmaterial
        en.TextBox5B.Text = "EN:s rad 1"
        Dim asme = SelriLia.My.Forms.ASME_Grundmaterial
        asme.Show()
        asme.SeekToolStripTextBox1.Text = "S31603"
        asme.Button6.PerformClick()
        Svara(Sub() asme.Button1.PerformClick())
        Dim wps = SelriLia.My.Forms.WPS
        Assert.True(wps.Visible)
        Assert.Equal({"S31603", "SA-240 Type 316L", "16Cr-12Ni-2Mo", "8.1", "Upplösningsbehandlat"}, {wps.TextBox21.Text, wps.TextBox22.Text, wps.TextBox23.Text, wps.TextBox24.Text, wps.TextBox25.Text})
        ' Sending to the main form leaves the EN form's slots as they were.
        Assert.Equal("EN:s rad 1", en.TextBox5B.Text)
        wps.Hide()
    End Sub

    <Fact>
    Public Sub WpsRegisteredFromTheMainFormIsSavedFoundAndDeleted()
        Dim wps = Huvudform()
        Dim antal As Integer = KunderFrånFilen().Rows.Count
        wps.TextBox11.Text = "Testverkstaden AB"
        wps.TextBox2.Text = "WPS 900"
        wps.TextBox24.Text = "8.1"
        Svara(Sub() wps.SparainfowpsToolStripMenuItem.PerformClick())
        Dim s = SelriLia.My.Forms.Sök_WPS
        Svara(Sub() s.Button13.PerformClick())
        Dim rad As DataRow = KunderFrånFilen().Select("WPS = 'WPS 900'").Single()
        Assert.Equal({"Testverkstaden AB", "8.1", "----------"}, {rad("Företag"), rad("Mat_grupp"), rad("WPQR1")})

        s.ToolStripTextBox1.Text = "Testverk"
        Assert.Equal(1, s.KundBindingSource.Count)
        s.Button14.PerformClick()
        Assert.Equal(antal, KunderFrånFilen().Rows.Count)
        wps.Hide()
    End Sub

    <Fact>
    Public Sub ExcelExportWritesTheGridsRows()
        Dim s = VisaSökWps()
        File.Delete(SelriLia.ExcelApplication.CsvFil)
        Dim kultur = Threading.Thread.CurrentThread.CurrentCulture, uiKultur = Threading.Thread.CurrentThread.CurrentUICulture
        Skicka(s.Button1, "OnClick", EventArgs.Empty)
        Threading.Thread.CurrentThread.CurrentCulture = kultur
        Threading.Thread.CurrentThread.CurrentUICulture = uiKultur
        Dim rader() As String = File.ReadAllLines(SelriLia.ExcelApplication.CsvFil)
        Assert.Equal(String.Join(",", s.DataGridView1.Columns.Cast(Of DataGridViewColumn).Select(Function(k) k.HeaderText)), rader(0))
        Assert.Equal(1 + s.Databas_WPSDataSet.Kund.Rows.Count, rader.Length)
        Assert.StartsWith("1,Exempelverkstaden AB,pWPS 101,WPS 101,", rader(1))
    End Sub
End Class
