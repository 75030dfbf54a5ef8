-- Stand-in body of the stored procedure dbo.GetSalesCommissionData, which lives in the company's database and not in
-- this repository: the 23 columns that SalesCommissionTableAdapter maps, for invoices dated @SD to @ED.
SELECT SalespersonNo, CustomerNo, InvoiceDate, InvoiceNo, DetailSeqNo, ProductLine, Code, Code2, ItemCode, ItemCodeDesc,
    SOQtyShipped, SOExtChargeAmount, InvPrice, ListPrice, Volume, CostPerSeat, OrderDate, CostPerSeat1, LandedFrt, CASETYPE,
    CommPct, CommPaid, Discs
FROM SalesCommissionData
WHERE InvoiceDate BETWEEN @SD AND @ED
ORDER BY SalespersonNo, InvoiceNo, DetailSeqNo
