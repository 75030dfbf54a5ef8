Namespace dsKitDetailReportTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class KitDetailReportTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Property SelectCommandTimeout() As Integer
            Get
                Return Me.CommandCollection(0).CommandTimeout
            End Get
            Set
                If (Me.CommandCollection(0) Is Nothing) Then
                    Return
                End If
                For Each cmd As Global.System.Data.SqlClient.SqlCommand In Me.CommandCollection
                    cmd.CommandTimeout = value
                Next
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "KitDetailReportDataTable"
            tableMapping.ColumnMappings.Add("ItemCode", "ItemCode")
            tableMapping.ColumnMappings.Add("ItemCodeDesc", "ItemCodeDesc")
            tableMapping.ColumnMappings.Add("UDF_Prodid", "UDF_Prodid")
            tableMapping.ColumnMappings.Add("KitNum", "KitNum")
            tableMapping.ColumnMappings.Add("FGQOH", "FGQOH")
            tableMapping.ColumnMappings.Add("QtyOnSalesOrder", "QtyOnSalesOrder")
            tableMapping.ColumnMappings.Add("FGAvailQty", "FGAvailQty")
            tableMapping.ColumnMappings.Add("T30", "T30")
            tableMapping.ColumnMappings.Add("WK4", "WK4")
            tableMapping.ColumnMappings.Add("T60", "T60")
            tableMapping.ColumnMappings.Add("WK8", "WK8")
            tableMapping.ColumnMappings.Add("T90", "T90")
            tableMapping.ColumnMappings.Add("WK12", "WK12")
            tableMapping.ColumnMappings.Add("MAXQty", "MAXQty")
            tableMapping.ColumnMappings.Add("QuantityOnHand", "QuantityOnHand")
            tableMapping.ColumnMappings.Add("QOH008", "QOH008")
            tableMapping.ColumnMappings.Add("QuanittyOnPurchaseOrder", "QuanittyOnPurchaseOrder")
            tableMapping.ColumnMappings.Add("QtyRequiredForWO", "QtyRequiredForWO")
            tableMapping.ColumnMappings.Add("WeekNumber", "WeekNumber")
            tableMapping.ColumnMappings.Add("WarehouseCode", "WarehouseCode")
            tableMapping.ColumnMappings.Add("UDF_Fabriccodes", "UDF_Fabriccodes")
            tableMapping.ColumnMappings.Add("UDF_Group", "UDF_Group")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings("ConnectionString").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = vbCrLf & _
                "SELECT    " & vbCrLf & _
                "CI_Item.ItemCode, " & vbCrLf & _
                "CI_Item.ItemCodeDesc," & vbCrLf & _
                "CI_Item.UDF_Prodid," & vbCrLf & _
                "BOMKitCost.ItemCode AS KitNum, " & vbCrLf & _
                "ISNULL(IM_ItemWarehouse.QuantityOnHand,0) AS FGQOH, " & vbCrLf & _
                "ISNULL(OpenOrderbySKU.QtyOrdered, 0) AS QtyOnSalesOrder, " & vbCrLf & _
                "ISNULL(IM_ItemWarehouse.QuantityOnHand,0) - ISNULL(OpenOrderbySKU.QtyOrdered, 0) AS FGAvailQty," & vbCrLf & _
                "ISNULL(T30Ship.SOQtyShipped,0) AS T30, " & vbCrLf & _
                "ISNULL(T30Ship.SOQtyShipped,0) / 4 AS WK4, " & vbCrLf & _
                "ISNULL(T60Ship.SOQtyShipped,0) AS T60, " & vbCrLf & _
                "ISNULL(T60Ship.SOQtyShipped,0) / 8 AS WK8, " & vbCrLf & _
                "ISNULL(T90Ship.SOQtyShipped,0) AS T90, " & vbCrLf & _
                "ISNULL(T90Ship.SOQtyShipped,0) / 12 AS WK12, " & vbCrLf & _
                "ISNULL(CASE " & vbCrLf & _
                "WHEN ISNULL(T30Ship.SOQtyShipped / 4, 0) >= ISNULL(T60Ship.SOQtyShipped / 8, 0) AND ISNULL(T30Ship.SOQtyShipped / 4, 0) >= ISNULL(T90Ship.SOQtyShipped / 12, 0) THEN ISNULL(T30Ship.SOQtyShipped / 4, 0) " & vbCrLf & _
                "WHEN ISNULL(T60Ship.SOQtyShipped / 8, 0) >= ISNULL(T30Ship.SOQtyShipped / 4, 0) AND ISNULL(T60Ship.SOQtyShipped / 8, 0) >= ISNULL(T90Ship.SOQtyShipped / 12, 0) THEN ISNULL(T60Ship.SOQtyShipped / 8, 0) " & vbCrLf & _
                "WHEN ISNULL(T90Ship.SOQtyShipped / 12, 0) >= ISNULL(T30Ship.SOQtyShipped / 4, 0) AND ISNULL(T90Ship.SOQtyShipped / 12, 0) >= ISNULL(T60Ship.SOQtyShipped / 8, 0) THEN ISNULL(T90Ship.SOQtyShipped / 12, 0) " & vbCrLf & _
                "END,0) AS MAXQty, " & vbCrLf & _
                "ISNULL(KitsOH.QuantityOnHand,0) AS QuantityOnHand, " & vbCrLf & _
                "ISNULL(KitsOH008.QuantityOnHand,0) AS QOH008, " & vbCrLf & _
                "ISNULL(KitsOPO.QuantityOnPurchaseOrder,0) AS QuanittyOnPurchaseOrder, " & vbCrLf & _
                "ISNULL(KitsWIP.QtyRequiredForWO,0) AS QtyRequiredForWO, " & vbCrLf & _
                "{ FN WEEK(@AsOfDate) } AS WeekNumber, " & vbCrLf & _
                "IM_ItemWarehouse.WarehouseCode, " & vbCrLf & _
                "CI_Item.UDF_Fabriccodes, " & vbCrLf & _
                "CI_Item.UDF_Group" & vbCrLf & _
                "FROM         " & vbCrLf & _
                "(/* KitsWIP */" & vbCrLf & _
                vbTab & "SELECT    " & vbCrLf & _
                vbTab & "BOMKitCost.BillNo, " & vbCrLf & _
                vbTab & "BOMKitCost.ItemCode, " & vbCrLf & _
                vbTab & "SUM(IM_ItemWarehouse.QuantityRequiredForWO) AS QtyRequiredForWO" & vbCrLf & _
                vbTab & "FROM         " & vbCrLf & _
                vbTab & "IM_ItemWarehouse LEFT JOIN" & vbCrLf & _
                vbTab & "(/* BOM-KitCostPrepDuplicates */" & vbCrLf & _
                vbTab & "SELECT     " & vbCrLf & _
                vbTab & "CI_Item.ItemCode, " & vbCrLf & _
                vbTab & "CI_ITem.ItemCodeDesc, " & vbCrLf & _
                vbTab & "CI_Item.ProductLine, " & vbCrLf & _
                vbTab & "BM_BillDetail.BillNo, " & vbCrLf & _
                vbTab & "BM_BillDetail.Revision, " & vbCrLf & _
                vbTab & "CI_Item.StandardUnitCost" & vbCrLf & _
                vbTab & "FROM CI_Item LEFT OUTER JOIN BM_BillDetail ON CI_Item.ItemCode = BM_BillDetail.ComponentItemCode" & vbCrLf & _
                vbTab & "WHERE CI_Item.ProductLine = '0124' AND BM_BillDetail.Revision = '000'" & vbCrLf & _
                vbTab & ") BOMKitCost ON IM_ItemWarehouse.ItemCode = BOMKitCost.ItemCode" & vbCrLf & _
                vbTab & "WHERE     " & vbCrLf & _
                vbTab & "IM_ItemWarehouse.WarehouseCode IN ('009','101','102','103','104','105','201','202','203','204')" & vbCrLf & _
                vbTab & "GROUP BY BOMKitCost.BillNo, BOMKitCost.ItemCode" & vbCrLf & _
                ") KitsWIP " & vbCrLf & _
                "INNER JOIN" & vbCrLf & _
                "(/* BOM-KitCostPrepDuplicates */" & vbCrLf & _
                vbTab & "SELECT     " & vbCrLf & _
                vbTab & "CI_Item.ItemCode, " & vbCrLf & _
                vbTab & "CI_ITem.ItemCodeDesc, " & vbCrLf & _
                vbTab & "CI_Item.ProductLine, " & vbCrLf & _
                vbTab & "BM_BillDetail.BillNo, " & vbCrLf & _
                vbTab & "BM_BillDetail.Revision, " & vbCrLf & _
                vbTab & "CI_Item.StandardUnitCost" & vbCrLf & _
                vbTab & "FROM CI_Item LEFT OUTER JOIN BM_BillDetail ON CI_Item.ItemCode = BM_BillDetail.ComponentItemCode" & vbCrLf & _
                vbTab & "WHERE CI_Item.ProductLine = '0124' AND BM_BillDetail.Revision = '000'" & vbCrLf & _
                ") BOMKitCost ON KitsWIP.BillNo=BOMKitCost.BillNo AND KitsWIP.ItemCode=BOMKitCost.ItemCode" & vbCrLf & _
                "INNER JOIN CI_Item ON BOMKitCost.BillNo=CI_Item.ItemCode" & vbCrLf & _
                "LEFT JOIN IM_ItemWarehouse ON CI_Item.ItemCode=IM_ItemWarehouse.ItemCode" & vbCrLf & _
                "LEFT JOIN" & vbCrLf & _
                "(/* OpenOrdersBySku */" & vbCrLf & _
                vbTab & "SELECT       " & vbCrLf & _
                vbTab & "SO_SalesOrderDetail.ItemCode, " & vbCrLf & _
                vbTab & "SUM(SO_SalesOrderDetail.QuantityOrdered) AS QtyOrdered" & vbCrLf & _
                vbTab & "FROM            " & vbCrLf & _
                vbTab & "SO_SalesOrderDetail LEFT OUTER JOIN SO_SalesOrderHeader ON SO_SalesOrderDetail.SalesOrderNo = SO_SalesOrderHeader.SalesOrderNo " & vbCrLf & _
                vbTab & "LEFT OUTER JOIN CI_Item ON SO_SalesOrderDetail.ItemCode = CI_Item.ItemCode" & vbCrLf & _
                vbTab & "WHERE        " & vbCrLf & _
                vbTab & "(SO_SalesOrderDetail.QuantityOrdered <> SO_SalesOrderDetail.QuantityShipped) " & vbCrLf & _
                vbTab & "AND (CI_Item.ProductLine IN ('0001', '0002', '0003', '0004', '0005', '0125', '0126', '0127'))" & vbCrLf & _
                vbTab & "GROUP BY SO_SalesOrderDetail.ItemCode" & vbCrLf & _
                ") OpenOrderBySKU ON CI_Item.ItemCode=OpenOrderBySKU.ItemCode" & vbCrLf & _
                "LEFT JOIN " & vbCrLf & _
                "(/* T90Ship */" & vbCrLf & _
                vbTab & "SELECT     " & vbCrLf & _
                vbTab & "AR_InvoiceHistoryDetail.ItemCode, " & vbCrLf & _
                vbTab & "SUM(AR_InvoiceHistoryDetail.QuantityShipped) SOQtyShipped" & vbCrLf & _
                vbTab & "FROM         " & vbCrLf & _
                vbTab & "AR_InvoiceHistoryDetail LEFT JOIN AR_InvoiceHistoryHeader ON AR_InvoiceHistoryDetail.InvoiceNo=AR_InvoiceHistoryHeader.InvoiceNo" & vbCrLf & _
                vbTab & "WHERE     " & vbCrLf & _
                vbTab & "AR_InvoiceHistoryHeader.ModuleCode = 'S/O' " & vbCrLf & _
                vbTab & "AND AR_InvoiceHistoryHeader.InvoiceType = 'IN' " & vbCrLf & _
                vbTab & "AND AR_InvoiceHistoryHeader.NonTaxableSalesAmt > 0 " & vbCrLf & _
                vbTab & "AND AR_InvoiceHistoryHeader.InvoiceDate BETWEEN DATEADD(dd, - 91, @AsOfDate) AND @AsOfDate" & vbCrLf & _
                vbTab & "GROUP BY AR_InvoiceHistoryDetail.ItemCode" & vbCrLf & _
                ") T90Ship ON CI_Item.ItemCode=T90Ship.ItemCode" & vbCrLf & _
                "LEFT JOIN " & vbCrLf & _
                "(/* T60Ship */" & vbCrLf & _
                vbTab & "SELECT     " & vbCrLf & _
                vbTab & "AR_InvoiceHistoryDetail.ItemCode, " & vbCrLf & _
                vbTab & "SUM(AR_InvoiceHistoryDetail.QuantityShipped) SOQtyShipped" & vbCrLf & _
                vbTab & "FROM         " & vbCrLf & _
                vbTab & "AR_InvoiceHistoryDetail LEFT JOIN AR_InvoiceHistoryHeader ON AR_InvoiceHistoryDetail.InvoiceNo=AR_InvoiceHistoryHeader.InvoiceNo" & vbCrLf & _
                vbTab & "WHERE     " & vbCrLf & _
                vbTab & "AR_InvoiceHistoryHeader.ModuleCode = 'S/O' " & vbCrLf & _
                vbTab & "AND AR_InvoiceHistoryHeader.InvoiceType = 'IN' " & vbCrLf & _
                vbTab & "AND AR_InvoiceHistoryHeader.NonTaxableSalesAmt > 0 " & vbCrLf & _
                vbTab & "AND AR_InvoiceHistoryHeader.InvoiceDate BETWEEN DATEADD(dd, - 61, @AsOfDate) AND @AsOfDate" & vbCrLf & _
                vbTab & "GROUP BY AR_InvoiceHistoryDetail.ItemCode" & vbCrLf & _
                ") T60Ship ON CI_Item.ItemCode=T60Ship.ItemCode" & vbCrLf & _
                "LEFT JOIN " & vbCrLf & _
                "(/* T30Ship */" & vbCrLf & _
                vbTab & "SELECT     " & vbCrLf & _
                vbTab & "AR_InvoiceHistoryDetail.ItemCode, " & vbCrLf & _
                vbTab & "SUM(AR_InvoiceHistoryDetail.QuantityShipped) SOQtyShipped" & vbCrLf & _
                vbTab & "FROM         " & vbCrLf & _
                vbTab & "AR_InvoiceHistoryDetail LEFT JOIN AR_InvoiceHistoryHeader ON AR_InvoiceHistoryDetail.InvoiceNo=AR_InvoiceHistoryHeader.InvoiceNo" & vbCrLf & _
                vbTab & "WHERE     " & vbCrLf & _
                vbTab & "AR_InvoiceHistoryHeader.ModuleCode = 'S/O' " & vbCrLf & _
                vbTab & "AND AR_InvoiceHistoryHeader.InvoiceType = 'IN' " & vbCrLf & _
                vbTab & "AND AR_InvoiceHistoryHeader.NonTaxableSalesAmt > 0 " & vbCrLf & _
                vbTab & "AND AR_InvoiceHistoryHeader.InvoiceDate BETWEEN DATEADD(dd, - 31, @AsOfDate) AND @AsOfDate" & vbCrLf & _
                vbTab & "GROUP BY AR_InvoiceHistoryDetail.ItemCode" & vbCrLf & _
                ") T30Ship ON CI_Item.ItemCode=T30Ship.ItemCode" & vbCrLf & _
                "LEFT JOIN" & vbCrLf & _
                "(/* KitsOH-008 */" & vbCrLf & _
                vbTab & "SELECT     " & vbCrLf & _
                vbTab & "BOMKitCost.BillNo, " & vbCrLf & _
                vbTab & "BOMKitCost.ItemCode, " & vbCrLf & _
                vbTab & "IM_ItemWarehouse.QuantityOnHand, " & vbCrLf & _
                vbTab & "IM_ItemWarehouse.WarehouseCode" & vbCrLf & _
                vbTab & "FROM         " & vbCrLf & _
                vbTab & "IM_ItemWarehouse LEFT JOIN" & vbCrLf & _
                vbTab & "(/* BOM-KitCostPrepDuplicates */" & vbCrLf & _
                vbTab & "SELECT     " & vbCrLf & _
                vbTab & "CI_Item.ItemCode, " & vbCrLf & _
                vbTab & "CI_ITem.ItemCodeDesc, " & vbCrLf & _
                vbTab & "CI_Item.ProductLine, " & vbCrLf & _
                vbTab & "BM_BillDetail.BillNo, " & vbCrLf & _
                vbTab & "BM_BillDetail.Revision, " & vbCrLf & _
                vbTab & "CI_Item.StandardUnitCost" & vbCrLf & _
                vbTab & "FROM CI_Item LEFT OUTER JOIN BM_BillDetail ON CI_Item.ItemCode = BM_BillDetail.ComponentItemCode" & vbCrLf & _
                vbTab & "WHERE CI_Item.ProductLine = '0124' AND BM_BillDetail.Revision = '000'" & vbCrLf & _
                vbTab & ") BOMKitCost ON IM_ItemWarehouse.ItemCode = BOMKitCost.ItemCode" & vbCrLf & _
                vbTab & "WHERE     " & vbCrLf & _
                vbTab & "IM_ItemWarehouse.WarehouseCode = '008'" & vbCrLf & _
                ") KitsOH008 ON CI_Item.ItemCode=KitsOH008.BillNo AND BOMKitCost.ItemCode=KitsOH008.ItemCode" & vbCrLf & _
                "LEFT JOIN" & vbCrLf & _
                "(/* KitsOH */" & vbCrLf & _
                vbTab & "SELECT " & vbCrLf & _
                vbTab & "CI_Item.ItemCode," & vbCrLf & _
                vbTab & "CI_Item.ItemCodeDesc, " & vbCrLf & _
                vbTab & "CI_Item.ProductLine," & vbCrLf & _
                vbTab & "BM_BillDetail.BillNo, " & vbCrLf & _
                vbTab & "CI_Item.StandardUnitCost," & vbCrLf & _
                vbTab & "SUM(IM_Itemwarehouse.QuantityOnHand) AS QuantityOnHand" & vbCrLf & _
                vbTab & "FROM   " & vbCrLf & _
                vbTab & "CI_Item LEFT JOIN BM_BillDetail ON CI_Item.ItemCode=BM_BillDetail.ComponentItemCode" & vbCrLf & _
                vbTab & "LEFT JOIN IM_ItemWarehouse ON CI_Item.ItemCode=IM_ItemWarehouse.ItemCode" & vbCrLf & _
                vbTab & "WHERE     " & vbCrLf & _
                vbTab & "CI_Item.ProductLine = '0124' " & vbCrLf & _
                vbTab & "AND BM_BillDetail.Revision = '000'" & vbCrLf & _
                vbTab & "AND IM_ItemWarehouse.WarehouseCode IN ('009','101','102','103','104','105','201','202','203','204')" & vbCrLf & _
                vbTab & "GROUP BY " & vbCrLf & _
                vbTab & "CI_Item.ItemCode," & vbCrLf & _
                vbTab & "CI_Item.ItemCodeDesc, " & vbCrLf & _
                vbTab & "CI_Item.ProductLine," & vbCrLf & _
                vbTab & "BM_BillDetail.BillNo, " & vbCrLf & _
                vbTab & "CI_Item.StandardUnitCost" & vbCrLf & _
                ") KitsOH ON CI_Item.ItemCode=KitsOH.BillNo AND BOMKitCost.ItemCode=KitsOH.ItemCode" & vbCrLf & _
                "LEFT JOIN" & vbCrLf & _
                "(" & vbCrLf & _
                "/* KitsOPO */" & vbCrLf & _
                vbTab & "SELECT     " & vbCrLf & _
                vbTab & "BOMKitCost.BillNo, " & vbCrLf & _
                vbTab & "BOMKitCost.ItemCode, " & vbCrLf & _
                vbTab & "IM_ItemWarehouse.QuantityOnPurchaseOrder, " & vbCrLf & _
                vbTab & "IM_ItemWarehouse.WarehouseCode" & vbCrLf & _
                vbTab & "FROM         " & vbCrLf & _
                vbTab & "IM_ItemWarehouse LEFT JOIN" & vbCrLf & _
                vbTab & "(/* BOM-KitCostPrepDuplicates */" & vbCrLf & _
                vbTab & "SELECT     " & vbCrLf & _
                vbTab & "CI_Item.ItemCode, " & vbCrLf & _
                vbTab & "CI_ITem.ItemCodeDesc, " & vbCrLf & _
                vbTab & "CI_Item.ProductLine, " & vbCrLf & _
                vbTab & "BM_BillDetail.BillNo, " & vbCrLf & _
                vbTab & "BM_BillDetail.Revision, " & vbCrLf & _
                vbTab & "CI_Item.StandardUnitCost" & vbCrLf & _
                vbTab & "FROM CI_Item LEFT OUTER JOIN BM_BillDetail ON CI_Item.ItemCode = BM_BillDetail.ComponentItemCode" & vbCrLf & _
                vbTab & "WHERE CI_Item.ProductLine = '0124' AND BM_BillDetail.Revision = '000'" & vbCrLf & _
                vbTab & ") BOMKitCost ON IM_ItemWarehouse.ItemCode = BOMKitCost.ItemCode" & vbCrLf & _
                vbTab & "WHERE     " & vbCrLf & _
                vbTab & "IM_ItemWarehouse.WarehouseCode = '008'" & vbCrLf & _
                ") KitsOPO ON CI_Item.ItemCode=KitsOPO.BillNo AND BOMKitCost.ItemCode=KitsOPO.ItemCode" & vbCrLf & _
                "WHERE     " & vbCrLf & _
                "IM_ItemWarehouse.WarehouseCode = '301'" & vbCrLf & _
                "ORDER BY CI_Item.UDF_Group,CI_Item.UDF_Fabriccodes,CI_Item.ItemCode"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AsOfDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByAsOfDate(ByVal dataTable As dsKitDetailReport.KitDetailReportDataTableDataTable, ByVal AsOfDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AsOfDate,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetDataByAsOfDate(ByVal AsOfDate As Date) As dsKitDetailReport.KitDetailReportDataTableDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AsOfDate,Date)
            Dim dataTable As dsKitDetailReport.KitDetailReportDataTableDataTable = New dsKitDetailReport.KitDetailReportDataTableDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
