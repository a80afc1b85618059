Imports System.Data.SqlClient

' Debts on a customer's account: the total per customer, a part payment, an order put on account and paid back in Orders.
<Collection("db")>
Public Class CustomerDebtTests
    Private ReadOnly cs As String

    Public Sub New(fixture As SqlServerFixture)
        cs = fixture.ConnectionString
        Global.RestauranteSQL.My.MySettings.Default.Item("ConnectionString") = cs
        Global.RestauranteSQL.My.MySettings.Default.pay_delay_details = False
        ' The receipts are shown in FormDEBUG instead of printed.
        Global.RestauranteSQL.My.MySettings.Default.PrintTicket = True
        Global.RestauranteSQL.My.MySettings.Default.PRINT_PREVIEW = True
        Exec("DELETE FROM CustomerPayDelay")
        Exec("DELETE FROM Orders_pay_delay")
        Exec("DELETE FROM Orders_pay_delay_Details")
    End Sub

    Private Sub AddDebt(cid As Integer, orderId As Integer, subTotal As Decimal, paid As Decimal)
        Exec("INSERT INTO CustomerPayDelay (RequiredDate, OrderID, CustomerID, CompanyName, SubTotal, Employe, Remark, Paid) " &
             "VALUES (@p0, @p1, @p2, N'Client', @p3, N'admin', N'', @p4)", Today, orderId, cid, subTotal, paid)
    End Sub

    Private Function Debt(cid As Integer) As Decimal
        Dim o As Object = Exec("SELECT SUM(SubTotal - Paid) FROM CustomerPayDelay WHERE CustomerID = @p0", cid)
        Return If(IsDBNull(o), 0D, CDec(o))
    End Function

    Private Sub Pay(cid As Integer, amount As String, Optional tickAll As Boolean = True)
        Using f As New FormOrderPayDelayPay
            f.cid_load(cid)
            f.Show()
            If tickAll Then f.ButtonCheckAll.PerformClick()
            f.TextBoxPay.Text = amount
            f.ButtonPayOk.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub DebtTotalPerCustomer()
        AddDebt(3, 1, 20D, 0D)
        AddDebt(3, 2, 10D, 4D)
        AddDebt(4, 3, 7D, 7D)
        Using f As New FormOrderPayDelaySuma
            f.Show()
            Dim rows = f.Res_dataDataSet.CustomerPayDelaySuma
            Assert.Equal(1, rows.Count)
            Assert.Equal(26D, rows(0).Total)
        End Using
    End Sub

    <Fact>
    Public Sub PartPaymentThenTheRest()
        AddDebt(5, 11, 20D, 5D)
        AddDebt(5, 12, 8D, 0D)
        Pay(5, "10")
        Assert.Equal(13D, Debt(5))
        Assert.Contains("Entrada Total", CType(Application.OpenForms("FormDEBUG"), FormDEBUG).RichTextBox1.Text)
        Pay(5, "13")
        Assert.Equal(0D, Debt(5))
    End Sub

    <Fact>
    Public Sub PaymentWithNoTicketTickedIsRefused()
        AddDebt(6, 21, 20D, 0D)
        Using Answer(DialogResult.Yes)
            Pay(6, "5", False)
            ' With the ticket ticked but no amount typed.
            Pay(6, "")
        End Using
        Assert.Equal(20D, Debt(6))
    End Sub

    ' Table 8's order (12.00 + 2.50) goes on Ana's account through 后付 in FormPay: it is settled and
    ' leaves the day's orders. Paid in full, it is back in Orders, paid, and the debt is gone.
    <Fact>
    Public Sub OrderOnAccountThenPaidIsBackInOrders()
        Exec("DELETE FROM Customers WHERE CustomerID = N'612000041'")
        Exec("INSERT INTO Customers (CustomerID, CompanyName, Phone) VALUES (N'612000041', N'Ana Lopez', N'612000041')")
        Exec("DELETE FROM Products WHERE UserCode IN (N'7031', N'7032')")
        Exec("INSERT INTO Products (UserCode, ProductName, UnitPrice, CategoryID) VALUES (N'7031', N'Paella', 12, 1), (N'7032', N'Cerveza', 2.5, 1)")
        customer_id = "8"
        Load_Order_id = 0
        Dim f = Global.RestauranteSQL.My.MyProject.Forms.FormOrders
        f.Show()
        Pump(Function() f.OrderIDTextBox.Text <> "")
        For Each code As String In {"7031", "7032"}
            CType(f.Order_DetailsBindingSource.AddNew(), DataRowView)("UserCode") = code
            Pump(Function() Not f.TimerUserCodeFromProduct.Enabled)
        Next
        Dim id As Integer = CInt(f.OrderIDTextBox.Text)
        Dim pay = Global.RestauranteSQL.My.MyProject.Forms.FormPay, onAccount = Global.RestauranteSQL.My.MyProject.Forms.OrderPayDelayAdd
        Dim answers As Timer = Nothing
        ' A timer doesn't tick while its Tick runs: one for each dialog.
        Dim t As New Timer With {.Interval = 100, .Enabled = True}, t2 As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler t.Tick, Sub()
                               If Not pay.Visible Then Return
                               t.Enabled = False
                               pay.ButtonPayLater.PerformClick()
                               ' Yes to cancelling the order on the order form (and closes a FormPay left open).
                               answers = Answer(DialogResult.Yes)
                           End Sub
        AddHandler t2.Tick, Sub()
                                If Not onAccount.Visible Then Return
                                t2.Enabled = False
                                onAccount.CompanyNameComboBox.SelectedValue = "612000041"
                                onAccount.ButtonAdd.PerformClick()
                            End Sub
        f.ButtonPAY.PerformClick()
        answers.Dispose()
        Assert.True(f.paid)
        Assert.False(pay.Visible)
        Assert.Equal(0, Exec("SELECT COUNT(*) FROM Orders WHERE OrderID = @p0", id))
        Assert.Equal(14.5D, CDec(Exec("SELECT SubTotal FROM Orders_pay_delay WHERE OrderID = @p0 AND CustomerID = N'612000041'", id)))
        f.Dispose()
        Using p As New FormOrderPayDelay_Pay
            p.cid_load(612000041)
            p.Show()
            p.ButtonCheckAll.PerformClick()
            Using Answer(DialogResult.Yes)
                p.ButtonPayOk.PerformClick()
            End Using
        End Using
        Assert.Equal("已结账", Exec("SELECT Status FROM Orders WHERE OrderID = @p0", id))
        Assert.Equal("后付", Exec("SELECT PayMode FROM Orders WHERE OrderID = @p0", id))
        Assert.Equal(14.5D, CDec(Exec("SELECT Cash FROM Orders WHERE OrderID = @p0", id)))
        Assert.Equal(2, Exec("SELECT COUNT(*) FROM [Order Details] WHERE OrderID = @p0", id))
        Assert.Equal(0, Exec("SELECT COUNT(*) FROM Orders_pay_delay") + Exec("SELECT COUNT(*) FROM Orders_pay_delay_Details"))
    End Sub
End Class
