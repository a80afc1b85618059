' Prepares the touch-ordering form for one order each time it is called. It either loads an
' existing order (Load_Order_id not 0) or creates a new one, and both paths claim the order for
' this computer through the Orders ShipCity column. It then applies a table-wide discount to the
' lines, computes a daily invoiced percentage and loads the category and product pickers. The
' order row's edit must be ended before its lines and the customer lookup use the bound boxes.
' Load_Order_id is consumed and cleared, and Loadok and TouchOrdering are only set once loading is
' done.
Imports System.Drawing.Printing
Imports System.Math

Partial Public Class FormTouchOrders
    Inherits System.Windows.Forms.Form



#Region "TouchOrdering"

    Private Sub init_Categories()
        ' The per-order fields are reset only when the form is kept in memory between orders, so
        ' totals, payments and print buffers of the previous order do not carry into this one.
        Dim AutoComeBack As Boolean = My.Settings.TouchOrderingStayMem
        If AutoComeBack Then

            wantDelOrder = False
            VoucherCtrl = False
            RecordHistory = False
            CloseForm = False
            payok = False
            Cook_ticket1 = ""

            cancel_row = False ' no borra filas
            row_Error = False
            printed = False ' no ha impreso la factura

            prn_stringHEAD = ""
            prn_string = ""
            prn_stringFOOT = ""
            prn_stringB = ""
            Loadok = False

            paid = False
            paing = False
            NewLine = False
            MakeVouchers = 0
            Cash = 0
            SubTotal = 0
            PayMode = 0
            VISA = 0
            PayOthers = 0
            Vouchers = 0
            VouchersID = 0

            OrderID = 0
            Org_Mesa = 0
            paysure = False
            Base = 0
            TotalTax = 0

            Error_Save = False
            imp_cook = True
            IsEdit = False
            NoSave = False
            nowCategories = 0
            Chg_Price = False
            locaction = 0
            Str_percent_now = ""
            TouchOrderingS1 = False
        End If
        ' A non-zero Load_Order_id opens an existing order for editing: the change is logged,
        ' IsEdit is set and the order and its lines are filled from the database.
        If Load_Order_id <> 0 Then
            Set_log_sale(Load_Order_id, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & "  Touch销售单调单 [" & Status & "]", 0)

            IsEdit = True
            Me.OrdersTableAdapter.FillBy(Me.Res_dataDataSet.Orders, Load_Order_id)
            Me.Order_DetailsTableAdapter.FillByOrderID(Me.Res_dataDataSet.Order_Details, Load_Order_id)
            Try
                If My.Settings.OrderReadOnly = True Then
                    ' The grid has no new-record row: every row is a line.
                    For i As Integer = 0 To Order_DetailsDataGridView.RowCount - 1
                        Dim menu_id As String = Order_DetailsDataGridView.Rows(i).Cells("UserCode_Orders").Value.ToString
                        Debug.Print("menu_id:" & menu_id)
                        Dim IsMenu As Boolean = False
                        ' A user code starting with "0" marks a menu line, and the leading zero is
                        ' stripped: "012" becomes "12". An empty code is not a menu line.
                        If menu_id.Length > 0 AndAlso menu_id.Substring(0, 1) = "0" Then
                            menu_id = menu_id.Substring(1, menu_id.Length - 1)
                            IsMenu = True
                        End If
                        With Order_DetailsDataGridView.Rows(i)
                            ' The outer check already requires OrderReadOnly, so the branch taken
                            ' depends only on IsMenu: menu lines keep price, discount and name
                            ' editable, other lines lock them.
                            If My.Settings.OrderReadOnly And IsMenu Then
                                .Cells("UnitPrice_Orders").ReadOnly = False
                                .Cells("Discount_Orders").ReadOnly = False
                                .Cells("ProductName_Orders").ReadOnly = False
                            ElseIf IsMenu = False Then
                                .Cells("UnitPrice_Orders").ReadOnly = True
                                .Cells("Discount_Orders").ReadOnly = True
                                .Cells("ProductName_Orders").ReadOnly = True
                            End If

                        End With
                    Next
                End If
            Catch ex As Exception

            End Try

            Try
                If My.Settings.PrintedNoChgOrdersDetails = True Then
                    ' LabelPrintRow holds the index of the last printed row, converted implicitly,
                    ' so "2" locks rows 0 to 2. A non-numeric label or an index past the grid
                    ' throws, and the Catch ends the locking there.
                    For i As Integer = 0 To LabelPrintRow.Text
                        Order_DetailsDataGridView.Rows(i).ReadOnly = True
                    Next
                End If
            Catch ex As Exception

            End Try


            ' ShipCity, shown in LabelShipCity, names the computer that has the order open. If it
            ' is another computer, the message names it, NoSave keeps the order from being saved
            ' and the form closes without loading further. An empty value or this computer's own
            ' name lets loading go on.
            If My.Settings.OrderMultiAntiLock Then
                If LabelShipCity.Text.Length <> 0 And LabelShipCity.Text <> My.Computer.Name Then
                    If My.Settings.Language = "es-ES" Then
                        MsgBox("Escribiendo en " & LabelShipCity.Text & ".por favor, inténtelo más tarde", MsgBoxStyle.Information)
                    Else
                        MsgBox("正在" & LabelShipCity.Text & "上开单.请稍后再试", MsgBoxStyle.Information)
                    End If

                    NoSave = True

                    Me.Close()
                    Return
                End If
            End If
            Try


                ' The claim is made in the label and in the database whether or not the anti-lock
                ' setting is on.
                LabelShipCity.Text = My.Computer.Name

                Using cnSQL As New SqlClient.SqlConnection(My.Settings.ConnectionString)
                cnSQL.Open()

                Dim cmSQL As New SqlClient.SqlCommand
                Dim TruncateMaj As String = ""
                Dim ConditionMaj As String = ""

                cmSQL.Connection = cnSQL
                cmSQL.CommandTimeout = 600000

                cmSQL.CommandText = " UPDATE " & "[Orders] SET   [ShipCity] = @ShipCity  WHERE (" & "[OrderID] = @OrderID)"
                cmSQL.Parameters.AddWithValue("@ShipCity", My.Computer.Name)
                cmSQL.Parameters.AddWithValue("@OrderID", Load_Order_id)

                cmSQL.ExecuteNonQuery()
                cnSQL.Close()
                End Using
                ' The order is read again with the claim, so that the adapter's UPDATE, which
                ' compares the values read, finds its row.
                Me.OrdersTableAdapter.FillBy(Me.Res_dataDataSet.Orders, Load_Order_id)


            Catch ex As Exception


            End Try
            ' Cleared so that the next call starts a new order unless a caller sets an id again.
            Load_Order_id = 0


            Try
                ' The dates are filled only when one of them is missing. Before DelayHour the
                ' order belongs to the previous business day: with DelayHour 4, opening at 02:30
                ' gives yesterday and opening at 05:00 gives today. RequiredDate keeps the time of
                ' day only when one of the print-time settings is on.
                If RequiredDateTextBox.Text = "" Or TextBoxOrderDate.Text = "" Then

                    If Now.Hour < My.Settings.DelayHour Then
                        TextBoxOrderDate.Text = Today.Date.AddDays(-1)
                        If My.Settings.printTime Or My.Settings.printTomeTakeAway Then
                            RequiredDateTextBox.Text = Now.AddDays(-1)
                        Else
                            RequiredDateTextBox.Text = Today.Date.AddDays(-1).Date
                        End If


                    Else
                        TextBoxOrderDate.Text = Now.Date
                        If My.Settings.printTime Or My.Settings.printTomeTakeAway Then
                            RequiredDateTextBox.Text = Now
                        Else
                            RequiredDateTextBox.Text = Now.Date
                        End If

                    End If

                End If
            Catch ex As Exception
                ' If a date cannot be assigned, both boxes fall back to today's date without the
                ' DelayHour rule.
                RequiredDateTextBox.Text = Now.Date
                TextBoxOrderDate.Text = Now.Date
            End Try


            If TextBoxEmploye.Text.Length = 0 Then
                TextBoxEmploye.Text = EmployeName
            End If

        Else


            ' New order: a blank bound row is added and proposed the highest existing OrderID plus
            ' one. If the box ends up empty, 1 is used.
            Me.BindingNavigatorAddNewItem.PerformClick()
            OrderIDTextBox.Text = SQL_quiry1("SELECT max(OrderID)+1 FROM Orders", True)
            If OrderIDTextBox.TextLength = 0 Then OrderIDTextBox.Text = "1"

            Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & "  销售单新建 [" & Status & "]", 0)


            CustomerIDTextBox.Text = customer_id
            StatusComboBox.SelectedIndex = 0

            TextBoxEmploye.Text = EmployeName

            TextBoxOrderDate.Text = Now.Date
            If Now.Hour < My.Settings.DelayHour Then
                TextBoxOrderDate.Text = Today.Date.AddDays(-1)
                If My.Settings.printTime Or My.Settings.printTomeTakeAway Then
                    RequiredDateTextBox.Text = Now.AddDays(-1)
                Else
                    RequiredDateTextBox.Text = Today.Date.AddDays(-1).Date
                End If

            Else
                TextBoxOrderDate.Text = Now.Date
                If My.Settings.printTime Or My.Settings.printTomeTakeAway Then
                    RequiredDateTextBox.Text = Now
                Else
                    RequiredDateTextBox.Text = Now.Date
                End If

            End If


            QuantityTotalLabel1.Text = 0
            ' A new order's total starts at 0 ("0.00" below), as the code that reads it expects.
            SubtotalLabel1.Text = 0

            CheckBoxAttach.Checked = My.Settings.Attach
            ' A visible take-away panel with TakeAwayNOAttach overrides the default attach
            ' setting.
            If PanelTakeAway.Visible And My.Settings.TakeAwayNOAttach Then CheckBoxAttach.Checked = False


