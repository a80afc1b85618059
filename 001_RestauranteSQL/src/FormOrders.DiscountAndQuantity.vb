' Handlers on the order form cover discounts, the cash drawer, customer lookup and how the
' order-detail grid is edited and shown. Entering a discount checks permissions and an optional
' manager limit, writes the value into the discountable rows, then calls Orders_Ptotal to
' recompute totals. The save button logs the event and opens the cash drawer. Pressing Enter on a
' customer ID looks the customer up. Grid edit and formatting handlers colour cells and share the
' EditIng, EditIngColor and EditIngFont fields with the rest of the form.
Imports System.Data.SqlClient
Imports System.Xml.XPath

Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

    Private Sub TextBoxDiscunt_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDiscunt.KeyUp
        ' When discounts and deletions are locked, only users with Authority_LevelUp get past this
        ' point. The check runs on every key release, not just Enter, so a denied user sees the
        ' message on each keystroke.
        If My.Settings.OrderDtoAndDelLock And Not Authority_LevelUp Then MsgBox(multi_leng_str.FROM_PermissionDenied, MsgBoxStyle.Information, Me.Text) : Return
        If e.KeyCode = Keys.Enter Then
            Try
                Dim textPublicar As String = "请输入折扣:"
                Dim title As String = "折扣"

                ' The prompts are Chinese by default. "es-ES" and "en" swap in Spanish or English
                ' text, and any other language setting keeps the Chinese.
                If My.Settings.Language = "es-ES" Then
                    textPublicar = "Por favor, introduzca el descuento"
                    title = "descuento"
                ElseIf My.Settings.Language = "en" Then
                    textPublicar = "Please enter the discount"
                    title = "discount"
                Else
                End If
                Dim val As Object = TextBoxDiscunt.Text
                Dim value As Double = 0
                ' A non-numeric entry returns from the handler, so no grid row is touched and
                ' totals are not recomputed.
                If IsNumeric(val) Then
                    ' The cap applies only when GerenteDtoLimit is on and the user lacks
                    ' Authority_DelDB.
                    If My.Settings.GerenteDtoLimit And Not Authority_DelDB Then
                        If CDbl(val) > My.Settings.GerenteDtoLimitValue Then

                            Dim textPublicar2 = ".   折扣不能大于 " & My.Settings.GerenteDtoLimitValue & " %"
                            Dim title2 = ".   Dto no permit super a " & My.Settings.GerenteDtoLimitValue & " %"

                            If My.Settings.Language = "es-ES" Then
                                textPublicar2 = ".   PermiLos descuentos no pueden ser mayores que" & My.Settings.GerenteDtoLimitValue & " %"
                                title2 = ".   descuento" & My.Settings.GerenteDtoLimitValue & " %"
                            ElseIf My.Settings.Language = "en" Then
                                textPublicar2 = ".   Discounts can not be greater than" & My.Settings.GerenteDtoLimitValue & " %"
                                title2 = ".   discount" & My.Settings.GerenteDtoLimitValue & " %"
                            Else
                            End If

                            value = val

                            MsgBox(textPublicar2, MsgBoxStyle.Information, title2)
                            ' This keeps prompting until the value is below the limit. A
                            ' non-numeric answer leaves value unchanged, so the loop continues.
                            ' Example with a limit of 20: typing 25 brings up the prompt,
                            ' answering 20 prompts again, and answering 15 exits.
                            Do While value >= My.Settings.GerenteDtoLimitValue
                                val = InputBox(textPublicar & textPublicar2, title, TextBoxDiscunt.Text)
                                If IsNumeric(val) Then value = val
                            Loop

                        End If
                    End If
                    ' The accepted value is written back because the row loop below copies
                    ' TextBoxDiscunt.Text, not val.
                    TextBoxDiscunt.Text = val
                    ' The notification mail carries the order number, the customer or table ID, a
                    ' hardware fingerprint and the registration setting. It goes to reportEmail,
                    ' or to a fixed address when that setting is empty.
                    If My.Settings.notify_dto Then SentMail("中讯餐饮系统通知-[出现打折操作] 店名 " & My.Settings.NAME, Now & "--订单号--" & Me.OrderIDTextBox.Text & " -客户号、台号- " & Me.CustomerIDTextBox.Text & "<hr>" & getHWFingerPrinter() & "<hr>" & My.Settings.REG & "<hr> ", IIf(My.Settings.reportEmail.Length = 0, "alerts@notify.example", My.Settings.reportEmail))
                Else
                    Return
                End If
            Catch ex As Exception
            End Try

            ' The loop stops one row before the grid's last row. Any exception on a row skips only
            ' that row.
            For iRow = 0 To Me.Order_DetailsDataGridView.RowCount - 2
                Try
                    ' Read-only rows, painted yellow in CellFormatting, keep their existing
                    ' discount.
                    If Order_DetailsDataGridView.Rows(iRow).ReadOnly Then Continue For
                    Dim IsKitchenPrint As Boolean = False
                    Try
                        ' The product's UserCode is looked up with ScalarQueryNoDto. A True result
                        ' excludes the row from discounting. A null result or a failed query
                        ' leaves the row discountable.
                        Dim ScalarValueIsKitchen = Me.ProductsTableAdapter.ScalarQueryNoDto(Order_DetailsDataGridView.Rows(iRow).Cells("UserCode_Orders").Value)
                        If ScalarValueIsKitchen IsNot Nothing Then
                            IsKitchenPrint = ScalarValueIsKitchen
                        End If
                    Catch ex As Exception
                    End Try

                    If Not IsKitchenPrint Then
                        ' Index 0 overwrites every discountable row. Index 1 fills only rows whose
                        ' discount is currently 0. Example: with rows at 0 and 5 and an entry of
                        ' 10, index 0 gives 10 and 10, while index 1 gives 10 and 5.
                        Select Case ComboBoxDiscunt.SelectedIndex
                            Case 0
                                Order_DetailsDataGridView.Rows(iRow).Cells("Discount_Orders").Value = Me.TextBoxDiscunt.Text
                            Case 1
                                If Order_DetailsDataGridView.Rows(iRow).Cells("Discount_Orders").Value.ToString = 0 Then Order_DetailsDataGridView.Rows(iRow).Cells("Discount_Orders").Value = Me.TextBoxDiscunt.Text
                        End Select
                    End If
                Catch ex As Exception

                End Try
            Next
            Orders_Ptotal()
            Me.Order_DetailsDataGridView.Focus()
        End If
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        ' A disabled button does nothing and writes no log entry.
        If sender.Enabled Then
            ' The log line is written on every enabled click, even when the status check below
            ' keeps the drawer shut.
            Set_log_sale(Me.OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & Me.TextBoxEmploye.Text & " {开钱箱}", Me.SubtotalLabel1.Text)
            ' With CashDWhenImped off, the drawer opens on every click. With it on, the drawer
            ' opens only when StatusComboBox is at index 1. Either way FormTicketLPT's opener is
            ' tried first, and the form's own Open_CashDrawer is used if it throws.
            If Not My.Settings.CashDWhenImped Then
                Try
                    FormTicketLPT.Open_CashDrawer()
                Catch ex As Exception
                    Open_CashDrawer()
                End Try
            Else
                If Me.StatusComboBox.SelectedIndex = 1 And My.Settings.CashDWhenImped Then
                    Try
                        FormTicketLPT.Open_CashDrawer()
                    Catch ex As Exception
                        Open_CashDrawer()
                    End Try
                End If

            End If
        End If
    End Sub

    Private Sub CustomerIDTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CustomerIDTextBox.KeyUp
        Try
            ' After a lookup, the cursor moves to the first column of the last grid row so item
            ' entry can continue straight away.
            If e.KeyCode = Keys.Enter And Not CustomerIDTextBox.Text = "" Then
                Find_customer()
                Try
                    Me.Order_DetailsDataGridView.CurrentCell = Me.Order_DetailsDataGridView.Item(0, Me.Order_DetailsDataGridView.RowCount - 1)
                    Me.Order_DetailsDataGridView.Focus()
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
            ' If the lookup throws, the timer is stopped and the customer form is opened.
            TimerAct.Enabled = False
            FormCustomer.Show()
        End Try
    End Sub

