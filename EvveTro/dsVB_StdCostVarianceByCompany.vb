Partial Public Class dsVB_StdCostVarianceByCompany
    Inherits Global.System.Data.DataSet

    Partial Public Class VB_StdCostVarianceCompanyDataTableDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' Constructs the table with the constant TableName below through the DataTable base class.
        ''' </summary>
        Public Sub New()
            MyBase.New("VB_StdCostVarianceCompanyDataTable")
        End Sub
    End Class
End Class
