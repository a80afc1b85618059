<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrderPayDelaySuma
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOrderPayDelaySuma))
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonClient = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonReport = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonFinancial = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.CustomerPayDelaySumaDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerPayDelaySumaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Res_dataDataSet = New RestauranteSQL.res_dataDataSet
        Me.CustomerPayDelayDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerPayDelayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerPayDelaySumaTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.CustomerPayDelaySumaTableAdapter
        Me.CustomerPayDelayTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.CustomerPayDelayTableAdapter
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1.SuspendLayout()
        CType(Me.CustomerPayDelaySumaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerPayDelaySumaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerPayDelayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerPayDelayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.dialog_center
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 10.5!)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(25, 25)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonClient, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripSeparator1, Me.ToolStripButtonReport, Me.ToolStripButtonFinancial, Me.ToolStripSeparator2, Me.ToolStripButtonExit, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(69, 455)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonClient
        '
        Me.ToolStripButtonClient.Image = My.Resources.Resources.customer
        Me.ToolStripButtonClient.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonClient.Name = "ToolStripButtonClient"
        Me.ToolStripButtonClient.Size = New System.Drawing.Size(66, 46)
        Me.ToolStripButtonClient.Text = "选择客户"
        Me.ToolStripButtonClient.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(66, 6)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.money
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(66, 46)
        Me.ToolStripButton1.Text = "付款"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(66, 6)
        '
        'ToolStripButtonReport
        '
        Me.ToolStripButtonReport.Image = My.Resources.Resources.Find
        Me.ToolStripButtonReport.ImageTransparentColor = System.Drawing.Color.MediumAquamarine
        Me.ToolStripButtonReport.Name = "ToolStripButtonReport"
        Me.ToolStripButtonReport.Size = New System.Drawing.Size(66, 46)
        Me.ToolStripButtonReport.Text = "详单[F7]"
        Me.ToolStripButtonReport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonFinancial
        '
        Me.ToolStripButtonFinancial.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToolStripButtonFinancial.Image = My.Resources.Resources.h_graph
        Me.ToolStripButtonFinancial.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFinancial.Name = "ToolStripButtonFinancial"
        Me.ToolStripButtonFinancial.Size = New System.Drawing.Size(66, 43)
        Me.ToolStripButtonFinancial.Text = "日期[F10]"
        Me.ToolStripButtonFinancial.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(66, 6)
        '
        'ToolStripButtonExit
        '
        Me.ToolStripButtonExit.Image = My.Resources.Resources.Exito
        Me.ToolStripButtonExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonExit.Name = "ToolStripButtonExit"
        Me.ToolStripButtonExit.Size = New System.Drawing.Size(66, 46)
        Me.ToolStripButtonExit.Text = "退出[F2]"
        Me.ToolStripButtonExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(66, 29)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'CustomerPayDelaySumaDataGridView
        '
        Me.CustomerPayDelaySumaDataGridView.AllowUserToAddRows = False
        Me.CustomerPayDelaySumaDataGridView.AllowUserToDeleteRows = False
        Me.CustomerPayDelaySumaDataGridView.AutoGenerateColumns = False
        Me.CustomerPayDelaySumaDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CustomerPayDelaySumaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CustomerPayDelaySumaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.CustomerPayDelaySumaDataGridView.DataSource = Me.CustomerPayDelaySumaBindingSource
        Me.CustomerPayDelaySumaDataGridView.Location = New System.Drawing.Point(93, 25)
        Me.CustomerPayDelaySumaDataGridView.MultiSelect = False
        Me.CustomerPayDelaySumaDataGridView.Name = "CustomerPayDelaySumaDataGridView"
        Me.CustomerPayDelaySumaDataGridView.ReadOnly = True
        Me.CustomerPayDelaySumaDataGridView.RowHeadersVisible = False
        Me.CustomerPayDelaySumaDataGridView.RowTemplate.Height = 23
        Me.CustomerPayDelaySumaDataGridView.Size = New System.Drawing.Size(356, 390)
        Me.CustomerPayDelaySumaDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CustomerID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "客户编号"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CompanyName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "客户名"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Phone"
        Me.DataGridViewTextBoxColumn3.HeaderText = "电话"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Total"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn4.HeaderText = "欠款合计"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'CustomerPayDelaySumaBindingSource
        '
        Me.CustomerPayDelaySumaBindingSource.DataMember = "CustomerPayDelaySuma"
        Me.CustomerPayDelaySumaBindingSource.DataSource = Me.Res_dataDataSet
        '
        'Res_dataDataSet
        '
        Me.Res_dataDataSet.DataSetName = "res_dataDataSet"
        Me.Res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomerPayDelayDataGridView
        '
        Me.CustomerPayDelayDataGridView.AllowUserToAddRows = False
        Me.CustomerPayDelayDataGridView.AllowUserToDeleteRows = False
        Me.CustomerPayDelayDataGridView.AutoGenerateColumns = False
        Me.CustomerPayDelayDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CustomerPayDelayDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CustomerPayDelayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.CustomerPayDelayDataGridView.DataSource = Me.CustomerPayDelayBindingSource
        Me.CustomerPayDelayDataGridView.Location = New System.Drawing.Point(472, 25)
        Me.CustomerPayDelayDataGridView.MultiSelect = False
        Me.CustomerPayDelayDataGridView.Name = "CustomerPayDelayDataGridView"
        Me.CustomerPayDelayDataGridView.ReadOnly = True
        Me.CustomerPayDelayDataGridView.RowHeadersVisible = False
        Me.CustomerPayDelayDataGridView.RowTemplate.Height = 23
        Me.CustomerPayDelayDataGridView.Size = New System.Drawing.Size(610, 390)
        Me.CustomerPayDelayDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "RequiredDate"
        Me.DataGridViewTextBoxColumn6.HeaderText = "单据日期"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "OrderID"
        Me.DataGridViewTextBoxColumn7.HeaderText = "单据流水号"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CompanyName"
        Me.DataGridViewTextBoxColumn9.HeaderText = "客户名"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "SubTotal"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn10.HeaderText = "单据金额"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Employe"
        Me.DataGridViewTextBoxColumn11.HeaderText = "经手人"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Remark"
        Me.DataGridViewTextBoxColumn12.HeaderText = "备注"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'CustomerPayDelayBindingSource
        '
        Me.CustomerPayDelayBindingSource.DataMember = "CustomerPayDelay"
        Me.CustomerPayDelayBindingSource.DataSource = Me.Res_dataDataSet
        '
        'CustomerPayDelaySumaTableAdapter
        '
        Me.CustomerPayDelaySumaTableAdapter.ClearBeforeFill = True
        '
        'CustomerPayDelayTableAdapter
        '
        Me.CustomerPayDelayTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'FormOrderPayDelaySuma
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1115, 455)
        Me.Controls.Add(Me.CustomerPayDelayDataGridView)
        Me.Controls.Add(Me.CustomerPayDelaySumaDataGridView)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "FormOrderPayDelaySuma"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "客户欠款管理"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.CustomerPayDelaySumaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerPayDelaySumaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerPayDelayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerPayDelayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonClient As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonReport As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonFinancial As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents Res_dataDataSet As RestauranteSQL.res_dataDataSet
    Friend WithEvents CustomerPayDelaySumaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerPayDelaySumaTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.CustomerPayDelaySumaTableAdapter
    Friend WithEvents CustomerPayDelaySumaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CustomerPayDelayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerPayDelayTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.CustomerPayDelayTableAdapter
    Friend WithEvents CustomerPayDelayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
End Class
