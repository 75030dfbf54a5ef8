Partial Public Class dsVB_WorkOrderAgingByPlant
    Inherits Global.System.Data.DataSet

    Partial Public Class VB_WorkOrderAgingByPlantDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' Every new instance takes the TableName below from the DataTable base constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New("VB_WorkOrderAgingByPlantDataTable")
        End Sub
    End Class
End Class
