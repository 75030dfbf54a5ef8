Partial Public Class dsKitDetailReport
    Inherits Global.System.Data.DataSet

    Partial Public Class KitDetailReportDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' Each new kit detail table starts with this TableName, given to the DataTable base
        ''' constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New("KitDetailReportDataTable")
        End Sub
    End Class
End Class
