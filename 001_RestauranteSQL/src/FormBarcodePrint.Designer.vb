<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBarcodePrint
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Res_dataDataSet1 = New RestauranteSQL.res_dataDataSet
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsTableAdapter1 = New RestauranteSQL.res_dataDataSetTableAdapters.ProductsTableAdapter
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView
        Me.ButtonPrint = New System.Windows.Forms.Button
        Me.NumericUpDownCopies = New System.Windows.Forms.NumericUpDown
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        CType(Me.Res_dataDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCopies, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Res_dataDataSet1
        '
        Me.Res_dataDataSet1.DataSetName = "res_dataDataSet"
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.Res_dataDataSet1
        '
        'ProductsTableAdapter1
        '
        Me.ProductsTableAdapter1.ClearBeforeFill = True
        '
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.AllowUserToAddRows = False
        Me.ProductsDataGridView.AllowUserToDeleteRows = False
        Me.ProductsDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProductsDataGridView.DataSource = Me.ProductsBindingSource
        Me.ProductsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ProductsDataGridView.Name = "ProductsDataGridView"
        Me.ProductsDataGridView.ReadOnly = True
        Me.ProductsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProductsDataGridView.Size = New System.Drawing.Size(584, 420)
        Me.ProductsDataGridView.TabIndex = 0
        '
        'NumericUpDownCopies
        '
        Me.NumericUpDownCopies.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownCopies.Location = New System.Drawing.Point(420, 430)
        Me.NumericUpDownCopies.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownCopies.Name = "NumericUpDownCopies"
        Me.NumericUpDownCopies.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownCopies.TabIndex = 1
        Me.NumericUpDownCopies.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ButtonPrint
        '
        Me.ButtonPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPrint.Location = New System.Drawing.Point(490, 428)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(82, 25)
        Me.ButtonPrint.TabIndex = 2
        Me.ButtonPrint.Text = "Imprimir"
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "BarCode"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        '
        'FormBarcodePrint
        '
        Me.ClientSize = New System.Drawing.Size(584, 461)
        Me.Controls.Add(Me.ButtonPrint)
        Me.Controls.Add(Me.NumericUpDownCopies)
        Me.Controls.Add(Me.ProductsDataGridView)
        Me.Name = "FormBarcodePrint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BarCode A4"
        CType(Me.Res_dataDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCopies, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Res_dataDataSet1 As RestauranteSQL.res_dataDataSet
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductsTableAdapter1 As RestauranteSQL.res_dataDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents ProductsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownCopies As System.Windows.Forms.NumericUpDown
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog

End Class
