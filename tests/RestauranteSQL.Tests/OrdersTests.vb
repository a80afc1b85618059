Imports RestauranteSQL

''' <summary>
''' The keyboard order screen (FormOrders) as the main window opens it for table 5: lines added by
''' code, their total, payment with change, and a code no product has.
''' </summary>
<Collection("db")>
Public Class OrdersTests
    Private ReadOnly ConStr As String

    Public Sub New(ByVal db As SqlServerFixture)
        ConStr = db.ConnectionString
        RestauranteSQL.My.MySettings.Default.Item("ConnectionString") = ConStr
        EmployeName = "admin"
        Exec("DELETE FROM Products")
        Exec("INSERT INTO Products (UserCode, ProductName, UnitPrice, CategoryID) VALUES (N'11', N'Agua', 2.5, 1)")
        Exec("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, CategoryID) VALUES (N'12', N'8400000000012', N'Paella', 12, 1)")
    End Sub

    Private Sub Exec(ByVal sql As String)
        Using con As New SqlClient.SqlConnection(ConStr)
            con.Open()
            Call New SqlClient.SqlCommand(sql, con).ExecuteNonQuery()
        End Using
    End Sub

    Private Function Scalar(ByVal sql As String) As Object
        Using con As New SqlClient.SqlConnection(ConStr)
            con.Open()
            Return New SqlClient.SqlCommand(sql, con).ExecuteScalar()
        End Using
    End Function

    Private Shared Sub Pump(ByVal done As Func(Of Boolean))
        Dim start As Date = Now
        Do Until done() OrElse (Now - start).TotalSeconds > 10
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Shared Function NewOrder() As FormOrders
        customer_id = "5"
        Load_Order_id = 0
        Dim f As FormOrders = RestauranteSQL.My.MyProject.Forms.FormOrders
        f.Show()
        Pump(Function() f.OrderIDTextBox.Text <> "")
        Return f
    End Function

    ''' <summary>Puts a code in a new line, as typing it in the empty last line does.</summary>
    Private Shared Sub AddCode(ByVal f As FormOrders, ByVal code As String)
        f.BindingNavigatorAddNewItem1.PerformClick()
        f.Order_DetailsDataGridView.CurrentRow.Cells("UserCode_Orders").Value = code
        f.Order_DetailsBindingSource.EndEdit()
        Pump(Function() Not f.TimerUserCodeFromProduct.Enabled)
    End Sub

    <Fact>
    Public Sub NewOrderWithTwoLinesHasItsTotal()
        Dim f As FormOrders = NewOrder()
        Dim id As String = f.OrderIDTextBox.Text
        AddCode(f, "11")
        AddCode(f, "8400000000012")
        Assert.Equal(FormatNumber2(14.5), f.SubtotalLabel1.Text)
        f.Close()
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM [Order Details] WHERE OrderID = " & id)))
        Assert.Equal(14.5, CDbl(Scalar("SELECT SubTotal FROM Orders WHERE OrderID = " & id)))
    End Sub

    <Fact>
    Public Sub PaymentShowsChangeAndTheOrderIsPaid()
        Dim f As FormOrders = NewOrder()
        Dim id As String = f.OrderIDTextBox.Text, paidStatus As String = f.StatusComboBox.Items(2).ToString
        AddCode(f, "12")
        Dim pay As FormPay = RestauranteSQL.My.MyProject.Forms.FormPay, change As String = ""
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               If Not pay.Visible Then Exit Sub
                               t.Stop()
                               pay.TextBoxPay.Text = "20"
                               change = pay.TextBoxChange.Text
                               pay.ButtonPayOk.PerformClick()
                           End Sub
        t.Start()
        f.ButtonPAY.PerformClick()
        Assert.Equal(FormatNumber2(8), change)
        Assert.Equal(paidStatus, Scalar("SELECT Status FROM Orders WHERE OrderID = " & id).ToString)
        Assert.Equal(5D, FormPay.Change(25, 0, 20, 10))
    End Sub

    <Fact>
    Public Sub UnknownCodeIsRefused()
        Dim f As FormOrders = NewOrder()
        AddCode(f, "11")
        AddCode(f, "999")
        Assert.Equal(2, f.Order_DetailsDataGridView.RowCount)
        Assert.Equal(FormatNumber2(2.5), f.SubtotalLabel1.Text)
        f.Close()
    End Sub
End Class
