' Builds and prints the day sales report from the grids and labels on this form, taking layout,
' company data and printer choices from My.Settings. The CashDrawer setting picks the path. LASER
' builds a plain-text report for the A4 report form. The two SPR values build a receipt-width text
' and pass it to the LPT form, a preview window, the FormDEBUG print button or FormTicketHead. Any
' other value prints nothing. Both paths turn each row of Order_Subtotals_DayDataGridView into
' fixed-width columns and can embed each order's own ticket through FormOrdersTicket. They then
' add totals from LabelPer, LabelTotal and the first row of Order_PayModeDataGridView, and the
' finished text can also be sent by mail.
Partial Public Class FormDayReport
    Inherits Form
#Region "打印方法 DAY PRINT method"
    Private Sub PrintTicket()

        ' The whole report is skipped unless ticket printing is enabled, so nothing below runs and
        ' no mail is sent when it is off.
        If Not My.Settings.PrintTicket Then Exit Sub
        Dim cut As String = ""
        Dim PrnOneLineWordsCount As Integer


        ' PrnOneLineWords is the printable line width in characters; every separator, padding
        ' width and column offset below is derived from it.
        PrnOneLineWordsCount = My.Settings.PrnOneLineWords
        Dim myCompanyName As String = My.Settings.CompanyName
        Dim myCompanyName2 As String = My.Settings.CompanyName2
        Dim myCompanyRif As String = My.Settings.CIF_text & " " & My.Settings.TaxNo
        Dim myCompanyAddress As String = My.Settings.Adress
        Dim myCompanyCity As String = My.Settings.City
        Dim myCompanyRegion As String = My.Settings.Region
        Dim myCompanyPostalCode As String = My.Settings.PostalCode
        Dim myCompanyPhone As String = My.Settings.Phone
        Dim myCompanyFax As String = My.Settings.Fax
        Dim myFootLine1 As String = My.Settings.foot_txt
        Dim myFootLine2 As String = My.Settings.foot_txt2
        Dim myFootLine3 As String = My.Settings.foot_txt3
        Dim myFootLine4 As String = ""

        Dim salesFrom, salesTo As String
        salesFrom = ""
        salesTo = ""

        Dim separatorLine As String = ""
        ' Padding an empty string yields a rule exactly one line wide, e.g. a width of 42 gives 42
        ' dashes.
        separatorLine = separatorLine.PadRight(PrnOneLineWordsCount, "-")

        Dim doubleSeparatorLine As String = ""
        doubleSeparatorLine = doubleSeparatorLine.PadRight(PrnOneLineWordsCount, "=")

        ' With TicketChn on, both rules lose 9 characters, so a width of 42 gives 33-character
        ' rules; the width must be at least 9 or Remove throws and the outer handler reports the
        ' error.
        If My.Settings.TicketChn Then
            separatorLine = separatorLine.PadRight(PrnOneLineWordsCount, "-").Remove(0, 9)
            doubleSeparatorLine = doubleSeparatorLine.PadRight(PrnOneLineWordsCount, "=").Remove(0, 9)
        Else
        End If

        Try
            ' Only three CashDrawer values lead anywhere: the two SPR values fall out of this
            ' Select into the receipt path after it, LASER prints and exits inside its case, and
            ' every other value exits without output.
            Select Case My.Settings.CashDrawer

                Case "SPR-350"

                    cut = "SRP350"
                Case "SPR-270"

                    cut = "SRP270"

                Case "LASER"
                    Try
                        ' DateFormat 2 uses the full date with short time, 1 the general short
                        ' date and time, and 0 a day/month/year pattern; any other value leaves
                        ' both range strings empty.
                        Select Case My.Settings.DateFormat
                            Case 2
                                salesFrom = Format(date1, "f")
                                salesTo = Format(date2, "f")
                            Case 1
                                salesFrom = Format(date1, "g")
                                salesTo = Format(date2, "g")
                            Case 0
                                salesFrom = Format(date1, "d/M/yyyy")
                                salesTo = Format(date2, "d/M/yyyy")

                        End Select
                    Catch ex As Exception

                    End Try


                    ' In the LASER case, mytxt collects the whole report. It starts with the text
                    ' of ToolStripLabel1, then the column header, a rule and one line per grid
                    ' row.
                    Dim mytxt As String = ""
                    Dim myLine4 As String = vbCrLf
                    Dim myLine5 As String = Chr(27)

                    Try
                        Dim Myline2 As String

                        ' ....................................................
                        'charge header
                        ' ....................................................

                        Const Number_of_WordsOrderID As Integer = 5
                        Const Number_of_WordsCustomerID As Integer = 5
                        Const Number_of_WordsFacturaID As Integer = 3
                        Const Number_of_WordsSubtotal As Integer = 6

                        Dim Line_lengthTotal As Integer = PrnOneLineWordsCount - Number_of_WordsOrderID - Number_of_WordsCustomerID - Number_of_WordsFacturaID - Number_of_WordsSubtotal

                        mytxt = mytxt & ToolStripLabel1.Text & myLine4
                        Myline2 = ModuleMain.multi_leng_str.FormDayReport5_txt
                        ' The header label is padded so that Total_ticket_txt ends exactly at the
                        ' line width: with width 42 and a 5-character total label, the first label
                        ' is padded to 37 characters.
                        Myline2 = Myline2.PadRight(PrnOneLineWordsCount - ModuleMain.multi_leng_str.Total_ticket_txt.Length, " ")
                        mytxt = mytxt & Myline2 & ModuleMain.multi_leng_str.Total_ticket_txt & myLine4

                        ' myHead keeps a copy of the column header so it can be written again
                        ' after each embedded order ticket.
                        Dim myHead As String = Myline2 & ModuleMain.multi_leng_str.Total_ticket_txt & myLine4
                        mytxt = mytxt & separatorLine & myLine4

                        ' Rows are read by column name, so the grid must have CustomerID,
                        ' FacturaID, Subtotal, PayMode and OrderDate columns; a failure on any of
                        ' them sends the row to the product fallback in the Catch.
                        For i As Integer = 0 To Order_Subtotals_DayDataGridView.RowCount - 1
                            Try
                                Dim myOrderIDPrn As String = Order_Subtotals_DayDataGridView.Rows(i).Cells("CustomerID").Value.ToString()
                                Dim myFacturaID As String = Order_Subtotals_DayDataGridView.Rows(i).Cells("FacturaID").Value.ToString()
                                Dim myTotal As String = ModuleMain.FormatNumber2(CDbl(Order_Subtotals_DayDataGridView.Rows(i).Cells("Subtotal").Value.ToString))
                                Dim myPaymMode As String = ModuleMain.trans(Order_Subtotals_DayDataGridView.Rows(i).Cells("PayMode").Value.ToString())
                                Dim myDateString As String = Order_Subtotals_DayDataGridView.Rows(i).Cells("OrderDate").Value.ToString
                                Dim myDate As Date = CDate(myDateString)

                                ' The first column is the customer value, prefixed by the order
                                ' time when printTime is on and by spaces otherwise. It is then
                                ' padded to the length of FormDayReport1_txt so the following
                                ' columns line up under that label.
                                If My.Settings.printTime Then
                                    myOrderIDPrn = Format(myDate, "HH:mm") & " " & myOrderIDPrn
                                    myOrderIDPrn = myOrderIDPrn.PadRight(Len(ModuleMain.multi_leng_str.FormDayReport1_txt), " ")
                                Else
                                    myOrderIDPrn = "       " & myOrderIDPrn
                                    myOrderIDPrn = myOrderIDPrn.PadRight(Len(ModuleMain.multi_leng_str.FormDayReport1_txt), " ")
                                End If
                                ' Short invoice numbers get a 4-character column, e.g. "123"
                                ' becomes "123 ", while ones longer than 6 keep their length plus
                                ' two spaces, e.g. "1234567" becomes 9 characters.
                                If myFacturaID.Length > 6 Then
                                    myFacturaID = myFacturaID.PadRight(myFacturaID.Length + 2, " ")
                                Else
                                    myFacturaID = myFacturaID.PadRight(4, " ")
                                End If

                                Try
                                    ' An empty translated pay mode is replaced by the
                                    ' FormDayReport0_txt label before the column is sized.
                                    If myPaymMode = "" Then myPaymMode = ModuleMain.multi_leng_str.FormDayReport0_txt
                                Catch ex As Exception

                                End Try
                                ' The pay-mode column is exactly 8 characters: longer text is cut
                                ' to its first 8 characters and shorter text is padded with
                                ' spaces.
                                If myPaymMode.Length > 8 Then
                                    myPaymMode = myPaymMode.Remove(8, myPaymMode.Length - 8)
                                Else
                                    myPaymMode = myPaymMode.PadRight(8, " ")
                                End If
                                ' The amount is right-aligned into the space left after the other
                                ' columns. For short invoice numbers the width is line width minus
                                ' label length minus 17, e.g. 42 - 12 - 17 = 13. A negative width
                                ' makes PadLeft throw, and the Catch then tries again with a width
                                ' two larger.
                                If myFacturaID.Length > 6 Then
                                    Try
                                        myTotal = myTotal.PadLeft(PrnOneLineWordsCount - Len(ModuleMain.multi_leng_str.FormDayReport1_txt) - myFacturaID.Length - 2 - 8, " ")
                                    Catch
                                        myTotal = myTotal.PadLeft(PrnOneLineWordsCount - Len(ModuleMain.multi_leng_str.FormDayReport1_txt) - myFacturaID.Length - 2 - 8, " ")
                                    End Try
                                Else
                                    Try
                                        myTotal = myTotal.PadLeft(PrnOneLineWordsCount - Len(ModuleMain.multi_leng_str.FormDayReport1_txt) - 6 - 8 - 3, " ")
                                    Catch ex As Exception
                                        myTotal = myTotal.PadLeft(PrnOneLineWordsCount - Len(ModuleMain.multi_leng_str.FormDayReport1_txt) - 6 - 8 - 1, " ")
                                    End Try
                                End If

                                Console.WriteLine(myOrderIDPrn & "   " & myTotal)
                                mytxt = mytxt & myOrderIDPrn & myFacturaID & myPaymMode & "   " & myTotal & myLine4
                                ' With DayReportPrnDetalles on, the order's own ticket is produced
                                ' by FormOrdersTicket. Whatever ModuleMain.TicketNew holds after
                                ' that call is appended between rules, followed by the saved
                                ' column header.
                                If My.Settings.DayReportPrnDetalles Then

                                    Dim OrderIDDetails As Integer = Order_Subtotals_DayDataGridView.Rows(i).Cells("OrderID").Value
                                    FormOrdersTicket.Show()
                                    FormOrdersTicket.PrintTicketCHN(OrderIDDetails)
                                    mytxt = mytxt & ModuleMain.TicketNew
                                    mytxt = mytxt & separatorLine & myLine4
                                    mytxt = mytxt & separatorLine & myLine4 & myHead
                                End If

                            Catch
                                ' The fallback treats a row that failed as an order row as a
                                ' product line, printing its name and unit price. If these cells
                                ' fail too, the exception leaves this Catch and ends the loop in
                                ' the outer handler below.
                                Dim ProductName As String = Order_Subtotals_DayDataGridView.Rows(i).Cells("ProductName_Orders").Value.ToString()
                                Dim Quantity As String = Order_Subtotals_DayDataGridView.Rows(i).Cells("Quantity_Orders").Value.ToString()
                                Dim UP As String = Convert.ToDouble(Order_Subtotals_DayDataGridView.Rows(i).Cells("UnitPrice_Orders").Value.ToString())
                                mytxt = mytxt & ProductName & "   " & UP & myLine4
                                Continue For
                            End Try
                        Next
                        ' FormOrdersTicket is opened once per detailed row but closed only here
                        ' after the loop, or in the handler below when the loop aborts.
                        If My.Settings.DayReportPrnDetalles Then
                            FormOrdersTicket.Close()
                        End If

                    Catch ex As Exception
                        ' A failure that escapes the row loop stops the remaining rows, but the
                        ' report still goes on to the totals and printing.
                        MsgBox("Ticket Details")
                        If My.Settings.DayReportPrnDetalles Then FormOrdersTicket.Close()
                    End Try

                    ''calculo del Total
                    mytxt = mytxt & separatorLine & myLine4
                    Try
                        If My.Settings.TicketChn Then
                            ' With TicketChn on, the percentage line is written only when LabelPer
                            ' is neither empty nor "0". Each total line is right-aligned to half
                            ' the width plus 6, e.g. 42 / 2 + 6 = 27 characters.
                            Dim Perprn As String = ModuleMain.multi_leng_str.FormDayReport6_txt & LabelPer.Text
                            If LabelPer.Text <> "" And LabelPer.Text <> "0" Then
                                Perprn = Perprn.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                                mytxt = mytxt & Perprn & myLine4
                            End If

                            Dim Stotal As String = ModuleMain.multi_leng_str.FormDayReport7_txt & LabelTotal.Text
                            Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                            mytxt = mytxt & Stotal & myLine4

                            ' The three pay-mode totals come from cells 0, 1 and 2 of the first
                            ' row of Order_PayModeDataGridView; if that row or a cell is missing,
                            ' the handler shows "Ticket Total" and the remaining total lines are
                            ' skipped.
                            Stotal = ModuleMain.multi_leng_str.FormDayReport8_txt & FormatNumber2(Order_PayModeDataGridView.Rows(0).Cells(0).Value)
                            Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                            mytxt = mytxt & Stotal & myLine4

                            Stotal = ModuleMain.multi_leng_str.FormDayReport9_txt & FormatNumber2(Order_PayModeDataGridView.Rows(0).Cells(1).Value)
                            Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                            mytxt = mytxt & Stotal & myLine4

                            Stotal = ModuleMain.multi_leng_str.FormDayReport10_txt & FormatNumber2(Order_PayModeDataGridView.Rows(0).Cells(2).Value)
                            Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                            mytxt = mytxt & Stotal & myLine4
                        Else
                            ' Without TicketChn, the percentage line is always written, using the
                            ' same half-width-plus-6 alignment as the other totals.
                            Dim Perprn As String = ModuleMain.multi_leng_str.FormDayReport6_txt & LabelPer.Text
                            If LabelPer.Text <> "" Or LabelPer.Text <> "0" Then Perprn = Perprn.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                            mytxt = mytxt & Perprn & myLine4

                            Dim Stotal As String = ModuleMain.multi_leng_str.FormDayReport7_txt & LabelTotal.Text
                            Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                            mytxt = mytxt & Stotal & myLine4

                            Stotal = ModuleMain.multi_leng_str.FormDayReport8_txt & FormatNumber2(Order_PayModeDataGridView.Rows(0).Cells(0).Value)
                            Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                            mytxt = mytxt & Stotal & myLine4

                            Stotal = ModuleMain.multi_leng_str.FormDayReport9_txt & FormatNumber2(Order_PayModeDataGridView.Rows(0).Cells(1).Value)
                            Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                            mytxt = mytxt & Stotal & myLine4

                            Stotal = ModuleMain.multi_leng_str.FormDayReport10_txt & FormatNumber2(Order_PayModeDataGridView.Rows(0).Cells(2).Value)
                            Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                            mytxt = mytxt & Stotal & myLine4
                        End If
                    Catch ex As Exception
                        MsgBox("Ticket Total")
                    End Try

                    Try

                    Catch ex As Exception

                    End Try

                    ' When notify_dayreport is set, the report text is mailed together with
                    ' getHWFingerPrinter() and the REG setting, separated by HTML rules. It goes
                    ' to reportEmail, or to a fixed fallback address when that setting is empty.
                    If My.Settings.notify_dayreport Then
                        SentMail("中讯餐饮系统通知-[打印日报表]店名 " & My.Settings.NAME, mytxt & "<hr>" & getHWFingerPrinter() & "<hr>" & My.Settings.REG & "<hr> ", IIf(My.Settings.reportEmail.Length = 0, "dayreport@mail.example", My.Settings.reportEmail))
                    End If
                    FormReport.Show()
                    ' The LASER report is printed through FormReport; DayReportPrnDouble prints
                    ' the same text a second time with no copy marker.
                    FormReport.print_a4(mytxt)

                    If My.Settings.DayReportPrnDouble Then
                        FormReport.print_a4(mytxt)
                    End If
                    ' Exiting here keeps the LASER case from also running the receipt path below.
                    Exit Sub

                Case Else
                    Exit Sub

            End Select
        Catch ex As Exception
            MsgBox("Ticket ERR" & ex.Message)
            Exit Sub
        End Try


        ' The receipt path, reached only for the two SPR values, builds its whole output in
        ' myHead.
        Dim dateTxt As String = ModuleMain.multi_leng_str.date_txt

        If Not My.Settings.TicketChn Then

        Else

        End If

        Try
            ' The date range is formatted again with the same DateFormat rules, because the LASER
            ' case was not taken and left both strings empty.
            Select Case My.Settings.DateFormat
                Case 2
                    salesFrom = Format(date1, "f")
                    salesTo = Format(date2, "f")
                Case 1
                    salesFrom = Format(date1, "g")
                    salesTo = Format(date2, "g")
                Case 0
                    salesFrom = Format(date1, "d/M/yyyy")
                    salesTo = Format(date2, "d/M/yyyy")

            End Select
        Catch ex As Exception

        End Try


        Try

            Dim myHead As String = ""
            Dim myLine4 As String = vbCrLf
            Dim myLine5 As String = Chr(27)

            ' Only TicketChn receipts carry a company header with the second name, tax id,
            ' address, postal code and region, phone and fax, a double rule and the date range.
            If My.Settings.TicketChn Then

                If myCompanyName2 <> "" Then myHead = myHead & myCompanyName2 & myLine4
                myHead = myHead & myLine5 & myCompanyRif & myLine4
                myHead = myHead & myLine5 & myCompanyAddress & "," & myCompanyCity & myLine4
                myHead = myHead & myLine5 & myCompanyPostalCode & " " & myCompanyRegion & myLine4
                Try
                    ' A non-zero string length counts as True here, so phone and fax appear only
                    ' when filled in; an unset value makes Length throw, and the empty Catch
                    ' simply leaves that part out.
                    If myCompanyPhone.Length Then myHead = myHead & "Tel. " & myCompanyPhone
                Catch ex As Exception
                End Try
                Try
                    If myCompanyFax.Length Then myHead = myHead & "  Fax. " & myCompanyFax
                Catch ex As Exception
                End Try
                myHead = myHead & myLine4

                myHead = myHead & doubleSeparatorLine & myLine4

                myHead = myHead & dateTxt & ": " & salesFrom
                ' The end of the range is printed only when it differs from the start, so a
                ' single-day report shows one date.
                If salesFrom <> salesTo Then myHead = myHead & "  -  " & salesTo
                myHead = myHead & myLine4
            End If


            Try
                Const Number_of_WordsOrderID As Integer = 5
                Const Number_of_WordsCustomerID As Integer = 5
                Const Number_of_WordsFacturaID As Integer = 3
                Const Number_of_WordsSubtotal As Integer = 8

                Dim Line_lengthTotal As Integer = PrnOneLineWordsCount - Number_of_WordsOrderID - Number_of_WordsCustomerID - Number_of_WordsFacturaID - Number_of_WordsSubtotal

                Dim myline As String = ModuleMain.multi_leng_str.FormDayReport5_txt
                ' If Total_ticket_txt is longer than the line, the padding width is negative and
                ' PadRight throws; this Try then leaves the label unpadded instead of aborting the
                ' report.
                Try
                    myline = myline.PadRight(PrnOneLineWordsCount - ModuleMain.multi_leng_str.Total_ticket_txt.Length, " ")
                Catch ex As Exception
                End Try
                myHead = myHead & myline & ModuleMain.multi_leng_str.Total_ticket_txt & myLine4
                ' myHead2 keeps the column header alone so it can be repeated after each embedded
                ' order ticket.
                Dim myHead2 As String = myline & ModuleMain.multi_leng_str.Total_ticket_txt & myLine4
                myHead = myHead & separatorLine & myLine4

                For i As Integer = 0 To Order_Subtotals_DayDataGridView.RowCount - 1
                    Try
                        Dim myOrderIDPrn As String = Order_Subtotals_DayDataGridView.Rows(i).Cells("CustomerID").Value.ToString()
                        Dim myFacturaID As String = Order_Subtotals_DayDataGridView.Rows(i).Cells("FacturaID").Value.ToString()
                        Dim myTotal As String = ModuleMain.FormatNumber2(CDbl(Order_Subtotals_DayDataGridView.Rows(i).Cells("Subtotal").Value.ToString))
                        Dim myPaymMode As String = ModuleMain.trans(Order_Subtotals_DayDataGridView.Rows(i).Cells("PayMode").Value.ToString())
                        Dim myDateString As String = Order_Subtotals_DayDataGridView.Rows(i).Cells("OrderDate").Value.ToString
                        Dim myDate As Date = CDate(myDateString)
                        Try
                            If Order_Subtotals_DayDataGridView.Rows(i).Cells("TotalBig").Value.ToString <> "" Then
                            End If
                        Catch ex As Exception
                        End Try
                        If My.Settings.printTime Then
                            myOrderIDPrn = Format(myDate, "HH:mm") & " " & myOrderIDPrn
                            myOrderIDPrn = myOrderIDPrn.PadRight(Len(ModuleMain.multi_leng_str.FormDayReport1_txt), " ")
                        Else
                            myOrderIDPrn = "       " & myOrderIDPrn
                            myOrderIDPrn = myOrderIDPrn.PadRight(Len(ModuleMain.multi_leng_str.FormDayReport1_txt), " ")
                        End If
                        ' In the receipt layout, the invoice column is padded to at least 3
                        ' characters, and the pay-mode column below is 6 characters rather than 8.
                        myFacturaID = myFacturaID.PadRight(3, " ")
                        Try
                            If myPaymMode = "" Then myPaymMode = ModuleMain.multi_leng_str.FormDayReport0_txt
                        Catch ex As Exception
                        End Try
                        If myPaymMode.Length > 6 Then
                            myPaymMode = myPaymMode.Remove(6, myPaymMode.Length - 6)
                        Else
                            myPaymMode = myPaymMode.PadRight(6, " ")
                        End If
                        Try
                            ' A non-empty TotalBig cell shortens the pay mode to its first 3
                            ' characters and appends the value in brackets. For example, a
                            ' 6-character pay-mode column becomes its first 3 characters followed
                            ' by "(" and the TotalBig value and ")".
                            If Order_Subtotals_DayDataGridView.Rows(i).Cells("TotalBig").Value.ToString <> "" Then

                                myPaymMode = myPaymMode.Remove(3, myPaymMode.Length - 3)
                                myPaymMode = myPaymMode & "(" & Order_Subtotals_DayDataGridView.Rows(i).Cells("TotalBig").Value.ToString & ")"
                            End If


                        Catch
                        End Try
                        Try
                            ' The amount width is line width minus label length minus 19, e.g. 42
                            ' - 12 - 19 = 11. Here it is clamped at 0, so the amount is never
                            ' truncated, only left unpadded, and PadLeft cannot throw on a
                            ' negative width.
                            Dim offset As Integer = PrnOneLineWordsCount - Len(ModuleMain.multi_leng_str.FormDayReport1_txt) - 6 - 8 - 5

                            If offset < 0 Then
                                offset = 0
                            End If
                            myTotal = myTotal.PadLeft(offset, " ")
                        Catch ex As Exception
                            Try
                                myTotal = myTotal.PadLeft(PrnOneLineWordsCount - Len(ModuleMain.multi_leng_str.FormDayReport1_txt) - 6 - 8 - 3, " ")
                            Catch
                            End Try
                        End Try

                        Console.WriteLine(myOrderIDPrn & "   " & myTotal)
                        ' In the receipt layout, a single space separates pay mode and amount,
                        ' where the LASER layout uses three.
                        myHead = myHead & myOrderIDPrn & myFacturaID & myPaymMode & " " & myTotal & myLine4

                        Try
                            ' The order's Remark is printed between rules only when both remark
                            ' settings are on and it has more than one character; a missing Remark
                            ' makes ToString throw, and that line is then skipped silently.
                            If My.Settings.PrintedNoChgOrdersDetails And My.Settings.PrintedNoChgOrdersDetailsInDayReport And Order_Subtotals_DayDataGridView.Rows(i).Cells("Remark").Value.ToString.Length > 1 Then myHead = myHead & separatorLine & myLine4 & Order_Subtotals_DayDataGridView.Rows(i).Cells("Remark").Value.ToString & separatorLine & myLine4
                        Catch
                        End Try
                        If My.Settings.DayReportPrnDetalles Then
                            Dim OrderIDDetails As Integer
                            myHead = myHead & separatorLine & myLine4
                            OrderIDDetails = Order_Subtotals_DayDataGridView.Rows(i).Cells("OrderID").Value
                            FormOrdersTicket.Show()
                            FormOrdersTicket.PrintTicketCHN(OrderIDDetails)
                            myHead = myHead & ModuleMain.TicketNew
                            myHead = myHead & separatorLine & myLine4
                            myHead = myHead & separatorLine & myLine4 & myHead2
                        End If

                    Catch

                        Dim ProductName As String = Order_Subtotals_DayDataGridView.Rows(i).Cells("ProductName_Orders").Value.ToString()
                        Dim Quantity As String = Order_Subtotals_DayDataGridView.Rows(i).Cells("Quantity_Orders").Value.ToString()
                        Dim UP As String = Convert.ToDouble(Order_Subtotals_DayDataGridView.Rows(i).Cells("UnitPrice_Orders").Value.ToString())
                        myHead = myHead & ProductName & "   " & UP & myLine4
                        Continue For

                    End Try
                Next

                If My.Settings.DayReportPrnDetalles Then
                    FormOrdersTicket.Close()
                End If
            Catch ex As Exception
                MsgBox("Ticket Details")
                ' err1 is set only on this receipt path when the row loop fails; the totals and
                ' printing still follow.
                err1 = True
                If My.Settings.DayReportPrnDetalles Then FormOrdersTicket.Close()
            End Try

            myHead = myHead & separatorLine & myLine4
            Try
                If My.Settings.TicketChn Then

                    If LabelPer.Text <> "" And LabelPer.Text <> "0" Then
                        Dim Perprn As String = ModuleMain.multi_leng_str.FormDayReport6_txt & LabelPer.Text
                        ' Here the percentage and grand total are right-aligned to half the width,
                        ' e.g. 21 for 42. Because VB's / gives a Double, odd widths are rounded to
                        ' even on conversion, e.g. 33 / 2 = 16.5 becomes 16.
                        Perprn = Perprn.PadLeft(PrnOneLineWordsCount / 2, " ")
                        myHead = myHead & Perprn & myLine4
                    End If

                    Dim Stotal As String = ModuleMain.multi_leng_str.FormDayReport7_txt & LabelTotal.Text
                    Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2, " ")
                    myHead = myHead & myLine5 & "   " & Stotal & myLine4

                    Try
                        ' Each pay-mode total is written only if its cell holds a number, and each
                        ' has its own Try. A missing grid row therefore drops just that line
                        ' instead of all remaining totals.
                        If IsNumeric(Order_PayModeDataGridView.Rows(0).Cells(0).Value) = True Then
                            Stotal = ModuleMain.multi_leng_str.FormDayReport8_txt & FormatNumber2(Order_PayModeDataGridView.Rows(0).Cells(0).Value)
                            Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                            myHead = myHead & myLine5 & "   " & Stotal & myLine4
                        End If
                    Catch ex As Exception
                    End Try

                    Try
                        If IsNumeric(Order_PayModeDataGridView.Rows(0).Cells(1).Value) = True Then
                            Stotal = ModuleMain.multi_leng_str.FormDayReport9_txt & FormatNumber2(Order_PayModeDataGridView.Rows(0).Cells(1).Value)
                            Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                            myHead = myHead & myLine5 & "   " & Stotal & myLine4
                        End If
                    Catch ex As Exception
                    End Try

                    Try
                        If IsNumeric(Order_PayModeDataGridView.Rows(0).Cells(2).Value) = True Then
                            Stotal = ModuleMain.multi_leng_str.FormDayReport10_txt & FormatNumber2(Order_PayModeDataGridView.Rows(0).Cells(2).Value)
                            Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                            ' The last pay-mode line adds two extra blank lines before the footer.
                            myHead = myHead & myLine5 & "   " & Stotal & myLine4 & myLine4 & myLine4
                        End If
                    Catch ex As Exception
                    End Try
                    '////////////////////////////////////////////////////// IF NOT TICKETCHN///////////////////////////////////////////////////////////

                Else
                    If My.Settings.prnLPT Then
                        ' On the LPT path, the grand total is wrapped in the myline1Bold and
                        ' myline1NoBold byte sequences and padded to 9 characters; the pay-mode
                        ' lines use half the width plus 6.
                        Const myline1Bold As String = Chr(29) & "!" & Chr(16)
                        Const myline1NoBold As String = Chr(29) & "!" & Chr(0)


                        If LabelPer.Text <> "" And LabelPer.Text <> "0" Then
                            Dim Perprn As String = ModuleMain.multi_leng_str.FormDayReport6_txt & LabelPer.Text
                            Perprn = Perprn.PadLeft(PrnOneLineWordsCount / 2, " ")
                            myHead = myHead & Perprn & myLine4
                        End If

                        Dim Stotal As String = ModuleMain.multi_leng_str.FormDayReport7_txt & LabelTotal.Text
                        myHead = myHead & myline1Bold & Stotal.ToString.PadLeft(9, " ") & myline1NoBold & myLine4
                        Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2, " ")
                        Try
                            If IsNumeric(Order_PayModeDataGridView.Rows(0).Cells(0).Value) = True Then
                                Stotal = ModuleMain.multi_leng_str.FormDayReport8_txt & FormatNumber2(Order_PayModeDataGridView.Rows(0).Cells(0).Value)
                                Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                                myHead = myHead & "   " & Stotal & myLine4
                            End If
                        Catch ex As Exception
                        End Try

                        Try
                            If IsNumeric(Order_PayModeDataGridView.Rows(0).Cells(1).Value) = True Then
                                Stotal = ModuleMain.multi_leng_str.FormDayReport9_txt & FormatNumber2(Order_PayModeDataGridView.Rows(0).Cells(1).Value)
                                Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                                myHead = myHead & "   " & Stotal & myLine4
                            End If
                        Catch ex As Exception
                        End Try

                        Try
                            If IsNumeric(Order_PayModeDataGridView.Rows(0).Cells(2).Value) = True Then
                                Stotal = ModuleMain.multi_leng_str.FormDayReport10_txt & FormatNumber2(Order_PayModeDataGridView.Rows(0).Cells(2).Value)
                                Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                                myHead = myHead & "   " & Stotal & myLine4 & myLine4 & myLine4
                            End If
                        Catch ex As Exception
                        End Try

                    Else
                        '////////////////////////////////////////////////////// IF NOT LPT OR TICKETCHN///////////////////////////////////////////////////////////
                        Dim Perprn As String
                        Perprn = ModuleMain.multi_leng_str.FormDayReport6_txt & LabelPer.Text
                        If LabelPer.Text <> "" Or LabelPer.Text <> "0" Then Perprn = Perprn.PadLeft(PrnOneLineWordsCount / 2, " ")

                        myHead = myHead & Perprn & myLine4

                        Dim Stotal As String
                        Stotal = ModuleMain.multi_leng_str.FormDayReport7_txt & LabelTotal.Text
                        Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2, " ")
                        ' On the plain path, each total line is preceded by the same three
                        ' myLine5-prefixed control codes before the padded text.
                        myHead = myHead & myLine5 & "|N" & myLine5 & "|2C" & myLine5 & "|bC" & Stotal & myLine4
                        Try
                            If IsNumeric(Order_PayModeDataGridView.Rows(0).Cells(0).Value) = True Then
                                Stotal = ModuleMain.multi_leng_str.FormDayReport8_txt & FormatNumber2(Order_PayModeDataGridView.Rows(0).Cells(0).Value)
                                Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                                myHead = myHead & myLine5 & "|N" & myLine5 & "|2C" & myLine5 & "|bC" & Stotal & myLine4
                            End If
                        Catch ex As Exception
                        End Try

                        Try
                            If IsNumeric(Order_PayModeDataGridView.Rows(0).Cells(1).Value) = True Then
                                Stotal = ModuleMain.multi_leng_str.FormDayReport9_txt & FormatNumber2(Order_PayModeDataGridView.Rows(0).Cells(1).Value)
                                Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                                myHead = myHead & myLine5 & "|N" & myLine5 & "|2C" & myLine5 & "|bC" & Stotal & myLine4
                            End If
                        Catch ex As Exception
                        End Try

                        Try
                            If IsNumeric(Order_PayModeDataGridView.Rows(0).Cells(2).Value) = True Then
                                Stotal = ModuleMain.multi_leng_str.FormDayReport10_txt & FormatNumber2(Order_PayModeDataGridView.Rows(0).Cells(2).Value)
                                Stotal = Stotal.PadLeft(PrnOneLineWordsCount / 2 + 6, " ")
                                myHead = myHead & myLine5 & "|N" & myLine5 & "|2C" & myLine5 & "|bC" & Stotal & myLine4 & myLine4 & myLine4

                            End If
                        Catch ex As Exception
                        End Try


                    End If

                End If
            Catch ex As Exception
                ' A failure while building the totals is reported only in Debug mode; the text
                ' built so far is still printed.
                If My.Settings.Debug Then MsgBox("Ticket Total")
            End Try


            ' The mail notification repeats the one in the LASER case, this time with the receipt
            ' text.
            If My.Settings.notify_dayreport Then
                SentMail("中讯餐饮系统通知-[打印日报表] " & "店名 " & My.Settings.NAME, myHead & "<hr>" & getHWFingerPrinter() & "<hr>" & My.Settings.REG & "<hr> ", IIf(My.Settings.reportEmail.Length = 0, "dayreport@mail.example", My.Settings.reportEmail))
            End If

            If My.Settings.prnLPT Then
                ' LPT printing takes precedence over preview, and date1 is passed for both range
                ' arguments.
                FormTicketLPT.PrintTicket(myHead, date1, date1, False, True)

            ElseIf My.Settings.PRINT_PREVIEW Then ' CASE PRINT PREVIEW
                ' In preview mode the text is only placed in FormDEBUG's text box and nothing is
                ' sent to the printer.
                FormDEBUG.Show()
                FormDEBUG.RichTextBox1.Text = ""
                FormDEBUG.RichTextBox1.Text = myHead 'your main string to print
            Else
                If My.Settings.TicketChn Then
                    FormDEBUG.Show()
                    Dim mytxt As String = ""
                    Try
                        ' The loop runs FootLine + 1 times, so a FootLine of 3 adds 4 line breaks
                        ' of trailing feed; a non-numeric setting leaves the feed empty.
                        For i As Integer = 0 To Convert.ToInt32(My.Settings.FootLine) ' number of \r\n
                            mytxt += vbCrLf
                        Next
                    Catch ex As Exception
                    End Try

                    ' Printing is done by putting the text in FormDEBUG's text box and clicking
                    ' its print button; with Cut on, one extra line break comes before the feed.
                    If My.Settings.Cut Then
                        FormDEBUG.RichTextBox1.Text = myHead & vbCrLf & mytxt
                        FormDEBUG.ButtonPrn.PerformClick()
                    Else
                        FormDEBUG.RichTextBox1.Text = myHead & mytxt
                        FormDEBUG.ButtonPrn.PerformClick()


                        ' The fourth foot line goes out as a separate print job only when it is
                        ' not empty.
                        If Not myFootLine4.Length = 0 Then
                            FormDEBUG.RichTextBox1.Text = myFootLine4
                            FormDEBUG.ButtonPrn.PerformClick()

                        Else

                        End If
                    End If

                    ' For a double print, the copy waits 300 ms, then gets a "----- copia ------"
                    ' line appended to myHead and goes through the same print sequence.
                    If My.Settings.DayReportPrnDouble Then
                        Sleep(300)
                        myHead = myHead & vbCrLf & "----- copia ------" 'your main string to print
                        If My.Settings.Cut Then
                            FormDEBUG.RichTextBox1.Text = myHead & vbCrLf & mytxt
                            FormDEBUG.ButtonPrn.PerformClick()
                        Else
                            FormDEBUG.RichTextBox1.Text = myHead & mytxt
                            FormDEBUG.ButtonPrn.PerformClick()

                            If Not myFootLine4.Length = 0 Then
                                FormDEBUG.RichTextBox1.Text = myFootLine4
                                FormDEBUG.ButtonPrn.PerformClick()

                            Else

                            End If
                        End If

                    End If
                    ' FormDEBUG is closed only after all print jobs have been triggered through
                    ' its button.
                    FormDEBUG.Close()
                Else
                    ' Receipts without TicketChn go to FormTicketHead, again with date1 for both
                    ' range arguments and the copy printed after a 300 ms pause when
                    ' DayReportPrnDouble is on.
                    FormTicketHead.PrintTicket(myHead, date1, date1, True)
                    If My.Settings.DayReportPrnDouble Then
                        Sleep(300)
                        myHead = myHead & vbCrLf & "----- copia ------" 'your main string to print
                        FormTicketHead.PrintTicket(myHead, date1, date1, True)
                    End If

                End If

            End If
        Catch ex As Exception
            ' Any failure outside the inner handlers shows the message, puts it in the form
            ' caption and closes this report form.
            MsgBox("Ticket ERR" & ex.Message)
            Text = "   POS打印代码 " & ex.Message
            Close()
        End Try
    End Sub

#End Region

End Class