' Re-entered by the GoTo below after a duplicate number, so insertion repeats with fresh numbers
' until one succeeds.
Lock:
            Try
                If My.Settings.OrderMultiAntiLock Then
                    LabelShipCity.Text = My.Computer.Name


                    Using cnSQL As New SqlClient.SqlConnection(My.Settings.ConnectionString)
                    cnSQL.Open()

                    Dim cmSQL As New SqlClient.SqlCommand
                    Dim TruncateMaj As String = ""
                    Dim ConditionMaj As String = ""

                    cmSQL.Connection = cnSQL
                    cmSQL.CommandTimeout = 600000

                    ' The minimal row reserves the number and the lock at once. A second terminal
                    ' inserting the same OrderID gets SQL Server error 2627, a unique key
                    ' violation.
                    cmSQL.CommandText = " INSERT INTO " & "[Orders] ([OrderID],[ShipCity],[TaxInclude],[CustomerID], [Status]) VALUES (@OrderID,@ShipCity,@TaxInclude,@CustomerID,N'服务中')"
                    cmSQL.Parameters.AddWithValue("@OrderID", OrderIDTextBox.Text)
                    cmSQL.Parameters.AddWithValue("@ShipCity", My.Computer.Name)
                    cmSQL.Parameters.AddWithValue("@TaxInclude", CStr(CheckBoxAttach.Checked))
                    cmSQL.Parameters.AddWithValue("@CustomerID", CustomerIDTextBox.Text)

                    cmSQL.ExecuteNonQuery()
                    cnSQL.Close()
                    End Using


                    IsEdit = True
                    ' The lock row is the order's row in the database: read back as the row's
                    ' original values, so that the save updates it instead of inserting it again.
                    EndOrderEdit(OrdersBindingSource)
                    Dim lockRow As New res_dataDataSet.OrdersDataTable
                    OrdersTableAdapter.FillBy(lockRow, CInt(OrderIDTextBox.Text))
                    ' Merge with preserveChanges True keeps what the form holds in the current row
                    ' while taking the fetched row as its original values.
                    Res_dataDataSet.Orders.Merge(lockRow, True)

                End If
            Catch ex As SqlClient.SqlException When ex.Number = 2627
                ' Another terminal took this number for its order first: the order takes the next
                ' one and locks that.
                OrderIDTextBox.Text = SQL_quiry1("SELECT max(OrderID)+1 FROM Orders", True)
                GoTo Lock
            Catch ex As Exception

            End Try
        End If
        ' The row takes what the boxes hold only once its edit ends; the lines need it ended.
        EndOrderEdit(OrdersBindingSource)

        ' The customer is looked up by phone number, using the value held in CustomerIDTextBox.
        Me.CustomersTableAdapter.FillByPhoneNumber(Me.Res_dataDataSet.Customers, CustomerIDTextBox.Text)


        ' With no full address, street and number are joined with a comma: "Calle Mayor" and "5"
        ' give "Calle Mayor,5".
        If TextBoxAdress1.Text.Length = 0 Then TextBoxAdress1.Text = TextBoxAdress.Text & "," & TextBoxAddressNumber.Text

        ' TextBox1 holds the discount as a fraction, and an empty value counts as 0. Its
        ' percentage goes to TextBoxDiscunt, so 0.1 gives 10.
        If TextBox1.Text.Length = 0 Then TextBox1.Text = 0

        If TextBox1.Text <> 0 Then
            TextBoxDiscunt.Text = TextBox1.Text * 100

            For doit As Integer = 0 To Order_DetailsDataGridView.RowCount - 1
                Try
                    Dim syn As Boolean = False
                    Try
                        ' Products for which ScalarQueryNoDto returns True are skipped. A failed
                        ' lookup leaves syn False, so the line is discounted.
                        syn = ProductsTableAdapter.ScalarQueryNoDto(CStr(Order_DetailsDataGridView.Rows(doit).Cells("UserCode_Orders").Value))
                    Catch ex As Exception

                    End Try

                    If syn = False Then
                        ' Mode 0 overwrites every line's discount, and mode 1 fills only lines
                        ' whose discount is 0. With a line at 5 and a discount of 10, mode 0 gives
                        ' 10 and mode 1 keeps 5.
                        Select Case ComboBoxDiscunt.SelectedIndex
                            Case 0



                                Order_DetailsDataGridView.Rows(doit).Cells("Discount_Orders").Value = TextBoxDiscunt.Text
                            Case 1
                                If Order_DetailsDataGridView.Rows(doit).Cells("Discount_Orders").Value.ToString = 0 Then
                                    Order_DetailsDataGridView.Rows(doit).Cells("Discount_Orders").Value = TextBoxDiscunt.Text
                                End If
                        End Select

                    End If
                Catch ex As Exception

                End Try

            Next

            ' Totals are recomputed after the line discounts changed.
            Orders_Ptotal()

            Me.Order_DetailsDataGridView.Focus()
        End If
        Try
            ' OrderIDTextBox is compared as a number: with the demo setting on, order 201 and
            ' above hide the form after the message. A non-numeric id throws and is ignored.
            If My.Settings.IamLanderix And OrderIDTextBox.Text > 200 Then
                If My.Settings.Language = "es-ES" Then
                    MsgBox("La versión de demostración se ha vencido, si está satisfecho con este sistema. Registrado en el distribuidor.")
                Else
                    MsgBox("演示版过期，如果您对本系统满意。请向经销商注册.")
                End If

                Me.Hide()
            End If
        Catch ex As Exception

        End Try

        imp_cook = True
        Orders_type = ""
        ' Setting TopMost and clearing it brings the window to the front without keeping it above
        ' other windows.
        Me.TopMost = True
        Me.TopMost = False


        Try
            ' Selects the first cell of the last line. An empty grid throws and is ignored.
            Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView.Item(0, Order_DetailsDataGridView.RowCount - 1)
        Catch ex As Exception
        End Try


        Loadok = True

        FormTouchMain.TxtBoxInput.Text = ""
        LabelShipCity.Text = My.Computer.Name


        ' The business date comes from the order date box, or today's date if the text does not
        ' convert.
        Dim dvo As Date = Now.Date
        Try
            dvo = TextBoxOrderDate.Text
        Catch ex As Exception

        End Try

        dvo = dvo.Date

        Dim Maxvalue As Single
        Dim How_Price_Order As Single
        Try
            ' Two day totals for that date feed the percentage below, and a failed query counts as
            ' 0.
            Maxvalue = Order_Subtotals_DayTableAdapter.ScalarQueryTotalyDate(dvo)
        Catch ex As Exception
            Maxvalue = 0
        End Try
        Try
            How_Price_Order = Order_Subtotals_DayTableAdapter.ScalarQueryTotalyDateF(dvo)
        Catch ex As Exception
            How_Price_Order = 0
        End Try

        Dim base_order As Single = Convert.ToSingle(My.Settings.INVOICE_PERCENT)
        Dim now_inv As Integer = 0

        ' The share is How_Price_Order over Maxvalue as a percent, rounded when stored in an
        ' Integer: 250 of 1000 gives "250/1000[25%]" and 333.3 of 1000 gives 33. A zero Maxvalue,
        ' or a How_Price_Order above it, gives 0.
        Try
            If Maxvalue = 0 Then
                now_inv = 0
            Else
                If Maxvalue >= How_Price_Order Then

                    now_inv = How_Price_Order / Maxvalue * 100
                Else

                    now_inv = 0

                End If
            End If
        Catch ex As Exception
            now_inv = 0
        End Try
        Str_percent_now = How_Price_Order & "/" & Maxvalue & "[" & CStr(now_inv) & "%]"


        If My.Settings.OrdersNewLine Then NewLine = True

        Me.PanelSerch.Visible = True
        Me.TextBoxSerch.Text = ""

        Try
            ' Totals are reformatted only when present, and a non-numeric text leaves them as they
            ' were.
            If SubtotalLabel1.Text.Length <> 0 Then SubtotalLabel1.Text = FormatNumber2(SubtotalLabel1.Text)
            If Discunt_totalLabel.Text.Length <> 0 Then Discunt_totalLabel.Text = FormatNumber2(Discunt_totalLabel.Text)

        Catch ex As Exception

        End Try

        ' The pickers are reloaded when the form is not kept in memory or has no categories yet.
        ' Otherwise the lists loaded earlier are reused.
        If My.Settings.TouchOrderingStayMem = False Or CategoriesDataGridView.RowCount = 0 Then

            Me.CategoriesTableAdapter.Fill(Me.Res_dataDataSet.Categories)
            refresh_Categories()
            ' The category id is the selected tab's name without "C", so tab "C3" gives 3.
            nowCategories = TabControl_Categories.SelectedTab.Name.Replace("C", "")
            Try
                Me.ProductsTableAdapter.FillByCategoryID(Me.Res_dataDataSet.Products, nowCategories)
            Catch ex As Exception
                ' If filling by category fails, the whole catalogue is loaded instead.
                Me.ProductsTableAdapter.FillByCatalogo(Me.Res_dataDataSet.Products)
            End Try

            If My.Settings.UseGDI_MenuSelector Then
                Me.ListViewTable.Visible = True
                refreshListViewTable()
            End If
            Me.ButtonCloseMenu.Visible = False
        End If

        ' Any other value leaves the list view's current layout unchanged.
        Select Case My.Settings.TableLayoutSelectMenu
            Case "List"
                ListViewTable.View = View.List
            Case "SmallIcon"
                ListViewTable.View = View.SmallIcon
            Case "LargeIcon"
                ListViewTable.View = View.LargeIcon
            Case "Tile"
                ListViewTable.View = View.Tile
        End Select

        ' The saved window size is restored only for a form kept in memory. A negative Top or Left
        ' is moved to 10 so the window stays on screen.
        If My.Settings.TouchOrderingStayMem Then
            If My.Settings.OrderWinMax Then
                WindowState = FormWindowState.Maximized
            Else
                Width = My.Settings.OrdersWindowSizeW
                Height = My.Settings.OrdersWindowSizeH
                WindowState = FormWindowState.Normal

                If Top < 0 Then
                    Top = 10
                End If
                If Left < 0 Then
                    Left = 10
                End If
            End If
        End If
        Order_DetailsDataGridView.Focus()

        ' Set last, so the flag is on only when the whole setup has run.
        TouchOrdering = True

    End Sub

#End Region
End Class
