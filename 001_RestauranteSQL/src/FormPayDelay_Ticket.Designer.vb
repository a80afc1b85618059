<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPayDelay_Ticket
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Orders_pay_delay_DetailsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Orders_pay_delay_DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Orders_pay_delayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Orders_pay_delay_sumaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Res_dataDataSet = New RestauranteSQL.res_dataDataSet()
        Me.Orders_pay_delayTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Orders_pay_delayTableAdapter()
        Me.Orders_pay_delay_sumaTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Orders_pay_delay_sumaTableAdapter()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Orders_pay_delayDataGridView = New System.Windows.Forms.DataGridView()
        Me.Orders_pay_delay_DetailsTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Orders_pay_delay_DetailsTableAdapter()
        CType(Me.Orders_pay_delay_DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orders_pay_delay_DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orders_pay_delayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orders_pay_delay_sumaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orders_pay_delayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "OrderID"
        Me.DataGridViewTextBoxColumn20.HeaderText = "OrderID"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "UserCode"
        Me.DataGridViewTextBoxColumn21.HeaderText = "菜号"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'Orders_pay_delay_DetailsDataGridView
        '
        Me.Orders_pay_delay_DetailsDataGridView.AllowUserToAddRows = False
        Me.Orders_pay_delay_DetailsDataGridView.AllowUserToDeleteRows = False
        Me.Orders_pay_delay_DetailsDataGridView.AutoGenerateColumns = False
        Me.Orders_pay_delay_DetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Orders_pay_delay_DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26})
        Me.Orders_pay_delay_DetailsDataGridView.DataSource = Me.Orders_pay_delay_DetailsBindingSource
        Me.Orders_pay_delay_DetailsDataGridView.Location = New System.Drawing.Point(12, 106)
        Me.Orders_pay_delay_DetailsDataGridView.Name = "Orders_pay_delay_DetailsDataGridView"
        Me.Orders_pay_delay_DetailsDataGridView.ReadOnly = True
        Me.Orders_pay_delay_DetailsDataGridView.RowTemplate.Height = 23
        Me.Orders_pay_delay_DetailsDataGridView.Size = New System.Drawing.Size(605, 271)
        Me.Orders_pay_delay_DetailsDataGridView.TabIndex = 4
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ProductName"
        Me.DataGridViewTextBoxColumn22.HeaderText = "菜名"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle3.Format = "N2"
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn23.HeaderText = "单价"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Quantity"
        Me.DataGridViewTextBoxColumn24.HeaderText = "数量"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Discount"
        Me.DataGridViewTextBoxColumn25.HeaderText = "折扣"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Tax"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Tax"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'Orders_pay_delay_DetailsBindingSource
        '
        Me.Orders_pay_delay_DetailsBindingSource.DataMember = "Orders_pay_delay_Orders_pay_delay_Details"
        Me.Orders_pay_delay_DetailsBindingSource.DataSource = Me.Orders_pay_delayBindingSource
        '
        'Orders_pay_delayBindingSource
        '
        Me.Orders_pay_delayBindingSource.DataMember = "Orders_pay_delay_suma_Orders_pay_delay"
        Me.Orders_pay_delayBindingSource.DataSource = Me.Orders_pay_delay_sumaBindingSource
        '
        'Orders_pay_delay_sumaBindingSource
        '
        Me.Orders_pay_delay_sumaBindingSource.DataMember = "Orders_pay_delay_suma"
        Me.Orders_pay_delay_sumaBindingSource.DataSource = Me.Res_dataDataSet
        '
        'Res_dataDataSet
        '
        Me.Res_dataDataSet.DataSetName = "res_dataDataSet"
        Me.Res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Orders_pay_delayTableAdapter
        '
        Me.Orders_pay_delayTableAdapter.ClearBeforeFill = True
        '
        'Orders_pay_delay_sumaTableAdapter
        '
        Me.Orders_pay_delay_sumaTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Body"
        Me.DataGridViewTextBoxColumn19.HeaderText = "人数"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "SubTotal"
        DataGridViewCellStyle4.Format = "N2"
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn14.HeaderText = "合计"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "OrderDate"
        Me.DataGridViewTextBoxColumn8.HeaderText = "日期"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CustomerID"
        Me.DataGridViewTextBoxColumn7.HeaderText = "电话"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "OrderID"
        Me.DataGridViewTextBoxColumn6.HeaderText = "单据编号"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'Orders_pay_delayDataGridView
        '
        Me.Orders_pay_delayDataGridView.AllowUserToAddRows = False
        Me.Orders_pay_delayDataGridView.AllowUserToDeleteRows = False
        Me.Orders_pay_delayDataGridView.AutoGenerateColumns = False
        Me.Orders_pay_delayDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Orders_pay_delayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn19})
        Me.Orders_pay_delayDataGridView.DataSource = Me.Orders_pay_delayBindingSource
        Me.Orders_pay_delayDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.Orders_pay_delayDataGridView.Name = "Orders_pay_delayDataGridView"
        Me.Orders_pay_delayDataGridView.ReadOnly = True
        Me.Orders_pay_delayDataGridView.RowTemplate.Height = 23
        Me.Orders_pay_delayDataGridView.Size = New System.Drawing.Size(605, 78)
        Me.Orders_pay_delayDataGridView.TabIndex = 6
        '
        'Orders_pay_delay_DetailsTableAdapter
        '
        Me.Orders_pay_delay_DetailsTableAdapter.ClearBeforeFill = True
        '
        'FormPayDelay_Ticket
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 393)
        Me.Controls.Add(Me.Orders_pay_delay_DetailsDataGridView)
        Me.Controls.Add(Me.Orders_pay_delayDataGridView)
        Me.Name = "FormPayDelay_Ticket"
        Me.Text = "FormPayDelay_Ticket"
        CType(Me.Orders_pay_delay_DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orders_pay_delay_DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orders_pay_delayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orders_pay_delay_sumaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orders_pay_delayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Orders_pay_delay_DetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Orders_pay_delay_DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Orders_pay_delayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Orders_pay_delay_sumaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Res_dataDataSet As RestauranteSQL.res_dataDataSet
    Friend WithEvents Orders_pay_delayTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.Orders_pay_delayTableAdapter
    Friend WithEvents Orders_pay_delay_sumaTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.Orders_pay_delay_sumaTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Orders_pay_delayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Orders_pay_delay_DetailsTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.Orders_pay_delay_DetailsTableAdapter
End Class
