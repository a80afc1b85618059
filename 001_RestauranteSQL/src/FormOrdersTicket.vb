''' <summary>
''' Builds the text body of a fixed-width receipt for one order and stores it in
''' ModuleMain.TicketNew. Each public print method first refills the Order_DetailsTicket table
''' through the table adapter for the given order id. It then walks the rows of
''' Order_DetailsTicketDataGridView1 and appends one CR LF-terminated line per row to a local
''' string. Line width comes from My.Settings.PrnOneLineWords, and the methods differ in how they
''' cut or pad the product name to fill it: PrintTicketReport counts characters, while the other two
''' count bytes in the system default encoding so that double-byte names line up. A row that fails
''' to format falls back to a raw name-and-price line, and a failure of the whole body shows a
''' message box and leaves TicketNew as it was.
''' </summary>
Public Class FormOrdersTicket

    ''' <summary>
    ''' Loads the order whose id is typed in the tool strip box. Text that CType cannot turn into an
    ''' Integer throws before Fill runs, so its message is shown and the table keeps its rows.
    ''' </summary>
    Private Sub FillToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillToolStripButton.Click
        Try
            Me.Order_DetailsTicketTableAdapter.Fill(Me.Res_dataDataSet.Order_DetailsTicket, CType(OrderIDToolStripTextBox.Text, Integer))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub


    Private Sub FormOrdersTicket_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Character-counted layout with a column header, a dash separator and one row per order line:
    ''' description, quantity, unit price and subtotal.
    ''' </summary>
    Public Sub PrintTicketReport(ByVal OrderID As String)

        Try
            ' The grid rows read below are used after this fill, so it must run first. A
            ' non-numeric OrderID throws here and lands in the outermost catch.
            Me.Order_DetailsTicketTableAdapter.Fill(Me.Res_dataDataSet.Order_DetailsTicket, CType(OrderID, Integer))

            Dim prnsize As Integer
            ' Characters per printed line. The dash separator and every width below derive from
            ' it.
            prnsize = My.Settings.PrnOneLineWords

            Dim resultados As String = ""
            ' CR LF ends every ticket line. This local shadows the VB constant of the same name
            ' inside the method.
            Dim vbnewline As String = Chr(13) & Chr(10)
            Dim esc As String = Chr(27)
            Dim separator As String = ""
            separator = separator.PadRight(prnsize, "-")
            Dim underline As String = ""
            Dim i As Integer
            'Cleaning internal variables used to put together the Ticket

            'writing in lines with max lenght-size lenght-size is the max amount of letters that can be caintained in one line 
            'depending of the printer

            Try

                ' Description width is the line width less 20 columns for the other fields and
                ' gaps in a row. With 40 characters per line it is 20, and the header also makes
                ' 40: a name column of prnsize - 17 = 23 plus the 17-character column titles.
                Dim sub4 As Integer = prnsize - 5 - 5 - 3 - 6 - 1
                Dim tmpstr As String = "Describcion"
                tmpstr = tmpstr.PadRight(prnsize - 17, " ")

                resultados = resultados & tmpstr & "Can. Precio  Suma" & vbnewline
                resultados = resultados & separator & vbnewline


                'Ticket Body
                For i = 0 To Order_DetailsTicketDataGridView1.RowCount - 1
                    Try
                        Dim desc As String
                        Dim lineDiscount As Double
                        ' Assigning the cell to a Double fails on a null (DBNull) discount, which
                        ' sends the row to the fallback in the catch below. The same holds for the
                        ' unit price read into Unitdeta.
                        lineDiscount = Order_DetailsTicketDataGridView1.Rows(i).Cells("Discount").Value
                        desc = Order_DetailsTicketDataGridView1.Rows(i).Cells("ProductName").Value.ToString

                        Dim cant As String = Order_DetailsTicketDataGridView1.Rows(i).Cells("QuantityTotal").Value.ToString
                        Dim Price As String = ModuleMain.FormatNumber2(Order_DetailsTicketDataGridView1.Rows(i).Cells("UnitPrice").Value.ToString)
                        Dim userID As String = Order_DetailsTicketDataGridView1.Rows(i).Cells("UserCode").Value.ToString
                        Dim Unitdeta As Double = Order_DetailsTicketDataGridView1.Rows(i).Cells("UnitPrice").Value
                        Dim lineSubtotal As String = ModuleMain.FormatNumber2(Order_DetailsTicketDataGridView1.Rows(i).Cells("Subtotal").Value.ToString)

                        ' Cut or pad so the name is exactly sub4 characters, which keeps the
                        ' columns after it aligned.
                        If Len(desc) > sub4 Then
                            'prints as many letters as "sub4" can take
                            desc = desc.Remove(sub4, Len(desc) - sub4)

                        Else
                            'pad the description to the max lenght
                            desc = desc.PadRight(sub4, " ")
                        End If

                        ' A discount overwrites the last four characters of the fitted name with a
                        ' tag. With sub4 = 20 and 10 percent, the row shows 16 name characters
                        ' followed by -10%. A negative value is shown as + with its absolute
                        ' value.
                        If lineDiscount > 0 Then
                            desc = desc.Remove(sub4 - 4, 4) & "-" & lineDiscount & "%"
                        ElseIf lineDiscount < 0 Then
                            desc = desc.Remove(sub4 - 4, 4) & "+" & -lineDiscount & "%"
                        End If
                        ' PadLeft only widens. A price, subtotal or quantity longer than 5, 7 or 3
                        ' characters pushes the later columns right instead of being cut.
                        Price = Price.PadLeft(5, " ")
                        lineSubtotal = lineSubtotal.PadLeft(7, " ")
                        cant = cant.PadLeft(3, " ")
                        userID = userID.PadRight(5, " ")

                        Console.WriteLine(desc & "   " & Price)

                        ' Row width is sub4 + 3 + 3 + 2 + 5 + 7 = sub4 + 20, which equals prnsize
                        ' when each field fits its pad width.
                        resultados = resultados & desc & "   " & cant & "  " & Price & lineSubtotal & vbnewline

                    Catch ex As Exception

                        ' Any error in a row writes the raw name and price, and the loop goes
                        ' on with the next row. An error here goes to the outer
                        ' catch, and TicketNew is not assigned.
                        Dim desc As String = Order_DetailsTicketDataGridView1.Rows(i).Cells("ProductName").Value.ToString
                        Dim cant As String = Order_DetailsTicketDataGridView1.Rows(i).Cells("QuantityTotal").Value.ToString
                        Dim price As String = Order_DetailsTicketDataGridView1.Rows(i).Cells("UnitPrice").Value.ToString

                        resultados = resultados & desc & "   " & price & vbnewline
                        Continue For
                    End Try


                Next

                'Ticket footer

                ModuleMain.TicketNew = resultados

            Catch ex As Exception
                ' Reached when a fallback line itself fails. TicketNew keeps its previous value
                ' because the assignment above is skipped.
                MsgBox("Ticket New Details")
            End Try

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Builds rows with no header: a quantity column made of quantity x price (or x user code), a
    ''' name fitted by byte count, and the subtotal. Settings choose the order of the columns and a
    ''' two-line split.
    ''' </summary>
    Public Sub PrintTicket(ByVal OrderID As String)
        Try
            ' PN2 selects which adapter query fills the table the loop below reads. Both queries
            ' take the order id.
            If PN2 = True Then
                Me.Order_DetailsTicketTableAdapter.FillBy2(Me.Res_dataDataSet.Order_DetailsTicket, CType(OrderID, Integer))
            Else
                Me.Order_DetailsTicketTableAdapter.Fill(Me.Res_dataDataSet.Order_DetailsTicket, CType(OrderID, Integer))

            End If


            Dim prnsize As Integer
            prnsize = My.Settings.PrnOneLineWords

            Dim resultados As String = ""
            Dim vbnewline As String = Chr(13) & Chr(10)
            Dim esc As String = Chr(27)
            Dim separator As String = ""
            separator = separator.PadRight(prnsize, "-")
            Dim underline As String = ""

            Dim i As Integer
            'Cleaning internal variables used to put together the Ticket

            'writing in lines with max lenght-size lenght-size is the max amount of letters that can be caintained in one line 
            'depending of the printer

            Try
                Dim sub4 As Integer
                ' Starting width for the name. It is recomputed for each row from the actual
                ' quantity text, and it never drops below 10.
                sub4 = prnsize - 5 - My.Settings.ticket_qty_length - 7 + CInt(My.Settings.ChnTicketCusSpace) - 1
                If sub4 < 10 Then sub4 = 10


                'Ticket Body
                For i = 0 To Order_DetailsTicketDataGridView1.RowCount - 1
                    Try
                        Dim desc As String
                        Dim lineDiscount As Double
                        lineDiscount = Order_DetailsTicketDataGridView1.Rows(i).Cells("Discount").Value
                        desc = Order_DetailsTicketDataGridView1.Rows(i).Cells("ProductName").Value.ToString

                        Dim cant As String = Order_DetailsTicketDataGridView1.Rows(i).Cells("QuantityTotal").Value.ToString
                        Dim Price As String = ModuleMain.FormatNumber2(Order_DetailsTicketDataGridView1.Rows(i).Cells("UnitPrice").Value.ToString)
                        Dim userID As String = Order_DetailsTicketDataGridView1.Rows(i).Cells("UserCode").Value.ToString
                        Dim Unitdeta As Double = Order_DetailsTicketDataGridView1.Rows(i).Cells("UnitPrice").Value
                        Dim lineSubtotal As String = ModuleMain.FormatNumber2(Order_DetailsTicketDataGridView1.Rows(i).Cells("Subtotal").Value.ToString)

                        Price = Price.PadLeft(5, " ")

                        Try
                            If My.Settings.OrdersUseNumeric = True Then
                                ' Quantities with two zero decimals lose them: 2.00 becomes 2 plus
                                ' a space when OrdersUseNumeric is set, or just 2 otherwise. Other
                                ' decimals, such as 1.50, stay.
                                cant = cant.Replace(".00", " ")
                            Else
                                cant = cant.Replace(".00", "")
                            End If


                        Catch ex As Exception

                        End Try

                        ' With Sty2 the quantity column ends in the user code padded to two
                        ' characters. Otherwise it ends in the padded unit price, e.g. 2x 3.00.
                        If My.Settings.Sty2 = True Then
                            userID = userID.PadLeft(2, " ")
                            cant = cant & "x" & userID
                        Else
                            cant = cant & "x" & Price

                        End If


                        ' Pads to the configured quantity width but never cuts, so a longer
                        ' quantity text widens the row.
                        cant = cant.PadRight(My.Settings.ticket_qty_length, " ")

                        lineSubtotal = lineSubtotal.PadLeft(7, " ")

                        sub4 = prnsize - My.Settings.ticket_qty_length - 1 - 5 - 7 + CInt(My.Settings.ChnTicketCusSpace)
                        ' Name width fills what is left of the line after the real quantity text,
                        ' the 7-wide subtotal and two spaces, plus the custom adjustment. For
                        ' example, prnsize 42 with 12 quantity characters and an adjustment of 0
                        ' gives 21.
                        sub4 = prnsize - cant.Length - lineSubtotal.Length - 2 + CInt(My.Settings.ChnTicketCusSpace)
                        If sub4 < 10 Then sub4 = 10

                        ' Width is measured in bytes of the system default encoding, so in a
                        ' double-byte code page a character taking two bytes counts as two
                        ' columns.
                        Dim lenbytes As Integer = System.Text.Encoding.Default.GetByteCount(desc)
                        ' A name that is too long keeps only its first sub4 bytes, decoded back to
                        ' text. A double-byte character cut in half can decode to ?, which is
                        ' blanked further down.
                        If lenbytes > sub4 Then
                            'prints as many letters as "sub4" can take
                            desc = System.Text.Encoding.Default.GetChars(System.Text.Encoding.Default.GetBytes(desc), 0, sub4)
                        ElseIf lenbytes < sub4 Then
                            'pad the description to the max lenght

                            Dim space As String = " "
                            ' Starting from one space, PadRight to sub4 - lenbytes yields exactly
                            ' the missing count, so the name ends at sub4 bytes. For example, a
                            ' 14-byte name in a 21-byte column gets 7 spaces.
                            If My.Settings.TicketChn = True Then
                                Try
                                    space = space.PadRight(sub4 - lenbytes, " ")
                                Catch ex As Exception
                                    Try
                                        space = space.PadRight(sub4 - lenbytes, " ")
                                    Catch exx As Exception

                                    End Try
                                End Try
                                desc = desc & space
                            Else
                                Try
                                    space = space.PadRight(sub4 - lenbytes, " ")
                                Catch ex As Exception
                                    Try
                                        space = space.PadRight(sub4 - lenbytes, " ")
                                    Catch exx As Exception

                                    End Try
                                End Try
                                desc = desc & space
                            End If

                        End If
                        ' Every ? becomes a space, including question marks in the product name
                        ' itself.
                        desc = desc.ToString.Replace("?", " ")
                        Try
                            ' The tag is appended after the padded name, so it adds its own length
                            ' (4 for -10%) to the row. The Remove branch runs only when the name
                            ' still has more characters than sub4, and if Remove throws, the catch
                            ' appends the tag the same way.
                            If lineDiscount > 0 Then
                                If desc.Length > sub4 Then
                                    desc = desc.Remove(sub4 - 4, desc.Length - sub4 - 4) & "-" & lineDiscount & "%"
                                Else
                                    desc = desc & "-" & lineDiscount & "%"
                                End If

                            ElseIf lineDiscount < 0 Then
                                If desc.Length > sub4 Then
                                    desc = desc.Remove(sub4 - 4, desc.Length - sub4 - 4) & "+" & -lineDiscount & "%"
                                Else
                                    desc = desc & "+" & -lineDiscount & "%"
                                End If

                            End If
                        Catch ex As Exception
                            If lineDiscount > 0 Then
                                desc = desc & "-" & lineDiscount & "%"
                            ElseIf lineDiscount < 0 Then
                                desc = desc & "+" & -lineDiscount & "%"
                            End If
                        End Try

                        ' Console output only; it does not change the ticket text.
                        Console.WriteLine(desc & "   " & Price)
                        ' PrnTicketSplit prints the full uncut name on its own line. The next line
                        ' holds the quantity and a subtotal right-aligned in 2 x (prnsize -
                        ' subtotal length - quantity length) columns, so 42, 7 and 12 give 46.
                        If My.Settings.PrnTicketSplit = True Then
                            desc = Order_DetailsTicketDataGridView1.Rows(i).Cells("ProductName").Value.ToString
                            resultados = resultados & desc & vbnewline & cant & " " & lineSubtotal.PadLeft(prnsize * 2 - lineSubtotal.Length * 2 - cant.Length * 2, " ") & vbnewline
                        ElseIf My.Settings.TicketChn = True Then
                            ' TicketChn puts a leading space, the fitted name, then the quantity
                            ' and subtotal. The default layout starts with the quantity column
                            ' instead.
                            resultados = resultados & " " & desc & cant & " " & lineSubtotal & vbnewline
                        Else
                            resultados = resultados & cant & " " & desc & " " & lineSubtotal & vbnewline

                        End If
                    Catch ex As Exception
                        ' Fallback line made of the raw name and raw unit price, neither fitted
                        ' nor formatted, so it need not match the column layout of the other rows.
                        Dim desc As String = Order_DetailsTicketDataGridView1.Rows(i).Cells("ProductName").Value.ToString
                        Dim cant As String = Order_DetailsTicketDataGridView1.Rows(i).Cells("QuantityTotal").Value.ToString
                        Dim price As String = Order_DetailsTicketDataGridView1.Rows(i).Cells("UnitPrice").Value.ToString

                        resultados = resultados & desc & "   " & price & vbnewline
                        Continue For
                    End Try


                Next
                'Ticket footer
                ticket_1 = resultados
                ModuleMain.TicketNew = resultados

            Catch ex As Exception
                MsgBox("Ticket New Details")
            End Try

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Holds the last body built by PrintTicket or PrintTicketCHN. PrintTicketReport does not set
    ''' it.
    ''' </summary>
    Public ticket_1 As String
    ''' <summary>
    ''' Byte-width layout whose name column is 8 bytes wider than its base width. It can place the
    ''' discount tag inside the name and keeps one name width for all rows.
    ''' </summary>
    Public Sub PrintTicketCHN(ByVal OrderID As String)
        Try
            If PN2 = True Then
                Me.Order_DetailsTicketTableAdapter.FillBy2(Me.Res_dataDataSet.Order_DetailsTicket, CType(OrderID, Integer))
            Else
                Me.Order_DetailsTicketTableAdapter.Fill(Me.Res_dataDataSet.Order_DetailsTicket, CType(OrderID, Integer))

            End If

            Dim prnsize As Integer
            prnsize = My.Settings.PrnOneLineWords

            Dim resultados As String = ""
            Dim vbnewline As String = Chr(13) & Chr(10)
            Dim esc As String = Chr(27)
            Dim separator As String = ""
            separator = separator.PadRight(prnsize, "-")
            Dim underline As String = ""
            Dim i As Integer
            'Cleaning internal variables used to put together the Ticket

            'writing in lines with max lenght-size lenght-size is the max amount of letters that can be caintained in one line 
            'depending of the printer

            Try
                Dim sub4 As Integer
                ' Base width is prnsize - 20 plus the custom adjustment, and the name is then
                ' fitted to sub4 + 8 bytes. For example, 32 characters and an adjustment of 0 give
                ' a 20-byte name.
                sub4 = prnsize - 5 - 5 - 3 - 6 - 1 + My.Settings.ChnTicketCusSpace

                Dim lent As Integer


                'Ticket Body
                For i = 0 To Order_DetailsTicketDataGridView1.RowCount - 1
                    Try
                        Dim desc As String
                        Dim lineDiscount As Double
                        lineDiscount = Order_DetailsTicketDataGridView1.Rows(i).Cells("Discount").Value
                        desc = Order_DetailsTicketDataGridView1.Rows(i).Cells("ProductName").Value.ToString

                        Dim cant As String = Order_DetailsTicketDataGridView1.Rows(i).Cells("QuantityTotal").Value.ToString
                        Dim Price As String = ModuleMain.FormatNumber2(Order_DetailsTicketDataGridView1.Rows(i).Cells("UnitPrice").Value.ToString)
                        Dim userID As String = Order_DetailsTicketDataGridView1.Rows(i).Cells("UserCode").Value.ToString
                        Dim Unitdeta As Double = Order_DetailsTicketDataGridView1.Rows(i).Cells("UnitPrice").Value
                        Dim lineSubtotal As String = ModuleMain.FormatNumber2(Order_DetailsTicketDataGridView1.Rows(i).Cells("Subtotal").Value.ToString)

                        lent = System.Text.Encoding.Default.GetByteCount(desc)
                        ' Same cut-or-pad as in PrintTicket, but to sub4 + 8 bytes.
                        If lent > sub4 + 8 Then
                            'prints as many letters as "sub4" can take
                            desc = System.Text.Encoding.Default.GetChars(System.Text.Encoding.Default.GetBytes(desc), 0, sub4 + 8)
                        ElseIf lent < sub4 + 8 Then
                            'pad the description to the max lenght

                            Dim space As String = " "
                            Try
                                space = space.PadRight(sub4 - lent + 8, " ")
                            Catch ex As Exception
                                Try
                                    space = space.PadRight(sub4 - lent + 8, " ")
                                Catch exx As Exception

                                End Try
                            End Try
                            desc = desc & space
                        End If
                        ' ImpDtoDescri keeps the discount inside the name width by dropping the
                        ' last 6 bytes and appending a tag with a trailing space. A 20-byte name
                        ' with 10 percent becomes 14 bytes plus -10% and a space, 19 in all. A
                        ' failure shows a message, and the row continues without the tag.
                        If My.Settings.ImpDtoDescri = True Then
                            Try
                                lent = System.Text.Encoding.Default.GetByteCount(desc)
                                If lineDiscount > 0 Then
                                    desc = System.Text.Encoding.Default.GetChars(System.Text.Encoding.Default.GetBytes(desc), 0, lent - 6)
                                    desc = desc & "-" & lineDiscount & "% "
                                ElseIf lineDiscount < 0 Then
                                    desc = System.Text.Encoding.Default.GetChars(System.Text.Encoding.Default.GetBytes(desc), 0, lent - 6)
                                    desc = desc & "+" & -lineDiscount & "% "
                                End If
                            Catch ex As Exception
                                MsgBox("dto" & ex.Message)
                            End Try

                        End If
                        desc = desc.ToString.Replace("?", " ")


                        Price = Price.PadLeft(5, " ")

                        lineSubtotal = lineSubtotal.PadLeft(7, " ")


                        Try
                            If My.Settings.OrdersUseNumeric = True Then
                                cant = cant.Replace(".00", " ")
                            Else
                                cant = cant.Replace(".00", "")
                            End If
                        Catch ex As Exception

                        End Try
                        ' Quantity and price are joined without padding to a configured width, so
                        ' the columns after them shift with their length.
                        cant = cant & "x" & Price


                        Console.WriteLine(desc & "   " & Price)
                        If My.Settings.PrnTicketSplit = True Then
                            desc = Order_DetailsTicketDataGridView1.Rows(i).Cells("ProductName").Value.ToString
                            ' Same split layout as in PrintTicket, with a leading space before the
                            ' full name.
                            resultados = resultados & " " & desc & vbnewline & cant & " " & lineSubtotal.PadLeft(prnsize * 2 - lineSubtotal.Length * 2 - cant.Length * 2, " ") & vbnewline

                        ElseIf My.Settings.TicketChn = True Then
                            ' Quantity and subtotal follow the name with no separating space. When
                            ' the name was padded, its trailing spaces supply the gap.
                            resultados = resultados & " " & desc & cant & lineSubtotal & vbnewline
                        Else
                            resultados = resultados & cant & " " & desc & "  " & lineSubtotal & vbnewline
                        End If
                    Catch ex As Exception
                        ' Same raw fallback as in PrintTicket: only the name and the unformatted
                        ' unit price.
                        Dim desc As String = Order_DetailsTicketDataGridView1.Rows(i).Cells("ProductName").Value.ToString
                        Dim cant As String = Order_DetailsTicketDataGridView1.Rows(i).Cells("QuantityTotal").Value.ToString
                        Dim price As String = Order_DetailsTicketDataGridView1.Rows(i).Cells("UnitPrice").Value.ToString

                        resultados = resultados & desc & "   " & price & vbnewline
                        Continue For
                    End Try


                Next


                ticket_1 = resultados
                'Ticket footer
                ModuleMain.TicketNew = resultados
            Catch ex As Exception
                ' Reached when a fallback line fails. Neither ticket_1 nor TicketNew is updated in
                ' that case.
                MsgBox("Ticket New Details")
            End Try

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try
    End Sub

End Class
