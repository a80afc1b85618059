Partial Class FormTouchMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormTouchMain))
        DataGridViewCellStyle1 = New System.Windows.Forms.DataGridViewCellStyle
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.TimerRefresh_table = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialogIMG = New System.Windows.Forms.OpenFileDialog
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.打开ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.打印ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.结账ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.销台ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.显示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.退出系统ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.日报表ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.登录系统ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.商品列表ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ImageListTable = New System.Windows.Forms.ImageList(Me.components)
        Me.TimerDatetime = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LabelName = New System.Windows.Forms.Label
        Me.ListViewTable = New System.Windows.Forms.ListView
        Me.OrderingMainDataGridView = New System.Windows.Forms.DataGridView
        Me.CustomerID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Body = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Phone_Ordering = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrderingMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.res_dataDataSet = New RestauranteSQL.res_dataDataSet
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.CustomerID2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrderingMain1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.ButtonConfig = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.ButtonPad_B = New System.Windows.Forms.Button
        Me.ButtonPad_C = New System.Windows.Forms.Button
        Me.ButtonPad_A = New System.Windows.Forms.Button
        Me.ButtonPad_D = New System.Windows.Forms.Button
        Me.ButtonPad_Num0 = New System.Windows.Forms.Button
        Me.ButtonPad_Esc = New System.Windows.Forms.Button
        Me.TxtBoxInput = New System.Windows.Forms.TextBox
        Me.ButtonPad_Num7 = New System.Windows.Forms.Button
        Me.ButtonPad_BS = New System.Windows.Forms.Button
        Me.ButtonPad_Num8 = New System.Windows.Forms.Button
        Me.ButtonPad_Num9 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.ButtonPad_Enter = New System.Windows.Forms.Button
        Me.ButtonPad_Num4 = New System.Windows.Forms.Button
        Me.ButtonPad_Num3 = New System.Windows.Forms.Button
        Me.ButtonPad_Num5 = New System.Windows.Forms.Button
        Me.ButtonDel = New System.Windows.Forms.Button
        Me.ButtonPad_Num2 = New System.Windows.Forms.Button
        Me.ButtonPad_Num6 = New System.Windows.Forms.Button
        Me.ButtonFind = New System.Windows.Forms.Button
        Me.ButtonPad_Num1 = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.库存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProductToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.商品列表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.类别列表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.库存报警采购计划ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.客户ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.客户列表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.街道名称ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.添加特殊台号ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.客户欠款管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VIP卡管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.外卖结账ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.日报表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.月报表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.销售排行榜ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.费用及收入ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.记录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.LoginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.身份管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.网络数据库ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.数据管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ShowTouchMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.帮助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.锁定系统ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.帮助ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.访问主页ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.技术支持ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.联络我们ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.注册ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.关于ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.主界面ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.快捷菜单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.挂单列表ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.背景ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.设置背景ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.在线更新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.经销商ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.LanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.中文ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EspañolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.法语FrançaisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.退出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelEmployee = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelDatetime = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelBloqNum = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonCajon = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonProduct = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonClient = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonReport = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonFinancial = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonConfig = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonLogin = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonES = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonCHS = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonExit = New System.Windows.Forms.ToolStripButton
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.OrderingMainTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.OrderingMainTableAdapter
        Me.OrdersTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.OrdersTableAdapter
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.CustomersTableAdapter
        Me.OrderingMain1TableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.OrderingMain1TableAdapter
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderingMainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderingMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderingMain1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TimerRefresh_table
        '
        Me.TimerRefresh_table.Interval = 3000
        '
        'OpenFileDialogIMG
        '
        resources.ApplyResources(Me.OpenFileDialogIMG, "OpenFileDialogIMG")
        Me.OpenFileDialogIMG.InitialDirectory = "Images"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打开ToolStripMenuItem, Me.打印ToolStripMenuItem, Me.结账ToolStripMenuItem, Me.ToolStripSeparator6, Me.销台ToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        resources.ApplyResources(Me.ContextMenuStrip2, "ContextMenuStrip2")
        '
        '打开ToolStripMenuItem
        '
        Me.打开ToolStripMenuItem.Name = "打开ToolStripMenuItem"
        resources.ApplyResources(Me.打开ToolStripMenuItem, "打开ToolStripMenuItem")
        '
        '打印ToolStripMenuItem
        '
        Me.打印ToolStripMenuItem.Name = "打印ToolStripMenuItem"
        resources.ApplyResources(Me.打印ToolStripMenuItem, "打印ToolStripMenuItem")
        '
        '结账ToolStripMenuItem
        '
        Me.结账ToolStripMenuItem.Name = "结账ToolStripMenuItem"
        resources.ApplyResources(Me.结账ToolStripMenuItem, "结账ToolStripMenuItem")
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        '销台ToolStripMenuItem
        '
        Me.销台ToolStripMenuItem.Name = "销台ToolStripMenuItem"
        resources.ApplyResources(Me.销台ToolStripMenuItem, "销台ToolStripMenuItem")
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.显示ToolStripMenuItem, Me.退出系统ToolStripMenuItem, Me.ToolStripSeparator10, Me.ToolStripMenuItem1, Me.日报表ToolStripMenuItem1, Me.登录系统ToolStripMenuItem, Me.商品列表ToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        '显示ToolStripMenuItem
        '
        Me.显示ToolStripMenuItem.Name = "显示ToolStripMenuItem"
        resources.ApplyResources(Me.显示ToolStripMenuItem, "显示ToolStripMenuItem")
        '
        '退出系统ToolStripMenuItem
        '
        Me.退出系统ToolStripMenuItem.Name = "退出系统ToolStripMenuItem"
        resources.ApplyResources(Me.退出系统ToolStripMenuItem, "退出系统ToolStripMenuItem")
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        '日报表ToolStripMenuItem1
        '
        Me.日报表ToolStripMenuItem1.Name = "日报表ToolStripMenuItem1"
        resources.ApplyResources(Me.日报表ToolStripMenuItem1, "日报表ToolStripMenuItem1")
        '
        '登录系统ToolStripMenuItem
        '
        Me.登录系统ToolStripMenuItem.Name = "登录系统ToolStripMenuItem"
        resources.ApplyResources(Me.登录系统ToolStripMenuItem, "登录系统ToolStripMenuItem")
        '
        '商品列表ToolStripMenuItem1
        '
        Me.商品列表ToolStripMenuItem1.Name = "商品列表ToolStripMenuItem1"
        resources.ApplyResources(Me.商品列表ToolStripMenuItem1, "商品列表ToolStripMenuItem1")
        '
        'ImageListTable
        '
        Me.ImageListTable.ImageStream = CType(resources.GetObject("ImageListTable.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListTable.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListTable.Images.SetKeyName(0, "blank.jpg")
        Me.ImageListTable.Images.SetKeyName(1, "busy.jpg")
        Me.ImageListTable.Images.SetKeyName(2, "Printed.jpg")
        Me.ImageListTable.Images.SetKeyName(3, "blank.JPG")
        '
        'TimerDatetime
        '
        Me.TimerDatetime.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PictureBox1.Image = My.Resources.Resources.logo
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'LabelName
        '
        resources.ApplyResources(Me.LabelName, "LabelName")
        Me.LabelName.AutoEllipsis = True
        Me.LabelName.BackColor = System.Drawing.Color.LightBlue
        Me.LabelName.ForeColor = System.Drawing.Color.LemonChiffon
        Me.LabelName.Name = "LabelName"
        '
        'ListViewTable
        '
        resources.ApplyResources(Me.ListViewTable, "ListViewTable")
        Me.ListViewTable.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListViewTable.CausesValidation = False
        Me.ListViewTable.ContextMenuStrip = Me.ContextMenuStrip2
        Me.ListViewTable.ForeColor = System.Drawing.Color.Blue
        Me.ListViewTable.GridLines = True
        Me.ListViewTable.HideSelection = False
        Me.ListViewTable.LargeImageList = Me.ImageListTable
        Me.ListViewTable.MultiSelect = False
        Me.ListViewTable.Name = "ListViewTable"
        Me.ListViewTable.ShowGroups = False
        Me.ListViewTable.SmallImageList = Me.ImageListTable
        Me.ListViewTable.TabStop = False
        Me.ListViewTable.UseCompatibleStateImageBehavior = False
        '
        'OrderingMainDataGridView
        '
        Me.OrderingMainDataGridView.AllowUserToAddRows = False
        Me.OrderingMainDataGridView.AllowUserToDeleteRows = False
        Me.OrderingMainDataGridView.AllowUserToResizeRows = False
        resources.ApplyResources(Me.OrderingMainDataGridView, "OrderingMainDataGridView")
        Me.OrderingMainDataGridView.AutoGenerateColumns = False
        Me.OrderingMainDataGridView.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.OrderingMainDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.OrderingMainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerID, Me.CompanyName, Me.Body, Me.Status, Me.Phone_Ordering})
        Me.OrderingMainDataGridView.DataSource = Me.OrderingMainBindingSource
        Me.OrderingMainDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        Me.OrderingMainDataGridView.Name = "OrderingMainDataGridView"
        Me.OrderingMainDataGridView.ReadOnly = True
        Me.OrderingMainDataGridView.RowHeadersVisible = False
        Me.OrderingMainDataGridView.RowTemplate.Height = 23
        Me.OrderingMainDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'CustomerID
        '
        Me.CustomerID.DataPropertyName = "CustomerID"
        resources.ApplyResources(Me.CustomerID, "CustomerID")
        Me.CustomerID.Name = "CustomerID"
        Me.CustomerID.ReadOnly = True
        '
        'CompanyName
        '
        Me.CompanyName.DataPropertyName = "CompanyName"
        resources.ApplyResources(Me.CompanyName, "CompanyName")
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.ReadOnly = True
        '
        'Body
        '
        Me.Body.DataPropertyName = "Body"
        resources.ApplyResources(Me.Body, "Body")
        Me.Body.Name = "Body"
        Me.Body.ReadOnly = True
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        Me.Status.FillWeight = 121.8274!
        resources.ApplyResources(Me.Status, "Status")
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        '
        'Phone_Ordering
        '
        Me.Phone_Ordering.DataPropertyName = "Phone"
        Me.Phone_Ordering.FillWeight = 92.7242!
        resources.ApplyResources(Me.Phone_Ordering, "Phone_Ordering")
        Me.Phone_Ordering.Name = "Phone_Ordering"
        Me.Phone_Ordering.ReadOnly = True
        '
        'OrderingMainBindingSource
        '
        Me.OrderingMainBindingSource.DataMember = "OrderingMain"
        Me.OrderingMainBindingSource.DataSource = Me.res_dataDataSet
        '
        'res_dataDataSet
        '
        Me.res_dataDataSet.DataSetName = "res_dataDataSet"
        Me.res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Azure
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerID2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn2})
        Me.DataGridView1.DataSource = Me.OrderingMain1BindingSource
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DataGridView1.RowTemplate.Height = 40
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'CustomerID2
        '
        Me.CustomerID2.DataPropertyName = "CustomerID"
        resources.ApplyResources(Me.CustomerID2, "CustomerID2")
        Me.CustomerID2.Name = "CustomerID2"
        Me.CustomerID2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Phone"
        Me.DataGridViewTextBoxColumn3.FillWeight = 150.0!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn2.FillWeight = 73.0!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'OrderingMain1BindingSource
        '
        Me.OrderingMain1BindingSource.DataMember = "OrderingMain1"
        Me.OrderingMain1BindingSource.DataSource = Me.res_dataDataSet
        '
        'PictureBox2
        '
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.AutoEllipsis = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.AliceBlue
        Me.LinkLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ListViewTable)
        Me.TabPage1.Controls.Add(Me.OrderingMainDataGridView)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel2)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.ButtonConfig)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.Button6)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ButtonConfig
        '
        resources.ApplyResources(Me.ButtonConfig, "ButtonConfig")
        Me.ButtonConfig.ForeColor = System.Drawing.Color.Black
        Me.ButtonConfig.Name = "ButtonConfig"
        Me.ButtonConfig.UseVisualStyleBackColor = True
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LabelName)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox2.Controls.Add(Me.ButtonPad_B)
        Me.GroupBox2.Controls.Add(Me.ButtonPad_C)
        Me.GroupBox2.Controls.Add(Me.ButtonPad_A)
        Me.GroupBox2.Controls.Add(Me.ButtonPad_D)
        Me.GroupBox2.Controls.Add(Me.ButtonPad_Num0)
        Me.GroupBox2.Controls.Add(Me.ButtonPad_Esc)
        Me.GroupBox2.Controls.Add(Me.TxtBoxInput)
        Me.GroupBox2.Controls.Add(Me.ButtonPad_Num7)
        Me.GroupBox2.Controls.Add(Me.ButtonPad_BS)
        Me.GroupBox2.Controls.Add(Me.ButtonPad_Num8)
        Me.GroupBox2.Controls.Add(Me.ButtonPad_Num9)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.ButtonPad_Enter)
        Me.GroupBox2.Controls.Add(Me.ButtonPad_Num4)
        Me.GroupBox2.Controls.Add(Me.ButtonPad_Num3)
        Me.GroupBox2.Controls.Add(Me.ButtonPad_Num5)
        Me.GroupBox2.Controls.Add(Me.ButtonDel)
        Me.GroupBox2.Controls.Add(Me.ButtonPad_Num2)
        Me.GroupBox2.Controls.Add(Me.ButtonPad_Num6)
        Me.GroupBox2.Controls.Add(Me.ButtonFind)
        Me.GroupBox2.Controls.Add(Me.ButtonPad_Num1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'DateTimePicker1
        '
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        '
        'ButtonPad_B
        '
        resources.ApplyResources(Me.ButtonPad_B, "ButtonPad_B")
        Me.ButtonPad_B.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_B.Name = "ButtonPad_B"
        Me.ButtonPad_B.UseVisualStyleBackColor = True
        '
        'ButtonPad_C
        '
        resources.ApplyResources(Me.ButtonPad_C, "ButtonPad_C")
        Me.ButtonPad_C.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_C.Name = "ButtonPad_C"
        Me.ButtonPad_C.UseVisualStyleBackColor = True
        '
        'ButtonPad_A
        '
        resources.ApplyResources(Me.ButtonPad_A, "ButtonPad_A")
        Me.ButtonPad_A.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_A.Name = "ButtonPad_A"
        Me.ButtonPad_A.UseVisualStyleBackColor = True
        '
        'ButtonPad_D
        '
        resources.ApplyResources(Me.ButtonPad_D, "ButtonPad_D")
        Me.ButtonPad_D.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_D.Name = "ButtonPad_D"
        Me.ButtonPad_D.UseVisualStyleBackColor = True
        '
        'ButtonPad_Num0
        '
        resources.ApplyResources(Me.ButtonPad_Num0, "ButtonPad_Num0")
        Me.ButtonPad_Num0.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num0.Name = "ButtonPad_Num0"
        Me.ButtonPad_Num0.UseVisualStyleBackColor = True
        '
        'ButtonPad_Esc
        '
        resources.ApplyResources(Me.ButtonPad_Esc, "ButtonPad_Esc")
        Me.ButtonPad_Esc.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Esc.Name = "ButtonPad_Esc"
        Me.ButtonPad_Esc.UseVisualStyleBackColor = True
        '
        'TxtBoxInput
        '
        resources.ApplyResources(Me.TxtBoxInput, "TxtBoxInput")
        Me.TxtBoxInput.Name = "TxtBoxInput"
        '
        'ButtonPad_Num7
        '
        resources.ApplyResources(Me.ButtonPad_Num7, "ButtonPad_Num7")
        Me.ButtonPad_Num7.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num7.Name = "ButtonPad_Num7"
        Me.ButtonPad_Num7.UseVisualStyleBackColor = True
        '
        'ButtonPad_BS
        '
        resources.ApplyResources(Me.ButtonPad_BS, "ButtonPad_BS")
        Me.ButtonPad_BS.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_BS.Name = "ButtonPad_BS"
        Me.ButtonPad_BS.UseVisualStyleBackColor = True
        '
        'ButtonPad_Num8
        '
        resources.ApplyResources(Me.ButtonPad_Num8, "ButtonPad_Num8")
        Me.ButtonPad_Num8.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num8.Name = "ButtonPad_Num8"
        Me.ButtonPad_Num8.UseVisualStyleBackColor = True
        '
        'ButtonPad_Num9
        '
        resources.ApplyResources(Me.ButtonPad_Num9, "ButtonPad_Num9")
        Me.ButtonPad_Num9.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num9.Name = "ButtonPad_Num9"
        Me.ButtonPad_Num9.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Name = "Label2"
        '
        'ButtonPad_Enter
        '
        resources.ApplyResources(Me.ButtonPad_Enter, "ButtonPad_Enter")
        Me.ButtonPad_Enter.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Enter.Name = "ButtonPad_Enter"
        Me.ButtonPad_Enter.UseVisualStyleBackColor = True
        '
        'ButtonPad_Num4
        '
        resources.ApplyResources(Me.ButtonPad_Num4, "ButtonPad_Num4")
        Me.ButtonPad_Num4.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num4.Name = "ButtonPad_Num4"
        Me.ButtonPad_Num4.UseVisualStyleBackColor = True
        '
        'ButtonPad_Num3
        '
        resources.ApplyResources(Me.ButtonPad_Num3, "ButtonPad_Num3")
        Me.ButtonPad_Num3.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num3.Name = "ButtonPad_Num3"
        Me.ButtonPad_Num3.UseVisualStyleBackColor = True
        '
        'ButtonPad_Num5
        '
        resources.ApplyResources(Me.ButtonPad_Num5, "ButtonPad_Num5")
        Me.ButtonPad_Num5.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num5.Name = "ButtonPad_Num5"
        Me.ButtonPad_Num5.UseVisualStyleBackColor = True
        '
        'ButtonDel
        '
        resources.ApplyResources(Me.ButtonDel, "ButtonDel")
        Me.ButtonDel.BackgroundImage = My.Resources.Resources.Untitleds
        Me.ButtonDel.Name = "ButtonDel"
        Me.ButtonDel.UseVisualStyleBackColor = True
        '
        'ButtonPad_Num2
        '
        resources.ApplyResources(Me.ButtonPad_Num2, "ButtonPad_Num2")
        Me.ButtonPad_Num2.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num2.Name = "ButtonPad_Num2"
        Me.ButtonPad_Num2.UseVisualStyleBackColor = True
        '
        'ButtonPad_Num6
        '
        resources.ApplyResources(Me.ButtonPad_Num6, "ButtonPad_Num6")
        Me.ButtonPad_Num6.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num6.Name = "ButtonPad_Num6"
        Me.ButtonPad_Num6.UseVisualStyleBackColor = True
        '
        'ButtonFind
        '
        resources.ApplyResources(Me.ButtonFind, "ButtonFind")
        Me.ButtonFind.BackgroundImage = My.Resources.Resources.Untitleds
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.UseVisualStyleBackColor = True
        '
        'ButtonPad_Num1
        '
        resources.ApplyResources(Me.ButtonPad_Num1, "ButtonPad_Num1")
        Me.ButtonPad_Num1.ForeColor = System.Drawing.Color.Black
        Me.ButtonPad_Num1.Name = "ButtonPad_Num1"
        Me.ButtonPad_Num1.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources.bg001
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "TouchMainShow1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.库存ToolStripMenuItem, Me.客户ToolStripMenuItem, Me.查询ToolStripMenuItem, Me.ToolStripSeparator5, Me.LoginToolStripMenuItem, Me.管理ToolStripMenuItem, Me.帮助ToolStripMenuItem, Me.ToolStripSeparator4, Me.LanguageToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Visible = My.MySettings.Default.TouchMainShow1
        '
        '库存ToolStripMenuItem
        '
        Me.库存ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProductToolStripMenuItem, Me.商品列表ToolStripMenuItem, Me.类别列表ToolStripMenuItem, Me.库存报警采购计划ToolStripMenuItem})
        Me.库存ToolStripMenuItem.Name = "库存ToolStripMenuItem"
        resources.ApplyResources(Me.库存ToolStripMenuItem, "库存ToolStripMenuItem")
        '
        'ProductToolStripMenuItem
        '
        Me.ProductToolStripMenuItem.Name = "ProductToolStripMenuItem"
        resources.ApplyResources(Me.ProductToolStripMenuItem, "ProductToolStripMenuItem")
        '
        '商品列表ToolStripMenuItem
        '
        Me.商品列表ToolStripMenuItem.Name = "商品列表ToolStripMenuItem"
        resources.ApplyResources(Me.商品列表ToolStripMenuItem, "商品列表ToolStripMenuItem")
        '
        '类别列表ToolStripMenuItem
        '
        Me.类别列表ToolStripMenuItem.Name = "类别列表ToolStripMenuItem"
        resources.ApplyResources(Me.类别列表ToolStripMenuItem, "类别列表ToolStripMenuItem")
        '
        '库存报警采购计划ToolStripMenuItem
        '
        Me.库存报警采购计划ToolStripMenuItem.Name = "库存报警采购计划ToolStripMenuItem"
        resources.ApplyResources(Me.库存报警采购计划ToolStripMenuItem, "库存报警采购计划ToolStripMenuItem")
        '
        '客户ToolStripMenuItem
        '
        Me.客户ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.客户列表ToolStripMenuItem, Me.街道名称ToolStripMenuItem, Me.添加特殊台号ToolStripMenuItem, Me.ToolStripSeparator14, Me.客户欠款管理ToolStripMenuItem, Me.VIP卡管理ToolStripMenuItem, Me.ToolStripSeparator17, Me.外卖结账ToolStripMenuItem1})
        Me.客户ToolStripMenuItem.Name = "客户ToolStripMenuItem"
        resources.ApplyResources(Me.客户ToolStripMenuItem, "客户ToolStripMenuItem")
        '
        '客户列表ToolStripMenuItem
        '
        Me.客户列表ToolStripMenuItem.Name = "客户列表ToolStripMenuItem"
        resources.ApplyResources(Me.客户列表ToolStripMenuItem, "客户列表ToolStripMenuItem")
        '
        '街道名称ToolStripMenuItem
        '
        Me.街道名称ToolStripMenuItem.Name = "街道名称ToolStripMenuItem"
        resources.ApplyResources(Me.街道名称ToolStripMenuItem, "街道名称ToolStripMenuItem")
        '
        '添加特殊台号ToolStripMenuItem
        '
        Me.添加特殊台号ToolStripMenuItem.Name = "添加特殊台号ToolStripMenuItem"
        resources.ApplyResources(Me.添加特殊台号ToolStripMenuItem, "添加特殊台号ToolStripMenuItem")
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        resources.ApplyResources(Me.ToolStripSeparator14, "ToolStripSeparator14")
        '
        '客户欠款管理ToolStripMenuItem
        '
        Me.客户欠款管理ToolStripMenuItem.Name = "客户欠款管理ToolStripMenuItem"
        resources.ApplyResources(Me.客户欠款管理ToolStripMenuItem, "客户欠款管理ToolStripMenuItem")
        '
        'VIP卡管理ToolStripMenuItem
        '
        Me.VIP卡管理ToolStripMenuItem.Name = "VIP卡管理ToolStripMenuItem"
        resources.ApplyResources(Me.VIP卡管理ToolStripMenuItem, "VIP卡管理ToolStripMenuItem")
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        resources.ApplyResources(Me.ToolStripSeparator17, "ToolStripSeparator17")
        '
        '外卖结账ToolStripMenuItem1
        '
        Me.外卖结账ToolStripMenuItem1.Name = "外卖结账ToolStripMenuItem1"
        resources.ApplyResources(Me.外卖结账ToolStripMenuItem1, "外卖结账ToolStripMenuItem1")
        '
        '查询ToolStripMenuItem
        '
        Me.查询ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.日报表ToolStripMenuItem, Me.月报表ToolStripMenuItem, Me.ToolStripSeparator2, Me.销售排行榜ToolStripMenuItem, Me.费用及收入ToolStripMenuItem, Me.记录ToolStripMenuItem})
        Me.查询ToolStripMenuItem.Name = "查询ToolStripMenuItem"
        resources.ApplyResources(Me.查询ToolStripMenuItem, "查询ToolStripMenuItem")
        '
        '日报表ToolStripMenuItem
        '
        Me.日报表ToolStripMenuItem.Name = "日报表ToolStripMenuItem"
        resources.ApplyResources(Me.日报表ToolStripMenuItem, "日报表ToolStripMenuItem")
        '
        '月报表ToolStripMenuItem
        '
        Me.月报表ToolStripMenuItem.Name = "月报表ToolStripMenuItem"
        resources.ApplyResources(Me.月报表ToolStripMenuItem, "月报表ToolStripMenuItem")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        '销售排行榜ToolStripMenuItem
        '
        Me.销售排行榜ToolStripMenuItem.Name = "销售排行榜ToolStripMenuItem"
        resources.ApplyResources(Me.销售排行榜ToolStripMenuItem, "销售排行榜ToolStripMenuItem")
        '
        '费用及收入ToolStripMenuItem
        '
        Me.费用及收入ToolStripMenuItem.Name = "费用及收入ToolStripMenuItem"
        resources.ApplyResources(Me.费用及收入ToolStripMenuItem, "费用及收入ToolStripMenuItem")
        '
        '记录ToolStripMenuItem
        '
        Me.记录ToolStripMenuItem.Name = "记录ToolStripMenuItem"
        resources.ApplyResources(Me.记录ToolStripMenuItem, "记录ToolStripMenuItem")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'LoginToolStripMenuItem
        '
        Me.LoginToolStripMenuItem.Name = "LoginToolStripMenuItem"
        resources.ApplyResources(Me.LoginToolStripMenuItem, "LoginToolStripMenuItem")
        '
        '管理ToolStripMenuItem
        '
        Me.管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.设置ToolStripMenuItem, Me.ToolStripSeparator1, Me.身份管理ToolStripMenuItem, Me.ToolStripSeparator3, Me.网络数据库ToolStripMenuItem, Me.数据管理ToolStripMenuItem, Me.ToolStripSeparator7, Me.ShowTouchMenuToolStripMenuItem})
        Me.管理ToolStripMenuItem.Name = "管理ToolStripMenuItem"
        resources.ApplyResources(Me.管理ToolStripMenuItem, "管理ToolStripMenuItem")
        '
        '设置ToolStripMenuItem
        '
        Me.设置ToolStripMenuItem.Name = "设置ToolStripMenuItem"
        resources.ApplyResources(Me.设置ToolStripMenuItem, "设置ToolStripMenuItem")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        '身份管理ToolStripMenuItem
        '
        Me.身份管理ToolStripMenuItem.Name = "身份管理ToolStripMenuItem"
        resources.ApplyResources(Me.身份管理ToolStripMenuItem, "身份管理ToolStripMenuItem")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        '网络数据库ToolStripMenuItem
        '
        Me.网络数据库ToolStripMenuItem.Image = My.Resources.Resources.action_tblops
        Me.网络数据库ToolStripMenuItem.Name = "网络数据库ToolStripMenuItem"
        resources.ApplyResources(Me.网络数据库ToolStripMenuItem, "网络数据库ToolStripMenuItem")
        '
        '数据管理ToolStripMenuItem
        '
        Me.数据管理ToolStripMenuItem.Name = "数据管理ToolStripMenuItem"
        resources.ApplyResources(Me.数据管理ToolStripMenuItem, "数据管理ToolStripMenuItem")
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        'ShowTouchMenuToolStripMenuItem
        '
        Me.ShowTouchMenuToolStripMenuItem.Name = "ShowTouchMenuToolStripMenuItem"
        resources.ApplyResources(Me.ShowTouchMenuToolStripMenuItem, "ShowTouchMenuToolStripMenuItem")
        '
        '帮助ToolStripMenuItem
        '
        Me.帮助ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.锁定系统ToolStripMenuItem, Me.帮助ToolStripMenuItem1, Me.访问主页ToolStripMenuItem, Me.技术支持ToolStripMenuItem, Me.联络我们ToolStripMenuItem, Me.ToolStripMenuItem4, Me.注册ToolStripMenuItem, Me.关于ToolStripMenuItem, Me.ToolStripSeparator9, Me.主界面ToolStripMenuItem, Me.经销商ToolStripMenuItem})
        Me.帮助ToolStripMenuItem.Name = "帮助ToolStripMenuItem"
        resources.ApplyResources(Me.帮助ToolStripMenuItem, "帮助ToolStripMenuItem")
        '
        '锁定系统ToolStripMenuItem
        '
        Me.锁定系统ToolStripMenuItem.Name = "锁定系统ToolStripMenuItem"
        resources.ApplyResources(Me.锁定系统ToolStripMenuItem, "锁定系统ToolStripMenuItem")
        '
        '帮助ToolStripMenuItem1
        '
        Me.帮助ToolStripMenuItem1.Name = "帮助ToolStripMenuItem1"
        resources.ApplyResources(Me.帮助ToolStripMenuItem1, "帮助ToolStripMenuItem1")
        '
        '访问主页ToolStripMenuItem
        '
        Me.访问主页ToolStripMenuItem.Name = "访问主页ToolStripMenuItem"
        resources.ApplyResources(Me.访问主页ToolStripMenuItem, "访问主页ToolStripMenuItem")
        '
        '技术支持ToolStripMenuItem
        '
        Me.技术支持ToolStripMenuItem.Name = "技术支持ToolStripMenuItem"
        resources.ApplyResources(Me.技术支持ToolStripMenuItem, "技术支持ToolStripMenuItem")
        '
        '联络我们ToolStripMenuItem
        '
        Me.联络我们ToolStripMenuItem.Name = "联络我们ToolStripMenuItem"
        resources.ApplyResources(Me.联络我们ToolStripMenuItem, "联络我们ToolStripMenuItem")
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        '注册ToolStripMenuItem
        '
        Me.注册ToolStripMenuItem.Name = "注册ToolStripMenuItem"
        resources.ApplyResources(Me.注册ToolStripMenuItem, "注册ToolStripMenuItem")
        '
        '关于ToolStripMenuItem
        '
        Me.关于ToolStripMenuItem.Name = "关于ToolStripMenuItem"
        resources.ApplyResources(Me.关于ToolStripMenuItem, "关于ToolStripMenuItem")
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        '主界面ToolStripMenuItem
        '
        Me.主界面ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.快捷菜单ToolStripMenuItem, Me.挂单列表ToolStripMenuItem2, Me.背景ToolStripMenuItem, Me.设置背景ToolStripMenuItem, Me.ToolStripSeparator15, Me.ToolStripMenuItem5, Me.在线更新ToolStripMenuItem})
        Me.主界面ToolStripMenuItem.Name = "主界面ToolStripMenuItem"
        resources.ApplyResources(Me.主界面ToolStripMenuItem, "主界面ToolStripMenuItem")
        '
        '快捷菜单ToolStripMenuItem
        '
        Me.快捷菜单ToolStripMenuItem.Checked = True
        Me.快捷菜单ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.快捷菜单ToolStripMenuItem.Name = "快捷菜单ToolStripMenuItem"
        resources.ApplyResources(Me.快捷菜单ToolStripMenuItem, "快捷菜单ToolStripMenuItem")
        '
        '挂单列表ToolStripMenuItem2
        '
        Me.挂单列表ToolStripMenuItem2.Name = "挂单列表ToolStripMenuItem2"
        resources.ApplyResources(Me.挂单列表ToolStripMenuItem2, "挂单列表ToolStripMenuItem2")
        '
        '背景ToolStripMenuItem
        '
        Me.背景ToolStripMenuItem.Checked = True
        Me.背景ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.背景ToolStripMenuItem.Name = "背景ToolStripMenuItem"
        resources.ApplyResources(Me.背景ToolStripMenuItem, "背景ToolStripMenuItem")
        '
        '设置背景ToolStripMenuItem
        '
        Me.设置背景ToolStripMenuItem.Name = "设置背景ToolStripMenuItem"
        resources.ApplyResources(Me.设置背景ToolStripMenuItem, "设置背景ToolStripMenuItem")
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        resources.ApplyResources(Me.ToolStripSeparator15, "ToolStripSeparator15")
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        '
        '在线更新ToolStripMenuItem
        '
        Me.在线更新ToolStripMenuItem.Name = "在线更新ToolStripMenuItem"
        resources.ApplyResources(Me.在线更新ToolStripMenuItem, "在线更新ToolStripMenuItem")
        '
        '经销商ToolStripMenuItem
        '
        Me.经销商ToolStripMenuItem.Name = "经销商ToolStripMenuItem"
        resources.ApplyResources(Me.经销商ToolStripMenuItem, "经销商ToolStripMenuItem")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.中文ToolStripMenuItem, Me.EspañolToolStripMenuItem, Me.法语FrançaisToolStripMenuItem, Me.退出ToolStripMenuItem})
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        resources.ApplyResources(Me.LanguageToolStripMenuItem, "LanguageToolStripMenuItem")
        '
        '中文ToolStripMenuItem
        '
        Me.中文ToolStripMenuItem.Name = "中文ToolStripMenuItem"
        resources.ApplyResources(Me.中文ToolStripMenuItem, "中文ToolStripMenuItem")
        '
        'EspañolToolStripMenuItem
        '
        Me.EspañolToolStripMenuItem.Name = "EspañolToolStripMenuItem"
        resources.ApplyResources(Me.EspañolToolStripMenuItem, "EspañolToolStripMenuItem")
        '
        '法语FrançaisToolStripMenuItem
        '
        Me.法语FrançaisToolStripMenuItem.Name = "法语FrançaisToolStripMenuItem"
        resources.ApplyResources(Me.法语FrançaisToolStripMenuItem, "法语FrançaisToolStripMenuItem")
        '
        '退出ToolStripMenuItem
        '
        Me.退出ToolStripMenuItem.Name = "退出ToolStripMenuItem"
        resources.ApplyResources(Me.退出ToolStripMenuItem, "退出ToolStripMenuItem")
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackgroundImage = My.Resources.Resources.dialog_center
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel4, Me.ToolStripStatusLabelEmployee, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabelDatetime, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel6, Me.ToolStripStatusLabelBloqNum, Me.ToolStripStatusLabel7})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Visible = My.MySettings.Default.TouchMainShow2
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        resources.ApplyResources(Me.ToolStripStatusLabel4, "ToolStripStatusLabel4")
        '
        'ToolStripStatusLabelEmployee
        '
        Me.ToolStripStatusLabelEmployee.Name = "ToolStripStatusLabelEmployee"
        resources.ApplyResources(Me.ToolStripStatusLabelEmployee, "ToolStripStatusLabelEmployee")
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        resources.ApplyResources(Me.ToolStripStatusLabel5, "ToolStripStatusLabel5")
        '
        'ToolStripStatusLabelDatetime
        '
        Me.ToolStripStatusLabelDatetime.Name = "ToolStripStatusLabelDatetime"
        resources.ApplyResources(Me.ToolStripStatusLabelDatetime, "ToolStripStatusLabelDatetime")
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        resources.ApplyResources(Me.ToolStripStatusLabel2, "ToolStripStatusLabel2")
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        resources.ApplyResources(Me.ToolStripStatusLabel3, "ToolStripStatusLabel3")
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        resources.ApplyResources(Me.ToolStripStatusLabel6, "ToolStripStatusLabel6")
        '
        'ToolStripStatusLabelBloqNum
        '
        Me.ToolStripStatusLabelBloqNum.Name = "ToolStripStatusLabelBloqNum"
        resources.ApplyResources(Me.ToolStripStatusLabelBloqNum, "ToolStripStatusLabelBloqNum")
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        resources.ApplyResources(Me.ToolStripStatusLabel7, "ToolStripStatusLabel7")
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.dialog_center
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "TouchMainShow2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(25, 25)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonCajon, Me.ToolStripButtonProduct, Me.ToolStripSeparator11, Me.ToolStripButtonClient, Me.ToolStripButtonReport, Me.ToolStripButtonFinancial, Me.ToolStripSeparator12, Me.ToolStripButtonConfig, Me.ToolStripSeparator13, Me.ToolStripButtonLogin, Me.ToolStripButtonES, Me.ToolStripButtonCHS, Me.ToolStripButtonExit})
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Visible = My.MySettings.Default.TouchMainShow2
        '
        'ToolStripButtonCajon
        '
        Me.ToolStripButtonCajon.Image = My.Resources.Resources.shopping_cart
        resources.ApplyResources(Me.ToolStripButtonCajon, "ToolStripButtonCajon")
        Me.ToolStripButtonCajon.Name = "ToolStripButtonCajon"
        '
        'ToolStripButtonProduct
        '
        Me.ToolStripButtonProduct.Image = My.Resources.Resources.tab_toc3
        resources.ApplyResources(Me.ToolStripButtonProduct, "ToolStripButtonProduct")
        Me.ToolStripButtonProduct.Name = "ToolStripButtonProduct"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        '
        'ToolStripButtonClient
        '
        Me.ToolStripButtonClient.Image = My.Resources.Resources.customer
        resources.ApplyResources(Me.ToolStripButtonClient, "ToolStripButtonClient")
        Me.ToolStripButtonClient.Name = "ToolStripButtonClient"
        '
        'ToolStripButtonReport
        '
        Me.ToolStripButtonReport.Image = My.Resources.Resources.h_graph
        resources.ApplyResources(Me.ToolStripButtonReport, "ToolStripButtonReport")
        Me.ToolStripButtonReport.Name = "ToolStripButtonReport"
        '
        'ToolStripButtonFinancial
        '
        resources.ApplyResources(Me.ToolStripButtonFinancial, "ToolStripButtonFinancial")
        Me.ToolStripButtonFinancial.Image = My.Resources.Resources.h_graphs
        Me.ToolStripButtonFinancial.Name = "ToolStripButtonFinancial"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        resources.ApplyResources(Me.ToolStripSeparator12, "ToolStripSeparator12")
        '
        'ToolStripButtonConfig
        '
        Me.ToolStripButtonConfig.Image = My.Resources.Resources.h_preferences
        resources.ApplyResources(Me.ToolStripButtonConfig, "ToolStripButtonConfig")
        Me.ToolStripButtonConfig.Name = "ToolStripButtonConfig"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        resources.ApplyResources(Me.ToolStripSeparator13, "ToolStripSeparator13")
        '
        'ToolStripButtonLogin
        '
        Me.ToolStripButtonLogin.Image = My.Resources.Resources.S_Move
        resources.ApplyResources(Me.ToolStripButtonLogin, "ToolStripButtonLogin")
        Me.ToolStripButtonLogin.Name = "ToolStripButtonLogin"
        '
        'ToolStripButtonES
        '
        Me.ToolStripButtonES.Image = My.Resources.Resources.flag_spanish
        resources.ApplyResources(Me.ToolStripButtonES, "ToolStripButtonES")
        Me.ToolStripButtonES.Name = "ToolStripButtonES"
        '
        'ToolStripButtonCHS
        '
        Me.ToolStripButtonCHS.Image = My.Resources.Resources.flag_chinese
        resources.ApplyResources(Me.ToolStripButtonCHS, "ToolStripButtonCHS")
        Me.ToolStripButtonCHS.Name = "ToolStripButtonCHS"
        '
        'ToolStripButtonExit
        '
        Me.ToolStripButtonExit.Image = My.Resources.Resources.Exito
        resources.ApplyResources(Me.ToolStripButtonExit, "ToolStripButtonExit")
        Me.ToolStripButtonExit.Name = "ToolStripButtonExit"
        '
        'ComboBox1
        '
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "TableLayout", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2"), resources.GetString("ComboBox1.Items3")})
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Text = My.MySettings.Default.TableLayout
        '
        'OrderingMainTableAdapter
        '
        Me.OrderingMainTableAdapter.ClearBeforeFill = True
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.res_dataDataSet
        '
        'OrdersBindingSource
        '
        Me.OrdersBindingSource.DataMember = "Orders"
        Me.OrdersBindingSource.DataSource = Me.res_dataDataSet
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'OrderingMain1TableAdapter
        '
        Me.OrderingMain1TableAdapter.ClearBeforeFill = True
        '
        'FormTouchMain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "FormTouchMain"
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderingMainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderingMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderingMain1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
