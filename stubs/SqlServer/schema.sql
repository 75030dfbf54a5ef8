-- Stand-in schema, not the company's database: every table and column that the program's report SQL names,
-- with SQL Server-like declared types. The SQL Server stand-in runs it once, when it makes a new database file.

CREATE TABLE AP_Vendor (VendorNo VARCHAR(7), VendorName VARCHAR(30), City VARCHAR(20), State VARCHAR(2));
CREATE TABLE AP_InvoiceHistoryHeader (VendorNo VARCHAR(7), InvoiceDate DATETIME, ModuleCode VARCHAR(3), NonTaxableAmt DECIMAL(16,2));

CREATE TABLE AR_Customer (ARDivisionNo VARCHAR(2), CustomerNo VARCHAR(20), CustomerName VARCHAR(30), AddressLine1 VARCHAR(30),
    City VARCHAR(20), State VARCHAR(2), ZipCode VARCHAR(10), TelephoneNo VARCHAR(17), EmailAddress VARCHAR(250),
    SalesPersonNo VARCHAR(4), TermsCode VARCHAR(2), PriceLevel VARCHAR(1), CustomerType VARCHAR(4));
CREATE TABLE AR_InvoiceHistoryHeader (InvoiceNo VARCHAR(7), ARDivisionNo VARCHAR(2), CustomerNo VARCHAR(20), InvoiceDate DATETIME,
    ModuleCode VARCHAR(3), InvoiceType VARCHAR(2), NonTaxableSalesAmt DECIMAL(16,2), FreightAmt DECIMAL(16,2), SalesOrderNo VARCHAR(7));
CREATE TABLE AR_InvoiceHistoryDetail (InvoiceNo VARCHAR(7), DetailSeqNo VARCHAR(14), ItemCode VARCHAR(30), ItemCodeDesc VARCHAR(30),
    ItemType VARCHAR(1), ProductLine VARCHAR(4), QuantityOrdered DECIMAL(16,6), QuantityShipped DECIMAL(16,6),
    UnitPrice DECIMAL(16,6), ExtensionAmt DECIMAL(16,2));
CREATE TABLE AR_CashReceiptsHistory (DepositDate DATETIME, DiscountAmountApplied DECIMAL(16,2));

CREATE TABLE BM_BillDetail (BillNo VARCHAR(30), Revision VARCHAR(3), ComponentItemCode VARCHAR(30), QuantityPerBill DECIMAL(16,6));
CREATE TABLE CI_Item (ItemCode VARCHAR(30), ItemCodeDesc VARCHAR(30), ProductLine VARCHAR(4), ProcurementType VARCHAR(1),
    StandardUnitCost DECIMAL(16,6), StandardUnitPrice DECIMAL(16,6), UDF_Prodid VARCHAR(30), UDF_Fabriccodes VARCHAR(30),
    UDF_Fabric_Codes VARCHAR(30), UDF_Group VARCHAR(30), UDF_Unit VARCHAR(30));

CREATE TABLE GL_Account (AccountKey VARCHAR(9), Account VARCHAR(12));
CREATE TABLE GL_DetailPosting (AccountKey VARCHAR(9), PostingDate DATETIME, DebitAmount DECIMAL(16,2), CreditAmount DECIMAL(16,2));

CREATE TABLE IM_ItemWarehouse (ItemCode VARCHAR(30), WarehouseCode VARCHAR(3), QuantityOnHand DECIMAL(16,6),
    QuantityOnPurchaseOrder DECIMAL(16,6), QuantityOnSalesOrder DECIMAL(16,6), QuantityRequiredForWO DECIMAL(16,6));
CREATE TABLE IM_ItemTransactionHistory (ItemCode VARCHAR(30), WarehouseCode VARCHAR(3), TransactionCode VARCHAR(2),
    TransactionDate DATETIME, ReferenceDate DATETIME, TransactionQty DECIMAL(16,6), UnitCost DECIMAL(16,6));
CREATE TABLE IM_PriceCode (ItemCode VARCHAR(30), CustomerPriceLevel VARCHAR(1), CustomerNo VARCHAR(20), DiscountMarkup1 DECIMAL(16,6));

CREATE TABLE PO_PurchaseOrderHeader (PurchaseOrderNo VARCHAR(7), LastReceiptDate DATETIME);
CREATE TABLE PO_LandedCostHistory (PurchaseOrderNo VARCHAR(7), LandedCostType VARCHAR(5), LandedCostAmt DECIMAL(16,2));
CREATE TABLE PR_23PerptHistoryDetail (LaborDistributionCode VARCHAR(10), DeptCode VARCHAR(3), EarningCode VARCHAR(2),
    CheckDate DATETIME, Amount DECIMAL(16,2), HoursReceiptAmtWages DECIMAL(16,2));

CREATE TABLE SO_SalesOrderHeader (SalesOrderNo VARCHAR(7), CustomerNo VARCHAR(20), OrderDate DATETIME, NonTaxableAmt DECIMAL(16,2));
CREATE TABLE SO_SalesOrderDetail (SalesOrderNo VARCHAR(7), ItemCode VARCHAR(30), PromiseDate DATETIME,
    QuantityOrdered DECIMAL(16,6), QuantityShipped DECIMAL(16,6), ExtensionAmt DECIMAL(16,2));
