Partial Public Class dsCustomerSummaryLYTDYTDOpenSO
    Inherits Global.System.Data.DataSet

    Partial Public Class CustomerSummaryLYTDYTDOpenSODataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' Passes its fixed name to DataTable, so every instance of this table shares that
        ''' TableName.
        ''' </summary>
        Public Sub New()
            MyBase.New("CustomerSummaryLYTDYTDOpenSODataTable")
        End Sub
    End Class
End Class
