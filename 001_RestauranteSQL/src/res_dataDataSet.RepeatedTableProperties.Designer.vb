Option Strict Off
Option Explicit On

Partial Public Class res_dataDataSet
    Inherits System.Data.DataSet
    
#If False Then ' the 27 table properties repeated in res_dataDataSet.Designer.vb: that fuller copy builds
    Public ReadOnly Property AccountPayableMaster() As AccountPayableMasterDataTable
        Get
            Return Me.tableAccountPayableMaster
        End Get
    End Property
    
    Public ReadOnly Property Categories() As CategoriesDataTable
        Get
            Return Me.tableCategories
        End Get
    End Property
    
    Public ReadOnly Property CityName() As CityNameDataTable
        Get
            Return Me.tableCityName
        End Get
    End Property
    
    Public ReadOnly Property Color() As ColorDataTable
        Get
            Return Me.tableColor
        End Get
    End Property
    
    Public ReadOnly Property Customers() As CustomersDataTable
        Get
            Return Me.tableCustomers
        End Get
    End Property
    
    Public ReadOnly Property Employees() As EmployeesDataTable
        Get
            Return Me.tableEmployees
        End Get
    End Property
    
    Public ReadOnly Property ExpenseIncome() As ExpenseIncomeDataTable
        Get
            Return Me.tableExpenseIncome
        End Get
    End Property
    
    Public ReadOnly Property ExpenseIncomeText() As ExpenseIncomeTextDataTable
        Get
            Return Me.tableExpenseIncomeText
        End Get
    End Property
    
    Public ReadOnly Property Orders() As OrdersDataTable
        Get
            Return Me.tableOrders
        End Get
    End Property
    
    Public ReadOnly Property Products() As ProductsDataTable
        Get
            Return Me.tableProducts
        End Get
    End Property
    
    Public ReadOnly Property Purchase() As PurchaseDataTable
        Get
            Return Me.tablePurchase
        End Get
    End Property
    
    Public ReadOnly Property PurchaseMaster() As PurchaseMasterDataTable
        Get
            Return Me.tablePurchaseMaster
        End Get
    End Property
    
    Public ReadOnly Property Shippers() As ShippersDataTable
        Get
            Return Me.tableShippers
        End Get
    End Property
    
    Public ReadOnly Property StreeName() As StreeNameDataTable
        Get
            Return Me.tableStreeName
        End Get
    End Property
    
    Public ReadOnly Property Suppliers() As SuppliersDataTable
        Get
            Return Me.tableSuppliers
        End Get
    End Property
    
    Public ReadOnly Property Table1() As Table1DataTable
        Get
            Return Me.tableTable1
        End Get
    End Property
    
    Public ReadOnly Property Vouchers() As VouchersDataTable
        Get
            Return Me.tableVouchers
        End Get
    End Property
    
    Public ReadOnly Property OrderingMain() As OrderingMainDataTable
        Get
            Return Me.tableOrderingMain
        End Get
    End Property
    
    Public ReadOnly Property SelectQueryFind() As SelectQueryFindDataTable
        Get
            Return Me.tableSelectQueryFind
        End Get
    End Property
    
    Public ReadOnly Property SelectQueryOrderID() As SelectQueryOrderIDDataTable
        Get
            Return Me.tableSelectQueryOrderID
        End Get
    End Property
    
    Public ReadOnly Property OrderingMainTakeAway() As OrderingMainTakeAwayDataTable
        Get
            Return Me.tableOrderingMainTakeAway
        End Get
    End Property
    
    Public ReadOnly Property OrderingMain1() As OrderingMain1DataTable
        Get
            Return Me.tableOrderingMain1
        End Get
    End Property
    
    Public ReadOnly Property Order_DayMoney() As Order_DayMoneyDataTable
        Get
            Return Me.tableOrder_DayMoney
        End Get
    End Property
    
    Public ReadOnly Property Order_PayMode() As Order_PayModeDataTable
        Get
            Return Me.tableOrder_PayMode
        End Get
    End Property
    
    Public ReadOnly Property Config() As ConfigDataTable
        Get
            Return Me.tableConfig
        End Get
    End Property
    
    Public ReadOnly Property ExpenseIncomeDetails() As ExpenseIncomeDetailsDataTable
        Get
            Return Me.tableExpenseIncomeDetails
        End Get
    End Property
    
    Public ReadOnly Property ExpenseIncomeTotal() As ExpenseIncomeTotalDataTable
        Get
            Return Me.tableExpenseIncomeTotal
        End Get
    End Property
#End If
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property Order_DetailsTicket() As Order_DetailsTicketDataTable
        Get
            Return Me.tableOrder_DetailsTicket
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property Order_Subtotals_Day1() As Order_Subtotals_Day1DataTable
        Get
            Return Me.tableOrder_Subtotals_Day1
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property Orders_hitory() As Orders_hitoryDataTable
        Get
            Return Me.tableOrders_hitory
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property Orders_hitory_mounth() As Orders_hitory_mounthDataTable
        Get
            Return Me.tableOrders_hitory_mounth
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property StreeName1() As StreeName1DataTable
        Get
            Return Me.tableStreeName1
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property Orders_hitory_Details() As Orders_hitory_DetailsDataTable
        Get
            Return Me.tableOrders_hitory_Details
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property DataTableTakeAway() As DataTableTakeAwayDataTable
        Get
            Return Me.tableDataTableTakeAway
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property TopSale() As TopSaleDataTable
        Get
            Return Me.tableTopSale
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property CustomerPayDelay() As CustomerPayDelayDataTable
        Get
            Return Me.tableCustomerPayDelay
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property CustomerPayDelaySuma() As CustomerPayDelaySumaDataTable
        Get
            Return Me.tableCustomerPayDelaySuma
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property CustomerPayList() As CustomerPayListDataTable
        Get
            Return Me.tableCustomerPayList
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property Orders_pay_delay() As Orders_pay_delayDataTable
        Get
            Return Me.tableOrders_pay_delay
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property Orders_pay_delay_Details() As Orders_pay_delay_DetailsDataTable
        Get
            Return Me.tableOrders_pay_delay_Details
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property Orders_pay_delay_suma() As Orders_pay_delay_sumaDataTable
        Get
            Return Me.tableOrders_pay_delay_suma
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property SysInfo() As SysInfoDataTable
        Get
            Return Me.tableSysInfo
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property Sys_log_All() As Sys_log_AllDataTable
        Get
            Return Me.tableSys_log_All
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property Sys_log_All1() As Sys_log_All1DataTable
        Get
            Return Me.tableSys_log_All1
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property DSP_CONFIG() As DSP_CONFIGDataTable
        Get
            Return Me.tableDSP_CONFIG
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.BrowsableAttribute(True),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As res_dataDataSet = CType(MyBase.Clone,res_dataDataSet)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
