Partial Public Class res_dataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "res_dataDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/res_dataDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAccountPayableMaster = New AccountPayableMasterDataTable()
        Me.Tables.Add(Me.tableAccountPayableMaster)
        Me.tableCategories = New CategoriesDataTable()
        Me.Tables.Add(Me.tableCategories)
        Me.tableCityName = New CityNameDataTable()
        Me.Tables.Add(Me.tableCityName)
        Me.tableColor = New ColorDataTable()
        Me.Tables.Add(Me.tableColor)
        Me.tableCustomers = New CustomersDataTable()
        Me.Tables.Add(Me.tableCustomers)
        Me.tableEmployees = New EmployeesDataTable()
        Me.Tables.Add(Me.tableEmployees)
        Me.tableExpenseIncome = New ExpenseIncomeDataTable()
        Me.Tables.Add(Me.tableExpenseIncome)
        Me.tableExpenseIncomeText = New ExpenseIncomeTextDataTable()
        Me.Tables.Add(Me.tableExpenseIncomeText)
        Me.tableOrder_Details = New Order_DetailsDataTable(false)
        Me.Tables.Add(Me.tableOrder_Details)
        Me.tableOrders = New OrdersDataTable()
        Me.Tables.Add(Me.tableOrders)
        Me.tableProducts = New ProductsDataTable()
        Me.Tables.Add(Me.tableProducts)
        Me.tablePurchase = New PurchaseDataTable()
        Me.Tables.Add(Me.tablePurchase)
        Me.tablePurchase_Details = New Purchase_DetailsDataTable()
        Me.Tables.Add(Me.tablePurchase_Details)
        Me.tablePurchaseMaster = New PurchaseMasterDataTable()
        Me.Tables.Add(Me.tablePurchaseMaster)
        Me.tableShippers = New ShippersDataTable()
        Me.Tables.Add(Me.tableShippers)
        Me.tableStreeName = New StreeNameDataTable()
        Me.Tables.Add(Me.tableStreeName)
        Me.tableString = New StringDataTable()
        Me.Tables.Add(Me.tableString)
        Me.tableSuppliers = New SuppliersDataTable()
        Me.Tables.Add(Me.tableSuppliers)
        Me.tableTable1 = New Table1DataTable()
        Me.Tables.Add(Me.tableTable1)
        Me.tableVouchers = New VouchersDataTable()
        Me.Tables.Add(Me.tableVouchers)
        Me.tableOrder_Qry_Total = New Order_Qry_TotalDataTable()
        Me.Tables.Add(Me.tableOrder_Qry_Total)
        Me.tableOrder_Subtotals_Day = New Order_Subtotals_DayDataTable()
        Me.Tables.Add(Me.tableOrder_Subtotals_Day)
        Me.tableOrderingMain = New OrderingMainDataTable()
        Me.Tables.Add(Me.tableOrderingMain)
        Me.tableSelectQueryFind = New SelectQueryFindDataTable()
        Me.Tables.Add(Me.tableSelectQueryFind)
        Me.tableSelectQueryOrderID = New SelectQueryOrderIDDataTable()
        Me.Tables.Add(Me.tableSelectQueryOrderID)
        Me.tableOrderingMainTakeAway = New OrderingMainTakeAwayDataTable()
        Me.Tables.Add(Me.tableOrderingMainTakeAway)
        Me.tableOrderingMain1 = New OrderingMain1DataTable()
        Me.Tables.Add(Me.tableOrderingMain1)
        Me.tableOrder_DayMoney = New Order_DayMoneyDataTable()
        Me.Tables.Add(Me.tableOrder_DayMoney)
        Me.tableOrder_PayMode = New Order_PayModeDataTable()
        Me.Tables.Add(Me.tableOrder_PayMode)
        Me.tableConfig = New ConfigDataTable()
        Me.Tables.Add(Me.tableConfig)
        Me.tableExpenseIncomeDetails = New ExpenseIncomeDetailsDataTable()
        Me.Tables.Add(Me.tableExpenseIncomeDetails)
        Me.tableExpenseIncomeTotal = New ExpenseIncomeTotalDataTable()
        Me.Tables.Add(Me.tableExpenseIncomeTotal)
        Me.tableOrder_DetailsTicket = New Order_DetailsTicketDataTable(false)
        Me.Tables.Add(Me.tableOrder_DetailsTicket)
        Me.tableOrder_Subtotals_Day1 = New Order_Subtotals_Day1DataTable()
        Me.Tables.Add(Me.tableOrder_Subtotals_Day1)
        Me.tableOrders_hitory = New Orders_hitoryDataTable()
        Me.Tables.Add(Me.tableOrders_hitory)
        Me.tableOrders_hitory_mounth = New Orders_hitory_mounthDataTable()
        Me.Tables.Add(Me.tableOrders_hitory_mounth)
        Me.tableStreeName1 = New StreeName1DataTable()
        Me.Tables.Add(Me.tableStreeName1)
        Me.tableOrders_hitory_Details = New Orders_hitory_DetailsDataTable(false)
        Me.Tables.Add(Me.tableOrders_hitory_Details)
        Me.tableDataTableTakeAway = New DataTableTakeAwayDataTable()
        Me.Tables.Add(Me.tableDataTableTakeAway)
        Me.tableTopSale = New TopSaleDataTable()
        Me.Tables.Add(Me.tableTopSale)
        Me.tableCustomerPayDelay = New CustomerPayDelayDataTable()
        Me.Tables.Add(Me.tableCustomerPayDelay)
        Me.tableCustomerPayDelaySuma = New CustomerPayDelaySumaDataTable()
        Me.Tables.Add(Me.tableCustomerPayDelaySuma)
        Me.tableCustomerPayList = New CustomerPayListDataTable()
        Me.Tables.Add(Me.tableCustomerPayList)
        Me.tableOrders_pay_delay = New Orders_pay_delayDataTable()
        Me.Tables.Add(Me.tableOrders_pay_delay)
        Me.tableOrders_pay_delay_Details = New Orders_pay_delay_DetailsDataTable()
        Me.Tables.Add(Me.tableOrders_pay_delay_Details)
        Me.tableOrders_pay_delay_suma = New Orders_pay_delay_sumaDataTable()
        Me.Tables.Add(Me.tableOrders_pay_delay_suma)
        Me.tableSysInfo = New SysInfoDataTable()
        Me.Tables.Add(Me.tableSysInfo)
        Me.tableSys_log_All = New Sys_log_AllDataTable()
        Me.Tables.Add(Me.tableSys_log_All)
        Me.tableSys_log_All1 = New Sys_log_All1DataTable()
        Me.Tables.Add(Me.tableSys_log_All1)
        Me.tableDSP_CONFIG = New DSP_CONFIGDataTable()
        Me.Tables.Add(Me.tableDSP_CONFIG)
        Me.relationFK_Order_Details_Orders = New Global.System.Data.DataRelation("FK_Order Details_Orders", New Global.System.Data.DataColumn() {Me.tableOrders.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrder_Details.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Order_Details_Orders)
        Me.relationFK_Order_Details_Products = New Global.System.Data.DataRelation("FK_Order Details_Products", New Global.System.Data.DataColumn() {Me.tableProducts.ProductIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrder_Details.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Order_Details_Products)
        Me.relationFK_Orders_Customers = New Global.System.Data.DataRelation("FK_Orders_Customers", New Global.System.Data.DataColumn() {Me.tableCustomers.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrders.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Orders_Customers)
        Me.relationOrder_Subtotals_Day_Order_DayMoney = New Global.System.Data.DataRelation("Order Subtotals Day_Order_DayMoney", New Global.System.Data.DataColumn() {Me.tableOrder_Subtotals_Day.OrderDateColumn}, New Global.System.Data.DataColumn() {Me.tableOrder_DayMoney.OrderDateColumn}, false)
        Me.Relations.Add(Me.relationOrder_Subtotals_Day_Order_DayMoney)
        Me.relationOrder_Subtotals_Day_Order_PayMode = New Global.System.Data.DataRelation("Order Subtotals Day_Order_PayMode", New Global.System.Data.DataColumn() {Me.tableOrder_Subtotals_Day.OrderDateColumn}, New Global.System.Data.DataColumn() {Me.tableOrder_PayMode.OrderDateColumn}, false)
        Me.Relations.Add(Me.relationOrder_Subtotals_Day_Order_PayMode)
        Me.relationExpenseIncome_ExpenseIncomeText = New Global.System.Data.DataRelation("ExpenseIncome_ExpenseIncomeText", New Global.System.Data.DataColumn() {Me.tableExpenseIncome.ExpenseIncomeIDColumn}, New Global.System.Data.DataColumn() {Me.tableExpenseIncomeText.ExpenseIncomeIDColumn}, false)
        Me.Relations.Add(Me.relationExpenseIncome_ExpenseIncomeText)
        Me.relationExpenseIncomeText_ExpenseIncome = New Global.System.Data.DataRelation("ExpenseIncomeText_ExpenseIncome", New Global.System.Data.DataColumn() {Me.tableExpenseIncomeText.ExpenseIncomeIDColumn}, New Global.System.Data.DataColumn() {Me.tableExpenseIncome.ExpenseIncomeIDColumn}, false)
        Me.Relations.Add(Me.relationExpenseIncomeText_ExpenseIncome)
        Me.relationExpenseIncomeTotal_ExpenseIncomeDetails = New Global.System.Data.DataRelation("ExpenseIncomeTotal_ExpenseIncomeDetails", New Global.System.Data.DataColumn() {Me.tableExpenseIncomeTotal.ProjectColumn}, New Global.System.Data.DataColumn() {Me.tableExpenseIncomeDetails.ProjectColumn}, false)
        Me.Relations.Add(Me.relationExpenseIncomeTotal_ExpenseIncomeDetails)
        Me.relationFK_Order_Details_Products1 = New Global.System.Data.DataRelation("FK_Order Details_Products1", New Global.System.Data.DataColumn() {Me.tableProducts.ProductIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrder_DetailsTicket.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Order_Details_Products1)
        Me.relationFK_Order_Details_Orders1 = New Global.System.Data.DataRelation("FK_Order Details_Orders1", New Global.System.Data.DataColumn() {Me.tableOrder_Subtotals_Day.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrder_Details.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Order_Details_Orders1)
        Me.relationFK_Orders_Customers1 = New Global.System.Data.DataRelation("FK_Orders_Customers1", New Global.System.Data.DataColumn() {Me.tableCustomers.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrder_Subtotals_Day.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Orders_Customers1)
        Me.relationOrders_hitory_Orders_hitory_Details = New Global.System.Data.DataRelation("Orders_hitory_Orders_hitory_Details", New Global.System.Data.DataColumn() {Me.tableOrders_hitory.FacturaIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrders_hitory_Details.FacturaIDColumn}, false)
        Me.Relations.Add(Me.relationOrders_hitory_Orders_hitory_Details)
        Me.relationFK_Orders_Customers2 = New Global.System.Data.DataRelation("FK_Orders_Customers2", New Global.System.Data.DataColumn() {Me.tableOrderingMain.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrders.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Orders_Customers2)
        Me.relationOrders_pay_delay_Orders_pay_delay_Details = New Global.System.Data.DataRelation("Orders_pay_delay_Orders_pay_delay_Details", New Global.System.Data.DataColumn() {Me.tableOrders_pay_delay.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrders_pay_delay_Details.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationOrders_pay_delay_Orders_pay_delay_Details)
        Me.relationOrders_pay_delay_suma_Orders_pay_delay = New Global.System.Data.DataRelation("Orders_pay_delay_suma_Orders_pay_delay", New Global.System.Data.DataColumn() {Me.tableOrders_pay_delay_suma.PhoneColumn}, New Global.System.Data.DataColumn() {Me.tableOrders_pay_delay.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationOrders_pay_delay_suma_Orders_pay_delay)
        Me.relationFK_Orders_Customers3 = New Global.System.Data.DataRelation("FK_Orders_Customers3", New Global.System.Data.DataColumn() {Me.tableOrderingMainTakeAway.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrders.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Orders_Customers3)
        Me.relationFK_Orders_Customers4 = New Global.System.Data.DataRelation("FK_Orders_Customers4", New Global.System.Data.DataColumn() {Me.tableOrderingMain1.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrders.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Orders_Customers4)
        Me.relationFK_Orders_Customers5 = New Global.System.Data.DataRelation("FK_Orders_Customers5", New Global.System.Data.DataColumn() {Me.tableCustomers.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrderingMain1.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Orders_Customers5)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAccountPayableMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCategories() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCityName() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeColor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmployees() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeExpenseIncome() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeExpenseIncomeText() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrder_Details() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrders() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProducts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePurchase() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePurchase_Details() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePurchaseMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeShippers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStreeName() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_String() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSuppliers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTable1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVouchers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrder_Qry_Total() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrder_Subtotals_Day() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrderingMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSelectQueryFind() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSelectQueryOrderID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrderingMainTakeAway() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrderingMain1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrder_DayMoney() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrder_PayMode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeConfig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeExpenseIncomeDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeExpenseIncomeTotal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrder_DetailsTicket() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrder_Subtotals_Day1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrders_hitory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrders_hitory_mounth() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStreeName1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrders_hitory_Details() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDataTableTakeAway() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTopSale() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomerPayDelay() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomerPayDelaySuma() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomerPayList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrders_pay_delay() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrders_pay_delay_Details() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrders_pay_delay_suma() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSysInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSys_log_All() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSys_log_All1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDSP_CONFIG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As res_dataDataSet = New res_dataDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitExpressions()
        Me.Order_Details.SubtotalColumn.Expression = "UnitPrice*Quantity*(1-Discount/100)"
        Me.Order_Details.DiscounttotalColumn.Expression = "UnitPrice*Quantity*(Discount/100)"
        Me.Order_DetailsTicket.SubtotalColumn.Expression = "UnitPrice*Quantitytotal*(1-Discount/100)"
        Me.Orders_hitory_Details.SubtotalColumn.Expression = "UnitPrice*Quantity*(1-Discount/100)"
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AccountPayableMasterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column编号 As Global.System.Data.DataColumn
        
        Private columnPaymentID As Global.System.Data.DataColumn
        
        Private columnPayDate As Global.System.Data.DataColumn
        
        Private columnSupplierID As Global.System.Data.DataColumn
        
        Private columnPayCash As Global.System.Data.DataColumn
        
        Private columnPayCheck As Global.System.Data.DataColumn
        
        Private columnPayOther As Global.System.Data.DataColumn
        
        Private columnNoteNo As Global.System.Data.DataColumn
        
        Private columnDueDate As Global.System.Data.DataColumn
        
        Private columnBankID As Global.System.Data.DataColumn
        
        Private columnAccountNo As Global.System.Data.DataColumn
        
        Private columnDiscount As Global.System.Data.DataColumn
        
        Private columnRemittance As Global.System.Data.DataColumn
        
        Private columnPrepaid As Global.System.Data.DataColumn
        
        Private columnOthers As Global.System.Data.DataColumn
        
        Private columnPayAmount As Global.System.Data.DataColumn
        
        Private columnTotalBalance As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AccountPayableMaster"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 编号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column编号
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AccountPayableMasterRowChanging As AccountPayableMasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AccountPayableMasterRowChanged As AccountPayableMasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AccountPayableMasterRowDeleting As AccountPayableMasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AccountPayableMasterRowDeleted As AccountPayableMasterRowChangeEventHandler
        
    End Class
    
End Class
