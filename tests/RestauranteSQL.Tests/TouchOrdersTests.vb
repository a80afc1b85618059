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
        Dim f As FormTouchOrders = OpenTable()
        Dim id As String = f.OrderIDTextBox.Text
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

    <Fact>
    Public Sub PaymentOnTheTouchPadShowsChangeAndTheTableIsPaid()
        Dim f As FormTouchOrders = OpenTable()
        Dim id As String = f.OrderIDTextBox.Text, paidStatus As String = f.StatusComboBox.Items(2).ToString
        Keys(f.ButtonEnter, f.ButtonPad_Num1, f.ButtonPad_Num2, f.ButtonPad_Enter)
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
        Assert.Equal(FormatNumber2(8), change)
        Assert.Equal(paidStatus, Exec("SELECT Status FROM Orders WHERE OrderID = " & id).ToString)
        Assert.Equal(12D, CDec(Exec("SELECT Cash FROM Orders WHERE OrderID = " & id)))
        Assert.Equal("Dinero", Exec("SELECT PayMode FROM Orders WHERE OrderID = " & id))
    End Sub

    <Fact>
    Public Sub TableOpenedAgainShowsItsOrderAndCancelRemovesItsLines()
        Exec("DELETE FROM Orders WHERE CustomerID = N'9'")
        Dim main As New res_dataDataSet
        ModuleMainWindow.OpenTable("9", main, True)
        Dim f As FormTouchOrders = RestauranteSQL.My.MyProject.Forms.FormTouchOrders
        Pump(Function() f.OrderIDTextBox.Text <> "" And f.TabControl_Categories.TabCount > 0)
        Dim id As String = f.OrderIDTextBox.Text
        Keys(f.ButtonEnter, f.ButtonPad_Num1, f.ButtonPad_Num2, f.ButtonPad_Enter)
        f.Close()
        ' At once, before the main window's refresh: the table's open order, not a second one.
        ModuleMainWindow.OpenTable("9", main, True)
        f = RestauranteSQL.My.MyProject.Forms.FormTouchOrders
        Pump(Function() f.OrderIDTextBox.Text <> "")
        Assert.Equal(id, f.OrderIDTextBox.Text)
        Using Answer(DialogResult.Yes)
            f.ButtonRemove.PerformClick()
        End Using
        Assert.Equal(0, Exec("SELECT COUNT(*) FROM Orders WHERE OrderID = " & id) + Exec("SELECT COUNT(*) FROM [Order Details] WHERE OrderID = " & id))
    End Sub
End Class
