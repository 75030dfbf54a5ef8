Partial Public Class dsVB_StdCostVariance
    Inherits Global.System.Data.DataSet

    Partial Public Class VB_StdCostVarianceDataTableDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            ' The base constructor sets TableName, so each new instance of this table starts with
            ' this name.
            MyBase.New("VB_StdCostVarianceDataTable")
        End Sub
    End Class
End Class
