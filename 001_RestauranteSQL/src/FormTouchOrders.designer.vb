Partial Class FormTouchOrders
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim QuantityTotalLabel As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim ConsumerOnOrderLabel As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim RequiredDateLabel As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim OrderIDLabel As System.Windows.Forms.Label
        Dim AlbaranIDLabel As System.Windows.Forms.Label
        Dim FacturaIDLabel As System.Windows.Forms.Label
        Dim CompanyNameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormTouchOrders))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ButtonCook = New System.Windows.Forms.Button()
        Me.TextBoxVISA = New System.Windows.Forms.TextBox()
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Res_dataDataSet = New RestauranteSQL.res_dataDataSet()
        Me.TextBoxOthers = New System.Windows.Forms.TextBox()
        Me.TextBoxPay = New System.Windows.Forms.TextBox()
        Me.ButtonFacInfo = New System.Windows.Forms.Button()
        Me.TextBoxPayMode = New System.Windows.Forms.TextBox()
        Me.PanelFuncion = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBoxAttach = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPN2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonRemove = New System.Windows.Forms.Button()
        Me.ButtonPrintF = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonPrintAuto = New System.Windows.Forms.Button()
        Me.ButtonReturn = New System.Windows.Forms.Button()
        Me.ButtonCustomer = New System.Windows.Forms.Button()
        Me.ButtonPAY = New System.Windows.Forms.Button()
        Me.CheckBoxSerchAll = New System.Windows.Forms.CheckBox()
        Me.ButtonCloseMenu = New System.Windows.Forms.Button()
        Me.PanelSerch = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.ListViewTable = New System.Windows.Forms.ListView()
        Me.ImageListTable = New System.Windows.Forms.ImageList(Me.components)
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
        Me.CategoryIDD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoriesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBoxSerch = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OrdersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.OrdersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ButtonPad_Num0 = New System.Windows.Forms.Button()
        Me.ButtonPad_Jia = New System.Windows.Forms.Button()
        Me.ButtonPad_Num1 = New System.Windows.Forms.Button()
        Me.ButtonPad_Num6 = New System.Windows.Forms.Button()
        Me.ButtonPad_Num2 = New System.Windows.Forms.Button()
        Me.ButtonPad_Num5 = New System.Windows.Forms.Button()
        Me.ButtonPad_Num3 = New System.Windows.Forms.Button()
        Me.ButtonPad_Num7 = New System.Windows.Forms.Button()
        Me.ButtonPad_Num4 = New System.Windows.Forms.Button()
        Me.ButtonPad_Enter = New System.Windows.Forms.Button()
        Me.ButtonPad_Num8 = New System.Windows.Forms.Button()
        Me.ButtonPad_Jian = New System.Windows.Forms.Button()
        Me.ButtonPad_Point = New System.Windows.Forms.Button()
        Me.ButtonPad_Num9 = New System.Windows.Forms.Button()
        Me.LabelPrintRow = New System.Windows.Forms.Label()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton()
        Me.Order_DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStripButtonDEL = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TextBoxRemark = New System.Windows.Forms.TextBox()
        Me.LabelTotalBig = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductID_Q = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.PanelTakeAway = New System.Windows.Forms.Panel()
        Me.TextBoxAdress1 = New System.Windows.Forms.TextBox()
        Me.TextBoxAdress = New System.Windows.Forms.ComboBox()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBoxAddressNumber = New System.Windows.Forms.TextBox()
        Me.TextBoxEmploye = New System.Windows.Forms.ComboBox()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BodyTextBox = New System.Windows.Forms.TextBox()
        Me.CompanyNameTextBox = New System.Windows.Forms.TextBox()
        Me.Discunt_totalLabel = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityTotal_Q = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Order_Qry_TotalDataGridView = New System.Windows.Forms.DataGridView()
        Me.Order_Qry_TotalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBoxDiscunt = New System.Windows.Forms.ComboBox()
        Me.ConsumerOnOrderTextBox = New System.Windows.Forms.TextBox()
        Me.TextBoxDiscunt = New System.Windows.Forms.TextBox()
        Me.RequiredDateTextBox = New System.Windows.Forms.TextBox()
        Me.StatusComboBox = New System.Windows.Forms.ComboBox()
        Me.CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.QuantityTotalLabel1 = New System.Windows.Forms.Label()
        Me.SubtotalLabel1 = New System.Windows.Forms.Label()
        Me.PanelTitle = New System.Windows.Forms.Panel()
        Me.Label_status = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.OrderIDTextBox = New System.Windows.Forms.TextBox()
        Me.AlbaranIDTextBox = New System.Windows.Forms.TextBox()
        Me.FacturaIDTextBox = New System.Windows.Forms.TextBox()
        Me.TextBoxOrderDate = New System.Windows.Forms.TextBox()
        Me.LabelShipCity = New System.Windows.Forms.Label()
        Me.ConfigTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.ConfigTableAdapter()
        Me.ProductsTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.ProductsTableAdapter()
        Me.CustomersTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.CustomersTableAdapter()
        Me.Order_DetailsTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Order_DetailsTableAdapter()
        Me.OrdersTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.OrdersTableAdapter()
        Me.OrderingMainTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.OrderingMainTableAdapter()
        Me.Order_Qry_TotalTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Order_Qry_TotalTableAdapter()
        Me.Order_Subtotals_DayTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Order_Subtotals_DayTableAdapter()
        Me.StreeNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StreeNameTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.StreeNameTableAdapter()
        Me.Timer_MenuID = New System.Windows.Forms.Timer(Me.components)
        Me.TimerClose = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerIMP = New System.Windows.Forms.Timer(Me.components)
        Me.CategoriesTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.CategoriesTableAdapter()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.TimerUserCodeFromProduct = New System.Windows.Forms.Timer(Me.components)
        Me.TimerBak = New System.Windows.Forms.Timer(Me.components)
        Me.TimerFindCustomer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TabControl_Categories = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TextBoxCantidad = New System.Windows.Forms.TextBox()
        Me.TextBox_PPrice = New System.Windows.Forms.TextBox()
        Me.Label_Pcantidad = New System.Windows.Forms.Label()
        Me.Label_PPrice = New System.Windows.Forms.Label()
        Me.Label_Pname = New System.Windows.Forms.Label()
        Me.ButtonEnter = New System.Windows.Forms.Button()
        Me.TextBoxPCODE = New System.Windows.Forms.TextBox()
        Me.ButtonPayMode4 = New System.Windows.Forms.Button()
        Me.TextBoxSerchMenu = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PanelInput1 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ButtonMore = New System.Windows.Forms.Button()
        Me.PanelInput1_ButtonOK = New System.Windows.Forms.Button()
        Me.PanelInput1_TextBoxQuinty = New System.Windows.Forms.TextBox()
        Me.PanelInput1_ButtonADD = New System.Windows.Forms.Button()
        Me.PanelInput1_ButtonMenos = New System.Windows.Forms.Button()
        Me.PanelInput2 = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ButtonPad_BS = New System.Windows.Forms.Button()
        Me.ButtonPad_Clear = New System.Windows.Forms.Button()
        Me.ButtonPad_Close = New System.Windows.Forms.Button()
        Me.PanelInput3 = New System.Windows.Forms.Panel()
        Me.PanelInput3_BS = New System.Windows.Forms.Button()
        Me.PanelInput3_BC = New System.Windows.Forms.Button()
        Me.PanelInput3_BX = New System.Windows.Forms.Button()
        Me.PanelInput3_TextBox = New System.Windows.Forms.TextBox()
        Me.PanelInput3_B3 = New System.Windows.Forms.Button()
        Me.PanelInput3_B0 = New System.Windows.Forms.Button()
        Me.PanelInput3_B9 = New System.Windows.Forms.Button()
        Me.PanelInput3_B7 = New System.Windows.Forms.Button()
        Me.PanelInput3_B5 = New System.Windows.Forms.Button()
        Me.PanelInput3_B4 = New System.Windows.Forms.Button()
        Me.PanelInput3_B1 = New System.Windows.Forms.Button()
        Me.PanelInput3_B2 = New System.Windows.Forms.Button()
        Me.PanelInput3_B6 = New System.Windows.Forms.Button()
        Me.PanelInput3_BOK = New System.Windows.Forms.Button()
        Me.PanelInput3_B8 = New System.Windows.Forms.Button()
        Me.ButtonKB = New System.Windows.Forms.Button()
        QuantityTotalLabel = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        ConsumerOnOrderLabel = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        RequiredDateLabel = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        CustomerIDLabel = New System.Windows.Forms.Label()
        OrderIDLabel = New System.Windows.Forms.Label()
        AlbaranIDLabel = New System.Windows.Forms.Label()
        FacturaIDLabel = New System.Windows.Forms.Label()
        CompanyNameLabel = New System.Windows.Forms.Label()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelFuncion.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelSerch.SuspendLayout()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OrdersBindingNavigator.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.Order_DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTakeAway.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_Qry_TotalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_Qry_TotalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTitle.SuspendLayout()
        CType(Me.StreeNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl_Categories.SuspendLayout()
        Me.PanelInput1.SuspendLayout()
        Me.PanelInput2.SuspendLayout()
        Me.PanelInput3.SuspendLayout()
        Me.SuspendLayout()
        '
        'QuantityTotalLabel
        '
        resources.ApplyResources(QuantityTotalLabel, "QuantityTotalLabel")
        QuantityTotalLabel.BackColor = System.Drawing.Color.Transparent
        QuantityTotalLabel.Name = "QuantityTotalLabel"
        AddHandler QuantityTotalLabel.Click, AddressOf Me.QuantityTotalLabel_Click
        '
        'Label11
        '
        resources.ApplyResources(Label11, "Label11")
        Label11.ForeColor = System.Drawing.Color.White
        Label11.Name = "Label11"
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
        '
        'Label15
        '
        resources.ApplyResources(Label15, "Label15")
        Label15.ForeColor = System.Drawing.Color.White
        Label15.Name = "Label15"
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Name = "Label1"
        '
        'StatusLabel
        '
        resources.ApplyResources(StatusLabel, "StatusLabel")
        StatusLabel.ForeColor = System.Drawing.Color.White
        StatusLabel.Name = "StatusLabel"
        '
        'Label3
        '
        resources.ApplyResources(Label3, "Label3")
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Name = "Label3"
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
        'CompanyNameLabel
        '
        resources.ApplyResources(CompanyNameLabel, "CompanyNameLabel")
        CompanyNameLabel.ForeColor = System.Drawing.Color.White
        CompanyNameLabel.Name = "CompanyNameLabel"
        '
        'ButtonCook
        '
        resources.ApplyResources(Me.ButtonCook, "ButtonCook")
        Me.ButtonCook.BackColor = System.Drawing.Color.Transparent
        Me.ButtonCook.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "NoCashTerminal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonCook.Enabled = My.MySettings.Default.NoCashTerminal
        Me.ButtonCook.Name = "ButtonCook"
        Me.ButtonCook.UseVisualStyleBackColor = False
        '
        'TextBoxVISA
        '
        Me.TextBoxVISA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "VISA", True))
        resources.ApplyResources(Me.TextBoxVISA, "TextBoxVISA")
        Me.TextBoxVISA.Name = "TextBoxVISA"
        Me.TextBoxVISA.TabStop = False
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
        'ButtonFacInfo
        '
        resources.ApplyResources(Me.ButtonFacInfo, "ButtonFacInfo")
        Me.ButtonFacInfo.BackColor = System.Drawing.Color.Transparent
        Me.ButtonFacInfo.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "NoCashTerminal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonFacInfo.Enabled = My.MySettings.Default.NoCashTerminal
        Me.ButtonFacInfo.Name = "ButtonFacInfo"
        Me.ButtonFacInfo.UseVisualStyleBackColor = False
        '
        'TextBoxPayMode
        '
        Me.TextBoxPayMode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PayMode", True))
        resources.ApplyResources(Me.TextBoxPayMode, "TextBoxPayMode")
        Me.TextBoxPayMode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxPayMode.Name = "TextBoxPayMode"
        '
        'PanelFuncion
        '
        resources.ApplyResources(Me.PanelFuncion, "PanelFuncion")
        Me.PanelFuncion.BackColor = System.Drawing.Color.Transparent
        Me.PanelFuncion.Controls.Add(Me.Panel1)
        Me.PanelFuncion.Controls.Add(Me.ButtonFacInfo)
        Me.PanelFuncion.Controls.Add(Me.ButtonCook)
        Me.PanelFuncion.Controls.Add(Me.ButtonRemove)
        Me.PanelFuncion.Controls.Add(Me.ButtonPrintF)
        Me.PanelFuncion.Controls.Add(Me.ButtonSave)
        Me.PanelFuncion.Controls.Add(Me.ButtonPrintAuto)
        Me.PanelFuncion.Controls.Add(Me.ButtonReturn)
        Me.PanelFuncion.Controls.Add(Me.ButtonCustomer)
        Me.PanelFuncion.Controls.Add(Me.ButtonPAY)
        Me.PanelFuncion.Name = "PanelFuncion"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CheckBoxAttach)
        Me.Panel1.Controls.Add(Me.CheckBoxPN2)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Name = "Panel1"
        '
        'CheckBoxAttach
        '
        resources.ApplyResources(Me.CheckBoxAttach, "CheckBoxAttach")
        Me.CheckBoxAttach.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OrdersBindingSource, "TaxInclude", True))
        Me.CheckBoxAttach.Name = "CheckBoxAttach"
        Me.CheckBoxAttach.UseVisualStyleBackColor = True
        '
        'CheckBoxPN2
        '
        resources.ApplyResources(Me.CheckBoxPN2, "CheckBoxPN2")
        Me.CheckBoxPN2.Checked = My.MySettings.Default.PN2
        Me.CheckBoxPN2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PN2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxPN2.Name = "CheckBoxPN2"
        Me.CheckBoxPN2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Checked = My.MySettings.Default.TicketChn
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TicketChn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'ButtonRemove
        '
        resources.ApplyResources(Me.ButtonRemove, "ButtonRemove")
        Me.ButtonRemove.BackColor = System.Drawing.Color.Transparent
        Me.ButtonRemove.Name = "ButtonRemove"
        Me.ButtonRemove.UseVisualStyleBackColor = False
        '
        'ButtonPrintF
        '
        resources.ApplyResources(Me.ButtonPrintF, "ButtonPrintF")
        Me.ButtonPrintF.BackColor = System.Drawing.Color.Transparent
        Me.ButtonPrintF.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "NoCashTerminal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonPrintF.Enabled = My.MySettings.Default.NoCashTerminal
        Me.ButtonPrintF.Name = "ButtonPrintF"
        Me.ButtonPrintF.UseVisualStyleBackColor = False
        '
        'ButtonSave
        '
        resources.ApplyResources(Me.ButtonSave, "ButtonSave")
        Me.ButtonSave.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSave.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "NoCashTerminal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonSave.Enabled = My.MySettings.Default.NoCashTerminal
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'ButtonPrintAuto
        '
        resources.ApplyResources(Me.ButtonPrintAuto, "ButtonPrintAuto")
        Me.ButtonPrintAuto.BackColor = System.Drawing.Color.Transparent
        Me.ButtonPrintAuto.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "NoCashTerminal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonPrintAuto.Enabled = My.MySettings.Default.NoCashTerminal
        Me.ButtonPrintAuto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPrintAuto.Name = "ButtonPrintAuto"
        Me.ButtonPrintAuto.UseVisualStyleBackColor = False
        '
        'ButtonReturn
        '
        resources.ApplyResources(Me.ButtonReturn, "ButtonReturn")
        Me.ButtonReturn.BackColor = System.Drawing.Color.Transparent
        Me.ButtonReturn.ForeColor = System.Drawing.Color.Black
        Me.ButtonReturn.Name = "ButtonReturn"
        Me.ButtonReturn.UseVisualStyleBackColor = False
        '
        'ButtonCustomer
        '
        resources.ApplyResources(Me.ButtonCustomer, "ButtonCustomer")
        Me.ButtonCustomer.BackColor = System.Drawing.Color.Transparent
        Me.ButtonCustomer.Name = "ButtonCustomer"
        Me.ButtonCustomer.UseVisualStyleBackColor = False
        '
        'ButtonPAY
        '
        resources.ApplyResources(Me.ButtonPAY, "ButtonPAY")
        Me.ButtonPAY.BackColor = System.Drawing.Color.Transparent
        Me.ButtonPAY.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "NoCashTerminal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonPAY.Enabled = My.MySettings.Default.NoCashTerminal
        Me.ButtonPAY.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPAY.Name = "ButtonPAY"
        Me.ButtonPAY.UseVisualStyleBackColor = False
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
        'PanelSerch
        '
        resources.ApplyResources(Me.PanelSerch, "PanelSerch")
        Me.PanelSerch.BackColor = System.Drawing.Color.CornflowerBlue
        Me.PanelSerch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSerch.Controls.Add(Me.Button2)
        Me.PanelSerch.Controls.Add(Me.Button1)
        Me.PanelSerch.Controls.Add(Me.HScrollBar1)
        Me.PanelSerch.Controls.Add(Me.ButtonCloseMenu)
        Me.PanelSerch.Controls.Add(Me.ListViewTable)
        Me.PanelSerch.Controls.Add(Me.ProductsDataGridView)
        Me.PanelSerch.Controls.Add(Me.CategoriesDataGridView)
        Me.PanelSerch.Controls.Add(Me.TextBoxSerch)
        Me.PanelSerch.Controls.Add(Me.Label2)
        Me.PanelSerch.Controls.Add(Me.OrdersBindingNavigator)
        Me.PanelSerch.Controls.Add(Me.CheckBoxSerchAll)
        Me.PanelSerch.Name = "PanelSerch"
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'HScrollBar1
        '
        resources.ApplyResources(Me.HScrollBar1, "HScrollBar1")
        Me.HScrollBar1.LargeChange = 30
        Me.HScrollBar1.Maximum = 50
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.SmallChange = 20
        '
        'ListViewTable
        '
        Me.ListViewTable.Activation = System.Windows.Forms.ItemActivation.OneClick
        resources.ApplyResources(Me.ListViewTable, "ListViewTable")
        Me.ListViewTable.BackColor = System.Drawing.Color.White
        Me.ListViewTable.BackgroundImageTiled = True
        Me.ListViewTable.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListViewTable.CausesValidation = False
        Me.ListViewTable.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListViewTable.ForeColor = System.Drawing.Color.Black
        Me.ListViewTable.FullRowSelect = True
        Me.ListViewTable.GridLines = True
        Me.ListViewTable.HideSelection = False
        Me.ListViewTable.LargeImageList = Me.ImageListTable
        Me.ListViewTable.MultiSelect = False
        Me.ListViewTable.Name = "ListViewTable"
        Me.ListViewTable.ShowGroups = False
        Me.ListViewTable.ShowItemToolTips = True
        Me.ListViewTable.TabStop = False
        Me.ListViewTable.UseCompatibleStateImageBehavior = False
        Me.ListViewTable.View = System.Windows.Forms.View.List
        '
        'ImageListTable
        '
        Me.ImageListTable.ImageStream = CType(resources.GetObject("ImageListTable.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListTable.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListTable.Images.SetKeyName(0, "busy.jpg")
        Me.ImageListTable.Images.SetKeyName(1, "blank.JPG")
        '
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.AllowUserToAddRows = False
        Me.ProductsDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        Me.ProductsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.ProductsDataGridView, "ProductsDataGridView")
        Me.ProductsDataGridView.AutoGenerateColumns = False
        Me.ProductsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID_p, Me.UserCode_p, Me.ProductName_p, Me.CategoryID_p, Me.Discount_p, Me.UnitPrice_p, Me.UnitPrice2_p, Me.UnitsInStock_p, Me.ProductName2, Me.CategoryIDD})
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = "N2"
        Me.UnitPrice_p.DefaultCellStyle = DataGridViewCellStyle2
        Me.UnitPrice_p.FillWeight = 80.0!
        resources.ApplyResources(Me.UnitPrice_p, "UnitPrice_p")
        Me.UnitPrice_p.Name = "UnitPrice_p"
        Me.UnitPrice_p.ReadOnly = True
        '
        'UnitPrice2_p
        '
        Me.UnitPrice2_p.DataPropertyName = "UnitPrice2"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "N2"
        Me.UnitPrice2_p.DefaultCellStyle = DataGridViewCellStyle3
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
        'CategoryIDD
        '
        Me.CategoryIDD.DataPropertyName = "CategoryID"
        resources.ApplyResources(Me.CategoryIDD, "CategoryIDD")
        Me.CategoryIDD.Name = "CategoryIDD"
        Me.CategoryIDD.ReadOnly = True
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.Res_dataDataSet
        '
        'CategoriesDataGridView
        '
        Me.CategoriesDataGridView.AllowUserToAddRows = False
        Me.CategoriesDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.NavajoWhite
        Me.CategoriesDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle18
        Me.CategoriesDataGridView.AutoGenerateColumns = False
        Me.CategoriesDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CategoriesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle32
        resources.ApplyResources(Me.CategoriesDataGridView, "CategoriesDataGridView")
        Me.CategoriesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.CategoryID})
        Me.CategoriesDataGridView.DataSource = Me.CategoriesBindingSource
        Me.CategoriesDataGridView.Name = "CategoriesDataGridView"
        Me.CategoriesDataGridView.ReadOnly = True
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CategoriesDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.CategoriesDataGridView.RowHeadersVisible = False
        Me.CategoriesDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle27.Font = New System.Drawing.Font("黑体", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CategoriesDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle27
        Me.CategoriesDataGridView.RowTemplate.Height = 32
        Me.CategoriesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CategoryName"
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle25
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'CategoryID
        '
        Me.CategoryID.DataPropertyName = "CategoryID"
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryID.DefaultCellStyle = DataGridViewCellStyle31
        Me.CategoryID.FillWeight = 1.0!
        resources.ApplyResources(Me.CategoryID, "CategoryID")
        Me.CategoryID.Name = "CategoryID"
        Me.CategoryID.ReadOnly = True
        '
        'CategoriesBindingSource
        '
        Me.CategoriesBindingSource.DataMember = "Categories"
        Me.CategoriesBindingSource.DataSource = Me.Res_dataDataSet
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
        'OrdersBindingNavigator
        '
        Me.OrdersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.OrdersBindingNavigator.BackColor = System.Drawing.Color.Black
        Me.OrdersBindingNavigator.BindingSource = Me.OrdersBindingSource
        Me.OrdersBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.OrdersBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        resources.ApplyResources(Me.OrdersBindingNavigator, "OrdersBindingNavigator")
        Me.OrdersBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.OrdersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.OrdersBindingNavigatorSaveItem, Me.ToolStripButton1})
        Me.OrdersBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.OrdersBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.OrdersBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.OrdersBindingNavigator.MovePreviousItem = Nothing
        Me.OrdersBindingNavigator.Name = "OrdersBindingNavigator"
        Me.OrdersBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.OrdersBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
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
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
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
        'ButtonPad_Num0
        '
        resources.ApplyResources(Me.ButtonPad_Num0, "ButtonPad_Num0")
        Me.ButtonPad_Num0.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num0.Name = "ButtonPad_Num0"
        Me.ButtonPad_Num0.UseVisualStyleBackColor = True
        '
        'ButtonPad_Jia
        '
        resources.ApplyResources(Me.ButtonPad_Jia, "ButtonPad_Jia")
        Me.ButtonPad_Jia.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Jia.Name = "ButtonPad_Jia"
        Me.ButtonPad_Jia.UseVisualStyleBackColor = True
        '
        'ButtonPad_Num1
        '
        resources.ApplyResources(Me.ButtonPad_Num1, "ButtonPad_Num1")
        Me.ButtonPad_Num1.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num1.Name = "ButtonPad_Num1"
        Me.ButtonPad_Num1.UseVisualStyleBackColor = True
        '
        'ButtonPad_Num6
        '
        resources.ApplyResources(Me.ButtonPad_Num6, "ButtonPad_Num6")
        Me.ButtonPad_Num6.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num6.Name = "ButtonPad_Num6"
        Me.ButtonPad_Num6.UseVisualStyleBackColor = True
        '
        'ButtonPad_Num2
        '
        resources.ApplyResources(Me.ButtonPad_Num2, "ButtonPad_Num2")
        Me.ButtonPad_Num2.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num2.Name = "ButtonPad_Num2"
        Me.ButtonPad_Num2.UseVisualStyleBackColor = True
        '
        'ButtonPad_Num5
        '
        resources.ApplyResources(Me.ButtonPad_Num5, "ButtonPad_Num5")
        Me.ButtonPad_Num5.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num5.Name = "ButtonPad_Num5"
        Me.ButtonPad_Num5.UseVisualStyleBackColor = True
        '
        'ButtonPad_Num3
        '
        resources.ApplyResources(Me.ButtonPad_Num3, "ButtonPad_Num3")
        Me.ButtonPad_Num3.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num3.Name = "ButtonPad_Num3"
        Me.ButtonPad_Num3.UseVisualStyleBackColor = True
        '
        'ButtonPad_Num7
        '
        resources.ApplyResources(Me.ButtonPad_Num7, "ButtonPad_Num7")
        Me.ButtonPad_Num7.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num7.Name = "ButtonPad_Num7"
        Me.ButtonPad_Num7.UseVisualStyleBackColor = True
        '
        'ButtonPad_Num4
        '
        resources.ApplyResources(Me.ButtonPad_Num4, "ButtonPad_Num4")
        Me.ButtonPad_Num4.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num4.Name = "ButtonPad_Num4"
        Me.ButtonPad_Num4.UseVisualStyleBackColor = True
        '
        'ButtonPad_Enter
        '
        resources.ApplyResources(Me.ButtonPad_Enter, "ButtonPad_Enter")
        Me.ButtonPad_Enter.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Enter.Name = "ButtonPad_Enter"
        Me.ButtonPad_Enter.UseVisualStyleBackColor = True
        '
        'ButtonPad_Num8
        '
        resources.ApplyResources(Me.ButtonPad_Num8, "ButtonPad_Num8")
        Me.ButtonPad_Num8.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num8.Name = "ButtonPad_Num8"
        Me.ButtonPad_Num8.UseVisualStyleBackColor = True
        '
        'ButtonPad_Jian
        '
        resources.ApplyResources(Me.ButtonPad_Jian, "ButtonPad_Jian")
        Me.ButtonPad_Jian.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Jian.Name = "ButtonPad_Jian"
        Me.ButtonPad_Jian.UseVisualStyleBackColor = True
        '
        'ButtonPad_Point
        '
        resources.ApplyResources(Me.ButtonPad_Point, "ButtonPad_Point")
        Me.ButtonPad_Point.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Point.Name = "ButtonPad_Point"
        Me.ButtonPad_Point.UseVisualStyleBackColor = True
        '
        'ButtonPad_Num9
        '
        resources.ApplyResources(Me.ButtonPad_Num9, "ButtonPad_Num9")
        Me.ButtonPad_Num9.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num9.Name = "ButtonPad_Num9"
        Me.ButtonPad_Num9.UseVisualStyleBackColor = True
        '
        'LabelPrintRow
        '
        resources.ApplyResources(Me.LabelPrintRow, "LabelPrintRow")
        Me.LabelPrintRow.BackColor = System.Drawing.Color.White
        Me.LabelPrintRow.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipPostalCode", True))
        Me.LabelPrintRow.ForeColor = System.Drawing.Color.DarkGray
        Me.LabelPrintRow.Name = "LabelPrintRow"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem1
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
        'Order_DetailsBindingSource
        '
        Me.Order_DetailsBindingSource.DataMember = "Order Details"
        Me.Order_DetailsBindingSource.DataSource = Me.Res_dataDataSet
        '
        'ToolStripButtonDEL
        '
        Me.ToolStripButtonDEL.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonDEL, "ToolStripButtonDEL")
        Me.ToolStripButtonDEL.Name = "ToolStripButtonDEL"
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Me.BindingNavigatorAddNewItem1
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
        'TextBoxRemark
        '
        Me.TextBoxRemark.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Remark", True))
        resources.ApplyResources(Me.TextBoxRemark, "TextBoxRemark")
        Me.TextBoxRemark.Name = "TextBoxRemark"
        '
        'LabelTotalBig
        '
        Me.LabelTotalBig.BackColor = System.Drawing.Color.Transparent
        Me.LabelTotalBig.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTotalBig.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipCountry", True))
        resources.ApplyResources(Me.LabelTotalBig, "LabelTotalBig")
        Me.LabelTotalBig.Name = "LabelTotalBig"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Status"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'ProductID_Q
        '
        Me.ProductID_Q.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductID_Q, "ProductID_Q")
        Me.ProductID_Q.Name = "ProductID_Q"
        Me.ProductID_Q.ReadOnly = True
        '
        'Order_DetailsDataGridView
        '
        Me.Order_DetailsDataGridView.AllowUserToAddRows = False
        Me.Order_DetailsDataGridView.AllowUserToDeleteRows = False
        Me.Order_DetailsDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Order_DetailsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.Order_DetailsDataGridView, "Order_DetailsDataGridView")
        Me.Order_DetailsDataGridView.AutoGenerateColumns = False
        Me.Order_DetailsDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.Order_DetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Order_DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserCode_Orders, Me.Quantity_Orders, Me.UnitPrice_Orders, Me.ProductName_Orders, Me.Discount_Orders, Me.Subtotal_Orders, Me.ID, Me.Discounttotal, Me.ProductID_Orders, Me.CookStr, Me.ProductName2_Orders})
        Me.Order_DetailsDataGridView.DataSource = Me.Order_DetailsBindingSource
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Bisque
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.DarkGreen
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Order_DetailsDataGridView.DefaultCellStyle = DataGridViewCellStyle14
        Me.Order_DetailsDataGridView.Name = "Order_DetailsDataGridView"
        Me.Order_DetailsDataGridView.ReadOnly = True
        Me.Order_DetailsDataGridView.RowHeadersVisible = False
        Me.Order_DetailsDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.Order_DetailsDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle15
        Me.Order_DetailsDataGridView.RowTemplate.Height = 23
        '
        'UserCode_Orders
        '
        Me.UserCode_Orders.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.UserCode_Orders.DataPropertyName = "UserCode"
        Me.UserCode_Orders.FillWeight = 60.0!
        resources.ApplyResources(Me.UserCode_Orders, "UserCode_Orders")
        Me.UserCode_Orders.Name = "UserCode_Orders"
        Me.UserCode_Orders.ReadOnly = True
        Me.UserCode_Orders.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UserCode_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Quantity_Orders
        '
        Me.Quantity_Orders.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Quantity_Orders.DataPropertyName = "Quantity"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Quantity_Orders.DefaultCellStyle = DataGridViewCellStyle5
        Me.Quantity_Orders.FillWeight = 60.0!
        resources.ApplyResources(Me.Quantity_Orders, "Quantity_Orders")
        Me.Quantity_Orders.Name = "Quantity_Orders"
        Me.Quantity_Orders.ReadOnly = True
        Me.Quantity_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'UnitPrice_Orders
        '
        Me.UnitPrice_Orders.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.UnitPrice_Orders.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.UnitPrice_Orders.DefaultCellStyle = DataGridViewCellStyle6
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
        Me.Discount_Orders.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Discount_Orders.DataPropertyName = "Discount"
        Me.Discount_Orders.FillWeight = 50.0!
        resources.ApplyResources(Me.Discount_Orders, "Discount_Orders")
        Me.Discount_Orders.Name = "Discount_Orders"
        Me.Discount_Orders.ReadOnly = True
        Me.Discount_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Subtotal_Orders
        '
        Me.Subtotal_Orders.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Subtotal_Orders.DataPropertyName = "Subtotal"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Subtotal_Orders.DefaultCellStyle = DataGridViewCellStyle7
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
        Me.ID.ReadOnly = True
        Me.ID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Discounttotal
        '
        Me.Discounttotal.DataPropertyName = "Discounttotal"
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Discounttotal.DefaultCellStyle = DataGridViewCellStyle8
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
        Me.ProductID_Orders.ReadOnly = True
        Me.ProductID_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'CookStr
        '
        resources.ApplyResources(Me.CookStr, "CookStr")
        Me.CookStr.Name = "CookStr"
        Me.CookStr.ReadOnly = True
        Me.CookStr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ProductName2_Orders
        '
        resources.ApplyResources(Me.ProductName2_Orders, "ProductName2_Orders")
        Me.ProductName2_Orders.Name = "ProductName2_Orders"
        Me.ProductName2_Orders.ReadOnly = True
        Me.ProductName2_Orders.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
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
        'Discunt_totalLabel
        '
        resources.ApplyResources(Me.Discunt_totalLabel, "Discunt_totalLabel")
        Me.Discunt_totalLabel.BackColor = System.Drawing.Color.Transparent
        Me.Discunt_totalLabel.Name = "Discunt_totalLabel"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Subtotal"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'QuantityTotal_Q
        '
        Me.QuantityTotal_Q.DataPropertyName = "QuantityTotal"
        resources.ApplyResources(Me.QuantityTotal_Q, "QuantityTotal_Q")
        Me.QuantityTotal_Q.Name = "QuantityTotal_Q"
        Me.QuantityTotal_Q.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "OrderID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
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
        'Order_Qry_TotalBindingSource
        '
        Me.Order_Qry_TotalBindingSource.DataMember = "Order Qry Total"
        Me.Order_Qry_TotalBindingSource.DataSource = Me.Res_dataDataSet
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
        'ConsumerOnOrderTextBox
        '
        Me.ConsumerOnOrderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "ConsumerOnOrder", True))
        resources.ApplyResources(Me.ConsumerOnOrderTextBox, "ConsumerOnOrderTextBox")
        Me.ConsumerOnOrderTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ConsumerOnOrderTextBox.Name = "ConsumerOnOrderTextBox"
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
        Me.CustomerIDTextBox.ReadOnly = True
        Me.CustomerIDTextBox.TabStop = False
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
        Me.PanelTitle.Controls.Add(Me.Label_status)
        Me.PanelTitle.Controls.Add(Me.TextBox1)
        Me.PanelTitle.Controls.Add(Me.PanelTakeAway)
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
        Me.PanelTitle.Name = "PanelTitle"
        '
        'Label_status
        '
        Me.Label_status.BackColor = System.Drawing.Color.LightSlateGray
        resources.ApplyResources(Me.Label_status, "Label_status")
        Me.Label_status.Name = "Label_status"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Discount", True))
        Me.TextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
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
        'ConfigTableAdapter
        '
        Me.ConfigTableAdapter.ClearBeforeFill = True
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'Order_DetailsTableAdapter
        '
        Me.Order_DetailsTableAdapter.ClearBeforeFill = True
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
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
        'StreeNameBindingSource
        '
        Me.StreeNameBindingSource.DataMember = "StreeName"
        Me.StreeNameBindingSource.DataSource = Me.Res_dataDataSet
        '
        'StreeNameTableAdapter
        '
        Me.StreeNameTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'CategoriesTableAdapter
        '
        Me.CategoriesTableAdapter.ClearBeforeFill = True
        '
        'TimerUserCodeFromProduct
        '
        Me.TimerUserCodeFromProduct.Interval = 1
        '
        'TimerFindCustomer
        '
        Me.TimerFindCustomer.Interval = 1
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.PanelSerch)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'TabControl_Categories
        '
        resources.ApplyResources(Me.TabControl_Categories, "TabControl_Categories")
        Me.TabControl_Categories.Controls.Add(Me.TabPage1)
        Me.TabControl_Categories.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabControl_Categories.HotTrack = True
        Me.TabControl_Categories.Multiline = True
        Me.TabControl_Categories.Name = "TabControl_Categories"
        Me.TabControl_Categories.SelectedIndex = 0
        Me.TabControl_Categories.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        resources.ApplyResources(Me.ImageList1, "ImageList1")
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'TextBoxCantidad
        '
        Me.TextBoxCantidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.TextBoxCantidad, "TextBoxCantidad")
        Me.TextBoxCantidad.Name = "TextBoxCantidad"
        '
        'TextBox_PPrice
        '
        Me.TextBox_PPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.TextBox_PPrice, "TextBox_PPrice")
        Me.TextBox_PPrice.Name = "TextBox_PPrice"
        '
        'Label_Pcantidad
        '
        resources.ApplyResources(Me.Label_Pcantidad, "Label_Pcantidad")
        Me.Label_Pcantidad.BackColor = System.Drawing.Color.Transparent
        Me.Label_Pcantidad.Name = "Label_Pcantidad"
        '
        'Label_PPrice
        '
        resources.ApplyResources(Me.Label_PPrice, "Label_PPrice")
        Me.Label_PPrice.BackColor = System.Drawing.Color.Transparent
        Me.Label_PPrice.Name = "Label_PPrice"
        '
        'Label_Pname
        '
        resources.ApplyResources(Me.Label_Pname, "Label_Pname")
        Me.Label_Pname.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label_Pname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Pname.Name = "Label_Pname"
        '
        'ButtonEnter
        '
        resources.ApplyResources(Me.ButtonEnter, "ButtonEnter")
        Me.ButtonEnter.Name = "ButtonEnter"
        Me.ButtonEnter.UseVisualStyleBackColor = True
        '
        'TextBoxPCODE
        '
        Me.TextBoxPCODE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.TextBoxPCODE, "TextBoxPCODE")
        Me.TextBoxPCODE.Name = "TextBoxPCODE"
        '
        'ButtonPayMode4
        '
        Me.ButtonPayMode4.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "OrderPayMode4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonPayMode4.Enabled = My.MySettings.Default.OrderPayMode4
        resources.ApplyResources(Me.ButtonPayMode4, "ButtonPayMode4")
        Me.ButtonPayMode4.ForeColor = System.Drawing.Color.Black
        Me.ButtonPayMode4.Name = "ButtonPayMode4"
        Me.ButtonPayMode4.UseVisualStyleBackColor = True
        '
        'TextBoxSerchMenu
        '
        Me.TextBoxSerchMenu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.TextBoxSerchMenu, "TextBoxSerchMenu")
        Me.TextBoxSerchMenu.Name = "TextBoxSerchMenu"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'PanelInput1
        '
        Me.PanelInput1.BackgroundImage = My.Resources.Resources.titleYellow
        resources.ApplyResources(Me.PanelInput1, "PanelInput1")
        Me.PanelInput1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelInput1.Controls.Add(Me.Button3)
        Me.PanelInput1.Controls.Add(Me.ButtonMore)
        Me.PanelInput1.Controls.Add(Me.PanelInput1_ButtonOK)
        Me.PanelInput1.Controls.Add(Me.PanelInput1_TextBoxQuinty)
        Me.PanelInput1.Controls.Add(Me.PanelInput1_ButtonADD)
        Me.PanelInput1.Controls.Add(Me.PanelInput1_ButtonMenos)
        Me.PanelInput1.Name = "PanelInput1"
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ButtonMore
        '
        resources.ApplyResources(Me.ButtonMore, "ButtonMore")
        Me.ButtonMore.ForeColor = System.Drawing.Color.Black
        Me.ButtonMore.Name = "ButtonMore"
        Me.ButtonMore.UseVisualStyleBackColor = True
        '
        'PanelInput1_ButtonOK
        '
        resources.ApplyResources(Me.PanelInput1_ButtonOK, "PanelInput1_ButtonOK")
        Me.PanelInput1_ButtonOK.ForeColor = System.Drawing.Color.Black
        Me.PanelInput1_ButtonOK.Name = "PanelInput1_ButtonOK"
        Me.PanelInput1_ButtonOK.UseVisualStyleBackColor = True
        '
        'PanelInput1_TextBoxQuinty
        '
        Me.PanelInput1_TextBoxQuinty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PanelInput1_TextBoxQuinty, "PanelInput1_TextBoxQuinty")
        Me.PanelInput1_TextBoxQuinty.Name = "PanelInput1_TextBoxQuinty"
        '
        'PanelInput1_ButtonADD
        '
        resources.ApplyResources(Me.PanelInput1_ButtonADD, "PanelInput1_ButtonADD")
        Me.PanelInput1_ButtonADD.ForeColor = System.Drawing.Color.Black
        Me.PanelInput1_ButtonADD.Name = "PanelInput1_ButtonADD"
        Me.PanelInput1_ButtonADD.UseVisualStyleBackColor = True
        '
        'PanelInput1_ButtonMenos
        '
        resources.ApplyResources(Me.PanelInput1_ButtonMenos, "PanelInput1_ButtonMenos")
        Me.PanelInput1_ButtonMenos.ForeColor = System.Drawing.Color.Black
        Me.PanelInput1_ButtonMenos.Name = "PanelInput1_ButtonMenos"
        Me.PanelInput1_ButtonMenos.UseVisualStyleBackColor = True
        '
        'PanelInput2
        '
        Me.PanelInput2.BackgroundImage = My.Resources.Resources.titleYellow
        resources.ApplyResources(Me.PanelInput2, "PanelInput2")
        Me.PanelInput2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelInput2.Controls.Add(Me.LinkLabel1)
        Me.PanelInput2.Controls.Add(Me.ButtonPad_BS)
        Me.PanelInput2.Controls.Add(Me.ButtonPad_Clear)
        Me.PanelInput2.Controls.Add(Me.ButtonPad_Close)
        Me.PanelInput2.Controls.Add(Me.TextBoxCantidad)
        Me.PanelInput2.Controls.Add(Me.ButtonPad_Jian)
        Me.PanelInput2.Controls.Add(Me.TextBox_PPrice)
        Me.PanelInput2.Controls.Add(Me.ButtonPad_Jia)
        Me.PanelInput2.Controls.Add(Me.ButtonPad_Num3)
        Me.PanelInput2.Controls.Add(Me.ButtonPad_Num0)
        Me.PanelInput2.Controls.Add(Me.Label_PPrice)
        Me.PanelInput2.Controls.Add(Me.ButtonPad_Num9)
        Me.PanelInput2.Controls.Add(Me.ButtonPad_Num7)
        Me.PanelInput2.Controls.Add(Me.ButtonPayMode4)
        Me.PanelInput2.Controls.Add(Me.ButtonPad_Num5)
        Me.PanelInput2.Controls.Add(Me.ButtonPad_Point)
        Me.PanelInput2.Controls.Add(Me.ButtonPad_Num4)
        Me.PanelInput2.Controls.Add(Me.ButtonPad_Num1)
        Me.PanelInput2.Controls.Add(Me.ButtonPad_Num2)
        Me.PanelInput2.Controls.Add(Me.ButtonPad_Num6)
        Me.PanelInput2.Controls.Add(Me.ButtonPad_Enter)
        Me.PanelInput2.Controls.Add(Me.ButtonPad_Num8)
        Me.PanelInput2.Controls.Add(Me.TextBoxPCODE)
        Me.PanelInput2.Controls.Add(Me.Label_Pname)
        Me.PanelInput2.Controls.Add(Me.Label_Pcantidad)
        Me.PanelInput2.Name = "PanelInput2"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'ButtonPad_BS
        '
        resources.ApplyResources(Me.ButtonPad_BS, "ButtonPad_BS")
        Me.ButtonPad_BS.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_BS.Name = "ButtonPad_BS"
        Me.ButtonPad_BS.UseVisualStyleBackColor = True
        '
        'ButtonPad_Clear
        '
        resources.ApplyResources(Me.ButtonPad_Clear, "ButtonPad_Clear")
        Me.ButtonPad_Clear.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Clear.Name = "ButtonPad_Clear"
        Me.ButtonPad_Clear.UseVisualStyleBackColor = True
        '
        'ButtonPad_Close
        '
        resources.ApplyResources(Me.ButtonPad_Close, "ButtonPad_Close")
        Me.ButtonPad_Close.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Close.Name = "ButtonPad_Close"
        Me.ButtonPad_Close.UseVisualStyleBackColor = True
        '
        'PanelInput3
        '
        Me.PanelInput3.BackgroundImage = My.Resources.Resources.titleYellow
        resources.ApplyResources(Me.PanelInput3, "PanelInput3")
        Me.PanelInput3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelInput3.Controls.Add(Me.PanelInput3_BS)
        Me.PanelInput3.Controls.Add(Me.PanelInput3_BC)
        Me.PanelInput3.Controls.Add(Me.PanelInput3_BX)
        Me.PanelInput3.Controls.Add(Me.PanelInput3_TextBox)
        Me.PanelInput3.Controls.Add(Me.PanelInput3_B3)
        Me.PanelInput3.Controls.Add(Me.PanelInput3_B0)
        Me.PanelInput3.Controls.Add(Me.PanelInput3_B9)
        Me.PanelInput3.Controls.Add(Me.PanelInput3_B7)
        Me.PanelInput3.Controls.Add(Me.PanelInput3_B5)
        Me.PanelInput3.Controls.Add(Me.PanelInput3_B4)
        Me.PanelInput3.Controls.Add(Me.PanelInput3_B1)
        Me.PanelInput3.Controls.Add(Me.PanelInput3_B2)
        Me.PanelInput3.Controls.Add(Me.PanelInput3_B6)
        Me.PanelInput3.Controls.Add(Me.PanelInput3_BOK)
        Me.PanelInput3.Controls.Add(Me.PanelInput3_B8)
        Me.PanelInput3.Name = "PanelInput3"
        '
        'PanelInput3_BS
        '
        resources.ApplyResources(Me.PanelInput3_BS, "PanelInput3_BS")
        Me.PanelInput3_BS.ForeColor = System.Drawing.Color.Black
        Me.PanelInput3_BS.Name = "PanelInput3_BS"
        Me.PanelInput3_BS.UseVisualStyleBackColor = True
        '
        'PanelInput3_BC
        '
        resources.ApplyResources(Me.PanelInput3_BC, "PanelInput3_BC")
        Me.PanelInput3_BC.ForeColor = System.Drawing.Color.Black
        Me.PanelInput3_BC.Name = "PanelInput3_BC"
        Me.PanelInput3_BC.UseVisualStyleBackColor = True
        '
        'PanelInput3_BX
        '
        resources.ApplyResources(Me.PanelInput3_BX, "PanelInput3_BX")
        Me.PanelInput3_BX.ForeColor = System.Drawing.Color.Black
        Me.PanelInput3_BX.Name = "PanelInput3_BX"
        Me.PanelInput3_BX.UseVisualStyleBackColor = True
        '
        'PanelInput3_TextBox
        '
        Me.PanelInput3_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PanelInput3_TextBox, "PanelInput3_TextBox")
        Me.PanelInput3_TextBox.Name = "PanelInput3_TextBox"
        '
        'PanelInput3_B3
        '
        resources.ApplyResources(Me.PanelInput3_B3, "PanelInput3_B3")
        Me.PanelInput3_B3.ForeColor = System.Drawing.Color.Black
        Me.PanelInput3_B3.Name = "PanelInput3_B3"
        Me.PanelInput3_B3.UseVisualStyleBackColor = True
        '
        'PanelInput3_B0
        '
        resources.ApplyResources(Me.PanelInput3_B0, "PanelInput3_B0")
        Me.PanelInput3_B0.ForeColor = System.Drawing.Color.Black
        Me.PanelInput3_B0.Name = "PanelInput3_B0"
        Me.PanelInput3_B0.UseVisualStyleBackColor = True
        '
        'PanelInput3_B9
        '
        resources.ApplyResources(Me.PanelInput3_B9, "PanelInput3_B9")
        Me.PanelInput3_B9.ForeColor = System.Drawing.Color.Black
        Me.PanelInput3_B9.Name = "PanelInput3_B9"
        Me.PanelInput3_B9.UseVisualStyleBackColor = True
        '
        'PanelInput3_B7
        '
        resources.ApplyResources(Me.PanelInput3_B7, "PanelInput3_B7")
        Me.PanelInput3_B7.ForeColor = System.Drawing.Color.Black
        Me.PanelInput3_B7.Name = "PanelInput3_B7"
        Me.PanelInput3_B7.UseVisualStyleBackColor = True
        '
        'PanelInput3_B5
        '
        resources.ApplyResources(Me.PanelInput3_B5, "PanelInput3_B5")
        Me.PanelInput3_B5.ForeColor = System.Drawing.Color.Black
        Me.PanelInput3_B5.Name = "PanelInput3_B5"
        Me.PanelInput3_B5.UseVisualStyleBackColor = True
        '
        'PanelInput3_B4
        '
        resources.ApplyResources(Me.PanelInput3_B4, "PanelInput3_B4")
        Me.PanelInput3_B4.ForeColor = System.Drawing.Color.Black
        Me.PanelInput3_B4.Name = "PanelInput3_B4"
        Me.PanelInput3_B4.UseVisualStyleBackColor = True
        '
        'PanelInput3_B1
        '
        resources.ApplyResources(Me.PanelInput3_B1, "PanelInput3_B1")
        Me.PanelInput3_B1.ForeColor = System.Drawing.Color.Black
        Me.PanelInput3_B1.Name = "PanelInput3_B1"
        Me.PanelInput3_B1.UseVisualStyleBackColor = True
        '
        'PanelInput3_B2
        '
        resources.ApplyResources(Me.PanelInput3_B2, "PanelInput3_B2")
        Me.PanelInput3_B2.ForeColor = System.Drawing.Color.Black
        Me.PanelInput3_B2.Name = "PanelInput3_B2"
        Me.PanelInput3_B2.UseVisualStyleBackColor = True
        '
        'PanelInput3_B6
        '
        resources.ApplyResources(Me.PanelInput3_B6, "PanelInput3_B6")
        Me.PanelInput3_B6.ForeColor = System.Drawing.Color.Black
        Me.PanelInput3_B6.Name = "PanelInput3_B6"
        Me.PanelInput3_B6.UseVisualStyleBackColor = True
        '
        'PanelInput3_BOK
        '
        resources.ApplyResources(Me.PanelInput3_BOK, "PanelInput3_BOK")
        Me.PanelInput3_BOK.ForeColor = System.Drawing.Color.Black
        Me.PanelInput3_BOK.Name = "PanelInput3_BOK"
        Me.PanelInput3_BOK.UseVisualStyleBackColor = True
        '
        'PanelInput3_B8
        '
        resources.ApplyResources(Me.PanelInput3_B8, "PanelInput3_B8")
        Me.PanelInput3_B8.ForeColor = System.Drawing.Color.Black
        Me.PanelInput3_B8.Name = "PanelInput3_B8"
        Me.PanelInput3_B8.UseVisualStyleBackColor = True
        '
        'ButtonKB
        '
        resources.ApplyResources(Me.ButtonKB, "ButtonKB")
        Me.ButtonKB.Name = "ButtonKB"
        Me.ButtonKB.UseVisualStyleBackColor = True
        '
        'FormTouchOrders
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelInput2)
        Me.Controls.Add(Me.PanelInput3)
        Me.Controls.Add(Me.PanelInput1)
        Me.Controls.Add(Me.ButtonKB)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBoxSerchMenu)
        Me.Controls.Add(Me.PanelFuncion)
        Me.Controls.Add(QuantityTotalLabel)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.Discunt_totalLabel)
        Me.Controls.Add(Me.QuantityTotalLabel1)
        Me.Controls.Add(Me.SubtotalLabel1)
        Me.Controls.Add(Me.Order_DetailsDataGridView)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PanelTitle)
        Me.Controls.Add(Me.TextBoxVISA)
        Me.Controls.Add(Me.TextBoxOthers)
        Me.Controls.Add(Me.TextBoxPay)
        Me.Controls.Add(Me.TextBoxPayMode)
        Me.Controls.Add(Me.LabelPrintRow)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.BindingNavigator2)
        Me.Controls.Add(Me.TextBoxRemark)
        Me.Controls.Add(Me.LabelTotalBig)
        Me.Controls.Add(Me.Order_Qry_TotalDataGridView)
        Me.Controls.Add(Me.ButtonEnter)
        Me.Controls.Add(Me.TabControl_Categories)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "OrdersWindowPOS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.KeyPreview = True
        Me.Location = My.MySettings.Default.OrdersWindowPOS
        Me.Name = "FormTouchOrders"
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelFuncion.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PanelSerch.ResumeLayout(False)
        Me.PanelSerch.PerformLayout()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OrdersBindingNavigator.ResumeLayout(False)
        Me.OrdersBindingNavigator.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.Order_DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTakeAway.ResumeLayout(False)
        Me.PanelTakeAway.PerformLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_Qry_TotalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_Qry_TotalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTitle.ResumeLayout(False)
        Me.PanelTitle.PerformLayout()
        CType(Me.StreeNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.TabControl_Categories.ResumeLayout(False)
        Me.PanelInput1.ResumeLayout(False)
        Me.PanelInput1.PerformLayout()
        Me.PanelInput2.ResumeLayout(False)
        Me.PanelInput2.PerformLayout()
        Me.PanelInput3.ResumeLayout(False)
        Me.PanelInput3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
