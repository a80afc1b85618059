' Handles the order form's controls: choosing a product in the menu panel writes its user code
' into the current order-detail row, first appending a row when NewLine is on. The form field
' id_from_nemu carries the chosen code from the product grid, a clipboard paste or Timer_MenuID
' into the "UserCode_Orders" cell. Category clicks, arrow keys and the search-all box refill
' Res_dataDataSet.Products, and keys move focus between the search box, categories, products and
' order details. Several timers defer work: Timer1 saves orders and details and sets Error_Save,
' and ButtonAdmin unlocks price, name and discount editing until Timer_OrderDtoAndDelLock relocks
' them.
Imports RestauranteSQL.res_dataDataSet
Imports RestauranteSQL.res_dataDataSetTableAdapters
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The product code comes from the row of the grid's current cell, not from e.RowIndex. If
    ''' reading it throws, the exception is swallowed and id_from_nemu keeps whatever value it
    ''' already held.
    ''' </summary>
    Private Sub ProductsDataGridView_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ProductsDataGridView.CellMouseDoubleClick
        Try
            id_from_nemu = ProductsDataGridView.Rows(ProductsDataGridView.CurrentCell.RowIndex).Cells("UserCode_p").Value
        Catch ex As Exception

        End Try

        ' With NewLine on, pressing the navigator's add-new button appends a row, so each pick
        ' becomes a new detail line rather than replacing the code in the current one.
        If NewLine Then Me.BindingNavigatorAddNewItem1.PerformClick()
        Try
            ' With no current row, CurrentRow is Nothing and the resulting exception sends the
            ' code to row 0 instead.
            Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UserCode_Orders").Value = id_from_nemu
        Catch ex As Exception
            Order_DetailsDataGridView.Rows(0).Cells("UserCode_Orders").Value = id_from_nemu
        End Try

        ' These are the same steps as ButtonCloseMenu_Click: the search panel hides and focus
        ' returns to the order details.
        ButtonMenu.Enabled = True
        Order_DetailsDataGridView.Focus()
        PanelSerch.Visible = False
    End Sub

    ''' <summary>
    ''' Enter is only marked handled here; the product pick itself runs in the KeyUp handler below.
    ''' </summary>
    Private Sub ProductsDataGridView_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ProductsDataGridView.KeyDown
        If e.KeyCode = Keys.Enter Then e.Handled = True
    End Sub
    ''' <summary>
    ''' Despite its name this handles KeyUp. Enter (or the RButton key code) picks a product as a
    ''' double-click does. Backspace returns to the search box, Left goes to the categories, and
    ''' keypad plus adds the product while keeping the menu open.
    ''' </summary>
    Private Sub ProductsDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ProductsDataGridView.KeyUp
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.RButton Then
            e.Handled = True
            Try
                id_from_nemu = ProductsDataGridView.Rows(ProductsDataGridView.CurrentCell.RowIndex).Cells("UserCode_p").Value
            Catch ex As Exception

            End Try
            If NewLine Then Me.BindingNavigatorAddNewItem1.PerformClick()
            Try
                Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UserCode_Orders").Value = id_from_nemu
            Catch ex As Exception
                Order_DetailsDataGridView.Rows(0).Cells("UserCode_Orders").Value = id_from_nemu
            End Try
            ButtonMenu.Enabled = True
            Order_DetailsDataGridView.Focus()
            PanelSerch.Visible = False

        ElseIf e.KeyCode = Keys.Back Then
            e.Handled = True
            TextBoxSerch.Focus()
            ' The caret is put at the end so that further typing extends the search text instead
            ' of replacing it.
            TextBoxSerch.SelectionStart = TextBoxSerch.TextLength
        ElseIf e.KeyCode = Keys.Left Then
            e.Handled = True
            Me.CategoriesDataGridView.Focus()

        ElseIf e.KeyCode = Keys.Add Then
            e.Handled = True
            ' row stays 0 if reading the current cell throws, so focus then falls back to the
            ' first product row.
            Dim row As Integer = 0
            Try
                id_from_nemu = ProductsDataGridView.Rows(ProductsDataGridView.CurrentCell.RowIndex).Cells("UserCode_p").Value
                row = ProductsDataGridView.CurrentCell.RowIndex
            Catch ex As Exception

            End Try
            If NewLine Then Me.BindingNavigatorAddNewItem1.PerformClick()
            Try
                Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UserCode_Orders").Value = id_from_nemu
            Catch ex As Exception
                Order_DetailsDataGridView.Rows(0).Cells("UserCode_Orders").Value = id_from_nemu
            End Try
            Try
                ' Refilling the products table for the current category resets the grid's
                ' selection. The saved row lets the next step put the cursor back on column 1 of
                ' the same product. For example, after adding the product on row 3, another plus
                ' adds it again.
                ProductsTableAdapter.FillByCategoryID(Res_dataDataSet.Products, CategoriesDataGridView.Rows(CategoriesDataGridView.CurrentRow.Index).Cells("CategoryID").Value)
            Catch ex As Exception

            End Try

            ProductsDataGridView.CurrentCell = ProductsDataGridView(1, row)
            ProductsDataGridView.Focus()

        End If
    End Sub

    Private Sub ProductsDataGridView_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles ProductsDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter in the employee box moves straight to the order-details grid.
    ''' </summary>
    Private Sub TextBoxEmploye_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxEmploye.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Return Then
            Order_DetailsDataGridView.Focus()
        End If
    End Sub

    Private Sub TextBoxEmploye_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxEmploye.SelectedIndexChanged

    End Sub

    Private Sub Order_DetailsDataGridView_DefaultCellStyleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Order_DetailsDataGridView.DefaultCellStyleChanged

    End Sub

    Private Sub Order_DetailsDataGridView_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Order_DetailsDataGridView.GotFocus

    End Sub

    Private Sub Order_DetailsDataGridView_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Order_DetailsDataGridView.LostFocus

    End Sub


    ''' <summary>
    ''' Has no Handles clause. It saves, reloads Order_Details through its adapter and then moves to
    ''' column 0 of the last row. On an empty grid that index is -1, and the exception is swallowed.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Save()
        Me.Order_DetailsTableAdapter.Fill(Me.Res_dataDataSet.Order_Details)
        Try
            Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(0, Order_DetailsDataGridView.RowCount - 1)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Order_DetailsDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' After the dialog closes, the details grid takes focus and, following Sleep(500), a Down
    ''' keystroke is sent to whatever control has focus, normally that grid.
    ''' </summary>
    Private Sub ButtonFacInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFacInfo.Click
        FormFacInfo.ShowDialog()
        Order_DetailsDataGridView.Focus()
        Sleep(500)
        SendKeys.Send("{Down}")
    End Sub

    Private Sub RequiredDateLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Has no Handles clause; each call flips the visibility of the details grid's ID column.
        Order_DetailsDataGridView.Columns("ID").Visible = Not (Order_DetailsDataGridView.Columns("ID").Visible)
    End Sub

    ''' <summary>
    ''' Timer1 acts as a one-shot: it disables itself before saving, so each enabling causes a
    ''' single save attempt.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Try
            Try
                ' Moving the current cell to column 0 of the same row ends any cell edit in
                ' progress, so its value is in the data before Validate and the updates run.
                Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(0, Order_DetailsDataGridView.CurrentCell.RowIndex)
            Catch ex As Exception

            End Try
            ' Orders is written before Order_Details, so the parent order row reaches the database
            ' ahead of its detail rows.
            Me.Validate()
            EndOrderEdit()
            Me.OrdersTableAdapter.Update(Res_dataDataSet.Orders)
            Me.Order_DetailsBindingSource.EndEdit()
            Me.Order_DetailsTableAdapter.Update(Res_dataDataSet.Order_Details)
            ' Error_Save is cleared only once both table updates have succeeded.
            Error_Save = False
        Catch ex As Exception
            ' A failed save sets Error_Save, which stops the closing; the message shows only with
            ' Debug on.
            Error_Save = True
            If My.Settings.Debug Then
                MsgBox("更新记录失败 " & ex.Message, MsgBoxStyle.OkOnly, "数据存储出现问题")
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Has no Handles clause. It pastes clipboard text as order lines, one per text line, split on
    ''' tabs into code, quantity and unit price. Double quotes are removed first. For example,
    ''' "A12&lt;tab&gt;2&lt;tab&gt;3.50" sets the code A12, quantity 2 and price 3.50.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim lineEnd As String = vbNewLine
        Dim tab As String = vbTab
        Dim lines() As String
        Dim row_data() As String

        If My.Computer.Clipboard.ContainsText Then
            Dim quote As String = """"
            Dim clip As String = My.Computer.Clipboard.GetText().ToString().Replace(quote, "")
            ' The pieces produced here can keep stray carriage-return, line-feed or tab
            ' characters, which are trimmed from the code below.
            lines = clip.Split(lineEnd)
            For i As Integer = 0 To lines.Length - 1
                row_data = lines(i).Split(tab)
                id_from_nemu = row_data(0).TrimEnd(vbCr)
                id_from_nemu = id_from_nemu.Trim(lineEnd.ToCharArray())
                id_from_nemu = id_from_nemu.Trim(tab.ToCharArray())
                ' Empty pieces, such as the one after a trailing newline, set nothing in the grid.
                If id_from_nemu.Length > 0 Then
                    Try
                        Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UserCode_Orders").Value = id_from_nemu
                    Catch ex As Exception
                        Order_DetailsDataGridView.Rows(0).Cells("UserCode_Orders").Value = id_from_nemu
                    End Try
                    Try
                        ' A line with only a code has no row_data(1) or row_data(2); the index
                        ' exception is swallowed and only the code is set.
                        Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").Value = row_data(1)
                        Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UnitPrice_Orders").Value = row_data(2)
                    Catch ex As Exception

                    End Try
                    Try
                        ' Stepping one row down puts the next pasted line in the following row; if
                        ' the move throws, the cursor stays where it is.
                        Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(0, Order_DetailsDataGridView.CurrentRow.Index + 1)
                    Catch ex As Exception

                    End Try

                    id_from_nemu = Nothing
                End If
                ' DoEvents lets the grid process the value just written before the next line is
                ' pasted.
                Application.DoEvents()

                ' Each pasted line sets Error_Save, so the order counts as unsaved until a later
                ' save clears it.
                Error_Save = True
            Next
        End If
    End Sub

    ''' <summary>
    ''' The subtotal is read before Orders_Ptotal recomputes the total, and the total is never left
    ''' below it. For example, a subtotal of 20.00 with a recomputed total of 18.50 shows
    ''' FormatNumber2(20.00). The order is marked printed, its status is set to index 1, and Save1
    ''' runs last.
    ''' </summary>
    Private Sub LabelTotalBig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelTotalBig.Click
        Dim SubtotalLabel10 As Double = 0
        SubtotalLabel10 = SubtotalLabel1.Text
        Orders_Ptotal()
        printed = True
        StatusComboBox.SelectedIndex = 1
        Dim TotalD As Double = 0
        Try
            ' A total that cannot be converted to Double is reset to 0 before the comparison
            ' below.
            TotalD = LabelTotalBig.Text
        Catch ex As Exception
            LabelTotalBig.Text = 0
        End Try
        If LabelTotalBig.Text < SubtotalLabel10 Then
            LabelTotalBig.Text = FormatNumber2(SubtotalLabel10)

        End If
        Save1()
    End Sub


   

    ''' <summary>
    ''' Enter writes the address to the Customers row whose Phone equals CustomerIDTextBox. Text
    ''' before the first comma goes to Address and the rest to AddressNumber. For example, "Main
    ''' St,12B" gives Address "Main St" and AddressNumber "12B".
    ''' </summary>
    Private Sub TextBoxAdress1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxAdress1.KeyUp
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Return Then
            Order_DetailsDataGridView.Focus()
            Dim SQL_Text As String
            Dim ma As String = TextBoxAdress1.Text.TrimEnd(" ")
            ' This statement applies when there is no comma, or the comma is the first character:
            ' the whole text becomes Address and AddressNumber is emptied. Single quotes are
            ' doubled for the SQL literal.
            SQL_Text = "update Customers set [Address] = '" & ma.Replace("'", "''") & "',AddressNumber='" & "' WHERE Phone = '" & CustomerIDTextBox.Text.Replace("'", "''") & "'"

            If ma.IndexOf(",") > 0 Then
                Dim M As String() = ma.Split(",")
                ' ma.Remove drops the first part and its comma, so any later commas stay inside
                ' AddressNumber.
                SQL_Text = "update Customers set [Address] = '" & M(0).Replace("'", "''") & "',AddressNumber='" & ma.Remove(0, M(0).Length + 1).Replace("'", "''") & "' WHERE Phone = '" & CustomerIDTextBox.Text.Replace("'", "''") & "'"
            End If
            SQL_quiry1(SQL_Text, False)
        End If
    End Sub

    Private Sub TextBoxAdress1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxAdress1.TextChanged

    End Sub


    Private Sub CheckBoxAttach_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAttach.CheckedChanged

    End Sub

    Private Sub FacturaIDTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacturaIDTextBox.TextChanged
        ToolStripStatusLabel4.Text = "Fac:" & FacturaIDTextBox.Text
    End Sub

    ''' <summary>
    ''' Unchecking search-all first raises its own handler, which fills by the current category. The
    ''' fill here then uses the clicked row. A header click gives RowIndex -1, and the exception is
    ''' swallowed.
    ''' </summary>
    Private Sub CategoriesDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CategoriesDataGridView.CellClick
        CheckBoxSerchAll.Checked = False
        Try
            ProductsTableAdapter.FillByCategoryID(Res_dataDataSet.Products, CategoriesDataGridView.Rows(e.RowIndex).Cells("CategoryID").Value)
            If My.Settings.UseGDI_MenuSelector Then
                ListViewTable.Visible = True
                refreshListViewTable()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub CategoriesDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CategoriesDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' On KeyUp the arrow key has already moved the current row, so the products are refilled for
    ''' the newly selected category.
    ''' </summary>
    Private Sub CategoriesDataGridView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CategoriesDataGridView.KeyUp
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
            Try
                ProductsTableAdapter.FillByCategoryID(Res_dataDataSet.Products, CategoriesDataGridView.Rows(CategoriesDataGridView.CurrentRow.Index).Cells("CategoryID").Value)
                If My.Settings.UseGDI_MenuSelector Then
                    ListViewTable.Visible = True
                    refreshListViewTable()
                End If
            Catch ex As Exception

            End Try

        ElseIf e.KeyCode = Keys.Right Or e.KeyCode = Keys.Return Then
            e.Handled = True
            ' When UseGDI_MenuSelector is on, the list view replaces the product grid as the
            ' picker.
            If My.Settings.UseGDI_MenuSelector Then
                ListViewTable.Visible = True
                refreshListViewTable()
                ListViewTable.Focus()
            Else
                ProductsDataGridView.Focus()
            End If
        ElseIf e.KeyCode = Keys.Left Then
            e.Handled = True
            TextBoxSerch.Focus()
        End If
    End Sub

    Private Sub PanelSerch_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelSerch.Paint

    End Sub

    Private Sub ButtonCloseMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCloseMenu.Click
        ButtonMenu.Enabled = True
        PanelSerch.Visible = False
        Order_DetailsDataGridView.Focus()
    End Sub


    Private Sub CustomerIDTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerIDTextBox.TextChanged

    End Sub

    Private Sub TextBoxDiscunt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDiscunt.TextChanged

    End Sub

    ''' <summary>
    ''' Assigning Text raises TextChanged again, so the handler runs a second time on the formatted
    ''' text. Any non-numeric entry is replaced by FormatNumber2(0).
    ''' </summary>
    Private Sub ConsumerOnOrderTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsumerOnOrderTextBox.TextChanged
        Try
            If IsNumeric(ConsumerOnOrderTextBox.Text) Then
                ConsumerOnOrderTextBox.Text = FormatNumber2(ConsumerOnOrderTextBox.Text)
            Else
                ConsumerOnOrderTextBox.Text = FormatNumber2(0)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormOrders_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles MyBase.Layout

    End Sub

    ''' <summary>
    ''' One-shot timer that presses ButtonRemove after its interval elapses.
    ''' </summary>
    Private Sub TimerClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerClose.Tick
        TimerClose.Enabled = False
        ButtonRemove.PerformClick()
    End Sub

    ''' <summary>
    ''' One-shot timer that presses ButtonPrintAuto after its interval elapses.
    ''' </summary>
    Private Sub TimerIMP_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerIMP.Tick
        TimerIMP.Enabled = False
        ButtonPrintAuto.PerformClick()
    End Sub


    ''' <summary>
    ''' One-shot timer that writes an id_from_nemu value set elsewhere into the details grid,
    ''' following the same add-row and row-0 fallback steps as a product pick.
    ''' </summary>
    Private Sub Timer_MenuID_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_MenuID.Tick
        Timer_MenuID.Enabled = False
        If NewLine Then Me.BindingNavigatorAddNewItem1.PerformClick()
        Try
            Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UserCode_Orders").Value = id_from_nemu
        Catch ex As Exception
            Order_DetailsDataGridView.Rows(0).Cells("UserCode_Orders").Value = id_from_nemu
        End Try

    End Sub

    Private Sub ToolStripStatusLabelOrders_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabelOrders.Click
        ' Toggles whether picks append a new row. The label prefix follows the Language setting,
        ' and the value is saved to OrdersNewLine.
        NewLine = Not (NewLine)
        If My.Settings.Language = "es-ES" Then ToolStripStatusLabelOrders.Text = "N:" & NewLine Else ToolStripStatusLabelOrders.Text = "新行:" & NewLine
        My.Settings.OrdersNewLine = NewLine
        My.Settings.Save()
    End Sub

    Private Sub CheckBoxSerchAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSerchAll.CheckedChanged
        Try
            If CheckBoxSerchAll.Checked Then
                ' When checked, FillBy loads the products without a category argument; when
                ' unchecked, the list returns to the selected category.
                ProductsTableAdapter.FillBy(Res_dataDataSet.Products)
            Else
                ProductsTableAdapter.FillByCategoryID(Res_dataDataSet.Products, CategoriesDataGridView.Rows(CategoriesDataGridView.CurrentRow.Index).Cells("CategoryID").Value)
            End If
            If My.Settings.UseGDI_MenuSelector Then
                ListViewTable.Visible = True
                refreshListViewTable()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormOrders_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' When both GDI menu settings are on, the details grid has a fixed width of 540; otherwise
        ' it fills the form minus PanelFuncion and a 15-pixel margin. The search panel's height
        ' always follows the grid's height.
        If My.Settings.UseGDI_MenuSelector2 And My.Settings.UseGDI_MenuSelector Then
            Order_DetailsDataGridView.Width = 540
        Else
            Order_DetailsDataGridView.Width = Me.Width - PanelFuncion.Width - 15
        End If

        Order_DetailsDataGridView.Height = Me.Height - PanelTitle.Height - 100
        PanelSerch.Height = Order_DetailsDataGridView.Height
    End Sub

    Private Sub ButtonPayMode4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPayMode4.Click
        Dim comment1 As String
        ' The voucher entry is logged with the computer name and employee before the dialog opens,
        ' so it is written even if the dialog is cancelled.
        comment1 = "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {代金券}"
        Set_log_sale(OrderIDTextBox.Text, (comment1), SubtotalLabel1.Text)
        ' The count is reset to 0 so the dialog never opens showing a previous order's value.
        FormPayMode4.NumericUpDown1.Value = 0
        If FormPayMode4.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The vouchers taken are kept in the order's Vouchers column and saved with it.
            Vouchers = FormPayMode4.NumericUpDown1.Value
            CType(OrdersBindingSource.Current, DataRowView)("Vouchers") = Vouchers
        End If
    End Sub

    Private Sub ListViewTable_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewTable.SelectedIndexChanged

    End Sub

    Private Sub SubtotalLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubtotalLabel1.Click

    End Sub

    ''' <summary>
    ''' Has no Handles clause. It opens a new log window for this order's ID, with the ID appended
    ''' to the window title.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Load_Order_id = OrderIDTextBox.Text
            Dim FormSysLogAll_One_window1 As New FormSysLogAll_One_window
            FormSysLogAll_One_window1.Show()
            FormSysLogAll_One_window1.Text = FormSysLogAll_One_window1.Text & "  " & Load_Order_id
            FormSysLogAll_One_window1.lOID(Load_Order_id)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' While TimerBak is enabled, each TimerAct tick reactivates this form.
    ''' </summary>
    Private Sub TimerAct_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAct.Tick
        If TimerBak.Enabled Then Me.Activate()
    End Sub

    ''' <summary>
    ''' Acts as a toggle when OrderDtoAndDelLock is on. If already elevated, an interval of 1 makes
    ''' the relock timer fire almost at once. Otherwise a Yes from FormAdminLevelUp unlocks editing
    ''' for OrderDtoAndDelLockTimeOut seconds; for example, 30 gives 30000 ms.
    ''' </summary>
    Private Sub ButtonAdmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdmin.Click
        Try
            If Authority_LevelUp = True And My.Settings.OrderDtoAndDelLock Then
                Authority_LevelUp = False
                Timer_OrderDtoAndDelLock.Interval = 1
                Timer_OrderDtoAndDelLock.Enabled = True
            Else
                If Authority_LevelUp = False And My.Settings.OrderDtoAndDelLock Then
                    If FormAdminLevelUp.ShowDialog() = Windows.Forms.DialogResult.Yes Then
                        ButtonAdmin.Text = "已解锁"
                        Timer_OrderDtoAndDelLock.Interval = My.Settings.OrderDtoAndDelLockTimeOut * 1000
                        Timer_OrderDtoAndDelLock.Enabled = True
                        Order_DetailsDataGridView.Columns("UnitPrice_Orders").ReadOnly = False
                        Order_DetailsDataGridView.Columns("ProductName_Orders").ReadOnly = False
                        Order_DetailsDataGridView.Columns("Discount_Orders").ReadOnly = False
                        ButtonRemove.Enabled = True
                        TextBoxDiscunt.Enabled = True
                        Me.BackColor = System.Drawing.Color.Gold
                        Try
                            If My.Settings.PrintedNoChgOrdersDetails And IsNumeric(LabelPrintRow.Text) Then
                                ' The loop bound is inclusive, so "3" unlocks rows 0 to 3, four
                                ' rows. If there are fewer rows, the exception stops the loop and
                                ' is swallowed.
                                For i As Integer = 0 To LabelPrintRow.Text
                                    Order_DetailsDataGridView.Rows(i).ReadOnly = False
                                    Order_DetailsDataGridView.Rows(i).DefaultCellStyle.BackColor = System.Drawing.Color.SandyBrown
                                Next
                            End If

                        Catch ex As Exception

                        End Try
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
        Try
            Order_DetailsDataGridView.Focus()
            ' Whatever branch ran, focus ends on column 0 of the last details row.
            Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(0, Order_DetailsDataGridView.RowCount - 1)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Relocks the price, name and discount columns and restores the normal background, but only
    ''' while OrderDtoAndDelLock is on.
    ''' </summary>
    Private Sub Timer_OrderDtoAndDelLock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_OrderDtoAndDelLock.Tick
        Timer_OrderDtoAndDelLock.Enabled = False
        If My.Settings.OrderDtoAndDelLock Then
            Authority_LevelUp = False
            ButtonAdmin.Text = "权限"
            Order_DetailsDataGridView.Columns("UnitPrice_Orders").ReadOnly = My.Settings.OrderDtoAndDelLock
            Order_DetailsDataGridView.Columns("ProductName_Orders").ReadOnly = My.Settings.OrderDtoAndDelLock
            Order_DetailsDataGridView.Columns("Discount_Orders").ReadOnly = My.Settings.OrderDtoAndDelLock
            Me.BackColor = System.Drawing.Color.LightCyan
            Try
                If IsNumeric(LabelPrintRow.Text) Then
                    ' A printed-row marker that does not fit the grid is cleared. For example,
                    ' LabelPrintRow 5 with 6 rows gives 6 < 7, so the text is emptied and no rows
                    ' are relocked.
                    If Order_DetailsDataGridView.RowCount < LabelPrintRow.Text + 2 Then LabelPrintRow.Text = ""
                End If
                If My.Settings.PrintedNoChgOrdersDetails And IsNumeric(LabelPrintRow.Text) Then
                    For i As Integer = 0 To LabelPrintRow.Text
                        ' With ButtonAdmin visible, printed rows are made read-only only while not
                        ' elevated; with it hidden, they always are. Every printed row turns
                        ' yellow either way.
                        If ButtonAdmin.Visible Then
                            If Authority_LevelUp = False And My.Settings.OrderDtoAndDelLock Then
                                Order_DetailsDataGridView.Rows(i).ReadOnly = True
                            End If
                        Else
                            Order_DetailsDataGridView.Rows(i).ReadOnly = True
                        End If
                        Order_DetailsDataGridView.Rows(i).DefaultCellStyle.BackColor = System.Drawing.Color.Yellow
                    Next
                End If

            Catch ex As Exception

            End Try
            Try
                Order_DetailsDataGridView.Focus()
                Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(0, Order_DetailsDataGridView.RowCount - 1)
            Catch ex As Exception

            End Try
        End If

    End Sub


End Class
