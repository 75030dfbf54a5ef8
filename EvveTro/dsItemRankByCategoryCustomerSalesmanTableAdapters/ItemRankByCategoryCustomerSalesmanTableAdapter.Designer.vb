Namespace dsItemRankByCategoryCustomerSalesmanTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ItemRankByCategoryCustomerSalesmanTableAdapter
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
            tableMapping.DataSetTable = "ItemRankByCategoryCustomerSalesmanDataTable"
            tableMapping.ColumnMappings.Add("SalesPersonNo", "SalesPersonNo")
            tableMapping.ColumnMappings.Add("InvoiceDate", "InvoiceDate")
            tableMapping.ColumnMappings.Add("CustomerNo", "CustomerNo")
            tableMapping.ColumnMappings.Add("ItemCode", "ItemCode")
            tableMapping.ColumnMappings.Add("ItemCodeDesc", "ItemCodeDesc")
            tableMapping.ColumnMappings.Add("QuantityShipped", "QuantityShipped")
            tableMapping.ColumnMappings.Add("UnitPrice", "UnitPrice")
            tableMapping.ColumnMappings.Add("UDF_Group", "UDF_Group")
            tableMapping.ColumnMappings.Add("FabricCode", "FabricCode")
            tableMapping.ColumnMappings.Add("ProductLine", "ProductLine")
            tableMapping.ColumnMappings.Add("UDF_Unit", "UDF_Unit")
            tableMapping.ColumnMappings.Add("TOT", "TOT")
            tableMapping.ColumnMappings.Add("YTDPL_Dollars", "YTDPL_Dollars")
            tableMapping.ColumnMappings.Add("YTDGroup_Dollars", "YTDGroup_Dollars")
            tableMapping.ColumnMappings.Add("YTDFab_Dollars", "YTDFab_Dollars")
            tableMapping.ColumnMappings.Add("YTDUnit_Dollars", "YTDUnit_Dollars")
            tableMapping.ColumnMappings.Add("AFMYTDSales", "AFMYTDSales")
            tableMapping.ColumnMappings.Add("ProductLineName", "ProductLineName")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT     "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_Customer.SalesPersonNo, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader.InvoiceDate, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AR_InvoiceHistoryHeader.CustomerNo, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryDetail.ItemCode,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryDetail.ItemCodeDesc, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryDetail.QuantityShipped, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryDetail.UnitPrice, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CI_Item.UDF_Group,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"FabCodeXLS.FabricCode, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.ProductLine, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CASE  "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHEN ISNULL(CI_Item.ProductL"& _ 
                "ine,'')='0001' THEN 'Stationary'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHEN ISNULL(CI_Item.ProductL"& _ 
                "ine,'')='0002' THEN 'Motion'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHEN ISNULL(CI_Item.ProductL"& _ 
                "ine,'')='0003' THEN 'Occasional'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHEN ISNULL(CI_Item.ProductL"& _ 
                "ine,'')='0004' THEN 'Recliner'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHEN ISNULL(CI_Item.ProductL"& _ 
                "ine,'')='0005' THEN 'Tables'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHEN ISNULL(CI_Item.ProductL"& _ 
                "ine,'')='0125' THEN 'Rugs'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHEN ISNULL(CI_Item.ProductL"& _ 
                "ine,'')='0126' THEN 'Import Otts'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHEN ISNULL(CI_Item.ProductL"& _ 
                "ine,'')='0127' THEN 'Motion FG'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"ELSE '???'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"END AS ProductLineName,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.UDF_Unit, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryDetail.QuantityShipped "& _ 
                "* AR_InvoiceHistoryDetail.UnitPrice AS TOT, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"YTDPL.YTDDollars AS YTDPL_Dol"& _ 
                "lars,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"YTDGroup.YTDDollars AS YTDGro"& _ 
                "up_Dollars,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"YTDFab.YTDDollars AS YTDFab_"& _ 
                "Dollars,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"YTDUnit.YTDDollars AS YTDUni"& _ 
                "t_Dollars,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"YTDAFMTotal.AFMYTDSales"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"FROM   "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader LEF"& _ 
                "T JOIN AR_InvoiceHistoryDetail ON AR_InvoiceHistoryHeader.InvoiceNo = AR_InvoiceH"& _ 
                "istoryDetail.InvoiceNo "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN AR_Customer ON AR_"& _ 
                "InvoiceHistoryHeader.CustomerNo = AR_Customer.CustomerNo "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN CI_Item ON AR_Invo"& _ 
                "iceHistoryDetail.ItemCode = CI_Item.ItemCode"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN SalesmanXREF ON AR"& _ 
                "_Customer.SalesPersonNo=SalesmanXREF.SalesPersonCode"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN FabCodeXLS ON CI_It"& _ 
                "em.UDF_Fabriccodes=FabCodeXLS.FabricName"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"(/* YTD-CALVEFEN-PL */"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SELECT  "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.ProductLine,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SUM(AR_InvoiceHistoryDetail.Q"& _ 
                "uantityShipped) AS YTDQty,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SUM(AR_InvoiceHistoryDetail.E"& _ 
                "xtensionAmt) AS YTDDollars"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"FROM"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader LEFT "& _ 
                "JOIN AR_InvoiceHistoryDetail ON AR_InvoiceHistoryHeader.InvoiceNo=AR_InvoiceHisto"& _ 
                "ryDetail.InvoiceNo"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN CI_Item ON AR_Invo"& _ 
                "iceHistoryDetail.ItemCode=CI_Item.ItemCode"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHERE"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader.Modu"& _ 
                "leCode='S/O'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND AR_InvoiceHistoryHeader."& _ 
                "InvoiceType='IN'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(DayOfYear, AR_I"& _ 
                "nvoiceHistoryHeader.InvoiceDate) <= DATEPART(DayOfYear, @ED)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(Year, AR_Invoic"& _ 
                "eHistoryHeader.InvoiceDate) = DATEPART(Year, @ED)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"GROUP BY CI_Item.ProductLine"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &") YTDPL ON CI_Item.ProductLine"& _ 
                "=YTDPL.ProductLine"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"(/* YTD-CALVEFEN-Group */"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SELECT  "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.UDF_Group,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SUM(AR_InvoiceHistoryDetail.Q"& _ 
                "uantityShipped) AS YTDQty,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SUM(AR_InvoiceHistoryDetail.E"& _ 
                "xtensionAmt) AS YTDDollars"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"FROM"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader LEFT "& _ 
                "JOIN AR_InvoiceHistoryDetail ON AR_InvoiceHistoryHeader.InvoiceNo=AR_InvoiceHisto"& _ 
                "ryDetail.InvoiceNo"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN CI_Item ON AR_Invo"& _ 
                "iceHistoryDetail.ItemCode=CI_Item.ItemCode"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHERE"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader.Modu"& _ 
                "leCode='S/O'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND AR_InvoiceHistoryHeader."& _ 
                "InvoiceType='IN'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(DayOfYear, AR_I"& _ 
                "nvoiceHistoryHeader.InvoiceDate) <= DATEPART(DayOfYear, @ED)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(Year, AR_Invoic"& _ 
                "eHistoryHeader.InvoiceDate) = DATEPART(Year, @ED)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"GROUP BY CI_Item.UDF_Group"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &") YTDGroup ON CI_Item.UDF_Gr"& _ 
                "oup=YTDGroup.UDF_Group"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"(/* YTD-CALVEFEN-Fab */"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SELECT  "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.UDF_FabricCodes,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SUM(AR_InvoiceHistoryDetail.Q"& _ 
                "uantityShipped) AS YTDQty,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SUM(AR_InvoiceHistoryDetail.E"& _ 
                "xtensionAmt) AS YTDDollars"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"FROM"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader LEFT "& _ 
                "JOIN AR_InvoiceHistoryDetail ON AR_InvoiceHistoryHeader.InvoiceNo=AR_InvoiceHisto"& _ 
                "ryDetail.InvoiceNo"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN CI_Item ON AR_Invo"& _ 
                "iceHistoryDetail.ItemCode=CI_Item.ItemCode"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHERE"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader.Modu"& _ 
                "leCode='S/O'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND AR_InvoiceHistoryHeader."& _ 
                "InvoiceType='IN'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(DayOfYear, AR_I"& _ 
                "nvoiceHistoryHeader.InvoiceDate) <= DATEPART(DayOfYear, @ED)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(Year, AR_Invoic"& _ 
                "eHistoryHeader.InvoiceDate) = DATEPART(Year, @ED)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"GROUP BY CI_Item.UDF_FabricC"& _ 
                "odes"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &") YTDFab ON CI_Item.UDF_Fabr"& _ 
                "icCodes=YTDFab.UDF_FabricCodes                      "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"(/* YTD-CALVEFEN-Unit */"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SELECT  "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.UDF_GROUP,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.UDF_FABRICCODES,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.UDF_Unit,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SUM(AR_InvoiceHistoryDetail.Q"& _ 
                "uantityShipped) AS YTDQty,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SUM(AR_InvoiceHistoryDetail.E"& _ 
                "xtensionAmt) AS YTDDollars"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"FROM"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader LEFT "& _ 
                "JOIN AR_InvoiceHistoryDetail ON AR_InvoiceHistoryHeader.InvoiceNo=AR_InvoiceHisto"& _ 
                "ryDetail.InvoiceNo"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN CI_Item ON AR_Invo"& _ 
                "iceHistoryDetail.ItemCode=CI_Item.ItemCode"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHERE"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader.Modu"& _ 
                "leCode='S/O'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND AR_InvoiceHistoryHeader."& _ 
                "InvoiceType='IN'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(DayOfYear, AR_I"& _ 
                "nvoiceHistoryHeader.InvoiceDate) <= DATEPART(DayOfYear, @ED)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(Year, AR_Invoic"& _ 
                "eHistoryHeader.InvoiceDate) = DATEPART(Year, @ED)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"GROUP BY CI_Item.UDF_Fabric"& _ 
                "Codes, CI_Item.UDF_GROUP,CI_Item.UDF_Unit"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &") YTDUnit ON CI_Item.UDF_Fab"& _ 
                "ricCodes=YTDUnit.UDF_FabricCodes AND CI_Item.UDF_Group=YTDUnit.UDF_Group AND CI_"& _ 
                "ITem.UDF_Unit=YTDUnit.UDF_Unit,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"( /* YTD CALVEFEN Total Dolalrs */"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SELECT    "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SUM(ExtensionAmt) AS AFMYTDS"& _ 
                "ales"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"FROM "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader LEF"& _ 
                "T JOIN AR_InvoiceHistoryDetail ON AR_InvoiceHistoryHeader.InvoiceNo=AR_InvoiceHis"& _ 
                "toryDetail.InvoiceNo"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHERE    "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader.Modu"& _ 
                "leCode='S/O'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND AR_InvoiceHistoryHeader."& _ 
                "InvoiceType='IN'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(DayOfYear, AR_I"& _ 
                "nvoiceHistoryHeader.InvoiceDate) <= DATEPART(DayOfYear, @ED)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(Year, AR_Invoic"& _ 
                "eHistoryHeader.InvoiceDate) = DATEPART(Year, @ED)       "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &") YTDAFMTotal           "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHERE        "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader.Invoi"& _ 
                "ceDate BETWEEN @SD AND @ED "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND AR_InvoiceHistoryHeader.M"& _ 
                "oduleCode='S/O'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND AR_InvoiceHistoryHeader.I"& _ 
                "nvoiceType='IN'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND NOT AR_InvoiceHistoryDet"& _ 
                "ail.ItemCode LIKE N'CS%' "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND NOT AR_InvoiceHistoryDet"& _ 
                "ail.ItemCode LIKE N'PO%' "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND NOT AR_InvoiceHistoryDet"& _ 
                "ail.ItemCode LIKE N'/FU%' "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND AR_InvoiceHistoryDetail."& _ 
                "QuantityShipped > 0"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND SalesmanXREF.SalesmanPIN"& _ 
                " = @SalesmanPIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND AR_InvoiceHistoryHeader.C"& _ 
                "ustomerNo=@CustNum"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND CI_Item.ProductLine IN ('"& _ 
                "0001','0002','0003','0004','0005','0125','0126')"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"ORDER BY AR_InvoiceHistoryDetail.Quant"& _ 
                "ityShipped DESC"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) 
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SD", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ED", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesmanPIN", Global.System.Data.SqlDbType.VarChar, 6, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesmanPIN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustNum", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT     "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_Customer.SalesPersonNo, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader.Invo"& _ 
                "iceDate, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader.Cust"& _ 
                "omerNo, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryDetail.Item"& _ 
                "Code,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryDetail.Item"& _ 
                "CodeDesc, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryDetail.Quan"& _ 
                "tityShipped, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryDetail.Unit"& _ 
                "Price, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.UDF_Group,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"FabCodeXLS.FabricCode, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.ProductLine, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CASE  "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHEN ISNULL(CI_Item.ProductL"& _ 
                "ine,'')='0001' THEN 'Stationary'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHEN ISNULL(CI_Item.ProductL"& _ 
                "ine,'')='0002' THEN 'Motion'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHEN ISNULL(CI_Item.ProductL"& _ 
                "ine,'')='0003' THEN 'Occasional'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHEN ISNULL(CI_Item.ProductL"& _ 
                "ine,'')='0004' THEN 'Recliner'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHEN ISNULL(CI_Item.ProductL"& _ 
                "ine,'')='0005' THEN 'Tables'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHEN ISNULL(CI_Item.ProductL"& _ 
                "ine,'')='0125' THEN 'Rugs'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHEN ISNULL(CI_Item.ProductL"& _ 
                "ine,'')='0126' THEN 'Import Otts'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHEN ISNULL(CI_Item.ProductL"& _ 
                "ine,'')='0127' THEN 'Motion FG'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"ELSE '???'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"END AS ProductLineName,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.UDF_Unit, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryDetail.Quan"& _ 
                "tityShipped * AR_InvoiceHistoryDetail.UnitPrice AS TOT, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"YTDPL.YTDDollars AS YTDPL_Dol"& _ 
                "lars,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"YTDGroup.YTDDollars AS YTDGro"& _ 
                "up_Dollars,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"YTDFab.YTDDollars AS YTDFab_"& _ 
                "Dollars,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"YTDUnit.YTDDollars AS YTDUni"& _ 
                "t_Dollars,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"YTDAFMTotal.AFMYTDSales"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"FROM   "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader LEF"& _ 
                "T JOIN AR_InvoiceHistoryDetail ON AR_InvoiceHistoryHeader.InvoiceNo = AR_InvoiceH"& _ 
                "istoryDetail.InvoiceNo "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN AR_Customer ON AR_"& _ 
                "InvoiceHistoryHeader.CustomerNo = AR_Customer.CustomerNo "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN CI_Item ON AR_Invo"& _ 
                "iceHistoryDetail.ItemCode = CI_Item.ItemCode"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN SalesmanXREF ON AR"& _ 
                "_Customer.SalesPersonNo=SalesmanXREF.SalesPersonCode"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN FabCodeXLS ON CI_It"& _ 
                "em.UDF_Fabriccodes=FabCodeXLS.FabricName"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"(/* YTD-CALVEFEN-PL */"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SELECT  "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.ProductLine,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SUM(AR_InvoiceHistoryDetail.Q"& _ 
                "uantityShipped) AS YTDQty,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SUM(AR_InvoiceHistoryDetail.E"& _ 
                "xtensionAmt) AS YTDDollars"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"FROM"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader LEFT "& _ 
                "JOIN AR_InvoiceHistoryDetail ON AR_InvoiceHistoryHeader.InvoiceNo=AR_InvoiceHisto"& _ 
                "ryDetail.InvoiceNo"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN CI_Item ON AR_Invo"& _ 
                "iceHistoryDetail.ItemCode=CI_Item.ItemCode"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHERE"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader.Modu"& _ 
                "leCode='S/O'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND AR_InvoiceHistoryHeader."& _ 
                "InvoiceType='IN'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(DayOfYear, AR_I"& _ 
                "nvoiceHistoryHeader.InvoiceDate) <= DATEPART(DayOfYear, @ED)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(Year, AR_Invoic"& _ 
                "eHistoryHeader.InvoiceDate) = DATEPART(Year, @ED)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"GROUP BY CI_Item.ProductLine"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &") YTDPL ON CI_Item.ProductLine"& _ 
                "=YTDPL.ProductLine"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"(/* YTD-CALVEFEN-Group */"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SELECT  "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.UDF_Group,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SUM(AR_InvoiceHistoryDetail.Q"& _ 
                "uantityShipped) AS YTDQty,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SUM(AR_InvoiceHistoryDetail.E"& _ 
                "xtensionAmt) AS YTDDollars"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"FROM"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader LEFT "& _ 
                "JOIN AR_InvoiceHistoryDetail ON AR_InvoiceHistoryHeader.InvoiceNo=AR_InvoiceHisto"& _ 
                "ryDetail.InvoiceNo"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN CI_Item ON AR_Invo"& _ 
                "iceHistoryDetail.ItemCode=CI_Item.ItemCode"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHERE"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader.Modu"& _ 
                "leCode='S/O'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND AR_InvoiceHistoryHeader."& _ 
                "InvoiceType='IN'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(DayOfYear, AR_I"& _ 
                "nvoiceHistoryHeader.InvoiceDate) <= DATEPART(DayOfYear, @ED)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(Year, AR_Invoic"& _ 
                "eHistoryHeader.InvoiceDate) = DATEPART(Year, @ED)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"GROUP BY CI_Item.UDF_Group"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &") YTDGroup ON CI_Item.UDF_Gr"& _ 
                "oup=YTDGroup.UDF_Group"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"(/* YTD-CALVEFEN-Fab */"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SELECT  "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.UDF_FabricCodes,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SUM(AR_InvoiceHistoryDetail.Q"& _ 
                "uantityShipped) AS YTDQty,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SUM(AR_InvoiceHistoryDetail.E"& _ 
                "xtensionAmt) AS YTDDollars"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"FROM"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader LEFT "& _ 
                "JOIN AR_InvoiceHistoryDetail ON AR_InvoiceHistoryHeader.InvoiceNo=AR_InvoiceHisto"& _ 
                "ryDetail.InvoiceNo"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN CI_Item ON AR_Invo"& _ 
                "iceHistoryDetail.ItemCode=CI_Item.ItemCode"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHERE"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader.Modu"& _ 
                "leCode='S/O'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND AR_InvoiceHistoryHeader."& _ 
                "InvoiceType='IN'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(DayOfYear, AR_I"& _ 
                "nvoiceHistoryHeader.InvoiceDate) <= DATEPART(DayOfYear, @ED)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(Year, AR_Invoic"& _ 
                "eHistoryHeader.InvoiceDate) = DATEPART(Year, @ED)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"GROUP BY CI_Item.UDF_FabricC"& _ 
                "odes"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &") YTDFab ON CI_Item.UDF_Fabr"& _ 
                "icCodes=YTDFab.UDF_FabricCodes                      "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"(/* YTD-CALVEFEN-Unit */"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SELECT  "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.UDF_GROUP,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.UDF_FABRICCODES,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.UDF_Unit,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SUM(AR_InvoiceHistoryDetail.Q"& _ 
                "uantityShipped) AS YTDQty,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SUM(AR_InvoiceHistoryDetail.E"& _ 
                "xtensionAmt) AS YTDDollars"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"FROM"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader LEFT "& _ 
                "JOIN AR_InvoiceHistoryDetail ON AR_InvoiceHistoryHeader.InvoiceNo=AR_InvoiceHisto"& _ 
                "ryDetail.InvoiceNo"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"LEFT JOIN CI_Item ON AR_Invo"& _ 
                "iceHistoryDetail.ItemCode=CI_Item.ItemCode"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHERE"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader.Modu"& _ 
                "leCode='S/O'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND AR_InvoiceHistoryHeader."& _ 
                "InvoiceType='IN'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(DayOfYear, AR_I"& _ 
                "nvoiceHistoryHeader.InvoiceDate) <= DATEPART(DayOfYear, @ED)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(Year, AR_Invoic"& _ 
                "eHistoryHeader.InvoiceDate) = DATEPART(Year, @ED)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"GROUP BY CI_Item.UDF_FabricC"& _ 
                "odes, CI_Item.UDF_GROUP,CI_Item.UDF_Unit"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &") YTDUnit ON CI_Item.UDF_Fab"& _ 
                "ricCodes=YTDUnit.UDF_FabricCodes AND CI_Item.UDF_Group=YTDUnit.UDF_Group AND CI_"& _ 
                "ITem.UDF_Unit=YTDUnit.UDF_Unit,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"( /* YTD CALVEFEN Total Dolalrs *"& _ 
                "/"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SELECT    "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"SUM(ExtensionAmt) AS AFMYTDS"& _ 
                "ales"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"FROM "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader LEF"& _ 
                "T JOIN AR_InvoiceHistoryDetail ON AR_InvoiceHistoryHeader.InvoiceNo=AR_InvoiceHis"& _ 
                "toryDetail.InvoiceNo"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHERE    "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader.Modu"& _ 
                "leCode='S/O'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND AR_InvoiceHistoryHeader."& _ 
                "InvoiceType='IN'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(DayOfYear, AR_I"& _ 
                "nvoiceHistoryHeader.InvoiceDate) <= DATEPART(DayOfYear, @ED)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND DATEPART(Year, AR_Invoic"& _ 
                "eHistoryHeader.InvoiceDate) = DATEPART(Year, @ED)       "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &") YTDAFMTotal           "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"WHERE        "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader.Invo"& _ 
                "iceDate BETWEEN @SD AND @ED "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND AR_InvoiceHistoryHeader."& _ 
                "ModuleCode='S/O'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND AR_InvoiceHistoryHeader."& _ 
                "InvoiceType='IN'"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND NOT AR_InvoiceHistoryDet"& _ 
                "ail.ItemCode LIKE N'CS%' "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND NOT AR_InvoiceHistoryDet"& _ 
                "ail.ItemCode LIKE N'PO%' "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND NOT AR_InvoiceHistoryDet"& _ 
                "ail.ItemCode LIKE N'/FU%' "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND AR_InvoiceHistoryDetail."& _ 
                "QuantityShipped > 0"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AND CI_Item.ProductLine IN ('"& _ 
                "0001','0002','0003','0004','0005','0125','0126')"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"ORDER BY "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_Customer.SalesPersonNo, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"AR_InvoiceHistoryHeader.Cust"& _ 
                "omerNo, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.ProductLine, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.UDF_Group,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"FabCodeXLS.FabricCode, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &"CI_Item.UDF_Unit"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) 
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SD", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ED", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByDateCustomerSalesman(ByVal dataTable As dsItemRankByCategoryCustomerSalesman.ItemRankByCategoryCustomerSalesmanDataTableDataTable, ByVal SD As Global.System.Nullable(Of Date), ByVal ED As Global.System.Nullable(Of Date), ByVal SalesmanPIN As String, ByVal CustNum As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (SD.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SD.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ED.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(ED.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (SalesmanPIN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SalesmanPIN")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(SalesmanPIN,String)
            End If
            If (CustNum Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(CustNum,String)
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
        Public Overloads Overridable Function GetDataByDateCustomerSalesman(ByVal SD As Global.System.Nullable(Of Date), ByVal ED As Global.System.Nullable(Of Date), ByVal SalesmanPIN As String, ByVal CustNum As String) As dsItemRankByCategoryCustomerSalesman.ItemRankByCategoryCustomerSalesmanDataTableDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (SD.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SD.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ED.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(ED.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (SalesmanPIN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SalesmanPIN")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(SalesmanPIN,String)
            End If
            If (CustNum Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(CustNum,String)
            End If
            Dim dataTable As dsItemRankByCategoryCustomerSalesman.ItemRankByCategoryCustomerSalesmanDataTableDataTable = New dsItemRankByCategoryCustomerSalesman.ItemRankByCategoryCustomerSalesmanDataTableDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDate(ByVal dataTable As dsItemRankByCategoryCustomerSalesman.ItemRankByCategoryCustomerSalesmanDataTableDataTable, ByVal SD As Global.System.Nullable(Of Date), ByVal ED As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (SD.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SD.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ED.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(ED.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByDate(ByVal SD As Global.System.Nullable(Of Date), ByVal ED As Global.System.Nullable(Of Date)) As dsItemRankByCategoryCustomerSalesman.ItemRankByCategoryCustomerSalesmanDataTableDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (SD.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SD.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ED.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(ED.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As dsItemRankByCategoryCustomerSalesman.ItemRankByCategoryCustomerSalesmanDataTableDataTable = New dsItemRankByCategoryCustomerSalesman.ItemRankByCategoryCustomerSalesmanDataTableDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
