Partial Public Class dsEndOfDay
    Inherits Global.System.Data.DataSet

    Partial Public Class EndOfDayDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' Each instance is named by the base constructor; taking no arguments, the name never
        ''' varies.
        ''' </summary>
        Public Sub New()
            MyBase.New("EndOfDayDataTable")
        End Sub
    End Class
End Class
