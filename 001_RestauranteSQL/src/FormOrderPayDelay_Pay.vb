''' <summary>
''' Settles deferred-payment orders for one customer. cid_load fills the grid from Orders_pay_delay,
''' and the user ticks rows in Column1 by button, by click or by edit. Each change calls total2,
''' which writes the ticked total to Label6 and TextBoxPay. ButtonPayOk_Click spreads the entered
''' amount over the ticked rows in grid order, copies each ticked order and its grouped details into
''' Orders and [Order Details], marks it settled, and deletes the deferred rows if both copies
''' succeeded. It then builds and prints a receipt. TextBoxPay_TextChanged keeps TextBoxChange equal
''' to Label6 minus the entered amount.
''' </summary>
Public Class FormOrderPayDelay_Pay

    ''' <summary>
    ''' The Load handler is empty, so the grid holds data only after this is called; the customer id
    ''' is passed to FillBy as a string.
    ''' </summary>
    Public Sub cid_load(ByVal cid As Integer)
        Me.Orders_pay_delayTableAdapter.FillBy(Me.Res_dataDataSet.Orders_pay_delay, CStr(cid))
    End Sub
    Private Sub FormOrderPayDelay_Pay_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    Private Sub ButtonCheckAll_Click(sender As Object, e As EventArgs) Handles ButtonCheckAll.Click
        For intRow = 0 To CustomerPayDelayDataGridView.RowCount - 1
            CustomerPayDelayDataGridView.Rows(intRow).Cells("Column1").Value = True
        Next
        ' Recomputing after ticking every row sets Label6 and TextBoxPay to the total of all rows.
        total2()
    End Sub


    Private Sub ButtonCheckNetive_Click(sender As Object, e As EventArgs) Handles ButtonCheckNetive.Click
        For intRow = 0 To CustomerPayDelayDataGridView.RowCount - 1
            ' CType of an empty cell to Boolean yields False, so an unset tick becomes ticked.
            Dim aa As Boolean = CType(CustomerPayDelayDataGridView.Rows(intRow).Cells("Column1").Value, Boolean)
            CustomerPayDelayDataGridView.Rows(intRow).Cells("Column1").Value = Not aa
        Next

        total2()
    End Sub
    ''' <summary>
    ''' Sums DataGridViewTextBoxColumn10 over ticked rows; ticked rows of 12.50 and 7.50 give 20.00
    ''' in both Label6 and TextBoxPay, and the TextChanged handler then shows a change of zero.
    ''' </summary>
    Private Sub total2()

        ' a starts at 0, so with nothing ticked Label6 shows 0, which ButtonPayOk_Click refuses.
        Dim a As Decimal
        For intRow = 0 To CustomerPayDelayDataGridView.RowCount - 1
            Dim checkedA As Boolean = CustomerPayDelayDataGridView.Rows(intRow).Cells("Column1").Value
            If checkedA = True Then
                Dim total = CType(CustomerPayDelayDataGridView.Rows(intRow).Cells("DataGridViewTextBoxColumn10").Value, Decimal)
                a += total
            End If
        Next
        Label6.Text = FormatNumber2(a)
        TextBoxPay.Text = FormatNumber2(a)
    End Sub

    Private Sub CustomerPayDelayDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles CustomerPayDelayDataGridView.CellEndEdit
        ' The total is not recomputed inside the edit event; the timer defers it until after the
        ' edit has finished.
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Disabling first makes each edit produce a single recomputation.
        Timer1.Enabled = False
        total2()
    End Sub

    Private Sub CustomerPayDelayDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles CustomerPayDelayDataGridView.CellContentClick
        ' Only clicks in column 0 toggle the tick, and the toggle is written to Column1 directly
        ' before recomputing.
        If e.ColumnIndex = 0 Then
            Dim aa As Boolean = CType(CustomerPayDelayDataGridView.Rows(e.RowIndex).Cells("Column1").Value, Boolean)
            CustomerPayDelayDataGridView.Rows(e.RowIndex).Cells("Column1").Value = Not aa
            total2()
        End If
    End Sub

    Private Sub ButtonPayOk_Click(sender As Object, e As EventArgs) Handles ButtonPayOk.Click
        Dim Pagado As Decimal = CType(TextBoxPay.Text, Decimal)
        Dim PagadoNO As Decimal = CType(Label6.Text, Decimal)
        ' Label6 holds the ticked total, so 0 means no order is ticked: the payment is refused.
        If PagadoNO = 0 Then MsgBox("请选择单据！", MsgBoxStyle.Exclamation, "输入") : Exit Sub
        Dim SubTotal As Decimal
        Dim myCommand As SqlClient.SqlCommand
        Dim myConnection As System.Data.SqlClient.SqlConnection
        Dim NumTicket As Integer
        Dim OPaido As Decimal
        ' Three cases: more than the ticked total offers to tick every row, less is refused, and
        ' an equal amount goes on to confirmation.
        If Pagado > PagadoNO Then
            If MsgBox("付款金额大于选择单据金额，是否使用智能付款？", MsgBoxStyle.YesNo, "输入") = MsgBoxResult.Yes Then
                ButtonCheckAll.PerformClick()
                ' Ticking all rows ran total2, which overwrote TextBoxPay, so the entered amount
                ' is put back.
                TextBoxPay.Text = Pagado
                Sleep(1000)
            Else
                Exit Sub
            End If
        ElseIf Pagado < PagadoNO Then
            MsgBox("付款金额小于选择单据金额，请检查！", MsgBoxStyle.Exclamation, "输入")
            Exit Sub
        End If
        If MsgBox("确定做成欠款单据吗？ 欠款单据会从当天单据注销，存入欠款报表", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        ' The receipt is printed only while this stays True, that is, if building the totals block
        ' did not fail.
        Dim flag_ticket As Boolean = True
        Dim PrnOneLineWords As Integer = My.Settings.PrnOneLineWords
        Dim ticket As String = ""
        Dim vbCrLf As String = ControlChars.CrLf
        Dim ESC As String = Chr(27)
        Dim linea As String = ""
        linea = linea.PadRight(PrnOneLineWords, "-")
        Dim linea2 As String = ""
        linea2 = linea2.PadRight(PrnOneLineWords, "=")
        Dim Header2 As String
        Header2 = "Fecha           Num.Ticket       Pagado"
        ticket = ticket & "--------PAGADO----------------PAGADO--------" & vbCrLf & Header2 & vbCrLf
        ticket = ticket & linea & vbCrLf
        Dim fechapay As String = ""
        Dim pay_change As Decimal
        '批量付款
        pay_change = CType(TextBoxPay.Text, Decimal)
        For intRow = 0 To CustomerPayDelayDataGridView.RowCount - 1
            Dim checkedA As Boolean = CustomerPayDelayDataGridView.Rows(intRow).Cells("Column1").Value
            If checkedA = True Then
                Dim paidDate As Date = CType(CustomerPayDelayDataGridView.Rows(intRow).Cells("RequiredDate").Value, Date)
                fechapay = paidDate
                Try
                    ' Setting 2 uses "f", 1 uses "g" and 0 uses "d/M/yyyy", each padded to 10
                    ' characters; any other value or a formatting error keeps the plain date
                    ' string.
                    Select Case My.Settings.DateFormat
                        Case 2
                            fechapay = Format((paidDate), "f").PadLeft(10, " "c)
                        Case 1
                            fechapay = Format((paidDate), "g").PadLeft(10, " "c)
                        Case 0
                            fechapay = Format(paidDate, "d/M/yyyy").PadLeft(10, " "c)
                    End Select
                Catch ex As Exception
                End Try
                Dim OderID As String = CustomerPayDelayDataGridView.Rows(intRow).Cells("OrderID").Value.ToString().PadLeft(12, " "c)
                SubTotal = CType(CustomerPayDelayDataGridView.Rows(intRow).Cells("DataGridViewTextBoxColumn10").Value, Decimal)
                OPaido = CType(CustomerPayDelayDataGridView.Rows(intRow).Cells("Paid").Value, Decimal)
                Dim SubTotalstr As String = FormatNumber2(SubTotal).PadLeft(12, " "c)
                ' A paid amount above the subtotal is treated as nothing paid.
                If OPaido > SubTotal Then
                    OPaido = 0
                End If
                ' With pay_change 30, SubTotal 20 and OPaido 5, 30 > 15, so Paid becomes 20 and
                ' pay_change becomes 15. With a next row of SubTotal 25 and OPaido 0, Paid becomes
                ' 15, the receipt shows 15 and pay_change drops to 0. Any later rows keep their
                ' OPaido and show 0.
                If pay_change > (SubTotal - OPaido) Then   '当前付款大于欠款，pay_Change
                    CustomerPayDelayDataGridView.Rows(intRow).Cells("Paid").Value = SubTotal
                    pay_change = pay_change - (SubTotal - OPaido)   ' 减去单据欠款，结余
                Else
                    CustomerPayDelayDataGridView.Rows(intRow).Cells("Paid").Value = pay_change + OPaido
                    SubTotalstr = FormatNumber2(pay_change).PadLeft(12, " "c)
                    pay_change = 0
                End If
                ticket = ticket & fechapay & OderID & "   " & SubTotalstr & vbCrLf

                NumTicket = CustomerPayDelayDataGridView.Rows(intRow).Cells("OrderID").Value.ToString
                ' A new connection is opened and closed for each ticked row, and one command is
                ' reused, so @OrderID stays bound for every statement of that row.
                myConnection = New SqlClient.SqlConnection(My.Settings.ConnectionString)
                myConnection.Open()
                myCommand = New SqlClient.SqlCommand
                myCommand.Connection = myConnection
                ' CommandTimeout is in seconds, so this allows 600000 seconds.
                myCommand.CommandTimeout = 1000 * 60 * 10
                myCommand.Parameters.AddWithValue("@OrderID", NumTicket)
                Dim copyOk As Boolean = True
                Try
                    Try

                        Try
                            ' Any existing Orders row with this ID is removed first, with errors
                            ' ignored, so the copy can be inserted.
                            myCommand.CommandText = "DELETE FROM Orders WHERE   (OrderID = @OrderID)"
                            myCommand.ExecuteNonQuery()
                        Catch ex As Exception
                        End Try
                        ' The header is copied as stored in Orders_pay_delay, with TaxInclude
                        ' taking the FacturaID value; the Paid values edited in the grid are not
                        ' written anywhere.
                        myCommand.CommandText = "INSERT INTO Orders ([OrderID],[CustomerID],[OrderDate],[OrderTime],[FacturaID],[RequiredDate],[ShippedDate],[Remark],[SubTotal],[PayMode],[Cash],[VISA],[PayOthers],[Body],[TaxInclude]) SELECT [OrderID],[CustomerID],[OrderDate],[OrderTime],[FacturaID],[RequiredDate],[ShippedDate],[Remark],[SubTotal],[PayMode],[Cash],[VISA],[PayOthers],[Body], FacturaID AS TaxInclude  FROM   Orders_pay_delay   WHERE (OrderID = @OrderID)"

                        myCommand.ExecuteNonQuery()
                        ' Parameters added after the INSERT stay on the command for the UPDATE.
                        ' OrderDate gets today's date as a string, RequiredDate gets the current
                        ' time, and the Remark keeps the original formatted date.
                        myCommand.Parameters.AddWithValue("@OrderDate", CStr(Now().Date))
                        myCommand.Parameters.AddWithValue("@RequiredDate", CStr(Now))
                        myCommand.Parameters.AddWithValue("@Remark", "后续付款.原日期" & fechapay)
                        ' Appending "" turns an empty EmployeName into an empty string.
                        myCommand.Parameters.AddWithValue("@Employe", EmployeName & "")
                        ' Status and PayMode are set to fixed literals, and Cash is set to the
                        ' order's full SubTotal.
                        myCommand.CommandText = "UPDATE [Orders] SET [OrderDate] = @OrderDate, [Status] = '" & "已结账" & "', [RequiredDate] = @RequiredDate, [PayMode] = '" & "后付" & "', [Cash] =[SubTotal] ,[Remark] =@Remark,[Employe] =@Employe WHERE ([OrderID] = @OrderID)"
                        myCommand.ExecuteNonQuery()
                    Catch ex As Exception
                        ' A failure in either the INSERT or the UPDATE clears copyOk, which keeps
                        ' the deferred rows from being deleted.
                        copyOk = False
                        MsgBox("INSERT INTO Orders " & ex.Message)
                    End Try
                    Try
                        Try
                            myCommand.CommandText = "DELETE FROM [Order Details] WHERE   (OrderID = @OrderID)"
                            myCommand.ExecuteNonQuery()
                        Catch ex As Exception
                        End Try

                        ' Detail lines that share UserCode, ProductName, UnitPrice and Discount
                        ' are merged into one line with their quantities summed; ID is an
                        ' IDENTITY and gets a new value per line.
                        myCommand.CommandText = " INSERT INTO [Order Details] ([OrderID], [ProductID], [UserCode], [ProductName],[UnitPrice], [Discount],[Quantity]) "

                        ' TOP (100) PERCENT keeps every grouped row, and ProductID is filled from
                        ' UserCode.
                        myCommand.CommandText = myCommand.CommandText & " SELECT   TOP (100) PERCENT OrderID, UserCode AS ProductID, UserCode, ProductName, UnitPrice, Discount,SUM(Quantity) AS Quantity"
                        myCommand.CommandText = myCommand.CommandText & " FROM Orders_pay_delay_Details WHERE (OrderID = @OrderID) GROUP BY OrderID,  UnitPrice, UserCode, ProductName, Discount"
                        myCommand.ExecuteNonQuery()
                    Catch ex As Exception
                        copyOk = False
                        MsgBox("INSERT INTO [Order Details] " & ex.Message)
                    End Try
                Catch ex As Exception
                End Try
                Try
                    ' The deferred order and its details are deleted only after both copy steps
                    ' have succeeded. Errors here are ignored.
                    If copyOk Then
                        myCommand.CommandText = "DELETE FROM Orders_pay_delay WHERE   (OrderID = @OrderID)"
                        myCommand.ExecuteNonQuery()
                        myCommand.CommandText = "DELETE FROM Orders_pay_delay_Details WHERE   (OrderID = @OrderID)"
                        myCommand.ExecuteNonQuery()
                    End If
                Catch ex As Exception
                End Try
                ' The connection is closed outside any Finally, after all the try blocks for this
                ' row.
                myConnection.Close()

                ' With this setting on, FormOrdersTicket is shown and PrintTicket is called with
                ' this order, and its ticket_1 text is appended between separator lines before the
                ' form is closed.
                If My.Settings.pay_delay_details = True Then
                    ticket = ticket & vbCrLf & linea & vbCrLf
                    FormOrdersTicket.Show()
                    FormOrdersTicket.PrintTicket(NumTicket)
                    ticket &= FormOrdersTicket.ticket_1
                    FormOrdersTicket.Close()
                    ticket &= linea & vbCrLf
                End If
            End If
        Next

        ' The totals block shows TextBoxTTOTAL, the entered amount, and pay_change left after
        ' allocation as the change.
        ticket = ticket & linea & vbCrLf
        Try
            Dim strtotal = "*** Total ***  " & FormatNumber2(TextBoxTTOTAL.Text)
            strtotal = strtotal.PadLeft(PrnOneLineWords, " "c)
            ticket = ticket & strtotal & vbCrLf
            strtotal = "Entrada Total  " & FormatNumber2(TextBoxPay.Text)
            strtotal = strtotal.PadLeft(PrnOneLineWords, " "c)
            ticket = ticket & strtotal & vbCrLf
            strtotal = "Cambio        " & FormatNumber2(pay_change)
            strtotal = strtotal.PadLeft(PrnOneLineWords, " "c)
            ticket = ticket & strtotal & vbCrLf
            ticket = ticket & "--------PAGADO----------------PAGADO--------" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf
        Catch ex As Exception
            ' If any part of the block fails, a message is shown and flag_ticket is cleared, so
            ' the receipt is not printed.
            MsgBox("Ticket Total")
            flag_ticket = False
        End Try
        Try
            If flag_ticket = True Then
                FormTicketHead.PrintTicket(ticket, Now, Now, True)
            End If
            ' The form closes whether or not a receipt was printed; an exception from printing
            ' shows its message and leaves the form open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub TextBoxPay_TextChanged(sender As Object, e As EventArgs) Handles TextBoxPay.TextChanged
        Try
            ' This shows the ticked total minus the payment, so overpaying gives a negative value;
            ' if either text is not a number, the exception is swallowed and TextBoxChange keeps
            ' its old value.
            TextBoxChange.Text = FormatNumber2(CType(Label6.Text, Decimal) - CType(TextBoxPay.Text, Decimal))
        Catch ex As Exception
        End Try
    End Sub

End Class
