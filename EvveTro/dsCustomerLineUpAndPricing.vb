Partial Public Class dsCustomerLineUpAndPricing
    Inherits Global.System.Data.DataSet

    Partial Public Class CustomerLineUpAndPricingDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' Gives each new instance the TableName below, set once by the base DataTable constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New("CustomerLineUpAndPricingDataTable")
        End Sub
    End Class
End Class
