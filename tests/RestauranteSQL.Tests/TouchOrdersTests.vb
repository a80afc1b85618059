Imports System.Reflection
Imports RestauranteSQL

''' <summary>
''' The touch order screen (FormTouchOrders) as FormTouchMain opens it for table 7: products added
''' by tapping a category and a product, by the code keypad, by the search box and by a code typed
''' there, a quantity changed on the keypad, a tap on an empty code, and payment in FormTouch_Pay
''' with change; table 9 opened again from the main windows' routine right after its order closed,
''' and that order cancelled.
''' </summary>
<Collection("db")>
Public Class TouchOrdersTests
    Private ReadOnly ConStr As String
    Private ReadOnly Cat As Integer

    Public Sub New(ByVal db As SqlServerFixture)
        ConStr = db.ConnectionString
        RestauranteSQL.My.MySettings.Default.Item("ConnectionString") = ConStr
        With RestauranteSQL.My.MySettings.Default
            .PrintTicket = False
            .Attach = False
            .NoCashTerminal = True
            .UseGDI_MenuSelector = True
            .PayFormStay = False
        End With
        EmployeName = "admin"
        ' SQL_quiry1's connection was made when ModuleMain first ran, which may be before the line above.
        ConPublic = New SqlClient.SqlConnection(ConStr)
        Exec("DELETE FROM Products")
        Exec("DELETE FROM Categories")
        Cat = Exec("INSERT INTO Categories (CategoryName) VALUES (N'Bebidas'); SELECT SCOPE_IDENTITY()")
        Exec("INSERT INTO Products (UserCode, ProductName, UnitPrice, CategoryID) VALUES (N'11', N'Agua', 2.5, " & Cat & ")")
        Exec("INSERT INTO Products (UserCode, ProductName, UnitPrice, CategoryID) VALUES (N'12', N'Paella', 12, " & Cat & ")")
    End Sub

    ''' <summary>Raises a control's event as a tap does (OnMouseClick, OnCellClick).</summary>
    Private Shared Sub Tap(ByVal c As Control, ByVal onEvent As String, ByVal e As EventArgs)
        c.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    Private Shared Function OpenTable() As FormTouchOrders
        customer_id = "7"
        Load_Order_id = 0
        Dim f As FormTouchOrders = RestauranteSQL.My.MyProject.Forms.FormTouchOrders
        f.Show()
        f.load_orders()
        Pump(Function() f.OrderIDTextBox.Text <> "" And f.TabControl_Categories.TabCount > 0)
        Return f
    End Function

    Private Shared Sub Keys(ByVal ParamArray buttons() As Button)
        For Each b As Button In buttons
            b.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub OrderBuiltByTapsAndKeypadHasItsTotal()
        ' With the lock for several terminals, whose row for the new order is written at once.
        RestauranteSQL.My.MySettings.Default.OrderMultiAntiLock = True
        Dim f As FormTouchOrders = OpenTable()
        RestauranteSQL.My.MySettings.Default.OrderMultiAntiLock = False
        Dim id As String = f.OrderIDTextBox.Text
        Assert.Equal(Environment.MachineName, Exec("SELECT ShipCity FROM Orders WHERE OrderID = " & id))
        Tap(f.TabControl_Categories, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Dim agua As ListViewItem = f.ListViewTable.Items(0)
        Assert.Equal("11", agua.ToolTipText)
        Dim r As Drawing.Rectangle = agua.Bounds
        Tap(f.ListViewTable, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, r.X + 2, r.Y + 2, 0))
        Tap(f.Order_DetailsDataGridView, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        Keys(f.PanelInput1_ButtonADD, f.PanelInput1_ButtonOK)
        Keys(f.ButtonEnter, f.ButtonPad_Num1, f.ButtonPad_Num2, f.ButtonPad_Jia, f.ButtonPad_Enter)
        Keys(f.ButtonPad_Enter)
        Assert.Equal(2, f.Order_DetailsBindingSource.Count)
        Assert.Equal(FormatNumber2(2 * 2.5 + 2 * 12), f.SubtotalLabel1.Text)
        f.Close()
        Assert.Equal(4D, CDec(Exec("SELECT SUM(Quantity) FROM [Order Details] WHERE OrderID = " & id)))
    End Sub

    ''' <summary>Types text in the search box and presses Enter there.</summary>
    Private Shared Sub Search(ByVal f As FormTouchOrders, ByVal text As String)
        f.TextBoxSerch.Text = text
        Tap(f.TextBoxSerch, "OnKeyDown", New KeyEventArgs(Windows.Forms.Keys.Enter))
    End Sub

    <Fact>
    Public Sub SearchBoxFindsTheProductThatEnterAdds()
        Dim f As FormTouchOrders = OpenTable()
        ' The search box and the product list lie inside the panel that holds them, on screen.
        Assert.True(f.PanelSerch.ClientRectangle.Contains(Drawing.Rectangle.Union(f.TextBoxSerch.Bounds, f.ProductsDataGridView.Bounds)))
        Search(f, "Pae")
        Assert.Equal("Paella", f.Order_DetailsBindingSource(0)("ProductName"))
        Assert.Equal(FormatNumber2(12), f.SubtotalLabel1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub CodeTypedInTheSearchBoxBecomesALine()
        Dim f As FormTouchOrders = OpenTable()
        Search(f, "11")
        Pump(Function() f.Order_DetailsBindingSource.Count > 0)
        Assert.Equal("Agua", f.Order_DetailsBindingSource(0)("ProductName"))
        Assert.Equal(FormatNumber2(2.5), f.SubtotalLabel1.Text)
        Assert.Equal("", f.TextBoxSerch.Text)
        f.Close()
    End Sub

    ''' <summary>Pays 20 on FormTouch_Pay's keypad and returns the change it showed.</summary>
    Private Shared Function PayTwenty(ByVal f As FormTouchOrders) As String
        Dim pay As FormTouch_Pay = RestauranteSQL.My.MyProject.Forms.FormTouch_Pay, change As String = ""
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               If Not pay.Visible Then Exit Sub
                               t.Stop()
                               Keys(pay.ButtonPad_Num2, pay.ButtonPad_Num0)
                               change = pay.TextBoxChange.Text
                               pay.ButtonPayOk.PerformClick()
                           End Sub
        t.Start()
        f.ButtonPAY.PerformClick()
        Return change
    End Function

    <Fact>
    Public Sub PaymentOnTheTouchPadShowsChangeAndTheTableIsPaid()
        Dim f As FormTouchOrders = OpenTable()
        Dim id As String = f.OrderIDTextBox.Text, paidStatus As String = f.StatusComboBox.Items(2).ToString
        Keys(f.ButtonEnter, f.ButtonPad_Num1, f.ButtonPad_Num2, f.ButtonPad_Enter)
        Assert.Equal(FormatNumber2(8), PayTwenty(f))
        Assert.Equal(paidStatus, Exec("SELECT Status FROM Orders WHERE OrderID = " & id).ToString)
        Assert.Equal(12D, CDec(Exec("SELECT Cash FROM Orders WHERE OrderID = " & id)))
        Assert.Equal("Dinero", Exec("SELECT PayMode FROM Orders WHERE OrderID = " & id))
    End Sub

    ''' <summary>
    ''' Table cid opened from the main windows' routine: a new order of an Agua, closed, and at once
    ''' (before the main window's refresh) opened again, with a Paella added.
    ''' </summary>
    Private Shared Function Reopened(ByVal cid As String) As FormTouchOrders
        Exec("DELETE FROM Orders WHERE CustomerID = @p0", cid)
        Dim main As New res_dataDataSet
        ModuleMainWindow.OpenTable(cid, main, True)
        Dim f As FormTouchOrders = RestauranteSQL.My.MyProject.Forms.FormTouchOrders
        Pump(Function() f.OrderIDTextBox.Text <> "" And f.TabControl_Categories.TabCount > 0)
        Keys(f.ButtonEnter, f.ButtonPad_Num1, f.ButtonPad_Num1, f.ButtonPad_Enter)
        f.Close()
        ModuleMainWindow.OpenTable(cid, main, True)
        f = RestauranteSQL.My.MyProject.Forms.FormTouchOrders
        Pump(Function() f.OrderIDTextBox.Text <> "")
        Keys(f.ButtonEnter, f.ButtonPad_Num1, f.ButtonPad_Num2, f.ButtonPad_Enter)
        Return f
    End Function

    <Fact>
    Public Sub TableOpenedAgainShowsItsOrderAndCancelRemovesItsLines()
        Dim f As FormTouchOrders = Reopened("9")
        Dim id As String = f.OrderIDTextBox.Text
        ' The table's open order with its line, not a second order.
        Assert.Equal(1, CInt(Exec("SELECT COUNT(*) FROM Orders WHERE CustomerID = N'9'")))
        Assert.Equal(2, f.Order_DetailsBindingSource.Count)
        Using Answer(DialogResult.Yes)
            f.ButtonRemove.PerformClick()
        End Using
        Assert.Equal(0, Exec("SELECT COUNT(*) FROM Orders WHERE OrderID = " & id) + Exec("SELECT COUNT(*) FROM [Order Details] WHERE OrderID = " & id))
    End Sub

    <Fact>
    Public Sub ReopenedOrderPaidIsSavedPaidWithItsNewTotal()
        Dim f As FormTouchOrders = Reopened("10")
        Dim id As String = f.OrderIDTextBox.Text
        Assert.Equal(FormatNumber2(20 - 14.5), PayTwenty(f))
        Assert.Equal("已结账", Exec("SELECT Status FROM Orders WHERE OrderID = " & id))
        Assert.Equal(14.5D, CDec(Exec("SELECT SubTotal FROM Orders WHERE OrderID = " & id)))
    End Sub

    <Fact>
    Public Sub NoToTheCancelQuestionKeepsTheOrderWithItsNewLine()
        Dim f As FormTouchOrders = Reopened("11")
        Dim id As String = f.OrderIDTextBox.Text
        Using Answer(DialogResult.No)
            f.ButtonRemove.PerformClick()
        End Using
        Assert.Equal("服务中", Exec("SELECT Status FROM Orders WHERE OrderID = " & id))
        Assert.Equal(2, CInt(Exec("SELECT COUNT(*) FROM [Order Details] WHERE OrderID = " & id)))
    End Sub
End Class
