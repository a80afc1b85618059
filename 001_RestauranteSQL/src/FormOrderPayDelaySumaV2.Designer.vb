<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrderPayDelaySumaV2
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonClient = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonFinancial = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonExit = New System.Windows.Forms.ToolStripButton()
        Me.Orders_pay_delay_sumaDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CIDD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumnTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Orders_pay_delay_sumaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Res_dataDataSet = New RestauranteSQL.res_dataDataSet()
        Me.Orders_pay_delayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Orders_pay_delayDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Orders_pay_delay_DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Orders_pay_delay_DetailsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Orders_pay_delay_sumaTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Orders_pay_delay_sumaTableAdapter()
        Me.Orders_pay_delayTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Orders_pay_delayTableAdapter()
        Me.Orders_pay_delay_DetailsTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Orders_pay_delay_DetailsTableAdapter()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.Orders_pay_delay_sumaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orders_pay_delay_sumaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orders_pay_delayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orders_pay_delayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orders_pay_delay_DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orders_pay_delay_DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 10.5!)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(25, 25)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonClient, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripSeparator1, Me.ToolStripButtonFinancial, Me.ToolStripSeparator2, Me.ToolStripButtonExit})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1164, 49)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonClient
        '
        Me.ToolStripButtonClient.Image = CType(My.Resources.Resources.customer, System.Drawing.Image)
        Me.ToolStripButtonClient.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonClient.Name = "ToolStripButtonClient"
        Me.ToolStripButtonClient.Size = New System.Drawing.Size(68, 46)
        Me.ToolStripButtonClient.Text = "选择客户"
        Me.ToolStripButtonClient.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 49)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(My.Resources.Resources.money, System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(40, 46)
        Me.ToolStripButton1.Text = "付款"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 49)
        '
        'ToolStripButtonFinancial
        '
        Me.ToolStripButtonFinancial.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToolStripButtonFinancial.Image = CType(My.Resources.Resources.h_graph, System.Drawing.Image)
        Me.ToolStripButtonFinancial.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFinancial.Name = "ToolStripButtonFinancial"
        Me.ToolStripButtonFinancial.Size = New System.Drawing.Size(65, 46)
        Me.ToolStripButtonFinancial.Text = "日期[F10]"
        Me.ToolStripButtonFinancial.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 49)
        '
        'ToolStripButtonExit
        '
        Me.ToolStripButtonExit.Image = CType(My.Resources.Resources.Exito, System.Drawing.Image)
        Me.ToolStripButtonExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonExit.Name = "ToolStripButtonExit"
        Me.ToolStripButtonExit.Size = New System.Drawing.Size(65, 46)
        Me.ToolStripButtonExit.Text = "退出[F2]"
        Me.ToolStripButtonExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Orders_pay_delay_sumaDataGridView
        '
        Me.Orders_pay_delay_sumaDataGridView.AllowUserToAddRows = False
        Me.Orders_pay_delay_sumaDataGridView.AllowUserToDeleteRows = False
        Me.Orders_pay_delay_sumaDataGridView.AutoGenerateColumns = False
        Me.Orders_pay_delay_sumaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Orders_pay_delay_sumaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.PhoneD, Me.CIDD, Me.DataGridViewTextBoxColumnTotal, Me.DataGridViewTextBoxColumn5})
        Me.Orders_pay_delay_sumaDataGridView.DataSource = Me.Orders_pay_delay_sumaBindingSource
        Me.Orders_pay_delay_sumaDataGridView.Location = New System.Drawing.Point(12, 66)
        Me.Orders_pay_delay_sumaDataGridView.Name = "Orders_pay_delay_sumaDataGridView"
        Me.Orders_pay_delay_sumaDataGridView.ReadOnly = True
        Me.Orders_pay_delay_sumaDataGridView.RowTemplate.Height = 23
        Me.Orders_pay_delay_sumaDataGridView.Size = New System.Drawing.Size(549, 496)
        Me.Orders_pay_delay_sumaDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "VIP_ID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "VIP卡号"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'PhoneD
        '
        Me.PhoneD.DataPropertyName = "Phone"
        Me.PhoneD.HeaderText = "电话"
        Me.PhoneD.Name = "PhoneD"
        Me.PhoneD.ReadOnly = True
        '
        'CIDD
        '
        Me.CIDD.DataPropertyName = "CompanyName"
        Me.CIDD.HeaderText = "客户名"
        Me.CIDD.Name = "CIDD"
        Me.CIDD.ReadOnly = True
        '
        'DataGridViewTextBoxColumnTotal
        '
        Me.DataGridViewTextBoxColumnTotal.DataPropertyName = "Total"
        DataGridViewCellStyle1.Format = "N2"
        Me.DataGridViewTextBoxColumnTotal.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumnTotal.HeaderText = "合计"
        Me.DataGridViewTextBoxColumnTotal.Name = "DataGridViewTextBoxColumnTotal"
        Me.DataGridViewTextBoxColumnTotal.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Orders"
        Me.DataGridViewTextBoxColumn5.HeaderText = "单据数量"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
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
        'Orders_pay_delayBindingSource
        '
        Me.Orders_pay_delayBindingSource.DataMember = "Orders_pay_delay"
        Me.Orders_pay_delayBindingSource.DataSource = Me.Res_dataDataSet
        '
        'Orders_pay_delayDataGridView
        '
        Me.Orders_pay_delayDataGridView.AllowUserToAddRows = False
        Me.Orders_pay_delayDataGridView.AllowUserToDeleteRows = False
        Me.Orders_pay_delayDataGridView.AutoGenerateColumns = False
        Me.Orders_pay_delayDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Orders_pay_delayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn19})
        Me.Orders_pay_delayDataGridView.DataSource = Me.Orders_pay_delayBindingSource
        Me.Orders_pay_delayDataGridView.Location = New System.Drawing.Point(590, 66)
        Me.Orders_pay_delayDataGridView.Name = "Orders_pay_delayDataGridView"
        Me.Orders_pay_delayDataGridView.ReadOnly = True
        Me.Orders_pay_delayDataGridView.RowTemplate.Height = 23
        Me.Orders_pay_delayDataGridView.Size = New System.Drawing.Size(544, 205)
        Me.Orders_pay_delayDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "OrderID"
        Me.DataGridViewTextBoxColumn6.HeaderText = "单据编号"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CustomerID"
        Me.DataGridViewTextBoxColumn7.HeaderText = "电话"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "OrderDate"
        Me.DataGridViewTextBoxColumn8.HeaderText = "日期"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "SubTotal"
        DataGridViewCellStyle2.Format = "N2"
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn14.HeaderText = "合计"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Body"
        Me.DataGridViewTextBoxColumn19.HeaderText = "人数"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'Orders_pay_delay_DetailsBindingSource
        '
        Me.Orders_pay_delay_DetailsBindingSource.DataMember = "Orders_pay_delay_Details"
        Me.Orders_pay_delay_DetailsBindingSource.DataSource = Me.Res_dataDataSet
        '
        'Orders_pay_delay_DetailsDataGridView
        '
        Me.Orders_pay_delay_DetailsDataGridView.AllowUserToAddRows = False
        Me.Orders_pay_delay_DetailsDataGridView.AllowUserToDeleteRows = False
        Me.Orders_pay_delay_DetailsDataGridView.AutoGenerateColumns = False
        Me.Orders_pay_delay_DetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Orders_pay_delay_DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26})
        Me.Orders_pay_delay_DetailsDataGridView.DataSource = Me.Orders_pay_delay_DetailsBindingSource
        Me.Orders_pay_delay_DetailsDataGridView.Location = New System.Drawing.Point(590, 291)
        Me.Orders_pay_delay_DetailsDataGridView.Name = "Orders_pay_delay_DetailsDataGridView"
        Me.Orders_pay_delay_DetailsDataGridView.ReadOnly = True
        Me.Orders_pay_delay_DetailsDataGridView.RowTemplate.Height = 23
        Me.Orders_pay_delay_DetailsDataGridView.Size = New System.Drawing.Size(544, 271)
        Me.Orders_pay_delay_DetailsDataGridView.TabIndex = 3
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
        'Orders_pay_delay_sumaTableAdapter
        '
        Me.Orders_pay_delay_sumaTableAdapter.ClearBeforeFill = True
        '
        'Orders_pay_delayTableAdapter
        '
        Me.Orders_pay_delayTableAdapter.ClearBeforeFill = True
        '
        'Orders_pay_delay_DetailsTableAdapter
        '
        Me.Orders_pay_delay_DetailsTableAdapter.ClearBeforeFill = True
        '
        'FormOrderPayDelaySumaV2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1164, 604)
        Me.Controls.Add(Me.Orders_pay_delay_DetailsDataGridView)
        Me.Controls.Add(Me.Orders_pay_delayDataGridView)
        Me.Controls.Add(Me.Orders_pay_delay_sumaDataGridView)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "FormOrderPayDelaySumaV2"
        Me.Text = "客户欠款管理"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.Orders_pay_delay_sumaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orders_pay_delay_sumaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orders_pay_delayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orders_pay_delayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orders_pay_delay_DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orders_pay_delay_DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonClient As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonFinancial As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents Res_dataDataSet As RestauranteSQL.res_dataDataSet
    Friend WithEvents Orders_pay_delay_sumaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Orders_pay_delay_sumaTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.Orders_pay_delay_sumaTableAdapter
    Friend WithEvents Orders_pay_delay_sumaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Orders_pay_delayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Orders_pay_delayTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.Orders_pay_delayTableAdapter
    Friend WithEvents Orders_pay_delayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Orders_pay_delay_DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Orders_pay_delay_DetailsTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.Orders_pay_delay_DetailsTableAdapter
    Friend WithEvents Orders_pay_delay_DetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CIDD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumnTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
