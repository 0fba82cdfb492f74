''' <summary>
''' The typed DataSet of Databas-WPS, the register of WPS documents, with its one table Kund.
''' </summary>
Partial Public Class Databas_WPSDataSet
    Inherits BindbarDataSet

    Public ReadOnly Property Kund As DataTable

    Public Sub New()
        DataSetName = "Databas_WPSDataSet"
        Kund = _Databas_RENSALIXDataSet.Tabell(Me, "Kund", "Företag", "pWPS", "WPS", "WPQR1", "WPQR2", "Tjocklek1", "Tjocklek2", "Diameter", "Mat_grupp", "Standard", "Noteringar")
    End Sub
End Class

Namespace Databas_WPSDataSetTableAdapters
    Public Class KundTableAdapter : Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Kund", "Databas_WPSConnectionString")
        End Sub
    End Class
End Namespace
