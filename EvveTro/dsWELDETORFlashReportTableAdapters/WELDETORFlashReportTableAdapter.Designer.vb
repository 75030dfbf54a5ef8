Option Strict Off
Option Explicit On

Namespace dsWELDETORFlashReportTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class WELDETORFlashReportTableAdapter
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
            Set(ByVal value As Integer)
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
            tableMapping.DataSetTable = "WELDETORFlashReportDataTable"
            tableMapping.ColumnMappings.Add("SKU", "SKU")
            tableMapping.ColumnMappings.Add("ItemCodeDesc", "ItemCodeDesc")
            tableMapping.ColumnMappings.Add("QOH", "QOH")
            tableMapping.ColumnMappings.Add("OSO", "OSO")
            tableMapping.ColumnMappings.Add("VCOO", "VCOO")
            tableMapping.ColumnMappings.Add("KITH20", "KITH20")
            tableMapping.ColumnMappings.Add("KITQIP", "KITQIP")
            tableMapping.ColumnMappings.Add("KITPO", "KITPO")
            tableMapping.ColumnMappings.Add("KITQOH", "KITQOH")
            tableMapping.ColumnMappings.Add("VCQS", "VCQS")
            tableMapping.ColumnMappings.Add("QtyRequiredForWO", "QtyRequiredForWO")
            tableMapping.ColumnMappings.Add("UDF_Fabriccodes", "UDF_Fabriccodes")
            tableMapping.ColumnMappings.Add("UDF_Group", "UDF_Group")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("ConnectionString").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     " & vbCrLf &
                "WELDETOR_SKU.SKU, " & vbCrLf &
                "CI_Item.ItemCodeDesc, " & vbCrLf &
                "WELDETOR_FG.QOH, " & vbCrLf &
                "WELDETOR_FG.OSO, " & vbCrLf &
                "WELDETOR_FG.VCOO, " & vbCrLf &
                "WELDETOR_RM.KITH20, " & vbCrLf &
                "WELDETOR_RM.KITQIP, " & vbCrLf &
                "WELDETOR_RM.KITPO, " & vbCrLf &
                "WELDETOR_RM.KITQOH, " & vbCrLf &
                "WELDETOR_FG.VCQS, " & vbCrLf &
                "KitsWIP.QtyRequiredForWO, " & vbCrLf &
                "CI_Item.UDF_Fabriccodes, " & vbCrLf &
                "CI_Item.UDF_Group" & vbCrLf &
                "FROM    " & vbCrLf &
                "WELDETOR_SKU INNER JOIN" & vbCrLf &
                "(/*WELDETOR_RM */" & vbCrLf &
                "SELECT     " & vbCrLf &
                "WELDETOR_SKU.SKU, " & vbCrLf &
                "ISNULL(KitsOH008.QuantityOnHand, 0) AS KITH20, " & vbCrLf &
                "ISNULL(KitsWIP.QtyRequiredForWO, 0) AS KITQIP, " & vbCrLf &
                "ISNULL(KitsOPO.QuantityOnPurchaseOrder, 0) AS KITPO, " & vbCrLf &
                "ISNULL(KitsOH.QuantityOnHand, 0) AS KITQOH" & vbCrLf &
                "FROM" & vbCrLf &
                "WELDETOR_SKU LEFT OUTER JOIN " & vbCrLf &
                "(SELECT BillNo, SUM(QuantityOnHand) AS QuantityOnHand FROM (/* KitsOH */" & vbCrLf &
                vbTab & "SELECT " & vbCrLf &
                vbTab & "CI_Item.ItemCode," & vbCrLf &
                vbTab & "CI_Item.ItemCodeDesc, " & vbCrLf &
                vbTab & "CI_Item.ProductLine," & vbCrLf &
                vbTab & "BM_BillDetail.BillNo, " & vbCrLf &
                vbTab & "CI_Item.StandardUnitCost," & vbCrLf &
                vbTab & "SUM(IM_Itemwarehouse.QuantityOnHand) AS QuantityOnHand" & vbCrLf &
                vbTab & "FROM   " & vbCrLf &
                vbTab & "CI_Item LEFT JOIN BM_BillDetail ON CI_Item.ItemCode=BM_BillDetail.ComponentItemCode" & vbCrLf &
                vbTab & "LEFT JOIN IM_ItemWarehouse ON CI_Item.ItemCode=IM_ItemWarehouse.ItemCode" & vbCrLf &
                vbTab & "WHERE     " & vbCrLf &
                vbTab & "CI_Item.ProductLine = '0124' " & vbCrLf &
                vbTab & "AND BM_BillDetail.Revision = '000'" & vbCrLf &
                vbTab & "AND IM_ItemWarehouse.WarehouseCode IN ('009','101','102','103','104','105','201','202','203','204')" & vbCrLf &
                vbTab & "GROUP BY " & vbCrLf &
                vbTab & "CI_Item.ItemCode," & vbCrLf &
                vbTab & "CI_Item.ItemCodeDesc, " & vbCrLf &
                vbTab & "CI_Item.ProductLine," & vbCrLf &
                vbTab & "BM_BillDetail.BillNo, " & vbCrLf &
                vbTab & "CI_Item.StandardUnitCost" & vbCrLf &
                ") KitsOHByComponent GROUP BY BillNo) KitsOH ON WELDETOR_SKU.SKU=KitsOH.BillNo" & vbCrLf &
                "LEFT JOIN" & vbCrLf &
                "(SELECT BillNo, SUM(QuantityOnPurchaseOrder) AS QuantityOnPurchaseOrder FROM (/* KitsOPO */" & vbCrLf &
                vbTab & "SELECT     " & vbCrLf &
                vbTab & "BOMKitCost.BillNo, " & vbCrLf &
                vbTab & "BOMKitCost.ItemCode, " & vbCrLf &
                vbTab & "IM_ItemWarehouse.QuantityOnPurchaseOrder, " & vbCrLf &
                vbTab & "IM_ItemWarehouse.WarehouseCode" & vbCrLf &
                vbTab & "FROM         " & vbCrLf &
                vbTab & "IM_ItemWarehouse LEFT JOIN" & vbCrLf &
                vbTab & "(/* BOM-KitCostPrepDuplicates */" & vbCrLf &
                vbTab & "SELECT     " & vbCrLf &
                vbTab & "CI_Item.ItemCode, " & vbCrLf &
                vbTab & "CI_ITem.ItemCodeDesc, " & vbCrLf &
                vbTab & "CI_Item.ProductLine, " & vbCrLf &
                vbTab & "BM_BillDetail.BillNo, " & vbCrLf &
                vbTab & "BM_BillDetail.Revision, " & vbCrLf &
                vbTab & "CI_Item.StandardUnitCost" & vbCrLf &
                vbTab & "FROM CI_Item LEFT OUTER JOIN BM_BillDetail ON CI_Item.ItemCode = BM_BillDetail.ComponentItemCode" & vbCrLf &
                vbTab & "WHERE CI_Item.ProductLine = '0124' AND BM_BillDetail.Revision = '000'" & vbCrLf &
                vbTab & ") BOMKitCost ON IM_ItemWarehouse.ItemCode = BOMKitCost.ItemCode" & vbCrLf &
                vbTab & "WHERE     " & vbCrLf &
                vbTab & "IM_ItemWarehouse.WarehouseCode = '008'" & vbCrLf &
                ") KitsOPOByComponent GROUP BY BillNo) KitsOPO ON WELDETOR_SKU.SKU=KitsOPO.BillNo" & vbCrLf &
                "LEFT JOIN" & vbCrLf &
                "(SELECT BillNo, SUM(QtyRequiredForWO) AS QtyRequiredForWO FROM (/* KitsWIP */" & vbCrLf &
                vbTab & "SELECT    " & vbCrLf &
                vbTab & "BOMKitCost.BillNo, " & vbCrLf &
                vbTab & "BOMKitCost.ItemCode, " & vbCrLf &
                vbTab & "SUM(IM_ItemWarehouse.QuantityRequiredForWO) AS QtyRequiredForWO" & vbCrLf &
                vbTab & "FROM         " & vbCrLf &
                vbTab & "IM_ItemWarehouse LEFT JOIN" & vbCrLf &
                vbTab & "(/* BOM-KitCostPrepDuplicates */" & vbCrLf &
                vbTab & "SELECT     " & vbCrLf &
                vbTab & "CI_Item.ItemCode, " & vbCrLf &
                vbTab & "CI_ITem.ItemCodeDesc, " & vbCrLf &
                vbTab & "CI_Item.ProductLine, " & vbCrLf &
                vbTab & "BM_BillDetail.BillNo, " & vbCrLf &
                vbTab & "BM_BillDetail.Revision, " & vbCrLf &
                vbTab & "CI_Item.StandardUnitCost" & vbCrLf &
                vbTab & "FROM CI_Item LEFT OUTER JOIN BM_BillDetail ON CI_Item.ItemCode = BM_BillDetail.ComponentItemCode" & vbCrLf &
                vbTab & "WHERE CI_Item.ProductLine = '0124' AND BM_BillDetail.Revision = '000'" & vbCrLf &
                vbTab & ") BOMKitCost ON IM_ItemWarehouse.ItemCode = BOMKitCost.ItemCode" & vbCrLf &
                vbTab & "WHERE     " & vbCrLf &
                vbTab & "IM_ItemWarehouse.WarehouseCode IN ('009','101','102','103','104','105','201','202','203','204')" & vbCrLf &
                vbTab & "GROUP BY BOMKitCost.BillNo, BOMKitCost.ItemCode" & vbCrLf &
                ") KitsWIPByComponent GROUP BY BillNo) KitsWIP ON WELDETOR_SKU.SKU=KitsWIP.BillNo" & vbCrLf &
                "LEFT JOIN" & vbCrLf &
                "(SELECT BillNo, SUM(QuantityOnHand) AS QuantityOnHand FROM (/* KitsOH-008 */" & vbCrLf &
                vbTab & "SELECT     " & vbCrLf &
                vbTab & "BOMKitCost.BillNo, " & vbCrLf &
                vbTab & "BOMKitCost.ItemCode, " & vbCrLf &
                vbTab & "IM_ItemWarehouse.QuantityOnHand, " & vbCrLf &
                vbTab & "IM_ItemWarehouse.WarehouseCode" & vbCrLf &
                vbTab & "FROM         " & vbCrLf &
                vbTab & "IM_ItemWarehouse LEFT JOIN" & vbCrLf &
                vbTab & "(/* BOM-KitCostPrepDuplicates */" & vbCrLf &
                vbTab & "SELECT     " & vbCrLf &
                vbTab & "CI_Item.ItemCode, " & vbCrLf &
                vbTab & "CI_ITem.ItemCodeDesc, " & vbCrLf &
                vbTab & "CI_Item.ProductLine, " & vbCrLf &
                vbTab & "BM_BillDetail.BillNo, " & vbCrLf &
                vbTab & "BM_BillDetail.Revision, " & vbCrLf &
                vbTab & "CI_Item.StandardUnitCost" & vbCrLf &
                vbTab & "FROM CI_Item LEFT OUTER JOIN BM_BillDetail ON CI_Item.ItemCode = BM_BillDetail.ComponentItemCode" & vbCrLf &
                vbTab & "WHERE CI_Item.ProductLine = '0124' AND BM_BillDetail.Revision = '000'" & vbCrLf &
                vbTab & ") BOMKitCost ON IM_ItemWarehouse.ItemCode = BOMKitCost.ItemCode" & vbCrLf &
                vbTab & "WHERE     " & vbCrLf &
                vbTab & "IM_ItemWarehouse.WarehouseCode = '008'" & vbCrLf &
                ") KitsOH008ByComponent GROUP BY BillNo) KitsOH008 ON WELDETOR_SKU.SKU=KitsOH008.BillNo" & vbCrLf &
                ") WELDETOR_RM ON WELDETOR_SKU.SKU=WELDETOR_RM.SKU" & vbCrLf &
                "INNER JOIN" & vbCrLf &
                "(/* WELDETOR_FG */" & vbCrLf &
                "SELECT     " & vbCrLf &
                "WELDETOR_SKU.SKU, " & vbCrLf &
                "ISNULL(IM_ItemWarehouse.QuantityOnHand, 0) AS QOH, " & vbCrLf &
                "ISNULL(IM_ItemWarehouse.QuantityOnSalesOrder, 0) AS OSO, " & vbCrLf &
                "ISNULL(OpenOrdersCustSKURTG.QtyOrdered, 0) AS VCOO, " & vbCrLf &
                "T30WELDETOR.SOQtyShipped AS VCQS" & vbCrLf &
                "FROM" & vbCrLf &
                "WELDETOR_SKU LEFT OUTER JOIN " & vbCrLf &
                "(/* T30-WELDETOR */" & vbCrLf &
                vbTab & "SELECT     " & vbCrLf &
                vbTab & "AR_InvoiceHistoryDetail.ItemCode, " & vbCrLf &
                vbTab & "SUM(AR_InvoiceHistoryDetail.QuantityShipped) SOQtyShipped" & vbCrLf &
                vbTab & "FROM         " & vbCrLf &
                vbTab & "AR_InvoiceHistoryDetail LEFT JOIN AR_InvoiceHistoryHeader ON AR_InvoiceHistoryDetail.InvoiceNo=AR_InvoiceHistoryHeader.InvoiceNo" & vbCrLf &
                vbTab & "WHERE     " & vbCrLf &
                vbTab & "AR_InvoiceHistoryHeader.ModuleCode = 'S/O' " & vbCrLf &
                vbTab & "AND AR_InvoiceHistoryHeader.InvoiceType = 'IN' " & vbCrLf &
                vbTab & "AND AR_InvoiceHistoryHeader.NonTaxableSalesAmt > 0 " & vbCrLf &
                vbTab & "AND AR_InvoiceHistoryHeader.InvoiceDate BETWEEN DATEADD(dd, - 31, @AsOfDate) AND @AsOfDate" & vbCrLf &
                vbTab & "AND ((CustomerNo = 'WELDETOR50') OR (CustomerNo = 'WELDETOR51') OR (CustomerNo = 'WELDETOR52'))" & vbCrLf &
                vbTab & "GROUP BY AR_InvoiceHistoryDetail.ItemCode" & vbCrLf &
                ") T30WELDETOR ON WELDETOR_SKU.SKU=T30WELDETOR.ItemCode" & vbCrLf &
                "LEFT JOIN" & vbCrLf &
                "(/* OpenOrdersCustSKURTG */" & vbCrLf &
                vbTab & "SELECT       " & vbCrLf &
                vbTab & "SO_SalesOrderDetail.ItemCode, " & vbCrLf &
                vbTab & "SUM(SO_SalesOrderDetail.QuantityOrdered) AS QtyOrdered" & vbCrLf &
                vbTab & "FROM            " & vbCrLf &
                vbTab & "SO_SalesOrderDetail LEFT OUTER JOIN SO_SalesOrderHeader ON SO_SalesOrderDetail.SalesOrderNo = SO_SalesOrderHeader.SalesOrderNo " & vbCrLf &
                vbTab & "WHERE        " & vbCrLf &
                vbTab & "SO_SalesOrderDetail.QuantityOrdered > 0 " & vbCrLf &
                vbTab & "AND NOT SO_SalesOrderDetail.ItemCode LIKE 'CS%'" & vbCrLf &
                vbTab & "AND (SO_SalesOrderHeader.CustomerNo='WELDETOR50' OR SO_SalesOrderHeader.CustomerNo='WELDETOR51' OR SO_SalesOrderHeader.CustomerNo='WELDETOR52')" & vbCrLf &
                vbTab & "GROUP BY SO_SalesOrderDetail.ItemCode" & vbCrLf &
                ") OpenOrdersCustSKURTG ON WELDETOR_SKU.SKU=OpenOrdersCustSKURTG.ItemCOde" & vbCrLf &
                "LEFT JOIN IM_ItemWarehouse ON WELDETOR_SKU.SKU=IM_ItemWarehouse.ItemCode" & vbCrLf &
                "WHERE IM_ItemWarehouse.WarehouseCode='301'" & vbCrLf &
                ") WELDETOR_FG ON WELDETOR_SKU.SKU=WELDETOR_FG.SKU" & vbCrLf &
                "INNER JOIN CI_Item ON WELDETOR_SKU.SKU=CI_Item.ItemCode" & vbCrLf &
                "LEFT OUTER JOIN" & vbCrLf &
                "(SELECT BillNo, SUM(QtyRequiredForWO) AS QtyRequiredForWO FROM (/* KitsWIP */" & vbCrLf &
                vbTab & "SELECT    " & vbCrLf &
                vbTab & "BOMKitCost.BillNo, " & vbCrLf &
                vbTab & "BOMKitCost.ItemCode, " & vbCrLf &
                vbTab & "SUM(IM_ItemWarehouse.QuantityRequiredForWO) AS QtyRequiredForWO" & vbCrLf &
                vbTab & "FROM         " & vbCrLf &
                vbTab & "IM_ItemWarehouse LEFT JOIN" & vbCrLf &
                vbTab & "(/* BOM-KitCostPrepDuplicates */" & vbCrLf &
                vbTab & "SELECT     " & vbCrLf &
                vbTab & "CI_Item.ItemCode, " & vbCrLf &
                vbTab & "CI_ITem.ItemCodeDesc, " & vbCrLf &
                vbTab & "CI_Item.ProductLine, " & vbCrLf &
                vbTab & "BM_BillDetail.BillNo, " & vbCrLf &
                vbTab & "BM_BillDetail.Revision, " & vbCrLf &
                vbTab & "CI_Item.StandardUnitCost" & vbCrLf &
                vbTab & "FROM CI_Item LEFT OUTER JOIN BM_BillDetail ON CI_Item.ItemCode = BM_BillDetail.ComponentItemCode" & vbCrLf &
                vbTab & "WHERE CI_Item.ProductLine = '0124' AND BM_BillDetail.Revision = '000'" & vbCrLf &
                vbTab & ") BOMKitCost ON IM_ItemWarehouse.ItemCode = BOMKitCost.ItemCode" & vbCrLf &
                vbTab & "WHERE     " & vbCrLf &
                vbTab & "IM_ItemWarehouse.WarehouseCode IN ('009','101','102','103','104','105','201','202','203','204')" & vbCrLf &
                vbTab & "GROUP BY BOMKitCost.BillNo, BOMKitCost.ItemCode" & vbCrLf &
                ") KitsWIPByComponent GROUP BY BillNo) KitsWIP ON WELDETOR_RM.SKU = KitsWIP.BillNo" & vbCrLf &
                "ORDER BY " & vbCrLf &
                "CI_Item.UDF_Group, " & vbCrLf &
                "CI_Item.UDF_Fabriccodes, " & vbCrLf &
                "WELDETOR_SKU.SKU"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AsOfDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "",Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByAsOfDate(ByVal dataTable As dsWELDETORFlashReport.WELDETORFlashReportDataTableDataTable, ByVal AsOfDate As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (AsOfDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AsOfDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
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
        Public Overloads Overridable Function GetDataByAsOfDate(ByVal AsOfDate As Global.System.Nullable(Of Date)) As dsWELDETORFlashReport.WELDETORFlashReportDataTableDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (AsOfDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AsOfDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As dsWELDETORFlashReport.WELDETORFlashReportDataTableDataTable = New dsWELDETORFlashReport.WELDETORFlashReportDataTableDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
