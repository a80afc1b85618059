<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrdersTicket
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
        Me.FillToolStrip = New System.Windows.Forms.ToolStrip()
        Me.OrderIDToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.OrderIDToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Order_DetailsTicketDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityTotal2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Subtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Order_DetailsTicketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Res_dataDataSet = New RestauranteSQL.res_dataDataSet()
        Me.Order_DetailsTicketTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Order_DetailsTicketTableAdapter()
        Me.FillToolStrip.SuspendLayout()
        CType(Me.Order_DetailsTicketDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_DetailsTicketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FillToolStrip
        '
        Me.FillToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrderIDToolStripLabel, Me.OrderIDToolStripTextBox, Me.FillToolStripButton})
        Me.FillToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillToolStrip.Name = "FillToolStrip"
        Me.FillToolStrip.Size = New System.Drawing.Size(809, 25)
        Me.FillToolStrip.TabIndex = 1
        Me.FillToolStrip.Text = "FillToolStrip"
        '
        'OrderIDToolStripLabel
        '
        Me.OrderIDToolStripLabel.Name = "OrderIDToolStripLabel"
        Me.OrderIDToolStripLabel.Size = New System.Drawing.Size(59, 22)
        Me.OrderIDToolStripLabel.Text = "OrderID:"
        '
        'OrderIDToolStripTextBox
        '
        Me.OrderIDToolStripTextBox.Name = "OrderIDToolStripTextBox"
        Me.OrderIDToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillToolStripButton
        '
        Me.FillToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillToolStripButton.Name = "FillToolStripButton"
        Me.FillToolStripButton.Size = New System.Drawing.Size(27, 22)
        Me.FillToolStripButton.Text = "Fill"
        '
        'Order_DetailsTicketDataGridView1
        '
        Me.Order_DetailsTicketDataGridView1.AllowUserToAddRows = False
        Me.Order_DetailsTicketDataGridView1.AllowUserToDeleteRows = False
        Me.Order_DetailsTicketDataGridView1.AutoGenerateColumns = False
        Me.Order_DetailsTicketDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID, Me.UnitPrice, Me.UserCode, Me.ProductName, Me.Discount, Me.QuantityTotal2, Me.QuantityTotal, Me.Subtotal})
        Me.Order_DetailsTicketDataGridView1.DataSource = Me.Order_DetailsTicketBindingSource
        Me.Order_DetailsTicketDataGridView1.Location = New System.Drawing.Point(16, 37)
        Me.Order_DetailsTicketDataGridView1.Name = "Order_DetailsTicketDataGridView1"
        Me.Order_DetailsTicketDataGridView1.ReadOnly = True
        Me.Order_DetailsTicketDataGridView1.RowTemplate.Height = 23
        Me.Order_DetailsTicketDataGridView1.Size = New System.Drawing.Size(768, 343)
        Me.Order_DetailsTicketDataGridView1.TabIndex = 93
        '
        'ProductID
        '
        Me.ProductID.DataPropertyName = "ProductID"
        Me.ProductID.HeaderText = "ProductID"
        Me.ProductID.Name = "ProductID"
        Me.ProductID.ReadOnly = True
        Me.ProductID.Visible = False
        '
        'UnitPrice
        '
        Me.UnitPrice.DataPropertyName = "UnitPrice"
        Me.UnitPrice.HeaderText = "UnitPrice"
        Me.UnitPrice.Name = "UnitPrice"
        Me.UnitPrice.ReadOnly = True
        '
        'UserCode
        '
        Me.UserCode.DataPropertyName = "UserCode"
        Me.UserCode.HeaderText = "UserCode"
        Me.UserCode.Name = "UserCode"
        Me.UserCode.ReadOnly = True
        '
        'ProductName
        '
        Me.ProductName.DataPropertyName = "ProductName"
        Me.ProductName.HeaderText = "ProductName"
        Me.ProductName.Name = "ProductName"
        Me.ProductName.ReadOnly = True
        '
        'Discount
        '
        Me.Discount.DataPropertyName = "Discount"
        Me.Discount.HeaderText = "Discount"
        Me.Discount.Name = "Discount"
        Me.Discount.ReadOnly = True
        '
        'QuantityTotal2
        '
        Me.QuantityTotal2.DataPropertyName = "QuantityTotal2"
        Me.QuantityTotal2.HeaderText = "QuantityTotal2"
        Me.QuantityTotal2.Name = "QuantityTotal2"
        Me.QuantityTotal2.ReadOnly = True
        '
        'QuantityTotal
        '
        Me.QuantityTotal.DataPropertyName = "QuantityTotal"
        Me.QuantityTotal.HeaderText = "QuantityTotal"
        Me.QuantityTotal.Name = "QuantityTotal"
        Me.QuantityTotal.ReadOnly = True
        '
        'Subtotal
        '
        Me.Subtotal.DataPropertyName = "Subtotal"
        Me.Subtotal.HeaderText = "Subtotal"
        Me.Subtotal.Name = "Subtotal"
        Me.Subtotal.ReadOnly = True
        '
        'Order_DetailsTicketBindingSource
        '
        Me.Order_DetailsTicketBindingSource.DataMember = "Order DetailsTicket"
        Me.Order_DetailsTicketBindingSource.DataSource = Me.Res_dataDataSet
        '
        'Res_dataDataSet
        '
        Me.Res_dataDataSet.DataSetName = "res_dataDataSet"
        Me.Res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Order_DetailsTicketTableAdapter
        '
        Me.Order_DetailsTicketTableAdapter.ClearBeforeFill = True
        '
        'FormOrdersTicket
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(809, 500)
        Me.Controls.Add(Me.Order_DetailsTicketDataGridView1)
        Me.Controls.Add(Me.FillToolStrip)
        Me.Name = "FormOrdersTicket"
        Me.Text = "FormOrdersTicket"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.FillToolStrip.ResumeLayout(False)
        Me.FillToolStrip.PerformLayout()
        CType(Me.Order_DetailsTicketDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_DetailsTicketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Res_dataDataSet As RestauranteSQL.res_dataDataSet
    Friend WithEvents Order_DetailsTicketBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Order_DetailsTicketTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.Order_DetailsTicketTableAdapter
    Friend WithEvents FillToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents OrderIDToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents OrderIDToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Order_DetailsTicketDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ProductID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityTotal2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subtotal As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
