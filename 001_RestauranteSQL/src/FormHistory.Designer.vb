<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHistory
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormHistory))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Orders_hitory_mounthDataGridView = New System.Windows.Forms.DataGridView()
        Me.OrderDateM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubTotalM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CashM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VISAM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayOthersM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Orders_hitory_mounthBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Res_dataDataSet = New RestauranteSQL.res_dataDataSet()
        Me.LabelTotal = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LabelVISA = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelOthers = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.ButtonSelectDate = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBoxMes = New System.Windows.Forms.ComboBox()
        Me.DateTimePickerMonthF_end = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerMonthF = New System.Windows.Forms.DateTimePicker()
        Me.ButtonOrderMonthF = New System.Windows.Forms.Button()
        Me.StatusStripOrders = New System.Windows.Forms.StatusStrip()
        Me.MsgToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelOrders = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelPrn = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LabelCash = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.OrderTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FacturaID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerIDDay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubTotalDay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrdershitoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBoxDetails = New System.Windows.Forms.GroupBox()
        Me.Order_DetailsTicketDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Subtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrdershitoryDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.CheckBoxIvaDetalles = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPrnDetails = New System.Windows.Forms.CheckBox()
        Me.Orders_hitory_mounthTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Orders_hitory_mounthTableAdapter()
        Me.Orders_hitoryTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Orders_hitoryTableAdapter()
        Me.Orders_hitory_DetailsTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Orders_hitory_DetailsTableAdapter()
        CType(Me.Orders_hitory_mounthDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orders_hitory_mounthBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStripOrders.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdershitoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxDetails.SuspendLayout()
        CType(Me.Order_DetailsTicketDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdershitoryDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Orders_hitory_mounthDataGridView
        '
        Me.Orders_hitory_mounthDataGridView.AccessibleDescription = Nothing
        Me.Orders_hitory_mounthDataGridView.AccessibleName = Nothing
        Me.Orders_hitory_mounthDataGridView.AllowUserToAddRows = False
        Me.Orders_hitory_mounthDataGridView.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.Orders_hitory_mounthDataGridView, "Orders_hitory_mounthDataGridView")
        Me.Orders_hitory_mounthDataGridView.AutoGenerateColumns = False
        Me.Orders_hitory_mounthDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Orders_hitory_mounthDataGridView.BackgroundImage = Nothing
        Me.Orders_hitory_mounthDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrderDateM, Me.SubTotalM, Me.CashM, Me.VISAM, Me.PayOthersM})
        Me.Orders_hitory_mounthDataGridView.DataSource = Me.Orders_hitory_mounthBindingSource
        Me.Orders_hitory_mounthDataGridView.Font = Nothing
        Me.Orders_hitory_mounthDataGridView.Name = "Orders_hitory_mounthDataGridView"
        Me.Orders_hitory_mounthDataGridView.ReadOnly = True
        Me.Orders_hitory_mounthDataGridView.RowHeadersVisible = False
        Me.Orders_hitory_mounthDataGridView.RowTemplate.Height = 23
        '
        'OrderDateM
        '
        Me.OrderDateM.DataPropertyName = "OrderDate"
        resources.ApplyResources(Me.OrderDateM, "OrderDateM")
        Me.OrderDateM.Name = "OrderDateM"
        Me.OrderDateM.ReadOnly = True
        '
        'SubTotalM
        '
        Me.SubTotalM.DataPropertyName = "SubTotal"
        resources.ApplyResources(Me.SubTotalM, "SubTotalM")
        Me.SubTotalM.Name = "SubTotalM"
        Me.SubTotalM.ReadOnly = True
        '
        'CashM
        '
        Me.CashM.DataPropertyName = "Cash"
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.DimGray
        Me.CashM.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.CashM, "CashM")
        Me.CashM.Name = "CashM"
        Me.CashM.ReadOnly = True
        '
        'VISAM
        '
        Me.VISAM.DataPropertyName = "VISA"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightGreen
        Me.VISAM.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.VISAM, "VISAM")
        Me.VISAM.Name = "VISAM"
        Me.VISAM.ReadOnly = True
        '
        'PayOthersM
        '
        Me.PayOthersM.DataPropertyName = "PayOthers"
        resources.ApplyResources(Me.PayOthersM, "PayOthersM")
        Me.PayOthersM.Name = "PayOthersM"
        Me.PayOthersM.ReadOnly = True
        '
        'Orders_hitory_mounthBindingSource
        '
        Me.Orders_hitory_mounthBindingSource.DataMember = "Orders_hitory_mounth"
        Me.Orders_hitory_mounthBindingSource.DataSource = Me.Res_dataDataSet
        '
        'Res_dataDataSet
        '
        Me.Res_dataDataSet.DataSetName = "res_dataDataSet"
        Me.Res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelTotal
        '
        Me.LabelTotal.AccessibleDescription = Nothing
        Me.LabelTotal.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelTotal, "LabelTotal")
        Me.LabelTotal.Name = "LabelTotal"
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'LabelVISA
        '
        Me.LabelVISA.AccessibleDescription = Nothing
        Me.LabelVISA.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelVISA, "LabelVISA")
        Me.LabelVISA.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelVISA.Name = "LabelVISA"
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label4.Name = "Label4"
        '
        'LabelOthers
        '
        Me.LabelOthers.AccessibleDescription = Nothing
        Me.LabelOthers.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelOthers, "LabelOthers")
        Me.LabelOthers.ForeColor = System.Drawing.Color.Red
        Me.LabelOthers.Name = "LabelOthers"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Name = "Label2"
        '
        'ButtonPrint
        '
        Me.ButtonPrint.AccessibleDescription = Nothing
        Me.ButtonPrint.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonPrint, "ButtonPrint")
        Me.ButtonPrint.BackgroundImage = Nothing
        Me.ButtonPrint.Font = Nothing
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'ButtonSelectDate
        '
        Me.ButtonSelectDate.AccessibleDescription = Nothing
        Me.ButtonSelectDate.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonSelectDate, "ButtonSelectDate")
        Me.ButtonSelectDate.BackgroundImage = Nothing
        Me.ButtonSelectDate.Font = Nothing
        Me.ButtonSelectDate.Name = "ButtonSelectDate"
        Me.ButtonSelectDate.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Font = Nothing
        Me.Label5.Name = "Label5"
        '
        'ComboBoxMes
        '
        Me.ComboBoxMes.AccessibleDescription = Nothing
        Me.ComboBoxMes.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxMes, "ComboBoxMes")
        Me.ComboBoxMes.BackgroundImage = Nothing
        Me.ComboBoxMes.DropDownHeight = 400
        Me.ComboBoxMes.DropDownWidth = 80
        Me.ComboBoxMes.Font = Nothing
        Me.ComboBoxMes.FormattingEnabled = True
        Me.ComboBoxMes.Items.AddRange(New Object() {resources.GetString("ComboBoxMes.Items"), resources.GetString("ComboBoxMes.Items1"), resources.GetString("ComboBoxMes.Items2"), resources.GetString("ComboBoxMes.Items3"), resources.GetString("ComboBoxMes.Items4"), resources.GetString("ComboBoxMes.Items5"), resources.GetString("ComboBoxMes.Items6"), resources.GetString("ComboBoxMes.Items7"), resources.GetString("ComboBoxMes.Items8"), resources.GetString("ComboBoxMes.Items9"), resources.GetString("ComboBoxMes.Items10"), resources.GetString("ComboBoxMes.Items11"), resources.GetString("ComboBoxMes.Items12"), resources.GetString("ComboBoxMes.Items13"), resources.GetString("ComboBoxMes.Items14"), resources.GetString("ComboBoxMes.Items15"), resources.GetString("ComboBoxMes.Items16")})
        Me.ComboBoxMes.Name = "ComboBoxMes"
        '
        'DateTimePickerMonthF_end
        '
        Me.DateTimePickerMonthF_end.AccessibleDescription = Nothing
        Me.DateTimePickerMonthF_end.AccessibleName = Nothing
        resources.ApplyResources(Me.DateTimePickerMonthF_end, "DateTimePickerMonthF_end")
        Me.DateTimePickerMonthF_end.BackgroundImage = Nothing
        Me.DateTimePickerMonthF_end.CalendarFont = Nothing
        Me.DateTimePickerMonthF_end.CustomFormat = Nothing
        Me.DateTimePickerMonthF_end.Font = Nothing
        Me.DateTimePickerMonthF_end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMonthF_end.Name = "DateTimePickerMonthF_end"
        '
        'DateTimePickerMonthF
        '
        Me.DateTimePickerMonthF.AccessibleDescription = Nothing
        Me.DateTimePickerMonthF.AccessibleName = Nothing
        resources.ApplyResources(Me.DateTimePickerMonthF, "DateTimePickerMonthF")
        Me.DateTimePickerMonthF.BackgroundImage = Nothing
        Me.DateTimePickerMonthF.CalendarFont = Nothing
        Me.DateTimePickerMonthF.CustomFormat = Nothing
        Me.DateTimePickerMonthF.Font = Nothing
        Me.DateTimePickerMonthF.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMonthF.Name = "DateTimePickerMonthF"
        '
        'ButtonOrderMonthF
        '
        Me.ButtonOrderMonthF.AccessibleDescription = Nothing
        Me.ButtonOrderMonthF.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonOrderMonthF, "ButtonOrderMonthF")
        Me.ButtonOrderMonthF.BackgroundImage = Nothing
        Me.ButtonOrderMonthF.Font = Nothing
        Me.ButtonOrderMonthF.Name = "ButtonOrderMonthF"
        Me.ButtonOrderMonthF.UseVisualStyleBackColor = True
        '
        'StatusStripOrders
        '
        Me.StatusStripOrders.AccessibleDescription = Nothing
        Me.StatusStripOrders.AccessibleName = Nothing
        resources.ApplyResources(Me.StatusStripOrders, "StatusStripOrders")
        Me.StatusStripOrders.BackColor = System.Drawing.Color.Transparent
        Me.StatusStripOrders.BackgroundImage = Nothing
        Me.StatusStripOrders.Font = Nothing
        Me.StatusStripOrders.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MsgToolStripStatusLabel, Me.ToolStripStatusLabelOrders, Me.ToolStripStatusLabelPrn})
        Me.StatusStripOrders.Name = "StatusStripOrders"
        '
        'MsgToolStripStatusLabel
        '
        Me.MsgToolStripStatusLabel.AccessibleDescription = Nothing
        Me.MsgToolStripStatusLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.MsgToolStripStatusLabel, "MsgToolStripStatusLabel")
        Me.MsgToolStripStatusLabel.BackgroundImage = Nothing
        Me.MsgToolStripStatusLabel.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.MsgToolStripStatusLabel.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.MsgToolStripStatusLabel.Name = "MsgToolStripStatusLabel"
        '
        'ToolStripStatusLabelOrders
        '
        Me.ToolStripStatusLabelOrders.AccessibleDescription = Nothing
        Me.ToolStripStatusLabelOrders.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripStatusLabelOrders, "ToolStripStatusLabelOrders")
        Me.ToolStripStatusLabelOrders.BackgroundImage = Nothing
        Me.ToolStripStatusLabelOrders.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabelOrders.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.ToolStripStatusLabelOrders.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabelOrders.Name = "ToolStripStatusLabelOrders"
        '
        'ToolStripStatusLabelPrn
        '
        Me.ToolStripStatusLabelPrn.AccessibleDescription = Nothing
        Me.ToolStripStatusLabelPrn.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripStatusLabelPrn, "ToolStripStatusLabelPrn")
        Me.ToolStripStatusLabelPrn.BackgroundImage = Nothing
        Me.ToolStripStatusLabelPrn.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabelPrn.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.ToolStripStatusLabelPrn.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabelPrn.Name = "ToolStripStatusLabelPrn"
        '
        'LabelCash
        '
        Me.LabelCash.AccessibleDescription = Nothing
        Me.LabelCash.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelCash, "LabelCash")
        Me.LabelCash.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelCash.Name = "LabelCash"
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = Nothing
        Me.Label8.AccessibleName = Nothing
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Name = "Label8"
        '
        'DataGridView1
        '
        Me.DataGridView1.AccessibleDescription = Nothing
        Me.DataGridView1.AccessibleName = Nothing
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundImage = Nothing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrderTime, Me.FacturaID, Me.CustomerIDDay, Me.SubTotalDay})
        Me.DataGridView1.DataSource = Me.OrdershitoryBindingSource
        Me.DataGridView1.Font = Nothing
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 23
        '
        'OrderTime
        '
        Me.OrderTime.DataPropertyName = "RequiredDate"
        resources.ApplyResources(Me.OrderTime, "OrderTime")
        Me.OrderTime.Name = "OrderTime"
        Me.OrderTime.ReadOnly = True
        '
        'FacturaID
        '
        Me.FacturaID.DataPropertyName = "FacturaID"
        resources.ApplyResources(Me.FacturaID, "FacturaID")
        Me.FacturaID.Name = "FacturaID"
        Me.FacturaID.ReadOnly = True
        '
        'CustomerIDDay
        '
        Me.CustomerIDDay.DataPropertyName = "CustomerID"
        resources.ApplyResources(Me.CustomerIDDay, "CustomerIDDay")
        Me.CustomerIDDay.Name = "CustomerIDDay"
        Me.CustomerIDDay.ReadOnly = True
        '
        'SubTotalDay
        '
        Me.SubTotalDay.DataPropertyName = "SubTotal"
        resources.ApplyResources(Me.SubTotalDay, "SubTotalDay")
        Me.SubTotalDay.Name = "SubTotalDay"
        Me.SubTotalDay.ReadOnly = True
        '
        'OrdershitoryBindingSource
        '
        Me.OrdershitoryBindingSource.DataMember = "Orders_hitory"
        Me.OrdershitoryBindingSource.DataSource = Me.Res_dataDataSet
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = Nothing
        Me.Button1.AccessibleName = Nothing
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.BackgroundImage = Nothing
        Me.Button1.Font = Nothing
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AccessibleDescription = Nothing
        Me.Button2.AccessibleName = Nothing
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.BackgroundImage = Nothing
        Me.Button2.Font = Nothing
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBoxDetails
        '
        Me.GroupBoxDetails.AccessibleDescription = Nothing
        Me.GroupBoxDetails.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxDetails, "GroupBoxDetails")
        Me.GroupBoxDetails.BackgroundImage = Nothing
        Me.GroupBoxDetails.Controls.Add(Me.Order_DetailsTicketDataGridView1)
        Me.GroupBoxDetails.Font = Nothing
        Me.GroupBoxDetails.Name = "GroupBoxDetails"
        Me.GroupBoxDetails.TabStop = False
        '
        'Order_DetailsTicketDataGridView1
        '
        Me.Order_DetailsTicketDataGridView1.AccessibleDescription = Nothing
        Me.Order_DetailsTicketDataGridView1.AccessibleName = Nothing
        Me.Order_DetailsTicketDataGridView1.AllowUserToAddRows = False
        Me.Order_DetailsTicketDataGridView1.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.Order_DetailsTicketDataGridView1, "Order_DetailsTicketDataGridView1")
        Me.Order_DetailsTicketDataGridView1.AutoGenerateColumns = False
        Me.Order_DetailsTicketDataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Order_DetailsTicketDataGridView1.BackgroundImage = Nothing
        Me.Order_DetailsTicketDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Order_DetailsTicketDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserCode, Me.ProductName, Me.UnitPrice, Me.Discount, Me.QuantityTotal, Me.Subtotal})
        Me.Order_DetailsTicketDataGridView1.DataSource = Me.OrdershitoryDetailsBindingSource
        Me.Order_DetailsTicketDataGridView1.Font = Nothing
        Me.Order_DetailsTicketDataGridView1.Name = "Order_DetailsTicketDataGridView1"
        Me.Order_DetailsTicketDataGridView1.ReadOnly = True
        Me.Order_DetailsTicketDataGridView1.RowHeadersVisible = False
        Me.Order_DetailsTicketDataGridView1.RowTemplate.Height = 23
        '
        'UserCode
        '
        Me.UserCode.DataPropertyName = "UserCode"
        resources.ApplyResources(Me.UserCode, "UserCode")
        Me.UserCode.Name = "UserCode"
        Me.UserCode.ReadOnly = True
        '
        'ProductName
        '
        Me.ProductName.DataPropertyName = "ProductName"
        Me.ProductName.FillWeight = 160.0!
        resources.ApplyResources(Me.ProductName, "ProductName")
        Me.ProductName.Name = "ProductName"
        Me.ProductName.ReadOnly = True
        '
        'UnitPrice
        '
        Me.UnitPrice.DataPropertyName = "UnitPrice"
        resources.ApplyResources(Me.UnitPrice, "UnitPrice")
        Me.UnitPrice.Name = "UnitPrice"
        Me.UnitPrice.ReadOnly = True
        '
        'Discount
        '
        Me.Discount.DataPropertyName = "Discount"
        Me.Discount.FillWeight = 90.0!
        resources.ApplyResources(Me.Discount, "Discount")
        Me.Discount.Name = "Discount"
        Me.Discount.ReadOnly = True
        '
        'QuantityTotal
        '
        Me.QuantityTotal.DataPropertyName = "Quantity"
        Me.QuantityTotal.FillWeight = 90.0!
        resources.ApplyResources(Me.QuantityTotal, "QuantityTotal")
        Me.QuantityTotal.Name = "QuantityTotal"
        Me.QuantityTotal.ReadOnly = True
        '
        'Subtotal
        '
        Me.Subtotal.DataPropertyName = "Subtotal"
        resources.ApplyResources(Me.Subtotal, "Subtotal")
        Me.Subtotal.Name = "Subtotal"
        Me.Subtotal.ReadOnly = True
        '
        'OrdershitoryDetailsBindingSource
        '
        Me.OrdershitoryDetailsBindingSource.DataMember = "Orders_hitory_Details"
        Me.OrdershitoryDetailsBindingSource.DataSource = Me.Res_dataDataSet
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = Nothing
        Me.Panel1.AccessibleName = Nothing
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BackgroundImage = Nothing
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.LabelOthers)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.LabelVISA)
        Me.Panel1.Controls.Add(Me.LabelCash)
        Me.Panel1.Font = Nothing
        Me.Panel1.Name = "Panel1"
        '
        'Button3
        '
        Me.Button3.AccessibleDescription = Nothing
        Me.Button3.AccessibleName = Nothing
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.BackgroundImage = Nothing
        Me.Button3.Font = Nothing
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'CheckBoxIvaDetalles
        '
        Me.CheckBoxIvaDetalles.AccessibleDescription = Nothing
        Me.CheckBoxIvaDetalles.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxIvaDetalles, "CheckBoxIvaDetalles")
        Me.CheckBoxIvaDetalles.BackgroundImage = Nothing
        Me.CheckBoxIvaDetalles.Checked = My.MySettings.Default.HistoryPrnDetailsIVA
        Me.CheckBoxIvaDetalles.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "HistoryPrnDetailsIVA", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxIvaDetalles.Font = Nothing
        Me.CheckBoxIvaDetalles.Name = "CheckBoxIvaDetalles"
        Me.CheckBoxIvaDetalles.UseVisualStyleBackColor = True
        '
        'CheckBoxPrnDetails
        '
        Me.CheckBoxPrnDetails.AccessibleDescription = Nothing
        Me.CheckBoxPrnDetails.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxPrnDetails, "CheckBoxPrnDetails")
        Me.CheckBoxPrnDetails.BackgroundImage = Nothing
        Me.CheckBoxPrnDetails.Checked = My.MySettings.Default.HistoryPrnDetailsPayMode
        Me.CheckBoxPrnDetails.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "HistoryPrnDetailsPayMode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxPrnDetails.Font = Nothing
        Me.CheckBoxPrnDetails.Name = "CheckBoxPrnDetails"
        Me.CheckBoxPrnDetails.UseVisualStyleBackColor = True
        '
        'Orders_hitory_mounthTableAdapter
        '
        Me.Orders_hitory_mounthTableAdapter.ClearBeforeFill = True
        '
        'Orders_hitoryTableAdapter
        '
        Me.Orders_hitoryTableAdapter.ClearBeforeFill = True
        '
        'Orders_hitory_DetailsTableAdapter
        '
        Me.Orders_hitory_DetailsTableAdapter.ClearBeforeFill = True
        '
        'FormHistory
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.CheckBoxIvaDetalles)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBoxDetails)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.CheckBoxPrnDetails)
        Me.Controls.Add(Me.StatusStripOrders)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboBoxMes)
        Me.Controls.Add(Me.LabelTotal)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ButtonPrint)
        Me.Controls.Add(Me.ButtonSelectDate)
        Me.Controls.Add(Me.Orders_hitory_mounthDataGridView)
        Me.Controls.Add(Me.DateTimePickerMonthF_end)
        Me.Controls.Add(Me.DateTimePickerMonthF)
        Me.Controls.Add(Me.ButtonOrderMonthF)
        Me.Font = Nothing
        Me.Icon = Nothing
        Me.KeyPreview = True
        Me.Name = "FormHistory"
        CType(Me.Orders_hitory_mounthDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orders_hitory_mounthBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStripOrders.ResumeLayout(False)
        Me.StatusStripOrders.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdershitoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxDetails.ResumeLayout(False)
        CType(Me.Order_DetailsTicketDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdershitoryDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Res_dataDataSet As RestauranteSQL.res_dataDataSet
    Friend WithEvents Orders_hitory_mounthBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Orders_hitory_mounthTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.Orders_hitory_mounthTableAdapter
    Friend WithEvents Orders_hitory_mounthDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelVISA As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelOthers As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents ButtonSelectDate As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxMes As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePickerMonthF_end As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerMonthF As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonOrderMonthF As System.Windows.Forms.Button
    Friend WithEvents StatusStripOrders As System.Windows.Forms.StatusStrip
    Friend WithEvents MsgToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelOrders As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelPrn As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LabelCash As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPrnDetails As System.Windows.Forms.CheckBox
    Friend WithEvents OrderDateM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubTotalM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CashM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VISAM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayOthersM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents OrdershitoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Orders_hitoryTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.Orders_hitoryTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents OrdershitoryDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Orders_hitory_DetailsTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.Orders_hitory_DetailsTableAdapter
    Friend WithEvents GroupBoxDetails As System.Windows.Forms.GroupBox
    Friend WithEvents Order_DetailsTicketDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxIvaDetalles As System.Windows.Forms.CheckBox
    Friend WithEvents OrderTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FacturaID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerIDDay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubTotalDay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subtotal As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
