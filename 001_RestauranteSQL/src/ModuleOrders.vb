''' <summary>
''' What the order screens share: the pause between two UI steps, the ticket date formats,
''' finding a product by the code typed for an order line or by the search box, the lines of a
''' cancelled order and the empty boxes of their bindings.
''' </summary>
Module ModuleOrders

    ''' <summary>
    ''' The values of My.Settings.DateFormat: 0 prints d/M/yyyy, 1 the culture's general date and
    ''' time ("g"), 2 its full date and time ("f").
    ''' </summary>
    Public Enum ComBoDateFormat
        Spanish_DateFormat = 0
        numericShortDateLongTime = 1
        numericShortDate = 2
    End Enum

    ''' <summary>
    ''' Blocks the calling thread for ms milliseconds.
    ''' </summary>
    Public Sub Sleep(ByVal ms As Integer)
        System.Threading.Thread.Sleep(ms)
    End Sub

    ''' <summary>
    ''' The product whose UserCode or BarCode is code, with its category's kitchen flags, or Nothing
    ''' when no product has that code.
    ''' </summary>
    Public Function ProductByCode(ByVal code As String) As DataRow
        Dim t As New DataTable
        Using da As New SqlClient.SqlDataAdapter("SELECT Products.ProductID, Products.UserCode, Products.ProductName, Products.ProductName2, Products.UnitPrice, Products.Discount, Products.Tax, Categories.PrintCookTicket, Categories.PrintCookTicket2 FROM Products LEFT JOIN Categories ON Products.CategoryID = Categories.CategoryID WHERE (Products.UserCode = @Code) OR (Products.BarCode = @Code)", My.Settings.ConnectionString)
            da.SelectCommand.Parameters.AddWithValue("@Code", code)
            da.Fill(t)
        End Using
        If t.Rows.Count = 0 Then Return Nothing
        Return t.Rows(0)
    End Function

    ''' <summary>
    ''' Makes line (an Order Details row) a line of product p: its code, name, price, discount and
    ''' tax. A line without a quantity, or with 0, gets 1.
    ''' </summary>
    Public Sub FillOrderLine(ByVal line As DataRow, ByVal p As DataRow)
        line("ProductID") = p("ProductID")
        line("UserCode") = p("UserCode")
        line("ProductName") = p("ProductName")
        line("UnitPrice") = p("UnitPrice")
        line("Discount") = IIf(IsDBNull(p("Discount")), 0, p("Discount"))
        line("Tax") = IIf(IsDBNull(p("Tax")), 0, p("Tax"))
        If IsDBNull(line("Quantity")) OrElse CDbl(line("Quantity")) = 0 Then line("Quantity") = 1
    End Sub

    ''' <summary>
    ''' Deletes the lines of an order whose row a cancel deleted (noShowDel), or the next order,
    ''' which takes its number, would have them.
    ''' </summary>
    Public Sub DeleteOrderLines(ByVal orderID As Integer)
        Using con As New SqlClient.SqlConnection(My.Settings.ConnectionString), cmd As New SqlClient.SqlCommand("DELETE FROM [Order Details] WHERE OrderID = @OrderID", con)
            cmd.Parameters.AddWithValue("@OrderID", orderID)
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' The products of an order form whose name (or also code, with OrderSerchMenuSQL_IncUC) holds
    ''' text, or starts with it unless OrderSerchMenuSQLall is set: the search boxes of FormOrders
    ''' and FormTouchOrders.
    ''' </summary>
    Public Sub FindProducts(ByVal ProductsTableAdapter As res_dataDataSetTableAdapters.ProductsTableAdapter, ByVal Products As res_dataDataSet.ProductsDataTable, ByVal text As String)
        If Not My.Settings.OrderSerchMenuSQLall Then
            ProductsTableAdapter.FillByName(Products, text & "%")
        ElseIf My.Settings.OrderSerchMenuSQL_IncUC Then
            ProductsTableAdapter.FillByNameUsercode(Products, "%" & text & "%")
        Else
            ProductsTableAdapter.FillByName(Products, "%" & text & "%")
        End If
    End Sub

    ''' <summary>
    ''' A binding's Parse: an empty box is no value (DBNull), as it is on Windows; Mono's bindings
    ''' refuse it for a number or a date, and the refusal stops every validation, closing too.
    ''' </summary>
    Public Sub EmptyIsNull(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If e.Value Is Nothing OrElse e.Value.ToString = "" Then e.Value = DBNull.Value
    End Sub

    ''' <summary>
    ''' Mono's grid shows no lines through a relation, so a lines grid is bound to its lines table:
    ''' lines shows the rows whose key is that of orders' current row (none without one).
    ''' </summary>
    Public Sub ShowLinesOf(ByVal orders As BindingSource, ByVal lines As BindingSource, ByVal key As String)
        Dim row As DataRowView = orders.Current
        lines.Filter = key & " = " & If(row Is Nothing OrElse IsDBNull(row(key)), -1, row(key))
    End Sub

End Module
