''' <summary>
''' Picks the customer or the table of the order: the list shows the customers whose phone or name
''' holds the typed text. OK takes a typed table number, or else the selected customer's phone,
''' and looks it up in the order form.
''' </summary>
Public Class FormCustomer

    ''' <summary>
    ''' The order form the choice is for; "Orders", the keyboard order form, is the one callers set.
    ''' </summary>
    Public Orders_Format As String = "Orders"

    Private Sub TextBoxFind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFind.TextChanged, MyBase.Load
        Dim t As New DataTable
        Try
            Using da As New SqlClient.SqlDataAdapter("SELECT Phone, CompanyName, Address, AddressNumber FROM Customers WHERE (Phone LIKE @Find) OR (CompanyName LIKE @Find)", My.Settings.ConnectionString)
                da.SelectCommand.Parameters.AddWithValue("@Find", "%" & TextBoxFind.Text & "%")
                da.Fill(t)
            End Using
        Catch ex As Exception
        End Try
        DataGridView1.DataSource = t
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click, DataGridView1.CellDoubleClick
        Dim id As String = TextBoxFind.Text.Trim
        Dim table As Boolean = IsNumeric(id) AndAlso CDbl(id) <= My.Settings.Table
        If Not table And DataGridView1.CurrentRow IsNot Nothing Then id = DataGridView1.CurrentRow.Cells("Phone").Value.ToString
        If id = "" Then Exit Sub
        Close()
        FormOrders.CustomerIDTextBox.Text = id
        FormOrders.Find_customer()
        FormOrders.Order_DetailsDataGridView.Focus()
    End Sub
End Class
