' Runs the pay action of the order form. It skips empty orders and orders at status index 3, logs
' the checkout, and may append unprinted detail lines to the remark box. It then stops the backup
' timer, commits pending edits and saves, and fills FormPay. For take-away with direct pay it
' marks the order paid without a dialog; otherwise it shows FormPay as a modal dialog. Once paid
' is True, it updates the customer's running total or points, may raise the VIP discount tier,
' copies the payment split back, logs it, prints, renews stock row by row and closes the form.
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

    Private Sub ButtonPAY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPAY.Click
        ' The empty Then branch does nothing in two cases: the subtotal label reads exactly "0.00"
        ' and the grid holds only its new-row placeholder (RowCount 1), or the status index is 3.
        If (SubtotalLabel1.Text = "0.00" And Order_DetailsDataGridView.RowCount = 1) Or (StatusComboBox.SelectedIndex = 3) Then
        Else
            ' Enabled is read late-bound from sender. When the NoCashPC setting is True, this
            ' machine does nothing on pay.
            If sender.Enabled And My.Settings.NoCashPC = False Then
                Dim i As Integer
                Dim product_details As String
                Dim cantidad As String
                Dim product As String
                Dim subtotal As String
                ' The checkout entry is logged before any later step, so it is recorded even when
                ' FinishOrderUnderPrint exits early below.
                Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {结账}", SubtotalLabel1.Text)


                Try
                    ' An empty LabelPrintRow counts as 0. Rows after that index, up to RowCount -
                    ' 2, are the ones treated as not yet printed.
                    If LabelPrintRow.Text.Length = 0 Then LabelPrintRow.Text = 0
                    ' RowCount - 2 is the index of the last data row, because the last grid row is
                    ' the new-row placeholder. When LabelPrintRow already equals it, no rows are
                    ' pending and the ElseIf branch runs instead.
                    If My.Settings.PrintedNoChgOrdersDetails = True And LabelPrintRow.Text <> Order_DetailsDataGridView.RowCount - 2 Then
                        Try
                            ' Example: LabelPrintRow "2" and RowCount 6 loop over rows 3 and 4. A
                            ' failure on any row ends the loop through the catch, and lines
                            ' already appended stay in the remark box.
                            For i = CDbl(LabelPrintRow.Text) + 1 To Order_DetailsDataGridView.RowCount - 2
                                product_details = CStr(Order_DetailsDataGridView.Rows(i).ReadOnly)
                                If My.Settings.PrintedNoChgOrdersDetailsInDayReport = True Then
                                    cantidad = Order_DetailsDataGridView.Rows(i).Cells("Quantity_Orders").Value
                                    product = Order_DetailsDataGridView.Rows(i).Cells("ProductName_Orders").Value
                                    subtotal = FormatNumber2(Order_DetailsDataGridView.Rows(i).Cells("Subtotal_Orders").Value)
                                    ' The fields are padded to fixed widths (quantity 3, product
                                    ' 20 on SRP350 or 10 otherwise, subtotal 6) so the lines form
                                    ' columns. PadRight never truncates, so longer names push
                                    ' later columns right. Example: "2", "Cola", "3.50" become "2
                                    ' X Cola         3.50  ".
                                    cantidad = cantidad.PadRight(3, " ")
                                    If My.Settings.CashDrawer = "SRP350" Then
                                        product = product.PadRight(20, " ")
                                    Else
                                        product = product.PadRight(10, " ")
                                    End If

                                    subtotal = subtotal.PadRight(6, " ")
                                    product_details = cantidad + " X " + product + "   " + subtotal

                                    ' Each line is appended with CRLF, so the remark box builds up
                                    ' one line per pending row.
                                    TextBoxRemark.Text = TextBoxRemark.Text + product_details + CRLF
                                End If

                            Next
                        Catch ex As Exception
                        End Try
                    ElseIf My.Settings.PrintedNoChgOrdersDetailsInDayReport = True Then
                        ' Nothing is pending here, so with the day-report setting on the remark
                        ' box is cleared.
                        TextBoxRemark.Text = ""
                    End If

                Catch ex As Exception

                End Try
                ' With FinishOrderUnderPrint on, paying continues only when the status text is
                ' "结账中". The log entry and remark text written above stay in place either way.
                If My.Settings.FinishOrderUnderPrint = True AndAlso StatusComboBox.Text <> "结账中" Then Exit Sub

                ' The backup timer is stopped and paing is set before saving. Other handlers read
                ' paing as the payment-in-progress flag.
                TimerBak.Enabled = False
                ToolStripStatusLabel1.Text = "Time off"
                paing = True
                ' An Enter keystroke is queued to the focused control before the pending edits are
                ' committed below.
                SendKeys.Send("{Enter}")

                Try
                    ' Validate and EndEdit push any uncommitted grid edit into the binding source,
                    ' so Save sees it. Failures here are ignored.
                    Me.Validate()
                    Me.Order_DetailsBindingSource.EndEdit()
                Catch ex As Exception

                End Try

                ' The order is saved before FormPay is filled, so the totals shown there come from
                ' the stored order.
                Save()

                If CheckBoxAttach.Checked Then
                    ' The tax contained in a tax-inclusive subtotal is subtotal minus subtotal/(1
                    ' + tax_1), using VB's implicit text-to-number conversion. Example: 110 with
                    ' tax_1 = 0.10 gives 110 - 100 = 10.00.
                    FormPay.Label5.Text = My.Settings.TaxName & ":" & FormatNumber2(SubtotalLabel1.Text - SubtotalLabel1.Text / (1 + tax_1))
                Else
                    FormPay.Label5.Text = ""
                End If
                ' Take-away with direct pay skips the dialog. The whole total goes to cash, status
                ' index 2 is selected and paid is set here.
                If My.Settings.TakeAwayDirectPAY And PanelTakeAway.Visible Then
                    paid = True
                    FormPay.TextBoxTTOTAL.Text = SubtotalLabel1.Text
                    FormPay.TextBoxVISA.Text = 0
                    FormPay.TextBoxPay.Text = SubtotalLabel1.Text
                    FormPay.TextBoxOthers.Text = 0
                    FormPay.TextBoxPay.Focus()
                    FormPay.caculator_total()
                    StatusComboBox.SelectedIndex = 2 '已结账
                Else
                    ' Otherwise cash starts at 0 and FormPay is shown modally. Execution continues
                    ' only after the dialog closes, and the value of paid at that point decides
                    ' whether the sale is finalized.
                    FormPay.TextBoxTTOTAL.Text = SubtotalLabel1.Text
                    FormPay.TextBoxVISA.Text = 0
                    FormPay.TextBoxPay.Text = 0
                    FormPay.TextBoxOthers.Text = 0
                    FormPay.TextBoxPay.Focus()

                    FormPay.caculator_total()
                    FormPay.ShowDialog()
                End If
                Try

                    If paid Then
                        Dim CustomerTotalOrder As Decimal = 0
                        Try
                            ' Length is used as a Boolean, so any non-empty text counts as true.
                            ' Text that cannot be converted leaves the total at 0 through the
                            ' catch.
                            If ConsumerOnOrderTextBox.Text.Length Then CustomerTotalOrder = ConsumerOnOrderTextBox.Text

                        Catch ex As Exception
                        End Try
                        Try
                            ' In Punto_Only1 mode each paid order adds one point instead of its
                            ' amount. A timestamped line is also appended to the customer's
                            ' Remark.
                            If My.Settings.Punto_Only1 = True Then 'Punto_Only1
                                CustomerTotalOrder = CustomerTotalOrder + 1
                                Try
                                    ' The customer row is matched by Phone using
                                    ' CustomerIDTextBox. The same command object is reused for the
                                    ' UPDATE, so @Phone stays bound and @Remark is added. If the
                                    ' read fails, the remark starts from an empty string.
                                    Using myConnectSQLserver As New SqlClient.SqlConnection(My.Settings.ConnectionString)
                                    myConnectSQLserver.Open()
                                    Dim myCommand As New SqlClient.SqlCommand()
                                    myCommand.Connection = myConnectSQLserver
                                    myCommand.CommandTimeout = 10 * 60000
                                    myCommand.CommandText = "SELECT   Remark  FROM Customers WHERE (Phone =  @Phone)"
                                    myCommand.CommandType = CommandType.Text
                                    myCommand.Parameters.AddWithValue("@Phone", CustomerIDTextBox.Text)
                                    Dim REMARK_customers As String = ""
                                    Try
                                        REMARK_customers = myCommand.ExecuteScalar()
                                    Catch ex As Exception
                                    End Try
                                    myCommand.CommandText = "UPDATE  Customers   SET  Remark  = @Remark WHERE   (Phone =  @Phone)"
                                    ' The new remark is the old one plus a line of the form "<now>
                                    ' +1 Punto.  Ticket: <subtotal>".
                                    myCommand.Parameters.AddWithValue("@Remark", REMARK_customers + CRLF + Now + " +1 Punto.  Ticket: " + SubtotalLabel1.Text)
                                    myCommand.ExecuteNonQuery()
                                    myConnectSQLserver.Close()
                                    End Using
                                Catch ex As Exception
                                End Try
                            Else
                                ' Outside points mode, the order subtotal is added to the running
                                ' total. Example: 250 + 35.50 = 285.50.
                                Dim SubtotalLabel_value As Decimal
                                SubtotalLabel_value = SubtotalLabel1.Text
                                CustomerTotalOrder = SubtotalLabel_value + CustomerTotalOrder
                            End If
                        Catch ex As Exception
                        End Try
                        ' The new total is shown on the form and stored by customer id. A failed
                        ' store is ignored.
                        ConsumerOnOrderTextBox.Text = CustomerTotalOrder
                        Try
                            Me.CustomersTableAdapter.UpdateQueryOrderTotal(CustomerTotalOrder, CustomerIDTextBox.Text)
                        Catch ex As Exception
                        End Try

                        ' VIP tiers apply only to phone orders with VIP_Dto on, checked from
                        ' highest to lowest: above VIP3, then (VIP2, VIP3], then (VIP1, VIP2]. A
                        ' total at or below VIP1 changes nothing. In points mode the total
                        ' compared is the point count.
                        If My.Settings.VIP_Dto = True And Orders_type = "tel" Then
                            ' A tier is applied only when its rate/100 differs from TextBox1.
                            ' Example: VIP2=1000, VIP3=2000, a total of 1200 and VIP2_dto 10 store
                            ' 0.1 unless TextBox1 already holds 0.1.
                            If CustomerTotalOrder > My.Settings.VIP3 And Convert.ToDouble(My.Settings.VIP3_dto / 100) <> TextBox1.Text Then
                                Try
                                    ' The discount is stored as a fraction. A message is then
                                    ' shown and a remark line is appended, using the same
                                    ' read-then-update pattern as the points branch.
                                    Me.CustomersTableAdapter.UpdateQueryDiscount(Convert.ToSingle(My.Settings.VIP3_dto / 100), CustomerIDTextBox.Text)
                                Catch ex As Exception
                                End Try
                                MsgBox("VIP客户升级，折扣升级为：% " + My.Settings.VIP3_dto.ToString)
                                Try
                                    Using myConnectSQLserver As New SqlClient.SqlConnection(My.Settings.ConnectionString)
                                    myConnectSQLserver.Open()
                                    Dim myCommand As New SqlClient.SqlCommand()
                                    myCommand.Connection = myConnectSQLserver
                                    myCommand.CommandTimeout = 10 * 60000
                                    myCommand.CommandText = "SELECT   Remark  FROM Customers WHERE (Phone =  @Phone)"
                                    myCommand.CommandType = CommandType.Text
                                    myCommand.Parameters.AddWithValue("@Phone", CustomerIDTextBox.Text)
                                    Dim REMARK_customers As String = ""
                                    Try
                                        REMARK_customers = myCommand.ExecuteScalar()
                                    Catch ex As Exception
                                    End Try
                                    myCommand.CommandText = "UPDATE  Customers   SET  Remark  = @Remark WHERE   (Phone =  @Phone)"
                                    myCommand.Parameters.AddWithValue("@Remark", REMARK_customers + CRLF + Now + " VIP客户升级，折扣升级为：% " + My.Settings.VIP3_dto.ToString)
                                    myCommand.ExecuteNonQuery()
                                    myConnectSQLserver.Close()
                                    End Using
                                Catch ex As Exception
                                End Try
                            ElseIf CustomerTotalOrder > My.Settings.VIP2 And CustomerTotalOrder <= My.Settings.VIP3 And Convert.ToDouble(My.Settings.VIP2_dto / 100) <> TextBox1.Text Then
                                Try
                                    ' Middle tier: same steps as the top tier, with VIP2_dto.
                                    Me.CustomersTableAdapter.UpdateQueryDiscount(Convert.ToSingle(My.Settings.VIP2_dto / 100), CustomerIDTextBox.Text)
                                Catch ex As Exception
                                End Try
                                MsgBox("VIP客户升级，折扣升级为：% " + My.Settings.VIP2_dto.ToString)
                                Try
                                    Using myConnectSQLserver As New SqlClient.SqlConnection(My.Settings.ConnectionString)
                                    myConnectSQLserver.Open()
                                    Dim myCommand As New SqlClient.SqlCommand()
                                    myCommand.Connection = myConnectSQLserver
                                    myCommand.CommandTimeout = 10 * 60000
                                    myCommand.CommandText = "SELECT   Remark  FROM Customers WHERE (Phone =  @Phone)"
                                    myCommand.CommandType = CommandType.Text
                                    myCommand.Parameters.AddWithValue("@Phone", CustomerIDTextBox.Text)
                                    Dim REMARK_customers As String = ""
                                    Try
                                        REMARK_customers = myCommand.ExecuteScalar()
                                    Catch ex As Exception
                                    End Try
                                    myCommand.CommandText = "UPDATE  Customers   SET  Remark  = @Remark WHERE   (Phone =  @Phone)"
                                    myCommand.Parameters.AddWithValue("@Remark", REMARK_customers + CRLF + Now + " VIP客户升级，折扣升级为：% " + My.Settings.VIP2_dto.ToString)
                                    myCommand.ExecuteNonQuery()
                                    myConnectSQLserver.Close()
                                    End Using
                                Catch ex As Exception
                                End Try
                            ElseIf CustomerTotalOrder > My.Settings.VIP1 And CustomerTotalOrder <= My.Settings.VIP2 And Convert.ToDouble(My.Settings.VIP1_dto / 100) <> TextBox1.Text Then
                                Try
                                    ' Lowest tier: same steps, with VIP1_dto.
                                    Me.CustomersTableAdapter.UpdateQueryDiscount(Convert.ToSingle(My.Settings.VIP1_dto / 100), CustomerIDTextBox.Text)
                                Catch ex As Exception
                                End Try
                                MsgBox("VIP客户升级，折扣升级为：% " + My.Settings.VIP1_dto.ToString)
                                Try
                                    Using myConnectSQLserver As New SqlClient.SqlConnection(My.Settings.ConnectionString)
                                    myConnectSQLserver.Open()
                                    Dim myCommand As New SqlClient.SqlCommand()
                                    myCommand.Connection = myConnectSQLserver
                                    myCommand.CommandTimeout = 10 * 60000
                                    myCommand.CommandText = "SELECT   Remark  FROM Customers WHERE (Phone =  @Phone)"
                                    myCommand.CommandType = CommandType.Text
                                    myCommand.Parameters.AddWithValue("@Phone", CustomerIDTextBox.Text)
                                    Dim REMARK_customers As String = ""
                                    Try
                                        REMARK_customers = myCommand.ExecuteScalar()
                                    Catch ex As Exception
                                    End Try
                                    myCommand.CommandText = "UPDATE  Customers   SET  Remark  = @Remark WHERE   (Phone =  @Phone)"
                                    myCommand.Parameters.AddWithValue("@Remark", REMARK_customers + CRLF + Now + " VIP客户升级，折扣升级为：% " + My.Settings.VIP1_dto.ToString)
                                    myCommand.ExecuteNonQuery()
                                    myConnectSQLserver.Close()
                                    End Using
                                Catch ex As Exception
                                End Try
                            End If
                        End If
                        ' The split is copied back from FormPay, and cash is total minus card
                        ' minus others. Example: 50 - 20 - 5 = 25.
                        TextBoxVISA.Text = FormPay.TextBoxVISA.Text
                        TextBoxOthers.Text = FormPay.TextBoxOthers.Text
                        TextBoxPay.Text = FormPay.TextBoxTTOTAL.Text - FormPay.TextBoxVISA.Text - FormPay.TextBoxOthers.Text
                        ' A second log entry records the payment split, next to the checkout entry
                        ' made at the start.
                        Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {付款}" + " 现金:" + TextBoxPay.Text + "  VISA:" + TextBoxVISA.Text + " 其他:" + TextBoxOthers.Text, SubtotalLabel1.Text)
                        Try
                            ' Any card amount prints through PrintTicketCtrlFactura(True, False).
                            ' Without a card amount, printing happens only when both the albaran
                            ' and factura ids are empty.
                            If TextBoxVISA.Text > 0 Then
                                PrintTicketCtrlFactura(True, False)
                            ElseIf AlbaranIDTextBox.Text = "" And FacturaIDTextBox.Text = "" Then
                                PrintAuto(False)
                            End If

                            ' Before DelayHour the order date becomes yesterday, so late-night
                            ' sales count toward the previous day. Example: DelayHour 4 and paid
                            ' at 02:30 gives yesterday's date.
                            If Now.Hour < My.Settings.DelayHour Then TextBoxOrderDate.Text = Today.Date.AddDays(-1)
                        Catch ex As Exception
                        End Try
                        ' Payment is finished here, so paing is cleared and FormPay is closed.
                        paing = False
                        FormPay.Close()

                        Dim productid As String
                        Dim Qty As String

                        ' Stock is renewed once per data row, skipping the placeholder. A row that
                        ' fails is skipped, and the remaining rows are still processed.
                        For i = 0 To Order_DetailsDataGridView.RowCount - 2
                            Try
                                Qty = Order_DetailsDataGridView.Rows(i).Cells("Quantity_Orders").Value.ToString
                                productid = Order_DetailsDataGridView.Rows(i).Cells("ProductID_Orders").Value.ToString
                                FormStock.Show()
                                FormStock.stock(productid, Qty) 'renew stock
                            Catch ex As Exception

                            End Try
                        Next
                        FormStock.Close()
                        ' The order form closes only on the paid path. The unpaid path leaves it
                        ' open.
                        Me.Close()
                    Else
                        ' Unpaid: the next key released starts TimerBak again.
                        paing = False
                    End If
                Catch ex As Exception
                    ' Any exception in the post-payment block that is not caught by an inner Try
                    ' is shown to the user.
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub



End Class
