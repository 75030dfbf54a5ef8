Partial Public Class dsSalesCommission
    Inherits Global.System.Data.DataSet

    Partial Public Class SalesCommissionDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' Sets the table's name once, through DataTable's constructor; every instance gets the
        ''' same one.
        ''' </summary>
        Public Sub New()
            MyBase.New("SalesCommissionDataTable")
        End Sub
    End Class
End Class
