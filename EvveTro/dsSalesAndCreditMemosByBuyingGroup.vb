Partial Public Class dsSalesAndCreditMemosByBuyingGroup
    Inherits Global.System.Data.DataSet

    Partial Public Class SalesAndCreditMemosByBuyingGroupDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' Fixes the TableName for every instance by passing it to the base DataTable constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New("SalesAndCreditMemosByBuyingGroupDataTable")
        End Sub
    End Class
End Class
