' A form for browsing and editing the Kund customer table, exporting it to Excel and filtering it
' by one column at a time. Load fills the typed dataset through KundTableAdapter.
' KundBindingSource links that table to the grid, the navigation buttons, the filter boxes and the
' save and delete buttons. Save and delete push changes back through the same adapter. Excel
' export is late-bound COM, so the export controls are hidden when Excel's ProgID is not
' registered.
Imports System.Data.OleDb
Imports System.Threading

Public Class Sök_WPS

    Private Sub Sök_WPS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim MSExcel As Microsoft.Win32.RegistryKey
        ' Closes the Hjälp form before this form shows its data.
        Hjälp.Close()
        ' The Excel.application key under HKEY_CLASSES_ROOT is used as the test for whether Excel
        ' is installed. If the key is absent, the export button and its label are hidden, so
        ' Button1_Click is only reachable when the key exists.
        MSExcel = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("Excel.application")
        If MSExcel Is Nothing Then
            MsgBox("Excel är inte installerad på datorn,det går inte att kopiera databasen till Excel")
            Button1.Hide()
            Label23.Hide()
        Else
            MsgBox("Excel är installerad på datorn,det går att kopiera databasen till Excel")
            ' Only the registry handle is closed. The key was used just for the presence check.
            MSExcel.Close()
        End If
        ' Loads every Kund row into the dataset. Navigation, filtering, saving and deleting all
        ' work on this in-memory copy until Update is called.
        Me.KundTableAdapter.Fill(Me.Databas_WPSDataSet.Kund)


    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        Me.KundBindingSource.MoveFirst()

    End Sub


    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        Me.KundBindingSource.MovePrevious()

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        Me.KundBindingSource.MoveNext()

    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click

        Me.KundBindingSource.MoveLast()

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        Me.KundBindingSource.AddNew()
        ' Mono's BindingSource stays on the row it was on; the new row is the last one.
        Me.KundBindingSource.MoveLast()

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Try
            ' EndEdit commits the edit of the current row into the DataTable. Without it, Update
            ' would not see changes still pending in the bound controls.
            Me.KundBindingSource.EndEdit()
            ' Update sends every added, modified and deleted row of the Kund table, not just the
            ' current one. Any failure lands in the Catch block, and the user sees the exception
            ' text and then a failure message.
            Me.KundTableAdapter.Update(Me.Databas_WPSDataSet.Kund)
            MsgBox("Uppdatering OK")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MsgBox("Uppdateringen misslyckades")
        End Try
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Try
            ' RemoveCurrent marks the row as deleted, and the following Update writes the delete
            ' to the database at once, without a separate save. If there is no current row, the
            ' resulting exception is shown by the Catch block.
            Me.KundBindingSource.RemoveCurrent()
            Me.KundBindingSource.EndEdit()
            Me.KundTableAdapter.Update(Me.Databas_WPSDataSet.Kund)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        Dim oExcel As Object
        Dim oBook As Object
        Dim oSheet As Object
        Dim iCol, iRow, Col, Row As Integer

        ' Late binding through CreateObject means no Excel interop reference is needed at compile
        ' time. All calls on oExcel, oBook and oSheet are resolved at run time.
        oExcel = CreateObject("Excel.Application")


        ' The thread culture is switched to en-US before the workbook calls. It stays en-US for
        ' all later code on this UI thread as well.
        System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.CreateSpecificCulture("en-US")
        System.Threading.Thread.CurrentThread.CurrentUICulture = System.Globalization.CultureInfo.CreateSpecificCulture("en-US")
        oBook = oExcel.Workbooks.Add
        oSheet = oBook.ActiveSheet
        oExcel.Visible = True

        ' Excel cells are 1-based while grid indexes are 0-based. Header text goes in sheet row 1,
        ' so grid column 0 lands in column A.
        For iCol = 0 To DataGridView1.Columns.Count - 1
            oSheet.Cells(1, iCol + 1).Value = DataGridView1.Columns(iCol).HeaderText
        Next
        Dim Kontrol As String
        Row = 1
        ' Row starts at 1 and is written as Row + 1, so grid row 0 goes to sheet row 2. Row
        ' advances once per grid row even when every cell is skipped, so a grid row with no values
        ' leaves a blank sheet row. If the grid shows a new-row placeholder, its empty cells give
        ' such a row.
        For iRow = 0 To DataGridView1.Rows.Count - 1
            For Col = 0 To DataGridView1.Columns.Count - 1
                If (DataGridView1.Item(Col, iRow).Value IsNot DBNull.Value) AndAlso (DataGridView1.Item(Col, iRow).Value IsNot Nothing) Then
                    Kontrol = (DataGridView1.Item(Col, iRow).Value.ToString())
                    ' In VB, comparing a String with Nothing treats Nothing as the empty string.
                    ' This test therefore skips cells whose text is "", leaving those Excel cells
                    ' empty.
                    If Kontrol <> Nothing Then
                        oSheet.Cells(Row + 1, Col + 1).value = (DataGridView1.Item(Col, iRow).Value.ToString())

                    End If
                End If
            Next
            Row = Row + 1
        Next

        Try

        Catch ex As Exception
            MsgBox("Uppdateringen misslyckades")
        End Try
        ' UserControl = True leaves the Excel window open and owned by the user after this form
        ' releases its references.
        oExcel.Visible = True
        oExcel.UserControl = True
        ' The references are released after the workbook is filled and shown, so Excel itself
        ' keeps running.
        releaseobject(oExcel)
        releaseobject(oBook)
        releaseobject(oSheet)

    End Sub

    Public Sub releaseobject(ByVal obj As Object)
        Try
            ' ReleaseComObject lowers the runtime-callable wrapper's reference count. The Catch
            ' lets a failed release return without stopping the caller.
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        End Try
    End Sub
    'kod som frigör använda objekt

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim strMyDocs As String
        ' SpecialFolder.Personal is the user's Documents folder. The WPSER_PDF subfolder is opened
        ' through the shell, and if it does not exist Process.Start throws.
        strMyDocs = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        Process.Start(strMyDocs + "\" + "WPSER_PDF")


    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' The WPS form is shown before this form is hidden and closed, so one form is always
        ' visible while switching.
        WPS.Show()
        Me.Hide()
        Me.Close()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Avsluta programmet
        If MsgBox("Clicka avsluta program, Clicka nej stäng inte av", MsgBoxStyle.YesNo, "Avsluta program") = MsgBoxResult.Yes Then
            Application.Exit()
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Each box replaces the whole Filter, so only one criterion applies at a time. EscapeLike
    ''' keeps typed text a literal inside the filter expression, and the trailing % makes it a
    ''' prefix match. For example, typing O'Br gives Företag like'O''Br%'. An emptied box shows all
    ''' rows.
    ''' </summary>
    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged
        Dim vSearchtext As String = CType(sender, ToolStripTextBox).Text.TrimStart()
        If vSearchtext <> String.Empty Then
            KundBindingSource.Filter = "Företag like'" + EscapeLike(vSearchtext) + "%'"
        Else
            KundBindingSource.RemoveFilter()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the Företag box, on the pWPS column. TrimStart removes only leading blanks,
    ''' so a typed "ab " keeps its trailing space and matches only values that begin with "ab ".
    ''' </summary>
    Private Sub ToolStripTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox2.TextChanged
        Dim vSearchtext As String = CType(sender, ToolStripTextBox).Text.TrimStart()
        If vSearchtext <> String.Empty Then
            KundBindingSource.Filter = "pWPS like'" + EscapeLike(vSearchtext) + "%'"
        Else
            KundBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub ToolStripTextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox3.TextChanged
        Dim vSearchtext As String = CType(sender, ToolStripTextBox).Text.TrimStart()
        If vSearchtext <> String.Empty Then
            ' Typing here replaces any filter set from another box, even if that box still shows
            ' text.
            KundBindingSource.Filter = "WPS like'" + EscapeLike(vSearchtext) + "%'"
        Else
            KundBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub ToolStripTextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox4.TextChanged
        Dim vSearchtext As String = CType(sender, ToolStripTextBox).Text.TrimStart()
        If vSearchtext <> String.Empty Then
            KundBindingSource.Filter = "WPQR1 like'" + EscapeLike(vSearchtext) + "%'"
        Else
            KundBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub ToolStripTextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox5.TextChanged
        Dim vSearchtext As String = CType(sender, ToolStripTextBox).Text.TrimStart()
        If vSearchtext <> String.Empty Then
            KundBindingSource.Filter = "Tjocklek1 like'" + EscapeLike(vSearchtext) + "%'"
        Else
            KundBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub ToolStripTextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox6.TextChanged
        Dim vSearchtext As String = CType(sender, ToolStripTextBox).Text.TrimStart()
        If vSearchtext <> String.Empty Then
            KundBindingSource.Filter = "Tjocklek2 like'" + EscapeLike(vSearchtext) + "%'"
        Else
            ' Emptying any one box removes the filter entirely, including a filter set from a
            ' different box.
            KundBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub ToolStripTextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox7.TextChanged
        Dim vSearchtext As String = CType(sender, ToolStripTextBox).Text.TrimStart()
        If vSearchtext <> String.Empty Then
            KundBindingSource.Filter = "Diameter like'" + EscapeLike(vSearchtext) + "%'"
        Else
            KundBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub ToolStripTextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox8.TextChanged
        Dim vSearchtext As String = CType(sender, ToolStripTextBox).Text.TrimStart()
        If vSearchtext <> String.Empty Then
            KundBindingSource.Filter = "Mat_grupp like'" + EscapeLike(vSearchtext) + "%'"
        Else
            KundBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub ToolStripTextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox9.TextChanged
        Dim vSearchtext As String = CType(sender, ToolStripTextBox).Text.TrimStart()
        If vSearchtext <> String.Empty Then
            ' Standard column filter, built the same way as the other boxes.
            KundBindingSource.Filter = "Standard like'" + EscapeLike(vSearchtext) + "%'"
        Else
            KundBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub ToolStripTextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox10.TextChanged
        Dim vSearchtext As String = CType(sender, ToolStripTextBox).Text.TrimStart()
        If vSearchtext <> String.Empty Then
            ' The Noteringar filter is also a prefix match, so text found only in the middle of a
            ' note does not match.
            KundBindingSource.Filter = "Noteringar like'" + EscapeLike(vSearchtext) + "%'"
        Else
            KundBindingSource.RemoveFilter()
        End If
    End Sub
End Class
