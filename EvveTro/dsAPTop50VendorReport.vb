Partial Public Class dsAPTop50VendorReport
    Inherits Global.System.Data.DataSet

    Partial Public Class APTop50VendorDataTableDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            ' The name becomes TableName, the key for Tables lookups and the XML element name.
            MyBase.New("APTop50VendorDataTable")
        End Sub
    End Class
End Class
