Public Class OrderPayDelayAdd

    Private Sub OrderPayDelayAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomersTableAdapter.FillBy1(Me.Res_dataDataSet.Customers)
        ' The order screen's current order is the one put on account, its customer preselected.
        OrderIDTextBox.Text = FormOrders.OrderIDTextBox.Text
        SubTotalTextBox.Text = FormOrders.SubtotalLabel1.Text
        EmployeTextBox.Text = FormOrders.TextBoxEmploye.Text
        RemarkTextBox.Text = FormOrders.TextBoxRemark.Text
        CompanyNameComboBox.SelectedValue = FormOrders.CustomerIDTextBox.Text
    End Sub

    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click

        Dim orderid As Integer
        ' The text must hold a whole number; an empty or non-numeric value ends the add here, before the
        ' connection opens.
        If Not Integer.TryParse(OrderIDTextBox.Text, orderid) Then Exit Sub


        Dim con As New SqlClient.SqlConnection(My.Settings.ConnectionString)
        con.Open()

        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = con
        cmd.CommandTimeout = 600000

        Try

            Try
                ' Rows with the same product, price, discount and user code merge into one with
                ' summed quantity, e.g. 2 and 3 become 5. They are stored under the order's
                ' OrderID, the key of Orders_pay_delay.
                cmd.CommandText = "INSERT INTO Orders_pay_delay_Details ([OrderID],[UserCode],	[UnitPrice],[Quantity],[ProductName],[Discount]) "
                cmd.CommandText = cmd.CommandText & " SELECT TOP (100) PERCENT [Order Details].OrderID, [Order Details].UserCode, [Order Details].UnitPrice,  "
                cmd.CommandText = cmd.CommandText & " SUM([Order Details].Quantity) AS Quantity, [Order Details].ProductName, [Order Details].Discount "
                cmd.CommandText = cmd.CommandText & " FROM [Order Details] INNER JOIN "
                cmd.CommandText = cmd.CommandText & " Orders ON [Order Details].OrderID = Orders.OrderID "
                cmd.CommandText = cmd.CommandText & " WHERE [Order Details].OrderID=" & orderid
                cmd.CommandText = cmd.CommandText & " GROUP BY [Order Details].OrderID, [Order Details].ProductID, [Order Details].UnitPrice,  "
                cmd.CommandText = cmd.CommandText & " [Order Details].UserCode, [Order Details].ProductName, [Order Details].Discount,  "
                cmd.CommandText = cmd.CommandText & " Orders.FacturaID "
                cmd.CommandText = cmd.CommandText & " ORDER BY [Order Details].OrderID, [Order Details].ProductID"
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                Exit Sub
            End Try

            ' A failure on the detail insert ends the add, so the header copy does not run.
            Try
                cmd.CommandText = "INSERT INTO Orders_pay_delay ([OrderID],[CustomerID],[OrderDate],[OrderTime],[FacturaID],[RequiredDate],[ShippedDate],[Remark],[SubTotal],[PayMode],[Cash],[VISA],[PayOthers],[Body]) " & _
                "SELECT [OrderID],[CustomerID],[OrderDate],[OrderTime],[FacturaID],[RequiredDate],[ShippedDate],[Remark],[SubTotal],[PayMode],[Cash],[VISA],[PayOthers],[Body]   " & _
                "FROM   Orders  where Orders.OrderID=" & orderid
                cmd.ExecuteNonQuery()
                ' The debt goes to the customer chosen here, by phone as the debts list matches it. An
                ' order without an invoice has number 0: paying the debt copies it into the order's
                ' TaxInclude, which takes no NULL.
                cmd.CommandText = "UPDATE Orders_pay_delay SET CustomerID = @CustomerID, FacturaID = ISNULL(FacturaID, 0) WHERE OrderID = @OrderID"
                cmd.Parameters.AddWithValue("@CustomerID", CompanyNameComboBox.Text)
                cmd.Parameters.AddWithValue("@OrderID", orderid)
                cmd.ExecuteNonQuery()
            Catch ex As SqlClient.SqlException
                ' ErrorCode is the HRESULT shared by SqlException, so this message shows for any
                ' SQL error here.
                If ex.ErrorCode = "-2146232060" Then
                    MsgBox("修复数据库.CODE:Orders->OrdersID ")
                End If

            End Try
        Catch ex As Exception
        Finally
            con.Close()
        End Try


        FormOrders.StatusComboBox.SelectedIndex = 3
        FormOrders.SubtotalLabel1.Text = 0

        ' Payment fields are zeroed before the click so the order settles with nothing paid.
        FormPay.TextBoxVISA.Text = 0
        FormPay.TextBoxPay.Text = 0
        FormPay.TextBoxOthers.Text = 0

        FormPay.ButtonPayOk.PerformClick()
        FormOrders.Close()

        Me.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.CustomersTableAdapter.Fill(Me.Res_dataDataSet.Customers)
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub ButtonAddCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddCliente.Click
        ' The dialog blocks. The list is then refilled so the new customer can be selected by
        ' phone.
        FormAddCustomer.ShowDialog()
        Me.CustomersTableAdapter.FillBy1(Me.Res_dataDataSet.Customers)
        CompanyNameComboBox.Text = FormAddCustomer.PhoneTextBox.Text
        FormAddCustomer.Close()
    End Sub
End Class
