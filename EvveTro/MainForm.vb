''' <summary>
''' Lets a user pick a report by name, runs its database query with the values currently in the
''' form's pickers, text boxes and up-down controls, and shows the rows in a grid and, for some
''' names, in a report viewer. Load fills Queries with one closure per name and binds a copy of its
''' keys to QueryList, so nothing can run before Load has. Run looks the selected name up in
''' Queries, binds the resulting DataTable to ResultGrid and, only when Reports has the same name,
''' builds that report over the same table. Any exception ends in an error message box.
''' </summary>
Public Class MainForm

    ' Every report query of the program, by the name the list shows; each reads its inputs when it runs.
    Private ReadOnly Queries As New Dictionary(Of String, Func(Of DataTable))

    ' The queries whose rows a report shows, with that report's cached wrapper.
    Private ReadOnly Reports As New Dictionary(Of String, CrystalDecisions.ReportSource.ICachedReport) From {
        {"Item rank by category by date", New CachedItemRankByAllCustomerReport()},
        {"Std cost variance by company", New CachedVB_StdCostVariance_CompanyReport()},
        {"Customer summary LYTD/YTD/open SO", New CachedCustomerDashboardReport()}}

    ''' <summary>
    ''' Dictionary.Add throws on a repeated key, so every name added here must be unique, and a name
    ''' shared with Reports must match it exactly for Run to show that report.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Each run builds a new adapter, and .Date drops the time of day, so a picker showing 3:45
        ' PM passes midnight of that day; in every range call the start date comes before the end
        ' date.
        Queries.Add("AP top 50 vendors", Function() New dsAPTop50VendorReportTableAdapters.APTop50VendorTableAdapter().GetDataByDate(StartDatePicker.Value.Date, EndDatePicker.Value.Date))
        Queries.Add("Backlog by SKU", Function() New dsBacklogBySKUTableAdapters.BacklogBySKUTableAdapter().GetData())
        Queries.Add("Customer line-up and pricing by customer and salesman", Function() New dsCustomerLineUpAndPricingTableAdapters.CustomerLineUpAndPricingTableAdapter().GetDataCustomerAndSalesman(CustomerNoTextBox.Text, SalesmanPINTextBox.Text))
        Queries.Add("Customer line-up and pricing by customer", Function() New dsCustomerLineUpAndPricingTableAdapters.CustomerLineUpAndPricingTableAdapter().GetDataByCustomer(CustomerNoTextBox.Text))
        Queries.Add("Customer line-up and pricing by SKU", Function() New dsCustomerLineUpAndPricingTableAdapters.CustomerLineUpAndPricingTableAdapter().GetDataBySKU(SKUTextBox.Text))
        ' This name is also a key of Reports, so its table also feeds the customer dashboard
        ' report; renaming it on one side only loses the report.
        Queries.Add("Customer summary LYTD/YTD/open SO", Function() New dsCustomerSummaryLYTDYTDOpenSOTableAdapters.CustomerSummaryLYTDYTDOpenSOTableAdapter().GetDataSalesmanPINAsOfDate(SalesmanPINTextBox.Text, AsOfDatePicker.Value.Date))
        Queries.Add("End of day", Function() New dsEndOfDayTableAdapters.EndOfDayTableAdapter().GetData())
        Queries.Add("Historical inventory on hand", Function() New dsHistoricalInventoryOnHandTableAdapters.HistoricalInventoryOnHandTableAdapter().GetDataByAsOfDate(AsOfDatePicker.Value.Date))
        Queries.Add("Historical raw material on hand", Function() New dsHistoricalRawMaterialOnHandTableAdapters.HistoricalRawMaterialOnHandTableAdapter().GetDataByAsOfDate(AsOfDatePicker.Value.Date))
        Queries.Add("Item rank by category by date", Function() New dsItemRankByCategoryCustomerSalesmanTableAdapters.ItemRankByCategoryCustomerSalesmanTableAdapter().GetDataByDate(StartDatePicker.Value.Date, EndDatePicker.Value.Date))
        ' Salesman PIN goes before customer number here, the reverse of the line-up query above;
        ' both are strings, so a swap would still compile.
        Queries.Add("Item rank by category, customer and salesman", Function() New dsItemRankByCategoryCustomerSalesmanTableAdapters.ItemRankByCategoryCustomerSalesmanTableAdapter().GetDataByDateCustomerSalesman(StartDatePicker.Value.Date, EndDatePicker.Value.Date, SalesmanPINTextBox.Text, CustomerNoTextBox.Text))
        Queries.Add("Kit detail", Function() New dsKitDetailReportTableAdapters.KitDetailReportTableAdapter().GetDataByAsOfDate(AsOfDatePicker.Value.Date))
        Queries.Add("Orders written by salesman", Function() New dsOrdersWrittenBySalesmanAndDateTableAdapters.OrdersWrittenBySalesmanAndDateTableAdapter().GetDataByDateSalesman(StartDatePicker.Value.Date, EndDatePicker.Value.Date, SalesmanPINTextBox.Text))
        Queries.Add("Sales and credit memos by buying group", Function() New dsSalesAndCreditMemosByBuyingGroupTableAdapters.SalesAndCreditMemosByBuyingGroupTableAdapter().GetDataByDate(StartDatePicker.Value.Date, EndDatePicker.Value.Date))
        Queries.Add("Sales and surcharges summary", Function() New dsSalesAndSurchargesSummaryTableAdapters.SalesAndSurchargesSummaryTableAdapter().GetDataByDate(StartDatePicker.Value.Date, EndDatePicker.Value.Date))
        Queries.Add("Sales and surcharges summary by salesman", Function() New dsSalesAndSurchargesSummaryTableAdapters.SalesAndSurchargesSummaryTableAdapter().GetDataByDateSalesman(StartDatePicker.Value.Date, EndDatePicker.Value.Date, SalesmanPINTextBox.Text))
        Queries.Add("Sales and surcharges", Function() New dsSalesAndSurchargesTableAdapters.SalesAndSurchargesTableAdapter().GetDataByDate(StartDatePicker.Value.Date, EndDatePicker.Value.Date))
        Queries.Add("Sales and surcharges by state", Function() New dsSalesAndSurchargesTableAdapters.SalesAndSurchargesTableAdapter().GetDataByDateOrderByState(StartDatePicker.Value.Date, EndDatePicker.Value.Date))
        Queries.Add("Sales by SKU, one customer and salesman", Function() New dsSalesBySKUSingleCustomerSalesmanTableAdapters.SalesBySKUSingleCustomerSalesmanTableAdapter().GetDataByDateCustomerSalesman(StartDatePicker.Value.Date, EndDatePicker.Value.Date, SalesmanPINTextBox.Text, CustomerNoTextBox.Text))
        Queries.Add("Sales commission", Function() New dsSalesCommissionTableAdapters.SalesCommissionTableAdapter().GetDataByDate(StartDatePicker.Value.Date, EndDatePicker.Value.Date))
        Queries.Add("Shipments by product line", Function() New dsShipmentsByProductLineTableAdapters.ShipmentsByProductLineTableAdapter().GetDataByDate(StartDatePicker.Value.Date, EndDatePicker.Value.Date))
        Queries.Add("Units by month", Function() New dsUnitsByMonthTableAdapters.UnitsByMonthTableAdapter().GetDataByYear(YearUpDown.Value))
        Queries.Add("Std cost variance by company", Function() New dsVB_StdCostVarianceByCompanyTableAdapters.VB_StdCostVarianceCompanyTableAdapter().GetDataByDate(StartDatePicker.Value.Date, EndDatePicker.Value.Date))
        Queries.Add("Std cost variance by department", Function() New dsVB_StdCostVarianceByDeptTableAdapters.VB_StdCostVarianceDeptTableAdapter().GetDataByDateDept(StartDatePicker.Value.Date, EndDatePicker.Value.Date))
        Queries.Add("Std cost variance by plant and department", Function() New dsVB_StdCostVarianceByPlantAndDeptTableAdapters.VB_StdCostVariancePlantAndDeptTableAdapter().GetDataByDate(StartDatePicker.Value.Date, EndDatePicker.Value.Date))
        Queries.Add("Std cost variance, finished goods", Function() New dsVB_StdCostVarianceByFGTableAdapters.VB_StdCostVarianceFGTableAdapter().GetDataByDate(StartDatePicker.Value.Date, EndDatePicker.Value.Date))
        Queries.Add("Std cost variance by plant", Function() New dsVB_StdCostVarianceTableAdapters.VB_StdCostVarianceTableAdapter().GetDataByDatePlant(StartDatePicker.Value.Date, EndDatePicker.Value.Date))
        ' The as-of date comes first: per the tests each work order's DaysOld is counted against
        ' it, while the start and end dates pick operations by their start date.
        Queries.Add("Work order aging by plant", Function() New dsVB_WorkOrderAgingByPlantTableAdapters.VB_WorkOrderAgingByPlantTableAdapter().GetDataByDate(AsOfDatePicker.Value.Date, StartDatePicker.Value.Date, EndDatePicker.Value.Date))
        Queries.Add("Flash report", Function() New dsWELDETORFlashReportTableAdapters.WELDETORFlashReportTableAdapter().GetDataByAsOfDate(AsOfDatePicker.Value.Date))
        ' CInt rounds the Decimal to the nearest Integer, halves to even; per the tests the query
        ' lists work orders from this number on, so 100 gives 0000100 and 0000200 but not 0000050.
        Queries.Add("Work orders to be released", Function() New dsWorkOrdersToBeReleasedTableAdapters.WorkOrdersToBeReleasedTableAdapter().GetDataByWO(CInt(WorkOrderUpDown.Value)))
        ' The list is a copy of the keys taken once, here; Run uses the selected item as the key
        ' again, so both must hold the same strings.
        QueryList.DataSource = New List(Of String)(Queries.Keys)
    End Sub

    Private Sub RunButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RunButton.Click
        Try
            ' The query runs before the grid or viewer is touched, so one that throws leaves the
            ' previous results on screen.
            Dim table = Queries(CStr(QueryList.SelectedItem))()
            ' Under Mono the grid keeps its first shown column for the next table; moving to the first cell resets it.
            If ResultGrid.RowCount > 0 Then ResultGrid.CurrentCell = ResultGrid(0, 0)
            ResultGrid.DataSource = table
            ' Clearing the viewer before the Reports check keeps an earlier report from staying
            ' beside a table it does not belong to, also when building the new report throws.
            ReportViewer.ReportSource = Nothing
            If Reports.ContainsKey(CStr(QueryList.SelectedItem)) Then
                ' The cached wrapper builds the report object, which is then bound to the same
                ' DataTable the grid shows, so both views show the same rows.
                Dim report = Reports(CStr(QueryList.SelectedItem)).CreateReport()
                report.SetDataSource(table)
                ReportViewer.ReportSource = report
            End If
        Catch ex As Exception
            ' The form's caption, Text, titles the box; only the exception's message is shown.
            MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
