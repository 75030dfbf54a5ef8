Partial Public Class dsSalesAndSurcharges
    Inherits Global.System.Data.DataSet

    Partial Public Class SalesAndSurchargesDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' Every instance shares the TableName given here to DataTable's constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New("SalesAndSurchargesDataTable")
        End Sub
    End Class
End Class
