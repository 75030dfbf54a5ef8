Namespace dsAPTop50VendorReportTableAdapters
    
    Partial Public Class APTop50VendorTableAdapter
        ''' <summary>
        ''' Reads command zero's timeout; writing copies the value to every command in
        ''' CommandCollection, and writes nothing at all when command zero is Nothing.
        ''' </summary>
        Public Property SelectCommandTimeout() As Integer
            Get
                Return Me.CommandCollection(0).CommandTimeout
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