CREATE TABLE SO_SalesOrderHistoryHeader (SalesOrderNo VARCHAR(7), CustomerNo VARCHAR(20), OrderDate DATETIME, CustomerPONo VARCHAR(15),
    NonTaxableAmt DECIMAL(16,2), FreightAmt DECIMAL(16,2));

CREATE TABLE TC3_TimeCardMasteFile (DateWorked DATETIME, HoursWorked DECIMAL(16,2));
CREATE TABLE WO1_WorkOrderMaster (WorkOrder VARCHAR(7), ItemBillNumber VARCHAR(30), ItemBillDescription VARCHAR(30), BillRevision VARCHAR(3),
    RoutingNumber VARCHAR(30), Status VARCHAR(1), DefaultComponentWhse VARCHAR(3), UserDefinedField1 VARCHAR(30),
    UserDefinedField2 VARCHAR(30), UserDefinedField3 VARCHAR(30), UserDefinedField4 VARCHAR(30), QtyOrdered DECIMAL(16,6),
    QtyPlanned DECIMAL(16,6), QtyComplete DECIMAL(16,6), StdMaterialCost DECIMAL(16,2), ActualMaterialCost DECIMAL(16,2),
    ActualVariableOvhdCost DECIMAL(16,2), ActualFixedOverheadCost DECIMAL(16,2));
CREATE TABLE WO3_WorkOrderOperationDetail (WorkOrder VARCHAR(7), OperationCode VARCHAR(10), WorkCenter VARCHAR(10), ActualStartDate DATETIME,
    ActualRunTime DECIMAL(16,6), StdLaborCost DECIMAL(16,2), StdMaterialCost DECIMAL(16,2), StdLaborFixedOHCost DECIMAL(16,2),
    StdLaborVariableOHCost DECIMAL(16,2), ActualLaborCost DECIMAL(16,2), ActualMaterialCost DECIMAL(16,2),
    ActualLaborFixedOH DECIMAL(16,2), ActualLaborVariableOHCost DECIMAL(16,2));
CREATE TABLE WO_95_UDF_WOHeader (WorkOrder VARCHAR(7), Cutnum VARCHAR(10), Cut DATETIME, Fill DATETIME, Sewing DATETIME, Upholstery DATETIME);

CREATE TABLE DailyIOH (SystemDate DATETIME, Warehouse VARCHAR(3), SKU VARCHAR(30), SKUDescription VARCHAR(30), QtyOH DECIMAL(16,6), Price DECIMAL(16,6));
CREATE TABLE DailyRMOH (SystemDate DATETIME, Warehouse VARCHAR(3), SKU VARCHAR(30), SKUDescription VARCHAR(30), QtyOH DECIMAL(16,6), Price DECIMAL(16,6));
CREATE TABLE DeptByPlant (PlantNumber VARCHAR(1), DepartmentNumber VARCHAR(3));
CREATE TABLE DPM (DeptNumber VARCHAR(3), Description VARCHAR(30));
CREATE TABLE FabCodeXLS (FabricName VARCHAR(30), FabricCode VARCHAR(10));
CREATE TABLE LoadSheetMaster (SON VARCHAR(7), LoadDate DATETIME);
CREATE TABLE SalesmanXREF (SalesPersonCode VARCHAR(4), SalesmanPIN VARCHAR(6));
CREATE TABLE SLCByPlant (LaborCode VARCHAR(10), WorkCenter VARCHAR(10), GLDept VARCHAR(3), PlantNumber VARCHAR(1));
CREATE TABLE SQLDatesTable (Date DATETIME);
CREATE TABLE WCM (WorkCenter VARCHAR(10), Description VARCHAR(30));
CREATE TABLE WELDETOR_SKU (SKU VARCHAR(30));

-- The rows that the stand-in body of dbo.GetSalesCommissionData returns (dbo.GetSalesCommissionData.sql).
CREATE TABLE SalesCommissionData (SalespersonNo VARCHAR(4), CustomerNo VARCHAR(20), InvoiceDate DATETIME, InvoiceNo VARCHAR(7),
    DetailSeqNo VARCHAR(14), ProductLine VARCHAR(4), Code VARCHAR(10), Code2 VARCHAR(10), ItemCode VARCHAR(30), ItemCodeDesc VARCHAR(30),
    SOQtyShipped DECIMAL(16,6), SOExtChargeAmount DECIMAL(16,2), InvPrice DECIMAL(16,6), ListPrice DECIMAL(16,6), Volume DECIMAL(16,2),
    CostPerSeat DECIMAL(16,6), OrderDate DATETIME, CostPerSeat1 DECIMAL(16,6), LandedFrt DECIMAL(16,6), CASETYPE VARCHAR(10),
    CommPct DECIMAL(16,4), CommPaid DECIMAL(16,2), Discs DECIMAL(16,2));
