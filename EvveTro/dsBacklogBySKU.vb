Partial Public Class dsBacklogBySKU
    Inherits Global.System.Data.DataSet

    Partial Public Class BacklogBySKUDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' Every instance gets the same fixed TableName, passed to the DataTable base constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New("BacklogBySKUDataTable")
        End Sub
    End Class
End Class
