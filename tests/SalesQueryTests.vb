Imports EvveTro.dsAPTop50VendorReportTableAdapters
Imports EvveTro.dsCustomerLineUpAndPricingTableAdapters
Imports EvveTro.dsCustomerSummaryLYTDYTDOpenSOTableAdapters
Imports EvveTro.dsItemRankByCategoryCustomerSalesmanTableAdapters
Imports EvveTro.dsOrdersWrittenBySalesmanAndDateTableAdapters
Imports EvveTro.dsSalesAndCreditMemosByBuyingGroupTableAdapters
Imports EvveTro.dsSalesAndSurchargesSummaryTableAdapters
Imports EvveTro.dsSalesAndSurchargesTableAdapters
Imports EvveTro.dsSalesBySKUSingleCustomerSalesmanTableAdapters
Imports EvveTro.dsSalesCommissionTableAdapters
Imports EvveTro.dsShipmentsByProductLineTableAdapters
Imports EvveTro.dsUnitsByMonthTableAdapters

' The sales and AP report queries, run through the SQL Server stand-in.
Public Class SalesQueryTests
    Inherits StandInTests

    ' Customer C100 belongs to salesman PIN 1111, C200 to PIN 2222.
    Private Const Customers As String =
        "INSERT INTO SalesmanXREF VALUES ('S1','1111'),('S2','2222');" &
        "INSERT INTO AR_Customer (ARDivisionNo, CustomerNo, CustomerName, State, SalesPersonNo, TermsCode, PriceLevel, CustomerType) VALUES" &
        " ('01','C100','Customer 100','NY','S1','09','A','BG1'), ('01','C200','Customer 200','CA','S2','05','B','');"

    ''' <summary>
    ''' Each prefix ends at VALUES, so callers append row tuples in exactly this column order and
    ''' end with a semicolon before the next statement.
    ''' </summary>
    Private Const InvoiceHeaders As String = "INSERT INTO AR_InvoiceHistoryHeader (InvoiceNo, ARDivisionNo, CustomerNo, InvoiceDate, ModuleCode, InvoiceType, NonTaxableSalesAmt, FreightAmt, SalesOrderNo) VALUES "
    Private Const InvoiceDetails As String = "INSERT INTO AR_InvoiceHistoryDetail (InvoiceNo, DetailSeqNo, ItemCode, ItemCodeDesc, QuantityShipped, UnitPrice, ExtensionAmt) VALUES "
    Private Const Items As String = "INSERT INTO CI_Item (ItemCode, ProductLine, UDF_Group, UDF_Fabriccodes, UDF_Unit, StandardUnitCost, StandardUnitPrice) VALUES "

    <Fact>
    Public Sub ApTop50VendorsRanksVendorsByInvoicesInTheDateRange()
        ' These VALUES are positional, so they follow AP_InvoiceHistoryHeader's own column order;
        ' V3's invoice falls on 2023-12-31, outside the January range, and must not appear.
        SqlServerFixture.Execute("INSERT INTO AP_Vendor VALUES ('V1','Vendor One','Albany','NY'), ('V2','Vendor Two','Dallas','TX'), ('V3','Vendor Three','Reno','NV');" &
            "INSERT INTO AP_InvoiceHistoryHeader VALUES ('V1','2024-01-05','P/O',100), ('V1','2024-01-20','A/P',50), ('V2','2024-01-10','A/P',300), ('V3','2023-12-31','A/P',900)")

        Dim table = New APTop50VendorTableAdapter().GetDataByDate(#1/1/2024#, #1/31/2024#)

        ' V2 with 300 ranks ahead of V1, whose P/O row of 100 and A/P row of 50 land in POAmount
        ' and APAmount and add up to a Total of 150.
        Assert.Equal({"V2", "V1"}, table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("VendorNo"))))
        Assert.Equal(100D, CDec(table.Rows(1)("POAmount")))
        Assert.Equal(50D, CDec(table.Rows(1)("APAmount")))
        Assert.Equal(150D, CDec(table.Rows(1)("Total")))
    End Sub

    <Fact>
    Public Sub CustomerLineUpPricesEachCustomersItemsBySalesmanCustomerOrSKU()
        ' SKU1 has a price-level A price of 150 and a C100-specific price of 140; C100 is at level
        ' A, so the expected 140 shows the customer price winning, while C200 at level B gets
        ' SKU2's level price of 99.
        SqlServerFixture.Execute(Customers & Items & "('SKU1','0001','G1','FAB','U1',10,20), ('SKU2','0001','G1','FAB','U1',10,20);" &
            InvoiceHeaders & "('I1','01','C100','2024-02-01','S/O','IN',100,0,'SO1'), ('I2','01','C200','2024-02-01','S/O','IN',100,0,'SO2');" &
            InvoiceDetails & "('I1','1','SKU1','Sofa',1,100,100), ('I2','1','SKU2','Chair',1,100,100);" &
            "INSERT INTO IM_PriceCode VALUES ('SKU1','A',NULL,150), ('SKU1',NULL,'C100',140), ('SKU2','B',NULL,99)")
        Dim adapter As New CustomerLineUpAndPricingTableAdapter()

        ' The partial customer number "C1" matches C100 but not C200, and PIN 1111 reaches
        ' salesman S1 through SalesmanXREF, so exactly one row comes back.
        Dim bySalesman = adapter.GetDataCustomerAndSalesman("C1", "1111")
        Dim byCustomer = adapter.GetDataByCustomer("C")
        Dim bySKU = adapter.GetDataBySKU("SKU2")

        Assert.Equal(1, bySalesman.Rows.Count)
        Assert.Equal(140D, CDec(bySalesman.Rows(0)("SPLPRC")))
        ' C100's terms code 09 is expected as "Net 30", and further down C200's code 05 as "COD".
        Assert.Equal("Net 30", bySalesman.Rows(0)("TermsName"))
        Assert.Equal({"C100", "C200"}, byCustomer.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("CustomerNo"))))
        Assert.Equal("C200", bySKU.Rows.Cast(Of DataRow).Single()("CustomerNo"))
        Assert.Equal(99D, CDec(bySKU.Rows(0)("SPLPRC")))
        Assert.Equal("COD", bySKU.Rows(0)("TermsName"))
    End Sub

    <Fact>
    Public Sub CustomerSummaryTotalsYearToDateLastYearToDateAndOpenOrders()
        ' As of 2024-06-30, YTD takes I1's 100 but not I2 from July, LYTD takes I3's 40 from May
        ' 2023 but not I4 from December 2023, and open order SO1 gives 25; SO2 belongs to C200
        ' under PIN 2222 and is left out.
        SqlServerFixture.Execute(Customers &
            InvoiceHeaders & "('I1','01','C100','2024-03-01','S/O','IN',100,0,''), ('I2','01','C100','2024-07-15','S/O','IN',999,0,''), ('I3','01','C100','2023-05-01','S/O','IN',40,0,''), ('I4','01','C100','2023-12-01','S/O','IN',7,0,'');" &
            InvoiceDetails & "('I1','1','SKU1','',1,100,100), ('I2','1','SKU1','',1,999,999), ('I3','1','SKU1','',1,40,40), ('I4','1','SKU1','',1,7,7);" &
            "INSERT INTO SO_SalesOrderHeader VALUES ('SO1','C100','2024-06-01',25), ('SO2','C200','2024-06-01',80)")

        Dim table = New CustomerSummaryLYTDYTDOpenSOTableAdapter().GetDataSalesmanPINAsOfDate("1111", #6/30/2024#)

        Dim row = table.Rows.Cast(Of DataRow).Single()
        Assert.Equal("C100", row("CustomerNo"))
        Assert.Equal(100D, CDec(row("YTD")))
        Assert.Equal(40D, CDec(row("LYTD")))
        Assert.Equal(25D, CDec(row("OpenSO")))
    End Sub

    <Fact>
    Public Sub ItemRankListsSalesWithYearToDateTotalsByDateOrByCustomerAndSalesman()
        ' In February I1 gives C100 100 and I2 gives C200 200; I3 from January lies outside the
        ' range yet still counts toward the year to date, so SKU1's year-to-date figures are 100 +
        ' 200 + 60 = 360 over all customers.
        SqlServerFixture.Execute(Customers & Items & "('SKU1','0001','G1','FAB','U1',10,20);" &
            "INSERT INTO FabCodeXLS VALUES ('FAB','F-1');" &
            InvoiceHeaders & "('I1','01','C100','2024-02-10','S/O','IN',100,0,''), ('I2','01','C200','2024-02-12','S/O','IN',200,0,''), ('I3','01','C200','2024-01-05','S/O','IN',60,0,'');" &
            InvoiceDetails & "('I1','1','SKU1','Sofa',2,50,100), ('I2','1','SKU1','Sofa',5,40,200), ('I3','1','SKU1','Sofa',1,60,60)")
        Dim adapter As New ItemRankByCategoryCustomerSalesmanTableAdapter()

        Dim byDate = adapter.GetDataByDate(#2/1/2024#, #2/29/2024#)
        Dim byCustomer = adapter.GetDataByDateCustomerSalesman(#2/1/2024#, #2/29/2024#, "2222", "C200")

        Assert.Equal({"C100", "C200"}, byDate.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("CustomerNo"))))
        Assert.Equal(100D, CDec(byDate.Rows(0)("TOT")))
        Assert.Equal(360D, CDec(byDate.Rows(0)("YTDPL_Dollars")))
        Assert.Equal(360D, CDec(byDate.Rows(0)("AFMYTDSales")))
        Assert.Equal("Stationary", byDate.Rows(0)("ProductLineName"))
        Assert.Equal("F-1", byDate.Rows(0)("FabricCode"))
        Dim row = byCustomer.Rows.Cast(Of DataRow).Single()
        Assert.Equal(200D, CDec(row("TOT")))
        ' Narrowing to C200 and PIN 2222 keeps only that customer's TOT of 200, but
        ' YTDUnit_Dollars stays 360, the item's year-to-date sales over every customer.
        Assert.Equal(360D, CDec(row("YTDUnit_Dollars")))
    End Sub

    <Fact>
    Public Sub OrdersWrittenBySalesmanListsThatSalesmansOrdersInTheDateRange()
        ' Only SO1 qualifies: SO2 is in March, SO3 belongs to C200 under PIN 2222, and SO4, though
        ' in range for C100, has 0 as its fifth value and is expected to be excluded.
        SqlServerFixture.Execute(Customers & "INSERT INTO SO_SalesOrderHistoryHeader VALUES ('SO1','C100','2024-02-05','PO-1',500,20), ('SO2','C100','2024-03-05','PO-2',500,0), ('SO3','C200','2024-02-05','PO-3',500,0), ('SO4','C100','2024-02-06','PO-4',0,0)")

        Dim table = New OrdersWrittenBySalesmanAndDateTableAdapter().GetDataByDateSalesman(#2/1/2024#, #2/29/2024#, "1111")

        Dim row = table.Rows.Cast(Of DataRow).Single()
        Assert.Equal("SO1", row("SalesOrderNo"))
        Assert.Equal("Customer 100", row("CustomerName"))
        Assert.Equal(#2/5/2024#, row("OrderDate"))
        Assert.Equal(20D, CDec(row("FreightAmt")))
    End Sub

    <Fact>
    Public Sub SalesAndCreditMemosSumsEachBuyingGroupCustomersInvoicesAndMemos()
        ' C300 is added with buying group BG0 while C200's CustomerType is empty, so C200 is
        ' expected to drop out; I6 in March is outside the range.
        SqlServerFixture.Execute(Customers & "INSERT INTO AR_Customer (ARDivisionNo, CustomerNo, CustomerType) VALUES ('01','C300','BG0');" &
            InvoiceHeaders & "('I1','01','C100','2024-02-01','S/O','IN',100,10,''), ('I2','01','C100','2024-02-02','A/R','CM',30,3,''), ('I3','01','C100','2024-02-03','S/O','CM',20,2,'')," &
            " ('I4','01','C200','2024-02-01','S/O','IN',70,0,''), ('I5','01','C300','2024-02-01','S/O','IN',50,0,''), ('I6','01','C100','2024-03-01','S/O','IN',900,0,'')")

        Dim table = New SalesAndCreditMemosByBuyingGroupTableAdapter().GetDataByDate(#2/1/2024#, #2/29/2024#)

        Assert.Equal({"C300", "C100"}, table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("CustomerNo"))))
        Dim row = table.Rows(1)
        ' C100's amounts split by ModuleCode and InvoiceType: the S/O invoice I1 gives 100 and
        ' freight 10, the A/R credit memo I2 gives 30 and 3, and the S/O credit memo I3 gives 20
        ' and 2.
        Assert.Equal({100D, 10D, 30D, 3D, 20D, 2D}, {"FurnitureDollars", "FurnitureFrt", "ARCMs", "ARFrt", "SOCMs", "SOFrt"}.Select(Function(c) CDec(row(c))))
    End Sub

    ' Invoice I1 of C100 carries furniture, a POLY surcharge line and a fuel line; I2 of C200 only furniture.
    Private Const SurchargedInvoices As String = Customers &
        InvoiceHeaders & "('I1','01','C100','2024-02-01','S/O','IN',1000,50,''), ('I2','01','C200','2024-02-02','S/O','IN',500,0,'');" &
        InvoiceDetails & "('I1','1','SKU1','Sofa',1,900,900), ('I1','2','POLY1','Surcharge',0,30,30), ('I1','3','/FUEL','Fuel',0,70,70), ('I2','1','SKU1','Sofa',1,500,500);"

    <Fact>
    Public Sub SalesAndSurchargesSummarySplitsEachCustomersInvoicesIntoFurnitureSurchargeAndFuel()
        SqlServerFixture.Execute(SurchargedInvoices)
        Dim adapter As New SalesAndSurchargesSummaryTableAdapter()

        Dim byDate = adapter.GetDataByDate(#2/1/2024#, #2/29/2024#)
        ' PIN 2222 maps to S2, whose only customer is C200.
        Dim bySalesman = adapter.GetDataByDateSalesman(#2/1/2024#, #2/29/2024#, "2222")

        Assert.Equal({"C100", "C200"}, byDate.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("CustomerNo"))))
        ' I1's InvoiceAmount is its 1000 non-taxable sales plus 50 freight, the POLY1 line gives
        ' Surcharge 30 and /FUEL gives Fuel 70, and FurnitureAmount is 1000 minus 30 minus 70 =
        ' 900.
        Assert.Equal({1050D, 50D, 30D, 70D, 900D}, {"InvoiceAmount", "Freight", "Surcharge", "Fuel", "FurnitureAmount"}.Select(Function(c) CDec(byDate.Rows(0)(c))))
        Assert.Equal("C200", bySalesman.Rows.Cast(Of DataRow).Single()("CustomerNo"))
        Assert.Equal(500D, CDec(bySalesman.Rows(0)("FurnitureAmount")))

        ' A second surcharge code and a second fuel line on I1 add to its amounts and leave its sales counted once.
        SqlServerFixture.Execute(InvoiceDetails & "('I1','4','RAW1','Surcharge',0,20,20), ('I1','5','/FUEL','Fuel',0,5,5)")
        Dim twice = adapter.GetDataByDate(#2/1/2024#, #2/29/2024#)
        ' Surcharge becomes 30 + 20 = 50 and Fuel 70 + 5 = 75, and FurnitureAmount falls to 1000
        ' minus 50 minus 75 = 875, so it follows the header amount less these lines, not the SKU1
        ' line, which is still 900.
        Assert.Equal({1050D, 50D, 50D, 75D, 875D}, {"InvoiceAmount", "Freight", "Surcharge", "Fuel", "FurnitureAmount"}.Select(Function(c) CDec(twice.Rows(0)(c))))
    End Sub

    <Fact>
    Public Sub SalesAndSurchargesListsFurnitureLinesByCustomerOrByState()
        SqlServerFixture.Execute(SurchargedInvoices)
        Dim adapter As New SalesAndSurchargesTableAdapter()

        Dim byCustomer = adapter.GetDataByDate(#2/1/2024#, #2/29/2024#)
        Dim byState = adapter.GetDataByDateOrderByState(#2/1/2024#, #2/29/2024#)

        ' Only the SKU1 lines appear as rows; I1's surcharge and fuel lines show up instead in its
        ' Surcharge and Fuel columns.
        Assert.Equal({"I1", "I2"}, byCustomer.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("InvoiceNo"))))
        Assert.Equal({"SKU1", "SKU1"}, byCustomer.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("ItemCode"))))
        Assert.Equal(30D, CDec(byCustomer.Rows(0)("Surcharge")))
        Assert.Equal(70D, CDec(byCustomer.Rows(0)("Fuel")))
        ' Ordered by state, C200 in CA comes before C100 in NY.
        Assert.Equal({"CA", "NY"}, byState.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("State"))))
    End Sub

    <Fact>
    Public Sub SalesBySKUListsOneCustomersItemsForItsSalesman()
        ' C100's invoice lists SKU2 first by DetailSeqNo, yet SKU1 is expected first, and the CS1
        ' service line, which has no CI_Item row, is expected not to appear; I2 belongs to C200
        ' and is left out.
        SqlServerFixture.Execute(Customers & Items & "('SKU1','0001','G1','FAB','U1',10,20), ('SKU2','0002','G2','FAB','U1',10,20);" &
            InvoiceHeaders & "('I1','01','C100','2024-02-01','S/O','IN',100,0,''), ('I2','01','C200','2024-02-01','S/O','IN',100,0,'');" &
            InvoiceDetails & "('I1','1','SKU2','Recliner',1,60,60), ('I1','2','SKU1','Sofa',2,20,40), ('I1','3','CS1','Service',1,5,5), ('I2','1','SKU1','Sofa',1,100,100)")

        Dim table = New SalesBySKUSingleCustomerSalesmanTableAdapter().GetDataByDateCustomerSalesman(#2/1/2024#, #2/29/2024#, "1111", "C100")

        Assert.Equal({"SKU1", "SKU2"}, table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("ItemCode"))))
        Assert.Equal({"G1", "G2"}, table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("UDF_Group"))))
        Assert.Equal(2D, CDec(table.Rows(0)("QuantityShipped")))
    End Sub

    <Fact>
    Public Sub SalesCommissionRunsTheStoredProcedureForTheDateRange()
        ' Only I1 and I2 fall in February, giving CommPaid 12.5 + 7.5 = 20; S2's March row is
        ' outside the range.
        SqlServerFixture.Execute("INSERT INTO SalesCommissionData (SalespersonNo, InvoiceNo, DetailSeqNo, InvoiceDate, CommPct, CommPaid) VALUES" &
            " ('S1','I1','1','2024-02-01',0.05,12.5), ('S1','I2','1','2024-02-20',0.05,7.5), ('S2','I3','1','2024-03-01',0.05,99)")

        Dim table = New SalesCommissionTableAdapter().GetDataByDate(#2/1/2024#, #2/29/2024#)

        Assert.Equal({"I1", "I2"}, table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("InvoiceNo"))))
        ' The procedure's result has 23 columns, far more than the six inserted, so any change to
        ' its column list fails here.
        Assert.Equal(23, table.Columns.Count)
        Assert.Equal(20D, table.Rows.Cast(Of DataRow).Sum(Function(r) CDec(r("CommPaid"))))
    End Sub

    <Fact>
    Public Sub ShipmentsByProductLineSumsEachLineWithTheRangesSurchargeFreightAndFuel()
        ' No customer rows are inserted, so these rows must come back without matching AR_Customer
        ' rows; I2 in March is outside the range.
        SqlServerFixture.Execute(Items & "('SKU1','0001','G1','FAB','U1',10,20), ('SKU2','0002','G1','FAB','U1',10,20);" &
            InvoiceHeaders & "('I1','01','C100','2024-02-01','S/O','IN',380,50,''), ('I2','01','C100','2024-03-01','S/O','IN',1,1,'');" &
            InvoiceDetails & "('I1','1','SKU1','Sofa',2,100,200), ('I1','2','SKU2','Recliner',1,150,150), ('I1','3','POLY1','Surcharge',0,30,30), ('I1','4','/FUEL','Fuel',0,70,70), ('I2','1','SKU1','Sofa',1,1,1)")

        Dim table = New ShipmentsByProductLineTableAdapter().GetDataByDate(#2/1/2024#, #2/29/2024#)

        Assert.Equal({"Stationary", "Motion"}, table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("ProductLine"))))
        ' The Stationary row carries SKU1's 2 units and 200 extension together with I1's surcharge
        ' 30, header freight 50 and fuel 70.
        Assert.Equal({2D, 200D, 30D, 50D, 70D}, {"QtyShipped", "Ext", "Surcharge", "Freight", "Fuel"}.Select(Function(c) CDec(table.Rows(0)(c))))
        Assert.Equal(150D, CDec(table.Rows(1)("Ext")))
    End Sub

    <Fact>
    Public Sub UnitsByMonthSpreadsEachItemsShipmentsOverTheYearsMonths()
        ' For 2024, SKU1 ships 2 in January and 3 in March for a total of 5, I3's 100 units from
        ' 2023 are left out, SKU2's December 31 shipment still counts in month 12, and the /CHARGE
        ' line gets no row.
        SqlServerFixture.Execute(InvoiceHeaders & "('I1','01','C100','2024-01-15','S/O','IN',1,0,''), ('I2','01','C100','2024-03-15','S/O','IN',1,0,''), ('I3','01','C100','2023-01-15','S/O','IN',1,0,''), ('I4','01','C100','2024-12-31','S/O','IN',1,0,'');" &
            InvoiceDetails & "('I1','1','SKU1','',2,0,0), ('I2','1','SKU1','',3,0,0), ('I3','1','SKU1','',100,0,0), ('I4','1','SKU2','',1,0,0), ('I4','2','/CHARGE','',1,0,0)")

        Dim table = New UnitsByMonthTableAdapter().GetDataByYear(2024)

        Assert.Equal({"SKU1", "SKU2"}, table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("ItemCode"))))
        ' A month without shipments, such as February, is expected as 0 rather than null.
        Assert.Equal({2D, 0D, 3D, 5D}, {"Month1Qty", "Month2Qty", "Month3Qty", "TotalQty"}.Select(Function(c) CDec(table.Rows(0)(c))))
        Assert.Equal(1D, CDec(table.Rows(1)("Month12Qty")))
    End Sub
End Class
