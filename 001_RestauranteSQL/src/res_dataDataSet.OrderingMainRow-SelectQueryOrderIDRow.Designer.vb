Partial Public Class res_dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrderingMainRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderingMain.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""OrderingMain""中列""Phone""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderingMain.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CustomerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderingMain.CustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""OrderingMain""中列""CustomerID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderingMain.CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderingMain.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""OrderingMain""中列""Status""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderingMain.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OrderID() As Integer
            Get
                Return CType(Me(Me.tableOrderingMain.OrderIDColumn),Integer)
            End Get
            Set
                Me(Me.tableOrderingMain.OrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Body() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrderingMain.BodyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""OrderingMain""中列""Body""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderingMain.BodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderingMain.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""OrderingMain""中列""CompanyName""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderingMain.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableOrderingMain.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPhoneNull()
            Me(Me.tableOrderingMain.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableOrderingMain.CustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCustomerIDNull()
            Me(Me.tableOrderingMain.CustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableOrderingMain.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStatusNull()
            Me(Me.tableOrderingMain.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBodyNull() As Boolean
            Return Me.IsNull(Me.tableOrderingMain.BodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBodyNull()
            Me(Me.tableOrderingMain.BodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableOrderingMain.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCompanyNameNull()
            Me(Me.tableOrderingMain.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetOrdersRows() As OrdersRow()
            If (Me.Table.ChildRelations("FK_Orders_Customers2") Is Nothing) Then
                Return New OrdersRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Orders_Customers2")),OrdersRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SelectQueryFindRow
        Inherits Global.System.Data.DataRow
        
        Private tableSelectQueryFind As SelectQueryFindDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSelectQueryFind = CType(Me.Table,SelectQueryFindDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProductID() As Integer
            Get
                Return CType(Me(Me.tableSelectQueryFind.ProductIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSelectQueryFind.ProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserCode() As String
            Get
                Return CType(Me(Me.tableSelectQueryFind.UserCodeColumn),String)
            End Get
            Set
                Me(Me.tableSelectQueryFind.UserCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProductName() As String
            Get
                Return CType(Me(Me.tableSelectQueryFind.ProductNameColumn),String)
            End Get
            Set
                Me(Me.tableSelectQueryFind.ProductNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property QuantityTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryFind.QuantityTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryFind""中列""QuantityTotal""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryFind.QuantityTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UnitPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryFind.UnitPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryFind""中列""UnitPrice""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryFind.UnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UnitsInStock() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryFind.UnitsInStockColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryFind""中列""UnitsInStock""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryFind.UnitsInStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UnitsOnOrder() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryFind.UnitsOnOrderColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryFind""中列""UnitsOnOrder""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryFind.UnitsOnOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UnitPrice2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryFind.UnitPrice2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryFind""中列""UnitPrice2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryFind.UnitPrice2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UnitPrice3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryFind.UnitPrice3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryFind""中列""UnitPrice3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryFind.UnitPrice3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UnitPrice4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryFind.UnitPrice4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryFind""中列""UnitPrice4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryFind.UnitPrice4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PricePurchase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryFind.PricePurchaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryFind""中列""PricePurchase""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryFind.PricePurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryFind.RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryFind""中列""Remark""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryFind.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Discount() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryFind.DiscountColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryFind""中列""Discount""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryFind.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsQuantityTotalNull() As Boolean
            Return Me.IsNull(Me.tableSelectQueryFind.QuantityTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetQuantityTotalNull()
            Me(Me.tableSelectQueryFind.QuantityTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUnitPriceNull() As Boolean
            Return Me.IsNull(Me.tableSelectQueryFind.UnitPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUnitPriceNull()
            Me(Me.tableSelectQueryFind.UnitPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUnitsInStockNull() As Boolean
            Return Me.IsNull(Me.tableSelectQueryFind.UnitsInStockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUnitsInStockNull()
            Me(Me.tableSelectQueryFind.UnitsInStockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUnitsOnOrderNull() As Boolean
            Return Me.IsNull(Me.tableSelectQueryFind.UnitsOnOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUnitsOnOrderNull()
            Me(Me.tableSelectQueryFind.UnitsOnOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUnitPrice2Null() As Boolean
            Return Me.IsNull(Me.tableSelectQueryFind.UnitPrice2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUnitPrice2Null()
            Me(Me.tableSelectQueryFind.UnitPrice2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUnitPrice3Null() As Boolean
            Return Me.IsNull(Me.tableSelectQueryFind.UnitPrice3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUnitPrice3Null()
            Me(Me.tableSelectQueryFind.UnitPrice3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUnitPrice4Null() As Boolean
            Return Me.IsNull(Me.tableSelectQueryFind.UnitPrice4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUnitPrice4Null()
            Me(Me.tableSelectQueryFind.UnitPrice4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPricePurchaseNull() As Boolean
            Return Me.IsNull(Me.tableSelectQueryFind.PricePurchaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPricePurchaseNull()
            Me(Me.tableSelectQueryFind.PricePurchaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tableSelectQueryFind.RemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRemarkNull()
            Me(Me.tableSelectQueryFind.RemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDiscountNull() As Boolean
            Return Me.IsNull(Me.tableSelectQueryFind.DiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDiscountNull()
            Me(Me.tableSelectQueryFind.DiscountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class SelectQueryOrderIDRow
        Inherits Global.System.Data.DataRow
        
        Private tableSelectQueryOrderID As SelectQueryOrderIDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSelectQueryOrderID = CType(Me.Table,SelectQueryOrderIDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OrderID() As Integer
            Get
                Return CType(Me(Me.tableSelectQueryOrderID.OrderIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSelectQueryOrderID.OrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CustomerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryOrderID.CustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryOrderID""中列""CustomerID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryOrderID.CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EmployeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryOrderID.EmployeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryOrderID""中列""EmployeeID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryOrderID.EmployeeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OrderDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryOrderID.OrderDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryOrderID""中列""OrderDate""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryOrderID.OrderDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OrderTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryOrderID.OrderTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryOrderID""中列""OrderTime""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryOrderID.OrderTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Final() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryOrderID.FinalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryOrderID""中列""Final""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryOrderID.FinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryOrderID.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryOrderID""中列""Status""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryOrderID.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Del() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryOrderID.DelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryOrderID""中列""Del""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryOrderID.DelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FacturaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryOrderID.FacturaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryOrderID""中列""FacturaID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryOrderID.FacturaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AlbaranID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryOrderID.AlbaranIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryOrderID""中列""AlbaranID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryOrderID.AlbaranIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RequiredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryOrderID.RequiredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryOrderID""中列""RequiredDate""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryOrderID.RequiredDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ShippedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryOrderID.ShippedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryOrderID""中列""ShippedDate""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryOrderID.ShippedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ShipVia() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryOrderID.ShipViaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryOrderID""中列""ShipVia""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryOrderID.ShipViaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Freight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryOrderID.FreightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryOrderID""中列""Freight""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryOrderID.FreightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ShipName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryOrderID.ShipNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryOrderID""中列""ShipName""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryOrderID.ShipNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ShipAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectQueryOrderID.ShipAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SelectQueryOrderID""中列""ShipAddress""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectQueryOrderID.ShipAddressColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
