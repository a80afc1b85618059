<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDayTable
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDayTable))
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.ButtonSelectDate = New System.Windows.Forms.Button()
        Me.Res_dataDataSet = New RestauranteSQL.res_dataDataSet()
        Me.Order_Subtotals_DayDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderSubtotalsDay1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Order_Subtotals_Day1TableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Order_Subtotals_Day1TableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_Subtotals_DayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderSubtotalsDay1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2"), resources.GetString("ComboBox1.Items3"), resources.GetString("ComboBox1.Items4"), resources.GetString("ComboBox1.Items5"), resources.GetString("ComboBox1.Items6"), resources.GetString("ComboBox1.Items7"), resources.GetString("ComboBox1.Items8"), resources.GetString("ComboBox1.Items9"), resources.GetString("ComboBox1.Items10"), resources.GetString("ComboBox1.Items11"), resources.GetString("ComboBox1.Items12"), resources.GetString("ComboBox1.Items13"), resources.GetString("ComboBox1.Items14"), resources.GetString("ComboBox1.Items15"), resources.GetString("ComboBox1.Items16"), resources.GetString("ComboBox1.Items17"), resources.GetString("ComboBox1.Items18"), resources.GetString("ComboBox1.Items19"), resources.GetString("ComboBox1.Items20"), resources.GetString("ComboBox1.Items21"), resources.GetString("ComboBox1.Items22"), resources.GetString("ComboBox1.Items23"), resources.GetString("ComboBox1.Items24"), resources.GetString("ComboBox1.Items25"), resources.GetString("ComboBox1.Items26"), resources.GetString("ComboBox1.Items27"), resources.GetString("ComboBox1.Items28"), resources.GetString("ComboBox1.Items29"), resources.GetString("ComboBox1.Items30")})
        Me.ComboBox1.Name = "ComboBox1"
        '
        'ButtonPrint
        '
        resources.ApplyResources(Me.ButtonPrint, "ButtonPrint")
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'ButtonSelectDate
        '
        resources.ApplyResources(Me.ButtonSelectDate, "ButtonSelectDate")
        Me.ButtonSelectDate.Name = "ButtonSelectDate"
        Me.ButtonSelectDate.UseVisualStyleBackColor = True
        '
        'Res_dataDataSet
        '
        Me.Res_dataDataSet.DataSetName = "res_dataDataSet"
        Me.Res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Order_Subtotals_DayDataGridView
        '
        Me.Order_Subtotals_DayDataGridView.AllowUserToAddRows = False
        Me.Order_Subtotals_DayDataGridView.AllowUserToDeleteRows = False
        Me.Order_Subtotals_DayDataGridView.AutoGenerateColumns = False
        Me.Order_Subtotals_DayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn15})
        Me.Order_Subtotals_DayDataGridView.DataSource = Me.OrderSubtotalsDay1BindingSource
        resources.ApplyResources(Me.Order_Subtotals_DayDataGridView, "Order_Subtotals_DayDataGridView")
        Me.Order_Subtotals_DayDataGridView.Name = "Order_Subtotals_DayDataGridView"
        Me.Order_Subtotals_DayDataGridView.ReadOnly = True
        Me.Order_Subtotals_DayDataGridView.RowTemplate.Height = 23
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "CustomerID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "SubTotal"
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.DataGridViewTextBoxColumn15, "DataGridViewTextBoxColumn15")
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'OrderSubtotalsDay1BindingSource
        '
        Me.OrderSubtotalsDay1BindingSource.DataMember = "Order Subtotals Day1"
        Me.OrderSubtotalsDay1BindingSource.DataSource = Me.Res_dataDataSet
        '
        'Order_Subtotals_Day1TableAdapter
        '
        Me.Order_Subtotals_Day1TableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FormDayTable
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Order_Subtotals_DayDataGridView)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ButtonPrint)
        Me.Controls.Add(Me.ButtonSelectDate)
        Me.Name = "FormDayTable"
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_Subtotals_DayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderSubtotalsDay1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Res_dataDataSet As RestauranteSQL.res_dataDataSet
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents ButtonSelectDate As System.Windows.Forms.Button
    Friend WithEvents Order_Subtotals_DayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents OrderSubtotalsDay1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Order_Subtotals_Day1TableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.Order_Subtotals_Day1TableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
