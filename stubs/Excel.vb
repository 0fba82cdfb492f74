' Stand-in for Microsoft Excel, which Sök_WPS.vb starts with CreateObject("Excel.Application") to
' copy the WPS register into a worksheet ("Kopiera databasen till Excel"). There is no Excel and no
' COM here: this class carries Excel's ProgId, so CreateObject makes it. It has only the members the
' export calls (Workbooks.Add, ActiveSheet, Cells(row, column).Value, Visible, UserControl), keeps
' the cells it is given, and each time Excel would be shown to the user writes the sheet out as the
' CSV file ExcelApplication.CsvFil (Excel-Bok1.csv in the temp folder), so the export can be seen.
<Runtime.InteropServices.ProgId("Excel.Application")>
Public Class ExcelApplication
    Public Shared ReadOnly CsvFil As String = IO.Path.Combine(IO.Path.GetTempPath(), "Excel-Bok1.csv")

    Public ReadOnly Property Workbooks As New ExcelWorkbooks()

    Public Property Visible As Boolean
        Get
            Return _visible
        End Get
        Set(ByVal value As Boolean)
            _visible = value
            If value Then Workbooks.Skriv()
        End Set
    End Property
    Private _visible As Boolean

    Public Property UserControl As Boolean
        Get
            Return _userControl
        End Get
        Set(ByVal value As Boolean)
            _userControl = value
            If value Then Workbooks.Skriv()
        End Set
    End Property
    Private _userControl As Boolean
End Class

Public Class ExcelWorkbooks
    Private bok As ExcelWorkbook

    Public Function Add() As ExcelWorkbook
        bok = New ExcelWorkbook()
        Return bok
    End Function

    Friend Sub Skriv()
        If bok IsNot Nothing Then bok.ActiveSheet.Skriv(ExcelApplication.CsvFil)
    End Sub
End Class

Public Class ExcelWorkbook
    Public ReadOnly Property ActiveSheet As New ExcelWorksheet()
End Class

Public Class ExcelWorksheet
    Friend ReadOnly Celler As New Dictionary(Of Point, Object)

    Public Function Cells(ByVal rad As Integer, ByVal kolumn As Integer) As ExcelRange
        Return New ExcelRange(Me, New Point(kolumn, rad))
    End Function

    Friend Sub Skriv(ByVal fil As String)
        Dim rader As Integer = 0, kolumner As Integer = 0
        For Each p As Point In Celler.Keys
            rader = Math.Max(rader, p.Y)
            kolumner = Math.Max(kolumner, p.X)
        Next
        Using w As New IO.StreamWriter(fil, False, Text.Encoding.UTF8)
            For r As Integer = 1 To rader
                Dim fält As New List(Of String)
                For k As Integer = 1 To kolumner
                    Dim v As Object = Nothing
                    Dim s As String = ""
                    If Celler.TryGetValue(New Point(k, r), v) AndAlso v IsNot Nothing Then s = v.ToString()
                    If s.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then s = """" & s.Replace("""", """""") & """"
                    fält.Add(s)
                Next
                w.WriteLine(String.Join(",", fält))
            Next
        End Using
    End Sub
End Class

Public Class ExcelRange
    Private ReadOnly blad As ExcelWorksheet
    Private ReadOnly cell As Point

    Friend Sub New(ByVal blad As ExcelWorksheet, ByVal cell As Point)
        Me.blad = blad
        Me.cell = cell
    End Sub

    Public Property Value As Object
        Get
            Dim v As Object = Nothing
            blad.Celler.TryGetValue(cell, v)
            Return v
        End Get
        Set(ByVal v As Object)
            blad.Celler(cell) = v
        End Set
    End Property
End Class
