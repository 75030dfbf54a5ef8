Option Strict Off
Option Explicit On

Namespace dsHistoricalInventoryOnHandTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class HistoricalInventoryOnHandTableAdapter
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
            tableMapping.DataSetTable = "HistoricalInventoryOnHand"
            tableMapping.ColumnMappings.Add("Warehouse", "Warehouse")
            tableMapping.ColumnMappings.Add("SKU", "SKU")
            tableMapping.ColumnMappings.Add("SKUDescription", "SKUDescription")
            tableMapping.ColumnMappings.Add("QtyOH", "QtyOH")
            tableMapping.ColumnMappings.Add("Price", "Price")
            tableMapping.ColumnMappings.Add("SystemDate", "SystemDate")
            tableMapping.ColumnMappings.Add("ItemCost", "ItemCost")
            tableMapping.ColumnMappings.Add("OH", "OH")
            tableMapping.ColumnMappings.Add("DL", "DL")
            tableMapping.ColumnMappings.Add("TotalCost", "TotalCost")
            tableMapping.ColumnMappings.Add("StandardUnitCost", "StandardUnitCost")
            tableMapping.ColumnMappings.Add("ProductLine", "ProductLine")
            tableMapping.ColumnMappings.Add("UDF_Prodid", "UDF_Prodid")
            tableMapping.ColumnMappings.Add("ProductLine1", "ProductLine1")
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
            Me._commandCollection(0).CommandText = "SELECT     " & vbCrLf & _
                "DailyIOH.Warehouse, " & vbCrLf & _
                "DailyIOH.SKU, " & vbCrLf & _
                "DailyIOH.SKUDescription, " & vbCrLf & _
                "DailyIOH.QtyOH, " & vbCrLf & _
                "DailyIOH.Price, " & vbCrLf & _
                "DailyIOH.SystemDate, " & vbCrLf & _
                "BOMMAX.ItemCost, " & vbCrLf & _
                "BOMMAX.OH, " & vbCrLf & _
                "BOMMAX.DL, " & vbCrLf & _
                "BOMMAX.TotalCost, " & vbCrLf & _
                "CI_Item.StandardUnitCost, " & vbCrLf & _
                "CI_Item.ProductLine, " & vbCrLf & _
                "CI_Item.UDF_Prodid," & vbCrLf & _
                "CASE  " & vbCrLf & _
                "WHEN ISNULL(CI_Item.ProductLine,'')='0001' THEN 'Stationary'" & vbCrLf & _
                "WHEN ISNULL(CI_Item.ProductLine,'')='0002' THEN 'Motion'" & vbCrLf & _
                "WHEN ISNULL(CI_Item.ProductLine,'')='0003' THEN 'Occasional'" & vbCrLf & _
                "WHEN ISNULL(CI_Item.ProductLine,'')='0004' THEN 'Recliner'" & vbCrLf & _
                "WHEN ISNULL(CI_Item.ProductLine,'')='0005' THEN 'Tables'" & vbCrLf & _
                "WHEN ISNULL(CI_Item.ProductLine,'')='0125' THEN 'Rugs'" & vbCrLf & _
                "WHEN ISNULL(CI_Item.ProductLine,'')='0126' THEN 'Import Otts'" & vbCrLf & _
                "WHEN ISNULL(CI_Item.ProductLine,'')='0127' THEN 'Motion FG'" & vbCrLf & _
                "ELSE '???'" & vbCrLf & _
                "END AS ProductLine" & vbCrLf & _
                "FROM         " & vbCrLf & _
                "DailyIOH LEFT JOIN CI_Item ON DailyIOH.SKU=CI_Item.ItemCode" & vbCrLf & _
                "LEFT JOIN" & vbCrLf & _
                "(/* BOM-MAX */" & vbCrLf & _
                "SELECT BillNumber, Revision, ISNULL(ItemCost, 0) AS ItemCost, ISNULL(OH, 0) AS OH, ISNULL(DL, 0) AS DL,SUM(ISNULL(ItemCost, 0) + ISNULL(OH, 0) + ISNULL(DL, 0))  AS TotalCost" & vbCrLf & _
                "FROM        " & vbCrLf & _
                "(" & vbCrLf & _
                "/* BOM-MAx-NewAddedStep! */" & vbCrLf & _
                "SELECT " & vbCrLf & _
                "BillNumber, Revision, ItemCost, " & vbCrLf & _
                "SUM(CASE WHEN Revision = '000' THEN OH * 1.00 WHEN Revision = '001' THEN OH * 1.00 WHEN Revision = '999' THEN 0 END) AS OH, " & vbCrLf & _
                "(CASE WHEN Revision = '000' THEN DL * 1.00 WHEN Revision = '999' THEN 0 ELSE DL END) AS DL, " & vbCrLf & _
                "TotalCost" & vbCrLf & _
                "FROM " & vbCrLf & _
                "(" & vbCrLf & _
                vbTab & "/* BOM-MatDLOH */" & vbCrLf & _
                vbTab & "SELECT BOMStdCost.ItemCode AS BillNumber, BOMStdCost.Revision, BOMStdCost.ItemCost, BOMOverhead.QtyPerBill AS OH, BOMDirectLabor.QtyPerBill AS DL, " & vbCrLf & _
                vbTab & "SUM(BOMStdCost.ItemCost + ISNULL(BOMOverhead.QtyPerBill, 0) + ISNULL(BOMDirectLabor.QtyPerBill, 0)) AS TotalCost" & vbCrLf & _
                vbTab & "FROM        " & vbCrLf & _
                vbTab & "(" & vbCrLf & _
                vbTab & vbTab & "/* BOM-Std-BOM-Cost OK */" & vbCrLf & _
                vbTab & vbTab & "SELECT CI_Item.ItemCode, " & vbCrLf & _
                vbTab & vbTab & "CASE WHEN BOMMaterialCost.Revision IS NULL THEN '999' ELSE BOMMaterialCost.Revision END AS Revision, " & vbCrLf & _
                vbTab & vbTab & "SUM(" & vbCrLf & _
                vbTab & vbTab & "CASE " & vbCrLf & _
                vbTab & vbTab & "WHEN BOMMaterialCost.ItemCost > 0 THEN BOMMaterialCost.ItemCost " & vbCrLf & _
                vbTab & vbTab & "ELSE CI_Item.StandardUnitCost " & vbCrLf & _
                vbTab & vbTab & "END) AS ItemCost" & vbCrLf & _
                vbTab & vbTab & "FROM CI_Item FULL OUTER JOIN (" & vbCrLf & _
                vbTab & vbTab & "/* BOM-MateiralCost OK*/" & vbCrLf & _
                vbTab & vbTab & "SELECT BM_BillDetail.BillNo, BM_BillDetail.Revision, SUM(BM_BillDetail.QuantityPerBill * CI_Item.StandardUnitCost) AS ItemCost" & vbCrLf & _
                vbTab & vbTab & "FROM BM_BillDetail INNER JOIN CI_Item ON BM_BillDetail.ComponentItemCode = CI_Item.ItemCode" & vbCrLf & _
                vbTab & vbTab & "WHERE ComponentItemCode NOT IN ('/DL','/VOH','/FOH')" & vbCrLf & _
                vbTab & vbTab & "GROUP BY BM_BillDetail.BillNo, BM_BillDetail.Revision" & vbCrLf & _
                vbTab & vbTab & ") BOMMaterialCost ON CI_Item.ItemCode = BOMMaterialCost.BillNo" & vbCrLf & _
                vbTab & vbTab & "WHERE " & vbCrLf & _
                vbTab & vbTab & "(NOT (CI_Item.ItemCode LIKE 'RM%')) AND (NOT (CI_Item.ItemCode LIKE 'CS%'))" & vbCrLf & _
                vbTab & vbTab & "GROUP BY CI_Item.ItemCode, BOMMaterialCost.Revision, BOMMaterialCost.ItemCost) BOMStdCost" & vbCrLf & _
                vbTab & "LEFT JOIN (" & vbCrLf & _
                vbTab & vbTab & "/* BOM-Overhead OK*/" & vbCrLf & _
                vbTab & vbTab & "SELECT BillNo, Revision, SUM(QuantityPerBill) AS QtyPerBill" & vbCrLf & _
                vbTab & vbTab & "FROM  BM_BillDetail" & vbCrLf & _
                vbTab & vbTab & "WHERE (ComponentItemCode='/VOH') OR (ComponentItemCode='/FOH')" & vbCrLf & _
                vbTab & vbTab & "GROUP BY BillNo, Revision) BOMOverhead ON BOMStdCost.ItemCode=BOMOverhead.BillNo AND BOMStdCost.Revision=BOMOverhead.Revision" & vbCrLf & _
                vbTab & "LEFT JOIN (" & vbCrLf & _
                vbTab & vbTab & "/* BOM-DirectLabor OK*/" & vbCrLf & _
                vbTab & vbTab & "SELECT BillNo, Revision, QuantityPerBill AS QtyPerBill" & vbCrLf & _
                vbTab & vbTab & "FROM BM_BillDetail" & vbCrLf & _
                vbTab & vbTab & "WHERE  ComponentItemCode = N'/DL') BOMDirectLabor ON BOMStdCost.ItemCode=BOMDirectLabor.BillNo AND BOMStdCost.Revision=BOMDirectLabor.Revision" & vbCrLf & _
                vbTab & "GROUP BY BOMStdCost.ItemCode, BOMStdCost.Revision, BOMStdCost.ItemCost, BOMOverhead.QtyPerBill, BOMDirectLabor.QtyPerBill" & vbCrLf & _
                vbTab & ") Table1" & vbCrLf & _
                "WHERE    " & vbCrLf & _
                "Revision IN " & vbCrLf & _
                "(" & vbCrLf & _
                "SELECT MIN(Revision)" & vbCrLf & _
                "FROM " & vbCrLf & _
                "(" & vbCrLf & _
                vbTab & "/* BOM-MatDLOH */" & vbCrLf & _
                vbTab & "SELECT BOMStdCost.ItemCode AS BillNumber, BOMStdCost.Revision, BOMStdCost.ItemCost, BOMOverhead.QtyPerBill AS OH, BOMDirectLabor.QtyPerBill AS DL, " & vbCrLf & _
                vbTab & "SUM(BOMStdCost.ItemCost + ISNULL(BOMOverhead.QtyPerBill, 0) + ISNULL(BOMDirectLabor.QtyPerBill, 0)) AS TotalCost" & vbCrLf & _
                vbTab & "FROM        " & vbCrLf & _
                vbTab & "(" & vbCrLf & _
                vbTab & vbTab & "/* BOM-Std-BOM-Cost OK */" & vbCrLf & _
                vbTab & vbTab & "SELECT CI_Item.ItemCode, " & vbCrLf & _
                vbTab & vbTab & "CASE WHEN BOMMaterialCost.Revision IS NULL THEN '999' ELSE BOMMaterialCost.Revision END AS Revision, " & vbCrLf & _
                vbTab & vbTab & "SUM(" & vbCrLf & _
                vbTab & vbTab & "CASE " & vbCrLf & _
                vbTab & vbTab & "WHEN BOMMaterialCost.ItemCost > 0 THEN BOMMaterialCost.ItemCost " & vbCrLf & _
                vbTab & vbTab & "ELSE CI_Item.StandardUnitCost " & vbCrLf & _
                vbTab & vbTab & "END) AS ItemCost" & vbCrLf & _
                vbTab & vbTab & "FROM CI_Item FULL OUTER JOIN (" & vbCrLf & _
                vbTab & vbTab & "/* BOM-MateiralCost OK*/" & vbCrLf & _
                vbTab & vbTab & "SELECT BM_BillDetail.BillNo, BM_BillDetail.Revision, SUM(BM_BillDetail.QuantityPerBill * CI_Item.StandardUnitCost) AS ItemCost" & vbCrLf & _
                vbTab & vbTab & "FROM BM_BillDetail INNER JOIN CI_Item ON BM_BillDetail.ComponentItemCode = CI_Item.ItemCode" & vbCrLf & _
                vbTab & vbTab & "WHERE ComponentItemCode NOT IN ('/DL','/VOH','/FOH')" & vbCrLf & _
                vbTab & vbTab & "GROUP BY BM_BillDetail.BillNo, BM_BillDetail.Revision" & vbCrLf & _
                vbTab & vbTab & ") BOMMaterialCost ON CI_Item.ItemCode = BOMMaterialCost.BillNo" & vbCrLf & _
                vbTab & vbTab & "WHERE " & vbCrLf & _
                vbTab & vbTab & "(NOT (CI_Item.ItemCode LIKE 'RM%')) AND (NOT (CI_Item.ItemCode LIKE 'CS%'))" & vbCrLf & _
                vbTab & vbTab & "GROUP BY CI_Item.ItemCode, BOMMaterialCost.Revision, BOMMaterialCost.ItemCost) BOMStdCost" & vbCrLf & _
                vbTab & "LEFT JOIN (" & vbCrLf & _
                vbTab & vbTab & "/* BOM-Overhead OK*/" & vbCrLf & _
                vbTab & vbTab & "SELECT BillNo, Revision, SUM(QuantityPerBill) AS QtyPerBill" & vbCrLf & _
                vbTab & vbTab & "FROM  BM_BillDetail" & vbCrLf & _
                vbTab & vbTab & "WHERE (ComponentItemCode='/VOH') OR (ComponentItemCode='/FOH')" & vbCrLf & _
                vbTab & vbTab & "GROUP BY BillNo, Revision) BOMOverhead ON BOMStdCost.ItemCode=BOMOverhead.BillNo AND BOMStdCost.Revision=BOMOverhead.Revision" & vbCrLf & _
                vbTab & "LEFT JOIN (" & vbCrLf & _
                vbTab & vbTab & "/* BOM-DirectLabor OK*/" & vbCrLf & _
                vbTab & vbTab & "SELECT BillNo, Revision, QuantityPerBill AS QtyPerBill" & vbCrLf & _
                vbTab & vbTab & "FROM BM_BillDetail" & vbCrLf & _
                vbTab & vbTab & "WHERE  ComponentItemCode = N'/DL') BOMDirectLabor ON BOMStdCost.ItemCode=BOMDirectLabor.BillNo AND BOMStdCost.Revision=BOMDirectLabor.Revision" & vbCrLf & _
                vbTab & "GROUP BY BOMStdCost.ItemCode, BOMStdCost.Revision, BOMStdCost.ItemCost, BOMOverhead.QtyPerBill, BOMDirectLabor.QtyPerBill" & vbCrLf & _
                vbTab & ") AS B" & vbCrLf & _
                "WHERE B.BillNumber = Table1.BillNumber" & vbCrLf & _
                ")" & vbCrLf & _
                "GROUP BY BillNumber, Revision, ItemCost, OH, DL, TotalCost" & vbCrLf & _
                ") BOMMaxNewAddedStep" & vbCrLf & _
                "GROUP BY BillNumber, Revision, ItemCost, OH, DL" & vbCrLf & _
                ") BOMMAX ON DailyIOH.SKU = BOMMAX.BillNumber " & vbCrLf & _
                "WHERE     " & vbCrLf & _
                "NOT DailyIOH.SKU LIKE 'RM%'" & vbCrLf & _
                "AND NOT DailyIOH.SKU LIKE 'CS%'" & vbCrLf & _
                "AND DATEPART(DAY, DailyIOH.SystemDate) = DATEPART(DAY, DATEADD(DAY, 1, @IOHDate))" & vbCrLf & _
                "AND DATEPART(MONTH, DailyIOH.SystemDate) = DATEPART(MONTH, DATEADD(DAY, 1, @IOHDate)) " & vbCrLf & _
                "AND DATEPART(YEAR, DailyIOH.SystemDate) = DATEPART(YEAR, DATEADD(DAY, 1, @IOHDate))" & vbCrLf & _
                "ORDER BY " & vbCrLf & _
                "CI_Item.ProductLine, " & vbCrLf & _
                "DailyIOH.SKU"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IOHDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByAsOfDate(ByVal dataTable As dsHistoricalInventoryOnHand.HistoricalInventoryOnHandDataTable, ByVal IOHDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(IOHDate,Date)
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
        Public Overloads Overridable Function GetDataByAsOfDate(ByVal IOHDate As Date) As dsHistoricalInventoryOnHand.HistoricalInventoryOnHandDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(IOHDate,Date)
            Dim dataTable As dsHistoricalInventoryOnHand.HistoricalInventoryOnHandDataTable = New dsHistoricalInventoryOnHand.HistoricalInventoryOnHandDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
