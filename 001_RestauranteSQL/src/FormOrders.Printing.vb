' Decides whether a closed order is issued as an invoice (factura) or a delivery note (albaran),
' gives it the matching number, saves it and can print the customer ticket; it also builds a
' separate kitchen ticket. PrintAuto fills in missing dates, compares the share of the day's sales
' already invoiced with a configured percentage and passes its choice to PrintTicketCtrlFactura.
' PrintTicketCtrlFactura assigns the number, calls Save and then PrintTicket or PrintTicketChn.
' PrintTicketCook is called on its own and ends by calling PrintTicketCook2. All three share state
' through the form's text boxes and My.Settings.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Partial Public Class FormOrders

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks invoice or delivery note for the current order, then hands that choice to
    ''' PrintTicketCtrlFactura. Print only controls whether a ticket is printed after saving.
    ''' </summary>
    Sub PrintAuto(ByVal Print As Boolean)
        Dim OrdersTotaly As Single
        Dim FacturesTotal As Single
        Dim percent As Single
        Dim a_day As Date
        Try
            Try
                If Me.RequiredDateTextBox.Text = "" Or Me.TextBoxOrderDate.Text = "" Then
                    ' Before DelayHour, the order counts toward the previous business day. For
                    ' example, with DelayHour 4 and the time 02:30, both dates are set to
                    ' yesterday.
                    If My.Settings.DelayHour > Now.Hour Then
                        Me.TextBoxOrderDate.Text = Today.Date.AddDays(-1)
                        ' With either time-printing setting on, the required date keeps the time
                        ' of day; otherwise it holds the date only.
                        If My.Settings.printTime Or My.Settings.printTomeTakeAway Then
                            Dim myTime As Date = Now
                            myTime = myTime.AddDays(-1)
                            Me.RequiredDateTextBox.Text = myTime
                        Else
                            Me.RequiredDateTextBox.Text = Today.Date.AddDays(-1).Date
                        End If
                    Else
                        Me.TextBoxOrderDate.Text = Now.Date
                        If My.Settings.printTime Or My.Settings.printTomeTakeAway Then
                            Me.RequiredDateTextBox.Text = Now
                        Else
                            Me.RequiredDateTextBox.Text = Now.Date
                        End If

                    End If
                End If
            Catch ex As Exception
                ' Any failure while filling the dates leaves both boxes at today's date.
                Me.RequiredDateTextBox.Text = Now.Date
                Me.TextBoxOrderDate.Text = Now.Date
            End Try
            'End of setting up

            a_day = Now.Date
            Try
                ' Relies on VB converting the text to a Date; if the text cannot be converted, the
                ' day stays today.
                a_day = Me.TextBoxOrderDate.Text
            Catch ex As Exception
            End Try
            a_day = a_day.Date

            Try
                ' A failed total query counts as zero, which later drives percent_limit to 0.
                OrdersTotaly = Order_Subtotals_DayTableAdapter.ScalarQueryTotalyDate(a_day)
            Catch ex As Exception
                OrdersTotaly = 0
            End Try
            Try
                FacturesTotal = Order_Subtotals_DayTableAdapter.ScalarQueryTotalyDateF(a_day)
            Catch ex As Exception
                FacturesTotal = 0
            End Try
            percent = My.Settings.INVOICE_PERCENT

            ' A positive VISA value forces an invoice, whatever the percentages are.
            If VISA > 0 Then
                PrintTicketCtrlFactura(True, Print)
                Exit Sub
            End If
            ' A global 0 always gives a delivery note and 100 always gives an invoice. Both checks
            ' run before the take-away override, so that override only applies when the global
            ' value lies in between.
            If percent = 0 Then
                PrintTicketCtrlFactura(False, Print)
                Exit Sub
            ElseIf percent = 100 Then
                PrintTicketCtrlFactura(True, Print)
                Exit Sub
            End If
            If Me.PanelTakeAway.Visible Then
                ' For take-away orders the take-away percentage replaces the global one, so 100 is
                ' checked again below. A take-away value of 0 falls through and ends as a delivery
                ' note, because percent_limit is never negative.
                percent = My.Settings.SysConfigTakeAwayPersent
            End If
            Dim percent_limit As Integer = 0
            If percent = 100 Then
                PrintTicketCtrlFactura(True, Print)
                Exit Sub
            End If
            Try
                If OrdersTotaly = 0 Then
                    percent_limit = 0
                ElseIf OrdersTotaly >= FacturesTotal Then
                    ' Assigning the result to an Integer rounds the share. For example, orders of
                    ' 1000 and invoices of 250 give 25; with percent 30, 30 > 25, so an invoice is
                    ' issued.
                    percent_limit = FacturesTotal / OrdersTotaly * 100
                Else
                    ' When invoices exceed orders, the limit is 0, so any positive percent leads
                    ' to an invoice.
                    percent_limit = 0
                End If
            Catch ex As Exception
                percent_limit = 0
            End Try
            Try
                If percent > percent_limit Then
                    ' In debug mode, shows the day, the day total, the invoice total, the preset
                    ' and current percentages and the decision.
                    If My.Settings.Debug Then MsgBox(a_day & vbLf & vbCr & "今日总数:" & OrdersTotaly & vbLf & vbCr & "发票总数:" & FacturesTotal & vbLf & vbCr & "预设百分比:" & percent & vbLf & vbCr & "现在的百分比:" & percent_limit & vbLf & vbCr & "打印发票")
                Else

                    If My.Settings.Debug Then MsgBox("今日总数:" & OrdersTotaly & vbLf & vbCr & "发票总数:" & FacturesTotal & vbLf & vbCr & "预设百分比:" & percent & vbLf & vbCr & "现在的百分比:" & percent_limit & vbLf & vbCr & "打印小票")
                End If
            Catch ex As Exception
            End Try

            Try
                ' Logs the figures behind the decision; a logging failure does not stop printing.
                Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {} 今日总数:" & OrdersTotaly & "发票总数:" & FacturesTotal & "预设:" & percent & "现在:" & percent_limit, Me.SubtotalLabel1.Text)
            Catch ex As Exception

            End Try

            MsgToolStripStatusLabel.Text = ""
            ' Uses the same comparison as the debug message: invoices are issued until the
            ' invoiced share reaches the preset percentage.
            If percent > percent_limit Then
                PrintTicketCtrlFactura(True, Print)
            Else
                PrintTicketCtrlFactura(False, Print)
            End If
        Catch ex As Exception
            If My.Settings.Debug2 Then MessageBox.Show("自动决定作账输出发票还是订单-转号码控制 failed:  " & ex.Message)
            ' Any unexpected error ends in the invoice path.
            PrintTicketCtrlFactura(True, Print)
        End Try

    End Sub
    ''' <summary>
    ''' Assigns an invoice or delivery-note number when the order has none, saves the order, and
    ''' prints if Print is set.
    ''' </summary>
    Private Sub PrintTicketCtrlFactura(ByVal PrintFactura As Boolean, ByVal Print As Boolean)
        Dim ReuseFacID As Integer = 0

        Try
            ' Looks for a reusable invoice number stored under "ReUsar". ReuseFacID stays 0 when
            ' the query returns nothing or fails.
            If OrdersTableAdapter.ScalarQueryReUseFacTop1("ReUsar") IsNot Nothing Then
                ReuseFacID = OrdersTableAdapter.ScalarQueryReUseFacTop1("ReUsar")

                Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {重用发票号}" & ReuseFacID, Me.SubtotalLabel1.Text)
            End If
        Catch ex As Exception
        End Try

        Try
            ' The status combo is forced to at least index 1 before saving.
            If StatusComboBox.SelectedIndex < 1 Then StatusComboBox.SelectedIndex = 1
            Try
                ' Empty number boxes become "0", so in the checks below "0" means no number has
                ' been assigned.
                If FacturaIDTextBox.Text = "" Then FacturaIDTextBox.Text = "0"
            Catch ex As Exception
            End Try


            Try
                If AlbaranIDTextBox.Text = "" Then AlbaranIDTextBox.Text = "0"
            Catch ex As Exception
            End Try
            Try
                If (FacturaIDTextBox.TextLength = 0) Then
                    FacturaIDTextBox.Text = "0"
                End If

            Catch ex As Exception
            End Try
            Try
                If (AlbaranIDTextBox.TextLength = 0) Then
                    AlbaranIDTextBox.Text = "0"
                End If
            Catch ex As Exception
            End Try
            ' A number is only assigned when an invoice is wanted and the order has no invoice
            ' number yet; an already numbered order keeps its number.
            If PrintFactura And (FacturaIDTextBox.Text = "0") Then
                Try
                    If My.Settings.REUSEFACTURA Then
                        If ReuseFacID <> 0 Then

                            ' Updates the record holding the reusable number before this order
                            ' takes it, then logs the reuse.
                            OrdersTableAdapter.UpdateQueryResUseFac(0, "ReUsar " & ReuseFacID, ReuseFacID)

                            FacturaIDTextBox.Text = ReuseFacID
                            Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {使用重用发票号}" & ReuseFacID, Me.SubtotalLabel1.Text)
                        Else
                            Try
                                ' With no order numbered yet the query gives no number, and the first is 1.
                                FacturaIDTextBox.Text = If(OrdersTableAdapter.ScalarQueryFacturaID, 1)

                            Catch ex As Exception
                                ' If the next-number query fails, the order is left unnumbered and is not saved.
                                MessageBox.Show("发票号码／订单号码控制 " & ex.Message)
                                Exit Sub
                            End Try
                        End If
                    Else
                        Try
                            ' Same next-number rule as the reuse branch when reuse is off,
                            ' including leaving the order unsaved if the query fails.
                            FacturaIDTextBox.Text = If(OrdersTableAdapter.ScalarQueryFacturaID, 1)
                        Catch ex As Exception
                            MessageBox.Show("发票号码／订单号码控制 " & ex.Message)
                            Exit Sub
                        End Try
                    End If

                Catch ex As Exception
                    Try
                        ' Fallback if the reuse handling itself throws: retry the next-number
                        ' query, and use 1 if that fails too.
                        FacturaIDTextBox.Text = OrdersTableAdapter.ScalarQueryFacturaID
                    Catch ex2 As Exception
                        FacturaIDTextBox.Text = 1
                    End Try
                End Try
                Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {设定发票号} F." & FacturaIDTextBox.Text, Me.SubtotalLabel1.Text)
            ElseIf (AlbaranIDTextBox.Text = "0") And (FacturaIDTextBox.Text = "0") Then
                Try
                    AlbaranIDTextBox.Text = OrdersTableAdapter.ScalarQueryAlbaranID
                    FacturaIDTextBox.Text = 0
                Catch ex As Exception
                    ' If the delivery-note query fails, numbering starts at 1 and the invoice
                    ' number stays 0.
                    AlbaranIDTextBox.Text = 1
                    FacturaIDTextBox.Text = 0
                End Try
                Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {设定订单号} A." & AlbaranIDTextBox.Text, Me.SubtotalLabel1.Text)
            End If
        Catch ex As Exception
            If My.Settings.Debug2 Then MessageBox.Show("发票号码／订单号码控制 " & ex.Message)
        End Try
        ' Save runs whether or not Print is set, and also after numbering errors caught above.
        ' Only the Exit Sub calls in the next-number catches skip it.
        Save()
        If Print Then
            ' The title shows progress in Spanish or Chinese and is put back to org_title once
            ' printing returns.
            If My.Settings.Language = "es-ES" Then
                Me.Text = "imprimiento．．．．．"
            Else
                Me.Text = "打印中．．．．．"
            End If
            ' TicketChn selects the Chinese-language ticket layout.
            If My.Settings.TicketChn Then
                Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {打印中文小票}", Me.SubtotalLabel1.Text)
                PrintTicketChn()

            Else
                Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {打印小票}", Me.SubtotalLabel1.Text)
                PrintTicket()
            End If
            If My.Settings.Language = "es-ES" Then
                Me.Text = "imprimido．．．．．"
            Else
                Me.Text = "打印结束．．．．．"
            End If
            Me.Text = org_title
        End If
    End Sub

    ''' <summary>
    ''' Builds a kitchen ticket from the grid rows that have cook text, sends it through FormDEBUG,
    ''' and then, if CookPrn2 is set, calls PrintTicketCook2.
    ''' </summary>
    Private Sub PrintTicketCook()

        If imp_cook = False Then
            Exit Sub
        End If
        ' And binds tighter than Or, so orders are skipped when the customer ID lies between
        ' NoPrnCookTable and Table, or starts with "+". For example, with 90 and 99, ID 95 is
        ' skipped and ID 12 prints.
        If CDbl(CustomerIDTextBox.Text) <= My.Settings.Table And CDbl(CustomerIDTextBox.Text) >= CDbl(My.Settings.NoPrnCookTable) Or CustomerIDTextBox.Text.Substring(0, 1) = "+" Then
            Exit Sub
        End If
        If (My.Settings.PrintTicket = False) Then
            Exit Sub
        End If
        'print cook


        Dim TWidth As Integer = My.Settings.PrnOneLineWords

        Try

            Dim cr As String = vbCrLf
            Dim lin As String = ""
            Dim linf As String = ""


            Dim ttl_cook As String = ""

            ' The separator lines are CookSplitNumber characters wide.
            lin = lin.PadRight(My.Settings.CookSplitNumber, "-")
            linf = linf.PadRight(My.Settings.CookSplitNumber, "=")
            Dim head_ As String = ""

            Try
                ' Language setting 7 uses Tel/Time labels; all other values use Mesa/Hora.
                If My.Settings.PrintTicketLang1 = 7 Then
                    head_ &= "Tel:" & CustomerIDTextBox.Text & vbCrLf & "Time:" & Format(Now, "HH:mm") & cr
                Else
                    head_ &= "Mesa:" & CustomerIDTextBox.Text & vbCrLf & "Hora:" & Format(Now, "HH:mm") & cr
                End If
            Catch ex As Exception
                If My.Settings.Debug Then MsgBox("POS Ticket Head")
            End Try

            Dim cocinero As Boolean = False
            Try
                Dim WORDSPRNLine As Integer = TWidth - 5
                head_ = head_ & lin & cr
                ' The loop stops one row short of the grid's last row. Errors in a single row are
                ' swallowed, so one bad row does not stop the ticket.
                For i = 0 To Order_DetailsDataGridView.RowCount - 2
                    Try
                        ' With CookCode set, each line shows the code times the quantity;
                        ' otherwise it shows the cook text itself. Either way, only rows with
                        ' non-empty cook text are printed.
                        If My.Settings.CookCode Then
                            Dim CodiG As String = Order_DetailsDataGridView.Rows(i).Cells("UserCode_Orders").Value.ToString
                            Dim cuantos As String = Order_DetailsDataGridView.Rows(i).Cells("Quantity_Orders").Value.ToString
                            Dim CookStr As Object = Order_DetailsDataGridView.Rows(i).Cells("CookStr")
                            Dim cook As String = ""
                            If CookStr.value <> Nothing Then
                                cook = Order_DetailsDataGridView.Rows(i).Cells("CookStr").Value.ToString
                            End If
                            If cook.Length > 0 Then
                                cocinero = True
                                head_ = head_ & CodiG & "x" & cuantos & cr
                            End If
                        Else
                            Dim CodiG As String = Order_DetailsDataGridView.Rows(i).Cells("UserCode_Orders").Value.ToString
                            Dim CookStr As Object = Order_DetailsDataGridView.Rows(i).Cells("CookStr")
                            Dim cook As String = ""
                            If CookStr.value <> Nothing Then
                                cook = Order_DetailsDataGridView.Rows(i).Cells("CookStr").Value.ToString
                            End If
                            If cook.Length > 0 Then
                                cocinero = True
                                head_ = head_ & cook & cr
                            End If

                        End If
                    Catch : End Try

                Next


            Catch ex As Exception
                MsgBox("Ticket Details")
            End Try

            head_ = head_ & lin & cr

            ' With no cook lines nothing is sent to the kitchen, but the second cook printer is
            ' still handled.
            If cocinero = False Then
                If My.Settings.CookPrn2 Then PrintTicketCook2()
                Exit Sub
            End If

            ' Preview mode only shows the text. Otherwise the text goes into FormDEBUG, its cook
            ' method prints it, and the form is closed.
            If My.Settings.PRINT_PREVIEW Then
                FormDEBUG.Show()
                FormDEBUG.RichTextBox1.Text = head_ & cr
                FormDEBUG.WindowState = FormWindowState.Normal
            Else
                FormDEBUG.Show()
                ' The Cut setting adds one extra line break after the ticket text.
                If My.Settings.Cut Then
                    FormDEBUG.RichTextBox1.Text = head_ & cr
                    FormDEBUG.cook()
                Else
                    FormDEBUG.RichTextBox1.Text = head_
                    FormDEBUG.cook()
                End If


                FormDEBUG.Close()
            End If


        Catch ex As Exception
            MsgBox("Ticket ERR" & ex.Message)
            ' After a printing error, the method returns without calling PrintTicketCook2.
            Exit Sub
        End Try
        If My.Settings.CookPrn2 Then PrintTicketCook2()
    End Sub
End Class
