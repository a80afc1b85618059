Imports RestauranteSQL

''' <summary>
''' Ordering: lines made from product codes and their total, payment with change (a short one refused),
''' and a code no product has; codes typed into the order grid, a line removed from it, and the order cancelled.
''' </summary>
<Collection("db")>
Public Class OrdersTests
    Private ReadOnly ConStr As String

    Public Sub New(ByVal db As SqlServerFixture)
        ConStr = db.ConnectionString
        RestauranteSQL.My.MySettings.Default.Item("ConnectionString") = ConStr
        EmployeName = "admin"
        Exec("DELETE FROM Products WHERE UserCode IN (N'7011', N'7012')")
        Exec("DELETE FROM [Order Details] WHERE OrderID = 900")
        Exec("DELETE FROM Orders WHERE OrderID = 900")
        Exec("INSERT INTO Products (UserCode, ProductName, UnitPrice, CategoryID) VALUES (N'7011', N'Agua', 2.5, 1)")
        Exec("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, CategoryID) VALUES (N'7012', N'8400000070120', N'Paella', 12, 1)")
    End Sub

    <Fact>
    Public Sub NewOrderWithTwoLinesHasItsTotal()
        Dim ds As New res_dataDataSet
        Dim order As DataRow = ds.Orders.NewRow()
        order("OrderID") = 900 : order("CustomerID") = "5" : order("TaxInclude") = False
        ds.Orders.Rows.Add(order)
        For Each code As String In {"7011", "8400000070120"}
            Dim line As DataRow = ds.Order_Details.NewRow()
            line("OrderID") = 900
            FillOrderLine(line, ProductByCode(code))
            ds.Order_Details.Rows.Add(line)
        Next
        Assert.Equal(14.5D, CDec(ds.Order_Details.Compute("SUM(Subtotal)", "OrderID = 900")))
        Call New res_dataDataSetTableAdapters.OrdersTableAdapter().Update(ds.Orders)
        Call New res_dataDataSetTableAdapters.Order_DetailsTableAdapter().Update(ds.Order_Details)
        Assert.Equal(2, CInt(Exec("SELECT COUNT(*) FROM [Order Details] WHERE OrderID = 900")))
    End Sub

    <Fact>
    Public Sub PaymentShowsChangeAndMarksTheOrderPaid()
        Dim pay As New FormPay
        pay.Show()
        pay.TextBoxTTOTAL.Text = "23.50"
        ' 10.00 cash and 10.00 by card are short of 23.50: refused with a message, the order stays open.
        pay.TextBoxPay.Text = "10"
        pay.TextBoxVISA.Text = "10"
        Using Answer(DialogResult.OK)
            pay.ButtonPayOk.PerformClick()
        End Using
        Assert.True(pay.Visible)
        Assert.False(RestauranteSQL.My.MyProject.Forms.FormOrders.paid)
        pay.TextBoxVISA.Text = "0"
        pay.TextBoxPay.Text = "50"
        Assert.Equal(FormatNumber2(26.5), pay.TextBoxChange.Text)
        pay.ButtonPayOk.PerformClick()
        Assert.True(RestauranteSQL.My.MyProject.Forms.FormOrders.paid)
        Assert.Equal(2, RestauranteSQL.My.MyProject.Forms.FormOrders.StatusComboBox.SelectedIndex)
        Assert.Equal(5D, FormPay.Change(25, 0, 20, 10))
    End Sub

    <Fact>
    Public Sub UnknownCodeIsRefused()
        Dim f As FormOrders = NewOrder("5")
        CType(f.Order_DetailsBindingSource.AddNew(), DataRowView)("UserCode") = "7999"
        Pump(Function() Not f.TimerUserCodeFromProduct.Enabled)
        For Each line As DataRowView In f.Order_DetailsBindingSource.List
            Assert.NotEqual("7999", line("UserCode").ToString)
        Next
        Assert.StartsWith("7999", f.MsgToolStripStatusLabel.Text)
        Assert.Null(ProductByCode("7999"))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub CodesTypedInTheGridMakeTheOrder()
        Dim f As FormOrders = NewOrder("6")
        Dim g As DataGridView = f.Order_DetailsDataGridView
        TypeCodes(f, "7011", "8400000070120")
        Assert.Equal(3, g.RowCount)
        Assert.Equal(FormatNumber2(14.5), f.SubtotalLabel1.Text)
        ' Paid cash and card through FormPay: 10.00 each for 14.50 gives 5.50 change, and the order is saved paid,
        ' with its pay mode, which the day report shows.
        Dim change As String = Nothing
        Dim t As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler t.Tick, Sub()
                               If Not RestauranteSQL.My.MyProject.Forms.FormPay.Visible Then Return
                               t.Enabled = False
                               Dim pay = RestauranteSQL.My.MyProject.Forms.FormPay
                               pay.TextBoxPay.Text = "10"
                               pay.TextBoxVISA.Text = "10"
                               change = pay.TextBoxChange.Text
                               pay.ButtonPayOk.PerformClick()
                           End Sub
        Dim id As Integer = CInt(f.OrderIDTextBox.Text)
        f.ButtonPAY.PerformClick()
        t.Dispose()
        Assert.Equal(FormatNumber2(5.5), change)
        Pump(Function() CStr(Exec("SELECT Status FROM Orders WHERE OrderID = " & id)) = "已结账")
        Assert.Equal("已结账", Exec("SELECT Status FROM Orders WHERE OrderID = " & id))
        Assert.Equal(2, CInt(Exec("SELECT COUNT(*) FROM [Order Details] WHERE OrderID = " & id)))
        f.Dispose()
        Using r As New FormDayReport
            r.Show()
            r.refresh_day()
            Assert.Equal("Dinero VISA", r.Order_Subtotals_DayDataGridView.Rows.Cast(Of DataGridViewRow).Single(Function(row) row.Cells("OrderID").Value = id).Cells("PayMode").Value)
        End Using
    End Sub

    <Fact>
    Public Sub LineRemovedFromTheGridLeavesTheOrderAndItsTotal()
        Dim f As FormOrders = NewOrder("4")
        ' A new order: no total yet as the code reads it, and the logged-in user as its waiter.
        Assert.Equal("0.00", f.SubtotalLabel1.Text)
        Assert.Equal(EmployeName, f.TextBoxEmploye.Text)
        TypeCodes(f, "7011", "7012", "7011")
        f.Order_DetailsDataGridView.CurrentCell = f.Order_DetailsDataGridView.Rows(1).Cells("UserCode_Orders")
        f.ButtonDelLine.PerformClick()
        Assert.Equal(FormatNumber2(5), f.SubtotalLabel1.Text)
        Assert.Equal(3, f.Order_DetailsBindingSource.Count)
        ' Return saves the two lines left and closes the window.
        Dim id As Integer = CInt(f.OrderIDTextBox.Text)
        f.ButtonReturn.PerformClick()
        Pump(Function() f.IsDisposed)
        Assert.True(f.IsDisposed)
        Assert.Equal(2, CInt(Exec("SELECT COUNT(*) FROM [Order Details] WHERE OrderID = " & id)))
        Assert.Equal(5D, CDec(Exec("SELECT SubTotal FROM Orders WHERE OrderID = " & id)))
        Assert.Equal(EmployeName, Exec("SELECT Employe FROM Orders WHERE OrderID = " & id))
        ' The ticket counts the two Agua as 2.
        Dim t As FormOrdersTicket = RestauranteSQL.My.MyProject.Forms.FormOrdersTicket
        t.Show() : t.PrintTicket(id) : t.Close()
        Assert.StartsWith("2x", TicketNew)
    End Sub

    <Fact>
    Public Sub CancelledOrderTakesItsLinesAway()
        Dim f As FormOrders = NewOrder("2")
        TypeCodes(f, "7011")
        Dim id As Integer = CInt(f.OrderIDTextBox.Text)
        f.ButtonReturn.PerformClick()
        Pump(Function() f.IsDisposed)
        Load_Order_id = id
        f = RestauranteSQL.My.MyProject.Forms.FormOrders
        f.Show()
        Pump(Function() f.Order_DetailsBindingSource.Count = 2)
        Using Answer(DialogResult.Yes)
            f.ButtonRemove.PerformClick()
            Pump(Function() f.IsDisposed)
        End Using
        Assert.Equal(0, CInt(Exec("SELECT COUNT(*) FROM Orders WHERE OrderID = " & id)) + CInt(Exec("SELECT COUNT(*) FROM [Order Details] WHERE OrderID = " & id)))
    End Sub

    ''' <summary>FormOrders opened on a new order for a table, as the main windows open it.</summary>
    Private Shared Function NewOrder(ByVal table As String) As FormOrders
        customer_id = table
        Load_Order_id = 0
        Dim f As FormOrders = RestauranteSQL.My.MyProject.Forms.FormOrders
        f.Show()
        Pump(Function() f.OrderIDTextBox.Text <> "")
        Return f
    End Function

    ''' <summary>Types each code into the order grid's empty last line, as the keyboard does.</summary>
    Private Shared Sub TypeCodes(ByVal f As FormOrders, ByVal ParamArray codes() As String)
        Dim g As DataGridView = f.Order_DetailsDataGridView
        For Each code As String In codes
            g.Focus()
            g.CurrentCell = g.Rows(g.RowCount - 1).Cells("UserCode_Orders")
            g.BeginEdit(False)
            g.EditingControl.Text = code
            g.NotifyCurrentCellDirty(True)
            g.EndEdit()
            Pump(Function() Not f.TimerUserCodeFromProduct.Enabled)
        Next
    End Sub
End Class
