<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLoginConfig
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormLoginConfig))
        Me.ConfigBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.res_dataDataSet = New RestauranteSQL.res_dataDataSet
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
        Me.ConfigBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ConfigDataGridView = New System.Windows.Forms.DataGridView
        Me.StringBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.ConfigTableAdapter
        Me.StringTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.StringTableAdapter
        Me.ComboBoxAutologin = New System.Windows.Forms.ComboBox
        Me.ButtonAutologin = New System.Windows.Forms.Button
        Me.MaskedTextBoxPW = New System.Windows.Forms.MaskedTextBox
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonESC = New System.Windows.Forms.Button
        Me.ButtonAdd = New System.Windows.Forms.Button
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox55 = New System.Windows.Forms.CheckBox
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserPW = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EditProduct = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.EditCustomer = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.OrderList = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Config = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ReportDay = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ReportMonth = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ReportHide = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DelDBDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.LanguageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        CType(Me.ConfigBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConfigBindingNavigator.SuspendLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StringBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConfigBindingNavigator
        '
        Me.ConfigBindingNavigator.AddNewItem = Nothing
        Me.ConfigBindingNavigator.BindingSource = Me.ConfigBindingSource
        Me.ConfigBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ConfigBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ConfigBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ConfigBindingNavigatorSaveItem})
        Me.ConfigBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ConfigBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ConfigBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ConfigBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ConfigBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ConfigBindingNavigator.Name = "ConfigBindingNavigator"
        Me.ConfigBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ConfigBindingNavigator.Size = New System.Drawing.Size(846, 25)
        Me.ConfigBindingNavigator.TabIndex = 0
        Me.ConfigBindingNavigator.Text = "BindingNavigator1"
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
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config"
        Me.ConfigBindingSource.DataSource = Me.res_dataDataSet
        '
        'res_dataDataSet
        '
        Me.res_dataDataSet.DataSetName = "res_dataDataSet"
        Me.res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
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
        'ConfigBindingNavigatorSaveItem
        '
        Me.ConfigBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ConfigBindingNavigatorSaveItem.Image = CType(resources.GetObject("ConfigBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ConfigBindingNavigatorSaveItem.Name = "ConfigBindingNavigatorSaveItem"
        Me.ConfigBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ConfigBindingNavigatorSaveItem.Text = "保存数据"
        '
        'ConfigDataGridView
        '
        Me.ConfigDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConfigDataGridView.AllowUserToAddRows = False
        Me.ConfigDataGridView.AutoGenerateColumns = False
        Me.ConfigDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.ConfigDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.UserID, Me.UserPW, Me.EditProduct, Me.EditCustomer, Me.OrderList, Me.Config, Me.ReportDay, Me.ReportMonth, Me.ReportHide, Me.DelDBDataGridViewCheckBoxColumn, Me.LanguageDataGridViewTextBoxColumn})
        Me.ConfigDataGridView.DataSource = Me.ConfigBindingSource
        Me.ConfigDataGridView.Location = New System.Drawing.Point(16, 74)
        Me.ConfigDataGridView.Name = "ConfigDataGridView"
        Me.ConfigDataGridView.RowHeadersWidth = 20
        Me.ConfigDataGridView.RowTemplate.Height = 23
        Me.ConfigDataGridView.Size = New System.Drawing.Size(818, 395)
        Me.ConfigDataGridView.TabIndex = 1
        '
        'StringBindingSource
        '
        Me.StringBindingSource.DataMember = "String"
        Me.StringBindingSource.DataSource = Me.res_dataDataSet
        '
        'ConfigTableAdapter
        '
        Me.ConfigTableAdapter.ClearBeforeFill = True
        '
        'StringTableAdapter
        '
        Me.StringTableAdapter.ClearBeforeFill = True
        '
        'ComboBoxAutologin
        '
        Me.ComboBoxAutologin.DataSource = Me.ConfigBindingSource
        Me.ComboBoxAutologin.DisplayMember = "UserID"
        Me.ComboBoxAutologin.FormattingEnabled = True
        Me.ComboBoxAutologin.Location = New System.Drawing.Point(24, 44)
        Me.ComboBoxAutologin.Name = "ComboBoxAutologin"
        Me.ComboBoxAutologin.Size = New System.Drawing.Size(152, 20)
        Me.ComboBoxAutologin.TabIndex = 2
        '
        'ButtonAutologin
        '
        Me.ButtonAutologin.Location = New System.Drawing.Point(184, 44)
        Me.ButtonAutologin.Name = "ButtonAutologin"
        Me.ButtonAutologin.Size = New System.Drawing.Size(75, 21)
        Me.ButtonAutologin.TabIndex = 3
        Me.ButtonAutologin.Text = "自动登录"
        Me.ButtonAutologin.UseVisualStyleBackColor = True
        '
        'MaskedTextBoxPW
        '
        Me.MaskedTextBoxPW.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "UserPW", True))
        Me.MaskedTextBoxPW.Location = New System.Drawing.Point(48, 44)
        Me.MaskedTextBoxPW.Name = "MaskedTextBoxPW"
        Me.MaskedTextBoxPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.MaskedTextBoxPW.PromptChar = Global.Microsoft.VisualBasic.ChrW(63)
        Me.MaskedTextBoxPW.Size = New System.Drawing.Size(104, 21)
        Me.MaskedTextBoxPW.TabIndex = 4
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(272, 44)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(96, 21)
        Me.ButtonOK.TabIndex = 5
        Me.ButtonOK.Text = "改密码"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonESC
        '
        Me.ButtonESC.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonESC.Location = New System.Drawing.Point(592, 44)
        Me.ButtonESC.Name = "ButtonESC"
        Me.ButtonESC.Size = New System.Drawing.Size(96, 21)
        Me.ButtonESC.TabIndex = 6
        Me.ButtonESC.Text = "退出[ESC]"
        Me.ButtonESC.UseVisualStyleBackColor = True
        '
        'ButtonAdd
        '
        Me.ButtonAdd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonAdd.Location = New System.Drawing.Point(480, 44)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(96, 21)
        Me.ButtonAdd.TabIndex = 7
        Me.ButtonAdd.Text = "添加"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonSave.Location = New System.Drawing.Point(376, 44)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(96, 21)
        Me.ButtonSave.TabIndex = 8
        Me.ButtonSave.Text = "保存更改"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown16.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "OrderDtoAndDelLockTimeOut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown16.Location = New System.Drawing.Point(166, 473)
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(44, 21)
        Me.NumericUpDown16.TabIndex = 78
        Me.NumericUpDown16.Value = My.MySettings.Default.OrderDtoAndDelLockTimeOut
        '
        'CheckBox55
        '
        Me.CheckBox55.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Checked = My.MySettings.Default.OrderDtoAndDelLock
        Me.CheckBox55.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderDtoAndDelLock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox55.Location = New System.Drawing.Point(16, 475)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(150, 16)
        Me.CheckBox55.TabIndex = 77
        Me.CheckBox55.Text = "打折/销菜锁定    超时"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'ID
        '
        Me.ID.DataPropertyName = "EmployeeID"
        Me.ID.Frozen = True
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Width = 42
        '
        'UserID
        '
        Me.UserID.DataPropertyName = "UserID"
        Me.UserID.Frozen = True
        Me.UserID.HeaderText = "用户名"
        Me.UserID.Name = "UserID"
        Me.UserID.Width = 66
        '
        'UserPW
        '
        Me.UserPW.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.UserPW.DataPropertyName = "UserPW"
        Me.UserPW.Frozen = True
        Me.UserPW.HeaderText = "密码"
        Me.UserPW.MinimumWidth = 40
        Me.UserPW.Name = "UserPW"
        Me.UserPW.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UserPW.Visible = False
        Me.UserPW.Width = 40
        '
        'EditProduct
        '
        Me.EditProduct.DataPropertyName = "EditProduct"
        Me.EditProduct.Frozen = True
        Me.EditProduct.HeaderText = "编辑菜单"
        Me.EditProduct.Name = "EditProduct"
        Me.EditProduct.Width = 59
        '
        'EditCustomer
        '
        Me.EditCustomer.DataPropertyName = "EditCustomer"
        Me.EditCustomer.Frozen = True
        Me.EditCustomer.HeaderText = "编辑客户"
        Me.EditCustomer.Name = "EditCustomer"
        Me.EditCustomer.Width = 59
        '
        'OrderList
        '
        Me.OrderList.DataPropertyName = "OrderList"
        Me.OrderList.Frozen = True
        Me.OrderList.HeaderText = "察看记录"
        Me.OrderList.Name = "OrderList"
        Me.OrderList.Width = 59
        '
        'Config
        '
        Me.Config.DataPropertyName = "Config"
        Me.Config.Frozen = True
        Me.Config.HeaderText = "配置选项"
        Me.Config.Name = "Config"
        Me.Config.Width = 59
        '
        'ReportDay
        '
        Me.ReportDay.DataPropertyName = "ReportDay"
        Me.ReportDay.Frozen = True
        Me.ReportDay.HeaderText = "日报表"
        Me.ReportDay.Name = "ReportDay"
        Me.ReportDay.Width = 47
        '
        'ReportMonth
        '
        Me.ReportMonth.DataPropertyName = "ReportMonth"
        Me.ReportMonth.Frozen = True
        Me.ReportMonth.HeaderText = "月报表"
        Me.ReportMonth.Name = "ReportMonth"
        Me.ReportMonth.Width = 47
        '
        'ReportHide
        '
        Me.ReportHide.DataPropertyName = "ReportHide"
        Me.ReportHide.FillWeight = 150.0!
        Me.ReportHide.Frozen = True
        Me.ReportHide.HeaderText = "内部报表/打折"
        Me.ReportHide.Name = "ReportHide"
        Me.ReportHide.Width = 89
        '
        'DelDBDataGridViewCheckBoxColumn
        '
        Me.DelDBDataGridViewCheckBoxColumn.DataPropertyName = "DelDB"
        Me.DelDBDataGridViewCheckBoxColumn.Frozen = True
        Me.DelDBDataGridViewCheckBoxColumn.HeaderText = "删除记录/客户预付款"
        Me.DelDBDataGridViewCheckBoxColumn.Name = "DelDBDataGridViewCheckBoxColumn"
        Me.DelDBDataGridViewCheckBoxColumn.Width = 125
        '
        'LanguageDataGridViewTextBoxColumn
        '
        Me.LanguageDataGridViewTextBoxColumn.DataPropertyName = "Language"
        Me.LanguageDataGridViewTextBoxColumn.FillWeight = 110.0!
        Me.LanguageDataGridViewTextBoxColumn.Frozen = True
        Me.LanguageDataGridViewTextBoxColumn.HeaderText = "语言          "
        Me.LanguageDataGridViewTextBoxColumn.Items.AddRange(New Object() {"西班牙语(Español)", "法语(Français" & Global.Microsoft.VisualBasic.ChrW(8206) & ")", "简体中文(Simple Chinese)", "波兰语", "加泰罗尼亚语(Català)", "德语(Deutsch)", "意大利语(Italiana)", "英文(English)", "葡萄牙语(Português)"})
        Me.LanguageDataGridViewTextBoxColumn.Name = "LanguageDataGridViewTextBoxColumn"
        Me.LanguageDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LanguageDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.LanguageDataGridViewTextBoxColumn.Width = 114
        '
        'FormLoginConfig
        '
        Me.AcceptButton = Me.ButtonSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonESC
        Me.ClientSize = New System.Drawing.Size(846, 492)
        Me.Controls.Add(Me.NumericUpDown16)
        Me.Controls.Add(Me.CheckBox55)
        Me.Controls.Add(Me.ComboBoxAutologin)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonAdd)
        Me.Controls.Add(Me.ButtonESC)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.MaskedTextBoxPW)
        Me.Controls.Add(Me.ButtonAutologin)
        Me.Controls.Add(Me.ConfigDataGridView)
        Me.Controls.Add(Me.ConfigBindingNavigator)
        Me.Name = "FormLoginConfig"
        Me.Text = "身份管理"
        CType(Me.ConfigBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConfigBindingNavigator.ResumeLayout(False)
        Me.ConfigBindingNavigator.PerformLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StringBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents res_dataDataSet As RestauranteSQL.res_dataDataSet
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.ConfigTableAdapter
    Friend WithEvents ConfigBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ConfigBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ConfigDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents StringBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StringTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.StringTableAdapter
    Friend WithEvents ComboBoxAutologin As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonAutologin As System.Windows.Forms.Button
    Friend WithEvents MaskedTextBoxPW As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonESC As System.Windows.Forms.Button
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserPW As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EditProduct As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents EditCustomer As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents OrderList As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Config As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ReportDay As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ReportMonth As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ReportHide As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DelDBDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents LanguageDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
End Class
