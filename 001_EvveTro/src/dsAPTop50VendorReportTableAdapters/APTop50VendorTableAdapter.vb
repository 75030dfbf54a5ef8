Namespace dsAPTop50VendorReportTableAdapters
    
    Partial Public Class APTop50VendorTableAdapter
        Public Property SelectCommandTimeout() As Integer
            Get
                ' The adapter gets its select command only from a fill or get-data call, so read
                ' this after one.
                Return Me.Adapter.SelectCommand.CommandTimeout()
            End Get
            Set(ByVal value As Integer)
                If(Me.CommandCollection(0) Is Nothing) Then
                    Return
                End If
                Dim x As Global.System.Data.SqlClient.SqlCommand
                For Each x In Me.CommandCollection
                    x.CommandTimeout = value
                Next
            End Set
        End Property
    End Class
End Namespace
