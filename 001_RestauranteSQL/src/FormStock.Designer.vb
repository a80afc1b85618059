<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStock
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
        Dim UnitsOnOrderLabel As System.Windows.Forms.Label
        Dim UnitsInStockLabel As System.Windows.Forms.Label
    Dim Label1 As System.Windows.Forms.Label
    Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.Res_dataDataSet = New RestauranteSQL.res_dataDataSet
    Me.ProductsTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.ProductsTableAdapter
    Me.UnitsOnOrderTextBox = New System.Windows.Forms.TextBox
    Me.UnitsInStockTextBox = New System.Windows.Forms.TextBox
    Me.TextBoxReorderLevel = New System.Windows.Forms.TextBox
    UnitsOnOrderLabel = New System.Windows.Forms.Label
    UnitsInStockLabel = New System.Windows.Forms.Label
    Label1 = New System.Windows.Forms.Label
    CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'UnitsOnOrderLabel
    '
    UnitsOnOrderLabel.AutoSize = True
    UnitsOnOrderLabel.Location = New System.Drawing.Point(30, 76)
    UnitsOnOrderLabel.name = "UnitsOnOrderLabel"
    UnitsOnOrderLabel.Size = New System.Drawing.Size(95, 12)
    UnitsOnOrderLabel.TabIndex = 98
    UnitsOnOrderLabel.Text = "Units On Order:"
    '
    'UnitsInStockLabel
    '
    UnitsInStockLabel.AutoSize = True
    UnitsInStockLabel.Location = New System.Drawing.Point(30, 44)
    UnitsInStockLabel.name = "UnitsInStockLabel"
    UnitsInStockLabel.Size = New System.Drawing.Size(95, 12)
    UnitsInStockLabel.TabIndex = 96
    UnitsInStockLabel.Text = "Units In Stock:"
    '
    'ProductsBindingSource
    '
    Me.ProductsBindingSource.DataMember = "Products"
    Me.ProductsBindingSource.DataSource = Me.Res_dataDataSet
    '
    'Res_dataDataSet
    '
    Me.Res_dataDataSet.DataSetName = "res_dataDataSet"
    Me.Res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'ProductsTableAdapter
    '
    Me.ProductsTableAdapter.ClearBeforeFill = true
    '
    'UnitsOnOrderTextBox
    '
    Me.UnitsOnOrderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitsOnOrder", true))
    Me.UnitsOnOrderTextBox.Location = New System.Drawing.Point(131, 73)
    Me.UnitsOnOrderTextBox.name = "UnitsOnOrderTextBox"
    Me.UnitsOnOrderTextBox.Size = New System.Drawing.Size(100, 21)
    Me.UnitsOnOrderTextBox.TabIndex = 99
    '
    'UnitsInStockTextBox
    '
    Me.UnitsInStockTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitsInStock", true))
    Me.UnitsInStockTextBox.Location = New System.Drawing.Point(131, 41)
    Me.UnitsInStockTextBox.name = "UnitsInStockTextBox"
    Me.UnitsInStockTextBox.Size = New System.Drawing.Size(100, 21)
    Me.UnitsInStockTextBox.TabIndex = 97
    '
    'Label1
    '
    Label1.AutoSize = true
    Label1.Location = New System.Drawing.Point(30, 9)
    Label1.Name = "Label1"
    Label1.Size = New System.Drawing.Size(53, 12)
    Label1.TabIndex = 100
    Label1.Text = "参考数量"
    '
    'TextBoxReorderLevel
    '
    Me.TextBoxReorderLevel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ReorderLevel", true))
    Me.TextBoxReorderLevel.Location = New System.Drawing.Point(131, 6)
    Me.TextBoxReorderLevel.Name = "TextBoxReorderLevel"
    Me.TextBoxReorderLevel.Size = New System.Drawing.Size(100, 21)
    Me.TextBoxReorderLevel.TabIndex = 101
    '
    'FormStock
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 12!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(265, 103)
    Me.Controls.Add(Label1)
    Me.Controls.Add(Me.TextBoxReorderLevel)
    Me.Controls.Add(UnitsOnOrderLabel)
    Me.Controls.Add(Me.UnitsOnOrderTextBox)
    Me.Controls.Add(UnitsInStockLabel)
    Me.Controls.Add(Me.UnitsInStockTextBox)
    Me.name = "FormStock"
    Me.ShowInTaskbar = false
    Me.Text = "FormStock"
    CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(false)
    Me.PerformLayout

End Sub
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Res_dataDataSet As RestauranteSQL.res_dataDataSet
    Friend WithEvents ProductsTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents UnitsOnOrderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitsInStockTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxReorderLevel As System.Windows.Forms.TextBox

End Class
