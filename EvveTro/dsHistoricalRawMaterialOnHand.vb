Partial Public Class dsHistoricalRawMaterialOnHand
    Inherits Global.System.Data.DataSet

    Partial Public Class HistoricalRawMaterialOnHandDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' Sets, through the base constructor, the one TableName every instance of this table
        ''' carries.
        ''' </summary>
        Public Sub New()
            MyBase.New("HistoricalRawMaterialOnHandDataTable")
        End Sub
    End Class
End Class
