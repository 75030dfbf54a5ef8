Partial Public Class dsVB_StdCostVarianceByPlantAndDept
    Inherits Global.System.Data.DataSet

    Partial Public Class VB_StdCostVariancePlantAndDeptDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' The base DataTable constructor receives the fixed name below, which becomes each
        ''' instance's TableName.
        ''' </summary>
        Public Sub New()
            MyBase.New("VB_StdCostVariancePlantAndDeptDataTable")
        End Sub
    End Class
End Class
