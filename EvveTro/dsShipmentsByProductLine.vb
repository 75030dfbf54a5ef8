Partial Public Class dsShipmentsByProductLine
    Inherits Global.System.Data.DataSet

    Partial Public Class ShipmentsByProductLineDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' Each instance is created with the TableName below, which the base DataTable constructor
        ''' stores.
        ''' </summary>
        Public Sub New()
            MyBase.New("ShipmentsByProductLineDataTable")
        End Sub
    End Class
End Class
