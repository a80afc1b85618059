' Saves the current order and its detail lines, and lets staff pick products from a menu list into
' the order grid. Save first recomputes the totals with Orders_Ptotal, then either cancels the
' order, sends it through saveSQL, or writes the dataset changes through the table adapters.
' ButtonMenu_Click fills the product grid, and refreshListViewTable mirrors that grid into
' ListViewTable row by row. The key and mouse handlers then map a list item's index back to a grid
' row and copy its user code into the current order line, so the list and the product grid must
' stay in the same order.
Imports System.Data.SqlClient

Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

    Private Function Save() As Boolean
        ' With NoSave set, the method reports success without recomputing totals or writing
        ' anything.
        If NoSave Then Return True
        ' Totals are recomputed first so that the zero-subtotal test below sees the current lines.
        Orders_Ptotal()
        ' And binds tighter than Or, so this is (zero subtotal with only one grid row) Or status
        ' index 3 Or an explicit delete request.
        If (SubtotalLabel1.Text = "0.00" And Order_DetailsDataGridView.RowCount = 1 Or StatusComboBox.SelectedIndex = 3 Or wantDelOrder = True) Then
            ' Declining the prompt clears the delete request and returns False, which leaves the
            ' order untouched.
            If MsgBox(multi_leng_str.FROM_FormOrder0, MsgBoxStyle.YesNo, "RESTAURANTE") = MsgBoxResult.Yes Then
                Try
                    ' Appends to a log file named from the year and month under AppPath; logging
                    ' failures are swallowed so they cannot block the cancellation.
                    My.Computer.FileSystem.WriteAllText(AppPath & "\" & Now.Year & Now.Month & "金额为0-取消单据.txt", Now & "--订单号--" & OrderIDTextBox.Text & " -客户号、台号- " & CustomerIDTextBox.Text & ":SubtotalLabel1.Text = 0 销台 " & vbNewLine, True)
                Catch ex As Exception
                End Try
                Try
                    ' Marks the order as cancelled: invoice id 0, status index 3 and subtotal 0.
                    FacturaIDTextBox.Text = 0
                    StatusComboBox.SelectedIndex = 3
                    SubtotalLabel1.Text = 0
                Catch er As Exception
                    If My.Settings.Debug Then MsgBox(er.Message)
                End Try
                ' The subtotal label was just set to 0, so the logged sale amount is always 0
                ' here.
                Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {取消单据}", CDbl(SubtotalLabel1.Text))
                Try
                    My.Computer.FileSystem.WriteAllText(AppPath & "\" & Now.Year & Now.Month & "CheckOut.txt", Now & "--订单号--" & OrderIDTextBox.Text & " -客户号、台号- " & CustomerIDTextBox.Text & " 手工销台 " & vbNewLine, True)
                    If My.Settings.notify_delOrder Then
                        ' The notification carries the order and table ids, the hardware
                        ' fingerprint and the registration setting, and goes to reportEmail or to
                        ' a fixed default when that setting is empty.
                        SentMail("中讯餐饮系统通知-[出现销台单据金额为0的销单操作] 店名 " & My.Settings.NAME, Now & "--订单号--" & OrderIDTextBox.Text & " -客户号、台号- " & CustomerIDTextBox.Text & "<hr>" & getHWFingerPrinter() & "<hr>" & My.Settings.REG & "<hr> ", IIf(My.Settings.reportEmail.Length = 0, "reports@mail.example", My.Settings.reportEmail))
                    End If
                Catch ex As Exception
                End Try
                ' With noShowDel the order row and its lines are deleted by id and pending dataset
                ' changes are not saved. Otherwise the code falls through and saves the cancelled
                ' status normally.
                If My.Settings.noShowDel Then
                    ' The TextLength checks keep CInt from running on an empty order id.
                    If OrderIDTextBox.TextLength > 0 Then Me.OrdersTableAdapter.DeleteQueryFromOid(CInt(OrderIDTextBox.Text))
                    If OrderIDTextBox.TextLength > 0 Then DeleteOrderLines(CInt(OrderIDTextBox.Text))
                    Return True
                End If
            Else
                wantDelOrder = False
                Return False
            End If
        End If
        ' With Test3 the table adapters are bypassed entirely and saveSQL does the write; the
        ' result is True whatever it does.
        If My.Settings.Test3 Then
            saveSQL()
            Return True
        End If
        ' Validate and EndOrderEdit push pending control edits into the dataset before its changes
        ' are collected.
        Me.Validate()
        EndOrderEdit()
        Try
            Me.Order_DetailsBindingSource.EndEdit()
        Catch ex As Exception
            Try
                My.Computer.FileSystem.WriteAllText(AppPath & "\" & Now.Year & Now.Month & "数据库保存语句.txt", Now & "--订单号--" & OrderIDTextBox.Text & " -客户号、台号- " & CustomerIDTextBox.Text & " -客户号、台号Me.Order_DetailsBindingSource.EndEdit() / CancelEdit " & ex.Message & Now & vbNewLine, True)
            Catch ex1 As Exception
            End Try
            ' A failed detail EndEdit is logged and the grid edit is discarded, but the save still
            ' goes on with whatever the dataset already holds.
            Order_DetailsDataGridView.CancelEdit()
        End Try
        ' GetChanges returns Nothing when no row is in the requested state, which is why every
        ' table below is checked before use.
        Dim deletedRows As res_dataDataSet.OrdersDataTable = _
                                DirectCast(Me.Res_dataDataSet.Orders. _
                               GetChanges(DataRowState.Deleted), _
                               res_dataDataSet.OrdersDataTable)
        Dim newRows As res_dataDataSet.OrdersDataTable = _
                                  DirectCast(Me.Res_dataDataSet.Orders. _
                               GetChanges(DataRowState.Added), _
                               res_dataDataSet.OrdersDataTable)
        Dim modifiedRows As res_dataDataSet.OrdersDataTable = _
                                  DirectCast(Me.Res_dataDataSet.Orders. _
                               GetChanges(DataRowState.Modified), _
                               res_dataDataSet.OrdersDataTable)
        Dim deletedRoworps As res_dataDataSet.Order_DetailsDataTable = _
                                DirectCast(Me.Res_dataDataSet.Order_Details. _
                               GetChanges(DataRowState.Deleted), _
                               res_dataDataSet.Order_DetailsDataTable)
        Dim newRoworps As res_dataDataSet.Order_DetailsDataTable = _
                               DirectCast(Me.Res_dataDataSet.Order_Details. _
                               GetChanges(DataRowState.Added), _
                               res_dataDataSet.Order_DetailsDataTable)
        Dim modifiedRoworps As res_dataDataSet.Order_DetailsDataTable = _
                                  DirectCast(Me.Res_dataDataSet.Order_Details. _
                               GetChanges(DataRowState.Modified), _
                               res_dataDataSet.Order_DetailsDataTable)
        Try
            ' Order rows are written first, in deleted, added, modified order, and the detail
            ' lines follow.
            If Not (deletedRows Is Nothing) Then Me.OrdersTableAdapter.Update(deletedRows)
            If Not (newRows Is Nothing) Then Me.OrdersTableAdapter.Update(newRows)
            If Not (modifiedRows Is Nothing) Then Me.OrdersTableAdapter.Update(modifiedRows)
            Try
                If Not (deletedRoworps Is Nothing) Then Me.Order_DetailsTableAdapter.Update(deletedRoworps)
                If Not (newRoworps Is Nothing) Then Me.Order_DetailsTableAdapter.Update(newRoworps)
                If Not (modifiedRoworps Is Nothing) Then Me.Order_DetailsTableAdapter.Update(modifiedRoworps)
            Catch ex As Exception
                ' A detail update failure does not fail the save: saveSQL is tried instead, and
                ' AcceptChanges still runs afterwards.
                saveSQL()
            End Try
            ' AcceptChanges is reached only when the order updates succeeded, so a failure leaves
            ' every change pending for a later save.
            Me.Res_dataDataSet.AcceptChanges()
        Catch ex As Exception
            If My.Settings.Debug Then MsgBox("Update failed  " & ex.Message, MsgBoxStyle.OkOnly, "数据存储出现问题")
            Try
                My.Computer.FileSystem.WriteAllText(AppPath & "\" & Now.Year & Now.Month & "数据库保存语句2.txt", Now & "--订单号--" & OrderIDTextBox.Text & " -客户号、台号- " & CustomerIDTextBox.Text & " Res_dataDataSet.AcceptChanges() ERR" & ex.Message & Now & vbNewLine, True)
            Catch ex1 As Exception

            End Try
            ' An order update or AcceptChanges failure shows a message only in debug mode, is
            ' logged, and makes the save report False.
            Return False
        Finally
            ' The Finally block disposes the change copies on every path, including the Return
            ' False above.
            If Not (deletedRows Is Nothing) Then deletedRows.Dispose()
            If Not (newRows Is Nothing) Then newRows.Dispose()
            If Not (modifiedRows Is Nothing) Then modifiedRows.Dispose()
            If Not (deletedRoworps Is Nothing) Then deletedRoworps.Dispose()
            If Not (newRoworps Is Nothing) Then newRoworps.Dispose()
            If Not (modifiedRoworps Is Nothing) Then modifiedRoworps.Dispose()
        End Try
        ' Returns True when the order updates above succeeded. False means the user declined the
        ' cancel or an order update failed.
        Return True
    End Function

    Private Sub ButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMenu.Click
        ' The status bar shows whether each pick adds a new order line.
        If My.Settings.OrdersNewLine Then NewLine = True
        If My.Settings.Language = "es-ES" Then
            ToolStripStatusLabelOrders.Text = "N:" & NewLine
        Else
            ToolStripStatusLabelOrders.Text = "新行:" & NewLine
        End If
        PanelSerch.Visible = True
        ButtonMenu.Enabled = False
        TextBoxSerch.Text = ""
        ' Categories are reloaded each time the menu opens; products are then loaded either all at
        ' once or for the category selected in the grid.
        Me.CategoriesTableAdapter.Fill(Me.Res_dataDataSet.Categories)
        TextBoxSerch.Focus()
        If CheckBoxSerchAll.Checked Then
            Me.ProductsTableAdapter.FillBy(Me.Res_dataDataSet.Products)
        Else
            Me.ProductsTableAdapter.FillByCategoryID(Me.Res_dataDataSet.Products, CType(CategoriesDataGridView.Rows(CategoriesDataGridView.CurrentRow.Index).Cells("CategoryID").Value, Integer?))
        End If
        If My.Settings.UseGDI_MenuSelector Then
            ListViewTable.Visible = True
            refreshListViewTable()
        End If
    End Sub
    Private Sub refreshListViewTable()
        ' Item i is built from product grid row i, and the handlers below rely on that match;
        ' image index 0 is used for every item, and the tooltip holds the user code.
        ListViewTable.Items.Clear()
        For indexP As Integer = 0 To ProductsDataGridView.RowCount - 1
            ListViewTable.Items.Add("[" & ProductsDataGridView.Rows(indexP).Cells("UserCode_p").Value.ToString & "]" & ProductsDataGridView.Rows(indexP).Cells("ProductName_p").Value.ToString, 0)
            ListViewTable.Items(indexP).ToolTipText = ProductsDataGridView.Rows(indexP).Cells("UserCode_p").Value.ToString
        Next
    End Sub
    Private Sub ListViewTable_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListViewTable.KeyDown
        ' Enter is marked handled on KeyDown; the pick itself happens on KeyUp.
        If e.KeyCode = Keys.Enter Then e.Handled = True
    End Sub
    Private Sub ListViewTable_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListViewTable.KeyUp
        ' When both GDI menu settings are on, KeyUp does nothing here.
        If My.Settings.UseGDI_MenuSelector2 And My.Settings.UseGDI_MenuSelector Then

        Else
            Try
                If e.KeyCode = Keys.Enter Then
                    e.Handled = True
                    ' The selected item index is reused as a product grid row index, then replaced
                    ' by that row's user code.
                    id_from_nemu = ListViewTable.SelectedItems(0).Index
                    id_from_nemu = ProductsDataGridView.Rows(id_from_nemu).Cells("UserCode_p").Value
                    ' With NewLine on, a new order line is added before the code is written into
                    ' it.
                    If NewLine Then BindingNavigatorAddNewItem1.PerformClick()
                    Try
                        Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UserCode_Orders").Value = id_from_nemu
                    Catch
                        ' If there is no current detail row, the code goes into the first row
                        ' instead.
                        Order_DetailsDataGridView.Rows(0).Cells("UserCode_Orders").Value = id_from_nemu
                    End Try
                    Try
                        ' A list built by a search keeps its rows in the grid, so that its indexes
                        ' still point at them.
                        If TextBoxSerch.Text = "" And Not CheckBoxSerchAll.Checked Then Me.ProductsTableAdapter.FillByCategoryID(Me.Res_dataDataSet.Products, CType(CategoriesDataGridView.Rows(CategoriesDataGridView.CurrentRow.Index).Cells("CategoryID").Value, Integer?))
                    Catch ex As Exception

                    End Try
                    ' Focus returns to the list so the next product can be picked straight away.
                    ListViewTable.Focus()
                End If
            Catch ex As Exception

            End Try
        End If

    End Sub
    Private Sub ListViewTable_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListViewTable.MouseClick
        Try
            ' The index is read before the product grid is re-queried, so the re-query below must
            ' return rows in the same order.
            id_from_nemu = ListViewTable.SelectedItems(0).Index
            If TextBoxSerch.Text = "" Then
                ' The re-query repeats the current filter: blank search text loads all products or
                ' the current category.
                If CheckBoxSerchAll.Checked Then
                    Me.ProductsTableAdapter.FillBy(Me.Res_dataDataSet.Products)
                Else
                    Me.ProductsTableAdapter.FillByCategoryID(Me.Res_dataDataSet.Products, CType(CategoriesDataGridView.Rows(CategoriesDataGridView.CurrentRow.Index).Cells("CategoryID").Value, Integer?))
                End If
            Else
                If My.Settings.OrderSerchMenuSQLall Then
                    If My.Settings.OrderSerchMenuSQL_IncUC Then
                        ' With OrderSerchMenuSQLall the text matches anywhere, as in "%pol%";
                        ' otherwise only as a prefix, as in "pol%". The IncUC setting also
                        ' searches user codes.
                        Me.ProductsTableAdapter.FillByNameUsercode(Me.Res_dataDataSet.Products, "%" & TextBoxSerch.Text & "%")
                    Else
                        Me.ProductsTableAdapter.FillByName(Me.Res_dataDataSet.Products, "%" & TextBoxSerch.Text & "%")
                    End If
                Else
                    Me.ProductsTableAdapter.FillByName(Me.Res_dataDataSet.Products, TextBoxSerch.Text & "%")
                End If
            End If
            id_from_nemu = ProductsDataGridView.Rows(id_from_nemu).Cells("UserCode_p").Value

            If NewLine Then BindingNavigatorAddNewItem1.PerformClick()

            Try
                Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UserCode_Orders").Value = id_from_nemu
            Catch
                Order_DetailsDataGridView.Rows(0).Cells("UserCode_Orders").Value = id_from_nemu
            End Try
            Order_DetailsDataGridView.Focus()
            ' The sent Enter commits the value written into the detail grid before focus goes back
            ' to the list.
            SendKeys.Send("{Enter}")
            ListViewTable.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Orders_Ptotal()
        ' A grid with a single row is treated as having no lines, so every total is set to zero.
        BlankLine()
        If Order_DetailsDataGridView.RowCount = 1 Then
            SubtotalLabel1.Text = FormatNumber2(0)
            Discunt_totalLabel.Text = FormatNumber2(0)
            QuantityTotalLabel1.Text = FormatNumber2(0)
        Else
            Dim price_price_temp As Integer
            Dim price_per_temp As Double
            Dim price_p_temp As Double
            Dim price_temp As Double
            total_price = 0
            total_Quantity = 0
            total_discunt = 0
            Dim body_asian_wok As Integer = 0

            Try
                ' The loop stops at RowCount - 2, leaving out the grid's last row, in line with
                ' the one-row check above.
                For p As Integer = 0 To Order_DetailsDataGridView.RowCount - 2
                    Try
                        ' Quantity is taken with CInt for the count but with CDbl for the price,
                        ' so a quantity of 2.5 counts as 2 yet is priced as 2.5.
                        price_price_temp = CInt(Order_DetailsDataGridView.Rows(p).Cells("Quantity_Orders").Value)
                        price_per_temp = 0
                        price_p_temp = CDbl(Order_DetailsDataGridView.Rows(p).Cells("Discount_Orders").Value)
                        price_temp = CDbl(Order_DetailsDataGridView.Rows(p).Cells("Quantity_Orders").Value)
                        Dim unitprice As Double = CDbl(Order_DetailsDataGridView.Rows(p).Cells("UnitPrice_Orders").Value)
                        Try
                            ' Example: unit price 10, quantity 3 and discount 20 give a line total
                            ' of 10 × 3 × 0.8 = 24, and 6 is added to the discount total.
                            price_per_temp = CDbl(unitprice * price_temp * (1 - price_p_temp / 100))
                        Catch
                        End Try
                        Dim price_per_temp2 As Double = 0
                        Try
                            price_per_temp2 = CDbl(unitprice * price_temp * (price_p_temp / 100))
                        Catch
                        End Try

                        total_Quantity += price_price_temp
                        total_discunt += price_per_temp2
                        total_price += price_per_temp
                    Catch
                    End Try
                    Try
                        If My.Settings.AsianWokPer And My.Settings.Body Then
                            Dim people_in As Integer
                            Dim People_num As Integer

                            people_in = CInt(Order_DetailsDataGridView.Rows(p).Cells("UserCode_Orders").Value)
                            People_num = CInt(Order_DetailsDataGridView.Rows(p).Cells("Quantity_Orders").Value)

                            ' Only lines with user codes 1 to 4 count toward the body figure; for
                            ' example, code 2 with quantity 3 plus code 4 with quantity 1 gives 4.
                            If people_in >= 1 And people_in <= 4 Then
                                body_asian_wok += People_num
                            End If
                        End If
                    Catch
                    End Try
                Next
                Try
                    If My.Settings.AsianWokPer And My.Settings.Body Then
                        BodyTextBox.Text = body_asian_wok
                    End If
                Catch
                End Try
                QuantityTotalLabel1.Text = CStr(total_Quantity)
                ' When CheckBoxAttach is checked, tax is added to the total: with TaxPesent 10, a
                ' total of 24 becomes 26.4. The discount total does not change.
                If CheckBoxAttach.Checked Then total_price *= (Decimal.One + My.Settings.TaxPesent / CDec(100))
                SubtotalLabel1.Text = FormatNumber2(total_price)
                Discunt_totalLabel.Text = FormatNumber2(total_discunt)
                ' An empty status is given a default status text once the lines have been
                ' totalled.
                If StatusComboBox.Text = "" Then
                    StatusComboBox.Text = "服务中"
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub StatusTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim orderId As Integer
        ' Input that does not parse as an integer, including an empty entry or a cancelled prompt,
        ' leaves the Orders table as it is.
        If Integer.TryParse(InputBox(""), orderId) Then Me.OrdersTableAdapter.FillBy(Me.Res_dataDataSet.Orders, orderId)
    End Sub
End Class
