Partial Public Class dsVB_StdCostVarianceByFG
    Inherits Global.System.Data.DataSet

    Partial Public Class VB_StdCostVarianceFGDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' Passes one constant name to DataTable, so each instance of this table has that
        ''' TableName.
        ''' </summary>
        Public Sub New()
            MyBase.New("VB_StdCostVarianceFGDataTable")
        End Sub
    End Class
End Class
