Imports System.Data.SqlClient

''' <summary>
''' The touch order screen's handlers: the category tabs and product list, the code keypad
''' (PanelInput2), the quantity panel (PanelInput1) with its keypad (PanelInput3), the totals,
''' saving, payment in FormTouch_Pay and printing.
''' </summary>
Partial Public Class FormTouchOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>The box of the code keypad that its keys write to: TextBoxPCODE at first.</summary>
    Dim PadBox As TextBox
    ''' <summary>The box that PanelInput3 fills on OK.</summary>
    Dim Pad3Box As TextBox

#Region "Lines and totals"

    ''' <summary>
    ''' Adds a line of qty of the product whose user code or bar code is code, at price when Test2
    ''' allows prices to change and price is a number, and shows the new totals. An empty or unknown
    ''' code adds nothing: it beeps and returns False.
    ''' </summary>
    Private Function AddProduct(ByVal code As String, Optional ByVal qty As Decimal = 1, Optional ByVal price As String = "") As Boolean
        Dim p As DataRow = Nothing
        If code IsNot Nothing AndAlso code.Trim.Length > 0 Then p = ProductByCode(code.Trim)
        If p Is Nothing Then
            Beep()
            Return False
        End If
        Dim line As DataRow = Res_dataDataSet.Order_Details.NewRow()
        line("OrderID") = OrderIDTextBox.Text
        FillOrderLine(line, p)
        line("Quantity") = qty
        If My.Settings.Test2 And IsNumeric(price) Then line("UnitPrice") = CDec(price)
        Res_dataDataSet.Order_Details.Rows.Add(line)
        Orders_Ptotal()
        Return True
    End Function

    ''' <summary>
    ''' Totals the lines into the quantity, subtotal and discount labels. A line is worth
    ''' UnitPrice × Quantity less its Discount %; with CheckBoxAttach the tax (TaxPesent %) is added
    ''' to the subtotal. A line that holds no number counts for nothing.
    ''' </summary>
    Private Sub Orders_Ptotal()
        total_price = 0
        total_Quantity = 0
        total_discunt = 0
        For Each line As DataRowView In Order_DetailsBindingSource
            Try
                Dim gross As Double = line("UnitPrice") * line("Quantity")
                total_Quantity += CInt(line("Quantity"))
                total_discunt += gross * line("Discount") / 100
                total_price += gross * (1 - line("Discount") / 100)
            Catch
            End Try
        Next
        If CheckBoxAttach.Checked Then total_price *= (Decimal.One + My.Settings.TaxPesent / CDec(100))
        QuantityTotalLabel1.Text = CStr(total_Quantity)
        SubtotalLabel1.Text = FormatNumber2(total_price)
        Discunt_totalLabel.Text = FormatNumber2(total_discunt)
        If StatusComboBox.Text = "" Then StatusComboBox.Text = "服务中"
    End Sub

    Private Sub QuantityTotalLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Orders_Ptotal()
    End Sub

    ''' <summary>
    ''' The tax ticked or not (also by Insert) changes the total. Loading an order sets the box
    ''' before its lines are there, so the totals follow only once it has loaded.
    ''' </summary>
    Private Sub CheckBoxAttach_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAttach.CheckedChanged
        If Loadok Then Orders_Ptotal()
    End Sub

    ''' <summary>
    ''' Stores the order. An order without lines, a cancelled one (status index 3) or one being
    ''' removed (wantDelOrder) is asked about first: No keeps it, saved as it is, and returns False
    ''' (closing goes on); Yes cancels it (with noShowDel the order and its lines are deleted).
    ''' </summary>
    Private Function Save() As Boolean
        If NoSave Then Return True
        Orders_Ptotal()
        If Order_DetailsBindingSource.Count = 0 Or StatusComboBox.SelectedIndex = 3 Or wantDelOrder Then
            If MsgBox(multi_leng_str.FROM_FormOrder0, MsgBoxStyle.YesNo, "RESTAURANTE") <> MsgBoxResult.Yes Then
                wantDelOrder = False
                SaveData()
                Return False
            End If
            StatusComboBox.SelectedIndex = 3
            Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {取消单据}", 0)
            If My.Settings.noShowDel And OrderIDTextBox.TextLength > 0 Then
                OrdersTableAdapter.DeleteQueryFromOid(CInt(OrderIDTextBox.Text))
                DeleteOrderLines(CInt(OrderIDTextBox.Text))
                Return True
            End If
        End If
        SaveData()
        Return True
    End Function

    ''' <summary>
    ''' Writes the order and then its lines through the table adapters; a failure is logged, sets
    ''' Error_Save, which stops the closing, and leaves the changes pending for the next save.
    ''' </summary>
    Private Sub SaveData()
        Me.Validate()
        EndOrderEdit(OrdersBindingSource)
        Order_DetailsBindingSource.EndEdit()
        Try
            OrdersTableAdapter.Update(Res_dataDataSet.Orders)
            Order_DetailsTableAdapter.Update(Res_dataDataSet.Order_Details)
            Error_Save = False
        Catch ex As Exception
            Error_Save = True
            Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {数据存储出现问题} " & ex.Message, 0)
        End Try
    End Sub

    ''' <summary>
    ''' An empty box is no value (DBNull) in the order's or the customer's row, as it is on Windows.
    ''' Mono's bindings refuse it for a number or a date, and a refused box stops every validation,
    ''' closing too.
    ''' </summary>
    Private Sub FormTouchOrders_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The employees offered in TextBoxEmploye, where an order starts with the user's name.
            ConfigTableAdapter.Fill(Res_dataDataSet.Config)
        Catch ex As Exception
        End Try
        For Each bs As BindingSource In New BindingSource() {OrdersBindingSource, CustomersBindingSource}
            For Each b As Binding In bs.CurrencyManager.Bindings
                AddHandler b.Parse, AddressOf EmptyIsNull
            Next
        Next
        ' Mono draws no text in a line lower than its font: the lines are as high as their font needs.
        Order_DetailsDataGridView.RowTemplate.Height = Order_DetailsDataGridView.RowsDefaultCellStyle.Font.Height + 6
        ' Mono lays GroupBox2 out only when told: PanelSerch fills it, and the product lists show.
        GroupBox2.PerformLayout()
    End Sub

    ''' <summary>
    ''' Writes what the boxes bound to an order form's OrdersBindingSource hold to its row and ends
    ''' its edit. Mono writes a bound box only when the box is validated, and not when the edit ends,
    ''' so the values the code puts in them would not reach the row; a box whose text its column
    ''' cannot take is left out.
    ''' </summary>
    Friend Shared Sub EndOrderEdit(ByVal OrdersBindingSource As BindingSource)
        For Each b As Binding In OrdersBindingSource.CurrencyManager.Bindings
            Try
                b.WriteValue()
            Catch ex As Exception
            End Try
        Next
        OrdersBindingSource.EndEdit()
    End Sub

    Private Sub OrdersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdersBindingNavigatorSaveItem.Click
        Save()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        SaveData()
    End Sub

    Private Sub Timer_MenuID_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_MenuID.Tick
        Timer_MenuID.Enabled = False
        AddProduct(id_from_nemu)
    End Sub

    ''' <summary>
    ''' Opens the quantity panel for the tapped line; a line locked as printed does not open.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellClick
        If e.RowIndex < 0 Or e.RowIndex >= Order_DetailsBindingSource.Count Then Exit Sub
        If Locked(e.RowIndex) Then Exit Sub
        Order_DetailsBindingSource.Position = e.RowIndex
        PanelInput1_TextBoxQuinty.Text = Order_DetailsBindingSource.Current("Quantity")
        PanelInput1.Visible = True
        PanelInput1.BringToFront()
    End Sub

    ''' <summary>
    ''' A line already printed (up to LabelPrintRow) stays as it is when PrintedNoChgOrdersDetails
    ''' is set. The grid itself is read-only, so its rows cannot tell.
    ''' </summary>
    Private Function Locked(ByVal i As Integer) As Boolean
        Return My.Settings.PrintedNoChgOrdersDetails AndAlso IsNumeric(LabelPrintRow.Text) AndAlso i <= CInt(LabelPrintRow.Text)
    End Function

    ''' <summary>
    ''' Delete takes the current line out, as a quantity of 0 on the quantity panel does; a line
    ''' locked as printed stays.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Order_DetailsDataGridView.KeyDown
        If e.KeyCode <> Keys.Delete Or Order_DetailsBindingSource.Current Is Nothing Then Exit Sub
        e.Handled = True
        If Locked(Order_DetailsBindingSource.Position) Then Exit Sub
        Order_DetailsBindingSource.RemoveCurrent()
        Orders_Ptotal()
    End Sub

    ''' <summary>
    ''' The colours of FormOrders' lines: a line locked as printed yellow, a quantity below 0 pink,
    ''' a discount light pink.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles Order_DetailsDataGridView.CellFormatting
        If Locked(e.RowIndex) Then e.CellStyle.BackColor = Color.Yellow
        If Not IsNumeric(e.Value) Then Exit Sub
        Select Case Order_DetailsDataGridView.Columns(e.ColumnIndex).Name
            Case "Quantity_Orders"
                If e.Value < 0 Then
                    e.CellStyle.BackColor = Color.Pink
                    e.CellStyle.SelectionBackColor = Color.Red
                    e.CellStyle.SelectionForeColor = Color.Black
                End If
            Case "Discount_Orders"
                If e.Value > 0 Then
                    e.CellStyle.BackColor = Color.LightPink
                    e.CellStyle.SelectionBackColor = Color.LightPink
                    e.CellStyle.SelectionForeColor = Color.Black
                End If
        End Select
    End Sub

    Private Sub Order_DetailsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Order_DetailsDataGridView.DataError
        ' A value the grid cannot show is left unshown, as in FormOrders, without the grid's error box.
        e.ThrowException = False
    End Sub

    Private Sub PanelInput1_ButtonADD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelInput1_ButtonADD.Click, PanelInput1_ButtonMenos.Click
        Dim q As Decimal = 0
        If IsNumeric(PanelInput1_TextBoxQuinty.Text) Then q = PanelInput1_TextBoxQuinty.Text
        PanelInput1_TextBoxQuinty.Text = q + IIf(sender Is PanelInput1_ButtonADD, 1, -1)
    End Sub

    ''' <summary>
    ''' Gives the line the quantity of the panel; a quantity of 0 takes the line out of the order.
    ''' </summary>
    Private Sub PanelInput1_ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelInput1_ButtonOK.Click
        If IsNumeric(PanelInput1_TextBoxQuinty.Text) And Order_DetailsBindingSource.Current IsNot Nothing Then
            If CDec(PanelInput1_TextBoxQuinty.Text) = 0 Then
                Order_DetailsBindingSource.RemoveCurrent()
            Else
                Order_DetailsBindingSource.Current("Quantity") = CDec(PanelInput1_TextBoxQuinty.Text)
            End If
            Order_DetailsBindingSource.EndEdit()
            Orders_Ptotal()
        End If
        PanelInput1.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        PanelInput1.Visible = False
    End Sub

    Private Sub ButtonMore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMore.Click, PanelInput1_TextBoxQuinty.MouseClick
        ShowPad3(PanelInput1_TextBoxQuinty)
    End Sub

#End Region

#Region "Keypads"

    Private Sub ButtonEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnter.Click
        PanelInput2.Visible = Not PanelInput2.Visible
        If Not PanelInput2.Visible Then Exit Sub
        PanelInput2.BringToFront()
        If Not IsNumeric(TextBoxCantidad.Text) Then TextBoxCantidad.Text = "1"
        TextBoxPCODE.Focus()
        PadBox = TextBoxPCODE
    End Sub

    Private Sub PadBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPCODE.GotFocus, TextBoxCantidad.GotFocus, TextBox_PPrice.GotFocus
        PadBox = sender
    End Sub

    ''' <summary>
    ''' A digit or the point goes to the keypad's box; the key's name ends with its digit.
    ''' </summary>
    Private Sub ButtonPad_Num_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPad_Num0.Click, ButtonPad_Num1.Click, ButtonPad_Num2.Click, ButtonPad_Num3.Click, ButtonPad_Num4.Click, ButtonPad_Num5.Click, ButtonPad_Num6.Click, ButtonPad_Num7.Click, ButtonPad_Num8.Click, ButtonPad_Num9.Click, ButtonPad_Point.Click
        If PadBox Is Nothing Then PadBox = TextBoxPCODE
        PadBox.Text &= IIf(sender Is ButtonPad_Point, ".", Strings.Right(sender.Name, 1))
    End Sub

    Private Sub ButtonPad_BS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPad_BS.Click
        If PadBox IsNot Nothing AndAlso PadBox.TextLength > 0 Then PadBox.Text = PadBox.Text.Remove(PadBox.TextLength - 1)
    End Sub

    Private Sub ButtonPad_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPad_Clear.Click
        If PadBox IsNot Nothing Then PadBox.Text = ""
    End Sub

    Private Sub ButtonPad_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPad_Close.Click
        PanelInput2.Visible = False
    End Sub

    ''' <summary>The quantity of the code keypad: + adds one, - takes one away.</summary>
    Private Sub ButtonPad_Jia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPad_Jia.Click, ButtonPad_Jian.Click
        Dim q As Decimal = 0
        If IsNumeric(TextBoxCantidad.Text) Then q = TextBoxCantidad.Text
        TextBoxCantidad.Text = q + IIf(sender Is ButtonPad_Jia, 1, -1)
    End Sub

    ''' <summary>
    ''' Adds the product of TextBoxPCODE with the keypad's quantity and price, then clears the code
    ''' for the next one.
    ''' </summary>
    Private Sub ButtonPad_Enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPad_Enter.Click
        Dim q As Decimal = 1
        If IsNumeric(TextBoxCantidad.Text) Then q = TextBoxCantidad.Text
        If AddProduct(TextBoxPCODE.Text, q, TextBox_PPrice.Text) Then
            TextBoxPCODE.Text = ""
            TextBoxCantidad.Text = "1"
        End If
        TextBoxPCODE.Focus()
    End Sub

    ''' <summary>Shows the name and price of the product whose code is being typed.</summary>
    Private Sub TextBoxPCODE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPCODE.TextChanged
        Dim p As DataRow = Nothing
        If TextBoxPCODE.TextLength > 0 Then p = ProductByCode(TextBoxPCODE.Text)
        Label_Pname.Text = If(p Is Nothing, "", p("ProductName"))
        TextBox_PPrice.Text = If(p Is Nothing, "", p("UnitPrice"))
    End Sub

    Private Sub TextBoxPCODE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPCODE.KeyDown, TextBoxCantidad.KeyDown, TextBox_PPrice.KeyUp
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ButtonPad_Enter.PerformClick()
        End If
    End Sub

    ''' <summary>Looks the typed code up by name in the product list.</summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        TextBoxSerchMenu.Text = TextBoxPCODE.Text
    End Sub

    ''' <summary>Shows the second keypad, which fills box on OK.</summary>
    Private Sub ShowPad3(ByVal box As TextBox)
        Pad3Box = box
        PanelInput3_TextBox.Text = ""
        PanelInput3.Visible = True
        PanelInput3.BringToFront()
    End Sub

    Private Sub PanelInput3_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelInput3_B0.Click, PanelInput3_B1.Click, PanelInput3_B2.Click, PanelInput3_B3.Click, PanelInput3_B4.Click, PanelInput3_B5.Click, PanelInput3_B6.Click, PanelInput3_B7.Click, PanelInput3_B8.Click, PanelInput3_B9.Click
        PanelInput3_TextBox.Text &= Strings.Right(sender.Name, 1)
    End Sub

    Private Sub PanelInput3_BS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelInput3_BS.Click
        If PanelInput3_TextBox.TextLength > 0 Then PanelInput3_TextBox.Text = PanelInput3_TextBox.Text.Remove(PanelInput3_TextBox.TextLength - 1)
    End Sub

    Private Sub PanelInput3_BC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelInput3_BC.Click
        PanelInput3_TextBox.Text = ""
    End Sub

    Private Sub PanelInput3_BX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelInput3_BX.Click
        PanelInput3.Visible = False
    End Sub

    ''' <summary>
    ''' Puts the typed number in the keypad's box; a table number typed for ButtonCustomer moves the
    ''' order there.
    ''' </summary>
    Private Sub PanelInput3_BOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelInput3_BOK.Click
        PanelInput3.Visible = False
        If PanelInput3_TextBox.TextLength = 0 Or Pad3Box Is Nothing Then Exit Sub
        Pad3Box.Text = PanelInput3_TextBox.Text
        If Pad3Box Is CustomerIDTextBox Then Find_customer()
    End Sub

    Private Sub ButtonKB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKB.Click
        ShowKB = Not ShowKB
        If ShowKB Then ShowKeyboard()
    End Sub

    ''' <summary>A box that takes the focus brings the on-screen keyboard when ButtonKB turned it on.</summary>
    Private Sub TextBoxSerchMenu_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSerchMenu.GotFocus, TextBoxSerch.GotFocus, BodyTextBox.GotFocus, CustomerIDTextBox.GotFocus, TextBoxDiscunt.GotFocus
        If ShowKB Then ShowKeyboard()
    End Sub

    ''' <summary>Starts the system's on-screen keyboard; where there is none nothing happens.</summary>
    Private Sub ShowKeyboard()
        Try
            Process.Start("osk.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CheckBoxPN2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPN2.CheckedChanged
        PN2 = CheckBoxPN2.Checked
    End Sub

    ''' <summary>Keeps the keypad panels in the middle of the window.</summary>
    Private Sub FormTouchOrders_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize, Me.Layout
        For Each p As Panel In New Panel() {PanelInput1, PanelInput2, PanelInput3}
            p.Location = New Point(Math.Max(0, (ClientSize.Width - p.Width) \ 2), Math.Max(0, (ClientSize.Height - p.Height) \ 2))
        Next
    End Sub

#End Region

#Region "Menu"

    ''' <summary>
    ''' One tab per category of Res_dataDataSet.Categories, named "C" and its CategoryID, the first
    ''' one selected.
    ''' </summary>
    Private Sub refresh_Categories()
        TabControl_Categories.TabPages.Clear()
        For Each c As res_dataDataSet.CategoriesRow In Res_dataDataSet.Categories
            TabControl_Categories.TabPages.Add("C" & c.CategoryID, c.CategoryName)
        Next
        ' Without categories one empty tab stands, so that a tab is always selected.
        If TabControl_Categories.TabCount = 0 Then TabControl_Categories.TabPages.Add("C0", "")
        TabControl_Categories.SelectedIndex = 0
    End Sub

    ''' <summary>Lists the products of category id (all of them with CheckBoxSerchAll).</summary>
    Private Sub ShowCategory(ByVal id As Integer)
        nowCategories = id
        If CheckBoxSerchAll.Checked Then
            ProductsTableAdapter.FillBy(Res_dataDataSet.Products)
        Else
            ProductsTableAdapter.FillByCategoryID(Res_dataDataSet.Products, id)
        End If
        If My.Settings.UseGDI_MenuSelector Then
            ListViewTable.Visible = True
            refreshListViewTable()
        End If
    End Sub

    Private Sub TabControl_Categories_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl_Categories.MouseClick
        ShowCategory(TabControl_Categories.SelectedTab.Name.Replace("C", ""))
    End Sub

    Private Sub CategoriesDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CategoriesDataGridView.CellClick
        If e.RowIndex >= 0 Then ShowCategory(CategoriesDataGridView.Rows(e.RowIndex).Cells("CategoryID").Value)
    End Sub

    Private Sub CategoriesDataGridView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CategoriesDataGridView.KeyUp
        If (e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up) And CategoriesDataGridView.CurrentRow IsNot Nothing Then ShowCategory(CategoriesDataGridView.CurrentRow.Cells("CategoryID").Value)
    End Sub

    Private Sub CheckBoxSerchAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSerchAll.CheckedChanged
        ShowCategory(nowCategories)
    End Sub

    ''' <summary>Lists the products whose name or code holds the typed text.</summary>
    Private Sub TextBoxSerchMenu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSerchMenu.TextChanged
        If TextBoxSerchMenu.TextLength = 0 Then
            ShowCategory(nowCategories)
            Exit Sub
        End If
        ProductsTableAdapter.FillByNameUsercode(Res_dataDataSet.Products, "%" & TextBoxSerchMenu.Text & "%")
        If My.Settings.UseGDI_MenuSelector Then refreshListViewTable()
    End Sub

    ''' <summary>
    ''' Search as you type, as in FormOrders (FindProducts); an empty box shows the category again.
    ''' </summary>
    Private Sub TextBoxSerch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSerch.TextChanged
        If TextBoxSerch.TextLength = 0 Then
            ShowCategory(nowCategories)
            Exit Sub
        End If
        FindProducts(ProductsTableAdapter, Res_dataDataSet.Products, TextBoxSerch.Text)
        If My.Settings.UseGDI_MenuSelector Then refreshListViewTable()
    End Sub

    ''' <summary>
    ''' Up and Down move through the products found; Enter adds the one they stand on, or, when the
    ''' search found none, takes what was typed (a scanner types here too) as a product's code.
    ''' </summary>
    Private Sub TextBoxSerch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxSerch.KeyDown
        Select Case e.KeyCode
            Case Keys.Down : ProductsBindingSource.MoveNext()
            Case Keys.Up : ProductsBindingSource.MovePrevious()
            Case Keys.Enter
                If ProductsBindingSource.Current Is Nothing Then
                    TimerUserCodeFromProduct.Enabled = True
                Else
                    AddProduct(ProductsBindingSource.Current("UserCode").ToString)
                End If
            Case Else : Exit Sub
        End Select
        e.SuppressKeyPress = True
    End Sub

    ''' <summary>
    ''' Once the key is over, the code typed in the search box becomes a line of the product whose
    ''' UserCode or BarCode it is, and the box is cleared for the next; an unknown code beeps and
    ''' stays to be corrected.
    ''' </summary>
    Private Sub TimerUserCodeFromProduct_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUserCodeFromProduct.Tick
        TimerUserCodeFromProduct.Enabled = False
        If AddProduct(TextBoxSerch.Text) Then TextBoxSerch.Text = ""
    End Sub

    Private Sub ProductsDataGridView_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ProductsDataGridView.CellMouseDoubleClick
        If e.RowIndex >= 0 Then AddProduct(ProductsDataGridView.Rows(e.RowIndex).Cells("UserCode_p").Value.ToString)
    End Sub

    Private Sub ProductsDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ProductsDataGridView.KeyDown, ListViewTable.KeyDown
        If e.KeyCode = Keys.Enter Then e.Handled = True
    End Sub

    Private Sub ProductsDataGridView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ProductsDataGridView.KeyUp
        If e.KeyCode = Keys.Enter And ProductsDataGridView.CurrentRow IsNot Nothing Then AddProduct(ProductsDataGridView.CurrentRow.Cells("UserCode_p").Value.ToString)
    End Sub

    ''' <summary>A tapped product is added; its item's tool tip holds its user code.</summary>
    Private Sub ListViewTable_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListViewTable.MouseClick
        Dim item As ListViewItem = ListViewTable.GetItemAt(e.X, e.Y)
        If item IsNot Nothing Then AddProduct(item.ToolTipText)
    End Sub

    Private Sub ListViewTable_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListViewTable.KeyUp
        If e.KeyCode = Keys.Enter And ListViewTable.SelectedItems.Count > 0 Then AddProduct(ListViewTable.SelectedItems(0).ToolTipText)
    End Sub

    ''' <summary>Button1 pages the product list back, Button2 forward.</summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click
        If ListViewTable.Items.Count = 0 Then Exit Sub
        HScrollBar1.Value = Math.Max(HScrollBar1.Minimum, Math.Min(HScrollBar1.Maximum, HScrollBar1.Value + IIf(sender Is Button2, HScrollBar1.SmallChange, -HScrollBar1.SmallChange)))
        ListViewTable.EnsureVisible(HScrollBar1.Value)
    End Sub

    Private Sub ButtonCloseMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCloseMenu.Click
        PanelSerch.Visible = False
        Order_DetailsDataGridView.Focus()
    End Sub

#End Region

#Region "Order"

    ''' <summary>
    ''' Pays the order in FormTouch_Pay. Once paid, the amounts go to the order, its ticket is
    ''' printed and the window closes, saving it with the paid status.
    ''' </summary>
    Private Sub ButtonPAY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPAY.Click
        If Order_DetailsBindingSource.Count = 0 Or StatusComboBox.SelectedIndex = 3 Or Not ButtonPAY.Enabled Or My.Settings.NoCashPC Then Exit Sub
        Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {结账}", SubtotalLabel1.Text)
        If Not Save() Then Exit Sub
        FormTouch_Pay.Label5.Text = ""
        If CheckBoxAttach.Checked Then FormTouch_Pay.Label5.Text = My.Settings.TaxName & ":" & FormatNumber2(SubtotalLabel1.Text - SubtotalLabel1.Text / (1 + My.Settings.TaxPesent / 100))
        FormTouch_Pay.TextBoxTTOTAL.Text = SubtotalLabel1.Text
        FormTouch_Pay.TextBoxPay.Text = 0
        FormTouch_Pay.TextBoxVISA.Text = 0
        FormTouch_Pay.TextBoxOthers.Text = 0
        FormTouch_Pay.ShowDialog(Me)
        If Not paid Then Exit Sub
        TextBoxVISA.Text = FormTouch_Pay.TextBoxVISA.Text
        TextBoxOthers.Text = FormTouch_Pay.TextBoxOthers.Text
        TextBoxPay.Text = FormTouch_Pay.TextBoxTTOTAL.Text - FormTouch_Pay.TextBoxVISA.Text - FormTouch_Pay.TextBoxOthers.Text
        Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {付款}" + " 现金:" + TextBoxPay.Text + "  VISA:" + TextBoxVISA.Text + " 其他:" + TextBoxOthers.Text, SubtotalLabel1.Text)
        printed = True
        PrintOrderTicket()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The customer ticket. An order without an invoice or delivery note number has 0, as FormOrders
    ''' gives it before printing.
    ''' </summary>
    Private Sub PrintOrderTicket()
        If FacturaIDTextBox.Text = "" Then FacturaIDTextBox.Text = "0"
        If AlbaranIDTextBox.Text = "" Then AlbaranIDTextBox.Text = "0"
        PrintTicketChn()
    End Sub

    ''' <summary>Prints the ticket, marks the order printed (status index 1) and closes.</summary>
    Private Sub ButtonPrintAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintAuto.Click
        If Not ButtonPrintAuto.Enabled Then Exit Sub
        Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {打印单据}", SubtotalLabel1.Text)
        StatusComboBox.SelectedIndex = 1
        LabelPrintRow.Text = Order_DetailsBindingSource.Count - 1
        If Not Save() Then Exit Sub
        printed = True
        PrintOrderTicket()
        Me.Close()
    End Sub

    ''' <summary>Gives the order the next invoice number (unless it has one) and prints it.</summary>
    Private Sub ButtonPrintF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintF.Click
        If Order_DetailsBindingSource.Count = 0 Or StatusComboBox.SelectedIndex = 3 Or Not ButtonPrintF.Enabled Then Exit Sub
        Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {强制出发票}", SubtotalLabel1.Text)
        If Val(FacturaIDTextBox.Text) = 0 Then
            Try
                FacturaIDTextBox.Text = If(OrdersTableAdapter.ScalarQueryFacturaID, 1)
            Catch ex As Exception
                MessageBox.Show("发票号码／订单号码控制 " & ex.Message)
                Exit Sub
            End Try
        End If
        ButtonPrintAuto.PerformClick()
    End Sub

    ''' <summary>Opens the cash drawer; with CashDWhenImped only for a printed order.</summary>
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        If Not ButtonSave.Enabled Then Exit Sub
        Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {开钱箱}", SubtotalLabel1.Text)
        If My.Settings.CashDWhenImped And StatusComboBox.SelectedIndex <> 1 Then Exit Sub
        Try
            FormTicketLPT.Open_CashDrawer()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Cancels the order: closing asks and saves it cancelled.</summary>
    Private Sub ButtonRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRemove.Click
        If My.Settings.OrderDtoAndDelLock And Not Authority_LevelUp Then
            MsgBox(multi_leng_str.FROM_PermissionDenied, MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If
        If My.Settings.OrderTicketPrintedCannotCancel And SubtotalLabel1.Text <> "0.00" Then Exit Sub
        Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {消单}", SubtotalLabel1.Text)
        wantDelOrder = True
        Me.Close()
    End Sub

    Private Sub ButtonReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        Me.Close()
    End Sub

    Private Sub TimerClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerClose.Tick
        TimerClose.Enabled = False
        ButtonRemove.PerformClick()
    End Sub

    Private Sub TimerIMP_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerIMP.Tick
        TimerIMP.Enabled = False
        ButtonPrintAuto.PerformClick()
    End Sub

    Private Sub ButtonFacInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFacInfo.Click
        FormFacInfo.ShowDialog()
    End Sub

    Private Sub ButtonPayMode4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPayMode4.Click
        Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {代金券}", SubtotalLabel1.Text)
        FormPayMode4.NumericUpDown1.Value = 0
        FormPayMode4.ShowDialog()
    End Sub

    ''' <summary>
    ''' The kitchen ticket: the lines added since the order was last saved whose category prints
    ''' kitchen tickets.
    ''' </summary>
    Private Sub ButtonCook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCook.Click
        If Not imp_cook Or Not My.Settings.PrintTicket Then Exit Sub
        Dim cook As String = ""
        For Each line As DataRowView In Order_DetailsBindingSource
            If line.Row.RowState <> DataRowState.Added Then Continue For
            Dim p As DataRow = ProductByCode(line("UserCode").ToString)
            If p IsNot Nothing AndAlso p("PrintCookTicket") IsNot DBNull.Value AndAlso p("PrintCookTicket") Then cook &= line("Quantity") & "x " & line("ProductName") & vbCrLf
        Next
        If cook.Length = 0 Then Exit Sub
        FormDEBUG.Show()
        FormDEBUG.RichTextBox1.Text = "Mesa:" & CustomerIDTextBox.Text & vbCrLf & "Hora:" & Format(Now, "HH:mm") & vbCrLf & cook
        If My.Settings.PRINT_PREVIEW Then Exit Sub
        FormDEBUG.cook()
        FormDEBUG.Close()
    End Sub

    ''' <summary>Types a new table or customer number on the keypad.</summary>
    Private Sub ButtonCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCustomer.Click
        Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {改台}", SubtotalLabel1.Text)
        CID = CustomerIDTextBox.Text
        ShowPad3(CustomerIDTextBox)
    End Sub

    Private Sub CustomerIDTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CustomerIDTextBox.KeyUp
        If e.KeyCode = Keys.Enter And CustomerIDTextBox.TextLength > 0 Then Find_customer()
    End Sub

    Private Sub TimerFindCustomer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerFindCustomer.Tick
        TimerFindCustomer.Enabled = False
        Find_customer()
    End Sub

    ''' <summary>
    ''' Moves the order to the table or customer in CustomerIDTextBox. An unknown one, or one that
    ''' has an open order, beeps and puts the previous one (CID) back.
    ''' </summary>
    Private Sub Find_customer()
        Dim found As String = Nothing
        Try
            found = CustomersTableAdapter.ScalarQueryCID(CustomerIDTextBox.Text)
            If found IsNot Nothing AndAlso OrderingMainTableAdapter.ScalarQueryChkStatus(found) IsNot Nothing Then found = Nothing
        Catch ex As Exception
        End Try
        If found Is Nothing OrElse found.Length = 0 Then
            Beep()
            CustomerIDTextBox.Text = CID
            Exit Sub
        End If
        CustomerIDTextBox.Text = found
        CustomersTableAdapter.FillByPhone5(Res_dataDataSet.Customers, found)
        SaveData()
    End Sub

    ''' <summary>
    ''' Enter gives the lines the discount % typed (index 0 of ComboBoxDiscunt: every line, 1: lines
    ''' without one), except locked lines and products that take no discount.
    ''' </summary>
    Private Sub TextBoxDiscunt_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDiscunt.KeyUp
        If e.KeyCode <> Keys.Enter Or Not IsNumeric(TextBoxDiscunt.Text) Then Exit Sub
        If My.Settings.OrderDtoAndDelLock And Not Authority_LevelUp Then
            MsgBox(multi_leng_str.FROM_PermissionDenied, MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If
        If My.Settings.GerenteDtoLimit And Not Authority_DelDB And CDbl(TextBoxDiscunt.Text) > My.Settings.GerenteDtoLimitValue Then TextBoxDiscunt.Text = My.Settings.GerenteDtoLimitValue
        For i As Integer = 0 To Order_DetailsBindingSource.Count - 1
            Dim line As DataRowView = Order_DetailsBindingSource(i)
            If Locked(i) Then Continue For
            If ComboBoxDiscunt.SelectedIndex = 1 AndAlso Val(line("Discount").ToString) <> 0 Then Continue For
            If ProductsTableAdapter.ScalarQueryNoDto(line("UserCode").ToString) = True Then Continue For
            line("Discount") = CSng(TextBoxDiscunt.Text)
            line.EndEdit()
        Next
        Orders_Ptotal()
    End Sub

    ''' <summary>Enter stores the delivery address, "street,number", as the customer's.</summary>
    Private Sub TextBoxAdress1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxAdress1.KeyUp
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Dim a() As String = TextBoxAdress1.Text.TrimEnd(" ").Split(New Char() {","c}, 2)
        Using cn As New SqlConnection(My.Settings.ConnectionString), cm As New SqlCommand("UPDATE Customers SET [Address] = @Address, AddressNumber = @AddressNumber WHERE Phone = @Phone", cn)
            cm.Parameters.AddWithValue("@Address", a(0))
            cm.Parameters.AddWithValue("@AddressNumber", IIf(a.Length > 1, a(a.Length - 1), ""))
            cm.Parameters.AddWithValue("@Phone", CustomerIDTextBox.Text)
            cn.Open()
            cm.ExecuteNonQuery()
        End Using
        Order_DetailsDataGridView.Focus()
    End Sub

    ''' <summary>Enter in the guests' number or the waiter goes back to the lines, as in FormOrders.</summary>
    Private Sub BodyTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BodyTextBox.KeyUp, TextBoxEmploye.KeyDown
        If e.KeyCode = Keys.Enter Then Order_DetailsDataGridView.Focus()
    End Sub

    ''' <summary>The customer's amount shows with two decimals, as in FormOrders; what is no number shows 0.</summary>
    Private Sub ConsumerOnOrderTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsumerOnOrderTextBox.TextChanged
        ConsumerOnOrderTextBox.Text = FormatNumber2(IIf(IsNumeric(ConsumerOnOrderTextBox.Text), ConsumerOnOrderTextBox.Text, 0))
    End Sub

    ''' <summary>
    ''' Each key released starts TimerBak again (KeyDown stops it), as in FormOrders: after
    ''' OrderBackTime2 seconds without a key the order closes, and closing saves it. 0 leaves it off.
    ''' </summary>
    Private Sub FormTouchOrders_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If My.Settings.OrderBackTime2 > 0 And Not paing Then
            TimerBak.Interval = CInt(My.Settings.OrderBackTime2 * 1000)
            TimerBak.Enabled = True
        End If
    End Sub

    Private Sub TimerBak_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerBak.Tick
        TimerBak.Enabled = False
        Me.Close()
    End Sub

#End Region

End Class
