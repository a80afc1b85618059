Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("res_dataDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class res_dataDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAccountPayableMaster As AccountPayableMasterDataTable
    
    Private tableCategories As CategoriesDataTable
    
    Private tableCityName As CityNameDataTable
    
    Private tableColor As ColorDataTable
    
    Private tableCustomers As CustomersDataTable
    
    Private tableEmployees As EmployeesDataTable
    
    Private tableExpenseIncome As ExpenseIncomeDataTable
    
    Private tableExpenseIncomeText As ExpenseIncomeTextDataTable
    
    Private tableOrder_Details As Order_DetailsDataTable
    
    Private tableOrders As OrdersDataTable
    
    Private tableProducts As ProductsDataTable
    
    Private tablePurchase As PurchaseDataTable
    
    Private tablePurchase_Details As Purchase_DetailsDataTable
    
    Private tablePurchaseMaster As PurchaseMasterDataTable
    
    Private tableShippers As ShippersDataTable
    
    Private tableStreeName As StreeNameDataTable
    
    Private tableString As StringDataTable
    
    Private tableSuppliers As SuppliersDataTable
    
    Private tableTable1 As Table1DataTable
    
    Private tableVouchers As VouchersDataTable
    
    Private tableOrder_Qry_Total As Order_Qry_TotalDataTable
    
    Private tableOrder_Subtotals_Day As Order_Subtotals_DayDataTable
    
    Private tableOrderingMain As OrderingMainDataTable
    
    Private tableSelectQueryFind As SelectQueryFindDataTable
    
    Private tableSelectQueryOrderID As SelectQueryOrderIDDataTable
    
    Private tableOrderingMainTakeAway As OrderingMainTakeAwayDataTable
    
    Private tableOrderingMain1 As OrderingMain1DataTable
    
    Private tableOrder_DayMoney As Order_DayMoneyDataTable
    
    Private tableOrder_PayMode As Order_PayModeDataTable
    
    Private tableConfig As ConfigDataTable
    
    Private tableExpenseIncomeDetails As ExpenseIncomeDetailsDataTable
    
    Private tableExpenseIncomeTotal As ExpenseIncomeTotalDataTable
    
    Private tableOrder_DetailsTicket As Order_DetailsTicketDataTable
    
    Private tableOrder_Subtotals_Day1 As Order_Subtotals_Day1DataTable
    
    Private tableOrders_hitory As Orders_hitoryDataTable
    
    Private tableOrders_hitory_mounth As Orders_hitory_mounthDataTable
    
    Private tableStreeName1 As StreeName1DataTable
    
    Private tableOrders_hitory_Details As Orders_hitory_DetailsDataTable
    
    Private tableDataTableTakeAway As DataTableTakeAwayDataTable
    
    Private tableTopSale As TopSaleDataTable
    
    Private tableCustomerPayDelay As CustomerPayDelayDataTable
    
    Private tableCustomerPayDelaySuma As CustomerPayDelaySumaDataTable
    
    Private tableCustomerPayList As CustomerPayListDataTable
    
    Private tableOrders_pay_delay As Orders_pay_delayDataTable
    
    Private tableOrders_pay_delay_Details As Orders_pay_delay_DetailsDataTable
    
    Private tableOrders_pay_delay_suma As Orders_pay_delay_sumaDataTable
    
    Private tableSysInfo As SysInfoDataTable
    
    Private tableSys_log_All As Sys_log_AllDataTable
    
    Private tableSys_log_All1 As Sys_log_All1DataTable
    
    Private tableDSP_CONFIG As DSP_CONFIGDataTable
    
    Private relationFK_Order_Details_Orders As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products As Global.System.Data.DataRelation
    
    Private relationFK_Orders_Customers As Global.System.Data.DataRelation
    
    Private relationOrder_Subtotals_Day_Order_DayMoney As Global.System.Data.DataRelation
    
    Private relationOrder_Subtotals_Day_Order_PayMode As Global.System.Data.DataRelation
    
    Private relationExpenseIncome_ExpenseIncomeText As Global.System.Data.DataRelation
    
    Private relationExpenseIncomeText_ExpenseIncome As Global.System.Data.DataRelation
    
    Private relationExpenseIncomeTotal_ExpenseIncomeDetails As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products1 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Orders1 As Global.System.Data.DataRelation
    
    Private relationFK_Orders_Customers1 As Global.System.Data.DataRelation
    
    Private relationOrders_hitory_Orders_hitory_Details As Global.System.Data.DataRelation
    
    Private relationFK_Orders_Customers2 As Global.System.Data.DataRelation
    
    Private relationOrders_pay_delay_Orders_pay_delay_Details As Global.System.Data.DataRelation
    
    Private relationOrders_pay_delay_suma_Orders_pay_delay As Global.System.Data.DataRelation
    
    Private relationFK_Orders_Customers3 As Global.System.Data.DataRelation
    
    Private relationFK_Orders_Customers4 As Global.System.Data.DataRelation
    
    Private relationFK_Orders_Customers5 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AccountPayableMaster")) Is Nothing) Then
                MyBase.Tables.Add(New AccountPayableMasterDataTable(ds.Tables("AccountPayableMaster")))
            End If
            If (Not (ds.Tables("Categories")) Is Nothing) Then
                MyBase.Tables.Add(New CategoriesDataTable(ds.Tables("Categories")))
            End If
            If (Not (ds.Tables("CityName")) Is Nothing) Then
                MyBase.Tables.Add(New CityNameDataTable(ds.Tables("CityName")))
            End If
            If (Not (ds.Tables("Color")) Is Nothing) Then
                MyBase.Tables.Add(New ColorDataTable(ds.Tables("Color")))
            End If
            If (Not (ds.Tables("Customers")) Is Nothing) Then
                MyBase.Tables.Add(New CustomersDataTable(ds.Tables("Customers")))
            End If
            If (Not (ds.Tables("Employees")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeesDataTable(ds.Tables("Employees")))
            End If
            If (Not (ds.Tables("ExpenseIncome")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseIncomeDataTable(ds.Tables("ExpenseIncome")))
            End If
            If (Not (ds.Tables("ExpenseIncomeText")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseIncomeTextDataTable(ds.Tables("ExpenseIncomeText")))
            End If
            If (Not (ds.Tables("Order Details")) Is Nothing) Then
                MyBase.Tables.Add(New Order_DetailsDataTable(ds.Tables("Order Details")))
            End If
            If (Not (ds.Tables("Orders")) Is Nothing) Then
                MyBase.Tables.Add(New OrdersDataTable(ds.Tables("Orders")))
            End If
            If (Not (ds.Tables("Products")) Is Nothing) Then
                MyBase.Tables.Add(New ProductsDataTable(ds.Tables("Products")))
            End If
            If (Not (ds.Tables("Purchase")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseDataTable(ds.Tables("Purchase")))
            End If
            If (Not (ds.Tables("Purchase Details")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_DetailsDataTable(ds.Tables("Purchase Details")))
            End If
            If (Not (ds.Tables("PurchaseMaster")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseMasterDataTable(ds.Tables("PurchaseMaster")))
            End If
            If (Not (ds.Tables("Shippers")) Is Nothing) Then
                MyBase.Tables.Add(New ShippersDataTable(ds.Tables("Shippers")))
            End If
            If (Not (ds.Tables("StreeName")) Is Nothing) Then
                MyBase.Tables.Add(New StreeNameDataTable(ds.Tables("StreeName")))
            End If
            If (Not (ds.Tables("String")) Is Nothing) Then
                MyBase.Tables.Add(New StringDataTable(ds.Tables("String")))
            End If
            If (Not (ds.Tables("Suppliers")) Is Nothing) Then
                MyBase.Tables.Add(New SuppliersDataTable(ds.Tables("Suppliers")))
            End If
            If (Not (ds.Tables("Table1")) Is Nothing) Then
                MyBase.Tables.Add(New Table1DataTable(ds.Tables("Table1")))
            End If
            If (Not (ds.Tables("Vouchers")) Is Nothing) Then
                MyBase.Tables.Add(New VouchersDataTable(ds.Tables("Vouchers")))
            End If
            If (Not (ds.Tables("Order Qry Total")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Qry_TotalDataTable(ds.Tables("Order Qry Total")))
            End If
            If (Not (ds.Tables("Order Subtotals Day")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Subtotals_DayDataTable(ds.Tables("Order Subtotals Day")))
            End If
            If (Not (ds.Tables("OrderingMain")) Is Nothing) Then
                MyBase.Tables.Add(New OrderingMainDataTable(ds.Tables("OrderingMain")))
            End If
            If (Not (ds.Tables("SelectQueryFind")) Is Nothing) Then
                MyBase.Tables.Add(New SelectQueryFindDataTable(ds.Tables("SelectQueryFind")))
            End If
            If (Not (ds.Tables("SelectQueryOrderID")) Is Nothing) Then
                MyBase.Tables.Add(New SelectQueryOrderIDDataTable(ds.Tables("SelectQueryOrderID")))
            End If
            If (Not (ds.Tables("OrderingMainTakeAway")) Is Nothing) Then
                MyBase.Tables.Add(New OrderingMainTakeAwayDataTable(ds.Tables("OrderingMainTakeAway")))
            End If
            If (Not (ds.Tables("OrderingMain1")) Is Nothing) Then
                MyBase.Tables.Add(New OrderingMain1DataTable(ds.Tables("OrderingMain1")))
            End If
            If (Not (ds.Tables("Order_DayMoney")) Is Nothing) Then
                MyBase.Tables.Add(New Order_DayMoneyDataTable(ds.Tables("Order_DayMoney")))
            End If
            If (Not (ds.Tables("Order_PayMode")) Is Nothing) Then
                MyBase.Tables.Add(New Order_PayModeDataTable(ds.Tables("Order_PayMode")))
            End If
            If (Not (ds.Tables("Config")) Is Nothing) Then
                MyBase.Tables.Add(New ConfigDataTable(ds.Tables("Config")))
            End If
            If (Not (ds.Tables("ExpenseIncomeDetails")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseIncomeDetailsDataTable(ds.Tables("ExpenseIncomeDetails")))
            End If
            If (Not (ds.Tables("ExpenseIncomeTotal")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseIncomeTotalDataTable(ds.Tables("ExpenseIncomeTotal")))
            End If
            If (Not (ds.Tables("Order DetailsTicket")) Is Nothing) Then
                MyBase.Tables.Add(New Order_DetailsTicketDataTable(ds.Tables("Order DetailsTicket")))
            End If
            If (Not (ds.Tables("Order Subtotals Day1")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Subtotals_Day1DataTable(ds.Tables("Order Subtotals Day1")))
            End If
            If (Not (ds.Tables("Orders_hitory")) Is Nothing) Then
                MyBase.Tables.Add(New Orders_hitoryDataTable(ds.Tables("Orders_hitory")))
            End If
            If (Not (ds.Tables("Orders_hitory_mounth")) Is Nothing) Then
                MyBase.Tables.Add(New Orders_hitory_mounthDataTable(ds.Tables("Orders_hitory_mounth")))
            End If
            If (Not (ds.Tables("StreeName1")) Is Nothing) Then
                MyBase.Tables.Add(New StreeName1DataTable(ds.Tables("StreeName1")))
            End If
            If (Not (ds.Tables("Orders_hitory_Details")) Is Nothing) Then
                MyBase.Tables.Add(New Orders_hitory_DetailsDataTable(ds.Tables("Orders_hitory_Details")))
            End If
            If (Not (ds.Tables("DataTableTakeAway")) Is Nothing) Then
                MyBase.Tables.Add(New DataTableTakeAwayDataTable(ds.Tables("DataTableTakeAway")))
            End If
            If (Not (ds.Tables("TopSale")) Is Nothing) Then
                MyBase.Tables.Add(New TopSaleDataTable(ds.Tables("TopSale")))
            End If
            If (Not (ds.Tables("CustomerPayDelay")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerPayDelayDataTable(ds.Tables("CustomerPayDelay")))
            End If
            If (Not (ds.Tables("CustomerPayDelaySuma")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerPayDelaySumaDataTable(ds.Tables("CustomerPayDelaySuma")))
            End If
            If (Not (ds.Tables("CustomerPayList")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerPayListDataTable(ds.Tables("CustomerPayList")))
            End If
            If (Not (ds.Tables("Orders_pay_delay")) Is Nothing) Then
                MyBase.Tables.Add(New Orders_pay_delayDataTable(ds.Tables("Orders_pay_delay")))
            End If
            If (Not (ds.Tables("Orders_pay_delay_Details")) Is Nothing) Then
                MyBase.Tables.Add(New Orders_pay_delay_DetailsDataTable(ds.Tables("Orders_pay_delay_Details")))
            End If
            If (Not (ds.Tables("Orders_pay_delay_suma")) Is Nothing) Then
                MyBase.Tables.Add(New Orders_pay_delay_sumaDataTable(ds.Tables("Orders_pay_delay_suma")))
            End If
            If (Not (ds.Tables("SysInfo")) Is Nothing) Then
                MyBase.Tables.Add(New SysInfoDataTable(ds.Tables("SysInfo")))
            End If
            If (Not (ds.Tables("Sys_log_All")) Is Nothing) Then
                MyBase.Tables.Add(New Sys_log_AllDataTable(ds.Tables("Sys_log_All")))
            End If
            If (Not (ds.Tables("Sys_log_All1")) Is Nothing) Then
                MyBase.Tables.Add(New Sys_log_All1DataTable(ds.Tables("Sys_log_All1")))
            End If
            If (Not (ds.Tables("DSP_CONFIG")) Is Nothing) Then
                MyBase.Tables.Add(New DSP_CONFIGDataTable(ds.Tables("DSP_CONFIG")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountPayableMaster() As AccountPayableMasterDataTable
        Get
            Return Me.tableAccountPayableMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Categories() As CategoriesDataTable
        Get
            Return Me.tableCategories
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CityName() As CityNameDataTable
        Get
            Return Me.tableCityName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Color() As ColorDataTable
        Get
            Return Me.tableColor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customers() As CustomersDataTable
        Get
            Return Me.tableCustomers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Employees() As EmployeesDataTable
        Get
            Return Me.tableEmployees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExpenseIncome() As ExpenseIncomeDataTable
        Get
            Return Me.tableExpenseIncome
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExpenseIncomeText() As ExpenseIncomeTextDataTable
        Get
            Return Me.tableExpenseIncomeText
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Details() As Order_DetailsDataTable
        Get
            Return Me.tableOrder_Details
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Orders() As OrdersDataTable
        Get
            Return Me.tableOrders
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Products() As ProductsDataTable
        Get
            Return Me.tableProducts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase() As PurchaseDataTable
        Get
            Return Me.tablePurchase
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase_Details() As Purchase_DetailsDataTable
        Get
            Return Me.tablePurchase_Details
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PurchaseMaster() As PurchaseMasterDataTable
        Get
            Return Me.tablePurchaseMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Shippers() As ShippersDataTable
        Get
            Return Me.tableShippers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StreeName() As StreeNameDataTable
        Get
            Return Me.tableStreeName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _String() As StringDataTable
        Get
            Return Me.tableString
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Suppliers() As SuppliersDataTable
        Get
            Return Me.tableSuppliers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Table1() As Table1DataTable
        Get
            Return Me.tableTable1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vouchers() As VouchersDataTable
        Get
            Return Me.tableVouchers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Qry_Total() As Order_Qry_TotalDataTable
        Get
            Return Me.tableOrder_Qry_Total
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Subtotals_Day() As Order_Subtotals_DayDataTable
        Get
            Return Me.tableOrder_Subtotals_Day
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrderingMain() As OrderingMainDataTable
        Get
            Return Me.tableOrderingMain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SelectQueryFind() As SelectQueryFindDataTable
        Get
            Return Me.tableSelectQueryFind
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SelectQueryOrderID() As SelectQueryOrderIDDataTable
        Get
            Return Me.tableSelectQueryOrderID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrderingMainTakeAway() As OrderingMainTakeAwayDataTable
        Get
            Return Me.tableOrderingMainTakeAway
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrderingMain1() As OrderingMain1DataTable
        Get
            Return Me.tableOrderingMain1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_DayMoney() As Order_DayMoneyDataTable
        Get
            Return Me.tableOrder_DayMoney
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_PayMode() As Order_PayModeDataTable
        Get
            Return Me.tableOrder_PayMode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config() As ConfigDataTable
        Get
            Return Me.tableConfig
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExpenseIncomeDetails() As ExpenseIncomeDetailsDataTable
        Get
            Return Me.tableExpenseIncomeDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExpenseIncomeTotal() As ExpenseIncomeTotalDataTable
        Get
            Return Me.tableExpenseIncomeTotal
        End Get
    End Property
    
End Class
