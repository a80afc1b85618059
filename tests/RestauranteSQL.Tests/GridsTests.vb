Imports RestauranteSQL

''' <summary>
''' The grids of history, data management, debts, expenses and income, street names and users, each
''' window opened as the program opens it: the rows listed, a row edited or typed in, and saved.
''' </summary>
<Collection("db")>
Public Class GridsTests

    Public Sub New(ByVal fixture As SqlServerFixture)
        Exec("DELETE FROM Orders_hitory WHERE OrderID IN (171, 172)")
        Exec("DELETE FROM Orders_hitory_Details WHERE OrderID IN (171, 172)")
        Exec("DELETE FROM Orders WHERE OrderID IN (161, 162)")
        Exec("DELETE FROM [Order Details] WHERE OrderID IN (161, 162)")
        For Each id As Integer In {171, 172, 161, 162}
            Dim hist As Boolean = id > 170
            Exec(If(hist, "INSERT INTO Orders_hitory (OrderID, CustomerID, OrderDate, FacturaID, SubTotal) VALUES (@p0, N'5', @p1, @p0, 9)",
                 "INSERT INTO Orders (OrderID, CustomerID, Status, OrderDate, SubTotal, TaxInclude) VALUES (@p0, N'5', N'已结账', @p1, 9, 0)"), id, Today)
            For Each code As String In {"A" & id, "B" & id}
                Exec("INSERT INTO " & If(hist, "Orders_hitory_Details", "[Order Details]") & " (OrderID, UserCode, ProductName, UnitPrice, Quantity, Discount) VALUES (@p0, @p1, N'Sopa', 4.5, 1, 0)", id, code)
            Next
        Next
    End Sub

    ' Opens a window as the main menu's item of that name does.
    Private Shared Sub Menu(ByVal item As String)
        ModuleMainWindow.MenuClick(New ToolStripMenuItem With {.Name = item}, Nothing, Nothing, New ListView, False)
    End Sub

    Private Shared Function RowOf(ByVal g As DataGridView, ByVal col As Object, ByVal value As Object) As Integer
        Return g.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(col).Value.ToString() = value.ToString()).Index
    End Function

    Private Shared Sub Type(ByVal g As DataGridView, ByVal row As Integer, ByVal col As String, ByVal text As String)
        g.CurrentCell = g.Rows(row).Cells(col)
        g.BeginEdit(False)
        g.EditingControl.Text = text
        g.NotifyCurrentCellDirty(True)
        g.EndEdit()
    End Sub

    <Fact>
    Public Sub HistoryListsTheOrdersAndTheSelectedOnesLinesAndSavesAnEdit()
        Dim d As FormHidtoryDetails = RestauranteSQL.My.MyProject.Forms.FormHidtoryDetails
        History(d, d.Orders_hitoryDataGridView, d.Orders_hitory_DetailsDataGridView, d.Orders_hitoryBindingNavigatorSaveItem)
        Dim h As FormHistorial = RestauranteSQL.My.MyProject.Forms.FormHistorial
        History(h, h.Orders_hitoryDataGridView, h.Orders_hitory_DetailsDataGridView, h.Orders_hitoryBindingNavigatorSaveItem)
    End Sub

    Private Shared Sub History(ByVal f As Form, ByVal g As DataGridView, ByVal lines As DataGridView, ByVal save As ToolStripItem)
        f.Show()
        Dim row As Integer = RowOf(g, "DataGridViewTextBoxColumn1", 172)
        g.CurrentCell = g.Rows(row).Cells(0)
        Assert.Equal({"A172", "B172"}, lines.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value.ToString()))
        Type(g, row, "DataGridViewTextBoxColumn2", f.Name)
        g.CurrentCell = g.Rows(RowOf(g, "DataGridViewTextBoxColumn1", 171)).Cells(0)
        save.PerformClick()
        Assert.Equal(f.Name, Exec("SELECT CustomerID FROM Orders_hitory WHERE OrderID = 172"))
        f.Close()
    End Sub

    <Fact>
    Public Sub DataManagementListsTheOrdersAndTheSelectedOnesLinesAndSavesAnEdit()
        Menu("数据管理ToolStripMenuItem")
        Dim f As FormDBorders = RestauranteSQL.My.MyProject.Forms.FormDBorders, g As DataGridView = f.OrdersDataGridView
        Dim row As Integer = RowOf(g, "DataGridViewTextBoxColumn1", 162)
        g.CurrentCell = g.Rows(row).Cells(0)
        Assert.Equal({"A162", "B162"}, f.Order_DetailsDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("DataGridViewTextBoxColumn43").Value.ToString()))
        Type(g, row, "DataGridViewTextBoxColumn21", "sin sal")
        g.CurrentCell = g.Rows(RowOf(g, "DataGridViewTextBoxColumn1", 161)).Cells(0)
        f.OrdersBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("sin sal", Exec("SELECT Remark FROM Orders WHERE OrderID = 162"))
        f.Close()
        Exec("DELETE FROM Orders WHERE OrderID IN (161, 162)")
        Exec("DELETE FROM [Order Details] WHERE OrderID IN (161, 162)")
    End Sub

    <Fact>
    Public Sub DebtsListTheCustomersOrdersAndTheSelectedOnesLines()
        Exec("DELETE FROM Orders_pay_delay WHERE OrderID IN (181, 182)")
        Exec("DELETE FROM Orders_pay_delay_Details WHERE OrderID IN (181, 182)")
        Exec("DELETE FROM Customers WHERE CustomerID = N'699000001'")
        Exec("INSERT INTO Customers (CustomerID, CompanyName, Phone) VALUES (N'699000001', N'Ana', N'699000001')")
        For Each id As Integer In {181, 182}
            Exec("INSERT INTO Orders_pay_delay (OrderID, CustomerID, OrderDate, FacturaID, SubTotal, Body) VALUES (@p0, N'699000001', @p1, 0, 9, 2)", id, Today)
            Exec("INSERT INTO Orders_pay_delay_Details (OrderID, UserCode, ProductName, UnitPrice, Quantity, Discount) VALUES (@p0, @p1, N'Vino', 9, 1, 0)", id, "V" & id)
        Next
        RestauranteSQL.My.MySettings.Default.CustomerPayDelay = False
        Menu("客户欠款管理ToolStripMenuItem")
        Dim f As FormOrderPayDelaySumaV2 = RestauranteSQL.My.MyProject.Forms.FormOrderPayDelaySumaV2
        f.Orders_pay_delay_sumaDataGridView.CurrentCell = f.Orders_pay_delay_sumaDataGridView.Rows(RowOf(f.Orders_pay_delay_sumaDataGridView, 1, "699000001")).Cells(0)
        Dim orders As DataGridView = f.Orders_pay_delayDataGridView
        Assert.Equal({"181", "182"}, orders.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value.ToString()))
        orders.CurrentCell = orders.Rows(1).Cells(0)
        Assert.Equal("V182", f.Orders_pay_delay_DetailsDataGridView.Rows.Cast(Of DataGridViewRow).Single().Cells(1).Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub ExpenseAndIncomeTypedInAreSavedWithTheirAmounts()
        Exec("DELETE FROM ExpenseIncome")
        Exec("INSERT INTO ExpenseIncome (Date, Value, Remark, Model) VALUES (@p0, 12.5, N'gas', N'支出')", Today)
        Exec("INSERT INTO ExpenseIncome (Date, Value, Remark, Model) VALUES (@p0, 30, N'luz', N'支出')", Today)
        Menu("费用及收入ToolStripMenuItem")
        Dim f As FinancialForm = RestauranteSQL.My.MyProject.Forms.FinancialForm
        ' The two expenses and the empty last line.
        Assert.Equal(3, f.ExpenseDataGridView.RowCount)
        Type(f.ExpenseDataGridView, 2, "Value1", "7.25")
        f.TabControl1.SelectedTab = f.TabPageIncome
        Pump(Function() f.IncomeDataGridView.Visible)
        Assert.Equal({"Date", "Remark", "Value1"}, f.IncomeDataGridView.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).Select(Function(c) c.DataPropertyName))
        Type(f.IncomeDataGridView, 0, "Value1", "40")
        f.IncomeDataGridView.CurrentCell = f.IncomeDataGridView.Rows(1).Cells("Value1")
        f.ButtonSave.PerformClick()
        Assert.Equal(49.75D, CDec(Exec("SELECT SUM(Value) FROM ExpenseIncome WHERE Model = N'支出'")))
        Assert.Equal(40D, CDec(Exec("SELECT SUM(Value) FROM ExpenseIncome WHERE Model = N'收入'")))
        ' The empty last lines, mistaken rows, are not saved.
        Assert.Equal(4, Exec("SELECT COUNT(*) FROM ExpenseIncome"))
        f.Close()
    End Sub

    <Fact>
    Public Sub StreetTypedInIsSavedAndAnEmptyOneIsDropped()
        Exec("DELETE FROM StreeName")
        Exec("INSERT INTO StreeName (StreeName) VALUES (N'Calle Mayor')")
        Exec("INSERT INTO StreeName (StreeName) VALUES (N'Gran Via')")
        Menu("街道名称ToolStripMenuItem")
        Dim f As FormStreeName = RestauranteSQL.My.MyProject.Forms.FormStreeName, g As DataGridView = f.StreeNameDataGridView
        Assert.Equal(2, g.RowCount)
        f.BindingNavigatorAddNewItem.PerformClick()
        Type(g, g.CurrentCell.RowIndex, "StreeName", "Calle Luna")
        f.BindingNavigatorAddNewItem.PerformClick()
        g.CurrentCell = g.Rows(0).Cells("StreeName")
        f.Close()
        Assert.True(f.IsDisposed)
        Assert.Equal(3, Exec("SELECT COUNT(*) FROM StreeName"))
        Assert.Equal(1, Exec("SELECT COUNT(*) FROM StreeName WHERE StreeName = N'Calle Luna'"))
    End Sub

    <Fact>
    Public Sub UsersListedAndOneAddedWithItsPassword()
        Exec("DELETE FROM Config WHERE UserID IN (N'pepe', N'maria')")
        Exec("INSERT INTO Config (UserID, UserPW, OrderList, Config, ReportDay, ReportMonth, ReportHide, DelDB, EditProduct, EditCustomer) VALUES (N'pepe', N'1', 1, 0, 1, 0, 0, 0, 0, 0)")
        Menu("身份管理ToolStripMenuItem")
        Dim f As FormLoginConfig = RestauranteSQL.My.MyProject.Forms.FormLoginConfig, g As DataGridView = f.ConfigDataGridView
        Dim users As Integer = CInt(Exec("SELECT COUNT(*) FROM Config"))
        Assert.Equal(users, g.RowCount)
        f.ButtonAdd.PerformClick()
        Assert.Equal(users + 1, g.RowCount)
        Type(g, users, "UserID", "maria")
        f.MaskedTextBoxPW.Text = "4321"
        f.ButtonSave.PerformClick()
        Assert.Equal("4321", Exec("SELECT UserPW FROM Config WHERE UserID = N'maria'"))
        f.Close()
        Exec("DELETE FROM Config WHERE UserID IN (N'pepe', N'maria')")
    End Sub
End Class
