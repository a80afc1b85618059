Option Strict Off
Option Explicit On

Partial Public Class res_dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Orders_hitoryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory.OrderTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory""中列""OrderTime""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory.OrderTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FacturaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory.FacturaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory""中列""FacturaID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory.FacturaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RequiredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory.RequiredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory""中列""RequiredDate""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory.RequiredDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShippedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory.ShippedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory""中列""ShippedDate""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory.ShippedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory.RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory""中列""Remark""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory.SubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory""中列""SubTotal""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory.PayModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory""中列""PayMode""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory.PayModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory.CashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory""中列""Cash""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory.CashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VISA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory.VISAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory""中列""VISA""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory.VISAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayOthers() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory.PayOthersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory""中列""PayOthers""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory.PayOthersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Body() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory.BodyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory""中列""Body""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory.BodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory.CustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerIDNull()
            Me(Me.tableOrders_hitory.CustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderDateNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory.OrderDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderDateNull()
            Me(Me.tableOrders_hitory.OrderDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderTimeNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory.OrderTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderTimeNull()
            Me(Me.tableOrders_hitory.OrderTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFacturaIDNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory.FacturaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFacturaIDNull()
            Me(Me.tableOrders_hitory.FacturaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRequiredDateNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory.RequiredDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRequiredDateNull()
            Me(Me.tableOrders_hitory.RequiredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShippedDateNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory.ShippedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShippedDateNull()
            Me(Me.tableOrders_hitory.ShippedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory.RemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarkNull()
            Me(Me.tableOrders_hitory.RemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory.SubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubTotalNull()
            Me(Me.tableOrders_hitory.SubTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayModeNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory.PayModeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayModeNull()
            Me(Me.tableOrders_hitory.PayModeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCashNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory.CashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCashNull()
            Me(Me.tableOrders_hitory.CashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVISANull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory.VISAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVISANull()
            Me(Me.tableOrders_hitory.VISAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayOthersNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory.PayOthersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayOthersNull()
            Me(Me.tableOrders_hitory.PayOthersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBodyNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory.BodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBodyNull()
            Me(Me.tableOrders_hitory.BodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOrders_hitory_DetailsRows() As Orders_hitory_DetailsRow()
            If (Me.Table.ChildRelations("Orders_hitory_Orders_hitory_Details") Is Nothing) Then
                Return New Orders_hitory_DetailsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Orders_hitory_Orders_hitory_Details")),Orders_hitory_DetailsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''表示绑定到 DataTable 的强类型行。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Orders_hitory_mounthRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrders_hitory_mounth As Orders_hitory_mounthDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrders_hitory_mounth = CType(Me.Table,Orders_hitory_mounthDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory_mounth.OrderDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory_mounth""中列""OrderDate""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory_mounth.OrderDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory_mounth.SubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory_mounth""中列""SubTotal""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory_mounth.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayOthers() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory_mounth.PayOthersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory_mounth""中列""PayOthers""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory_mounth.PayOthersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VISA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory_mounth.VISAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory_mounth""中列""VISA""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory_mounth.VISAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory_mounth.CashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory_mounth""中列""Cash""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory_mounth.CashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderDateNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory_mounth.OrderDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderDateNull()
            Me(Me.tableOrders_hitory_mounth.OrderDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory_mounth.SubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubTotalNull()
            Me(Me.tableOrders_hitory_mounth.SubTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayOthersNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory_mounth.PayOthersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayOthersNull()
            Me(Me.tableOrders_hitory_mounth.PayOthersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVISANull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory_mounth.VISAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVISANull()
            Me(Me.tableOrders_hitory_mounth.VISAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCashNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory_mounth.CashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCashNull()
            Me(Me.tableOrders_hitory_mounth.CashColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StreeName1Row
        Inherits Global.System.Data.DataRow
        
        Private tableStreeName1 As StreeName1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStreeName1 = CType(Me.Table,StreeName1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 编号() As Integer
            Get
                Return CType(Me(Me.tableStreeName1.编号Column),Integer)
            End Get
            Set
                Me(Me.tableStreeName1.编号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StreeName() As String
            Get
                Return CType(Me(Me.tableStreeName1.StreeNameColumn),String)
            End Get
            Set
                Me(Me.tableStreeName1.StreeNameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''表示绑定到 DataTable 的强类型行。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Orders_hitory_DetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrders_hitory_Details As Orders_hitory_DetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrders_hitory_Details = CType(Me.Table,Orders_hitory_DetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FacturaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory_Details.FacturaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory_Details""中列""FacturaID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory_Details.FacturaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory_Details.UserCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory_Details""中列""UserCode""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory_Details.UserCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory_Details.ProductNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory_Details""中列""ProductName""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory_Details.ProductNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitPrice() As Decimal
            Get
                Return CType(Me(Me.tableOrders_hitory_Details.UnitPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableOrders_hitory_Details.UnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Integer
            Get
                Return CType(Me(Me.tableOrders_hitory_Details.QuantityColumn),Integer)
            End Get
            Set
                Me(Me.tableOrders_hitory_Details.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As Single
            Get
                Return CType(Me(Me.tableOrders_hitory_Details.DiscountColumn),Single)
            End Get
            Set
                Me(Me.tableOrders_hitory_Details.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax() As Single
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory_Details.TaxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory_Details""中列""Tax""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory_Details.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subtotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrders_hitory_Details.SubtotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_hitory_Details""中列""Subtotal""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrders_hitory_Details.SubtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Orders_hitoryRow() As Orders_hitoryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Orders_hitory_Orders_hitory_Details")),Orders_hitoryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Orders_hitory_Orders_hitory_Details"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFacturaIDNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory_Details.FacturaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFacturaIDNull()
            Me(Me.tableOrders_hitory_Details.FacturaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserCodeNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory_Details.UserCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserCodeNull()
            Me(Me.tableOrders_hitory_Details.UserCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory_Details.ProductNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductNameNull()
            Me(Me.tableOrders_hitory_Details.ProductNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory_Details.TaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxNull()
            Me(Me.tableOrders_hitory_Details.TaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubtotalNull() As Boolean
            Return Me.IsNull(Me.tableOrders_hitory_Details.SubtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubtotalNull()
            Me(Me.tableOrders_hitory_Details.SubtotalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''表示绑定到 DataTable 的强类型行。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataTableTakeAwayRow
        Inherits Global.System.Data.DataRow
        
        Private tableDataTableTakeAway As DataTableTakeAwayDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataTableTakeAway = CType(Me.Table,DataTableTakeAwayDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDataTableTakeAway.SubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""DataTableTakeAway""中列""SubTotal""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTableTakeAway.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableDataTableTakeAway.SubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubTotalNull()
            Me(Me.tableDataTableTakeAway.SubTotalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''表示绑定到 DataTable 的强类型行。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TopSaleRow
        Inherits Global.System.Data.DataRow
        
        Private tableTopSale As TopSaleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTopSale = CType(Me.Table,TopSaleDataTable)
        End Sub
        
    End Class
    
End Class
