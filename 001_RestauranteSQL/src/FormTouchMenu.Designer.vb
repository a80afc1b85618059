<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTouchMenu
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormTouchMenu))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PanelSerch = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.ListViewTable = New System.Windows.Forms.ListView
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView
        Me.Discount_p = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnitsInStock_p = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductName2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CategoryIDD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckBoxSerchAll = New System.Windows.Forms.CheckBox
        Me.ButtonCloseMenu = New System.Windows.Forms.Button
        Me.CategoriesDataGridView = New System.Windows.Forms.DataGridView
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxSerch = New System.Windows.Forms.TextBox
        Me.OrdersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.OrdersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.TabControl_Categories = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox2.SuspendLayout()
        Me.PanelSerch.SuspendLayout()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OrdersBindingNavigator.SuspendLayout()
        Me.TabControl_Categories.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.PanelSerch)
        Me.GroupBox2.Location = New System.Drawing.Point(-8, -6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(889, 259)
        Me.GroupBox2.TabIndex = 135
        Me.GroupBox2.TabStop = False
        '
        'PanelSerch
        '
        Me.PanelSerch.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelSerch.BackColor = System.Drawing.Color.CornflowerBlue
        Me.PanelSerch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSerch.Controls.Add(Me.Button2)
        Me.PanelSerch.Controls.Add(Me.Button1)
        Me.PanelSerch.Controls.Add(Me.HScrollBar1)
        Me.PanelSerch.Controls.Add(Me.ProductsDataGridView)
        Me.PanelSerch.Controls.Add(Me.CheckBoxSerchAll)
        Me.PanelSerch.Controls.Add(Me.ButtonCloseMenu)
        Me.PanelSerch.Controls.Add(Me.CategoriesDataGridView)
        Me.PanelSerch.Controls.Add(Me.Label2)
        Me.PanelSerch.Controls.Add(Me.TextBoxSerch)
        Me.PanelSerch.Controls.Add(Me.OrdersBindingNavigator)
        Me.PanelSerch.Controls.Add(Me.ListViewTable)
        Me.PanelSerch.Location = New System.Drawing.Point(6, 12)
        Me.PanelSerch.Name = "PanelSerch"
        Me.PanelSerch.Size = New System.Drawing.Size(877, 241)
        Me.PanelSerch.TabIndex = 128
        Me.PanelSerch.Visible = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(827, 205)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(45, 35)
        Me.Button2.TabIndex = 137
        Me.Button2.Text = ">"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(782, 205)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(45, 35)
        Me.Button1.TabIndex = 136
        Me.Button1.Text = "<"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HScrollBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1.LargeChange = 30
        Me.HScrollBar1.Location = New System.Drawing.Point(5, 214)
        Me.HScrollBar1.Maximum = 50
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(779, 26)
        Me.HScrollBar1.SmallChange = 20
        Me.HScrollBar1.TabIndex = 110
        Me.HScrollBar1.Visible = False
        '
        'ListViewTable
        '
        Me.ListViewTable.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListViewTable.Alignment = System.Windows.Forms.ListViewAlignment.SnapToGrid
        Me.ListViewTable.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListViewTable.BackColor = System.Drawing.Color.White
        Me.ListViewTable.BackgroundImageTiled = True
        Me.ListViewTable.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListViewTable.CausesValidation = False
        Me.ListViewTable.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListViewTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.ListViewTable.ForeColor = System.Drawing.Color.Black
        Me.ListViewTable.FullRowSelect = True
        Me.ListViewTable.GridLines = True
        Me.ListViewTable.HideSelection = False
        Me.ListViewTable.Location = New System.Drawing.Point(4, 4)
        Me.ListViewTable.MultiSelect = False
        Me.ListViewTable.Name = "ListViewTable"
        Me.ListViewTable.ShowGroups = False
        Me.ListViewTable.ShowItemToolTips = True
        Me.ListViewTable.Size = New System.Drawing.Size(867, 232)
        Me.ListViewTable.TabIndex = 106
        Me.ListViewTable.TabStop = False
        Me.ListViewTable.UseCompatibleStateImageBehavior = False
        Me.ListViewTable.View = System.Windows.Forms.View.List
        '
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.AllowUserToAddRows = False
        Me.ProductsDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Lavender
        Me.ProductsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.ProductsDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProductsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Discount_p, Me.UnitsInStock_p, Me.ProductName2, Me.CategoryIDD})
        Me.ProductsDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.ProductsDataGridView.Location = New System.Drawing.Point(451, 51)
        Me.ProductsDataGridView.MultiSelect = False
        Me.ProductsDataGridView.Name = "ProductsDataGridView"
        Me.ProductsDataGridView.ReadOnly = True
        Me.ProductsDataGridView.RowHeadersVisible = False
        Me.ProductsDataGridView.RowTemplate.Height = 23
        Me.ProductsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProductsDataGridView.Size = New System.Drawing.Size(376, 63)
        Me.ProductsDataGridView.TabIndex = 99
        '
        'Discount_p
        '
        Me.Discount_p.DataPropertyName = "Discount"
        Me.Discount_p.HeaderText = "Discount"
        Me.Discount_p.Name = "Discount_p"
        Me.Discount_p.ReadOnly = True
        Me.Discount_p.Visible = False
        '
        'UnitsInStock_p
        '
        Me.UnitsInStock_p.DataPropertyName = "UnitsInStock"
        Me.UnitsInStock_p.HeaderText = "UnitsInStock"
        Me.UnitsInStock_p.Name = "UnitsInStock_p"
        Me.UnitsInStock_p.ReadOnly = True
        Me.UnitsInStock_p.Visible = False
        '
        'ProductName2
        '
        Me.ProductName2.DataPropertyName = "ProductName2"
        Me.ProductName2.HeaderText = "中文菜名"
        Me.ProductName2.Name = "ProductName2"
        Me.ProductName2.ReadOnly = True
        Me.ProductName2.Visible = False
        '
        'CategoryIDD
        '
        Me.CategoryIDD.DataPropertyName = "CategoryID"
        Me.CategoryIDD.HeaderText = "CategoryIDD"
        Me.CategoryIDD.Name = "CategoryIDD"
        Me.CategoryIDD.ReadOnly = True
        Me.CategoryIDD.Visible = False
        '
        'CheckBoxSerchAll
        '
        Me.CheckBoxSerchAll.AutoSize = True
        Me.CheckBoxSerchAll.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CheckBoxSerchAll.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.CheckBoxSerchAll.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxSerchAll.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxSerchAll.Location = New System.Drawing.Point(377, 52)
        Me.CheckBoxSerchAll.Name = "CheckBoxSerchAll"
        Me.CheckBoxSerchAll.Size = New System.Drawing.Size(54, 18)
        Me.CheckBoxSerchAll.TabIndex = 107
        Me.CheckBoxSerchAll.Text = "全部"
        Me.CheckBoxSerchAll.UseVisualStyleBackColor = False
        '
        'ButtonCloseMenu
        '
        Me.ButtonCloseMenu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonCloseMenu.BackColor = System.Drawing.Color.White
        Me.ButtonCloseMenu.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCloseMenu.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonCloseMenu.Location = New System.Drawing.Point(887, 9)
        Me.ButtonCloseMenu.Name = "ButtonCloseMenu"
        Me.ButtonCloseMenu.Size = New System.Drawing.Size(19, 21)
        Me.ButtonCloseMenu.TabIndex = 104
        Me.ButtonCloseMenu.Text = "X"
        Me.ButtonCloseMenu.UseVisualStyleBackColor = False
        '
        'CategoriesDataGridView
        '
        Me.CategoriesDataGridView.AllowUserToAddRows = False
        Me.CategoriesDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.NavajoWhite
        Me.CategoriesDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.CategoriesDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CategoriesDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CategoriesDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CategoriesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.CategoriesDataGridView.ColumnHeadersHeight = 30
        Me.CategoriesDataGridView.Location = New System.Drawing.Point(284, 51)
        Me.CategoriesDataGridView.Name = "CategoriesDataGridView"
        Me.CategoriesDataGridView.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CategoriesDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.CategoriesDataGridView.RowHeadersVisible = False
        Me.CategoriesDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.Font = New System.Drawing.Font("黑体", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CategoriesDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.CategoriesDataGridView.RowTemplate.Height = 32
        Me.CategoriesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CategoriesDataGridView.Size = New System.Drawing.Size(161, 21)
        Me.CategoriesDataGridView.TabIndex = 103
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(117, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 14)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "查询 RePág"
        '
        'TextBoxSerch
        '
        Me.TextBoxSerch.Location = New System.Drawing.Point(194, 51)
        Me.TextBoxSerch.Name = "TextBoxSerch"
        Me.TextBoxSerch.Size = New System.Drawing.Size(85, 21)
        Me.TextBoxSerch.TabIndex = 101
        '
        'OrdersBindingNavigator
        '
        Me.OrdersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.OrdersBindingNavigator.BackColor = System.Drawing.Color.Transparent
        Me.OrdersBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.OrdersBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.OrdersBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.OrdersBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.OrdersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.OrdersBindingNavigatorSaveItem, Me.ToolStripButton1})
        Me.OrdersBindingNavigator.Location = New System.Drawing.Point(17, 25)
        Me.OrdersBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.OrdersBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.OrdersBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.OrdersBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.OrdersBindingNavigator.Name = "OrdersBindingNavigator"
        Me.OrdersBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.OrdersBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.OrdersBindingNavigator.Size = New System.Drawing.Size(289, 25)
        Me.OrdersBindingNavigator.TabIndex = 108
        Me.OrdersBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "新添"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(32, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "删除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'OrdersBindingNavigatorSaveItem
        '
        Me.OrdersBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OrdersBindingNavigatorSaveItem.Image = CType(resources.GetObject("OrdersBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.OrdersBindingNavigatorSaveItem.Name = "OrdersBindingNavigatorSaveItem"
        Me.OrdersBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.OrdersBindingNavigatorSaveItem.Text = "保存数据"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'TabControl_Categories
        '
        Me.TabControl_Categories.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_Categories.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl_Categories.Controls.Add(Me.TabPage1)
        Me.TabControl_Categories.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabControl_Categories.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold)
        Me.TabControl_Categories.HotTrack = True
        Me.TabControl_Categories.Location = New System.Drawing.Point(0, 250)
        Me.TabControl_Categories.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl_Categories.Multiline = True
        Me.TabControl_Categories.Name = "TabControl_Categories"
        Me.TabControl_Categories.SelectedIndex = 0
        Me.TabControl_Categories.Size = New System.Drawing.Size(873, 85)
        Me.TabControl_Categories.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl_Categories.TabIndex = 161
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(865, 54)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "全部"
        '
        'FormTouchMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(873, 337)
        Me.Controls.Add(Me.TabControl_Categories)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormTouchMenu"
        Me.Text = "FormTouchMenu"
        Me.GroupBox2.ResumeLayout(False)
        Me.PanelSerch.ResumeLayout(False)
        Me.PanelSerch.PerformLayout()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OrdersBindingNavigator.ResumeLayout(False)
        Me.OrdersBindingNavigator.PerformLayout()
        Me.TabControl_Categories.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PanelSerch As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents ListViewTable As System.Windows.Forms.ListView
    Friend WithEvents ProductsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Discount_p As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitsInStock_p As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductName2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryIDD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBoxSerchAll As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonCloseMenu As System.Windows.Forms.Button
    Friend WithEvents CategoriesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSerch As System.Windows.Forms.TextBox
    Friend WithEvents OrdersBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OrdersBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControl_Categories As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
End Class
