Imports EvveTro.dsBacklogBySKUTableAdapters
Imports EvveTro.dsEndOfDayTableAdapters
Imports EvveTro.dsHistoricalInventoryOnHandTableAdapters
Imports EvveTro.dsHistoricalRawMaterialOnHandTableAdapters
Imports EvveTro.dsKitDetailReportTableAdapters
Imports EvveTro.dsWELDETORFlashReportTableAdapters

' The inventory report queries, run through the SQL Server stand-in.
Public Class InventoryQueryTests
    Inherits StandInTests

    ''' <summary>
    ''' Shared INSERT prefixes: each test appends its own value tuples, which must follow the column
    ''' order listed here.
    ''' </summary>
    Private Const Items As String = "INSERT INTO CI_Item (ItemCode, ItemCodeDesc, ProductLine, UDF_Prodid, UDF_Group, StandardUnitCost, StandardUnitPrice) VALUES "
    Private Const Warehouses As String = "INSERT INTO IM_ItemWarehouse (ItemCode, WarehouseCode, QuantityOnHand, QuantityOnPurchaseOrder, QuantityOnSalesOrder, QuantityRequiredForWO) VALUES "
    Private Const OrderDetails As String = "INSERT INTO SO_SalesOrderDetail (SalesOrderNo, ItemCode, PromiseDate, QuantityOrdered, QuantityShipped, ExtensionAmt) VALUES "

    ' Finished item SKU1 is built from kit KIT1; the kit is on hand in warehouse 101, and in 008 with more on order.
    Private Const Kit As String =
        Items & "('SKU1','Sofa','0001','P1','G1',10,20), ('KIT1','Sofa kit','0124','','',4,0);" &
        "INSERT INTO BM_BillDetail VALUES ('SKU1','000','KIT1',1);" &
        Warehouses & "('SKU1','301',10,0,4,0), ('KIT1','101',6,0,0,2), ('KIT1','008',3,9,0,0);"

    <Fact>
    Public Sub BacklogBySKUListsOpenOrderLinesWithStockKitsAndScheduledWork()
        SqlServerFixture.Execute(Kit & "INSERT INTO WO1_WorkOrderMaster (WorkOrder, ItemBillNumber, Status, QtyComplete, QtyPlanned) VALUES ('W1','SKU1','R',0,4);" &
            "INSERT INTO SO_SalesOrderHeader VALUES ('SO1','C100','2024-01-02',60), ('SO2','C200','2024-01-03',40);" &
            OrderDetails & "('SO1','SKU1','2024-02-01',3,1,60), ('SO2','SKU1','2024-02-01',2,2,40)")

        Dim table = New BacklogBySKUTableAdapter().GetData()

        Dim row = table.Rows.Cast(Of DataRow).Single()
        Assert.Equal("SO1", row("SalesOrderNo"))
        ' Product line code 0001 is shown as the label Stationary rather than the code.
        Assert.Equal("Stationary", row("ProductLine"))
        Assert.Equal(#1/2/2024#, row("OrderDate"))
        ' SO2 is fully shipped, so only SO1's line is left; QA 7 equals QtyOnHand 10 less
        ' QtyOnSalesOrder 3, KOH 6 matches the kit's stock in warehouse 101 rather than 008, and
        ' QOSCH 4 matches W1's 4 planned with none complete.
        Assert.Equal({10D, 7D, 6D, 4D, 3D}, {"QtyOnHand", "QA", "KOH", "QOSCH", "QtyOnSalesOrder"}.Select(Function(c) CDec(row(c))))
    End Sub

    <Fact>
    Public Sub EndOfDayTotalsOpenOrdersPerItemWithStockOrOrders()
        SqlServerFixture.Execute(Items & "('SKU1','Recliner','0002','P1','G1',10,20), ('SKU2','Sofa','0001','P2','G1',10,20), ('CS1','Service','0001','','G1',0,0);" &
            Warehouses & "('SKU1','301',10,0,0,0), ('SKU2','301',0,0,0,0), ('CS1','301',5,0,0,0);" &
            "INSERT INTO SO_SalesOrderHeader VALUES ('SO1','C100','2024-01-02',0);" &
            OrderDetails & "('SO1','SKU1','2024-02-01',3,0,0), ('SO1','SKU1','2024-02-01',2,0,0)")

        Dim table = New EndOfDayTableAdapter().GetData()

        ' Only SKU1 comes back: SKU2 has no stock or orders, and CS1 is left out despite its stock
        ' of 5.
        Dim row = table.Rows.Cast(Of DataRow).Single()
        Assert.Equal("SKU1", row("ItemCode"))
        Assert.Equal("Motion", row("ProductLine"))
        ' QtyOnSalesOrder sums SKU1's two open lines, 3 and 2, and QA 5 is its 10 on hand less
        ' those 5.
        Assert.Equal(5D, CDec(row("QtyOnSalesOrder")))
        Assert.Equal(5D, CDec(row("QA")))
    End Sub

    <Fact>
    Public Sub HistoricalInventoryOnHandCostsTheNextDaysSnapshotFromItsBillOfMaterials()
        SqlServerFixture.Execute(Items & "('SKU1','Chair','0003','P1','G1',50,90), ('COMP1','Frame','0124','','',10,0);" &
            "INSERT INTO BM_BillDetail VALUES ('SKU1','000','COMP1',2), ('SKU1','000','/DL',3), ('SKU1','000','/VOH',1.5);" &
            "INSERT INTO DailyIOH VALUES ('2024-03-02','301','SKU1','Chair',4,90), ('2024-03-01','301','SKU1','Chair',8,90), ('2024-03-02','301','RM1','Foam',9,1)")

        ' The as-of date reads the following day's snapshot: QtyOH is 4 from that day, not 8 from
        ' the as-of day itself.
        Dim table = New HistoricalInventoryOnHandTableAdapter().GetDataByAsOfDate(#3/1/2024#)

        Dim row = table.Rows.Cast(Of DataRow).Single()
        ' ItemCost 20 is 2 of COMP1 at standard cost 10; OH takes the /VOH quantity 1.5 and DL the
        ' /DL quantity 3; TotalCost adds them, 20 + 1.5 + 3 = 24.5.
        Assert.Equal({4D, 20D, 1.5D, 3D, 24.5D}, {"QtyOH", "ItemCost", "OH", "DL", "TotalCost"}.Select(Function(c) CDec(row(c))))
        Assert.Equal("0003", row("ProductLine"))
        ' ProductLine keeps the code 0003 while ProductLine1 gives its label.
        Assert.Equal("Occasional", row("ProductLine1"))
    End Sub

    <Fact>
    Public Sub HistoricalRawMaterialOnHandListsTheNextDaysRawMaterialOutsideWarehouse004()
        SqlServerFixture.Execute(Items & "('RM1','Foam','0200','','',2,0);" &
            "INSERT INTO DailyRMOH VALUES ('2024-03-02','001','RM1','Foam',5,2), ('2024-03-02','004','RM1','Foam',6,2), ('2024-03-01','001','RM2','Wood',7,2), ('2024-03-02','001','CS1','Service',8,2)")

        Dim table = New HistoricalRawMaterialOnHandTableAdapter().GetDataByAsOfDate(#3/1/2024#)

        ' Of four snapshot rows only RM1 in warehouse 001 on the day after the as-of date remains:
        ' the 004 row, the as-of day's RM2 and CS1 are all dropped.
        Dim row = table.Rows.Cast(Of DataRow).Single()
        Assert.Equal("RM1", row("SKU"))
        Assert.Equal(5D, CDec(row("QtyOH")))
        Assert.Equal(2D, CDec(row("StandardUnitCost")))
        ' SystemDate is the snapshot's date, one day after the as-of date.
        Assert.Equal(#3/2/2024#, row("SystemDate"))
    End Sub

    <Fact>
    Public Sub KitDetailWeighsKitStockAgainstTheLastThirtySixtyAndNinetyDaysOfShipments()
        SqlServerFixture.Execute(Kit & "INSERT INTO SO_SalesOrderHeader VALUES ('SO1','C100','2024-03-01',0);" &
            OrderDetails & "('SO1','SKU1','2024-04-01',4,0,0);" &
            "INSERT INTO AR_InvoiceHistoryHeader (InvoiceNo, CustomerNo, InvoiceDate, ModuleCode, InvoiceType, NonTaxableSalesAmt) VALUES ('I1','C100','2024-03-05','S/O','IN',80), ('I2','C100','2024-01-30','S/O','IN',40);" &
            "INSERT INTO AR_InvoiceHistoryDetail (InvoiceNo, ItemCode, QuantityShipped) VALUES ('I1','SKU1',8), ('I2','SKU1',4)")

        Dim table = New KitDetailReportTableAdapter().GetDataByAsOfDate(#3/15/2024#)

        Dim row = table.Rows.Cast(Of DataRow).Single()
        Assert.Equal("KIT1", row("KitNum"))
        ' At the as-of date 8 shipped within thirty days and 12 within sixty and ninety, the other
        ' invoice of 4 being 45 days old; weekly rates divide by 4, 8 and 12 weeks, giving 2, 1.5
        ' and 1, and MAXQty takes the largest; FGAvailQty 6 is FGQOH 10 less the 4 on sales order.
        Assert.Equal({10D, 4D, 6D, 8D, 2D, 12D, 1.5D, 12D, 1D, 2D}, {"FGQOH", "QtyOnSalesOrder", "FGAvailQty", "T30", "WK4", "T60", "WK8", "T90", "WK12", "MAXQty"}.Select(Function(c) CDec(row(c))))
        ' Kit stock splits by warehouse: 6 in 101, 3 in 008 as QOH008, with the 9 on order and
        ' 101's 2 required for work orders.
        Assert.Equal({6D, 3D, 9D, 2D}, {"QuantityOnHand", "QOH008", "QuanittyOnPurchaseOrder", "QtyRequiredForWO"}.Select(Function(c) CDec(row(c))))
        Assert.Equal(11, CInt(row("WeekNumber")))

        ' Four more shipped in the last sixty days make the thirty- and sixty-day weekly rates equal; the largest still counts.
        SqlServerFixture.Execute("INSERT INTO AR_InvoiceHistoryHeader (InvoiceNo, CustomerNo, InvoiceDate, ModuleCode, InvoiceType, NonTaxableSalesAmt) VALUES ('I3','C100','2024-02-10','S/O','IN',40);" &
            "INSERT INTO AR_InvoiceHistoryDetail (InvoiceNo, ItemCode, QuantityShipped) VALUES ('I3','SKU1',4)")
        ' The added invoice is 34 days old, so T60 becomes 16 and WK8 16 / 8 = 2, tying WK4's 8 /
        ' 4.
        Assert.Equal(2D, CDec(New KitDetailReportTableAdapter().GetDataByAsOfDate(#3/15/2024#).Rows(0)("MAXQty")))
    End Sub

    <Fact>
    Public Sub FlashReportSetsTheFlashCustomersOrdersAndShipmentsAgainstStockAndKits()
        ' SKU1 is put on the flash item list, and both the orders and the invoices have one flash
        ' customer and one other, C100.
        SqlServerFixture.Execute(Kit & "INSERT INTO WELDETOR_SKU VALUES ('SKU1');" &
            "INSERT INTO SO_SalesOrderHeader VALUES ('SO1','WELDETOR50','2024-03-01',0), ('SO2','C100','2024-03-01',0);" &
            OrderDetails & "('SO1','SKU1','2024-04-01',5,0,0), ('SO2','SKU1','2024-04-01',7,0,0);" &
            "INSERT INTO AR_InvoiceHistoryHeader (InvoiceNo, CustomerNo, InvoiceDate, ModuleCode, InvoiceType, NonTaxableSalesAmt) VALUES ('I1','WELDETOR51','2024-03-05','S/O','IN',30), ('I2','C100','2024-03-05','S/O','IN',10);" &
            "INSERT INTO AR_InvoiceHistoryDetail (InvoiceNo, ItemCode, QuantityShipped) VALUES ('I1','SKU1',3), ('I2','SKU1',1)")

        Dim table = New WELDETORFlashReportTableAdapter().GetDataByAsOfDate(#3/15/2024#)

        Dim row = table.Rows.Cast(Of DataRow).Single()
        Assert.Equal("Sofa", row("ItemCodeDesc"))
        ' Only the flash customers count for VCOO 5, SO1's line rather than C100's 7, and VCQS 3,
        ' I1's shipment rather than C100's 1; QOH 10 and OSO 4 match SKU1's warehouse row, and the
        ' kit figures match its warehouses: KITQOH 6 in 101, KITH20 3 in 008, KITPO 9 on order,
        ' KITQIP and QtyRequiredForWO 2.
        Assert.Equal({10D, 4D, 5D, 3D, 2D, 9D, 6D, 3D, 2D}, {"QOH", "OSO", "VCOO", "KITH20", "KITQIP", "KITPO", "KITQOH", "VCQS", "QtyRequiredForWO"}.Select(Function(c) CDec(row(c))))
    End Sub
End Class
