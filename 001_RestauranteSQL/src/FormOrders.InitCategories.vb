Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

    Private Sub init_Categories()
        Stopwatch1.Reset()
        Stopwatch1.Start()
        Me.Text = org_title & "    ESPERE..."
        wantDelOrder = False
        PanelSerch.Visible = False
        FormMainMenu.TimerRefresh_table.Enabled = False
        FormPay.TextBoxChange.Text = "0.00"
        ComboBoxDiscunt.SelectedIndex = 0
        TextBoxEmploye.Enabled = True

        '====================== 
        '=外卖号码面板 
        '====================== 
        If Orders_type = "tel" Then
            PanelTakeAway.Visible = True
        Else
            PanelTakeAway.Visible = False
        End If

        '====================== 
        '保存以前单据
        '====================== 
        If Order_DetailsDataGridView.RowCount > 1 Then Save()

        '====================== 
        '载入历史单
        '====================== 
        If load_Order_id <> 0 Then
            set_log_sale(CStr(load_Order_id), "T:" & CustomerIDTextBox.Text & "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & "  开单界面调单 [" & Status & "]", 0)
            IsEdit = True

            Me.OrdersTableAdapter.FillBy(Me.Res_dataDataSet.Orders, load_Order_id)
            Me.Order_DetailsTableAdapter.FillByOrderID(Me.Res_dataDataSet.Order_Details, load_Order_id)

            Try
                If My.Settings.OrderReadOnly Then
                    For i = 0 To Order_DetailsDataGridView.RowCount - 2
                        Dim userID = Order_DetailsDataGridView.Rows(i).Cells("UserCode_Orders").Value.ToString
                        Dim isAdmin = False
                        If userID.Length > 0 AndAlso userID.Substring(0, 1) = "0" Then
                            userID = userID.Substring(1, userID.Length - 1)
                            isAdmin = True
                        End If
                        With Order_DetailsDataGridView.Rows(i)
                            If My.Settings.OrderReadOnly And isAdmin = True Then
                                .Cells("UnitPrice_Orders").ReadOnly = False
                                .Cells("Discount_Orders").ReadOnly = False
                                .Cells("ProductName_Orders").ReadOnly = False
                            Else
                                If My.Settings.OrdersUnitPrice_OrdersReadOnlyFalse Then
                                    .Cells("UnitPrice_Orders").ReadOnly = False
                                    .Cells("Discount_Orders").ReadOnly = False
                                    .Cells("ProductName_Orders").ReadOnly = False
                                Else


                                    '==不是管理员的菜品,就改为只读.
                                    If Not isAdmin Then
                                        .Cells("UnitPrice_Orders").ReadOnly = True
                                        .Cells("Discount_Orders").ReadOnly = True
                                        .Cells("ProductName_Orders").ReadOnly = True
                                    End If
                                End If
                            End If
                        End With
                    Next
                End If
            Catch ex As Exception

            End Try


            Try
                If My.Settings.OrdersUnitPrice_OrdersReadOnlyFalse Then
                    For i = 0 To Order_DetailsDataGridView.RowCount - 2
                        With Order_DetailsDataGridView.Rows(i)
                            .Cells("UnitPrice_Orders").ReadOnly = False
                            .Cells("Discount_Orders").ReadOnly = False
                            .Cells("ProductName_Orders").ReadOnly = False
                        End With
                    Next
                End If
            Catch ex As Exception

            End Try
            Try
                If My.Settings.PrintedNoChgOrdersDetails And IsNumeric(LabelPrintRow.Text) Then
                    For i As Integer = 0 To LabelPrintRow.Text
                        If i >= Order_DetailsDataGridView.RowCount - 1 Then Exit For
                        If ButtonAdmin.Visible Then

                            If Authority_LevelUp = False And My.Settings.OrderDtoAndDelLock Then
                                Order_DetailsDataGridView.Rows(i).ReadOnly = True
                            End If
                        Else
                            Order_DetailsDataGridView.Rows(i).ReadOnly = True
                        End If
                        Order_DetailsDataGridView.Rows(i).DefaultCellStyle.BackColor = Color.Yellow
                    Next
                End If
            Catch ex As Exception

            End Try

            '===========================================================
            If My.Settings.OrderMultiAntiLock Then
                If LabelShipCity.Text.Length <> 0 And LabelShipCity.Text <> My.Computer.Name Then
                    If My.Settings.Language = "es-ES" Then

                        MsgBox("Escribiendo en " & LabelShipCity.Text & ".por favor, inténtelo más tarde", MsgBoxStyle.Information)
                    ElseIf My.Settings.Language = "en" Then
                        MsgBox("writing in " & LabelShipCity.Text & ".Please try again later", MsgBoxStyle.Information)
                    Else
                        MsgBox("正在" & LabelShipCity.Text & "上开单.请稍后再试", MsgBoxStyle.Information)
                    End If

                    NoSave = True
                    Me.Close()
                    Exit Sub
                End If
            End If
            '===================如果在别的单据打开，会警告.=============================


            '===================在这个单据里面登记一下.=============================
            Try
                LabelShipCity.Text = My.Computer.Name
                SQL_quiry1(" UPDATE [Orders] SET   [ShipCity] = '" & Replace(My.Computer.Name, "'", "''") & "'  WHERE ([OrderID] = " & load_Order_id & ")", False)
            Catch ex As Exception

            End Try

            load_Order_id = 0
            Try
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
                RequiredDateTextBox.Text = Now.Date
                TextBoxOrderDate.Text = Now.Date
            End Try
            If TextBoxEmploye.Text.Length = 0 Then
                TextBoxEmploye.Text = EmployeName
            End If
            '===========================================================
        Else

            BindingNavigatorAddNewItem.PerformClick()
            Dim CustomerID As String = "1"
            OrderIDTextBox.Text = SQL_quiry1("SELECT max(OrderID)+1 FROM Orders", True)
            If OrderIDTextBox.TextLength = 0 Then OrderIDTextBox.Text = "1"
            set_log_sale(OrderIDTextBox.Text, "T:" & CustomerIDTextBox.Text & "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & "  开单界面新建 [" & Status & "]", 0)
            CustomerIDTextBox.Text = customer_id
            StatusComboBox.SelectedIndex = 0
            TextBoxEmploye.Text = EmployeName
            '================================================================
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
            '================================================================

            QuantityTotalLabel1.Text = 0
            ' A new order's total starts at 0 ("0.00" below), as the code that reads it expects.
            SubtotalLabel1.Text = 0
            CheckBoxAttach.Checked = My.Settings.Attach
            If PanelTakeAway.Visible = True And My.Settings.TakeAwayNOAttach Then
                CheckBoxAttach.Checked = False
            End If
            '===========================================================
            Try
                If My.Settings.OrderMultiAntiLock Then
                    LabelShipCity.Text = My.Computer.Name
                    SQL_quiry1(" INSERT INTO [Orders] " & _
                               "([OrderID],[ShipCity],[TaxInclude],[CustomerID], [Status]) VALUES (" _
                               & OrderIDTextBox.Text & ",'" _
                               & Replace(My.Computer.Name, "'", "''") & "','" _
                               & CheckBoxAttach.Checked & "','" _
                               & Replace(CustomerIDTextBox.Text, "'", "''") & "',N'服务中')", False)
                    IsEdit = True
                    set_log_sale(OrderIDTextBox.Text, "T:" & CustomerIDTextBox.Text & "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & "  0. 联网锁定开启：INSERT  开单界面 [" & Status & "]", 0)

                End If
            Catch ex As Exception

            End Try
            '===========================================================

        End If


        EndOrderEdit()
        set_log_sale(OrderIDTextBox.Text, "T:" & CustomerIDTextBox.Text & "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & "  初始化单据结束,使用时间 " & Stopwatch1.ElapsedMilliseconds & " 微秒", 0)
        '===========================================================

        Try
            If My.Settings.IamSuke And OrderIDTextBox.Text > 200 Then
                If My.Settings.Language = "es-ES" Then
                    MsgBox("La versión de demostración se ha vencido, si está satisfecho con este sistema. Registrado en el distribuidor.")
                Else
                    MsgBox("演示版过期，如果您对本系统满意。请向经销商注册.")
                End If
                Me.Hide()
            End If
        Catch ex As Exception

        End Try


        '===================设定人数=============================
        If My.Settings.Body And BodyTextBox.Text = "" And Orders_type <> "tel" Then
            If My.Settings.AsianWokPer = True Then
                BodyTextBox.Text = "1"
            Else
                Try
                    Dim bodynum As Integer
                    bodynum = InputBox("请输入人数[如果留空，默认为2人]:", "人数")
                    BodyTextBox.Text = bodynum
                Catch ex As Exception
                    BodyTextBox.Text = "2"
                End Try
            End If
        End If

        '===================设定人数=============================

        '====================================================
        Me.Activate()
        '====================================================

        BlankLine()
        Try
            Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView.Item(0, Order_DetailsDataGridView.RowCount - 1)

        Catch ex As Exception

        End Try
        Order_DetailsDataGridView.Focus()
        CustomersTableAdapter.FillByPhoneNumber(Res_dataDataSet.Customers, CustomerIDTextBox.Text)

        If TextBoxAdress1.Text.Length = 0 Then
            TextBoxAdress1.Text = TextBoxAdress.Text & "," & TextBoxAddressNumber.Text
        End If
        If TextBox1.Text.Length = 0 Then
            TextBox1.Text = 0
        End If

        If TextBox1.Text <> 0 Then
            TextBoxDiscunt.Text = TextBox1.Text * 100
            For i = 0 To Order_DetailsDataGridView.RowCount - 2
                Try
                    If Order_DetailsDataGridView.Rows(i).ReadOnly = True Then
                        GoTo lb
                    End If
                    Dim nodto = False
                    Try
                        nodto = ProductsTableAdapter.ScalarQueryNoDto(Order_DetailsDataGridView.Rows(i).Cells("UserCode_Orders").Value)
                    Catch ex As Exception

                    End Try

                    If nodto = False Then

                        Select Case ComboBoxDiscunt.SelectedIndex
                            Case 0
                                Order_DetailsDataGridView.Rows(i).Cells("Discount_Orders").Value = TextBoxDiscunt.Text
                            Case 1
                                If Order_DetailsDataGridView.Rows(i).Cells("Discount_Orders").Value.ToString = 0 Then
                                    Order_DetailsDataGridView.Rows(i).Cells("Discount_Orders").Value = TextBoxDiscunt.Text
                                End If
                        End Select
                    End If

                Catch ex As Exception

                End Try
lb:

            Next
            Orders_Ptotal()
            Order_DetailsDataGridView.Focus()
        End If

        imp_cook = True
        Orders_type = ""
        Loadok = True

        LabelShipCity.Text = My.Computer.Name

        Me.Text = org_title

        Dim DT As Date = Now.Date
        Try
            If IsDate(TextBoxOrderDate.Text) Then DT = TextBoxOrderDate.Text
        Catch ex As Exception

        End Try

        DT = DT.Date
        Dim PT As Single
        Dim PP As Single
        Dim INVOICE_PERCENT As Integer

        Try
            Dim pt_str As String
            pt_str = SQL_quiry1("SELECT   SUM(SubTotal) AS Expr1 FROM [Order Subtotals Day]  WHERE  (OrderDate = '" & DT & "') AND (Status <> N'被注销')", True)

            If IsNumeric(pt_str) Then
                PT = pt_str
            End If
        Catch ex As Exception
            PT = 0
        End Try

        Try
            Dim pp_str As String
            pp_str = SQL_quiry1("SELECT   SUM(SubTotal) AS Expr1  FROM      [Order Subtotals Day]  WHERE   (Status <> N'被注销') AND (OrderDate = '" & DT & "') AND (FacturaID > 0)", True)

            If IsNumeric(pp_str) Then
                PP = pp_str
            End If
        Catch ex As Exception
            PP = 0
        End Try

        Dim Preserter As Single = My.Settings.INVOICE_PERCENT


        INVOICE_PERCENT = 0
        Try
            If PT = 0 Then

                INVOICE_PERCENT = 0
            Else
                If PT >= PP Then
                    INVOICE_PERCENT = (PP / PT) * 100
                Else
                    INVOICE_PERCENT = 0
                End If
            End If
        Catch ex As Exception
            INVOICE_PERCENT = 0
        End Try
        MsgToolStripStatusLabel.Text = PP & "M" & PT & "N" & INVOICE_PERCENT & "%"
        If My.Settings.TouchOrderingStayMem = False Or CategoriesDataGridView.RowCount = 0 Then
            If My.Settings.UseGDI_MenuSelector2 And My.Settings.UseGDI_MenuSelector Then
                '=====================菜单选择器======================================
                If My.Settings.OrdersNewLine Then
                    NewLine = True
                End If
                If My.Settings.Language = "es-ES" Then
                    ToolStripStatusLabelOrders.Text = "N:" & NewLine
                Else
                    ToolStripStatusLabelOrders.Text = "新行:" & NewLine
                End If

                PanelSerch.Visible = True
                ButtonMenu.Enabled = False
                TextBoxSerch.Text = ""

                Me.CategoriesTableAdapter.Fill(Me.Res_dataDataSet.Categories)

                Try
                    ProductsTableAdapter.FillByCategoryID(Me.Res_dataDataSet.Products, CategoriesDataGridView.Rows(CategoriesDataGridView.CurrentRow.Index).Cells("CategoryID").Value)
                Catch ex As Exception
                    ProductsTableAdapter.FillBy(Me.Res_dataDataSet.Products)
                End Try
                If My.Settings.UseGDI_MenuSelector Then
                    ListViewTable.Visible = True
                    refreshListViewTable()
                End If
                ButtonCloseMenu.Visible = False
                '======================================================
            Else
                Order_DetailsDataGridView.Width = Me.Width - PanelFuncion.Width - 15
                PanelSerch.Width = Order_DetailsDataGridView.Width - 100
                PanelSerch.Height = Order_DetailsDataGridView.Height - 50
                PanelSerch.Left = Order_DetailsDataGridView.Left + 100
            End If
        Else
            If My.Settings.UseGDI_MenuSelector2 And My.Settings.UseGDI_MenuSelector Then
                PanelSerch.Visible = True
                ButtonMenu.Enabled = False
                TextBoxSerch.Text = ""
            End If
        End If

        Try
            If SubtotalLabel1.Text.Length <> 0 Then
                SubtotalLabel1.Text = FormatNumber2(SubtotalLabel1.Text)
            End If
            If Discunt_totalLabel.Text.Length <> 0 Then
                Discunt_totalLabel.Text = FormatNumber2(Discunt_totalLabel.Text)
            End If

        Catch ex As Exception

        End Try
        '=======================
        CID = CustomerIDTextBox.Text
        '==================================================================
        Stopwatch1.Stop()
        ToolStripStatusLabel5.Text = Stopwatch1.ElapsedMilliseconds & "微秒"
        set_log_sale(OrderIDTextBox.Text, "T:" & CustomerIDTextBox.Text & "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & "  开单界面初始化完毕,使用时间 " & Stopwatch1.ElapsedMilliseconds & " 微秒", 0)
        '==================================================================
        Try
            LabelStatus.Text = StatusTxtFromComboBoxTEXT(StatusComboBox.Text)
        Catch ex As Exception

        End Try

        '==================================================================
        TimerAct.Enabled = True
    End Sub


End Class
