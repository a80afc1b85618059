Partial Class FormDayReport
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim StatusLabel As System.Windows.Forms.Label
        Dim RequiredDateLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDayReport))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Res_dataDataSet = New RestauranteSQL.res_dataDataSet()
        Me.Order_Subtotals_DayDataGridView = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.重做单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.开单记录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.客户发票抬头信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Order_Subtotals_DayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Order_DayMoneyDataGridView = New System.Windows.Forms.DataGridView()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Order_DayMoneyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Order_PayModeDataGridView = New System.Windows.Forms.DataGridView()
        Me.CashTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VisaTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayOthersTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderDateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Order_PayModeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonSelectDate = New System.Windows.Forms.Button()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.StatusStripOrders = New System.Windows.Forms.StatusStrip()
        Me.MsgToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelOrders = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelPrn = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LabelTotal = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Labelcheckout = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonFAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButtonday = New System.Windows.Forms.ToolStripButton()
        Me.Order_Subtotals_DayBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonClearFac = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonInCome = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonDel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.CheckBoxAll = New System.Windows.Forms.CheckBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.LabelPer = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ButtonMReport = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBoxDetails = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.RequiredDateTextBox = New System.Windows.Forms.TextBox()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubtotalDetails = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonPrintDetails = New System.Windows.Forms.Button()
        Me.Order_Subtotals_DayTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Order_Subtotals_DayTableAdapter()
        Me.Order_DayMoneyTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Order_DayMoneyTableAdapter()
        Me.Order_PayModeTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Order_PayModeTableAdapter()
        Me.OrdersTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.OrdersTableAdapter()
        Me.Order_DetailsTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Order_DetailsTableAdapter()
        Me.Orders_hitoryTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Orders_hitoryTableAdapter()
        Me.Orders_hitoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DataTableTakeAwayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTableTakeAwayTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.DataTableTakeAwayTableAdapter()
        Me.OrderDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FacturaID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AlbaranID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalBig = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Subtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayMode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BodyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Employe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Remark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        StatusLabel = New System.Windows.Forms.Label()
        RequiredDateLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_Subtotals_DayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Order_Subtotals_DayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_DayMoneyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_DayMoneyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_PayModeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_PayModeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStripOrders.SuspendLayout()
        CType(Me.Order_Subtotals_DayBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Order_Subtotals_DayBindingNavigator.SuspendLayout()
        Me.GroupBoxDetails.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orders_hitoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTableTakeAwayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusLabel
        '
        resources.ApplyResources(StatusLabel, "StatusLabel")
        StatusLabel.Name = "StatusLabel"
        '
        'RequiredDateLabel
        '
        resources.ApplyResources(RequiredDateLabel, "RequiredDateLabel")
        RequiredDateLabel.Name = "RequiredDateLabel"
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.Name = "Label1"
        '
        'OrdersBindingSource
        '
        Me.OrdersBindingSource.DataMember = "Orders"
        Me.OrdersBindingSource.DataSource = Me.Res_dataDataSet
        '
        'Res_dataDataSet
        '
        Me.Res_dataDataSet.DataSetName = "res_dataDataSet"
        Me.Res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Order_Subtotals_DayDataGridView
        '
        Me.Order_Subtotals_DayDataGridView.AllowUserToAddRows = False
        Me.Order_Subtotals_DayDataGridView.AllowUserToDeleteRows = False
        Me.Order_Subtotals_DayDataGridView.AllowUserToOrderColumns = True
        Me.Order_Subtotals_DayDataGridView.AllowUserToResizeRows = False
        resources.ApplyResources(Me.Order_Subtotals_DayDataGridView, "Order_Subtotals_DayDataGridView")
        Me.Order_Subtotals_DayDataGridView.AutoGenerateColumns = False
        Me.Order_Subtotals_DayDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Order_Subtotals_DayDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.Order_Subtotals_DayDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        Me.Order_Subtotals_DayDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Order_Subtotals_DayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrderDate, Me.DataGridViewTextBoxColumn5, Me.CustomerID, Me.FacturaID, Me.AlbaranID, Me.TotalBig, Me.Subtotal, Me.Status, Me.PayMode, Me.OrderID, Me.BodyDataGridViewTextBoxColumn, Me.Employe, Me.Remark})
        Me.Order_Subtotals_DayDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Order_Subtotals_DayDataGridView.DataSource = Me.Order_Subtotals_DayBindingSource
        Me.Order_Subtotals_DayDataGridView.Name = "Order_Subtotals_DayDataGridView"
        Me.Order_Subtotals_DayDataGridView.ReadOnly = True
        Me.Order_Subtotals_DayDataGridView.RowHeadersVisible = False
        Me.Order_Subtotals_DayDataGridView.RowTemplate.Height = 23
        Me.Order_Subtotals_DayDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.重做单据ToolStripMenuItem, Me.ToolStripSeparator2, Me.开单记录ToolStripMenuItem, Me.ToolStripSeparator3, Me.客户发票抬头信息ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        '重做单据ToolStripMenuItem
        '
        Me.重做单据ToolStripMenuItem.Name = "重做单据ToolStripMenuItem"
        resources.ApplyResources(Me.重做单据ToolStripMenuItem, "重做单据ToolStripMenuItem")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        '开单记录ToolStripMenuItem
        '
        Me.开单记录ToolStripMenuItem.Name = "开单记录ToolStripMenuItem"
        resources.ApplyResources(Me.开单记录ToolStripMenuItem, "开单记录ToolStripMenuItem")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        '客户发票抬头信息ToolStripMenuItem
        '
        Me.客户发票抬头信息ToolStripMenuItem.Name = "客户发票抬头信息ToolStripMenuItem"
        resources.ApplyResources(Me.客户发票抬头信息ToolStripMenuItem, "客户发票抬头信息ToolStripMenuItem")
        '
        'Order_Subtotals_DayBindingSource
        '
        Me.Order_Subtotals_DayBindingSource.DataMember = "Order Subtotals Day"
        Me.Order_Subtotals_DayBindingSource.DataSource = Me.Res_dataDataSet
        '
        'Order_DayMoneyDataGridView
        '
        Me.Order_DayMoneyDataGridView.AllowUserToAddRows = False
        Me.Order_DayMoneyDataGridView.AllowUserToDeleteRows = False
        Me.Order_DayMoneyDataGridView.AllowUserToOrderColumns = True
        resources.ApplyResources(Me.Order_DayMoneyDataGridView, "Order_DayMoneyDataGridView")
        Me.Order_DayMoneyDataGridView.AutoGenerateColumns = False
        Me.Order_DayMoneyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StatusDataGridViewTextBoxColumn, Me.SubTotalDataGridViewTextBoxColumn, Me.OrderDateDataGridViewTextBoxColumn})
        Me.Order_DayMoneyDataGridView.DataSource = Me.Order_DayMoneyBindingSource
        Me.Order_DayMoneyDataGridView.Name = "Order_DayMoneyDataGridView"
        Me.Order_DayMoneyDataGridView.ReadOnly = True
        Me.Order_DayMoneyDataGridView.RowHeadersVisible = False
        Me.Order_DayMoneyDataGridView.RowTemplate.Height = 23
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.FillWeight = 60.0!
        resources.ApplyResources(Me.StatusDataGridViewTextBoxColumn, "StatusDataGridViewTextBoxColumn")
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SubTotalDataGridViewTextBoxColumn
        '
        Me.SubTotalDataGridViewTextBoxColumn.DataPropertyName = "SubTotal"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.SubTotalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.SubTotalDataGridViewTextBoxColumn.FillWeight = 60.0!
        resources.ApplyResources(Me.SubTotalDataGridViewTextBoxColumn, "SubTotalDataGridViewTextBoxColumn")
        Me.SubTotalDataGridViewTextBoxColumn.Name = "SubTotalDataGridViewTextBoxColumn"
        Me.SubTotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OrderDateDataGridViewTextBoxColumn
        '
        Me.OrderDateDataGridViewTextBoxColumn.DataPropertyName = "OrderDate"
        Me.OrderDateDataGridViewTextBoxColumn.FillWeight = 80.0!
        resources.ApplyResources(Me.OrderDateDataGridViewTextBoxColumn, "OrderDateDataGridViewTextBoxColumn")
        Me.OrderDateDataGridViewTextBoxColumn.Name = "OrderDateDataGridViewTextBoxColumn"
        Me.OrderDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Order_DayMoneyBindingSource
        '
        Me.Order_DayMoneyBindingSource.DataMember = "Order_DayMoney"
        Me.Order_DayMoneyBindingSource.DataSource = Me.Res_dataDataSet
        '
        'Order_PayModeDataGridView
        '
        Me.Order_PayModeDataGridView.AllowUserToAddRows = False
        Me.Order_PayModeDataGridView.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.Order_PayModeDataGridView, "Order_PayModeDataGridView")
        Me.Order_PayModeDataGridView.AutoGenerateColumns = False
        Me.Order_PayModeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CashTotalDataGridViewTextBoxColumn, Me.VisaTotalDataGridViewTextBoxColumn, Me.PayOthersTotalDataGridViewTextBoxColumn, Me.OrderDateDataGridViewTextBoxColumn1})
        Me.Order_PayModeDataGridView.DataSource = Me.Order_PayModeBindingSource
        Me.Order_PayModeDataGridView.Name = "Order_PayModeDataGridView"
        Me.Order_PayModeDataGridView.ReadOnly = True
        Me.Order_PayModeDataGridView.RowHeadersVisible = False
        Me.Order_PayModeDataGridView.RowTemplate.Height = 23
        '
        'CashTotalDataGridViewTextBoxColumn
        '
        Me.CashTotalDataGridViewTextBoxColumn.DataPropertyName = "CashTotal"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.CashTotalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.CashTotalDataGridViewTextBoxColumn, "CashTotalDataGridViewTextBoxColumn")
        Me.CashTotalDataGridViewTextBoxColumn.Name = "CashTotalDataGridViewTextBoxColumn"
        Me.CashTotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VisaTotalDataGridViewTextBoxColumn
        '
        Me.VisaTotalDataGridViewTextBoxColumn.DataPropertyName = "VisaTotal"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.VisaTotalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.VisaTotalDataGridViewTextBoxColumn, "VisaTotalDataGridViewTextBoxColumn")
        Me.VisaTotalDataGridViewTextBoxColumn.Name = "VisaTotalDataGridViewTextBoxColumn"
        Me.VisaTotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PayOthersTotalDataGridViewTextBoxColumn
        '
        Me.PayOthersTotalDataGridViewTextBoxColumn.DataPropertyName = "PayOthersTotal"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.PayOthersTotalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.PayOthersTotalDataGridViewTextBoxColumn, "PayOthersTotalDataGridViewTextBoxColumn")
        Me.PayOthersTotalDataGridViewTextBoxColumn.Name = "PayOthersTotalDataGridViewTextBoxColumn"
        Me.PayOthersTotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OrderDateDataGridViewTextBoxColumn1
        '
        Me.OrderDateDataGridViewTextBoxColumn1.DataPropertyName = "OrderDate"
        resources.ApplyResources(Me.OrderDateDataGridViewTextBoxColumn1, "OrderDateDataGridViewTextBoxColumn1")
        Me.OrderDateDataGridViewTextBoxColumn1.Name = "OrderDateDataGridViewTextBoxColumn1"
        Me.OrderDateDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Order_PayModeBindingSource
        '
        Me.Order_PayModeBindingSource.DataMember = "Order_PayMode"
        Me.Order_PayModeBindingSource.DataSource = Me.Res_dataDataSet
        '
        'ButtonSelectDate
        '
        resources.ApplyResources(Me.ButtonSelectDate, "ButtonSelectDate")
        Me.ButtonSelectDate.Name = "ButtonSelectDate"
        Me.ButtonSelectDate.UseVisualStyleBackColor = True
        '
        'ButtonPrint
        '
        resources.ApplyResources(Me.ButtonPrint, "ButtonPrint")
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'StatusStripOrders
        '
        Me.StatusStripOrders.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.StatusStripOrders, "StatusStripOrders")
        Me.StatusStripOrders.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MsgToolStripStatusLabel, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabelOrders, Me.ToolStripStatusLabelPrn, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStripOrders.Name = "StatusStripOrders"
        '
        'MsgToolStripStatusLabel
        '
        Me.MsgToolStripStatusLabel.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.MsgToolStripStatusLabel.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.MsgToolStripStatusLabel.Name = "MsgToolStripStatusLabel"
        resources.ApplyResources(Me.MsgToolStripStatusLabel, "MsgToolStripStatusLabel")
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        resources.ApplyResources(Me.ToolStripStatusLabel3, "ToolStripStatusLabel3")
        '
        'ToolStripStatusLabelOrders
        '
        Me.ToolStripStatusLabelOrders.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabelOrders.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.ToolStripStatusLabelOrders.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabelOrders.Name = "ToolStripStatusLabelOrders"
        resources.ApplyResources(Me.ToolStripStatusLabelOrders, "ToolStripStatusLabelOrders")
        '
        'ToolStripStatusLabelPrn
        '
        Me.ToolStripStatusLabelPrn.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabelPrn.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        resources.ApplyResources(Me.ToolStripStatusLabelPrn, "ToolStripStatusLabelPrn")
        Me.ToolStripStatusLabelPrn.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabelPrn.Name = "ToolStripStatusLabelPrn"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        resources.ApplyResources(Me.ToolStripStatusLabel2, "ToolStripStatusLabel2")
        '
        'LabelTotal
        '
        resources.ApplyResources(Me.LabelTotal, "LabelTotal")
        Me.LabelTotal.Name = "LabelTotal"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label4.Name = "Label4"
        '
        'Labelcheckout
        '
        resources.ApplyResources(Me.Labelcheckout, "Labelcheckout")
        Me.Labelcheckout.ForeColor = System.Drawing.Color.Red
        Me.Labelcheckout.Name = "Labelcheckout"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Name = "Label2"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'ToolStripButtonFAll
        '
        Me.ToolStripButtonFAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButtonFAll, "ToolStripButtonFAll")
        Me.ToolStripButtonFAll.Name = "ToolStripButtonFAll"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        '
        'ToolStripButtonday
        '
        Me.ToolStripButtonday.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButtonday, "ToolStripButtonday")
        Me.ToolStripButtonday.Name = "ToolStripButtonday"
        '
        'Order_Subtotals_DayBindingNavigator
        '
        Me.Order_Subtotals_DayBindingNavigator.AddNewItem = Nothing
        Me.Order_Subtotals_DayBindingNavigator.BindingSource = Me.Order_Subtotals_DayBindingSource
        Me.Order_Subtotals_DayBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Order_Subtotals_DayBindingNavigator.DeleteItem = Nothing
        Me.Order_Subtotals_DayBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.ToolStripButtonFAll, Me.ToolStripLabel1, Me.ToolStripButtonday, Me.ToolStripButton3, Me.ToolStripButtonClearFac, Me.ToolStripButtonInCome, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripButtonDel, Me.ToolStripButton1, Me.ToolStripExit, Me.ToolStripButton4})
        resources.ApplyResources(Me.Order_Subtotals_DayBindingNavigator, "Order_Subtotals_DayBindingNavigator")
        Me.Order_Subtotals_DayBindingNavigator.MoveFirstItem = Nothing
        Me.Order_Subtotals_DayBindingNavigator.MoveLastItem = Nothing
        Me.Order_Subtotals_DayBindingNavigator.MoveNextItem = Nothing
        Me.Order_Subtotals_DayBindingNavigator.MovePreviousItem = Nothing
        Me.Order_Subtotals_DayBindingNavigator.Name = "Order_Subtotals_DayBindingNavigator"
        Me.Order_Subtotals_DayBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        'ToolStripButtonClearFac
        '
        Me.ToolStripButtonClearFac.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButtonClearFac, "ToolStripButtonClearFac")
        Me.ToolStripButtonClearFac.Name = "ToolStripButtonClearFac"
        '
        'ToolStripButtonInCome
        '
        Me.ToolStripButtonInCome.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButtonInCome, "ToolStripButtonInCome")
        Me.ToolStripButtonInCome.Name = "ToolStripButtonInCome"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ToolStripButtonDel
        '
        Me.ToolStripButtonDel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButtonDel, "ToolStripButtonDel")
        Me.ToolStripButtonDel.Name = "ToolStripButtonDel"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'ToolStripExit
        '
        Me.ToolStripExit.Image = My.Resources.Resources.Exito
        resources.ApplyResources(Me.ToolStripExit, "ToolStripExit")
        Me.ToolStripExit.Name = "ToolStripExit"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'CheckBoxAll
        '
        resources.ApplyResources(Me.CheckBoxAll, "CheckBoxAll")
        Me.CheckBoxAll.Name = "CheckBoxAll"
        Me.CheckBoxAll.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2"), resources.GetString("ComboBox1.Items3"), resources.GetString("ComboBox1.Items4"), resources.GetString("ComboBox1.Items5"), resources.GetString("ComboBox1.Items6"), resources.GetString("ComboBox1.Items7"), resources.GetString("ComboBox1.Items8"), resources.GetString("ComboBox1.Items9"), resources.GetString("ComboBox1.Items10"), resources.GetString("ComboBox1.Items11"), resources.GetString("ComboBox1.Items12"), resources.GetString("ComboBox1.Items13"), resources.GetString("ComboBox1.Items14"), resources.GetString("ComboBox1.Items15"), resources.GetString("ComboBox1.Items16"), resources.GetString("ComboBox1.Items17"), resources.GetString("ComboBox1.Items18"), resources.GetString("ComboBox1.Items19"), resources.GetString("ComboBox1.Items20"), resources.GetString("ComboBox1.Items21"), resources.GetString("ComboBox1.Items22"), resources.GetString("ComboBox1.Items23"), resources.GetString("ComboBox1.Items24"), resources.GetString("ComboBox1.Items25"), resources.GetString("ComboBox1.Items26"), resources.GetString("ComboBox1.Items27"), resources.GetString("ComboBox1.Items28"), resources.GetString("ComboBox1.Items29"), resources.GetString("ComboBox1.Items30")})
        Me.ComboBox1.Name = "ComboBox1"
        '
        'LabelPer
        '
        resources.ApplyResources(Me.LabelPer, "LabelPer")
        Me.LabelPer.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelPer.Name = "LabelPer"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label5.Name = "Label5"
        '
        'ButtonMReport
        '
        resources.ApplyResources(Me.ButtonMReport, "ButtonMReport")
        Me.ButtonMReport.Name = "ButtonMReport"
        Me.ButtonMReport.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBoxDetails
        '
        resources.ApplyResources(Me.GroupBoxDetails, "GroupBoxDetails")
        Me.GroupBoxDetails.Controls.Add(Label1)
        Me.GroupBoxDetails.Controls.Add(Me.TextBox1)
        Me.GroupBoxDetails.Controls.Add(RequiredDateLabel)
        Me.GroupBoxDetails.Controls.Add(Me.RequiredDateTextBox)
        Me.GroupBoxDetails.Controls.Add(StatusLabel)
        Me.GroupBoxDetails.Controls.Add(Me.StatusTextBox)
        Me.GroupBoxDetails.Controls.Add(Me.DataGridView1)
        Me.GroupBoxDetails.Name = "GroupBoxDetails"
        Me.GroupBoxDetails.TabStop = False
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        '
        'RequiredDateTextBox
        '
        resources.ApplyResources(Me.RequiredDateTextBox, "RequiredDateTextBox")
        Me.RequiredDateTextBox.Name = "RequiredDateTextBox"
        Me.RequiredDateTextBox.ReadOnly = True
        '
        'StatusTextBox
        '
        resources.ApplyResources(Me.StatusTextBox, "StatusTextBox")
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.ReadOnly = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserCode, Me.Discount, Me.ProductName, Me.UnitPrice, Me.Quantity, Me.SubtotalDetails})
        Me.DataGridView1.DataSource = Me.OrderDetailsBindingSource
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 23
        '
        'UserCode
        '
        Me.UserCode.DataPropertyName = "UserCode"
        Me.UserCode.FillWeight = 50.0!
        resources.ApplyResources(Me.UserCode, "UserCode")
        Me.UserCode.Name = "UserCode"
        Me.UserCode.ReadOnly = True
        '
        'Discount
        '
        Me.Discount.DataPropertyName = "Discount"
        resources.ApplyResources(Me.Discount, "Discount")
        Me.Discount.Name = "Discount"
        Me.Discount.ReadOnly = True
        '
        'ProductName
        '
        Me.ProductName.DataPropertyName = "ProductName"
        resources.ApplyResources(Me.ProductName, "ProductName")
        Me.ProductName.Name = "ProductName"
        Me.ProductName.ReadOnly = True
        '
        'UnitPrice
        '
        Me.UnitPrice.DataPropertyName = "UnitPrice"
        Me.UnitPrice.FillWeight = 40.0!
        resources.ApplyResources(Me.UnitPrice, "UnitPrice")
        Me.UnitPrice.Name = "UnitPrice"
        Me.UnitPrice.ReadOnly = True
        '
        'Quantity
        '
        Me.Quantity.DataPropertyName = "Quantity"
        Me.Quantity.FillWeight = 40.0!
        resources.ApplyResources(Me.Quantity, "Quantity")
        Me.Quantity.Name = "Quantity"
        Me.Quantity.ReadOnly = True
        '
        'SubtotalDetails
        '
        Me.SubtotalDetails.DataPropertyName = "Subtotal"
        Me.SubtotalDetails.FillWeight = 40.0!
        resources.ApplyResources(Me.SubtotalDetails, "SubtotalDetails")
        Me.SubtotalDetails.Name = "SubtotalDetails"
        Me.SubtotalDetails.ReadOnly = True
        '
        'OrderDetailsBindingSource
        '
        Me.OrderDetailsBindingSource.DataMember = "Order Details"
        Me.OrderDetailsBindingSource.DataSource = Me.Res_dataDataSet
        '
        'ButtonPrintDetails
        '
        resources.ApplyResources(Me.ButtonPrintDetails, "ButtonPrintDetails")
        Me.ButtonPrintDetails.Name = "ButtonPrintDetails"
        Me.ButtonPrintDetails.UseVisualStyleBackColor = True
        '
        'Order_Subtotals_DayTableAdapter
        '
        Me.Order_Subtotals_DayTableAdapter.ClearBeforeFill = True
        '
        'Order_DayMoneyTableAdapter
        '
        Me.Order_DayMoneyTableAdapter.ClearBeforeFill = True
        '
        'Order_PayModeTableAdapter
        '
        Me.Order_PayModeTableAdapter.ClearBeforeFill = True
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'Order_DetailsTableAdapter
        '
        Me.Order_DetailsTableAdapter.ClearBeforeFill = True
        '
        'Orders_hitoryTableAdapter
        '
        Me.Orders_hitoryTableAdapter.ClearBeforeFill = True
        '
        'Orders_hitoryBindingSource
        '
        Me.Orders_hitoryBindingSource.DataMember = "Orders_hitory"
        Me.Orders_hitoryBindingSource.DataSource = Me.Res_dataDataSet
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTableTakeAwayBindingSource, "SubTotal", True))
        Me.Label7.Name = "Label7"
        '
        'DataTableTakeAwayBindingSource
        '
        Me.DataTableTakeAwayBindingSource.DataMember = "DataTableTakeAway"
        Me.DataTableTakeAwayBindingSource.DataSource = Me.Res_dataDataSet
        '
        'DataTableTakeAwayTableAdapter
        '
        Me.DataTableTakeAwayTableAdapter.ClearBeforeFill = True
        '
        'OrderDate
        '
        Me.OrderDate.DataPropertyName = "RequiredDate"
        DataGridViewCellStyle12.Format = "d"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.OrderDate.DefaultCellStyle = DataGridViewCellStyle12
        Me.OrderDate.FillWeight = 115.0!
        resources.ApplyResources(Me.OrderDate, "OrderDate")
        Me.OrderDate.Name = "OrderDate"
        Me.OrderDate.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "OrderDate"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'CustomerID
        '
        Me.CustomerID.DataPropertyName = "CustomerID"
        resources.ApplyResources(Me.CustomerID, "CustomerID")
        Me.CustomerID.Name = "CustomerID"
        Me.CustomerID.ReadOnly = True
        '
        'FacturaID
        '
        Me.FacturaID.DataPropertyName = "FacturaID"
        resources.ApplyResources(Me.FacturaID, "FacturaID")
        Me.FacturaID.Name = "FacturaID"
        Me.FacturaID.ReadOnly = True
        '
        'AlbaranID
        '
        Me.AlbaranID.DataPropertyName = "AlbaranID"
        resources.ApplyResources(Me.AlbaranID, "AlbaranID")
        Me.AlbaranID.Name = "AlbaranID"
        Me.AlbaranID.ReadOnly = True
        '
        'TotalBig
        '
        Me.TotalBig.DataPropertyName = "TotalBig"
        resources.ApplyResources(Me.TotalBig, "TotalBig")
        Me.TotalBig.Name = "TotalBig"
        Me.TotalBig.ReadOnly = True
        '
        'Subtotal
        '
        Me.Subtotal.DataPropertyName = "Subtotal"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.Subtotal.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.Subtotal, "Subtotal")
        Me.Subtotal.Name = "Subtotal"
        Me.Subtotal.ReadOnly = True
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        resources.ApplyResources(Me.Status, "Status")
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        '
        'PayMode
        '
        Me.PayMode.DataPropertyName = "PayMode"
        resources.ApplyResources(Me.PayMode, "PayMode")
        Me.PayMode.Name = "PayMode"
        Me.PayMode.ReadOnly = True
        '
        'OrderID
        '
        Me.OrderID.DataPropertyName = "OrderID"
        resources.ApplyResources(Me.OrderID, "OrderID")
        Me.OrderID.Name = "OrderID"
        Me.OrderID.ReadOnly = True
        '
        'BodyDataGridViewTextBoxColumn
        '
        Me.BodyDataGridViewTextBoxColumn.DataPropertyName = "Body"
        resources.ApplyResources(Me.BodyDataGridViewTextBoxColumn, "BodyDataGridViewTextBoxColumn")
        Me.BodyDataGridViewTextBoxColumn.Name = "BodyDataGridViewTextBoxColumn"
        Me.BodyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Employe
        '
        Me.Employe.DataPropertyName = "Employe"
        resources.ApplyResources(Me.Employe, "Employe")
        Me.Employe.Name = "Employe"
        Me.Employe.ReadOnly = True
        '
        'Remark
        '
        Me.Remark.DataPropertyName = "Remark"
        Me.Remark.FillWeight = 10.0!
        resources.ApplyResources(Me.Remark, "Remark")
        Me.Remark.Name = "Remark"
        Me.Remark.ReadOnly = True
        '
        'FormDayReport
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ButtonPrintDetails)
        Me.Controls.Add(Me.GroupBoxDetails)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonMReport)
        Me.Controls.Add(Me.LabelPer)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.LabelTotal)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Labelcheckout)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.StatusStripOrders)
        Me.Controls.Add(Me.ButtonPrint)
        Me.Controls.Add(Me.ButtonSelectDate)
        Me.Controls.Add(Me.Order_PayModeDataGridView)
        Me.Controls.Add(Me.Order_DayMoneyDataGridView)
        Me.Controls.Add(Me.Order_Subtotals_DayDataGridView)
        Me.Controls.Add(Me.Order_Subtotals_DayBindingNavigator)
        Me.Controls.Add(Me.CheckBoxAll)
        Me.Controls.Add(Me.Label7)
        Me.KeyPreview = True
        Me.Name = "FormDayReport"
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_Subtotals_DayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Order_Subtotals_DayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_DayMoneyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_DayMoneyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_PayModeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_PayModeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStripOrders.ResumeLayout(False)
        Me.StatusStripOrders.PerformLayout()
        CType(Me.Order_Subtotals_DayBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Order_Subtotals_DayBindingNavigator.ResumeLayout(False)
        Me.Order_Subtotals_DayBindingNavigator.PerformLayout()
        Me.GroupBoxDetails.ResumeLayout(False)
        Me.GroupBoxDetails.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orders_hitoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTableTakeAwayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
