''' <summary>
''' What the two main windows share: FormMainMenu (keyboard) and FormTouchMain (touch) name their
''' tables list, order grids, menu items and tool buttons alike, so one routine serves both. touch
''' tells which order window a table opens in: FormTouchOrders, or else FormOrders.
''' </summary>
Module ModuleMainWindow

    ''' <summary>
    ''' Reads the open orders and marks them in list, which holds the tables: the Customers rows
    ''' numbered 1 to My.Settings.Table, read once. Image 0 is a free table, 1 a busy one, 2 one
    ''' whose bill is being paid (结账中); an item's Tag holds the OrderID of its open order. Higher
    ''' numbers (phone numbers) show only in the grids.
    ''' </summary>
    Public Sub FillTables(ByVal ds As res_dataDataSet, ByVal ca As res_dataDataSetTableAdapters.CustomersTableAdapter, ByVal ta As res_dataDataSetTableAdapters.OrderingMainTableAdapter, ByVal ta1 As res_dataDataSetTableAdapters.OrderingMain1TableAdapter, ByVal list As ListView)
        If list.Items.Count = 0 Then
            ca.Fill(ds.Customers)
            Dim tables As New List(Of Integer)
            For Each r As DataRow In ds.Customers.Rows
                Dim id As String = r("CustomerID").ToString
                If IsNumeric(id) AndAlso CStr(Val(id)) = id AndAlso Val(id) >= 1 AndAlso Val(id) <= My.Settings.Table Then tables.Add(Val(id))
            Next
            tables.Sort()
            For Each t As Integer In tables
                list.Items.Add(CStr(t), CStr(t), 0)
            Next
        End If
        ta.Fill(ds.OrderingMain)
        ta1.Fill(ds.OrderingMain1)
        For Each it As ListViewItem In list.Items
            it.ImageIndex = 0
            it.Tag = Nothing
        Next
        For Each r As DataRow In ds.OrderingMain.Rows
            Dim it As ListViewItem = list.Items(r("CustomerID").ToString)
            If it IsNot Nothing Then
                it.ImageIndex = IIf(r("Status").ToString = "结账中", 2, 1)
                it.Tag = r("OrderID")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Opens the order of a table or phone number: its open order when ds.OrderingMain, read
    ''' again here, holds one, else a new order for it. A number above My.Settings.Table is a phone
    ''' number (take-away).
    ''' </summary>
    Public Sub OpenTable(ByVal cid As String, ByVal ds As res_dataDataSet, ByVal touch As Boolean)
        cid = cid.Trim
        If cid = "" Then Exit Sub
        ' The windows refresh it on a timer that is off while an order is open.
        Call New res_dataDataSetTableAdapters.OrderingMainTableAdapter().Fill(ds.OrderingMain)
        Load_Order_id = 0
        For Each r As DataRow In ds.OrderingMain.Rows
            If r("CustomerID").ToString = cid Then Load_Order_id = r("OrderID")
        Next
        customer_id = cid
        Orders_type = IIf(IsNumeric(cid) AndAlso Val(cid) > My.Settings.Table, "tel", "")
        If touch Then
            FormTouchOrders.Show()
            FormTouchOrders.load_orders()
            FormTouchOrders.Activate()
        Else
            FormOrders.Show()
            FormOrders.Activate()
        End If
    End Sub

    ''' <summary>Opens the order of the grid's current row.</summary>
    Public Sub OpenGridRow(ByVal grid As DataGridView, ByVal ds As res_dataDataSet, ByVal touch As Boolean)
        If grid.CurrentRow Is Nothing Then Exit Sub
        OpenTable(CType(grid.CurrentRow.DataBoundItem, DataRowView)("CustomerID").ToString, ds, touch)
    End Sub

    ''' <summary>Opens the order of the table or phone number typed in box.</summary>
    Public Sub OpenInput(ByVal box As TextBox, ByVal ds As res_dataDataSet, ByVal touch As Boolean)
        Dim cid As String = box.Text
        box.Text = ""
        OpenTable(cid, ds, touch)
    End Sub

    ''' <summary>Enter opens the order of what was typed, Escape clears it.</summary>
    Public Sub InputKeyUp(ByVal box As TextBox, ByVal e As KeyEventArgs, ByVal ds As res_dataDataSet, ByVal touch As Boolean)
        If e.KeyCode = Keys.Enter Then
            OpenInput(box, ds, touch)
        ElseIf e.KeyCode = Keys.Escape Then
            box.Text = ""
        End If
    End Sub

    ''' <summary>Selects the table whose number is typed.</summary>
    Public Sub InputChanged(ByVal box As TextBox, ByVal list As ListView)
        Dim it As ListViewItem = list.Items(box.Text.Trim)
        If it IsNot Nothing AndAlso Not it.Selected Then
            it.Selected = True
            it.EnsureVisible()
        End If
    End Sub

    ''' <summary>Enter opens the selected table; a letter or digit goes on in the input box.</summary>
    Public Sub ListKeyPress(ByVal list As ListView, ByVal box As TextBox, ByVal e As KeyPressEventArgs, ByVal ds As res_dataDataSet, ByVal touch As Boolean)
        If e.KeyChar = ChrW(13) Then
            If list.SelectedItems.Count > 0 Then OpenTable(list.SelectedItems(0).Text, ds, touch)
        ElseIf Char.IsLetterOrDigit(e.KeyChar) Then
            box.Text &= e.KeyChar
            box.Focus()
            box.SelectionStart = box.TextLength
        End If
        e.Handled = True
    End Sub

    ''' <summary>The left button opens the table clicked; the right one leaves its context menu.</summary>
    Public Sub ListMouseClick(ByVal list As ListView, ByVal e As MouseEventArgs, ByVal ds As res_dataDataSet, ByVal touch As Boolean)
        If e.Button = MouseButtons.Left AndAlso list.SelectedItems.Count > 0 Then OpenTable(list.SelectedItems(0).Text, ds, touch)
    End Sub

    ''' <summary>ComboBox1 names a ListView view (LargeIcon, SmallIcon, List, Tile, Details).</summary>
    Public Sub TableLayout(ByVal list As ListView, ByVal layout As String)
        Try
            list.View = [Enum].Parse(GetType(View), layout)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Joins click to every item of items and of their drop-downs.</summary>
    Public Sub HookItems(ByVal click As EventHandler, ByVal items As ToolStripItemCollection)
        For Each it As ToolStripItem In items
            AddHandler it.Click, click
            If TypeOf it Is ToolStripDropDownItem Then HookItems(click, CType(it, ToolStripDropDownItem).DropDownItems)
        Next
    End Sub

    ''' <summary>
    ''' A new language is saved and takes effect through a restart; cange_leng lets the order
    ''' windows kept in memory close for good on the way.
    ''' </summary>
    Public Sub SetLanguage(ByVal lang As String)
        My.Settings.Language = lang
        My.Settings.Save()
        cange_leng = True
        Application.Restart()
    End Sub

    ''' <summary>
    ''' The menu items and tool buttons of both main windows, by name. f is the window, list its
    ''' tables list (the context menu's items act on the selected table).
    ''' </summary>
    Public Sub MenuClick(ByVal item As ToolStripItem, ByVal f As Form, ByVal ds As res_dataDataSet, ByVal list As ListView, ByVal touch As Boolean)
        Dim table As ListViewItem = Nothing
        If list.SelectedItems.Count > 0 Then table = list.SelectedItems(0)
        Select Case item.Name
            Case "ProductToolStripMenuItem", "商品列表ToolStripMenuItem", "商品列表ToolStripMenuItem1", "ToolStripButtonProduct"
                FormStock.Show()
            Case "客户列表ToolStripMenuItem"
                FormSelectCustomer2.Show()
            Case "ToolStripButtonClient"
                FormAddCustomer.Show()
            Case "街道名称ToolStripMenuItem"
                FormStreeName.Show()
            Case "客户欠款管理ToolStripMenuItem"
                ' CustomerPayDelay keeps the debts in the CustomerPayDelay table (the first screens).
                If My.Settings.CustomerPayDelay Then FormOrderPayDelaySuma.Show() Else FormOrderPayDelaySumaV2.Show()
            Case "日报表ToolStripMenuItem", "日报表ToolStripMenuItem1", "ToolStripButtonReport"
                FormDayReport.Show()
            Case "月报表ToolStripMenuItem"
                FormHistory.Show()
            Case "费用及收入ToolStripMenuItem", "ToolStripButtonFinancial"
                FinancialForm.Show()
            Case "记录ToolStripMenuItem"
                FormSysLogAll_One_window.Show()
                If table IsNot Nothing AndAlso table.Tag IsNot Nothing Then FormSysLogAll_One_window.lOID(table.Tag)
            Case "设置ToolStripMenuItem", "ToolStripButtonConfig"
                FormConfig.Show()
            Case "身份管理ToolStripMenuItem"
                FormLoginConfig.Show()
            Case "数据管理ToolStripMenuItem"
                FormDBorders.Show()
            Case "网络数据库ToolStripMenuItem"
                MsgBox(ddns2Con(My.Settings.DDNS_HostName), MsgBoxStyle.Information)
            Case "LoginToolStripMenuItem", "登录系统ToolStripMenuItem", "ToolStripButtonLogin"
                loginig()
            Case "ToolStripButtonCajon"
                Set_log_sale("0", "(" & My.Computer.Name & ")" & EmployeName & " {开钱箱}", 0)
                Try
                    FormTicketLPT.Open_CashDrawer()
                Catch ex As Exception
                End Try
            Case "中文ToolStripMenuItem", "ToolStripButtonCHS"
                SetLanguage("zh-CN")
            Case "EspañolToolStripMenuItem", "ToolStripButtonES"
                SetLanguage("es-ES")
            Case "法语FrançaisToolStripMenuItem"
                SetLanguage("fr-FR")
            Case "英文EnglishToolStripMenuItem", "ToolStripButton1"
                SetLanguage("en")
            Case "退出ToolStripMenuItem", "退出系统ToolStripMenuItem", "ToolStripButtonExit"
                f.Close()
            Case "显示ToolStripMenuItem"
                f.Show()
                f.Activate()
            Case "快捷菜单ToolStripMenuItem", "挂单列表ToolStripMenuItem2", "背景ToolStripMenuItem"
                ' They show or hide the tool bar, the list of held orders and the background.
                Dim target As Control = f.Controls.Find(IIf(item.Name = "快捷菜单ToolStripMenuItem", "ToolStrip1", IIf(item.Name = "背景ToolStripMenuItem", "PictureBox2", "DataGridView1")), True)(0)
                target.Visible = Not target.Visible
                CType(item, ToolStripMenuItem).Checked = target.Visible
            Case "设置背景ToolStripMenuItem"
                Dim d As New OpenFileDialog
                d.Filter = "Images|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
                If d.ShowDialog() = DialogResult.OK Then CType(f.Controls.Find("PictureBox2", True)(0), PictureBox).ImageLocation = d.FileName
            Case "打开ToolStripMenuItem", "结账ToolStripMenuItem", "销台ToolStripMenuItem"
                ' Paying and clearing a table are done in its order window.
                If table IsNot Nothing Then OpenTable(table.Text, ds, touch)
            Case "打印ToolStripMenuItem"
                If table IsNot Nothing AndAlso table.Tag IsNot Nothing Then
                    ' The order's lines and its total, sent on by the order window's ticket code: to the ticket
                    ' printer, or to FormDEBUG with PRINT_PREVIEW.
                    FormOrdersTicket.Show()
                    FormOrdersTicket.PrintTicket(table.Tag)
                    FormOrdersTicket.Close()
                    FormOrders.PrintTicket("Mesa: " & table.Text & "   No. " & table.Tag & vbCrLf, New res_dataDataSetTableAdapters.OrdersTableAdapter().GetDataBy41(table.Tag).Rows(0)("SubTotal"), False, False, "")
                End If
            Case "外卖结账ToolStripMenuItem1"
                ' The take-away (phone) order selected in the open orders' grid, paid in its order window.
                OpenGridRow(f.Controls.Find("OrderingMainDataGridView", True)(0), ds, touch)
            Case "类别列表ToolStripMenuItem", "销售排行榜ToolStripMenuItem"
                ' Shown in FormDEBUG, where tickets and reports are shown and printed: the categories,
                ' or the products by the quantity sold in the orders and the archived ones (a
                ' cancelled order's lines left out).
                Dim t As New DataTable
                If item.Name = "类别列表ToolStripMenuItem" Then
                    Call New res_dataDataSetTableAdapters.CategoriesTableAdapter().Fill(ds.Categories)
                    t = ds.Categories.DefaultView.ToTable(False, "CategoryID", "CategoryName")
                Else
                    Using da As New SqlClient.SqlDataAdapter("SELECT CAST(SUM(Quantity) AS float) AS Quantity, UserCode, ProductName FROM (SELECT Quantity, UserCode, ProductName FROM [Order Details] WHERE OrderID NOT IN (SELECT OrderID FROM Orders WHERE Status = @Status) UNION ALL SELECT Quantity, UserCode, ProductName FROM Orders_hitory_Details) AS Sold GROUP BY UserCode, ProductName ORDER BY SUM(Quantity) DESC", My.Settings.ConnectionString)
                        da.SelectCommand.Parameters.AddWithValue("@Status", "被注销")
                        da.Fill(t)
                    End Using
                End If
                Dim text As String = item.Text & vbCrLf
                For Each r As DataRow In t.Rows
                    text &= String.Join("  ", Array.ConvertAll(r.ItemArray, Function(v) v.ToString)) & vbCrLf
                Next
                FormDEBUG.Show()
                FormDEBUG.RichTextBox1.Text = text
            Case "添加特殊台号ToolStripMenuItem", "VIP卡管理ToolStripMenuItem",
                 "帮助ToolStripMenuItem1", "访问主页ToolStripMenuItem", "技术支持ToolStripMenuItem", "联络我们ToolStripMenuItem", "ToolStripMenuItem4",
                 "关于ToolStripMenuItem", "ToolStripMenuItem5", "在线更新ToolStripMenuItem", "经销商ToolStripMenuItem", "注册ToolStripMenuItem"
                ' The program holds no more for these than its version and the supplier's number.
                MsgBox(DBver & CTR1 & "+34 900000000", MsgBoxStyle.Information, item.Text)
        End Select
    End Sub

End Module
