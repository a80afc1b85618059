<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSelectCustomer2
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
      Me.components = New System.ComponentModel.Container
      Dim Label1 As System.Windows.Forms.Label
      Dim CompanyNameLabel As System.Windows.Forms.Label
      Me.Res_dataDataSet = New RestauranteSQL.res_dataDataSet
      Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
      Me.CustomersTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.CustomersTableAdapter
      Me.ButtonSelect = New System.Windows.Forms.Button
      Me.TextBoxCName = New System.Windows.Forms.TextBox
      Me.CompanyNameComboBox = New System.Windows.Forms.ComboBox
      Label1 = New System.Windows.Forms.Label
      CompanyNameLabel = New System.Windows.Forms.Label
      CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.SuspendLayout()
      '
      'Res_dataDataSet
      '
      Me.Res_dataDataSet.DataSetName = "res_dataDataSet"
      Me.Res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
      'ButtonSelect
      '
      Me.ButtonSelect.Location = New System.Drawing.Point(155, 163)
      Me.ButtonSelect.Name = "ButtonSelect"
      Me.ButtonSelect.Size = New System.Drawing.Size(347, 42)
      Me.ButtonSelect.TabIndex = 21
      Me.ButtonSelect.Text = "选择"
      Me.ButtonSelect.UseVisualStyleBackColor = True
      '
      'Label1
      '
      Label1.AutoSize = True
      Label1.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
      Label1.Location = New System.Drawing.Point(52, 85)
      Label1.Name = "Label1"
      Label1.Size = New System.Drawing.Size(99, 20)
      Label1.TabIndex = 24
      Label1.Text = "公司名称:"
      '
      'TextBoxCName
      '
      Me.TextBoxCName.BackColor = System.Drawing.Color.White
      Me.TextBoxCName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CompanyName", True))
      Me.TextBoxCName.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
      Me.TextBoxCName.Location = New System.Drawing.Point(196, 82)
      Me.TextBoxCName.Name = "TextBoxCName"
      Me.TextBoxCName.ReadOnly = True
      Me.TextBoxCName.Size = New System.Drawing.Size(339, 30)
      Me.TextBoxCName.TabIndex = 25
      '
      'CompanyNameComboBox
      '
      Me.CompanyNameComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
      Me.CompanyNameComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
      Me.CompanyNameComboBox.DataSource = Me.CustomersBindingSource
      Me.CompanyNameComboBox.DisplayMember = "Phone"
      Me.CompanyNameComboBox.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
      Me.CompanyNameComboBox.FormattingEnabled = True
      Me.CompanyNameComboBox.Location = New System.Drawing.Point(196, 49)
      Me.CompanyNameComboBox.Name = "CompanyNameComboBox"
      Me.CompanyNameComboBox.Size = New System.Drawing.Size(339, 24)
      Me.CompanyNameComboBox.TabIndex = 23
      Me.CompanyNameComboBox.ValueMember = "CustomerID"
      '
      'CompanyNameLabel
      '
      CompanyNameLabel.AutoSize = True
      CompanyNameLabel.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
      CompanyNameLabel.Location = New System.Drawing.Point(52, 49)
      CompanyNameLabel.Name = "CompanyNameLabel"
      CompanyNameLabel.Size = New System.Drawing.Size(59, 20)
      CompanyNameLabel.TabIndex = 22
      CompanyNameLabel.Text = "电话:"
      '
      'FormSelectCustomer2
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.ClientSize = New System.Drawing.Size(635, 241)
      Me.Controls.Add(Label1)
      Me.Controls.Add(Me.TextBoxCName)
      Me.Controls.Add(Me.CompanyNameComboBox)
      Me.Controls.Add(CompanyNameLabel)
      Me.Controls.Add(Me.ButtonSelect)
      Me.Name = "FormSelectCustomer2"
      Me.Text = "选择客户"
      CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ResumeLayout(False)
      Me.PerformLayout()

    End Sub
    Friend WithEvents Res_dataDataSet As RestauranteSQL.res_dataDataSet
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents ButtonSelect As System.Windows.Forms.Button
    Friend WithEvents TextBoxCName As System.Windows.Forms.TextBox
    Friend WithEvents CompanyNameComboBox As System.Windows.Forms.ComboBox
End Class
