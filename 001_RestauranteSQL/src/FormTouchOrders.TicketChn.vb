' Builds a plain-text customer ticket from the controls of an order form and puts it into
' FormDEBUG's text box, which is then either left on screen or has its ButtonPrn clicked. The
' instance PrintTicketChn passes this form's own controls and totals to the Shared overload. That
' overload reads labels, shop data and layout switches from My.Settings, then appends in order a
' header, one line per grid row (or the TicketNew text), totals and discount, optional tax
' details, the invoice line, the footer and loyalty points. The line width in PrnOneLineWords,
' adjusted by ChnTicketCusSpace, drives the column padding. When the take-away panel is visible a
' separate delivery slip is also built, and the Cut setting decides whether it goes out joined to
' the ticket or on its own.
Partial Public Class FormTouchOrders
    Inherits System.Windows.Forms.Form

    Private Sub PrintTicketChn()
        ' Passes this form's controls, its Base, TotalTax and total_price values, and Me as the
        ' form to close if building the ticket fails.
        PrintTicketChn(RequiredDateTextBox, FacturaIDTextBox, PanelTakeAway, TextBoxAdress, TextBoxAddressNumber, CompanyNameTextBox, BodyTextBox, OrderIDTextBox, Order_DetailsDataGridView, CheckBoxAttach, SubtotalLabel1, Discunt_totalLabel, CustomerIDTextBox, Base, TotalTax, total_price, Me)
    End Sub

    ''' <summary>
    ''' The customer ticket in the TicketChn layout, built from the controls of an order form:
    ''' FormTouchOrders and FormOrders, which has the same ones, print it here.
    ''' </summary>
    Friend Shared Sub PrintTicketChn(ByVal RequiredDateTextBox As TextBox, ByVal FacturaIDTextBox As TextBox, ByVal PanelTakeAway As Panel, ByVal TextBoxAdress As ComboBox, ByVal TextBoxAddressNumber As TextBox, ByVal CompanyNameTextBox As TextBox, ByVal BodyTextBox As TextBox, ByVal OrderIDTextBox As TextBox, ByVal Order_DetailsDataGridView As DataGridView, ByVal CheckBoxAttach As CheckBox, ByVal SubtotalLabel1 As Label, ByVal Discunt_totalLabel As Label, ByVal CustomerIDTextBox As TextBox, ByVal Base As Single, ByVal TotalTax As Single, ByVal total_price As Single, ByVal OrderForm As Form)

        ' With printing switched off the method returns before reading any control, so nothing is
        ' shown or sent.
        If Not My.Settings.PrintTicket Then Exit Sub
        Dim lenght As Integer
        Dim Company, Company2, S_TIF, Adress, City, Region, PostalCode, Phone, Fax, foot_txt, foot_txt2, foot_txt3, DateTime_txt As String
        Dim NumTicket_txt, Base_Txt, IVA_txt, Total_txt, Mesa_txt, Cash_txt, Visa_txt, Bon_txt, Transfer_Bon_txt, cambio_txt, Num_Factura_txt, Num_Bon_txt As String 'lang spanish
        Dim Date_txt As String

        ' Spanish labels are the defaults; the PrintTicketLang1 = 1 branch below replaces most of
        ' them with alternative wording.
        Cash_txt = "Entraga"
        Visa_txt = "Visa"
        Bon_txt = "Pagar a Vale"
        Transfer_Bon_txt = "Transferir a Vale"


        cambio_txt = "Cambio"

        Date_txt = "Fecha.Hora"
        NumTicket_txt = "  Num."
        Num_Factura_txt = "Num.Factura"
        Num_Bon_txt = "Num.Vale"

        Total_txt = "Total"
        Base_Txt = "Base"
        IVA_txt = "IVA Impuesto"
        ' The IGIC setting changes the tax label here and also picks the IGIC rates in the totals
        ' section further down.
        If My.Settings.IGIC Then
            IVA_txt = "IGIC Impuesto"
        End If
        Mesa_txt = "Mesa"
        Try
            If My.Settings.PrintTicketLang1 = 1 Then
                Cash_txt = "Cash"
                Visa_txt = "Visa"
                Bon_txt = "Bon"
                cambio_txt = "Changer"
                Date_txt = "Date"
                NumTicket_txt = "Commande"
                Num_Factura_txt = "Facture"
                Num_Bon_txt = "Bon"
                Total_txt = "Ttc"
                Base_Txt = "Dont HT"
                IVA_txt = "Dont TVA 19.60%"
                Mesa_txt = "Mesa"
            End If
        Catch ex As Exception
            MsgBox("Select Lang Err" & ex.Message)
        End Try
        ' Characters per printed line. Each padded width below, including Int_sum and the halves
        ' used by the totals, is derived from it.
        lenght = My.Settings.PrnOneLineWords

        Company = My.Settings.CompanyName
        Company2 = My.Settings.CompanyName2
        S_TIF = My.Settings.CIF_text & " " & My.Settings.TaxNo

        Adress = My.Settings.Adress
        City = My.Settings.City
        Region = My.Settings.Region
        PostalCode = My.Settings.PostalCode
        Phone = My.Settings.Phone
        Fax = My.Settings.Fax

        foot_txt = My.Settings.foot_txt
        foot_txt2 = My.Settings.foot_txt2
        foot_txt3 = My.Settings.foot_txt3




        DateTime_txt = RequiredDateTextBox.Text
        ' The text is converted to a date outside any Try block, so text that is not a date throws
        ' back to the caller before anything is built.
        Dim TimeWork As DateTime = RequiredDateTextBox.Text
        Dim Take_Away_txt_2 As String = ""
        If My.Settings.printTime = True Then
            Try
                Select Case My.Settings.DateFormat
                    Case 2
                        DateTime_txt = Format(TimeWork, "f")
                    Case 1
                        DateTime_txt = Format(TimeWork, "g")
                    Case 0
                        DateTime_txt = Format(TimeWork, "d/M/yyyy H:mm")
                End Select
            Catch ex As Exception
                DateTime_txt = RequiredDateTextBox.Text
            End Try
        Else
            Try
                DateTime_txt = Format(TimeWork, "d/M/yyyy")
            Catch ex As Exception
                DateTime_txt = RequiredDateTextBox.Text
            End Try
        End If
        Try

            Dim Ticket As String = ""
            Dim FullLine As String = ControlChars.NewLine

            Dim NewLine As String = ""
            'divider

            Dim divider As String = ""
            ' The divider that is printed is the fixed dash string set on the next line, or the
            ' shorter one chosen when ChnTicketCusSpace is non-zero.
            divider = divider.PadRight(lenght, "-"c)
            divider = "----------------------------------------------------------"

            Dim divider_final As String = ""
            divider_final = divider_final.PadRight(lenght, "="c)
            divider_final = "================================="
            If My.Settings.ChnTicketCusSpace <> 0 Then
                divider = "-----------------------------------"
                divider_final = "================================="
            End If


            'Print Company data
            Try


                ' Only the second company name goes on the ticket head, and only when it is not
                ' empty.
                If Company2 <> "" Then

                    Ticket &= Company2 & FullLine
                End If
                Try
                    ' A non-zero invoice number prints the tax ID line. An unparseable one counts
                    ' as no invoice.
                    If IsNumeric(FacturaIDTextBox.Text) AndAlso CDbl(FacturaIDTextBox.Text) <> 0 Then
                        Ticket &= NewLine & S_TIF & FullLine
                    ElseIf My.Settings.AlwaysShowCIF Then
                        Ticket &= NewLine & S_TIF & FullLine

                    End If

                Catch ex As Exception

                End Try
                ' A non-numeric invoice box counts as no invoice.
                If My.Settings.noFacturaNoTitle = False OrElse (IsNumeric(FacturaIDTextBox.Text) AndAlso CDbl(FacturaIDTextBox.Text) <> 0) Then

                    Ticket &= NewLine & Adress & "," & City & FullLine
                    Ticket &= NewLine & PostalCode & " " & Region & FullLine


                    Try
                        If Phone.Length <> 0 Then
                            Ticket &= "Tel. " & Phone
                        End If
                    Catch ex As Exception
                    End Try
                    Try
                        If Fax.Length <> 0 Then
                            Ticket &= "  Fax. " & Fax
                        End If
                    Catch ex As Exception
                    End Try
                    Ticket &= FullLine
                End If

                ' The double rule closes the shop header whether or not the address block was
                ' printed.
                Ticket &= divider_final & FullLine

                ' The delivery address is written into the head here. A fuller slip with the same
                ' address is rebuilt from scratch near the end.
                If PanelTakeAway.Visible = True And My.Settings.PrintTakeAwayFeekback Then
                    Take_Away_txt_2 &= "SERVICIO A DOMICILIO" & FullLine
                    Take_Away_txt_2 &= "C./" & TextBoxAdress.Text & "," & TextBoxAddressNumber.Text & FullLine
                    Ticket &= Take_Away_txt_2
                End If

                'Print Details ticket
                Ticket &= Mesa_txt & " : " & CompanyNameTextBox.Text & FullLine
                Ticket &= Date_txt & ": " & DateTime_txt & FullLine
                ' The diners line is left out when the box is empty or holds "0".
                If BodyTextBox.Text <> "" And BodyTextBox.Text <> "0" Then Ticket &= "Persona: " & BodyTextBox.Text & FullLine
                Ticket &= FullLine


            Catch ex As Exception
                ' A header failure only shows a message; the item lines and totals are still
                ' appended after whatever head text was built.
                MsgBox("POS Ticket Head")
            End Try


            Dim quantity As String
            Dim product_name As String
            Dim product_name_delivery As String
            Dim discount As Double
            Dim unit_Price As String
            Dim final_Price As String
            Try


                Dim Unit_Price_d As Double
                Dim i As Integer

                ' Width left for the product name once the fixed columns are subtracted: 5
                ' quantity, 5 code, 3 gap, 6 price and 1 more. With 42 characters and
                ' ChnTicketCusSpace 0 this gives 22.
                Dim Int_sum As Integer = CInt(lenght - 5 - 5 - 3 - 6 - 1 + My.Settings.ChnTicketCusSpace)
                Dim existing_txt As String
                Dim ex_lenght As Integer

                existing_txt = "Descripcion"
                ' Widths are measured in bytes of Encoding.Default, so a character that needs two
                ' bytes there counts as two columns.
                ex_lenght = System.Text.Encoding.Default.GetByteCount(existing_txt)
                Dim Extra_txt As String = ""
                Try
                    ' Pads the header so the column titles line up with the item columns. With
                    ' Int_sum 22, "Descripcion" is 11 bytes, so 19 spaces follow it. A negative
                    ' width throws twice and leaves Extra_txt empty.
                    Extra_txt = Extra_txt.PadRight(Int_sum - ex_lenght + 8, " ")
                Catch ex As Exception
                    Try
                        Extra_txt = Extra_txt.PadRight(Int_sum - ex_lenght + 8, " ")
                    Catch

                    End Try
                End Try

                existing_txt &= Extra_txt

                Ticket &= existing_txt & "Can.Pre. Suma" & FullLine
                Ticket &= divider & FullLine

                ' In this mode the FormOrdersTicket text replaces the grid loop. The form is
                ' shown, filled for this order ID, read through TicketNew and closed, and the GoTo
                ' skips straight to the closing divider.
                If My.Settings.TicketNew = True Then
                    FormOrdersTicket.Show()
                    FormOrdersTicket.PrintTicketCHN(OrderIDTextBox.Text)
                    Ticket &= TicketNew
                    FormOrdersTicket.Close()

                    GoTo ENDPrint
                End If
                ' The grid's empty new-record row, the last row where the grid has one, is not
                ' printed.
                For i = 0 To Order_DetailsDataGridView.RowCount - 1
                    If Order_DetailsDataGridView.Rows(i).IsNewRow Then Exit For
                    Try
                        ' The per-row discount decides below whether the name's tail is replaced
                        ' by a "-n%" tag.
                        discount = CDbl(Order_DetailsDataGridView.Rows(i).Cells("Discount_Orders").Value)
                        product_name = Order_DetailsDataGridView.Rows(i).Cells("ProductName_Orders").Value.ToString
                        quantity = Order_DetailsDataGridView.Rows(i).Cells("Quantity_Orders").Value.ToString
                        unit_Price = FormatNumber2(Order_DetailsDataGridView.Rows(i).Cells("UnitPrice_Orders").Value.ToString)
                        ' The code column is filled from the UserCode_Orders cell, not from a
                        ' price.
                        final_Price = Order_DetailsDataGridView.Rows(i).Cells("UserCode_Orders").Value.ToString
                        Unit_Price_d = CDbl(Order_DetailsDataGridView.Rows(i).Cells("UnitPrice_Orders").Value)
                        ' The price printed at the right of each line is the row subtotal, not the
                        ' unit price.
                        Dim price As String = FormatNumber2(CDbl(Order_DetailsDataGridView.Rows(i).Cells("Subtotal_Orders").Value.ToString))

                        ex_lenght = System.Text.Encoding.Default.GetByteCount(product_name)

                        ' Names wider than Int_sum bytes are cut to their first Int_sum bytes,
                        ' then decoded back to characters.
                        If ex_lenght > Int_sum Then
                            product_name = New String(System.Text.Encoding.Default.GetChars(System.Text.Encoding.Default.GetBytes(product_name), 0, Int_sum))
                        Else
                            Extra_txt = " "c
                            ' With TicketChn set, the name is padded by character count. Otherwise
                            ' the padding is worked out from the byte count.
                            If My.Settings.TicketChn Then
                                product_name = product_name.PadRight(Int_sum, " "c)
                            Else

                                Try
                                    ' Extra_txt starts as one space, so at least one space always
                                    ' follows the name. Example: Int_sum 22 and a 4-byte name give
                                    ' 18 spaces, for 22 columns in all.
                                    Extra_txt = Extra_txt.PadRight(Int_sum - ex_lenght, " "c)
                                Catch ex As Exception
                                    Try
                                        Extra_txt = Extra_txt.PadRight(Int_sum - ex_lenght, " "c)
                                    Catch

                                    End Try

                                End Try

                                product_name = product_name + Extra_txt
                            End If
                        End If

                        If discount <> 0 Then
                            ' The last four columns become the discount, so 15 gives "-15%". A
                            ' name cut to fewer than Int_sum characters loses its last four.
                            product_name = product_name.Remove(Math.Min(Int_sum, product_name.Length) - 4, 4) & "-" & discount & "%"
                        End If

                        ' The subtotal is right-aligned in six columns.
                        unit_Price = price.PadLeft(6, " ")
                        quantity &= "x"

                        ' The quantity gets an "x" and is padded to five columns, so 2 becomes
                        ' "2x" followed by three spaces.
                        quantity = quantity.PadRight(5, " ")


                        final_Price = final_Price.PadRight(5, " ")
                        Console.WriteLine(product_name & "   " & unit_Price)

                        ' The full line is quantity, code, name, a three-space gap and the price.
                        ' Its width is Int_sum plus 19, that is the line width minus 1 plus
                        ' ChnTicketCusSpace: 41 characters for a 42-character printer.
                        Ticket &= quantity & final_Price & product_name & "   " & unit_Price & FullLine
                    Catch ex As Exception
                        ' Any error in a row lands here. That row prints as name and unit price
                        ' only, and the loop goes on with the next row.
                        product_name_delivery = Order_DetailsDataGridView.Rows(i).Cells("ProductName_Orders").Value.ToString
                        quantity = Order_DetailsDataGridView.Rows(i).Cells("Quantity_Orders").Value.ToString
                        final_Price = Convert.ToDouble(Order_DetailsDataGridView.Rows(i).Cells("UnitPrice_Orders").Value.ToString)

                        Ticket &= product_name_delivery & "   " & final_Price & FullLine
                        Continue For

                    End Try

                Next

