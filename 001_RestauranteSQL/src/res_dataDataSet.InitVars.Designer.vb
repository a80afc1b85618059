Partial Public Class res_dataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAccountPayableMaster = CType(MyBase.Tables("AccountPayableMaster"),AccountPayableMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountPayableMaster) Is Nothing) Then
                Me.tableAccountPayableMaster.InitVars
            End If
        End If
        Me.tableCategories = CType(MyBase.Tables("Categories"),CategoriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCategories) Is Nothing) Then
                Me.tableCategories.InitVars
            End If
        End If
        Me.tableCityName = CType(MyBase.Tables("CityName"),CityNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCityName) Is Nothing) Then
                Me.tableCityName.InitVars
            End If
        End If
        Me.tableColor = CType(MyBase.Tables("Color"),ColorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableColor) Is Nothing) Then
                Me.tableColor.InitVars
            End If
        End If
        Me.tableCustomers = CType(MyBase.Tables("Customers"),CustomersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomers) Is Nothing) Then
                Me.tableCustomers.InitVars
            End If
        End If
        Me.tableEmployees = CType(MyBase.Tables("Employees"),EmployeesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployees) Is Nothing) Then
                Me.tableEmployees.InitVars
            End If
        End If
        Me.tableExpenseIncome = CType(MyBase.Tables("ExpenseIncome"),ExpenseIncomeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpenseIncome) Is Nothing) Then
                Me.tableExpenseIncome.InitVars
            End If
        End If
        Me.tableExpenseIncomeText = CType(MyBase.Tables("ExpenseIncomeText"),ExpenseIncomeTextDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpenseIncomeText) Is Nothing) Then
                Me.tableExpenseIncomeText.InitVars
            End If
        End If
        Me.tableOrder_Details = CType(MyBase.Tables("Order Details"),Order_DetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Details) Is Nothing) Then
                Me.tableOrder_Details.InitVars
            End If
        End If
        Me.tableOrders = CType(MyBase.Tables("Orders"),OrdersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrders) Is Nothing) Then
                Me.tableOrders.InitVars
            End If
        End If
        Me.tableProducts = CType(MyBase.Tables("Products"),ProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProducts) Is Nothing) Then
                Me.tableProducts.InitVars
            End If
        End If
        Me.tablePurchase = CType(MyBase.Tables("Purchase"),PurchaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase) Is Nothing) Then
                Me.tablePurchase.InitVars
            End If
        End If
        Me.tablePurchase_Details = CType(MyBase.Tables("Purchase Details"),Purchase_DetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase_Details) Is Nothing) Then
                Me.tablePurchase_Details.InitVars
            End If
        End If
        Me.tablePurchaseMaster = CType(MyBase.Tables("PurchaseMaster"),PurchaseMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchaseMaster) Is Nothing) Then
                Me.tablePurchaseMaster.InitVars
            End If
        End If
        Me.tableShippers = CType(MyBase.Tables("Shippers"),ShippersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShippers) Is Nothing) Then
                Me.tableShippers.InitVars
            End If
        End If
        Me.tableStreeName = CType(MyBase.Tables("StreeName"),StreeNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStreeName) Is Nothing) Then
                Me.tableStreeName.InitVars
            End If
        End If
        Me.tableString = CType(MyBase.Tables("String"),StringDataTable)
        If (initTable = true) Then
            If (Not (Me.tableString) Is Nothing) Then
                Me.tableString.InitVars
            End If
        End If
        Me.tableSuppliers = CType(MyBase.Tables("Suppliers"),SuppliersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSuppliers) Is Nothing) Then
                Me.tableSuppliers.InitVars
            End If
        End If
        Me.tableTable1 = CType(MyBase.Tables("Table1"),Table1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTable1) Is Nothing) Then
                Me.tableTable1.InitVars
            End If
        End If
        Me.tableVouchers = CType(MyBase.Tables("Vouchers"),VouchersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVouchers) Is Nothing) Then
                Me.tableVouchers.InitVars
            End If
        End If
        Me.tableOrder_Qry_Total = CType(MyBase.Tables("Order Qry Total"),Order_Qry_TotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Qry_Total) Is Nothing) Then
                Me.tableOrder_Qry_Total.InitVars
            End If
        End If
        Me.tableOrder_Subtotals_Day = CType(MyBase.Tables("Order Subtotals Day"),Order_Subtotals_DayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Subtotals_Day) Is Nothing) Then
                Me.tableOrder_Subtotals_Day.InitVars
            End If
        End If
        Me.tableOrderingMain = CType(MyBase.Tables("OrderingMain"),OrderingMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderingMain) Is Nothing) Then
                Me.tableOrderingMain.InitVars
            End If
        End If
        Me.tableSelectQueryFind = CType(MyBase.Tables("SelectQueryFind"),SelectQueryFindDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSelectQueryFind) Is Nothing) Then
                Me.tableSelectQueryFind.InitVars
            End If
        End If
        Me.tableSelectQueryOrderID = CType(MyBase.Tables("SelectQueryOrderID"),SelectQueryOrderIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSelectQueryOrderID) Is Nothing) Then
                Me.tableSelectQueryOrderID.InitVars
            End If
        End If
        Me.tableOrderingMainTakeAway = CType(MyBase.Tables("OrderingMainTakeAway"),OrderingMainTakeAwayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderingMainTakeAway) Is Nothing) Then
                Me.tableOrderingMainTakeAway.InitVars
            End If
        End If
        Me.tableOrderingMain1 = CType(MyBase.Tables("OrderingMain1"),OrderingMain1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderingMain1) Is Nothing) Then
                Me.tableOrderingMain1.InitVars
            End If
        End If
        Me.tableOrder_DayMoney = CType(MyBase.Tables("Order_DayMoney"),Order_DayMoneyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_DayMoney) Is Nothing) Then
                Me.tableOrder_DayMoney.InitVars
            End If
        End If
        Me.tableOrder_PayMode = CType(MyBase.Tables("Order_PayMode"),Order_PayModeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_PayMode) Is Nothing) Then
                Me.tableOrder_PayMode.InitVars
            End If
        End If
        Me.tableConfig = CType(MyBase.Tables("Config"),ConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig) Is Nothing) Then
                Me.tableConfig.InitVars
            End If
        End If
        Me.tableExpenseIncomeDetails = CType(MyBase.Tables("ExpenseIncomeDetails"),ExpenseIncomeDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpenseIncomeDetails) Is Nothing) Then
                Me.tableExpenseIncomeDetails.InitVars
            End If
        End If
        Me.tableExpenseIncomeTotal = CType(MyBase.Tables("ExpenseIncomeTotal"),ExpenseIncomeTotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpenseIncomeTotal) Is Nothing) Then
                Me.tableExpenseIncomeTotal.InitVars
            End If
        End If
        Me.tableOrder_DetailsTicket = CType(MyBase.Tables("Order DetailsTicket"),Order_DetailsTicketDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_DetailsTicket) Is Nothing) Then
                Me.tableOrder_DetailsTicket.InitVars
            End If
        End If
        Me.tableOrder_Subtotals_Day1 = CType(MyBase.Tables("Order Subtotals Day1"),Order_Subtotals_Day1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Subtotals_Day1) Is Nothing) Then
                Me.tableOrder_Subtotals_Day1.InitVars
            End If
        End If
        Me.tableOrders_hitory = CType(MyBase.Tables("Orders_hitory"),Orders_hitoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrders_hitory) Is Nothing) Then
                Me.tableOrders_hitory.InitVars
            End If
        End If
        Me.tableOrders_hitory_mounth = CType(MyBase.Tables("Orders_hitory_mounth"),Orders_hitory_mounthDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrders_hitory_mounth) Is Nothing) Then
                Me.tableOrders_hitory_mounth.InitVars
            End If
        End If
        Me.tableStreeName1 = CType(MyBase.Tables("StreeName1"),StreeName1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableStreeName1) Is Nothing) Then
                Me.tableStreeName1.InitVars
            End If
        End If
        Me.tableOrders_hitory_Details = CType(MyBase.Tables("Orders_hitory_Details"),Orders_hitory_DetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrders_hitory_Details) Is Nothing) Then
                Me.tableOrders_hitory_Details.InitVars
            End If
        End If
        Me.tableDataTableTakeAway = CType(MyBase.Tables("DataTableTakeAway"),DataTableTakeAwayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTableTakeAway) Is Nothing) Then
                Me.tableDataTableTakeAway.InitVars
            End If
        End If
        Me.tableTopSale = CType(MyBase.Tables("TopSale"),TopSaleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTopSale) Is Nothing) Then
                Me.tableTopSale.InitVars
            End If
        End If
        Me.tableCustomerPayDelay = CType(MyBase.Tables("CustomerPayDelay"),CustomerPayDelayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerPayDelay) Is Nothing) Then
                Me.tableCustomerPayDelay.InitVars
            End If
        End If
        Me.tableCustomerPayDelaySuma = CType(MyBase.Tables("CustomerPayDelaySuma"),CustomerPayDelaySumaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerPayDelaySuma) Is Nothing) Then
                Me.tableCustomerPayDelaySuma.InitVars
            End If
        End If
        Me.tableCustomerPayList = CType(MyBase.Tables("CustomerPayList"),CustomerPayListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerPayList) Is Nothing) Then
                Me.tableCustomerPayList.InitVars
            End If
        End If
        Me.tableOrders_pay_delay = CType(MyBase.Tables("Orders_pay_delay"),Orders_pay_delayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrders_pay_delay) Is Nothing) Then
                Me.tableOrders_pay_delay.InitVars
            End If
        End If
        Me.tableOrders_pay_delay_Details = CType(MyBase.Tables("Orders_pay_delay_Details"),Orders_pay_delay_DetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrders_pay_delay_Details) Is Nothing) Then
                Me.tableOrders_pay_delay_Details.InitVars
            End If
        End If
        Me.tableOrders_pay_delay_suma = CType(MyBase.Tables("Orders_pay_delay_suma"),Orders_pay_delay_sumaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrders_pay_delay_suma) Is Nothing) Then
                Me.tableOrders_pay_delay_suma.InitVars
            End If
        End If
        Me.tableSysInfo = CType(MyBase.Tables("SysInfo"),SysInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysInfo) Is Nothing) Then
                Me.tableSysInfo.InitVars
            End If
        End If
        Me.tableSys_log_All = CType(MyBase.Tables("Sys_log_All"),Sys_log_AllDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSys_log_All) Is Nothing) Then
                Me.tableSys_log_All.InitVars
            End If
        End If
        Me.tableSys_log_All1 = CType(MyBase.Tables("Sys_log_All1"),Sys_log_All1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSys_log_All1) Is Nothing) Then
                Me.tableSys_log_All1.InitVars
            End If
        End If
        Me.tableDSP_CONFIG = CType(MyBase.Tables("DSP_CONFIG"),DSP_CONFIGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDSP_CONFIG) Is Nothing) Then
                Me.tableDSP_CONFIG.InitVars
            End If
        End If
        Me.relationFK_Order_Details_Orders = Me.Relations("FK_Order Details_Orders")
        Me.relationFK_Order_Details_Products = Me.Relations("FK_Order Details_Products")
        Me.relationFK_Orders_Customers = Me.Relations("FK_Orders_Customers")
        Me.relationOrder_Subtotals_Day_Order_DayMoney = Me.Relations("Order Subtotals Day_Order_DayMoney")
        Me.relationOrder_Subtotals_Day_Order_PayMode = Me.Relations("Order Subtotals Day_Order_PayMode")
        Me.relationExpenseIncome_ExpenseIncomeText = Me.Relations("ExpenseIncome_ExpenseIncomeText")
        Me.relationExpenseIncomeText_ExpenseIncome = Me.Relations("ExpenseIncomeText_ExpenseIncome")
        Me.relationExpenseIncomeTotal_ExpenseIncomeDetails = Me.Relations("ExpenseIncomeTotal_ExpenseIncomeDetails")
        Me.relationFK_Order_Details_Products1 = Me.Relations("FK_Order Details_Products1")
        Me.relationFK_Order_Details_Orders1 = Me.Relations("FK_Order Details_Orders1")
        Me.relationFK_Orders_Customers1 = Me.Relations("FK_Orders_Customers1")
        Me.relationOrders_hitory_Orders_hitory_Details = Me.Relations("Orders_hitory_Orders_hitory_Details")
        Me.relationFK_Orders_Customers2 = Me.Relations("FK_Orders_Customers2")
        Me.relationOrders_pay_delay_Orders_pay_delay_Details = Me.Relations("Orders_pay_delay_Orders_pay_delay_Details")
        Me.relationOrders_pay_delay_suma_Orders_pay_delay = Me.Relations("Orders_pay_delay_suma_Orders_pay_delay")
        Me.relationFK_Orders_Customers3 = Me.Relations("FK_Orders_Customers3")
        Me.relationFK_Orders_Customers4 = Me.Relations("FK_Orders_Customers4")
        Me.relationFK_Orders_Customers5 = Me.Relations("FK_Orders_Customers5")
    End Sub
    
End Class
