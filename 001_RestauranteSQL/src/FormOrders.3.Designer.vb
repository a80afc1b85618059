Partial Class FormOrders
    Inherits System.Windows.Forms.Form

    Friend WithEvents StatusStripOrders As System.Windows.Forms.StatusStrip
    Friend WithEvents MsgToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelOrders As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelPrn As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityTotal_Q As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductID_Q As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBoxOrderDate As System.Windows.Forms.TextBox
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TextBoxVISA As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOthers As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPay As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPayMode As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButtonDEL As System.Windows.Forms.ToolStripButton
    Friend WithEvents CheckBoxAttach As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonCook As System.Windows.Forms.Button
    Friend WithEvents TimerBak As System.Windows.Forms.Timer
    Friend WithEvents BindingNavigatorAddNewItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigator2 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents TimerUserCodeFromProduct As System.Windows.Forms.Timer
    Friend WithEvents ProductsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TextBoxSerch As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PanelSerch As System.Windows.Forms.Panel
    Friend WithEvents ButtonFacInfo As System.Windows.Forms.Button
    Friend WithEvents TextBoxRemark As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LabelTotalBig As System.Windows.Forms.Label
    Friend WithEvents LabelPrintRow As System.Windows.Forms.Label
    Friend WithEvents TextBoxAdress1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CategoriesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CategoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductID_p As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserCode_p As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductName_p As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryID_p As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount_p As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice_p As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice2_p As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitsInStock_p As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductName2 As System.Windows.Forms.DataGridViewTextBoxColumn
#Region " SQL "
    Private WithEvents OrdersTableAdapter As res_dataDataSetTableAdapters.OrdersTableAdapter
    Private WithEvents Order_DetailsTableAdapter As res_dataDataSetTableAdapters.Order_DetailsTableAdapter
    Private WithEvents ProductsTableAdapter As res_dataDataSetTableAdapters.ProductsTableAdapter
    Private WithEvents CustomersTableAdapter As res_dataDataSetTableAdapters.CustomersTableAdapter
    Private WithEvents OrderingMainTableAdapter As res_dataDataSetTableAdapters.OrderingMainTableAdapter
    Private WithEvents Order_Qry_TotalTableAdapter As res_dataDataSetTableAdapters.Order_Qry_TotalTableAdapter
    Private WithEvents Order_Subtotals_DayTableAdapter As res_dataDataSetTableAdapters.Order_Subtotals_DayTableAdapter
    Private WithEvents ConfigTableAdapter As res_dataDataSetTableAdapters.ConfigTableAdapter
    Private WithEvents CategoriesTableAdapter As res_dataDataSetTableAdapters.CategoriesTableAdapter
#End Region
End Class