#Region "修改订单数量的代码"
    Private Sub Order_DetailsDataGridView_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles Order_DetailsDataGridView.CellBeginEdit

        ' A cell with a green foreground cannot be edited. Cancelling here skips the edit flags
        ' and the style change.
        If Order_DetailsDataGridView.CurrentCell.Style.ForeColor = Color.Green Then
            e.Cancel = True
            Exit Sub
        End If

        ' EditIng and the disabled PanelFuncion mark an edit in progress. They are not reset in
        ' this handler.
        EditIng = True
        PanelFuncion.Enabled = False

        Try
            EditIngColor = Order_DetailsDataGridView.CurrentCell.Style.BackColor ' guarda color anterior
            EditIngFont = Order_DetailsDataGridView.CurrentCell.Style.Font ' guarda fuente anterior

            ' The orange background and bold font are applied after the old style is saved, so the
            ' original look can be brought back once the edit ends.
            Order_DetailsDataGridView.CurrentCell.Style.BackColor = Color.Orange
            Order_DetailsDataGridView.CurrentCell.Style.Font = New System.Drawing.Font("Arial Black", 10) 'modifica la fuente
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Order_DetailsDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles Order_DetailsDataGridView.CellFormatting
        If Order_DetailsDataGridView.Rows(e.RowIndex).ReadOnly Then
            e.CellStyle.BackColor = Color.Yellow
        End If

        ' Negative quantities show pink, with a red selection.
        If e.ColumnIndex = Me.Order_DetailsDataGridView.Columns("Quantity_Orders").Index Or e.ColumnIndex = Me.Order_DetailsDataGridView.Columns("Quantity_Orders").Index Then
            Try
                If Me.Order_DetailsDataGridView.Rows(e.RowIndex).Cells("Quantity_Orders").Value < 0 Then
                    e.CellStyle.BackColor = Color.Pink
                    e.CellStyle.SelectionBackColor = Color.Red
                    e.CellStyle.SelectionForeColor = Color.Black
                End If
            Catch ex As Exception
            End Try
        End If
        If e.ColumnIndex = Me.Order_DetailsDataGridView.Columns("Discount_Orders").Index Or e.ColumnIndex = Me.Order_DetailsDataGridView.Columns("Discount_Orders").Index Then
            Try
                ' The late-bound comparison throws on DBNull or non-numeric values. The exception
                ' is caught, and the cell keeps its default style.
                If Me.Order_DetailsDataGridView.Rows(e.RowIndex).Cells("Discount_Orders").Value > 0 Then
                    e.CellStyle.BackColor = Color.LightPink
                    e.CellStyle.SelectionBackColor = Color.LightPink
                    e.CellStyle.SelectionForeColor = Color.Black
                End If
            Catch ex As Exception
            End Try
        End If

    End Sub

#End Region

End Class
