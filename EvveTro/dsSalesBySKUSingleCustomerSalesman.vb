Partial Public Class dsSalesBySKUSingleCustomerSalesman
    Inherits Global.System.Data.DataSet

    Partial Public Class SalesBySKUSingleCustomerSalesmanDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' Builds the table with the constant name below as its TableName, via the DataTable base
        ''' constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New("SalesBySKUSingleCustomerSalesmanDataTable")
        End Sub
    End Class
End Class
