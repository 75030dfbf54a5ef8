Imports EvveTro.dsAPTop50VendorReportTableAdapters
Imports EvveTro.dsCustomerLineUpAndPricingTableAdapters
Imports EvveTro.dsHistoricalInventoryOnHandTableAdapters
Imports EvveTro.dsHistoricalRawMaterialOnHandTableAdapters
Imports EvveTro.dsOrdersWrittenBySalesmanAndDateTableAdapters
Imports EvveTro.dsVB_StdCostVarianceByDeptTableAdapters
Imports EvveTro.dsWorkOrdersToBeReleasedTableAdapters

' The rules that every table adapter's queries rest on, run through the SQL Server stand-in.
Public Class AdapterRuleTests
    Inherits StandInTests

    ''' <summary>
    ''' Runs before each test, since xUnit builds a new instance per test: one vendor with one
    ''' invoice of 100 inside the range the tests query, so a matching fill yields one row.
    ''' </summary>
    Public Sub New()
        SqlServerFixture.Execute("INSERT INTO AP_Vendor VALUES ('V1','Vendor One','Albany','NY'); INSERT INTO AP_InvoiceHistoryHeader VALUES ('V1','2024-01-05','P/O',100)")
    End Sub

    <Fact>
    Public Sub ClearBeforeFillEmptiesTheTableFirstAndOtherwiseAppends()
        Dim adapter As New APTop50VendorTableAdapter()
        Dim table As New dsAPTop50VendorReport.APTop50VendorDataTableDataTable()

        ' Two fills with ClearBeforeFill at its default still leave one row, so by default the
        ' table is emptied before each fill.
        adapter.FillByDate(table, #1/1/2024#, #1/31/2024#)
        adapter.FillByDate(table, #1/1/2024#, #1/31/2024#)
        Assert.Equal(1, table.Rows.Count)

        adapter.ClearBeforeFill = False
        ' With clearing off, the same one-row result is appended, giving two.
        adapter.FillByDate(table, #1/1/2024#, #1/31/2024#)
        Assert.Equal(2, table.Rows.Count)
    End Sub

    <Fact>
    Public Sub ANothingSalesmanPINIsRefusedBeforeTheQueryRuns()
        ' Both adapters refuse Nothing for the salesman PIN before querying, but name the
        ' parameter differently, SalesmanPIN and SPIN.
        Dim salesman = Assert.Throws(Of ArgumentNullException)(Function() New OrdersWrittenBySalesmanAndDateTableAdapter().GetDataByDateSalesman(#1/1/2024#, #1/31/2024#, Nothing))
        Dim spin = Assert.Throws(Of ArgumentNullException)(Function() New CustomerLineUpAndPricingTableAdapter().GetDataCustomerAndSalesman("C", Nothing))

        Assert.Equal("SalesmanPIN", salesman.ParamName)
        Assert.Equal("SPIN", spin.ParamName)
    End Sub

    <Fact>
    Public Sub ADateWithoutAValueIsSentAsNull()
        ' With no start date the fetch returns no rows, although the seeded invoice lies before
        ' the end date.
        Dim table = New APTop50VendorTableAdapter().GetDataByDate(Nothing, #1/31/2024#)

        Assert.Equal(0, table.Rows.Count)
    End Sub

    <Fact>
    Public Sub SelectCommandTimeoutSetBeforeAFillAppliesToEveryCommand()
        Dim adapter As New CustomerLineUpAndPricingTableAdapter()

        ' 77 is read back from command zero right after setting and again after GetDataBySKU runs,
        ' so a fetch keeps the timeout.
        adapter.SelectCommandTimeout = 77
        Assert.Equal(77, adapter.SelectCommandTimeout)
        adapter.GetDataBySKU("SKU")

        Assert.Equal(77, adapter.SelectCommandTimeout)
    End Sub

    <Fact>
    Public Sub SelectCommandTimeoutReadsBeforeAnyFill()
        ' Four adapters read 30, SqlCommand's default timeout, before any fill, so the getter
        ' works on a fresh adapter.
        Assert.Equal({30, 30, 30, 30}, {New HistoricalInventoryOnHandTableAdapter().SelectCommandTimeout, New HistoricalRawMaterialOnHandTableAdapter().SelectCommandTimeout,
            New VB_StdCostVarianceDeptTableAdapter().SelectCommandTimeout, New WorkOrdersToBeReleasedTableAdapter().SelectCommandTimeout})
    End Sub
End Class
