Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order line whose code changed, and its code before, for TimerUserCodeFromProduct.
    ''' </summary>
    Dim UserCodeRow As DataRow, UserCodeOld As Object, UserCodeFilling As Boolean
    ''' <summary>
    ''' Lines added since the last kitchen ticket, with their product (name, second name and the
    ''' category's kitchen flags).
    ''' </summary>
    Dim CookLines As New Dictionary(Of DataRow, DataRow)
    ''' <summary>
    ''' The empty last line a code is typed into. Mono's grid does not keep its own new-record row
    ''' in step with the lines, so the grid has none and this line stands in for it: it is kept
    ''' last, unchanged, so no save stores it, and the code that leaves out the grid's last row
    ''' leaves it out.
    ''' </summary>
    Dim Blank As DataRow

    Private Sub BlankLine()
        If Blank IsNot Nothing AndAlso Blank.RowState = DataRowState.Unchanged AndAlso Order_DetailsBindingSource.Count > 0 AndAlso Order_DetailsBindingSource(Order_DetailsBindingSource.Count - 1).Row Is Blank Then Exit Sub
        Blank = Res_dataDataSet.Order_Details.NewRow()
        Res_dataDataSet.Order_Details.Rows.Add(Blank)
        Blank.AcceptChanges()
    End Sub

    ''' <summary>A product for a new line goes to the empty last line.</summary>
    Private Sub BindingNavigatorAddNewItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem1.Click
        BlankLine()
        Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView.Item(0, Order_DetailsDataGridView.RowCount - 1)
    End Sub

    ''' <summary>
    ''' Runs once the form has loaded (FormMain_Load hands it to the UI thread): the window as the
    ''' settings ask, as FormTouchOrders.init does, then the order itself (init_Categories).
    ''' </summary>
    Private Sub init()
        org_title = Me.Text
        ProductsDataGridView.Columns("ProductName2").Visible = My.Settings.CookChnName
        If My.Settings.IGIC Then CheckBoxAttach.Text = "+5%IGIC[INS]"
        If My.Settings.OrderWinMax Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.Width = My.Settings.OrdersWindowSizeW
            Me.Height = My.Settings.OrdersWindowSizeH
            If Me.Top < 0 Then Me.Top = 10
            If Me.Left < 0 Then Me.Left = 10
        End If
        ' Price and name can be edited only when Test2 is set.
        Order_DetailsDataGridView.Columns("UnitPrice_Orders").ReadOnly = Not My.Settings.Test2
        Order_DetailsDataGridView.Columns("ProductName_Orders").ReadOnly = Not My.Settings.Test2
        If Not My.Settings.OrdersUseNumeric Then Order_DetailsDataGridView.Columns("Quantity_Orders").DefaultCellStyle.Format = "N0"
        Try
            ' The employees offered in TextBoxEmploye.
            ConfigTableAdapter.Fill(Res_dataDataSet.Config)
        Catch ex As Exception
        End Try
        ' An empty box is no value, as in FormTouchOrders: Mono's bindings refuse it for a number,
        ' and the refusal cancels the closing.
        For Each bs As BindingSource In New BindingSource() {OrdersBindingSource, CustomersBindingSource}
            For Each b As Binding In bs.CurrencyManager.Bindings
                AddHandler b.Parse, AddressOf EmptyIsNull
            Next
        Next
        AddHandler Res_dataDataSet.Order_Details.ColumnChanging, AddressOf Order_Details_ColumnChanging
        init_Categories()
    End Sub

    ''' <summary>
    ''' Ends the edit of the order's row, reading the boxes into it first as .NET does (Mono ends it
    ''' without reading them, and a new row without its OrderID would then be dropped).
    ''' </summary>
    Private Sub EndOrderEdit()
        FormTouchOrders.EndOrderEdit(OrdersBindingSource)
    End Sub

    ''' <summary>
    ''' Writes the open order straight to the database: its Orders row (inserted when the database
    ''' does not hold it yet) and its lines, which replace the stored ones. The data set's changes
    ''' are then accepted, so the table adapters do not send them again.
    ''' </summary>
    Private Sub saveSQL()
        Me.Validate()
        Try
            EndOrderEdit()
            Order_DetailsBindingSource.EndEdit()
        Catch ex As Exception
            Order_DetailsDataGridView.CancelEdit()
        End Try
        Dim order As DataRowView = OrdersBindingSource.Current
        If order Is Nothing Then Exit Sub
        Try
            Using con As New SqlClient.SqlConnection(My.Settings.ConnectionString)
                con.Open()
                Dim cmd As New SqlClient.SqlCommand("SELECT COUNT(*) FROM Orders WHERE OrderID = @OrderID", con)
                cmd.Parameters.AddWithValue("@OrderID", order("OrderID"))
                If cmd.ExecuteScalar() = 0 Then
                    cmd.CommandText = "INSERT INTO Orders (OrderID, TaxInclude) VALUES (@OrderID, 0)"
                    cmd.ExecuteNonQuery()
                End If
                Dim sets As New List(Of String)
                For Each c As DataColumn In order.Row.Table.Columns
                    If c.ColumnName <> "OrderID" Then
                        sets.Add("[" & c.ColumnName & "] = @p" & sets.Count)
                        cmd.Parameters.AddWithValue("@p" & (sets.Count - 1), order(c.ColumnName))
                    End If
                Next
                cmd.CommandText = "UPDATE Orders SET " & String.Join(", ", sets.ToArray) & " WHERE OrderID = @OrderID"
                cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@OrderID", order("OrderID"))
                cmd.CommandText = "DELETE FROM [Order Details] WHERE OrderID = @OrderID"
                cmd.ExecuteNonQuery()
                For Each line As DataRowView In Order_DetailsBindingSource.List
                    If line.Row Is Blank Then Continue For
                    Dim cols As New List(Of String)
                    cmd.Parameters.Clear()
                    For Each c As DataColumn In line.Row.Table.Columns
                        ' ID is the database's own number; Subtotal and Discounttotal are computed.
                        If c.ColumnName <> "ID" And c.Expression = "" Then
                            cols.Add(c.ColumnName)
                            cmd.Parameters.AddWithValue("@" & c.ColumnName, line(c.ColumnName))
                        End If
                    Next
                    cmd.CommandText = "INSERT INTO [Order Details] ([" & String.Join("], [", cols.ToArray) & "]) VALUES (@" & String.Join(", @", cols.ToArray) & ")"
                    cmd.ExecuteNonQuery()
                Next
            End Using
            Res_dataDataSet.AcceptChanges()
        Catch ex As Exception
            Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {saveSQL} " & ex.Message, 0)
            If My.Settings.Debug Then MsgBox("saveSQL " & ex.Message)
        End Try
    End Sub

#Region "Tickets"
    ''' <summary>
    ''' The customer ticket in the layout of TicketChn, built by the code FormTouchOrders prints
    ''' its own with.
    ''' </summary>
    Private Sub PrintTicketChn()
        FormTouchOrders.PrintTicketChn(RequiredDateTextBox, FacturaIDTextBox, PanelTakeAway, TextBoxAdress, TextBoxAddressNumber, CompanyNameTextBox, BodyTextBox, OrderIDTextBox, Order_DetailsDataGridView, CheckBoxAttach, SubtotalLabel1, Discunt_totalLabel, CustomerIDTextBox, Base, TotalTax, total_price, Me)
    End Sub

    ''' <summary>
    ''' The customer ticket: the order's lines as FormOrdersTicket lays them out, the totals, the
    ''' payment and the footer, under the shop's head (FormTicketHead, or FormTicketLPT for a
    ''' printer on a port). An invoice adds the shop's tax number and the customer's header.
    ''' </summary>
    Private Sub PrintTicket()
        If Not My.Settings.PrintTicket Then Exit Sub
        FormOrdersTicket.Show()
        FormOrdersTicket.PrintTicket(OrderIDTextBox.Text)
        FormOrdersTicket.Close()
        Dim Factura As Boolean = IsNumeric(FacturaIDTextBox.Text) AndAlso CDbl(FacturaIDTextBox.Text) <> 0
        Dim T As String = "Mesa: " & CustomerIDTextBox.Text & "   No. " & OrderIDTextBox.Text & CRLF
        If Factura Then
            T &= "Num.Factura " & FacturaIDTextBox.Text & CRLF
            Dim order As DataRowView = OrdersBindingSource.Current
            If order IsNot Nothing AndAlso order("txtInvoice").ToString <> "" Then T &= order("txtInvoice").ToString & CRLF
        ElseIf AlbaranIDTextBox.Text <> "" And AlbaranIDTextBox.Text <> "0" Then
            T &= "Num.Albaran " & AlbaranIDTextBox.Text & CRLF
        End If
        PrintTicket(T, SubtotalLabel1.Text, Factura, paid, RequiredDateTextBox.Text)
    End Sub

    ''' <summary>
    ''' The customer ticket under its head T: the lines FormOrdersTicket last laid out (TicketNew),
    ''' the total, with an invoice its base and tax, when paid the payment, and the footer. The
    ''' table menu's 打印 prints an order's ticket with it too.
    ''' </summary>
    Friend Sub PrintTicket(ByVal T As String, ByVal SubTotal As Object, ByVal Factura As Boolean, ByVal paid As Boolean, ByVal RequiredDate As String)
        Dim line As String = "".PadRight(My.Settings.PrnOneLineWords, "-"c)
        T &= line & CRLF & TicketNew & line & CRLF
        If IsNumeric(SubTotal) Then
            Dim total As Double = SubTotal
            T &= multi_leng_str.Total_ticket_txt & " " & FormatNumber2(total) & CRLF
            If Factura Then T &= multi_leng_str.Base_txt & " " & FormatNumber2(total * base_per) & "  " & My.Settings.TaxName & tax_Str & " " & FormatNumber2(total * tax_per) & CRLF
        End If
        If paid Then T &= "Cash " & FormPay.TextBoxPay.Text & "  Visa " & FormPay.TextBoxVISA.Text & "  Cambio " & FormPay.TextBoxChange.Text & CRLF
        T &= CRLF & My.Settings.foot_txt & CRLF & My.Settings.foot_txt2 & CRLF & My.Settings.foot_txt3 & CRLF
        Dim day As Date = Now
        If IsDate(RequiredDate) Then day = RequiredDate
        If My.Settings.prnLPT Then
            FormTicketLPT.PrintTicket(T, day, day, Factura, True)
        Else
            FormTicketHead.PrintTicket(T, day, day, Factura)
        End If
    End Sub

    ''' <summary>
    ''' The second kitchen (bar) ticket: the lines marked in CookStr2, sent through FormDEBUG.cook2
    ''' to PrinterCookName2, or added to the preview when PRINT_PREVIEW is set.
    ''' </summary>
    Private Sub PrintTicketCook2()
        Dim T As String = ""
        For i As Integer = 0 To Order_DetailsDataGridView.RowCount - 2
            Dim cook As Object = Order_DetailsDataGridView.Rows(i).Cells("CookStr2").Value
            If cook IsNot Nothing AndAlso cook.ToString <> "" Then T &= cook.ToString & CRLF
        Next
        If T = "" Then Exit Sub
        T = "Mesa:" & CustomerIDTextBox.Text & CRLF & "Hora:" & Format(Now, "HH:mm") & CRLF & "".PadRight(My.Settings.CookSplitNumber, "-"c) & CRLF & T
        FormDEBUG.Show()
        If My.Settings.PRINT_PREVIEW Then
            FormDEBUG.RichTextBox1.Text &= CRLF & "--Pedido de bar--" & CRLF & T
            FormDEBUG.WindowState = FormWindowState.Normal
        Else
            FormDEBUG.RichTextBox1.Text = T
            FormDEBUG.cook2()
            FormDEBUG.Close()
        End If
    End Sub

    ''' <summary>
    ''' Sends the lines added since the last kitchen ticket to the kitchen (CookStr, quantity and
    ''' kitchen name) and the bar (CookStr2), as their category asks, then forgets them.
    ''' </summary>
    Private Sub ButtonCook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCook.Click
        For i As Integer = 0 To Order_DetailsDataGridView.RowCount - 2
            Dim item As DataRowView = TryCast(Order_DetailsDataGridView.Rows(i).DataBoundItem, DataRowView)
            If item IsNot Nothing AndAlso CookLines.ContainsKey(item.Row) Then
                Dim p As DataRow = CookLines(item.Row)
                Dim name As String = IIf(My.Settings.CookChnName AndAlso p("ProductName2").ToString <> "", p("ProductName2").ToString, p("ProductName").ToString)
                Dim cook As String = CDbl(item("Quantity")).ToString("0.##") & " x " & name
                If p("PrintCookTicket") IsNot DBNull.Value AndAlso p("PrintCookTicket") Then Order_DetailsDataGridView.Rows(i).Cells("CookStr").Value = cook
                If p("PrintCookTicket2") IsNot DBNull.Value AndAlso p("PrintCookTicket2") Then Order_DetailsDataGridView.Rows(i).Cells("CookStr2").Value = cook
            End If
        Next
        PrintTicketCook()
        CookLines.Clear()
        For i As Integer = 0 To Order_DetailsDataGridView.RowCount - 1
            Order_DetailsDataGridView.Rows(i).Cells("CookStr").Value = Nothing
            Order_DetailsDataGridView.Rows(i).Cells("CookStr2").Value = Nothing
        Next
    End Sub
#End Region

#Region "Order lines"
    ''' <summary>
    ''' A code put in a line, typed or chosen from the menu, is looked up once the change is over.
    ''' </summary>
    Private Sub Order_Details_ColumnChanging(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        If UserCodeFilling OrElse e.Column.ColumnName <> "UserCode" Then Exit Sub
        UserCodeRow = e.Row
        Try
            UserCodeOld = e.Row(e.Column)
        Catch ex As Exception
            UserCodeOld = DBNull.Value
        End Try
        TimerUserCodeFromProduct.Enabled = True
    End Sub

    ''' <summary>
    ''' Makes the changed line a line of the product with that UserCode or BarCode. An unknown code
    ''' is refused: the line gets its former code back, or goes when it had none.
    ''' </summary>
    Private Sub TimerUserCodeFromProduct_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUserCodeFromProduct.Tick
        TimerUserCodeFromProduct.Enabled = False
        Dim line As DataRow = UserCodeRow
        UserCodeRow = Nothing
        If line Is Nothing OrElse line.RowState = DataRowState.Deleted Then Exit Sub
        Dim code As String = line("UserCode").ToString.Trim
        Dim p As DataRow = Nothing
        Try
            If code <> "" Then p = ProductByCode(code)
        Catch ex As Exception
            MsgToolStripStatusLabel.Text = ex.Message
        End Try
        UserCodeFilling = True
        Try
            If p IsNot Nothing Then
                ' The empty last line becomes a new line of the order.
                If line Is Blank Then line.AcceptChanges() : line.SetAdded()
                line("OrderID") = OrderIDTextBox.Text
                FillOrderLine(line, p)
                CookLines(line) = p
            Else
                ' Told in the status bar with a beep, so that scanning can go on.
                Beep()
                MsgToolStripStatusLabel.Text = code & IIf(My.Settings.Language = "es-ES", ": no existe", IIf(My.Settings.Language = "en", ": unknown code", ": 没有这个编码"))
                If line Is Blank Then
                    line.RejectChanges()
                ElseIf IsDBNull(UserCodeOld) OrElse UserCodeOld Is Nothing Then
                    For Each item As DataRowView In Order_DetailsBindingSource.List
                        If item.Row Is line Then item.Delete() : Exit For
                    Next
                Else
                    line("UserCode") = UserCodeOld
                End If
            End If
        Finally
            UserCodeFilling = False
        End Try
        Orders_Ptotal()
    End Sub

    ''' <summary>
    ''' Undoes what CellBeginEdit set (the cell's colour and font, the locked function panel) and
    ''' brings the totals up to date.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellEndEdit
        EditIng = False
        PanelFuncion.Enabled = True
        Try
            Order_DetailsDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = EditIngColor
            Order_DetailsDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.Font = EditIngFont
        Catch ex As Exception
        End Try
        Orders_Ptotal()
    End Sub

    Private Sub Order_DetailsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Order_DetailsDataGridView.DataError
        ' A value the column cannot take (a quantity that is no number) stays in the cell to be
        ' corrected; the reason goes to the status bar.
        e.ThrowException = False
        MsgToolStripStatusLabel.Text = e.Exception.Message
    End Sub

    Private Sub Order_DetailsDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Order_DetailsDataGridView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter on the empty last line ends the order when OrderLastLineEnterQuit is set.
                If My.Settings.OrderLastLineEnterQuit AndAlso Order_DetailsDataGridView.CurrentRow IsNot Nothing AndAlso Order_DetailsDataGridView.CurrentRow.Index = Order_DetailsDataGridView.RowCount - 1 Then
                    e.Handled = True
                    Me.Close()
                End If
            Case Keys.Delete
                e.Handled = True
                ButtonDelLine.PerformClick()
        End Select
    End Sub

    Private Sub Order_DetailsDataGridView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Order_DetailsDataGridView.KeyUp
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Delete Then Orders_Ptotal()
    End Sub
#End Region

#Region "Search"
    ''' <summary>
    ''' Search as you type: the products whose name (or also code, with OrderSerchMenuSQL_IncUC)
    ''' holds the text, or starts with it unless OrderSerchMenuSQLall is set (ModuleOrders.FindProducts).
    ''' </summary>
    Private Sub TextBoxSerch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSerch.TextChanged
        Try
            If TextBoxSerch.Text = "" Then
                If CheckBoxSerchAll.Checked Then
                    ProductsTableAdapter.FillBy(Res_dataDataSet.Products)
                Else
                    ProductsTableAdapter.FillByCategoryID(Res_dataDataSet.Products, CategoriesDataGridView.Rows(CategoriesDataGridView.CurrentRow.Index).Cells("CategoryID").Value)
                End If
            Else
                FindProducts(ProductsTableAdapter, Res_dataDataSet.Products, TextBoxSerch.Text)
            End If
            If My.Settings.UseGDI_MenuSelector Then refreshListViewTable()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Up and Down move through the products found; Enter takes the selected one, as Enter in the
    ''' products grid does.
    ''' </summary>
    Private Sub TextBoxSerch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxSerch.KeyDown
        Dim r As Integer = -1
        If ProductsDataGridView.CurrentRow IsNot Nothing Then r = ProductsDataGridView.CurrentRow.Index
        Select Case e.KeyCode
            Case Keys.Down : r += 1
            Case Keys.Up : r -= 1
            Case Keys.Enter
                ' As PageUp decides: from the empty last line the product comes as a new line.
                e.SuppressKeyPress = True
                If ProductsDataGridView.RowCount = 0 Then Exit Sub
                If ProductsDataGridView.CurrentRow Is Nothing Then ProductsDataGridView.CurrentCell = ProductsDataGridView.Rows(0).Cells("ProductName_p")
                NewLine = Order_DetailsDataGridView.CurrentRow Is Nothing OrElse Order_DetailsDataGridView.CurrentRow.Index = Order_DetailsDataGridView.RowCount - 1 Or My.Settings.OrdersNewLine
                ProductsDataGridView_KeyDown(ProductsDataGridView, e)
                Exit Sub
            Case Else : Exit Sub
        End Select
        e.Handled = True
        If r >= 0 And r < ProductsDataGridView.RowCount Then ProductsDataGridView.CurrentCell = ProductsDataGridView.Rows(r).Cells("ProductName_p")
    End Sub
#End Region

    Private Sub FormOrders_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' A form kept hidden between orders (TouchOrderingStayMem) takes the next order when it is
        ' shown again; the first order comes through init.
        If Visible And Loadok Then init_Categories()
    End Sub

    Private Sub BodyTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BodyTextBox.KeyUp
        If e.KeyCode = Keys.Enter Then Order_DetailsDataGridView.Focus()
    End Sub

    ''' <summary>
    ''' Each key released starts TimerBak again (KeyDown stops it): after OrderBackTime2 seconds
    ''' without a key the order is closed and the main window comes back. 0 leaves it off.
    ''' </summary>
    Private Sub FormOrders_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If My.Settings.OrderBackTime2 > 0 And Not paing Then
            TimerBak.Interval = CInt(My.Settings.OrderBackTime2 * 1000)
            TimerBak.Enabled = True
            ToolStripStatusLabel1.Text = "Time on"
        End If
    End Sub

    Private Sub TimerBak_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerBak.Tick
        TimerBak.Enabled = False
        Me.Close()
    End Sub

    Private Sub StatusLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows the status box itself in place of its translated text, or the text again.
        LabelStatus.Visible = Not LabelStatus.Visible
    End Sub
End Class