' Both the grid loop and the TicketNew branch continue from here to the closing divider.
ENDPrint:


            Catch ex As Exception
                MsgBox("Ticket Details")
            End Try

            Ticket &= divider & FullLine

            'Print Total ticket
            Try
                ' With CheckBoxAttach checked, the subtotal is split back into base and tax,
                ' taking it to include the tax. Unchecked, only the label's text is printed as the
                ' total.
                If CheckBoxAttach.Checked = True Then
                    If My.Settings.IGIC Then
                        ' IGIC at 5%: a subtotal of 21.00 prints a base of 20.00, IGIC of 1.00 and
                        ' a total of 21.00.
                        Dim Base_1 As String = "                " & "Base" & "     " & FormatNumber2(CDbl(SubtotalLabel1.Text) / 1.05)
                        ' PadLeft adds spaces only when the text is shorter than half the line
                        ' width, and these strings already start with 16 or more spaces.
                        Base_1 = Base_1.PadLeft(CInt(lenght / 2), " ")
                        Ticket &= NewLine & Base_1 & FullLine
                        Dim IGIC_1 As String = "                " & "IGIC(5%)" & "  " & FormatNumber2(CDbl(SubtotalLabel1.Text) * 0.05 / 1.05)
                        IGIC_1 = IGIC_1.PadLeft(CInt(lenght / 2), " ")
                        Ticket &= IGIC_1 & FullLine
                        Dim Total_1 As String = "                " & "Total" & "     " & FormatNumber2(CDbl(SubtotalLabel1.Text))
                        Total_1 = Total_1.PadLeft(CInt(lenght / 2), " ")
                        Ticket &= Total_1 & FullLine
                    Else
                        ' IVA at 10%: a subtotal of 11.00 prints a base of 10.00 and IVA of 1.00.
                        Dim Base_1 As String = "                      " & "Base" & "     " & FormatNumber2(CDbl(SubtotalLabel1.Text) / 1.1)
                        Base_1 = Base_1.PadLeft(CInt(lenght / 2), " ")
                        Ticket &= NewLine & Base_1 & FullLine
                        Dim IGIC_1 As String = "                " & "IVA(10%)" & "   " & FormatNumber2(CDbl(SubtotalLabel1.Text) * 0.1 / 1.1)
                        IGIC_1 = IGIC_1.PadLeft(CInt(lenght / 2), " ")
                        Ticket &= IGIC_1 & FullLine
                        Dim Total_1 As String = "                " & "Total" & "     " & FormatNumber2(CDbl(SubtotalLabel1.Text))
                        Total_1 = Total_1.PadLeft(CInt(lenght / 2), " ")
                        Ticket &= Total_1 & FullLine
                    End If
                Else
                    Dim Base_1 As String = "                " & "Total" & "     " & SubtotalLabel1.Text
                    Base_1 = Base_1.PadLeft(CInt(lenght / 2), " ")
                    Ticket &= NewLine & Base_1 & FullLine
                End If
                If CDbl(Discunt_totalLabel.Text) <> 0 Then
                    If My.Settings.ImpDtoDescri Then
                        ' The percentage is taken from the amounts, with the subtotal counted
                        ' after discount. A discount of 2 with a subtotal of 18 gives 2 / 20 × 100
                        ' = 10, printed as "10 %". CInt rounds halves to even.
                        Dim Base_1 As String = "                " & "Descuento" & "  " & CInt(CDbl(Discunt_totalLabel.Text) / (CDbl(SubtotalLabel1.Text) + CDbl(Discunt_totalLabel.Text)) * 100) & " %"
                        Base_1 = Base_1.PadLeft(CInt(lenght / 2), " ")
                        Ticket &= NewLine & Base_1 & FullLine

                    Else
                        ' Only the first row with a non-zero discount is printed, as the discount
                        ' for the whole ticket.
                        For i As Integer = 0 To Order_DetailsDataGridView.RowCount - 1
                            If Order_DetailsDataGridView.Rows(i).IsNewRow Then Exit For
                            Dim discount_1 As Double
                            discount_1 = CDbl(Order_DetailsDataGridView.Rows(i).Cells("Discount_Orders").Value)
                            If discount_1 <> 0 Then
                                Dim Base_1 As String = "                " & "Descuento" & "  " & CInt(discount_1) & " %"
                                Base_1 = Base_1.PadLeft(CInt(lenght / 2), " ")
                                Ticket &= NewLine & Base_1 & FullLine
                                Exit For
                            End If
                        Next
                        Try
                        Catch ex As Exception

                        End Try

                    End If

                End If

            Catch ex As Exception
                MsgBox("Ticket Total")
            End Try


            Try
                ' Tax details need no attached breakdown, a non-zero invoice number and the
                ' PrintTaxDetails setting. A non-numeric invoice box throws in CDbl, and the catch
                ' leaves the block out.
                If Not CheckBoxAttach.Checked And CDbl(FacturaIDTextBox.Text) <> 0 And My.Settings.PrintTaxDetails Then
                    ' The gap between label and amount is made of spaces up to the target width.
                    Dim extraTotal_txt As String = "".PadRight(lenght - Len("Total_ticket_txt") - Len(SubtotalLabel1.Text) - 10, " "c)


                    Ticket &= FullLine & NewLine & Total_txt & extraTotal_txt & SubtotalLabel1.Text & "                  Euros" & FullLine
                    Dim extraTax_txt As String = "".PadRight(lenght - Len("Tax_txt") - Len(TotalTax) - 10, " "c)
                    Ticket &= FullLine & IVA_txt & extraTax_txt & TotalTax & "                  Euros" & FullLine

                    Dim extraBase_txt As String = "".PadRight(lenght - Len("Base_txt") - Len(Base) - 10, " "c)
                    Ticket &= FullLine & Base_Txt & extraBase_txt & Base & "                  Euros" & FullLine

                End If
            Catch ex As Exception
                ' The tax details are left off when they cannot be built.
            End Try

            ' Without an invoice number a 13-space blank holds the invoice position. If the box is
            ' not numeric, the catch leaves the text empty.
            Dim Factura_txt As String = ""

            Try
                If CDbl(FacturaIDTextBox.Text) <> 0 Then
                    Factura_txt = "Num.Factura " & FacturaIDTextBox.Text
                Else
                    Factura_txt = "             "
                End If
            Catch ex As Exception

            End Try
            ' The "included" note is pushed to the right edge. With 42 columns, "   Iva Incluido."
            ' is 16 characters, so the invoice text is padded to 26 and the line ends at 42.
            If CheckBoxAttach.Checked = False Then
                If My.Settings.IGIC = True Then
                    Factura_txt = Factura_txt.PadRight(lenght - Len("   IGIC Incluido."), " ")
                    Factura_txt &= "   IGIC Incluido."
                Else
                    Factura_txt = Factura_txt.PadRight(lenght - Len("   Iva Incluido."), " ")
                    Factura_txt &= "   Iva Incluido."
                End If

            Else

                Factura_txt = Factura_txt.PadRight(lenght - Len(Factura_txt), " ")
            End If
            ' Each FullLine is an end-of-line pair, while NewLine is an empty string and adds
            ' nothing.
            Ticket &= NewLine & FullLine & NewLine & Factura_txt & FullLine


            Ticket &= NewLine & foot_txt & FullLine

            Ticket &= FullLine & FullLine

            Try


                ' Points are printed only when enabled, not limited by Punto_Only1, and the total
                ' exceeds Punto_1. The value is total / Punto_1 / 100, rounded to even and
                ' multiplied by 100. A total of 250 with Punto_1 of 1 gives 2.5, then 2, then 200.
                If My.Settings.Punto_Enable = True And My.Settings.Punto_Only1 = False And total_price > CSng(My.Settings.Punto_1) Then


                    ' Telephone orders get the VIP label when VIP points are enabled. All other
                    ' orders print the plain label.
                    If My.Settings.Punto_Only_VIP_Enable = True And Orders_type = "tel" Then
                        Ticket &= divider & FullLine
                        Ticket &= FullLine & "    " & "PuntoVIP:" & Math.Round(total_price / CSng(My.Settings.Punto_1) / 100) * 100 & FullLine
                    Else
                        Ticket &= divider & FullLine
                        Ticket &= FullLine & "    " & "Punto:" & Math.Round(total_price / CSng(My.Settings.Punto_1) / 100) * 100 & FullLine
                    End If

                End If
            Catch ex As Exception

            End Try
            ' Debug.Print only writes output in builds that define DEBUG.
            Debug.Print(Ticket)




            ' The delivery slip is rebuilt here from scratch. It has a divider, the date, the
            ' address, the customer, the total and the order number, so the head's copy of the
            ' address is not reused.
            If PanelTakeAway.Visible = True And My.Settings.PrintTakeAwayFeekback Then
                Take_Away_txt_2 = divider & FullLine & DateTime_txt & FullLine
                Take_Away_txt_2 &= "SERVICIO A DOMICILIO" & FullLine
                Take_Away_txt_2 &= "C./" & TextBoxAdress.Text & "," & TextBoxAddressNumber.Text & FullLine
                Take_Away_txt_2 &= "CLIENTE: " & CustomerIDTextBox.Text & FullLine
                Take_Away_txt_2 &= "Total:" & FormatNumber2(CDbl(SubtotalLabel1.Text)) & FullLine
                Take_Away_txt_2 &= NumTicket_txt & "   " & OrderIDTextBox.Text & FullLine
            End If

            ' FormTicketHead.PrintTicketPIC is called before the text goes out, whatever the
            ' preview setting.
            FormTicketHead.PrintTicketPIC()

            ' In preview mode the ticket and slip are shown together, and FormDEBUG stays open
            ' without any button click.
            If My.Settings.PRINT_PREVIEW = True Then
                FormDEBUG.Show()
                FormDEBUG.RichTextBox1.Text = Ticket & FullLine & Take_Away_txt_2
                FormDEBUG.WindowState = FormWindowState.Normal
            Else
                FormDEBUG.Show()
                ' With Cut set, the ticket and slip go into the text box together and ButtonPrn is
                ' clicked once.
                If My.Settings.Cut Then

                    FormDEBUG.RichTextBox1.Text = Ticket & FullLine & Take_Away_txt_2
                    FormDEBUG.ButtonPrn.PerformClick()

                Else

                    ' Without Cut, ButtonPrn is clicked once for the ticket, then again for the
                    ' slip if one was built. The text box is overwritten between the two clicks.
                    FormDEBUG.RichTextBox1.Text = Ticket
                    FormDEBUG.ButtonPrn.PerformClick()
                    If Not Take_Away_txt_2.Length = 0 Then
                        FormDEBUG.RichTextBox1.Text = Take_Away_txt_2
                        FormDEBUG.ButtonPrn.PerformClick()
                    End If


                End If

                ' FormDEBUG is closed only on the non-preview path, after the clicks have run.
                FormDEBUG.Close()

            End If


        Catch ex As Exception
            ' Any error not caught by an inner Try block shows its message and closes the order
            ' form passed in by the caller.
            MsgBox("Ticket ERR" & ex.Message)
            OrderForm.Close()
        End Try
    End Sub

End Class
