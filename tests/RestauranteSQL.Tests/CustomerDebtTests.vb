Imports System.Data.SqlClient

' Debts on a customer's account: the total per customer, a part payment, a paid debt back in Orders.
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
        End Using
        Assert.Equal(20D, Debt(6))
    End Sub

    <Fact>
    Public Sub PaidDebtMovesBackToOrders()
        Exec("DELETE FROM Orders WHERE OrderID = 31")
        Exec("DELETE FROM [Order Details] WHERE OrderID = 31")
        Exec("INSERT INTO Orders (OrderID, CustomerID, Status, SubTotal, TaxInclude) VALUES (31, N'612000031', N'被注销', 0, 0)")
        Exec("INSERT INTO Orders_pay_delay (OrderID, CustomerID, OrderDate, FacturaID, SubTotal, Body) VALUES (31, N'612000031', @p0, 0, 12.5, 2)", Today.AddDays(-3))
        Dim line As String = "INSERT INTO Orders_pay_delay_Details (OrderID, UserCode, ProductName, UnitPrice, Quantity, Discount) VALUES (31, @p0, N'Sopa', 2.5, @p1, 0)"
        Exec(line, "7", 2)
        Exec(line, "8", 3)
        Using f As New FormOrderPayDelay_Pay
            f.cid_load(612000031)
            f.Show()
            f.ButtonCheckAll.PerformClick()
            Using Answer(DialogResult.Yes)
                f.ButtonPayOk.PerformClick()
            End Using
        End Using
        Assert.Equal("后付", Exec("SELECT PayMode FROM Orders WHERE OrderID = 31"))
        Assert.Equal(12.5D, CDec(Exec("SELECT Cash FROM Orders WHERE OrderID = 31")))
        Assert.Equal(5D, CDec(Exec("SELECT SUM(Quantity) FROM [Order Details] WHERE OrderID = 31")))
        Assert.Equal(0, Exec("SELECT COUNT(*) FROM Orders_pay_delay") + Exec("SELECT COUNT(*) FROM Orders_pay_delay_Details"))
    End Sub
End Class
