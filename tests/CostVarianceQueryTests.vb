Imports EvveTro.dsVB_StdCostVarianceByCompanyTableAdapters
Imports EvveTro.dsVB_StdCostVarianceByDeptTableAdapters
Imports EvveTro.dsVB_StdCostVarianceByFGTableAdapters
Imports EvveTro.dsVB_StdCostVarianceByPlantAndDeptTableAdapters
Imports EvveTro.dsVB_StdCostVarianceTableAdapters
Imports EvveTro.dsVB_WorkOrderAgingByPlantTableAdapters
Imports EvveTro.dsWorkOrdersToBeReleasedTableAdapters

' The standard cost variance and work order queries, run through the SQL Server stand-in.
Public Class CostVarianceQueryTests
    Inherits StandInTests

    ' Work order W1 of plant 1 was cut in February on work center WC1; payroll labour code L1 belongs to WC1,
    ' department D1 and plant 1; account K3 is labour.
    Private Const Labour As String =
        "INSERT INTO WO1_WorkOrderMaster (WorkOrder, UserDefinedField1) VALUES ('W1','1'), ('W2','2');" &
        "INSERT INTO WO_95_UDF_WOHeader (WorkOrder, Cut) VALUES ('W1','2024-02-05'), ('W2','2024-03-05');" &
        "INSERT INTO WO3_WorkOrderOperationDetail (WorkOrder, WorkCenter, ActualLaborCost, ActualRunTime, ActualLaborFixedOH, ActualLaborVariableOHCost) VALUES ('W1','WC1',14,13,11,12), ('W2','WC1',900,900,900,900);" &
        "INSERT INTO SLCByPlant VALUES ('L1','WC1','D1','1');" &
        "INSERT INTO PR_23PerptHistoryDetail (LaborDistributionCode, EarningCode, CheckDate, Amount, HoursReceiptAmtWages) VALUES ('L1','01','2024-02-05',300,40), ('L1','02','2024-02-05',5,5);" &
        "INSERT INTO GL_Account VALUES ('K1','50300-000-00'), ('K2','54000-000-00'), ('K3','51000-000-00');" &
        "INSERT INTO GL_DetailPosting VALUES ('K1','2024-02-01',30,100), ('K2','2024-02-02',50,10), ('K3','2024-02-03',500,0), ('K1','2024-03-01',0,1000);"

    <Fact>
    Public Sub StdCostVarianceByCompanySumsEachVarianceSourceForTheDateRange()
        ' Adds to the labour data one of each variance source in the range: a sale, a credit memo,
        ' a debit memo, a cash receipt, a time card and a purchase order with landed costs.
        SqlServerFixture.Execute(Labour &
            "INSERT INTO CI_Item (ItemCode, StandardUnitPrice, StandardUnitCost, ProcurementType) VALUES ('SKU1',60,25,'B');" &
            "INSERT INTO AR_InvoiceHistoryHeader (InvoiceNo, InvoiceDate, ModuleCode, InvoiceType, NonTaxableSalesAmt, FreightAmt, SalesOrderNo) VALUES" &
            " ('I1','2024-02-01','S/O','IN',200,0,'SO1'), ('I2','2024-02-02','A/R','CM',40,2,''), ('I3','2024-02-03','S/O','DM',10,0,'');" &
            "INSERT INTO AR_InvoiceHistoryDetail (InvoiceNo, ItemCode, ProductLine, QuantityShipped, ExtensionAmt) VALUES ('I1','SKU1','0001',2,200);" &
            "INSERT INTO AR_CashReceiptsHistory VALUES ('2024-02-03',5);" &
            "INSERT INTO TC3_TimeCardMasteFile VALUES ('2024-02-02',8);" &
            "INSERT INTO PO_PurchaseOrderHeader VALUES ('PO1','2024-02-10'); INSERT INTO PO_LandedCostHistory VALUES ('PO1','FRGHT',7), ('PO1','DUTY',3);" &
            "INSERT INTO LoadSheetMaster VALUES ('SO1','2024-02-01'); INSERT INTO SO_SalesOrderHistoryHeader (SalesOrderNo) VALUES ('SO1')")

        Dim table = New VB_StdCostVarianceCompanyTableAdapter().GetDataByDate(#2/1/2024#, #2/29/2024#)

        ' Single() fails unless the company query returns exactly one row for the whole range.
        Dim row = table.Rows.Cast(Of DataRow).Single()
        Dim columns = {"Amt", "StdRev1", "PP", "CM", "DM", "MFS", "FOHSTD", "VOHSTD", "HrsWorked", "LabEffStd", "StdPrc", "LCA", "StdRevenue", "LaborGL"}
        ' StdRev1 120 is 2 shipped at standard price 60 and MFS 50 the same 2 at standard cost 25;
        ' CM -42 is the credit memo's 40 plus its freight 2, negated; LCA 10 is landed freight 7
        ' plus duty 3; FOHSTD 11, VOHSTD 12, LabEffStd 13 and StdPrc 14 are W1's operation
        ' figures, W2's 900s staying out because its cut date falls after the range; LaborGL 500
        ' is account K3's posting.
        Assert.Equal({110D, 120D, 5D, -42D, 10D, 50D, 11D, 12D, 8D, 13D, 14D, 10D, 200D, 500D}, columns.Select(Function(c) CDec(row(c))))
    End Sub

    <Fact>
    Public Sub StdCostVarianceByDepartmentSplitsLabourByDepartment()
        SqlServerFixture.Execute(Labour & "INSERT INTO DPM VALUES ('D2','Sewing'), ('D1','Cutting')")

        Dim table = New VB_StdCostVarianceDeptTableAdapter().GetDataByDateDept(#2/1/2024#, #2/29/2024#)

        ' Rows come out in department code order, D1 before D2, though DPM received D2 first.
        Assert.Equal({"D1", "D2"}, table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("DPRT"))))
        Dim columns = {"LVTP", "LabEffStd", "Amount", "HrsWorked", "LaborGL", "LaborTran"}
        ' D1 gets W1's labour cost 14 and run time 13, and labour code L1's earning code 01 line,
        ' 300 for 40 hours; the 02 line of 5 is left out.
        Assert.Equal({14D, 13D, 300D, 40D, 500D, 300D}, columns.Select(Function(c) CDec(table.Rows(0)(c))))
        ' D2 has no labour of its own, yet LaborGL 500 and LaborTran 300 repeat the overall totals
        ' on its row.
        Assert.Equal({0D, 0D, 0D, 0D, 500D, 300D}, columns.Select(Function(c) CDec(table.Rows(1)(c))))
    End Sub

    <Fact>
    Public Sub StdCostVarianceByPlantAndDepartmentSplitsLabourByWorkCenter()
        SqlServerFixture.Execute(Labour & "INSERT INTO WCM VALUES ('WC2','Sewing'), ('WC1','Frames')")

        Dim table = New VB_StdCostVariancePlantAndDeptTableAdapter().GetDataByDate(#2/1/2024#, #2/29/2024#)

        ' One row per work center listed in WCM, in work center order.
        Assert.Equal({"WC1", "WC2"}, table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("WorkCenter"))))
        Dim columns = {"LVTP", "LabEffStd", "Amount", "HrsWorked", "LaborGL"}
        Assert.Equal({14D, 13D, 300D, 40D, 500D}, columns.Select(Function(c) CDec(table.Rows(0)(c))))
        ' WC2 carries no labour, but the whole-range labour GL total of 500 still appears on its
        ' row.
        Assert.Equal({0D, 0D, 0D, 0D, 500D}, columns.Select(Function(c) CDec(table.Rows(1)(c))))
    End Sub

    <Fact>
    Public Sub StdCostVarianceForFinishedGoodsGivesEachDaysMaterialStandardAndVariance()
        SqlServerFixture.Execute("INSERT INTO SQLDatesTable VALUES ('2024-02-01'), ('2024-02-02'), ('2024-02-03'), ('2024-03-01');" &
            "INSERT INTO CI_Item (ItemCode, StandardUnitCost, ProcurementType) VALUES ('SKU1',25,'B');" &
            "INSERT INTO AR_InvoiceHistoryHeader (InvoiceNo, InvoiceDate, ModuleCode, InvoiceType) VALUES ('I1','2024-02-02','S/O','IN');" &
            "INSERT INTO AR_InvoiceHistoryDetail (InvoiceNo, ItemCode, QuantityShipped) VALUES ('I1','SKU1',2);" &
            "INSERT INTO IM_ItemTransactionHistory (ItemCode, WarehouseCode, TransactionCode, ReferenceDate, TransactionQty, UnitCost) VALUES ('SKU1','301','IA','2024-02-03',3,4)")

        Dim table = New VB_StdCostVarianceFGTableAdapter().GetDataByDate(#2/1/2024#, #2/29/2024#)

        ' Only dates in SQLDatesTable inside the range become rows, so a day with no activity
        ' still gets a row and the date after the range none.
        Assert.Equal({#2/1/2024#, #2/2/2024#, #2/3/2024#}, table.Rows.Cast(Of DataRow).Select(Function(r) CDate(r("Date"))))
        ' MFS 50 falls on the invoice day: 2 shipped at standard cost 25.
        Assert.Equal({0D, 50D, 0D}, table.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("MFS"))))
        ' MEV 12 falls on the adjustment day: an IA of 3 at unit cost 4 in warehouse 301.
        Assert.Equal({0D, 0D, 12D}, table.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("MEV"))))
    End Sub

    <Fact>
    Public Sub StdCostVarianceByPlantSplitsLabourAndMaterialByPlant()
        SqlServerFixture.Execute(Labour &
            "INSERT INTO IM_ItemTransactionHistory (WarehouseCode, TransactionCode, TransactionDate, TransactionQty, UnitCost) VALUES ('201','WI','2024-02-04',2,5), ('202','IA','2024-02-04',1,7)")

        Dim table = New VB_StdCostVarianceTableAdapter().GetDataByDatePlant(#2/1/2024#, #2/29/2024#)

        ' Rows are ordered by plant number; plant 2 appears though its only work order, W2, was
        ' cut outside the range.
        Assert.Equal({"1", "2"}, table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("PlantNumber"))))
        Dim columns = {"LVTP", "LabEffStd", "MES", "MEV", "Amount", "HrsWorked"}
        ' Plant 1's MES -10 is warehouse 201's WI of 2 at 5, negated, and plant 2's MEV 7 is
        ' warehouse 202's IA of 1 at 7; labour follows W1 and labour code L1 to plant 1.
        Assert.Equal({14D, 13D, -10D, 0D, 300D, 40D}, columns.Select(Function(c) CDec(table.Rows(0)(c))))
        Assert.Equal({0D, 0D, 0D, 7D, 0D, 0D}, columns.Select(Function(c) CDec(table.Rows(1)(c))))
    End Sub

    <Fact>
    Public Sub WorkOrderAgingAgesOperationsStartedInTheRangeFromTheAsOfDate()
        SqlServerFixture.Execute("INSERT INTO WO1_WorkOrderMaster (WorkOrder, UserDefinedField1, QtyPlanned, ItemBillNumber) VALUES ('W1','1',100,'SKU1'), ('W2','1',100,'SKU2'), ('W3','1',100,'SKU3');" &
            "INSERT INTO WO_95_UDF_WOHeader (WorkOrder, Cut) VALUES ('W1','2024-03-07'), ('W2','2024-03-12'), ('W3','2024-03-12');" &
            "INSERT INTO WO3_WorkOrderOperationDetail (WorkOrder, WorkCenter, ActualStartDate) VALUES ('W1','WC1','2024-03-01'), ('W2','WC1','2024-03-02'), ('W3','WC1','2024-04-01')")

        ' As-of date first, then the range the operations' start dates must fall in; W3, started
        ' after the range, is dropped.
        Dim table = New VB_WorkOrderAgingByPlantTableAdapter().GetDataByDate(#3/10/2024#, #3/1/2024#, #3/31/2024#)

        Assert.Equal({"W1", "W2"}, table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("WorkOrder"))))
        ' DaysOld is cut date less as-of date: W1, cut three days before it, gives -3, and W2, cut
        ' two days after, gives 2.
        Assert.Equal({-3, 2}, table.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("DaysOld"))))
        Assert.Equal({71D, 100D}, table.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("WOQtyRemain"))))
        Assert.Equal({71D, 0D}, table.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("Qty2Prod"))))
        ' SDate carries the as-of date on each row.
        Assert.Equal(#3/10/2024#, table.Rows(0)("SDate"))
    End Sub

    <Fact>
    Public Sub WorkOrdersToBeReleasedListsWorkOrdersFromTheGivenNumberOn()
        SqlServerFixture.Execute("INSERT INTO WO1_WorkOrderMaster (WorkOrder, ItemBillNumber, Status) VALUES ('0000050','SKU1','O'), ('0000100','SKU2','O'), ('0000200','SKU3','O');" &
            "INSERT INTO WO_95_UDF_WOHeader (WorkOrder, Cutnum, Cut) VALUES ('0000100','C-7','2024-03-07')")

        Dim table = New WorkOrdersToBeReleasedTableAdapter().GetDataByWO(100)

        ' GetDataByWO(100) keeps 0000100 and 0000200 but not 0000050; OrderBy makes the check
        ' independent of the order the rows come in.
        Assert.Equal({"0000100", "0000200"}, table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("WorkOrder"))).OrderBy(Function(w) w))
        Dim row = table.Rows.Cast(Of DataRow).Single(Function(r) CStr(r("WorkOrder")) = "0000100")
        ' 0000200 has no header row yet is listed, so the header only adds Cutnum and Cut where
        ' one exists.
        Assert.Equal("C-7", row("Cutnum"))
        Assert.Equal(#3/7/2024#, row("Cut"))
    End Sub
End Class
