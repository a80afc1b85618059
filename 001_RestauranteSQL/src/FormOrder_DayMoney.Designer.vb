<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrder_DayMoney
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOrder_DayMoney))
        Me.Res_dataDataSet = New RestauranteSQL.res_dataDataSet
        Me.Order_DayMoneyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Order_DayMoneyTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Order_DayMoneyTableAdapter
        Me.Order_DayMoneyBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Order_DayMoneyBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.Order_DayMoneyDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_DayMoneyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_DayMoneyBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Order_DayMoneyBindingNavigator.SuspendLayout()
        CType(Me.Order_DayMoneyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Res_dataDataSet
        '
        Me.Res_dataDataSet.DataSetName = "res_dataDataSet"
        Me.Res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Order_DayMoneyBindingSource
        '
        Me.Order_DayMoneyBindingSource.DataMember = "Order_DayMoney"
        Me.Order_DayMoneyBindingSource.DataSource = Me.Res_dataDataSet
        '
        'Order_DayMoneyTableAdapter
        '
        Me.Order_DayMoneyTableAdapter.ClearBeforeFill = True
        '
        'Order_DayMoneyBindingNavigator
        '
        Me.Order_DayMoneyBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Order_DayMoneyBindingNavigator.BindingSource = Me.Order_DayMoneyBindingSource
        Me.Order_DayMoneyBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Order_DayMoneyBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Order_DayMoneyBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Order_DayMoneyBindingNavigatorSaveItem})
        Me.Order_DayMoneyBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Order_DayMoneyBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Order_DayMoneyBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Order_DayMoneyBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Order_DayMoneyBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Order_DayMoneyBindingNavigator.Name = "Order_DayMoneyBindingNavigator"
        Me.Order_DayMoneyBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Order_DayMoneyBindingNavigator.Size = New System.Drawing.Size(347, 25)
        Me.Order_DayMoneyBindingNavigator.TabIndex = 0
        Me.Order_DayMoneyBindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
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
        'Order_DayMoneyBindingNavigatorSaveItem
        '
        Me.Order_DayMoneyBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Order_DayMoneyBindingNavigatorSaveItem.Enabled = False
        Me.Order_DayMoneyBindingNavigatorSaveItem.Image = CType(resources.GetObject("Order_DayMoneyBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Order_DayMoneyBindingNavigatorSaveItem.Name = "Order_DayMoneyBindingNavigatorSaveItem"
        Me.Order_DayMoneyBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Order_DayMoneyBindingNavigatorSaveItem.Text = "保存数据"
        '
        'Order_DayMoneyDataGridView
        '
        Me.Order_DayMoneyDataGridView.AllowUserToAddRows = False
        Me.Order_DayMoneyDataGridView.AllowUserToDeleteRows = False
        Me.Order_DayMoneyDataGridView.AllowUserToOrderColumns = True
        Me.Order_DayMoneyDataGridView.AutoGenerateColumns = False
        Me.Order_DayMoneyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.Order_DayMoneyDataGridView.DataSource = Me.Order_DayMoneyBindingSource
        Me.Order_DayMoneyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Order_DayMoneyDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.Order_DayMoneyDataGridView.Name = "Order_DayMoneyDataGridView"
        Me.Order_DayMoneyDataGridView.ReadOnly = True
        Me.Order_DayMoneyDataGridView.RowTemplate.Height = 23
        Me.Order_DayMoneyDataGridView.Size = New System.Drawing.Size(347, 216)
        Me.Order_DayMoneyDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "OrderDate"
        Me.DataGridViewTextBoxColumn1.HeaderText = "OrderDate"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SubTotal"
        Me.DataGridViewTextBoxColumn3.HeaderText = "SubTotal"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'FormOrder_DayMoney
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(347, 241)
        Me.Controls.Add(Me.Order_DayMoneyDataGridView)
        Me.Controls.Add(Me.Order_DayMoneyBindingNavigator)
        Me.Name = "FormOrder_DayMoney"
        Me.Text = "FormOrder_DayMoney"
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_DayMoneyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_DayMoneyBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Order_DayMoneyBindingNavigator.ResumeLayout(False)
        Me.Order_DayMoneyBindingNavigator.PerformLayout()
        CType(Me.Order_DayMoneyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Res_dataDataSet As RestauranteSQL.res_dataDataSet
    Friend WithEvents Order_DayMoneyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Order_DayMoneyTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.Order_DayMoneyTableAdapter
    Friend WithEvents Order_DayMoneyBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Order_DayMoneyBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Order_DayMoneyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
