Partial Public Class res_dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Orders_pay_delayRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrders_pay_delay As Orders_pay_delayDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayModeNull()
            Me(Me.tableOrders_pay_delay.PayModeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCashNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay.CashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCashNull()
            Me(Me.tableOrders_pay_delay.CashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVISANull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay.VISAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVISANull()
            Me(Me.tableOrders_pay_delay.VISAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayOthersNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay.PayOthersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayOthersNull()
            Me(Me.tableOrders_pay_delay.PayOthersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBodyNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay.BodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBodyNull()
            Me(Me.tableOrders_pay_delay.BodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOrders_pay_delay_DetailsRows() As Orders_pay_delay_DetailsRow()
            If (Me.Table.ChildRelations("Orders_pay_delay_Orders_pay_delay_Details") Is Nothing) Then
                Return New Orders_pay_delay_DetailsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Orders_pay_delay_Orders_pay_delay_Details")),Orders_pay_delay_DetailsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Orders_pay_delay_DetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrders_pay_delay_Details As Orders_pay_delay_DetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrders_pay_delay_Details = CType(Me.Table,Orders_pay_delay_DetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrders_pay_delay_Details.OrderIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Orders_pay_delay_Details””中列““OrderID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_pay_delay_Details.OrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrders_pay_delay_Details.UserCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Orders_pay_delay_Details””中列““UserCode””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_pay_delay_Details.UserCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrders_pay_delay_Details.ProductNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Orders_pay_delay_Details””中列““ProductName””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_pay_delay_Details.ProductNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitPrice() As Decimal
            Get
                Return CType(Me(Me.tableOrders_pay_delay_Details.UnitPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableOrders_pay_delay_Details.UnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Integer
            Get
                Return CType(Me(Me.tableOrders_pay_delay_Details.QuantityColumn),Integer)
            End Get
            Set
                Me(Me.tableOrders_pay_delay_Details.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As Single
            Get
                Return CType(Me(Me.tableOrders_pay_delay_Details.DiscountColumn),Single)
            End Get
            Set
                Me(Me.tableOrders_pay_delay_Details.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax() As Single
            Get
                Try 
                    Return CType(Me(Me.tableOrders_pay_delay_Details.TaxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Orders_pay_delay_Details””中列““Tax””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_pay_delay_Details.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Orders_pay_delayRow() As Orders_pay_delayRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Orders_pay_delay_Orders_pay_delay_Details")),Orders_pay_delayRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Orders_pay_delay_Orders_pay_delay_Details"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderIDNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay_Details.OrderIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderIDNull()
            Me(Me.tableOrders_pay_delay_Details.OrderIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserCodeNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay_Details.UserCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserCodeNull()
            Me(Me.tableOrders_pay_delay_Details.UserCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay_Details.ProductNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductNameNull()
            Me(Me.tableOrders_pay_delay_Details.ProductNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay_Details.TaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxNull()
            Me(Me.tableOrders_pay_delay_Details.TaxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Orders_pay_delay_sumaRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrders_pay_delay_suma As Orders_pay_delay_sumaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrders_pay_delay_suma = CType(Me.Table,Orders_pay_delay_sumaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrders_pay_delay_suma.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Orders_pay_delay_suma””中列““Phone””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_pay_delay_suma.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Return CType(Me(Me.tableOrders_pay_delay_suma.CompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableOrders_pay_delay_suma.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIP_ID() As String
            Get
                Return CType(Me(Me.tableOrders_pay_delay_suma.VIP_IDColumn),String)
            End Get
            Set
                Me(Me.tableOrders_pay_delay_suma.VIP_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Orders() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrders_pay_delay_suma.OrdersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Orders_pay_delay_suma””中列““Orders””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_pay_delay_suma.OrdersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrders_pay_delay_suma.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Orders_pay_delay_suma””中列““Total””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_pay_delay_suma.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay_suma.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tableOrders_pay_delay_suma.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrdersNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay_suma.OrdersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrdersNull()
            Me(Me.tableOrders_pay_delay_suma.OrdersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay_suma.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableOrders_pay_delay_suma.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOrders_pay_delayRows() As Orders_pay_delayRow()
            If (Me.Table.ChildRelations("Orders_pay_delay_suma_Orders_pay_delay") Is Nothing) Then
                Return New Orders_pay_delayRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Orders_pay_delay_suma_Orders_pay_delay")),Orders_pay_delayRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SysInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableSysInfo As SysInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSysInfo = CType(Me.Table,SysInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DBver() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysInfo.DBverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““SysInfo””中列““DBver””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSysInfo.DBverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVOICE_PERCENTN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysInfo.INVOICE_PERCENTNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““SysInfo””中列““INVOICE_PERCENTN””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSysInfo.INVOICE_PERCENTNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDBverNull() As Boolean
            Return Me.IsNull(Me.tableSysInfo.DBverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDBverNull()
            Me(Me.tableSysInfo.DBverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINVOICE_PERCENTNNull() As Boolean
            Return Me.IsNull(Me.tableSysInfo.INVOICE_PERCENTNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINVOICE_PERCENTNNull()
            Me(Me.tableSysInfo.INVOICE_PERCENTNColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Sys_log_AllRow
        Inherits Global.System.Data.DataRow
        
        Private tableSys_log_All As Sys_log_AllDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSys_log_All = CType(Me.Table,Sys_log_AllDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableSys_log_All.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSys_log_All.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSys_log_All.OrderIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Sys_log_All””中列““OrderID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSys_log_All.OrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSys_log_All.OrderDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Sys_log_All””中列““OrderDate””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSys_log_All.OrderDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Employye() As String
            Get
                Try 
                    Return CType(Me(Me.tableSys_log_All.EmployyeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Sys_log_All””中列““Employye””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSys_log_All.EmployyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSys_log_All.SubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Sys_log_All””中列““SubTotal””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSys_log_All.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderIDNull() As Boolean
            Return Me.IsNull(Me.tableSys_log_All.OrderIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderIDNull()
            Me(Me.tableSys_log_All.OrderIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderDateNull() As Boolean
            Return Me.IsNull(Me.tableSys_log_All.OrderDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderDateNull()
            Me(Me.tableSys_log_All.OrderDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmployyeNull() As Boolean
            Return Me.IsNull(Me.tableSys_log_All.EmployyeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmployyeNull()
            Me(Me.tableSys_log_All.EmployyeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableSys_log_All.SubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubTotalNull()
            Me(Me.tableSys_log_All.SubTotalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Sys_log_All1Row
        Inherits Global.System.Data.DataRow
        
        Private tableSys_log_All1 As Sys_log_All1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSys_log_All1 = CType(Me.Table,Sys_log_All1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSys_log_All1.OrderIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Sys_log_All1””中列““OrderID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSys_log_All1.OrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderIDNull() As Boolean
            Return Me.IsNull(Me.tableSys_log_All1.OrderIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderIDNull()
            Me(Me.tableSys_log_All1.OrderIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DSP_CONFIGRow
        Inherits Global.System.Data.DataRow
        
        Private tableDSP_CONFIG As DSP_CONFIGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDSP_CONFIG = CType(Me.Table,DSP_CONFIGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableDSP_CONFIG.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDSP_CONFIG.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property String1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSP_CONFIG.String1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DSP_CONFIG””中列““String1””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDSP_CONFIG.String1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property String2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSP_CONFIG.String2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DSP_CONFIG””中列““String2””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDSP_CONFIG.String2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property String3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSP_CONFIG.String3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DSP_CONFIG””中列““String3””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDSP_CONFIG.String3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property String4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSP_CONFIG.String4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DSP_CONFIG””中列““String4””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDSP_CONFIG.String4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property String5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSP_CONFIG.String5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DSP_CONFIG””中列““String5””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDSP_CONFIG.String5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property String6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSP_CONFIG.String6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DSP_CONFIG””中列““String6””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDSP_CONFIG.String6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property String7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSP_CONFIG.String7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DSP_CONFIG””中列““String7””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDSP_CONFIG.String7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property String8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSP_CONFIG.String8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DSP_CONFIG””中列““String8””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDSP_CONFIG.String8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property String9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSP_CONFIG.String9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DSP_CONFIG””中列““String9””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDSP_CONFIG.String9Column) = value
            End Set
        End Property
        
    End Class
    
End Class
