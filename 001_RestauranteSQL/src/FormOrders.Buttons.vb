' Partial form class holding the button and timer handlers of the order form: looking up the table
' or customer typed into the ID box, removing an order, and printing, invoicing and closing it.
' Find_customer checks the entered ID against the table limit and phone length, maps it to a
' stored ID, refuses one that already has an open order, and for "tel" orders applies the customer
' discount and prints. On any rejection the ID box is reset from CID, which ButtonCustomer_Click
' saves beforehand. The print buttons follow one order: Save, then Orders_Ptotal, then Save1, then
' print, then Close. Most actions first write a log line through Set_log_sale.
Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub OrdersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdersBindingNavigatorSaveItem.Click
        ' The navigator's save button only runs Save, with no recalculation or printing.
        Save()
    End Sub

    Private Sub TimerFindCustomer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerFindCustomer.Tick
        ' The timer is switched off before the lookup, so each time it is enabled it starts at
        ' most one Find_customer.
        TimerFindCustomer.Enabled = False
        Call Find_customer()
    End Sub
    Public Sub Find_customer()
        Dim Price_centrer As String
        Try
            ' TimerAct stays off while the lookup runs. Both early Exit Sub paths switch it back
            ' on themselves, because they skip the last lines of this method.
            TimerAct.Enabled = False
            If Me.CompanyNameTextBox.Text = "" Then
                FormCustomer.Show()
            End If
            Try
                ' Numbers up to My.Settings.Table count as table numbers, and larger ones must be
                ' exactly TlfNumber characters long. If Table were 50 and TlfNumber 9, then 12 and
                ' 612345678 pass but 1234 is rejected. Any exception raised in this block goes to
                ' the company-name fallback below.
                If CustomerIDTextBox.Text > My.Settings.Table And Not (Len(CustomerIDTextBox.Text) = TlfNumber) Then
                    If My.Settings.Language = "es-ES" Then
                        MsgBox("El numero no valido!")
                    ElseIf My.Settings.Language = "en" Then
                        MsgBox("Enter this number is not valid  or phone number")
                    Else
                        MsgBox("输入的这个号码不是有效台号或者电话号码")
                    End If
                    CustomerIDTextBox.Text = CID
                    SendKeys.Send("{F1}")
                    TimerAct.Enabled = True
                    Exit Sub
                End If

                Price_centrer = CustomersTableAdapter.ScalarQueryCID(CustomerIDTextBox.Text)
                ' A missing result is turned into "" so that the length test below can treat "not
                ' found" in one way.
                If Price_centrer Is Nothing Then Price_centrer = ""
                If Price_centrer.Length = 0 Then
                    If My.Settings.Language = "es-ES" Then
                        MsgBox("El numero no esta!")
                    ElseIf My.Settings.Language = "en" Then
                        MsgBox("Without this number!")
                    Else
                        MsgBox("没有这个号码")
                    End If
                    CustomerIDTextBox.Text = CID
                    SendKeys.Send("{F1}")
                    TimerAct.Enabled = True
                    Exit Sub
                End If
                CustomerIDTextBox.Text = Price_centrer
                Dim search As String = Nothing
                Try
                    ' A failed status query leaves search as Nothing, so the table is treated as
                    ' free.
                    search = OrderingMainTableAdapter.ScalarQueryChkStatus(CustomerIDTextBox.Text)
                Catch ex As Exception

                End Try
                ' In VB, comparing a String with Nothing using = is also true for "", so an empty
                ' status counts as no open order.
                If Not (search = Nothing) Then
                    If My.Settings.Language = "es-ES" Then
                        MsgBox("Esta identificación de la mesa / clientes han pedido. Por favor, vuelva a seleccionar el número de la mesa / cliente", MsgBoxStyle.OkOnly, "Cambia mesa ")
                    ElseIf My.Settings.Language = "en" Then
                        MsgBox("This identification of the table / customers have asked. Please re-select the number of desktop / client", MsgBoxStyle.OkOnly, "change table ")
                    Else
                        MsgBox("这个台号/客户已经点餐。请重新选择台号/客户。", MsgBoxStyle.OkOnly, "更换台号 ")
                    End If
                    ' This rejection does not exit, so execution still reaches the consumer
                    ' lookup, saveSQL and the timer restart at the end.
                    CloseForm = True
                    CustomerIDTextBox.Text = CID
                    SendKeys.Send("{F1}")
                Else
                    CustomersTableAdapter.FillByPhone5(Res_dataDataSet.Customers, CustomerIDTextBox.Text)
                    Try
                        ' Only IDs above the table limit set Orders_type to "tel". Otherwise it
                        ' keeps whatever value it already had.
                        If CustomerIDTextBox.Text > My.Settings.Table Then
                            Orders_type = "tel"
                        End If
                    Catch ex As Exception

                    End Try

                    If Orders_type = "tel" Then
                        PanelTakeAway.Visible = True
                        TextBoxEmploye.Enabled = True
                        ' TextBox1 holds the discount as a fraction, and an empty box is read as
                        ' 0. For example, 0.1 is shown to the user and written to TextBoxDiscunt
                        ' as 10.
                        If TextBox1.Text.Length = 0 Then TextBox1.Text = 0
                        If Not TextBox1.Text = 0 Then
                            If My.Settings.Language = "es-ES" Then
                                MsgBox("Descuento % " & CStr(TextBox1.Text * 100) & " Por favor, re-pago.")
                            ElseIf My.Settings.Language = "en" Then
                                MsgBox("Discount % " & CStr(TextBox1.Text * 100) & " Please re-pay.")
                            Else
                                MsgBox("折扣为% " & CStr(TextBox1.Text * 100) & " 请重新结账。")
                            End If
                            TextBoxDiscunt.Text = CStr(TextBox1.Text * 100)
                            ' The loop stops one row short of RowCount. Read-only rows are never
                            ' changed.
                            For i = 0 To Order_DetailsDataGridView.RowCount - 2
                                Try

                                    If Order_DetailsDataGridView.Rows(i).ReadOnly = True Then
                                        Continue For
                                    End If

                                    Dim productFree As Boolean = False
                                    Try
                                        ' A failed lookup leaves productFree False, so the
                                        ' discount is still applied to that product.
                                        productFree = ProductsTableAdapter.ScalarQueryNoDto(Order_DetailsDataGridView.Rows(i).Cells("UserCode_Orders").Value)
                                    Catch ex As Exception

                                    End Try
                                    If productFree = False Then
                                        ' Index 0 overwrites the discount of every eligible row.
                                        ' Index 1 fills in only rows whose discount is still 0, so
                                        ' discounts already set by hand are kept.
                                        Select Case ComboBoxDiscunt.SelectedIndex
                                            Case 0
                                                Order_DetailsDataGridView.Rows(i).Cells("Discount_Orders").Value = TextBoxDiscunt.Text
                                            Case 1
                                                If CDbl(Order_DetailsDataGridView.Rows(i).Cells("Discount_Orders").Value.ToString) = 0 Then
                                                    Order_DetailsDataGridView.Rows(i).Cells("Discount_Orders").Value = TextBoxDiscunt.Text

                                                End If
                                        End Select
                                    End If
                                Catch ex As Exception
                                End Try
                            Next
                            Orders_Ptotal() '计算帐，如果订单餐品折扣已经计算过了，才可以计算。因为此程序写在后面，所以运行到此处，订单的餐品的折扣栏目方可正确无误
                            Order_DetailsDataGridView.Focus()
                            ' The take-away order is printed right away. The method waits one
                            ' second before sending F12.
                            SendKeys.Send("{ESC}")
                            If My.Settings.TicketChn = True Then PrintTicketChn() Else PrintTicket() '如果是中文模式，打印要点的纸单。（目前无英文模式）
                            Sleep(1000)
                            SendKeys.Send("{F12}")
                        End If
                    Else
                        ' When the order is not "tel", the take-away panel and the employee box
                        ' are turned off.
                        PanelTakeAway.Visible = False
                        TextBoxEmploye.Enabled = False
                    End If
                End If

            Catch ex As Exception '如果顾客电话查不找到正常的话，查一下不存在的码中是不是公司名(不超过50码的字符串)
                Try '公司名可以代替电话号码
                    ' The entered text is looked up as a company name, and the phone found
                    ' replaces it. An empty result shows the "not found" message and restores CID.
                    CustomerIDTextBox.Text = CustomersTableAdapter.ScalarQueryPhoneByCompanyName(CustomerIDTextBox.Text)
                    If Me.CustomerIDTextBox.Text.Length > 0 Then '查到了 '如果在CID档的的公司名的电话，若有登入，把这个电话找出来再做动作。

                    Else
                        If My.Settings.Language = "es-ES" Then
                            MsgBox("El numero no esta!")
                        ElseIf My.Settings.Language = "en" Then
                            MsgBox("Without this number!")
                        Else
                            MsgBox("没有这个号码")
                        End If
                        CustomerIDTextBox.Text = CID
                    End If
                Catch ex2222 As Exception
                End Try

            End Try
        Catch ex As Exception
            ' An unexpected error restores the previous ID and reopens the customer picker.
            CustomerIDTextBox.Text = CID
            FormCustomer.Show()

        End Try
        Try
            ' This runs on every path that reaches here, including the rejected-table case.
            ConsumerOnOrderTextBox.Text = CustomersTableAdapter.ScalarQueryConsumerOnOrder(CustomerIDTextBox.Text)
        Catch ex As Exception

        End Try
        ' saveSQL runs after every lookup that did not leave early.
        saveSQL()
        TimerAct.Enabled = True

    End Sub
    Private Sub ButtonRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRemove.Click
        ' When the lock setting is on, only a raised authority level may delete.
        If My.Settings.OrderDtoAndDelLock And Not Authority_LevelUp Then
            MsgBox(multi_leng_str.FROM_PermissionDenied, MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If
        Try
            ' When OrderTicketPrintedCannotCancel is set, only an order whose subtotal reads
            ' exactly "0.00" can be removed. Otherwise the click does nothing.
            If Not My.Settings.OrderTicketPrintedCannotCancel Or SubtotalLabel1.Text = "0.00" Then '已经一次开过纸单的话，就锁定掉此单
                Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {" & "消单" & "}", SubtotalLabel1.Text)
                ' The deletion is logged with the current subtotal before wantDelOrder is set and
                ' the form closes.
                wantDelOrder = True
                Me.Close()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ButtonReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click

        Me.Close()

    End Sub
#Region "Account Order"
    Public Sub ButtonPrintAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintAuto.Click
        Dim ctotal As Double
        Dim pretotal As Double
        ' sender is late-bound, so a disabled button ignores the call even when this method is
        ' invoked directly.
        If sender.Enabled Then
            Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {" & "打印单据" & "}", SubtotalLabel1.Text)
            pretotal = 0
            ' The subtotal is read before Save and Orders_Ptotal recalculate it. It becomes the
            ' lower bound of the shown total further down.
            pretotal = SubtotalLabel1.Text
            Me.Save()
            Orders_Ptotal() '计算帐，如果订单餐品折扣已经计算过了，才可以计算。因为此程序写在后面，所以运行到此处，订单的餐品的折扣栏目方可正确无误
            Me.printed = True
            Me.StatusComboBox.SelectedIndex = 1
            ctotal = 0
            Try
                If Not LabelTotalBig.Text.Length = 0 Then
                    ctotal = LabelTotalBig.Text
                Else
                    Me.LabelTotalBig.Text = 0
                End If
            Catch ex As Exception
                Me.LabelTotalBig.Text = 0

            End Try
            ' The recalculated total may not drop below the earlier subtotal. If it was 25.00 and
            ' is now 22.50, the label shows 25.00.
            If LabelTotalBig.Text < pretotal Then LabelTotalBig.Text = FormatNumber2(pretotal)

            Try
                If LabelPrintRow.Text.Length = 0 Then LabelPrintRow.Text = 0
                ' LabelPrintRow holds the index of the last row already printed. Only the rows
                ' after it are listed, and only when both PrintedNoChg settings are on.
                If My.Settings.PrintedNoChgOrdersDetails And LabelPrintRow.Text <> Order_DetailsDataGridView.RowCount - 2 Then
                    Try
                        Dim RowStart As Integer '从序号(行号)0开始,比如第2行,就要是写1
                        RowStart = LabelPrintRow.Text + 1
                        ' For example, with LabelPrintRow at 3 and RowCount at 7, rows 4 and 5 are
                        ' added to the remark.
                        For j As Integer = RowStart To Order_DetailsDataGridView.RowCount - 2

                            Dim salRed As String = Order_DetailsDataGridView.Rows(j).ReadOnly
                            If My.Settings.PrintedNoChgOrdersDetailsInDayReport Then
                                Dim quantityText As String = Order_DetailsDataGridView.Rows(j).Cells.Item("Quantity_Orders").Value
                                Dim productNameText As String = Order_DetailsDataGridView.Rows(j).Cells.Item("ProductName_Orders").Value
                                Dim subtotalText As String = FormatNumber2(Order_DetailsDataGridView.Rows(j).Cells.Item("Subtotal_Orders").Value)
                                ' The columns are padded to fixed widths: quantity 3, name 20 and
                                ' subtotal 6. This lines them up when they are printed in the day
                                ' report.
                                quantityText = quantityText.PadRight(3, " ")
                                productNameText = productNameText.PadRight(20, " ")
                                subtotalText = subtotalText.PadRight(6, " ")

                                salRed = quantityText & " X " & productNameText & "   " & subtotalText
                                Me.TextBoxRemark.Text += salRed & CRLF
                            End If

                        Next
                    Catch ex As Exception

                    End Try
                End If

            Catch ex As Exception

            End Try
            ' The printed-row marker moves to the last row whatever happened above, so the next
            ' print only lists rows added after it.
            LabelPrintRow.Text = Order_DetailsDataGridView.RowCount - 2
            Save1()
            If My.Settings.ArrachTaxCheckOutInvoice Then
                PrintTicketCtrlFactura(True, True)
            Else
                Try

                    ' A plain ticket is printed when both invoice and delivery-note IDs are empty,
                    ' or when both are 0. Any other mix prints through the invoice path. A value
                    ' that cannot be compared as a number also falls back to a plain ticket.
                    If FacturaIDTextBox.Text.Length = 0 And AlbaranIDTextBox.Text.Length = 0 Then
                        PrintAuto(True)
                    ElseIf FacturaIDTextBox.Text = 0 And Me.AlbaranIDTextBox.Text = 0 Then
                        PrintAuto(True)
                    Else
                        PrintTicketCtrlFactura(False, True)
                    End If
                Catch ex As Exception
                    PrintAuto(True)
                End Try

            End If

            printed = True
            Me.Close()
        End If

    End Sub
    Private Sub Prg_prn()
        ' The form is disabled and its title shows a saving message in the configured language
        ' until printing has finished.
        Me.Enabled = False
        Save()
        If My.Settings.Language = "es-ES" Then
            Me.Text = "Guadando．．．．．"
        ElseIf My.Settings.Language = "en" Then
            Me.Text = "Saving．．．．．"
        Else
            Me.Text = "数据储存中．．．．．"
        End If

        Try
            ' A failure in either step is shown in a message box and does not stop the rest. The
            ' title is restored from org_title before the form closes.
            Call PayFinal()
        Catch ex As Exception

            MsgBox("PayFinal() failed" & ex.Message)
        End Try

        Try

        Catch ex As Exception

        End Try

        printed = True

        Try
            PrintAuto(False)
        Catch ex As Exception

            MsgBox("PrintAuto() failed" & ex.Message)
        End Try
        Me.Text = Me.org_title
        Enabled = True
        Me.Close()

    End Sub
    Private Sub PayFinal()
    End Sub
#End Region


    Private Sub ButtonCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCustomer.Click
        Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {" & "改台" & "}", SubtotalLabel1.Text)
        ' The current ID is kept in CID, which Find_customer writes back into the box whenever it
        ' rejects a new entry.
        CID = Me.CustomerIDTextBox.Text
        Me.TimerBak.Enabled = False
        Me.ToolStripStatusLabel1.Text = "Time off"
        If Orders_type = "tel" Then
            FormCustomer.Orders_Format = "Orders"
            FormCustomer.Show()
            Exit Sub
        End If

        ' When the ID box already has focus, the customer picker opens. Otherwise the box is only
        ' selected for typing.
        If CustomerIDTextBox.Focused Then
            FormCustomer.Orders_Format = "Orders"
            FormCustomer.Show()
        Else
            CustomerIDTextBox.SelectAll()
            CustomerIDTextBox.Focus()
        End If
    End Sub
    Private Sub ButtonPrintF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintF.Click
        ' And binds tighter than Or, so the method exits for an empty order (subtotal "0.00" with
        ' one grid row) or for status index 3, whatever the totals are.
        If SubtotalLabel1.Text = "0.00" And Order_DetailsDataGridView.RowCount = 1 Or StatusComboBox.SelectedIndex = 3 Then Exit Sub '取消-不准跳出会计画面
        If sender.Enabled Then
            Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {" & "强制出发票" & "}", SubtotalLabel1.Text)
            Me.Save()
            Orders_Ptotal() '计算帐，如果订单餐品折扣已经计算过了，才可以计算。因为此程序写在后面，所以运行到此处，订单的餐品的折扣栏目方可正确无误
            Save1()
            Me.printed = True
            Me.StatusComboBox.SelectedIndex = 1
            ' Unlike ButtonPrintAuto, an invoice is always printed here, whatever the invoice
            ' settings and IDs are.
            PrintTicketCtrlFactura(True, True) '强制出发票
            Close()

        End If
    End Sub
    Public Sub Open_CashDrawer()
        Try
            ' Any error from the drawer call is ignored, so a missing or offline drawer does not
            ' interrupt the sale.
            FormTicketLPT.Open_CashDrawer()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TextBoxDiscunt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxDiscunt.KeyPress

    End Sub
End Class
