Partial Public Class dsItemRankByCategoryCustomerSalesman
    Inherits Global.System.Data.DataSet

    Partial Public Class ItemRankByCategoryCustomerSalesmanDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' Names the table through DataTable's string constructor; no argument can change that
        ''' name.
        ''' </summary>
        Public Sub New()
            MyBase.New("ItemRankByCategoryCustomerSalesmanDataTable")
        End Sub
    End Class
End Class
