Option Strict Off
Option Explicit On

Partial Public Class res_dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SelectQueryOrderIDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayOthersNull()
            Me(Me.tableSelectQueryOrderID.PayOthersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVouchersNull() As Boolean
            Return Me.IsNull(Me.tableSelectQueryOrderID.VouchersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVouchersNull()
            Me(Me.tableSelectQueryOrderID.VouchersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVouchersIDNull() As Boolean
            Return Me.IsNull(Me.tableSelectQueryOrderID.VouchersIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVouchersIDNull()
            Me(Me.tableSelectQueryOrderID.VouchersIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLimitDateNull() As Boolean
            Return Me.IsNull(Me.tableSelectQueryOrderID.LimitDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLimitDateNull()
            Me(Me.tableSelectQueryOrderID.LimitDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMakeVoucherNull() As Boolean
            Return Me.IsNull(Me.tableSelectQueryOrderID.MakeVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMakeVoucherNull()
            Me(Me.tableSelectQueryOrderID.MakeVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBodyNull() As Boolean
            Return Me.IsNull(Me.tableSelectQueryOrderID.BodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBodyNull()
            Me(Me.tableSelectQueryOrderID.BodyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OrderingMainTakeAwayRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrderingMainTakeAway As OrderingMainTakeAwayDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrderingMainTakeAway = CType(Me.Table,OrderingMainTakeAwayDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderingMainTakeAway.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““OrderingMainTakeAway””中列““Phone””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderingMainTakeAway.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderingMainTakeAway.CustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““OrderingMainTakeAway””中列““CustomerID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderingMainTakeAway.CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderingMainTakeAway.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““OrderingMainTakeAway””中列““Status””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderingMainTakeAway.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderID() As Integer
            Get
                Return CType(Me(Me.tableOrderingMainTakeAway.OrderIDColumn),Integer)
            End Get
            Set
                Me(Me.tableOrderingMainTakeAway.OrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Body() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrderingMainTakeAway.BodyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““OrderingMainTakeAway””中列““Body””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderingMainTakeAway.BodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableOrderingMainTakeAway.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tableOrderingMainTakeAway.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableOrderingMainTakeAway.CustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerIDNull()
            Me(Me.tableOrderingMainTakeAway.CustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableOrderingMainTakeAway.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableOrderingMainTakeAway.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBodyNull() As Boolean
            Return Me.IsNull(Me.tableOrderingMainTakeAway.BodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBodyNull()
            Me(Me.tableOrderingMainTakeAway.BodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOrdersRows() As OrdersRow()
            If (Me.Table.ChildRelations("FK_Orders_Customers3") Is Nothing) Then
                Return New OrdersRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Orders_Customers3")),OrdersRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OrderingMain1Row
        Inherits Global.System.Data.DataRow
        
        Private tableOrderingMain1 As OrderingMain1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrderingMain1 = CType(Me.Table,OrderingMain1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderingMain1.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““OrderingMain1””中列““Phone””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderingMain1.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderingMain1.CustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““OrderingMain1””中列““CustomerID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderingMain1.CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderingMain1.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““OrderingMain1””中列““Status””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderingMain1.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Body() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrderingMain1.BodyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““OrderingMain1””中列““Body””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderingMain1.BodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomersRow() As CustomersRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Orders_Customers5")),CustomersRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Orders_Customers5"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableOrderingMain1.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tableOrderingMain1.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableOrderingMain1.CustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerIDNull()
            Me(Me.tableOrderingMain1.CustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableOrderingMain1.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableOrderingMain1.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBodyNull() As Boolean
            Return Me.IsNull(Me.tableOrderingMain1.BodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBodyNull()
            Me(Me.tableOrderingMain1.BodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOrdersRows() As OrdersRow()
            If (Me.Table.ChildRelations("FK_Orders_Customers4") Is Nothing) Then
                Return New OrdersRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Orders_Customers4")),OrdersRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Order_DayMoneyRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrder_DayMoney As Order_DayMoneyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrder_DayMoney = CType(Me.Table,Order_DayMoneyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrder_DayMoney.OrderDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Order_DayMoney””中列““OrderDate””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrder_DayMoney.OrderDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrder_DayMoney.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Order_DayMoney””中列““Status””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrder_DayMoney.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrder_DayMoney.SubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Order_DayMoney””中列““SubTotal””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrder_DayMoney.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Order_Subtotals_DayRow() As Order_Subtotals_DayRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Order Subtotals Day_Order_DayMoney")),Order_Subtotals_DayRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Order Subtotals Day_Order_DayMoney"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderDateNull() As Boolean
            Return Me.IsNull(Me.tableOrder_DayMoney.OrderDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderDateNull()
            Me(Me.tableOrder_DayMoney.OrderDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableOrder_DayMoney.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableOrder_DayMoney.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableOrder_DayMoney.SubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubTotalNull()
            Me(Me.tableOrder_DayMoney.SubTotalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Order_PayModeRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrder_PayMode As Order_PayModeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrder_PayMode = CType(Me.Table,Order_PayModeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrder_PayMode.OrderDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Order_PayMode””中列““OrderDate””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrder_PayMode.OrderDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CashTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrder_PayMode.CashTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Order_PayMode””中列““CashTotal””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrder_PayMode.CashTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisaTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrder_PayMode.VisaTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Order_PayMode””中列““VisaTotal””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrder_PayMode.VisaTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayOthersTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrder_PayMode.PayOthersTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Order_PayMode””中列““PayOthersTotal””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrder_PayMode.PayOthersTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Order_Subtotals_DayRow() As Order_Subtotals_DayRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Order Subtotals Day_Order_PayMode")),Order_Subtotals_DayRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Order Subtotals Day_Order_PayMode"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderDateNull() As Boolean
            Return Me.IsNull(Me.tableOrder_PayMode.OrderDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderDateNull()
            Me(Me.tableOrder_PayMode.OrderDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCashTotalNull() As Boolean
            Return Me.IsNull(Me.tableOrder_PayMode.CashTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCashTotalNull()
            Me(Me.tableOrder_PayMode.CashTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisaTotalNull() As Boolean
            Return Me.IsNull(Me.tableOrder_PayMode.VisaTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisaTotalNull()
            Me(Me.tableOrder_PayMode.VisaTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayOthersTotalNull() As Boolean
            Return Me.IsNull(Me.tableOrder_PayMode.PayOthersTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayOthersTotalNull()
            Me(Me.tableOrder_PayMode.PayOthersTotalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ConfigRow
        Inherits Global.System.Data.DataRow
        
        Private tableConfig As ConfigDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig = CType(Me.Table,ConfigDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmployeeID() As Integer
            Get
                Return CType(Me(Me.tableConfig.EmployeeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableConfig.EmployeeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserID() As String
            Get
                Return CType(Me(Me.tableConfig.UserIDColumn),String)
            End Get
            Set
                Me(Me.tableConfig.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserPW() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.UserPWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Config””中列““UserPW””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.UserPWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Language() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.LanguageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Config””中列““Language””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.LanguageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderList() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig.OrderListColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Config””中列““OrderList””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.OrderListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Config() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig.ConfigColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Config””中列““Config””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.ConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReportDay() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig.ReportDayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Config””中列““ReportDay””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.ReportDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReportMonth() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig.ReportMonthColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Config””中列““ReportMonth””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.ReportMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReportHide() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig.ReportHideColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Config””中列““ReportHide””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.ReportHideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig.DelDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Config””中列““DelDB””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.DelDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditProduct() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig.EditProductColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Config””中列““EditProduct””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.EditProductColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
