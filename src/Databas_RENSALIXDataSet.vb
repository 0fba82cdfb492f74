Imports Mono.Data.Sqlite

''' <summary>
''' The typed DataSet of Databas-RENSALIX, written by hand with only the tables the forms use.
''' Every column but the auto-numbered ID is text, since the forms filter them with LIKE.
''' </summary>
Partial Public Class _Databas_RENSALIXDataSet
    Inherits BindbarDataSet

    Public ReadOnly Property ASME_grundmaterial As DataTable
    Public ReadOnly Property _EN_grundmaterial As DataTable
    Public ReadOnly Property Jämförelse As DataTable
    Public ReadOnly Property Skyddsgas As DataTable
    Public ReadOnly Property Tillsatsmaterial As DataTable
    Public ReadOnly Property En_tvåsidig As DataTable
    Public ReadOnly Property Fogberedning As DataTable
    Public ReadOnly Property Fogtyp As DataTable
    Public ReadOnly Property Gashylsa As DataTable
    Public ReadOnly Property Häftning As DataTable
    Public ReadOnly Property Mejsling_rot As DataTable
    Public ReadOnly Property Pendling As DataTable
    Public ReadOnly Property Plasma_gas As DataTable
    Public ReadOnly Property Rengöring As DataTable
    Public ReadOnly Property Rotskyddsgas1 As DataTable
    Public ReadOnly Property Rotstöd As DataTable
    Public ReadOnly Property Rör As DataTable
    Public ReadOnly Property Skyddsgaser1 As DataTable
    Public ReadOnly Property Skyddsgaser2 As DataTable
    Public ReadOnly Property Standard As DataTable
    Public ReadOnly Property Svetsläge As DataTable
    Public ReadOnly Property Wolfram As DataTable

    Public Sub New()
        DataSetName = "_Databas_RENSALIXDataSet"
        ASME_grundmaterial = Tabell(Me, "ASME_grundmaterial", "Uns_number", "Typ_or_grade", "Nominal_composition", "Grupp_EN", "Leveranstillstånd")
        _EN_grundmaterial = Tabell(Me, "EN-grundmaterial", "Material_Nr", "Standard", "Beteckning", "Grupp", "Leveranstillstånd")
        Jämförelse = Tabell(Me, "Jämförelse", "UNS", "ALSI", "EN", "Grupp_EN")
        Skyddsgas = Tabell(Me, "Skyddsgas", "Tillverkare", "Skyddsgas")
        Tillsatsmaterial = Tabell(Me, "Tillsatsmaterial", "Tillverkare", "Beteckning", "Standard_klassifickation", "Grupp_typ", "Tillsatsmaterial_behandling")
        ' The lookups of the main form: each holds one text column named like its table.
        En_tvåsidig = Tabell(Me, "En_tvåsidig", "En_tvåsidig")
        Fogberedning = Tabell(Me, "Fogberedning", "Fogberedning")
        Fogtyp = Tabell(Me, "Fogtyp", "Fogtyp")
        Gashylsa = Tabell(Me, "Gashylsa", "Gashylsa")
        Häftning = Tabell(Me, "Häftning", "Häftning")
        Mejsling_rot = Tabell(Me, "Mejsling_rot", "Mejsling_rot")
        Pendling = Tabell(Me, "Pendling", "Pendling")
        Plasma_gas = Tabell(Me, "Plasma_gas", "Plasma_gas")
        Rengöring = Tabell(Me, "Rengöring", "Rengöring")
        Rotskyddsgas1 = Tabell(Me, "Rotskyddsgas1", "Rotskyddsgas1")
        Rotstöd = Tabell(Me, "Rotstöd", "Rotstöd")
        Rör = Tabell(Me, "Rör", "Rör")
        Skyddsgaser1 = Tabell(Me, "Skyddsgaser1", "Skyddsgaser1")
        Skyddsgaser2 = Tabell(Me, "Skyddsgaser2", "Skyddsgaser2")
        Standard = Tabell(Me, "Standard", "Standard")
        Svetsläge = Tabell(Me, "Svetsläge", "Svetsläge")
        Wolfram = Tabell(Me, "Wolfram", "Wolfram")
    End Sub

    ''' <summary>
    ''' Adds a table with the auto-numbered key ID and the given text columns to the DataSet.
    ''' </summary>
    Friend Shared Function Tabell(ByVal ds As DataSet, ByVal namn As String, ByVal ParamArray kolumner() As String) As DataTable
        Dim t As DataTable = ds.Tables.Add(namn)
        Dim id As DataColumn = t.Columns.Add("ID", GetType(Integer))
        id.AutoIncrement = True
        id.AutoIncrementSeed = 1
        t.PrimaryKey = New DataColumn() {id}
        For Each k As String In kolumner
            t.Columns.Add(k, GetType(String))
        Next
        Return t
    End Function
End Class

''' <summary>
''' Base of the typed DataSets. The forms bind to a table through the DataSet (DataSource = the
''' DataSet, DataMember = the table's name), and each such binding gets its own TabellVy of the table.
''' </summary>
Public MustInherit Class BindbarDataSet
    Inherits DataSet
    Implements System.ComponentModel.IListSource

    Private ReadOnly Property ContainsListCollection As Boolean Implements System.ComponentModel.IListSource.ContainsListCollection
        Get
            Return True
        End Get
    End Property

    Private Function GetList() As IList Implements System.ComponentModel.IListSource.GetList
        Return New Tabeller(Me)
    End Function

    ''' <summary>The DataSet as a list of one item whose properties are its tables.</summary>
    Private Class Tabeller
        Inherits List(Of Object)
        Implements System.ComponentModel.ITypedList

        Private ReadOnly ds As DataSet

        Public Sub New(ByVal ds As DataSet)
            Me.ds = ds
            Add(Me)
        End Sub

        Public Function GetItemProperties(ByVal listAccessors() As System.ComponentModel.PropertyDescriptor) As System.ComponentModel.PropertyDescriptorCollection Implements System.ComponentModel.ITypedList.GetItemProperties
            If listAccessors IsNot Nothing AndAlso listAccessors.Length > 0 Then
                Return CType(listAccessors(0).GetValue(Me), System.ComponentModel.ITypedList).GetItemProperties(Nothing)
            End If
            Return New System.ComponentModel.PropertyDescriptorCollection((From t As DataTable In ds.Tables Select CType(New TabellEgenskap(t), System.ComponentModel.PropertyDescriptor)).ToArray())
        End Function

        Public Function GetListName(ByVal listAccessors() As System.ComponentModel.PropertyDescriptor) As String Implements System.ComponentModel.ITypedList.GetListName
            Return ""
        End Function
    End Class

    ''' <summary>A table as a property of the DataSet: its value is a new view of the table.</summary>
    Private Class TabellEgenskap
        Inherits System.ComponentModel.PropertyDescriptor

        Private ReadOnly tabell As DataTable

        Public Sub New(ByVal tabell As DataTable)
            MyBase.New(tabell.TableName, Nothing)
            Me.tabell = tabell
        End Sub

        Public Overrides ReadOnly Property ComponentType As Type = GetType(Tabeller)
        Public Overrides ReadOnly Property IsReadOnly As Boolean = True
        Public Overrides ReadOnly Property PropertyType As Type = GetType(System.ComponentModel.IBindingList)

        Public Overrides Function GetValue(ByVal component As Object) As Object
            Return New TabellVy(tabell)
        End Function

        Public Overrides Function CanResetValue(ByVal component As Object) As Boolean
            Return False
        End Function

        Public Overrides Sub ResetValue(ByVal component As Object)
        End Sub

        Public Overrides Sub SetValue(ByVal component As Object, ByVal value As Object)
        End Sub

        Public Overrides Function ShouldSerializeValue(ByVal component As Object) As Boolean
            Return False
        End Function
    End Class

    ''' <summary>
    ''' A view of a table for a form's binding. Mono's CurrencyManager moves to a list's new position
    ''' before its DataGridView has the new rows, and keeps a position past the end when the list gets
    ''' shorter: when an empty list gets rows (a Fill, a search after one that found nothing, the first
    ''' row added) the grid takes its new-row line for row 0, opens a blank new row and shows none of
    ''' the rows, and after a search that finds fewer rows the grid and the bound boxes stay on the old
    ''' rows; a deleted last row leaves the position one past the end; and the grid shows a new row
    ''' twice once it is saved, as the view tells it was added when it is begun and again when it is
    ''' ended. So this view says, before a reset, that its rows are gone when it becomes empty (the
    ''' position becomes -1) and that its rows moved when it gets rows after being empty (the grid
    ''' reloads them before the position becomes 0); a new filter passes through no rows; the last row
    ''' deleted is told as the row before it (the grid's rows only count the list's); and a new row
    ''' that is ended is told as changed.
    ''' </summary>
    Private Class TabellVy
        Inherits DataView

        Private antal As Integer

        Public Sub New(ByVal tabell As DataTable)
            MyBase.New(tabell)
            antal = Count
        End Sub

        Public Overrides Property RowFilter As String
            Get
                Return MyBase.RowFilter
            End Get
            Set(ByVal value As String)
                If value <> MyBase.RowFilter Then
                    MyBase.RowFilter = "false"
                    MyBase.RowFilter = value
                End If
            End Set
        End Property

        Protected Overrides Sub OnListChanged(ByVal e As System.ComponentModel.ListChangedEventArgs)
            Dim typ As System.ComponentModel.ListChangedType = e.ListChangedType
            If typ = System.ComponentModel.ListChangedType.Reset AndAlso Count = 0 AndAlso antal > 0 Then
                MyBase.OnListChanged(New System.ComponentModel.ListChangedEventArgs(System.ComponentModel.ListChangedType.ItemDeleted, 0))
            ElseIf (typ = System.ComponentModel.ListChangedType.Reset OrElse typ = System.ComponentModel.ListChangedType.ItemAdded) AndAlso Count > 0 AndAlso antal = 0 Then
                MyBase.OnListChanged(New System.ComponentModel.ListChangedEventArgs(System.ComponentModel.ListChangedType.ItemMoved, 0, 0))
                e = New System.ComponentModel.ListChangedEventArgs(System.ComponentModel.ListChangedType.Reset, -1)
            ElseIf typ = System.ComponentModel.ListChangedType.ItemAdded AndAlso Count = antal Then
                e = New System.ComponentModel.ListChangedEventArgs(System.ComponentModel.ListChangedType.ItemChanged, e.NewIndex)
            ElseIf typ = System.ComponentModel.ListChangedType.ItemDeleted AndAlso Count > 0 AndAlso e.NewIndex >= Count Then
                e = New System.ComponentModel.ListChangedEventArgs(typ, Count - 1)
            End If
            antal = Count
            MyBase.OnListChanged(e)
        End Sub
    End Class
End Class

''' <summary>
''' The table adapters of the typed DataSets. They read and write the SQLite file named by the
''' Data Source of a connection-string setting; |DataDirectory| is the program's folder.
''' </summary>
Public MustInherit Class SqliteTableAdapter
    Inherits System.ComponentModel.Component

    Public Property ClearBeforeFill As Boolean = True
    Private ReadOnly tabell As String
    Private ReadOnly inställning As String

    Protected Sub New(ByVal tabell As String, ByVal inställning As String)
        Me.tabell = tabell
        Me.inställning = inställning
    End Sub

    Private Function Anslutning() As SqliteConnection
        Dim källa As String = ""
        For Each del As String In Split(CStr(My.Settings(inställning)), ";")
            If InStr(del, "Data Source") <> 0 Then källa = Trim(Split(del, "=")(1))
        Next
        källa = källa.Replace("|DataDirectory|", AppDomain.CurrentDomain.BaseDirectory).Replace("\", "/")
        Dim con As New SqliteConnection("Data Source=" & källa & ";Version=3")
        con.Open()
        Return con
    End Function

    Private Function Adapter(ByVal con As SqliteConnection) As SqliteDataAdapter
        Return New SqliteDataAdapter("SELECT * FROM [" & tabell & "]", con)
    End Function

    Public Function Fill(ByVal dataTable As DataTable) As Integer
        Using con As SqliteConnection = Anslutning(), da As SqliteDataAdapter = Adapter(con)
            If ClearBeforeFill Then dataTable.Clear()
            Fill = da.Fill(dataTable)
        End Using
        ' New rows continue after the highest ID read, which is the number SQLite gives them next.
        Dim högst As Object = dataTable.Compute("MAX(ID)", "")
        dataTable.Columns("ID").AutoIncrementSeed = If(IsDBNull(högst), 1, CInt(högst) + 1)
    End Function

    Public Function Update(ByVal dataTable As DataTable) As Integer
        Using con As SqliteConnection = Anslutning(), da As SqliteDataAdapter = Adapter(con)
            Using cb As New SqliteCommandBuilder(da)
                cb.QuotePrefix = "["
                cb.QuoteSuffix = "]"
                Return da.Update(dataTable)
            End Using
        End Using
    End Function
End Class

Namespace _Databas_RENSALIXDataSetTableAdapters
    Public Class ASME_grundmaterialTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("ASME_grundmaterial", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class EN_grundmaterialTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("EN-grundmaterial", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class JämförelseTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Jämförelse", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class SkyddsgasTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Skyddsgas", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class TillsatsmaterialTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Tillsatsmaterial", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class En_tvåsidigTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("En_tvåsidig", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class FogberedningTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Fogberedning", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class FogtypTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Fogtyp", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class GashylsaTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Gashylsa", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class HäftningTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Häftning", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class Mejsling_rotTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Mejsling_rot", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class PendlingTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Pendling", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class Plasma_gasTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Plasma_gas", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class RengöringTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Rengöring", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class Rotskyddsgas1TableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Rotskyddsgas1", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class RotstödTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Rotstöd", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class RörTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Rör", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class Skyddsgaser1TableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Skyddsgaser1", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class Skyddsgaser2TableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Skyddsgaser2", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class StandardTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Standard", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class SvetslägeTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Svetsläge", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
    Public Class WolframTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Wolfram", "Databas_RENSALIXConnectionString")
        End Sub
    End Class
End Namespace
