Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Class FormOrders
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim QuantityTotalLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim CompanyNameLabel As System.Windows.Forms.Label
        Dim ConsumerOnOrderLabel As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim RequiredDateLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim OrderIDLabel As System.Windows.Forms.Label
        Dim AlbaranIDLabel As System.Windows.Forms.Label
        Dim FacturaIDLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOrders))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.OrdersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Res_dataDataSet = New RestauranteSQL.res_dataDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.OrdersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Order_DetailsDataGridView = New System.Windows.Forms.DataGridView()
        Me.UserCode_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Subtotal_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discounttotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductID_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CookStr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName2_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CookStr2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Order_DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QuantityTotalLabel1 = New System.Windows.Forms.Label()
        Me.SubtotalLabel1 = New System.Windows.Forms.Label()
        Me.PanelTitle = New System.Windows.Forms.Panel()
        Me.LabelStatus = New System.Windows.Forms.Label()
        Me.PanelTakeAway = New System.Windows.Forms.Panel()
        Me.TextBoxAdress1 = New System.Windows.Forms.TextBox()
        Me.TextBoxAdress = New System.Windows.Forms.ComboBox()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBoxAddressNumber = New System.Windows.Forms.TextBox()
        Me.ButtonAdmin = New System.Windows.Forms.Button()
        Me.TextBoxEmploye = New System.Windows.Forms.ComboBox()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BodyTextBox = New System.Windows.Forms.TextBox()
        Me.CompanyNameTextBox = New System.Windows.Forms.TextBox()
        Me.ConsumerOnOrderTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBoxDiscunt = New System.Windows.Forms.ComboBox()
        Me.TextBoxDiscunt = New System.Windows.Forms.TextBox()
        Me.RequiredDateTextBox = New System.Windows.Forms.TextBox()
        Me.StatusComboBox = New System.Windows.Forms.ComboBox()
        Me.CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.OrderIDTextBox = New System.Windows.Forms.TextBox()
        Me.AlbaranIDTextBox = New System.Windows.Forms.TextBox()
        Me.FacturaIDTextBox = New System.Windows.Forms.TextBox()
        Me.TextBoxOrderDate = New System.Windows.Forms.TextBox()
        Me.LabelShipCity = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TimerFindCustomer = New System.Windows.Forms.Timer(Me.components)
        Me.Discunt_totalLabel = New System.Windows.Forms.Label()
        Me.Order_Qry_TotalDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityTotal_Q = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductID_Q = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Order_Qry_TotalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.OrdersTableAdapter()
        Me.Order_DetailsTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Order_DetailsTableAdapter()
        Me.ProductsTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.ProductsTableAdapter()
        Me.CustomersTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.CustomersTableAdapter()
        Me.OrderingMainTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.OrderingMainTableAdapter()
        Me.Order_Qry_TotalTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Order_Qry_TotalTableAdapter()
        Me.Order_Subtotals_DayTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Order_Subtotals_DayTableAdapter()
        Me.ButtonPAY = New System.Windows.Forms.Button()
        Me.ButtonCustomer = New System.Windows.Forms.Button()
        Me.ButtonReturn = New System.Windows.Forms.Button()
        Me.ButtonPrintAuto = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonPrintF = New System.Windows.Forms.Button()
        Me.ButtonRemove = New System.Windows.Forms.Button()
        Me.ButtonMenu = New System.Windows.Forms.Button()
        Me.PanelFuncion = New System.Windows.Forms.Panel()
        Me.ButtonDelLine = New System.Windows.Forms.Button()
        Me.ButtonFacInfo = New System.Windows.Forms.Button()
        Me.ButtonCook = New System.Windows.Forms.Button()
        Me.CheckBoxAttach = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.StatusStripOrders = New System.Windows.Forms.StatusStrip()
        Me.MsgToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelOrders = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelPrn = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ConfigTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.ConfigTableAdapter()
        Me.TextBoxVISA = New System.Windows.Forms.TextBox()
        Me.TextBoxOthers = New System.Windows.Forms.TextBox()
        Me.TextBoxPay = New System.Windows.Forms.TextBox()
        Me.TextBoxPayMode = New System.Windows.Forms.TextBox()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonDEL = New System.Windows.Forms.ToolStripButton()
        Me.TimerBak = New System.Windows.Forms.Timer(Me.components)
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TimerUserCodeFromProduct = New System.Windows.Forms.Timer(Me.components)
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView()
        Me.ProductID_p = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserCode_p = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName_p = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryID_p = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount_p = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice_p = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice2_p = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitsInStock_p = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBoxSerch = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PanelSerch = New System.Windows.Forms.Panel()
        Me.CheckBoxSerchAll = New System.Windows.Forms.CheckBox()
        Me.ButtonCloseMenu = New System.Windows.Forms.Button()
        Me.ListViewTable = New System.Windows.Forms.ListView()
        Me.CategoriesDataGridView = New System.Windows.Forms.DataGridView()
        Me.CategoryID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBoxRemark = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LabelTotalBig = New System.Windows.Forms.Label()
        Me.LabelPrintRow = New System.Windows.Forms.Label()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.CategoriesTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.CategoriesTableAdapter()
        Me.TimerClose = New System.Windows.Forms.Timer(Me.components)
        Me.TimerIMP = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_MenuID = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonPayMode4 = New System.Windows.Forms.Button()
        Me.TimerAct = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_OrderDtoAndDelLock = New System.Windows.Forms.Timer(Me.components)
        QuantityTotalLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        CompanyNameLabel = New System.Windows.Forms.Label()
        ConsumerOnOrderLabel = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        RequiredDateLabel = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        CustomerIDLabel = New System.Windows.Forms.Label()
        OrderIDLabel = New System.Windows.Forms.Label()
        AlbaranIDLabel = New System.Windows.Forms.Label()
        FacturaIDLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OrdersBindingNavigator.SuspendLayout()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTitle.SuspendLayout()
        Me.PanelTakeAway.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_Qry_TotalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_Qry_TotalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelFuncion.SuspendLayout()
        Me.StatusStripOrders.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSerch.SuspendLayout()
        CType(Me.CategoriesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'QuantityTotalLabel
        '
        resources.ApplyResources(QuantityTotalLabel, "QuantityTotalLabel")
        QuantityTotalLabel.BackColor = System.Drawing.Color.Transparent
        QuantityTotalLabel.Name = "QuantityTotalLabel"
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Name = "Label1"
        AddHandler Label1.Click, AddressOf Me.Label1_Click
        '
        'Label15
        '
        resources.ApplyResources(Label15, "Label15")
        Label15.ForeColor = System.Drawing.Color.White
        Label15.Name = "Label15"
        '
        'Label11
        '
        resources.ApplyResources(Label11, "Label11")
        Label11.ForeColor = System.Drawing.Color.White
        Label11.Name = "Label11"
        AddHandler Label11.Click, AddressOf Me.Label11_Click
        '
        'CompanyNameLabel
        '
        resources.ApplyResources(CompanyNameLabel, "CompanyNameLabel")
        CompanyNameLabel.ForeColor = System.Drawing.Color.White
        CompanyNameLabel.Name = "CompanyNameLabel"
        '
        'ConsumerOnOrderLabel
        '
        resources.ApplyResources(ConsumerOnOrderLabel, "ConsumerOnOrderLabel")
        ConsumerOnOrderLabel.ForeColor = System.Drawing.Color.White
        ConsumerOnOrderLabel.Name = "ConsumerOnOrderLabel"
        '
        'Label7
        '
        resources.ApplyResources(Label7, "Label7")
        Label7.ForeColor = System.Drawing.Color.White
        Label7.Name = "Label7"
        AddHandler Label7.Click, AddressOf Me.Label7_Click
        '
        'Label6
        '
        resources.ApplyResources(Label6, "Label6")
        Label6.ForeColor = System.Drawing.Color.White
        Label6.Name = "Label6"
        '
        'RequiredDateLabel
        '
        resources.ApplyResources(RequiredDateLabel, "RequiredDateLabel")
        RequiredDateLabel.ForeColor = System.Drawing.Color.White
        RequiredDateLabel.Name = "RequiredDateLabel"
        AddHandler RequiredDateLabel.Click, AddressOf Me.RequiredDateLabel_Click
        '
        'StatusLabel
        '
        resources.ApplyResources(StatusLabel, "StatusLabel")
        StatusLabel.ForeColor = System.Drawing.Color.White
        StatusLabel.Name = "StatusLabel"
        AddHandler StatusLabel.Click, AddressOf Me.StatusLabel_Click
        '
        'CustomerIDLabel
        '
        resources.ApplyResources(CustomerIDLabel, "CustomerIDLabel")
        CustomerIDLabel.ForeColor = System.Drawing.Color.White
        CustomerIDLabel.Name = "CustomerIDLabel"
        '
        'OrderIDLabel
        '
        resources.ApplyResources(OrderIDLabel, "OrderIDLabel")
        OrderIDLabel.ForeColor = System.Drawing.Color.White
        OrderIDLabel.Name = "OrderIDLabel"
        '
        'AlbaranIDLabel
        '
        resources.ApplyResources(AlbaranIDLabel, "AlbaranIDLabel")
        AlbaranIDLabel.ForeColor = System.Drawing.Color.White
        AlbaranIDLabel.Name = "AlbaranIDLabel"
        '
        'FacturaIDLabel
        '
        resources.ApplyResources(FacturaIDLabel, "FacturaIDLabel")
        FacturaIDLabel.ForeColor = System.Drawing.Color.White
        FacturaIDLabel.Name = "FacturaIDLabel"
        '
        'Label3
        '
        resources.ApplyResources(Label3, "Label3")
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Name = "Label3"
        '
        'OrdersBindingNavigator
        '
        Me.OrdersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.OrdersBindingNavigator.BindingSource = Me.OrdersBindingSource
        Me.OrdersBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.OrdersBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        resources.ApplyResources(Me.OrdersBindingNavigator, "OrdersBindingNavigator")
        Me.OrdersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.OrdersBindingNavigatorSaveItem, Me.ToolStripButton1})
        Me.OrdersBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.OrdersBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.OrdersBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.OrdersBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.OrdersBindingNavigator.Name = "OrdersBindingNavigator"
        Me.OrdersBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        '
        'OrdersBindingNavigatorSaveItem
        '
        Me.OrdersBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.OrdersBindingNavigatorSaveItem, "OrdersBindingNavigatorSaveItem")
        Me.OrdersBindingNavigatorSaveItem.Name = "OrdersBindingNavigatorSaveItem"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'Order_DetailsDataGridView
        '
        Me.Order_DetailsDataGridView.AllowUserToAddRows = False
        Me.Order_DetailsDataGridView.AllowUserToDeleteRows = False
        Me.Order_DetailsDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Azure
        Me.Order_DetailsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.Order_DetailsDataGridView.AutoGenerateColumns = False
        Me.Order_DetailsDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.Order_DetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Order_DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserCode_Orders, Me.Quantity_Orders, Me.UnitPrice_Orders, Me.ProductName_Orders, Me.Discount_Orders, Me.Subtotal_Orders, Me.ID, Me.Discounttotal, Me.ProductID_Orders, Me.CookStr, Me.ProductName2_Orders, Me.CookStr2})
        Me.Order_DetailsDataGridView.DataSource = Me.Order_DetailsBindingSource
        resources.ApplyResources(Me.Order_DetailsDataGridView, "Order_DetailsDataGridView")
        Me.Order_DetailsDataGridView.Name = "Order_DetailsDataGridView"
        Me.Order_DetailsDataGridView.RowHeadersVisible = False
        Me.Order_DetailsDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Order_DetailsDataGridView.RowTemplate.Height = 23
        '
        'UserCode_Orders
        '
        Me.UserCode_Orders.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.UserCode_Orders.DataPropertyName = "UserCode"
        Me.UserCode_Orders.FillWeight = 60.0!
        resources.ApplyResources(Me.UserCode_Orders, "UserCode_Orders")
        Me.UserCode_Orders.Name = "UserCode_Orders"
        Me.UserCode_Orders.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UserCode_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Quantity_Orders
        '
        Me.Quantity_Orders.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Quantity_Orders.DataPropertyName = "Quantity"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Quantity_Orders.DefaultCellStyle = DataGridViewCellStyle8
        Me.Quantity_Orders.FillWeight = 60.0!
        resources.ApplyResources(Me.Quantity_Orders, "Quantity_Orders")
        Me.Quantity_Orders.Name = "Quantity_Orders"
        Me.Quantity_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'UnitPrice_Orders
        '
        Me.UnitPrice_Orders.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.UnitPrice_Orders.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.UnitPrice_Orders.DefaultCellStyle = DataGridViewCellStyle9
        Me.UnitPrice_Orders.FillWeight = 60.0!
        resources.ApplyResources(Me.UnitPrice_Orders, "UnitPrice_Orders")
        Me.UnitPrice_Orders.Name = "UnitPrice_Orders"
        Me.UnitPrice_Orders.ReadOnly = True
        Me.UnitPrice_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ProductName_Orders
        '
        Me.ProductName_Orders.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ProductName_Orders.DataPropertyName = "ProductName"
        Me.ProductName_Orders.FillWeight = 340.0!
        resources.ApplyResources(Me.ProductName_Orders, "ProductName_Orders")
        Me.ProductName_Orders.Name = "ProductName_Orders"
        Me.ProductName_Orders.ReadOnly = True
        Me.ProductName_Orders.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ProductName_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Discount_Orders
        '
        Me.Discount_Orders.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Discount_Orders.DataPropertyName = "Discount"
        Me.Discount_Orders.FillWeight = 50.0!
        resources.ApplyResources(Me.Discount_Orders, "Discount_Orders")
        Me.Discount_Orders.Name = "Discount_Orders"
        Me.Discount_Orders.ReadOnly = True
        Me.Discount_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Subtotal_Orders
        '
        Me.Subtotal_Orders.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Subtotal_Orders.DataPropertyName = "Subtotal"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Subtotal_Orders.DefaultCellStyle = DataGridViewCellStyle10
        Me.Subtotal_Orders.FillWeight = 60.0!
        resources.ApplyResources(Me.Subtotal_Orders, "Subtotal_Orders")
        Me.Subtotal_Orders.Name = "Subtotal_Orders"
        Me.Subtotal_Orders.ReadOnly = True
        Me.Subtotal_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        resources.ApplyResources(Me.ID, "ID")
        Me.ID.Name = "ID"
        Me.ID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Discounttotal
        '
        Me.Discounttotal.DataPropertyName = "Discounttotal"
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.Discounttotal.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.Discounttotal, "Discounttotal")
        Me.Discounttotal.Name = "Discounttotal"
        Me.Discounttotal.ReadOnly = True
        Me.Discounttotal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ProductID_Orders
        '
        Me.ProductID_Orders.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductID_Orders, "ProductID_Orders")
        Me.ProductID_Orders.Name = "ProductID_Orders"
        Me.ProductID_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'CookStr
        '
        resources.ApplyResources(Me.CookStr, "CookStr")
        Me.CookStr.Name = "CookStr"
        Me.CookStr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ProductName2_Orders
        '
        resources.ApplyResources(Me.ProductName2_Orders, "ProductName2_Orders")
        Me.ProductName2_Orders.Name = "ProductName2_Orders"
        Me.ProductName2_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'CookStr2
        '
        resources.ApplyResources(Me.CookStr2, "CookStr2")
        Me.CookStr2.Name = "CookStr2"
        '
        'Order_DetailsBindingSource
        '
        Me.Order_DetailsBindingSource.DataMember = "Order Details"
        Me.Order_DetailsBindingSource.DataSource = Me.Res_dataDataSet
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.Res_dataDataSet
        '
        'QuantityTotalLabel1
        '
        resources.ApplyResources(Me.QuantityTotalLabel1, "QuantityTotalLabel1")
        Me.QuantityTotalLabel1.BackColor = System.Drawing.Color.Transparent
        Me.QuantityTotalLabel1.Name = "QuantityTotalLabel1"
        '
        'SubtotalLabel1
        '
        resources.ApplyResources(Me.SubtotalLabel1, "SubtotalLabel1")
        Me.SubtotalLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SubtotalLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "SubTotal", True))
        Me.SubtotalLabel1.Name = "SubtotalLabel1"
        '
        'PanelTitle
        '
        resources.ApplyResources(Me.PanelTitle, "PanelTitle")
        Me.PanelTitle.BackColor = System.Drawing.Color.LightSlateGray
        Me.PanelTitle.Controls.Add(Me.LabelStatus)
        Me.PanelTitle.Controls.Add(Me.PanelTakeAway)
        Me.PanelTitle.Controls.Add(Me.ButtonAdmin)
        Me.PanelTitle.Controls.Add(Me.TextBoxEmploye)
        Me.PanelTitle.Controls.Add(Label11)
        Me.PanelTitle.Controls.Add(Me.BodyTextBox)
        Me.PanelTitle.Controls.Add(ConsumerOnOrderLabel)
        Me.PanelTitle.Controls.Add(Me.CompanyNameTextBox)
        Me.PanelTitle.Controls.Add(Me.ConsumerOnOrderTextBox)
        Me.PanelTitle.Controls.Add(Me.ComboBoxDiscunt)
        Me.PanelTitle.Controls.Add(Me.TextBoxDiscunt)
        Me.PanelTitle.Controls.Add(Label7)
        Me.PanelTitle.Controls.Add(Label6)
        Me.PanelTitle.Controls.Add(RequiredDateLabel)
        Me.PanelTitle.Controls.Add(Me.RequiredDateTextBox)
        Me.PanelTitle.Controls.Add(StatusLabel)
        Me.PanelTitle.Controls.Add(Me.StatusComboBox)
        Me.PanelTitle.Controls.Add(CustomerIDLabel)
        Me.PanelTitle.Controls.Add(Me.CustomerIDTextBox)
        Me.PanelTitle.Controls.Add(OrderIDLabel)
        Me.PanelTitle.Controls.Add(Me.OrderIDTextBox)
        Me.PanelTitle.Controls.Add(AlbaranIDLabel)
        Me.PanelTitle.Controls.Add(Me.AlbaranIDTextBox)
        Me.PanelTitle.Controls.Add(FacturaIDLabel)
        Me.PanelTitle.Controls.Add(Me.FacturaIDTextBox)
        Me.PanelTitle.Controls.Add(CompanyNameLabel)
        Me.PanelTitle.Controls.Add(Me.TextBoxOrderDate)
        Me.PanelTitle.Controls.Add(Me.LabelShipCity)
        Me.PanelTitle.Controls.Add(Me.TextBox1)
        Me.PanelTitle.Name = "PanelTitle"
        '
        'LabelStatus
        '
        Me.LabelStatus.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LabelStatus, "LabelStatus")
        Me.LabelStatus.Name = "LabelStatus"
        '
        'PanelTakeAway
        '
        Me.PanelTakeAway.Controls.Add(Label15)
        Me.PanelTakeAway.Controls.Add(Me.TextBoxAdress1)
        Me.PanelTakeAway.Controls.Add(Me.TextBoxAdress)
        Me.PanelTakeAway.Controls.Add(Me.TextBoxAddressNumber)
        resources.ApplyResources(Me.PanelTakeAway, "PanelTakeAway")
        Me.PanelTakeAway.Name = "PanelTakeAway"
        '
        'TextBoxAdress1
        '
        Me.TextBoxAdress1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipAddress", True))
        Me.TextBoxAdress1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        resources.ApplyResources(Me.TextBoxAdress1, "TextBoxAdress1")
        Me.TextBoxAdress1.Name = "TextBoxAdress1"
        '
        'TextBoxAdress
        '
        Me.TextBoxAdress.DataSource = Me.CustomersBindingSource
        Me.TextBoxAdress.DisplayMember = "Address"
        Me.TextBoxAdress.DropDownHeight = 200
        Me.TextBoxAdress.FormattingEnabled = True
        resources.ApplyResources(Me.TextBoxAdress, "TextBoxAdress")
        Me.TextBoxAdress.Name = "TextBoxAdress"
        Me.TextBoxAdress.ValueMember = "StreeName"
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.Res_dataDataSet
        '
        'TextBoxAddressNumber
        '
        Me.TextBoxAddressNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "AddressNumber", True))
        Me.TextBoxAddressNumber.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        resources.ApplyResources(Me.TextBoxAddressNumber, "TextBoxAddressNumber")
        Me.TextBoxAddressNumber.Name = "TextBoxAddressNumber"
        '
        'ButtonAdmin
        '
        resources.ApplyResources(Me.ButtonAdmin, "ButtonAdmin")
        Me.ButtonAdmin.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "OrderDtoAndDelLock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonAdmin.Name = "ButtonAdmin"
        Me.ButtonAdmin.UseVisualStyleBackColor = True
        Me.ButtonAdmin.Visible = My.MySettings.Default.OrderDtoAndDelLock
        '
        'TextBoxEmploye
        '
        Me.TextBoxEmploye.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OrdersBindingSource, "Employe", True))
        Me.TextBoxEmploye.DataSource = Me.ConfigBindingSource
        Me.TextBoxEmploye.DisplayMember = "UserID"
        Me.TextBoxEmploye.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TextBoxEmploye.DropDownWidth = 200
        resources.ApplyResources(Me.TextBoxEmploye, "TextBoxEmploye")
        Me.TextBoxEmploye.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxEmploye.FormattingEnabled = True
        Me.TextBoxEmploye.Name = "TextBoxEmploye"
        Me.TextBoxEmploye.TabStop = False
        Me.TextBoxEmploye.ValueMember = "UserID"
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config"
        Me.ConfigBindingSource.DataSource = Me.Res_dataDataSet
        '
        'BodyTextBox
        '
        Me.BodyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Body", True))
        resources.ApplyResources(Me.BodyTextBox, "BodyTextBox")
        Me.BodyTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BodyTextBox.Name = "BodyTextBox"
        '
        'CompanyNameTextBox
        '
        Me.CompanyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CompanyName", True))
        resources.ApplyResources(Me.CompanyNameTextBox, "CompanyNameTextBox")
        Me.CompanyNameTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CompanyNameTextBox.Name = "CompanyNameTextBox"
        '
        'ConsumerOnOrderTextBox
        '
        Me.ConsumerOnOrderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "ConsumerOnOrder", True))
        resources.ApplyResources(Me.ConsumerOnOrderTextBox, "ConsumerOnOrderTextBox")
        Me.ConsumerOnOrderTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ConsumerOnOrderTextBox.Name = "ConsumerOnOrderTextBox"
        '
        'ComboBoxDiscunt
        '
        Me.ComboBoxDiscunt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDiscunt.DropDownWidth = 106
        Me.ComboBoxDiscunt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxDiscunt.FormattingEnabled = True
        Me.ComboBoxDiscunt.Items.AddRange(New Object() {resources.GetString("ComboBoxDiscunt.Items"), resources.GetString("ComboBoxDiscunt.Items1")})
        resources.ApplyResources(Me.ComboBoxDiscunt, "ComboBoxDiscunt")
        Me.ComboBoxDiscunt.Name = "ComboBoxDiscunt"
        '
        'TextBoxDiscunt
        '
        Me.TextBoxDiscunt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        resources.ApplyResources(Me.TextBoxDiscunt, "TextBoxDiscunt")
        Me.TextBoxDiscunt.Name = "TextBoxDiscunt"
        '
        'RequiredDateTextBox
        '
        Me.RequiredDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "RequiredDate", True))
        resources.ApplyResources(Me.RequiredDateTextBox, "RequiredDateTextBox")
        Me.RequiredDateTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RequiredDateTextBox.Name = "RequiredDateTextBox"
        Me.RequiredDateTextBox.TabStop = False
        '
        'StatusComboBox
        '
        Me.StatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.OrdersBindingSource, "Status", True))
        Me.StatusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.StatusComboBox, "StatusComboBox")
        Me.StatusComboBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Items.AddRange(New Object() {resources.GetString("StatusComboBox.Items"), resources.GetString("StatusComboBox.Items1"), resources.GetString("StatusComboBox.Items2"), resources.GetString("StatusComboBox.Items3"), resources.GetString("StatusComboBox.Items4")})
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.TabStop = False
        '
        'CustomerIDTextBox
        '
        Me.CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "CustomerID", True))
        resources.ApplyResources(Me.CustomerIDTextBox, "CustomerIDTextBox")
        Me.CustomerIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CustomerIDTextBox.Name = "CustomerIDTextBox"
        Me.CustomerIDTextBox.TabStop = False
        '
        'OrderIDTextBox
        '
        Me.OrderIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "OrderID", True))
        resources.ApplyResources(Me.OrderIDTextBox, "OrderIDTextBox")
        Me.OrderIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OrderIDTextBox.Name = "OrderIDTextBox"
        Me.OrderIDTextBox.TabStop = False
        '
        'AlbaranIDTextBox
        '
        Me.AlbaranIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "AlbaranID", True))
        resources.ApplyResources(Me.AlbaranIDTextBox, "AlbaranIDTextBox")
        Me.AlbaranIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AlbaranIDTextBox.Name = "AlbaranIDTextBox"
        Me.AlbaranIDTextBox.TabStop = False
        '
        'FacturaIDTextBox
        '
        Me.FacturaIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "FacturaID", True))
        resources.ApplyResources(Me.FacturaIDTextBox, "FacturaIDTextBox")
        Me.FacturaIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FacturaIDTextBox.Name = "FacturaIDTextBox"
        Me.FacturaIDTextBox.TabStop = False
        '
        'TextBoxOrderDate
        '
        Me.TextBoxOrderDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "OrderDate", True))
        resources.ApplyResources(Me.TextBoxOrderDate, "TextBoxOrderDate")
        Me.TextBoxOrderDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxOrderDate.Name = "TextBoxOrderDate"
        Me.TextBoxOrderDate.TabStop = False
        '
        'LabelShipCity
        '
        resources.ApplyResources(Me.LabelShipCity, "LabelShipCity")
        Me.LabelShipCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipCity", True))
        Me.LabelShipCity.ForeColor = System.Drawing.Color.White
        Me.LabelShipCity.Name = "LabelShipCity"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Discount", True))
        Me.TextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'TimerFindCustomer
        '
        Me.TimerFindCustomer.Interval = 1
        '
        'Discunt_totalLabel
        '
        resources.ApplyResources(Me.Discunt_totalLabel, "Discunt_totalLabel")
        Me.Discunt_totalLabel.BackColor = System.Drawing.Color.Transparent
        Me.Discunt_totalLabel.Name = "Discunt_totalLabel"
        '
        'Order_Qry_TotalDataGridView
        '
        Me.Order_Qry_TotalDataGridView.AllowUserToAddRows = False
        Me.Order_Qry_TotalDataGridView.AllowUserToDeleteRows = False
        Me.Order_Qry_TotalDataGridView.AutoGenerateColumns = False
        Me.Order_Qry_TotalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.QuantityTotal_Q, Me.DataGridViewTextBoxColumn3, Me.ProductID_Q, Me.DataGridViewTextBoxColumn5})
        Me.Order_Qry_TotalDataGridView.DataSource = Me.Order_Qry_TotalBindingSource
        resources.ApplyResources(Me.Order_Qry_TotalDataGridView, "Order_Qry_TotalDataGridView")
        Me.Order_Qry_TotalDataGridView.Name = "Order_Qry_TotalDataGridView"
        Me.Order_Qry_TotalDataGridView.ReadOnly = True
        Me.Order_Qry_TotalDataGridView.RowTemplate.Height = 23
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "OrderID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'QuantityTotal_Q
        '
        Me.QuantityTotal_Q.DataPropertyName = "QuantityTotal"
        resources.ApplyResources(Me.QuantityTotal_Q, "QuantityTotal_Q")
        Me.QuantityTotal_Q.Name = "QuantityTotal_Q"
        Me.QuantityTotal_Q.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Subtotal"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'ProductID_Q
        '
        Me.ProductID_Q.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductID_Q, "ProductID_Q")
        Me.ProductID_Q.Name = "ProductID_Q"
        Me.ProductID_Q.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Status"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'Order_Qry_TotalBindingSource
        '
        Me.Order_Qry_TotalBindingSource.DataMember = "Order Qry Total"
        Me.Order_Qry_TotalBindingSource.DataSource = Me.Res_dataDataSet
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'Order_DetailsTableAdapter
        '
        Me.Order_DetailsTableAdapter.ClearBeforeFill = True
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'OrderingMainTableAdapter
        '
        Me.OrderingMainTableAdapter.ClearBeforeFill = True
        '
        'Order_Qry_TotalTableAdapter
        '
        Me.Order_Qry_TotalTableAdapter.ClearBeforeFill = True
        '
        'Order_Subtotals_DayTableAdapter
        '
        Me.Order_Subtotals_DayTableAdapter.ClearBeforeFill = True
        '
        'ButtonPAY
        '
        resources.ApplyResources(Me.ButtonPAY, "ButtonPAY")
        Me.ButtonPAY.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "NoCashTerminal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonPAY.Enabled = My.MySettings.Default.NoCashTerminal
        Me.ButtonPAY.Name = "ButtonPAY"
        Me.ButtonPAY.UseVisualStyleBackColor = True
        '
        'ButtonCustomer
        '
        resources.ApplyResources(Me.ButtonCustomer, "ButtonCustomer")
        Me.ButtonCustomer.Name = "ButtonCustomer"
        Me.ButtonCustomer.UseVisualStyleBackColor = True
        '
        'ButtonReturn
        '
        resources.ApplyResources(Me.ButtonReturn, "ButtonReturn")
        Me.ButtonReturn.Name = "ButtonReturn"
        Me.ButtonReturn.UseVisualStyleBackColor = True
        '
        'ButtonPrintAuto
        '
        resources.ApplyResources(Me.ButtonPrintAuto, "ButtonPrintAuto")
        Me.ButtonPrintAuto.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "NoCashTerminal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonPrintAuto.Enabled = My.MySettings.Default.NoCashTerminal
        Me.ButtonPrintAuto.Name = "ButtonPrintAuto"
        Me.ButtonPrintAuto.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        resources.ApplyResources(Me.ButtonSave, "ButtonSave")
        Me.ButtonSave.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "NoCashTerminal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonSave.Enabled = My.MySettings.Default.NoCashTerminal
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonPrintF
        '
        resources.ApplyResources(Me.ButtonPrintF, "ButtonPrintF")
        Me.ButtonPrintF.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "NoCashTerminal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonPrintF.Enabled = My.MySettings.Default.NoCashTerminal
        Me.ButtonPrintF.Name = "ButtonPrintF"
        Me.ButtonPrintF.UseVisualStyleBackColor = True
        '
        'ButtonRemove
        '
        resources.ApplyResources(Me.ButtonRemove, "ButtonRemove")
        Me.ButtonRemove.Name = "ButtonRemove"
        Me.ButtonRemove.UseVisualStyleBackColor = True
        '
        'ButtonMenu
        '
        resources.ApplyResources(Me.ButtonMenu, "ButtonMenu")
        Me.ButtonMenu.Name = "ButtonMenu"
        Me.ButtonMenu.UseVisualStyleBackColor = True
        '
        'PanelFuncion
        '
        resources.ApplyResources(Me.PanelFuncion, "PanelFuncion")
        Me.PanelFuncion.BackColor = System.Drawing.Color.Transparent
        Me.PanelFuncion.Controls.Add(Me.ButtonDelLine)
        Me.PanelFuncion.Controls.Add(Me.ButtonFacInfo)
        Me.PanelFuncion.Controls.Add(Me.ButtonCook)
        Me.PanelFuncion.Controls.Add(Me.CheckBoxAttach)
        Me.PanelFuncion.Controls.Add(Me.ButtonMenu)
        Me.PanelFuncion.Controls.Add(Me.ButtonRemove)
        Me.PanelFuncion.Controls.Add(Me.ButtonPrintF)
        Me.PanelFuncion.Controls.Add(Me.ButtonSave)
        Me.PanelFuncion.Controls.Add(Me.ButtonPrintAuto)
        Me.PanelFuncion.Controls.Add(Me.ButtonReturn)
        Me.PanelFuncion.Controls.Add(Me.ButtonCustomer)
        Me.PanelFuncion.Controls.Add(Me.ButtonPAY)
        Me.PanelFuncion.Controls.Add(Me.CheckBox1)
        Me.PanelFuncion.Name = "PanelFuncion"
        '
        'ButtonDelLine
        '
        resources.ApplyResources(Me.ButtonDelLine, "ButtonDelLine")
        Me.ButtonDelLine.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "NoCashTerminal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonDelLine.Enabled = My.MySettings.Default.NoCashTerminal
        Me.ButtonDelLine.Name = "ButtonDelLine"
        Me.ButtonDelLine.UseVisualStyleBackColor = True
        '
        'ButtonFacInfo
        '
        resources.ApplyResources(Me.ButtonFacInfo, "ButtonFacInfo")
        Me.ButtonFacInfo.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "NoCashTerminal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonFacInfo.Enabled = My.MySettings.Default.NoCashTerminal
        Me.ButtonFacInfo.Name = "ButtonFacInfo"
        Me.ButtonFacInfo.UseVisualStyleBackColor = True
        '
        'ButtonCook
        '
        resources.ApplyResources(Me.ButtonCook, "ButtonCook")
        Me.ButtonCook.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "NoCashTerminal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonCook.Enabled = My.MySettings.Default.NoCashTerminal
        Me.ButtonCook.Name = "ButtonCook"
        Me.ButtonCook.UseVisualStyleBackColor = True
        '
        'CheckBoxAttach
        '
        resources.ApplyResources(Me.CheckBoxAttach, "CheckBoxAttach")
        Me.CheckBoxAttach.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OrdersBindingSource, "TaxInclude", True))
        Me.CheckBoxAttach.Name = "CheckBoxAttach"
        Me.CheckBoxAttach.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Checked = My.MySettings.Default.TicketChn
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TicketChn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'StatusStripOrders
        '
        Me.StatusStripOrders.BackColor = System.Drawing.Color.Transparent
        Me.StatusStripOrders.BackgroundImage = My.Resources.Resources.title21
        resources.ApplyResources(Me.StatusStripOrders, "StatusStripOrders")
        Me.StatusStripOrders.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MsgToolStripStatusLabel, Me.ToolStripStatusLabelOrders, Me.ToolStripStatusLabelPrn, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel5})
        Me.StatusStripOrders.Name = "StatusStripOrders"
        '
        'MsgToolStripStatusLabel
        '
        Me.MsgToolStripStatusLabel.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.MsgToolStripStatusLabel.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.MsgToolStripStatusLabel.Name = "MsgToolStripStatusLabel"
        resources.ApplyResources(Me.MsgToolStripStatusLabel, "MsgToolStripStatusLabel")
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
        Me.ToolStripStatusLabel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel4.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        resources.ApplyResources(Me.ToolStripStatusLabel4, "ToolStripStatusLabel4")
        Me.ToolStripStatusLabel4.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        resources.ApplyResources(Me.ToolStripStatusLabel2, "ToolStripStatusLabel2")
        '
        'ToolStripStatusLabel3
        '
        resources.ApplyResources(Me.ToolStripStatusLabel3, "ToolStripStatusLabel3")
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        resources.ApplyResources(Me.ToolStripStatusLabel5, "ToolStripStatusLabel5")
        Me.ToolStripStatusLabel5.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        '
        'ConfigTableAdapter
        '
        Me.ConfigTableAdapter.ClearBeforeFill = True
        '
        'TextBoxVISA
        '
        Me.TextBoxVISA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "VISA", True))
        resources.ApplyResources(Me.TextBoxVISA, "TextBoxVISA")
        Me.TextBoxVISA.Name = "TextBoxVISA"
        Me.TextBoxVISA.TabStop = False
        '
        'TextBoxOthers
        '
        Me.TextBoxOthers.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PayOthers", True))
        resources.ApplyResources(Me.TextBoxOthers, "TextBoxOthers")
        Me.TextBoxOthers.Name = "TextBoxOthers"
        Me.TextBoxOthers.TabStop = False
        '
        'TextBoxPay
        '
        Me.TextBoxPay.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Cash", True))
        resources.ApplyResources(Me.TextBoxPay, "TextBoxPay")
        Me.TextBoxPay.Name = "TextBoxPay"
        '
        'TextBoxPayMode
        '
        Me.TextBoxPayMode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PayMode", True))
        resources.ApplyResources(Me.TextBoxPayMode, "TextBoxPayMode")
        Me.TextBoxPayMode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxPayMode.Name = "TextBoxPayMode"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.Order_DetailsBindingSource
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.DeleteItem = Me.ToolStripButtonDEL
        resources.ApplyResources(Me.BindingNavigator1, "BindingNavigator1")
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonDEL})
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        '
        'BindingNavigatorAddNewItem1
        '
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorAddNewItem1, "BindingNavigatorAddNewItem1")
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        '
        'ToolStripButtonDEL
        '
        Me.ToolStripButtonDEL.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonDEL, "ToolStripButtonDEL")
        Me.ToolStripButtonDEL.Name = "ToolStripButtonDEL"
        '
        'TimerBak
        '
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Nothing
        Me.BindingNavigator2.CountItem = Nothing
        Me.BindingNavigator2.DeleteItem = Nothing
        resources.ApplyResources(Me.BindingNavigator2, "BindingNavigator2")
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem1})
        Me.BindingNavigator2.MoveFirstItem = Nothing
        Me.BindingNavigator2.MoveLastItem = Nothing
        Me.BindingNavigator2.MoveNextItem = Nothing
        Me.BindingNavigator2.MovePreviousItem = Nothing
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Nothing
        '
        'TimerUserCodeFromProduct
        '
        Me.TimerUserCodeFromProduct.Interval = 1
        '
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.AllowUserToAddRows = False
        Me.ProductsDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.Lavender
        Me.ProductsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.ProductsDataGridView, "ProductsDataGridView")
        Me.ProductsDataGridView.AutoGenerateColumns = False
        Me.ProductsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID_p, Me.UserCode_p, Me.ProductName_p, Me.CategoryID_p, Me.Discount_p, Me.UnitPrice_p, Me.UnitPrice2_p, Me.UnitsInStock_p, Me.ProductName2})
        Me.ProductsDataGridView.DataSource = Me.ProductsBindingSource
        Me.ProductsDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.ProductsDataGridView.MultiSelect = False
        Me.ProductsDataGridView.Name = "ProductsDataGridView"
        Me.ProductsDataGridView.ReadOnly = True
        Me.ProductsDataGridView.RowHeadersVisible = False
        Me.ProductsDataGridView.RowTemplate.Height = 23
        Me.ProductsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ProductID_p
        '
        Me.ProductID_p.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductID_p, "ProductID_p")
        Me.ProductID_p.Name = "ProductID_p"
        Me.ProductID_p.ReadOnly = True
        '
        'UserCode_p
        '
        Me.UserCode_p.DataPropertyName = "UserCode"
        resources.ApplyResources(Me.UserCode_p, "UserCode_p")
        Me.UserCode_p.Name = "UserCode_p"
        Me.UserCode_p.ReadOnly = True
        '
        'ProductName_p
        '
        Me.ProductName_p.DataPropertyName = "ProductName"
        Me.ProductName_p.FillWeight = 280.0!
        resources.ApplyResources(Me.ProductName_p, "ProductName_p")
        Me.ProductName_p.Name = "ProductName_p"
        Me.ProductName_p.ReadOnly = True
        '
        'CategoryID_p
        '
        Me.CategoryID_p.DataPropertyName = "CategoryID"
        resources.ApplyResources(Me.CategoryID_p, "CategoryID_p")
        Me.CategoryID_p.Name = "CategoryID_p"
        Me.CategoryID_p.ReadOnly = True
        '
        'Discount_p
        '
        Me.Discount_p.DataPropertyName = "Discount"
        resources.ApplyResources(Me.Discount_p, "Discount_p")
        Me.Discount_p.Name = "Discount_p"
        Me.Discount_p.ReadOnly = True
        '
        'UnitPrice_p
        '
        Me.UnitPrice_p.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Format = "N2"
        Me.UnitPrice_p.DefaultCellStyle = DataGridViewCellStyle13
        Me.UnitPrice_p.FillWeight = 80.0!
        resources.ApplyResources(Me.UnitPrice_p, "UnitPrice_p")
        Me.UnitPrice_p.Name = "UnitPrice_p"
        Me.UnitPrice_p.ReadOnly = True
        '
        'UnitPrice2_p
        '
        Me.UnitPrice2_p.DataPropertyName = "UnitPrice2"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Format = "N2"
        Me.UnitPrice2_p.DefaultCellStyle = DataGridViewCellStyle14
        Me.UnitPrice2_p.FillWeight = 80.0!
        resources.ApplyResources(Me.UnitPrice2_p, "UnitPrice2_p")
        Me.UnitPrice2_p.Name = "UnitPrice2_p"
        Me.UnitPrice2_p.ReadOnly = True
        '
        'UnitsInStock_p
        '
        Me.UnitsInStock_p.DataPropertyName = "UnitsInStock"
        resources.ApplyResources(Me.UnitsInStock_p, "UnitsInStock_p")
        Me.UnitsInStock_p.Name = "UnitsInStock_p"
        Me.UnitsInStock_p.ReadOnly = True
        '
        'ProductName2
        '
        Me.ProductName2.DataPropertyName = "ProductName2"
        resources.ApplyResources(Me.ProductName2, "ProductName2")
        Me.ProductName2.Name = "ProductName2"
        Me.ProductName2.ReadOnly = True
        '
        'TextBoxSerch
        '
        resources.ApplyResources(Me.TextBoxSerch, "TextBoxSerch")
        Me.TextBoxSerch.Name = "TextBoxSerch"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        '
        'PanelSerch
        '
        resources.ApplyResources(Me.PanelSerch, "PanelSerch")
        Me.PanelSerch.BackColor = System.Drawing.Color.CornflowerBlue
        Me.PanelSerch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSerch.Controls.Add(Me.CheckBoxSerchAll)
        Me.PanelSerch.Controls.Add(Me.ButtonCloseMenu)
        Me.PanelSerch.Controls.Add(Me.ListViewTable)
        Me.PanelSerch.Controls.Add(Me.CategoriesDataGridView)
        Me.PanelSerch.Controls.Add(Me.ProductsDataGridView)
        Me.PanelSerch.Controls.Add(Me.Label2)
        Me.PanelSerch.Controls.Add(Me.TextBoxSerch)
        Me.PanelSerch.Name = "PanelSerch"
        '
        'CheckBoxSerchAll
        '
        resources.ApplyResources(Me.CheckBoxSerchAll, "CheckBoxSerchAll")
        Me.CheckBoxSerchAll.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CheckBoxSerchAll.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxSerchAll.Name = "CheckBoxSerchAll"
        Me.CheckBoxSerchAll.UseVisualStyleBackColor = False
        '
        'ButtonCloseMenu
        '
        resources.ApplyResources(Me.ButtonCloseMenu, "ButtonCloseMenu")
        Me.ButtonCloseMenu.BackColor = System.Drawing.Color.White
        Me.ButtonCloseMenu.Name = "ButtonCloseMenu"
        Me.ButtonCloseMenu.UseVisualStyleBackColor = False
        '
        'ListViewTable
        '
        resources.ApplyResources(Me.ListViewTable, "ListViewTable")
        Me.ListViewTable.BackColor = System.Drawing.Color.White
        Me.ListViewTable.CausesValidation = False
        Me.ListViewTable.ForeColor = System.Drawing.Color.Black
        Me.ListViewTable.GridLines = True
        Me.ListViewTable.HideSelection = False
        Me.ListViewTable.MultiSelect = False
        Me.ListViewTable.Name = "ListViewTable"
        Me.ListViewTable.ShowGroups = False
        Me.ListViewTable.TabStop = False
        Me.ListViewTable.UseCompatibleStateImageBehavior = False
        Me.ListViewTable.View = System.Windows.Forms.View.List
        '
        'CategoriesDataGridView
        '
        Me.CategoriesDataGridView.AllowUserToAddRows = False
        Me.CategoriesDataGridView.AllowUserToDeleteRows = False
        Me.CategoriesDataGridView.AllowUserToResizeColumns = False
        Me.CategoriesDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.NavajoWhite
        Me.CategoriesDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.CategoriesDataGridView, "CategoriesDataGridView")
        Me.CategoriesDataGridView.AutoGenerateColumns = False
        Me.CategoriesDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CategoriesDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.CategoriesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CategoryID, Me.DataGridViewTextBoxColumn2})
        Me.CategoriesDataGridView.DataSource = Me.CategoriesBindingSource
        Me.CategoriesDataGridView.Name = "CategoriesDataGridView"
        Me.CategoriesDataGridView.ReadOnly = True
        Me.CategoriesDataGridView.RowHeadersVisible = False
        Me.CategoriesDataGridView.RowTemplate.Height = 23
        Me.CategoriesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'CategoryID
        '
        Me.CategoryID.DataPropertyName = "CategoryID"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryID.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.CategoryID, "CategoryID")
        Me.CategoryID.Name = "CategoryID"
        Me.CategoryID.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CategoryName"
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'CategoriesBindingSource
        '
        Me.CategoriesBindingSource.DataMember = "Categories"
        Me.CategoriesBindingSource.DataSource = Me.Res_dataDataSet
        '
        'TextBoxRemark
        '
        Me.TextBoxRemark.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Remark", True))
        resources.ApplyResources(Me.TextBoxRemark, "TextBoxRemark")
        Me.TextBoxRemark.Name = "TextBoxRemark"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'LabelTotalBig
        '
        Me.LabelTotalBig.BackColor = System.Drawing.Color.Transparent
        Me.LabelTotalBig.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTotalBig.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipCountry", True))
        resources.ApplyResources(Me.LabelTotalBig, "LabelTotalBig")
        Me.LabelTotalBig.Name = "LabelTotalBig"
        '
        'LabelPrintRow
        '
        resources.ApplyResources(Me.LabelPrintRow, "LabelPrintRow")
        Me.LabelPrintRow.BackColor = System.Drawing.Color.White
        Me.LabelPrintRow.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipPostalCode", True))
        Me.LabelPrintRow.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "PrintedNoChgOrdersDetails", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelPrintRow.ForeColor = System.Drawing.Color.DarkGray
        Me.LabelPrintRow.Name = "LabelPrintRow"
        Me.LabelPrintRow.Visible = My.MySettings.Default.PrintedNoChgOrdersDetails
        '
        'CategoriesTableAdapter
        '
        Me.CategoriesTableAdapter.ClearBeforeFill = True
        '
        'TimerClose
        '
        '
        'TimerIMP
        '
        '
        'Timer_MenuID
        '
        '
        'ButtonPayMode4
        '
        resources.ApplyResources(Me.ButtonPayMode4, "ButtonPayMode4")
        Me.ButtonPayMode4.Name = "ButtonPayMode4"
        Me.ButtonPayMode4.UseVisualStyleBackColor = True
        '
        'TimerAct
        '
        Me.TimerAct.Interval = 1000
        '
        'Timer_OrderDtoAndDelLock
        '
        '
        'FormOrders
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.ButtonPayMode4)
        Me.Controls.Add(Me.LabelPrintRow)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.Discunt_totalLabel)
        Me.Controls.Add(QuantityTotalLabel)
        Me.Controls.Add(Me.QuantityTotalLabel1)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.SubtotalLabel1)
        Me.Controls.Add(Me.PanelSerch)
        Me.Controls.Add(Me.Order_DetailsDataGridView)
        Me.Controls.Add(Me.StatusStripOrders)
        Me.Controls.Add(Me.PanelFuncion)
        Me.Controls.Add(Me.PanelTitle)
        Me.Controls.Add(Me.Order_Qry_TotalDataGridView)
        Me.Controls.Add(Me.TextBoxVISA)
        Me.Controls.Add(Me.TextBoxOthers)
        Me.Controls.Add(Me.TextBoxPay)
        Me.Controls.Add(Me.TextBoxPayMode)
        Me.Controls.Add(Me.OrdersBindingNavigator)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.BindingNavigator2)
        Me.Controls.Add(Me.TextBoxRemark)
        Me.Controls.Add(Me.LabelTotalBig)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "OrdersWindowPOS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.KeyPreview = True
        Me.Location = My.MySettings.Default.OrdersWindowPOS
        Me.MinimizeBox = False
        Me.Name = "FormOrders"
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OrdersBindingNavigator.ResumeLayout(False)
        Me.OrdersBindingNavigator.PerformLayout()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTitle.ResumeLayout(False)
        Me.PanelTitle.PerformLayout()
        Me.PanelTakeAway.ResumeLayout(False)
        Me.PanelTakeAway.PerformLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_Qry_TotalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_Qry_TotalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelFuncion.ResumeLayout(False)
        Me.PanelFuncion.PerformLayout()
        Me.StatusStripOrders.ResumeLayout(False)
        Me.StatusStripOrders.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSerch.ResumeLayout(False)
        Me.PanelSerch.PerformLayout()
        CType(Me.CategoriesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
