Partial Public Class dsHistoricalInventoryOnHand
    Inherits Global.System.Data.DataSet

    Partial Public Class HistoricalInventoryOnHandDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' This TableName lacks the DataTable ending the sibling tables' names carry; the base
        ''' constructor sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New("HistoricalInventoryOnHand")
        End Sub
    End Class
End Class
