Partial Class FormTouchMain
    Inherits System.Windows.Forms.Form

    Public WithEvents TimerRefresh_table As System.Windows.Forms.Timer
    Private WithEvents OrderingMainTableAdapter As res_dataDataSetTableAdapters.OrderingMainTableAdapter
    Private WithEvents OrdersTableAdapter As res_dataDataSetTableAdapters.OrdersTableAdapter
    Private WithEvents CustomersTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.CustomersTableAdapter
    Private WithEvents OrderingMain1TableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.OrderingMain1TableAdapter

    Private WithEvents CompanyName As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
