Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO

' Starts the SQL Server stand-in (stubs/SqlServer, built by the README's command) on the port of the tests'
' ConnectionString, with a fresh database file, and stops it when the tests are done.
Public Class SqlServerFixture
    Implements IDisposable

    Private ReadOnly Server As Process
    ''' <summary>
    ''' A new GUID, written as 32 hex digits, names each fixture's database file in the temp folder,
    ''' so a run never reuses an earlier file.
    ''' </summary>
    Private ReadOnly DatabaseFile As String = Path.Combine(Path.GetTempPath(), "evvetro-tests-" & Guid.NewGuid().ToString("N") & ".db")

    Public Sub New()
        Dim root As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        ' Walks up from the test binaries' folder to the first ancestor holding a stubs folder; if
        ' there is none, root becomes Nothing and the check throws.
        Do Until Directory.Exists(Path.Combine(root.FullName, "stubs"))
            root = root.Parent
        Loop
        ' Takes the most recently written SqlServer.dll under any build folder; First throws if
        ' none has been built.
        Dim program = Directory.GetFiles(Path.Combine(root.FullName, "stubs", "SqlServer", "bin"), "SqlServer.dll", SearchOption.AllDirectories).OrderByDescending(Function(f) File.GetLastWriteTime(f)).First()
        ' Data Source must read "host,port": the port is the part after the comma, and without a
        ' comma index 1 throws.
        Dim port = New SqlConnectionStringBuilder(ConnectionString).DataSource.Split(","c)(1)
        Server = Process.Start(New ProcessStartInfo("dotnet", String.Format("""{0}"" {1} ""{2}""", program, port, DatabaseFile)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Blocks until the server writes its first line, so the first Execute does not connect
        ' before the server is up.
        Server.StandardOutput.ReadLine()
    End Sub

    Public Shared ReadOnly Property ConnectionString As String
        Get
            Return ConfigurationManager.ConnectionStrings("ConnectionString").ConnectionString
        End Get
    End Property

    ' Runs SQL on the stand-in as the program's connection would, and gives back the rows it changed.
    Public Shared Function Execute(ByVal sql As String) As Integer
        Using connection As New SqlConnection(ConnectionString), command As New SqlCommand(sql, connection)
            connection.Open()
            Return command.ExecuteNonQuery()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Kill()
        Server.WaitForExit()
        File.Delete(DatabaseFile)
    End Sub
End Class

' Each test starts from empty tables.
<Collection("SqlServer")>
Public MustInherit Class StandInTests
    Protected Sub New()
        ' xUnit creates a new instance for each test, so every listed table is emptied before each
        ' test; a table a test fills must be on this list or its rows carry over.
        SqlServerFixture.Execute(String.Join(";", {"AP_Vendor", "AP_InvoiceHistoryHeader", "AR_Customer", "AR_InvoiceHistoryHeader",
            "AR_InvoiceHistoryDetail", "AR_CashReceiptsHistory", "BM_BillDetail", "CI_Item", "GL_Account", "GL_DetailPosting",
            "IM_ItemWarehouse", "IM_ItemTransactionHistory", "IM_PriceCode", "PO_PurchaseOrderHeader", "PO_LandedCostHistory",
            "PR_23PerptHistoryDetail", "SO_SalesOrderHeader", "SO_SalesOrderDetail", "SO_SalesOrderHistoryHeader",
            "TC3_TimeCardMasteFile", "WO1_WorkOrderMaster", "WO3_WorkOrderOperationDetail", "WO_95_UDF_WOHeader", "DailyIOH",
            "DailyRMOH", "DPM", "FabCodeXLS", "LoadSheetMaster", "SalesmanXREF", "SLCByPlant", "SQLDatesTable", "WCM",
            "WELDETOR_SKU", "SalesCommissionData"}.Select(Function(table) "DELETE FROM " & table)))
    End Sub
End Class

''' <summary>
''' xUnit builds one SqlServerFixture for all classes in this collection and runs them one at a
''' time, so they share one server without clearing tables under each other.
''' </summary>
<CollectionDefinition("SqlServer")>
Public Class SqlServerCollection
    Implements ICollectionFixture(Of SqlServerFixture)
End Class
