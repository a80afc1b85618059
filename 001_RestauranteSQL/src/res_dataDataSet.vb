' Typed row classes for several tables of one DataSet, each turning untyped DataRow cell access
' into named, typed properties. Every property reads or writes through the row's indexer, using a
' column object from the row's owning typed table; the row keeps that table in a field set when it
' is built from a DataRowBuilder. Nullable columns have IsXNull and SetXNull pairs. Their getters
' turn the cast failure on DBNull into a StrongTypingException naming the table and column, so
' callers should test IsXNull before reading. Orders_pay_delayRow also reaches its summary parent
' row through a relation looked up by name.
Partial Public Class res_dataDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class TopSaleRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' TopSaleRow accessors get their column objects through tableTopSale, the owning table in
        ''' its typed form. ProductID's getter has no Try block, so a DBNull cell surfaces as a
        ''' plain InvalidCastException rather than a StrongTypingException. On a deleted row,
        ''' reading the current version of any cell throws DeletedRowInaccessibleException before
        ''' any conversion runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProductID() As Integer
            Get
                ' CType on the Object cell uses Visual Basic's runtime conversion, so the stored
                ' value only has to be convertible to Integer. DBNull is not convertible, and it
                ' throws.
                Return CType(Me(Me.tableTopSale.ProductIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                ' Assigning through the indexer lets DataRow convert the value to the column's
                ' DataType and raise the column-change events. If the row is attached and
                ' Unchanged, the assignment moves it to Modified. A value that cannot be converted
                ' is rejected with an exception instead of being stored.
                Me(Me.tableTopSale.ProductIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' UserCode may hold DBNull. IsUserCodeNull and SetUserCodeNull further down are its null
        ''' test and its null setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserCode() As String
            Get
                Try
                    Return CType(Me(Me.tableTopSale.UserCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is caught, and it is kept as the inner exception.
                    ' Any other exception from the indexer, for example
                    ' DeletedRowInaccessibleException, passes through unwrapped. The message names
                    ' the table and the column.
                    Throw New Global.System.Data.StrongTypingException("表""TopSale""中列""UserCode""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTopSale.UserCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ProductName follows the same wrapped-getter pattern as UserCode. Clearing it with
        ''' SetProductNameNull makes this getter throw until a new string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProductName() As String
            Get
                Try
                    Return CType(Me(Me.tableTopSale.ProductNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""TopSale""中列""ProductName""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTopSale.ProductNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For example, if a QuantityTotal cell holds DBNull, IsQuantityTotalNull returns True, and
        ''' reading QuantityTotal throws StrongTypingException whose InnerException is the
        ''' InvalidCastException from the Integer cast. Code that sums quantities across rows must
        ''' skip such rows, or the loop stops at the first one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property QuantityTotal() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTopSale.QuantityTotalColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""TopSale""中列""QuantityTotal""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTopSale.QuantityTotalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Subtotal is exposed as Double, while the money properties of the other rows in this
        ''' class are Decimal. Totals read here and added together can carry binary floating-point
        ''' rounding: for example, 0.1 + 0.2 computed as Double is not exactly 0.3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Subtotal() As Double
            Get
                Try
                    Return CType(Me(Me.tableTopSale.SubtotalColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""TopSale""中列""Subtotal""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableTopSale.SubtotalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The setter accepts any string. The only limits are the column's own, such as MaxLength
        ''' or AllowDBNull, which DataRow enforces on assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Status() As String
            Get
                Try
                    Return CType(Me(Me.tableTopSale.StatusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""TopSale""中列""Status""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTopSale.StatusColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DataRow.IsNull checks the current version of the cell and is True when it holds DBNull.
        ''' Calling this first is the only way to read UserCode without risking the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUserCodeNull() As Boolean
            Return Me.IsNull(Me.tableTopSale.UserCodeColumn)
        End Function

        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value. Writing it marks the cell null, and
        ''' DataRow throws NoNullAllowedException if the column does not allow nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUserCodeNull()
            Me(Me.tableTopSale.UserCodeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the ProductName getter. A True result means reading ProductName will throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tableTopSale.ProductNameColumn)
        End Function

        ''' <summary>
        ''' Changes only this one cell, and it changes RowState just as a normal assignment would.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProductNameNull()
            Me(Me.tableTopSale.ProductNameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Use before reading QuantityTotal, as in the example above the property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsQuantityTotalNull() As Boolean
            Return Me.IsNull(Me.tableTopSale.QuantityTotalColumn)
        End Function

        ''' <summary>
        ''' After this call, IsQuantityTotalNull returns True until an Integer is assigned again
        ''' through QuantityTotal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetQuantityTotalNull()
            Me(Me.tableTopSale.QuantityTotalColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True means Subtotal holds DBNull, and the Double getter would throw
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSubtotalNull() As Boolean
            Return Me.IsNull(Me.tableTopSale.SubtotalColumn)
        End Function

        ''' <summary>
        ''' Clears Subtotal only; QuantityTotal and the other cells keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSubtotalNull()
            Me(Me.tableTopSale.SubtotalColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Status getter in the same way the other Is methods guard theirs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableTopSale.StatusColumn)
        End Function

        ''' <summary>
        ''' Marks Status as DBNull, after which the Status getter throws until a string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStatusNull()
            Me(Me.tableTopSale.StatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    ''' <summary>
    ''' Typed row for the CustomerPayDelay table. The getters for id, RequiredDate, OrderID,
    ''' CustomerID, SubTotal and Employe have no Try block, so DBNull in those cells surfaces as a
    ''' raw InvalidCastException. Only CompanyName, Remark and Paid have null tests and null
    ''' setters.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class CustomerPayDelayRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table in its typed form, cached once so that accessors need no cast on each
        ''' call. It stays valid for the row's lifetime, because a DataRow never moves to another
        ''' table.
        ''' </summary>
        Private tableCustomerPayDelay As CustomerPayDelayDataTable

        ''' <summary>
        ''' DataRow has no public constructor. The DataRowBuilder comes from the table when it
        ''' creates a row, so new rows are obtained from the table rather than with New. Friend
        ''' keeps the constructor inside this assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is available only after MyBase.New(rb) has run, so the cast must come
            ' second. If the builder belongs to a table of another type, the cast throws and no
            ' row is produced.
            Me.tableCustomerPayDelay = CType(Me.Table, CustomerPayDelayDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property id() As Integer
            Get
                ' With no wrapper, a DBNull id raises InvalidCastException straight from the
                ' Integer conversion.
                Return CType(Me(Me.tableCustomerPayDelay.idColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableCustomerPayDelay.idColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RequiredDate() As Date
            Get
                ' RequiredDate is read as a Visual Basic Date, which is a DateTime carrying both
                ' date and time parts.
                Return CType(Me(Me.tableCustomerPayDelay.RequiredDateColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableCustomerPayDelay.RequiredDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OrderID() As Integer
            Get
                ' OrderID is Integer here. The same cell on Orders_pay_delayRow is also Integer,
                ' so values can be copied directly between the two rows.
                Return CType(Me(Me.tableCustomerPayDelay.OrderIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableCustomerPayDelay.OrderIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CustomerID() As Integer
            Get
                ' CustomerID is Integer in this row, but String in Orders_pay_delayRow. Code that
                ' matches or copies customers between the two must convert explicitly.
                Return CType(Me(Me.tableCustomerPayDelay.CustomerIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableCustomerPayDelay.CustomerIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CompanyName may be DBNull in this table. In CustomerPayDelaySumaRow the same name has no
        ''' wrapper and no null helper.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CompanyName() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerPayDelay.CompanyNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""CustomerPayDelay""中列""CompanyName""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCustomerPayDelay.CompanyNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SubTotal() As Decimal
            Get
                ' Decimal keeps money amounts exact, so SubTotal and Paid can be compared without
                ' floating-point drift.
                Return CType(Me(Me.tableCustomerPayDelay.SubTotalColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableCustomerPayDelay.SubTotalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Employe() As String
            Get
                ' Employe has no wrapper and no null helper, so a DBNull here throws
                ' InvalidCastException directly.
                Return CType(Me(Me.tableCustomerPayDelay.EmployeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableCustomerPayDelay.EmployeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Remark() As String
            Get
                ' Remark is optional text. Test IsRemarkNull before reading it.
                Try
                    Return CType(Me(Me.tableCustomerPayDelay.RemarkColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""CustomerPayDelay""中列""Remark""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCustomerPayDelay.RemarkColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Paid may be DBNull. For example, summing Paid over all rows throws StrongTypingException
        ''' at the first null row unless IsPaidNull is checked, and such rows are then skipped or
        ''' counted as zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Paid() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableCustomerPayDelay.PaidColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""CustomerPayDelay""中列""Paid""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableCustomerPayDelay.PaidColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True means the CompanyName getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableCustomerPayDelay.CompanyNameColumn)
        End Function

        ''' <summary>
        ''' Clears CompanyName. If the column does not allow nulls, the assignment throws
        ''' NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCompanyNameNull()
            Me(Me.tableCustomerPayDelay.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Remark getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tableCustomerPayDelay.RemarkColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in Remark. Afterwards IsRemarkNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRemarkNull()
            Me(Me.tableCustomerPayDelay.RemarkColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Paid getter described above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPaidNull() As Boolean
            Return Me.IsNull(Me.tableCustomerPayDelay.PaidColumn)
        End Function

        ''' <summary>
        ''' After this call, Paid reads throw until a Decimal is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPaidNull()
            Me(Me.tableCustomerPayDelay.PaidColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    ''' <summary>
    ''' Typed row for the CustomerPayDelaySuma table, holding one customer's identity, phone and
    ''' total. Only Phone and Total are wrapped and have null helpers; CustomerID and CompanyName
    ''' throw a plain InvalidCastException on DBNull.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class CustomerPayDelaySumaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cached by the constructor and read by every accessor in this class.
        ''' </summary>
        Private tableCustomerPayDelaySuma As CustomerPayDelaySumaDataTable

        ''' <summary>
        ''' Called with the table's DataRowBuilder when the table creates a row. It is not meant to
        ''' be called by user code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast follows the base constructor because Table is set there.
            Me.tableCustomerPayDelaySuma = CType(Me.Table, CustomerPayDelaySumaDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CustomerID() As Integer
            Get
                ' No wrapper, so a DBNull CustomerID throws InvalidCastException.
                Return CType(Me(Me.tableCustomerPayDelaySuma.CustomerIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableCustomerPayDelaySuma.CustomerIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CompanyName() As String
            Get
                ' Unlike CustomerPayDelayRow.CompanyName, this getter has no wrapper, and the
                ' class offers no null test for CompanyName.
                Return CType(Me(Me.tableCustomerPayDelaySuma.CompanyNameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableCustomerPayDelaySuma.CompanyNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Phone is optional. Test IsPhoneNull before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Phone() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerPayDelaySuma.PhoneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""CustomerPayDelaySuma""中列""Phone""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCustomerPayDelaySuma.PhoneColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Total is Decimal and may be DBNull, for example if no amount was stored. A caller
        ''' treating a missing total as zero must check IsTotalNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Total() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableCustomerPayDelaySuma.TotalColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""CustomerPayDelaySuma""中列""Total""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableCustomerPayDelaySuma.TotalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True means the Phone getter would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableCustomerPayDelaySuma.PhoneColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull to Phone; other cells are not touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPhoneNull()
            Me(Me.tableCustomerPayDelaySuma.PhoneColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Total getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableCustomerPayDelaySuma.TotalColumn)
        End Function

        ''' <summary>
        ''' Clears Total. Any later read through Total throws until a value is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTotalNull()
            Me(Me.tableCustomerPayDelaySuma.TotalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    ''' <summary>
    ''' Typed row for the CustomerPayList table, with three cells: id, date and amount paid. None of
    ''' its getters has a wrapper, and there are no null helpers, so any DBNull cell throws
    ''' InvalidCastException on read.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class CustomerPayListRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cached by the constructor below.
        ''' </summary>
        Private tableCustomerPayList As CustomerPayListDataTable

        ''' <summary>
        ''' Built only from the table's DataRowBuilder, like the other rows here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast must follow the base constructor, because Table is set there.
            Me.tableCustomerPayList = CType(Me.Table, CustomerPayListDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableCustomerPayList.idColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableCustomerPayList.idColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date is a Visual Basic keyword, so the property is named _Date while the column accessor
        ''' remains DateColumn. Callers write row._Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Date() As Date
            Get
                Return CType(Me(Me.tableCustomerPayList.DateColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableCustomerPayList.DateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Paid is Decimal and has no null helper, so the cell is expected to hold a value whenever
        ''' it is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Paid() As Decimal
            Get
                Return CType(Me(Me.tableCustomerPayList.PaidColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableCustomerPayList.PaidColumn) = value
            End Set
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class Orders_pay_delayRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Orders_pay_delayRow caches its typed table in tableOrders_pay_delay at construction.
        ''' OrderID's getter is the only one in this class body without the StrongTypingException
        ''' wrapper.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Table is set by MyBase.New, so this cast has to come after that call.
            Me.tableOrders_pay_delay = CType(Me.Table, Orders_pay_delayDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OrderID() As Integer
            Get
                ' No wrapper, so a DBNull OrderID raises InvalidCastException directly.
                Return CType(Me(Me.tableOrders_pay_delay.OrderIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOrders_pay_delay.OrderIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CustomerID is a String here, unlike the Integer CustomerID of the CustomerPayDelay rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CustomerID() As String
            Get
                Try
                    Return CType(Me(Me.tableOrders_pay_delay.CustomerIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_pay_delay""中列""CustomerID""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOrders_pay_delay.CustomerIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' OrderDate and OrderTime are separate Date cells. Each Visual Basic Date holds both a
        ''' date and a time, so the stored value decides which part carries meaning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OrderDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableOrders_pay_delay.OrderDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_pay_delay""中列""OrderDate""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableOrders_pay_delay.OrderDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OrderTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableOrders_pay_delay.OrderTimeColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_pay_delay""中列""OrderTime""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableOrders_pay_delay.OrderTimeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FacturaID may be DBNull. Test IsFacturaIDNull before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FacturaID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOrders_pay_delay.FacturaIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_pay_delay""中列""FacturaID""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOrders_pay_delay.FacturaIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RequiredDate and ShippedDate are independently nullable, and each has its own Is and Set
        ''' pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RequiredDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableOrders_pay_delay.RequiredDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_pay_delay""中列""RequiredDate""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableOrders_pay_delay.RequiredDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ShippedDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableOrders_pay_delay.ShippedDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_pay_delay""中列""ShippedDate""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableOrders_pay_delay.ShippedDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Remark() As String
            Get
                Try
                    Return CType(Me(Me.tableOrders_pay_delay.RemarkColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_pay_delay""中列""Remark""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOrders_pay_delay.RemarkColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SubTotal, Cash, VISA and PayOthers are separate Decimal cells. Nothing in this row makes
        ''' the payment parts add up to SubTotal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SubTotal() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableOrders_pay_delay.SubTotalColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_pay_delay""中列""SubTotal""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableOrders_pay_delay.SubTotalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PayMode is free text. IsPayModeNull tests it for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PayMode() As String
            Get
                Try
                    Return CType(Me(Me.tableOrders_pay_delay.PayModeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_pay_delay""中列""PayMode""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOrders_pay_delay.PayModeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cash() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableOrders_pay_delay.CashColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_pay_delay""中列""Cash""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableOrders_pay_delay.CashColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VISA() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableOrders_pay_delay.VISAColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_pay_delay""中列""VISA""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableOrders_pay_delay.VISAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PayOthers() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableOrders_pay_delay.PayOthersColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_pay_delay""中列""PayOthers""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableOrders_pay_delay.PayOthersColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Body is an Integer that may be DBNull, in which case the wrapped getter throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Body() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOrders_pay_delay.BodyColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Orders_pay_delay""中列""Body""的值为 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOrders_pay_delay.BodyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Navigates to the parent Orders_pay_delay_sumaRow through the relation named
        ''' Orders_pay_delay_suma_Orders_pay_delay, looked up in the table's ParentRelations on
        ''' every call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Orders_pay_delay_sumaRow() As Orders_pay_delay_sumaRow
            Get
                ' GetParentRow matches this row's key values against the parent table. It returns
                ' Nothing when no parent matches, so callers must check for Nothing before using
                ' the result.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Orders_pay_delay_suma_Orders_pay_delay")), Orders_pay_delay_sumaRow)
            End Get
            Set(ByVal value As Orders_pay_delay_sumaRow)
                ' SetParentRow copies the parent's key values into this row's key columns. Passing
                ' Nothing sets those columns to DBNull, which detaches the row from any parent.
                Me.SetParentRow(value, Me.Table.ParentRelations("Orders_pay_delay_suma_Orders_pay_delay"))
            End Set
        End Property

        ''' <summary>
        ''' True means the CustomerID getter would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay.CustomerIDColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull to CustomerID. The row then has no customer value until one is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCustomerIDNull()
            Me(Me.tableOrders_pay_delay.CustomerIDColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the OrderDate getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOrderDateNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay.OrderDateColumn)
        End Function

        ''' <summary>
        ''' Clears OrderDate only; OrderTime keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOrderDateNull()
            Me(Me.tableOrders_pay_delay.OrderDateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the OrderTime getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOrderTimeNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay.OrderTimeColumn)
        End Function

        ''' <summary>
        ''' Clears OrderTime only; OrderDate keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOrderTimeNull()
            Me(Me.tableOrders_pay_delay.OrderTimeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True means no FacturaID is stored and the getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFacturaIDNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay.FacturaIDColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull to FacturaID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFacturaIDNull()
            Me(Me.tableOrders_pay_delay.FacturaIDColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the RequiredDate getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRequiredDateNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay.RequiredDateColumn)
        End Function

        ''' <summary>
        ''' Clears RequiredDate only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRequiredDateNull()
            Me(Me.tableOrders_pay_delay.RequiredDateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the ShippedDate getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsShippedDateNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay.ShippedDateColumn)
        End Function

        ''' <summary>
        ''' Clears ShippedDate; RequiredDate is unaffected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetShippedDateNull()
            Me(Me.tableOrders_pay_delay.ShippedDateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Remark getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay.RemarkColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull to Remark.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRemarkNull()
            Me(Me.tableOrders_pay_delay.RemarkColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True means reading SubTotal would throw. Test it before summing subtotals over rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay.SubTotalColumn)
        End Function

        ''' <summary>
        ''' Clears SubTotal. If the column does not allow nulls, the assignment throws
        ''' NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSubTotalNull()
            Me(Me.tableOrders_pay_delay.SubTotalColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True means the PayMode getter would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPayModeNull() As Boolean
            Return Me.IsNull(Me.tableOrders_pay_delay.PayModeColumn)
        End Function

    End Class

End Class
