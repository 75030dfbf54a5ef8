Partial Public Class dsUnitsByMonth
    Inherits Global.System.Data.DataSet

    Partial Public Class UnitsByMonthDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' A fixed TableName, passed up to DataTable, is shared by every instance.
        ''' </summary>
        Public Sub New()
            MyBase.New("UnitsByMonthDataTable")
        End Sub
    End Class
End Class
