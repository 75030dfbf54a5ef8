Partial Public Class dsWELDETORFlashReport
    Inherits Global.System.Data.DataSet

    Partial Public Class WELDETORFlashReportDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' Each instance is given the same TableName by passing it to DataTable's constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New("WELDETORFlashReportDataTable")
        End Sub
    End Class
End Class
