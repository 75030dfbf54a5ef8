Partial Public Class dsSalesAndSurchargesSummary
    Inherits Global.System.Data.DataSet

    Partial Public Class SalesAndSurchargesSummaryDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' TableName is fixed at construction through the base class and is the same for each
        ''' instance.
        ''' </summary>
        Public Sub New()
            MyBase.New("SalesAndSurchargesSummaryDataTable")
        End Sub
    End Class
End Class
