Partial Public Class dsOrdersWrittenBySalesmanAndDate
    Inherits Global.System.Data.DataSet

    Partial Public Class OrdersWrittenBySalesmanAndDateDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' The parameterless constructor hands DataTable a fixed name, so each instance's TableName
        ''' is identical.
        ''' </summary>
        Public Sub New()
            MyBase.New("OrdersWrittenBySalesmanAndDateDataTable")
        End Sub
    End Class
End Class
