Partial Public Class dsWorkOrdersToBeReleased
    Inherits Global.System.Data.DataSet

    Partial Public Class WorkOrdersToBeReleasedDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' Hands the base DataTable its constant name, so all instances of this table share one
        ''' TableName.
        ''' </summary>
        Public Sub New()
            MyBase.New("WorkOrdersToBeReleasedDataTable")
        End Sub
    End Class
End Class
