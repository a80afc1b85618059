<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrderPayDelayAdd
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
        Dim OrderIDLabel As System.Windows.Forms.Label
        Dim CompanyNameLabel As System.Windows.Forms.Label
        Dim SubTotalLabel As System.Windows.Forms.Label
        Dim EmployeLabel As System.Windows.Forms.Label
        Dim RemarkLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Me.components = New System.ComponentModel.Container
        Me.Res_dataDataSet = New RestauranteSQL.res_dataDataSet
        Me.CustomerPayDelayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerPayDelayTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.CustomerPayDelayTableAdapter
        Me.OrderIDTextBox = New System.Windows.Forms.TextBox
        Me.SubTotalTextBox = New System.Windows.Forms.TextBox
        Me.EmployeTextBox = New System.Windows.Forms.TextBox
        Me.RemarkTextBox = New System.Windows.Forms.TextBox
        Me.ButtonAdd = New System.Windows.Forms.Button
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.CustomersTableAdapter
        Me.CompanyNameComboBox = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBoxCName = New System.Windows.Forms.TextBox
        Me.ButtonAddCliente = New System.Windows.Forms.Button
        OrderIDLabel = New System.Windows.Forms.Label
        CompanyNameLabel = New System.Windows.Forms.Label
        SubTotalLabel = New System.Windows.Forms.Label
        EmployeLabel = New System.Windows.Forms.Label
        RemarkLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerPayDelayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OrderIDLabel
        '
        OrderIDLabel.AutoSize = True
        OrderIDLabel.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        OrderIDLabel.Location = New System.Drawing.Point(391, 9)
        OrderIDLabel.Name = "OrderIDLabel"
        OrderIDLabel.Size = New System.Drawing.Size(44, 11)
        OrderIDLabel.TabIndex = 5
        OrderIDLabel.Text = "单据号:"
        '
        'CompanyNameLabel
        '
        CompanyNameLabel.AutoSize = True
        CompanyNameLabel.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        CompanyNameLabel.Location = New System.Drawing.Point(12, 37)
        CompanyNameLabel.Name = "CompanyNameLabel"
        CompanyNameLabel.Size = New System.Drawing.Size(59, 20)
        CompanyNameLabel.TabIndex = 9
        CompanyNameLabel.Text = "电话:"
        '
        'SubTotalLabel
        '
        SubTotalLabel.AutoSize = True
        SubTotalLabel.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        SubTotalLabel.Location = New System.Drawing.Point(12, 115)
        SubTotalLabel.Name = "SubTotalLabel"
        SubTotalLabel.Size = New System.Drawing.Size(99, 20)
        SubTotalLabel.TabIndex = 11
        SubTotalLabel.Text = "单据金额:"
        '
        'EmployeLabel
        '
        EmployeLabel.AutoSize = True
        EmployeLabel.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        EmployeLabel.Location = New System.Drawing.Point(12, 150)
        EmployeLabel.Name = "EmployeLabel"
        EmployeLabel.Size = New System.Drawing.Size(79, 20)
        EmployeLabel.TabIndex = 13
        EmployeLabel.Text = "经手人:"
        '
        'RemarkLabel
        '
        RemarkLabel.AutoSize = True
        RemarkLabel.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RemarkLabel.Location = New System.Drawing.Point(12, 185)
        RemarkLabel.Name = "RemarkLabel"
        RemarkLabel.Size = New System.Drawing.Size(59, 20)
        RemarkLabel.TabIndex = 15
        RemarkLabel.Text = "备注:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label1.Location = New System.Drawing.Point(12, 73)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(99, 20)
        Label1.TabIndex = 20
        Label1.Text = "公司名称:"
        '
        'Res_dataDataSet
        '
        Me.Res_dataDataSet.DataSetName = "res_dataDataSet"
        Me.Res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomerPayDelayBindingSource
        '
        Me.CustomerPayDelayBindingSource.DataMember = "CustomerPayDelay"
        Me.CustomerPayDelayBindingSource.DataSource = Me.Res_dataDataSet
        '
        'CustomerPayDelayTableAdapter
        '
        Me.CustomerPayDelayTableAdapter.ClearBeforeFill = True
        '
        'OrderIDTextBox
        '
        Me.OrderIDTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.OrderIDTextBox.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.OrderIDTextBox.Location = New System.Drawing.Point(451, 6)
        Me.OrderIDTextBox.Name = "OrderIDTextBox"
        Me.OrderIDTextBox.ReadOnly = True
        Me.OrderIDTextBox.Size = New System.Drawing.Size(79, 20)
        Me.OrderIDTextBox.TabIndex = 6
        '
        'SubTotalTextBox
        '
        Me.SubTotalTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.SubTotalTextBox.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SubTotalTextBox.Location = New System.Drawing.Point(156, 112)
        Me.SubTotalTextBox.Name = "SubTotalTextBox"
        Me.SubTotalTextBox.ReadOnly = True
        Me.SubTotalTextBox.Size = New System.Drawing.Size(339, 30)
        Me.SubTotalTextBox.TabIndex = 12
        '
        'EmployeTextBox
        '
        Me.EmployeTextBox.BackColor = System.Drawing.Color.White
        Me.EmployeTextBox.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.EmployeTextBox.Location = New System.Drawing.Point(156, 147)
        Me.EmployeTextBox.Name = "EmployeTextBox"
        Me.EmployeTextBox.ReadOnly = True
        Me.EmployeTextBox.Size = New System.Drawing.Size(339, 30)
        Me.EmployeTextBox.TabIndex = 14
        '
        'RemarkTextBox
        '
        Me.RemarkTextBox.BackColor = System.Drawing.Color.White
        Me.RemarkTextBox.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RemarkTextBox.Location = New System.Drawing.Point(156, 182)
        Me.RemarkTextBox.Multiline = True
        Me.RemarkTextBox.Name = "RemarkTextBox"
        Me.RemarkTextBox.ReadOnly = True
        Me.RemarkTextBox.Size = New System.Drawing.Size(339, 81)
        Me.RemarkTextBox.TabIndex = 16
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Location = New System.Drawing.Point(156, 282)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(144, 47)
        Me.ButtonAdd.TabIndex = 17
        Me.ButtonAdd.Text = "确定"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.Res_dataDataSet
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'CompanyNameComboBox
        '
        Me.CompanyNameComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CompanyNameComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CompanyNameComboBox.DataSource = Me.CustomersBindingSource
        Me.CompanyNameComboBox.DisplayMember = "Phone"
        Me.CompanyNameComboBox.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CompanyNameComboBox.FormattingEnabled = True
        Me.CompanyNameComboBox.Location = New System.Drawing.Point(156, 37)
        Me.CompanyNameComboBox.Name = "CompanyNameComboBox"
        Me.CompanyNameComboBox.Size = New System.Drawing.Size(306, 24)
        Me.CompanyNameComboBox.TabIndex = 18
        Me.CompanyNameComboBox.ValueMember = "CustomerID"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(351, 282)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(144, 47)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "取消"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBoxCName
        '
        Me.TextBoxCName.BackColor = System.Drawing.Color.White
        Me.TextBoxCName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CompanyName", True))
        Me.TextBoxCName.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxCName.Location = New System.Drawing.Point(156, 70)
        Me.TextBoxCName.Name = "TextBoxCName"
        Me.TextBoxCName.ReadOnly = True
        Me.TextBoxCName.Size = New System.Drawing.Size(339, 30)
        Me.TextBoxCName.TabIndex = 21
        '
        'ButtonAddCliente
        '
        Me.ButtonAddCliente.Location = New System.Drawing.Point(469, 37)
        Me.ButtonAddCliente.Name = "ButtonAddCliente"
        Me.ButtonAddCliente.Size = New System.Drawing.Size(36, 27)
        Me.ButtonAddCliente.TabIndex = 22
        Me.ButtonAddCliente.Text = "+"
        Me.ButtonAddCliente.UseVisualStyleBackColor = True
        '
        'OrderPayDelayAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 368)
        Me.Controls.Add(Me.ButtonAddCliente)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TextBoxCName)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CompanyNameComboBox)
        Me.Controls.Add(Me.ButtonAdd)
        Me.Controls.Add(OrderIDLabel)
        Me.Controls.Add(Me.OrderIDTextBox)
        Me.Controls.Add(CompanyNameLabel)
        Me.Controls.Add(SubTotalLabel)
        Me.Controls.Add(Me.SubTotalTextBox)
        Me.Controls.Add(EmployeLabel)
        Me.Controls.Add(Me.EmployeTextBox)
        Me.Controls.Add(RemarkLabel)
        Me.Controls.Add(Me.RemarkTextBox)
        Me.Name = "OrderPayDelayAdd"
        Me.Text = "客户欠款"
        Me.TopMost = True
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerPayDelayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Res_dataDataSet As RestauranteSQL.res_dataDataSet
    Friend WithEvents CustomerPayDelayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerPayDelayTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.CustomerPayDelayTableAdapter
    Friend WithEvents OrderIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubTotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RemarkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents CompanyNameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBoxCName As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAddCliente As System.Windows.Forms.Button
End Class
