Partial Public Class dsVB_StdCostVarianceByDept
    Inherits Global.System.Data.DataSet

    Partial Public Class VB_StdCostVarianceDeptDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' Every instance carries the same TableName, supplied here to the DataTable base
        ''' constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New("VB_StdCostVarianceDeptDataTable")
        End Sub
    End Class
End Class
