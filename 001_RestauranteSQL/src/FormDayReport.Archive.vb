' Closes out a restaurant day from the day-report form. It prints the day ticket, archives
' invoiced orders into the history tables and resets the live order tables, and it also handles
' grid colouring and navigation. ButtonPrint_Click totals and prints first, then removes the
' temporary report files. Depending on PrintOrderDayDirectTranHistoria and Authority_ReportHide,
' it either calls historia directly or deletes cancelled and uninvoiced orders after a
' confirmation. historia refuses to run while any grid row still carries one of the two open-order
' status values; it copies details before headers, and only when both copies succeed does it empty
' the live orders and pass the FacturaID, AlbaranID and OrderID counters to InsertQuery1.
' CheckBoxAll_CheckedChanged reloads the three day tables for the date1 to date2 range and
' relabels the toolbar.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Imports System.IO
Partial Public Class FormDayReport
    Inherits System.Windows.Forms.Form

    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click

        ' total() runs before the open-order check, so totals are recalculated even when the
        ' close-out is then abandoned.
        Call total()

        ' The With block wraps the whole close-out, including the file cleanup and archiving, not
        ' just the status loop.
        With Order_Subtotals_DayDataGridView
            For i1 As Integer = 0 To .RowCount - 1
                ' Only the first row with either open status matters, because both dialog outcomes
                ' exit. OK abandons everything, and any other result prints the ticket but skips
                ' file cleanup and archiving.
                If .Rows(i1).Cells("Status").Value.ToString = "结账中" Or .Rows(i1).Cells("Status").Value.ToString = "服务中" Then
                    Dialog1.Label1.Text = multi_leng_str.FROM_FormDayReport1
                    Dialog1.ShowDialog()
                    If Dialog1.DialogResult = Windows.Forms.DialogResult.OK Then
                        Exit Sub
                    Else
                        Call PrintTicket()
                        Exit Sub
                    End If
                End If
            Next

            ' Reached only when no row has an open status.
            Call PrintTicket()

            ' When err1 is set after printing, no files or orders are touched.
            If err1 Then
                MsgBox(multi_leng_str.FROM_FormDayReport2)
                Exit Sub
            End If
            Try
                ' Failures deleting the Informe folder are swallowed, so the later steps still
                ' run.
                If My.Computer.FileSystem.DirectoryExists(AppPath + "\Informe") Then
                    My.Computer.FileSystem.DeleteDirectory(AppPath + "\Informe", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)
                End If
            Catch ex As Exception

            End Try
            Try

                ' Only files directly in AppPath whose names end in dayreport.txt are removed.
                ' Each failed delete is reported, and the loop continues with the next file.
                For Each foundFile As String In My.Computer.FileSystem.
      GetFiles(AppPath, FileIO.SearchOption.SearchTopLevelOnly, "*dayreport.txt")
                    Try
                        My.Computer.FileSystem.DeleteFile(foundFile)
                    Catch ex As Exception
                        MsgBox("ERROR  " & ex.Message)
                    End Try
                Next
            Catch ex As Exception

            End Try

            Try
                ' With this setting on, the day goes to history without the confirmation dialog:
                ' an optional detail purge, removal of cancelled and uninvoiced orders, then
                ' historia. historia archives without asking when this same setting is on and
                ' Authority_ReportHide is true.
                If My.Settings.PrintOrderDayDirectTranHistoria Then

                                If My.Settings.DelOrdersDetails Then
                                    Order_DetailsTableAdapter.DeleteQuery()
                                End If
                                OrdersTableAdapter.DeleteQueryCancel()
                                OrdersTableAdapter.DeleteQueryNoFactura()
                                Call historia()
                                ComboBox1.Text = Now.Day
                                Call refresh_day()
                    ' Exit Sub skips the block below, since the ComboBox reset and refresh_day
                    ' have just run.
                    Exit Sub
                End If

                ' Reached only when the direct-archive setting is off. Without
                ' Authority_ReportHide nothing is deleted and only the view is refreshed.
                If Authority_ReportHide Then

                    If My.Settings.DelOrdersDetails Then
                        Order_DetailsTableAdapter.DeleteQuery()
                    End If

                    Dialog1.Label1.Text = multi_leng_str.FROM_FormDayReport3
                    Dialog1.ShowDialog()
                    ' Here OK confirms the deletion, the opposite of the open-order dialog above,
                    ' where OK aborts.
                    If Dialog1.DialogResult = Windows.Forms.DialogResult.OK Then
                        OrdersTableAdapter.DeleteQueryCancel()
                        OrdersTableAdapter.DeleteQueryNoFactura()
                    End If


                End If
                    ' Runs whether or not anything was deleted. ComboBox1 gets today's day number,
                    ' for example 7, before refresh_day is called.
                    ComboBox1.Text = Now.Day
                    Call refresh_day()
            Catch ex As Exception
                ' Any adapter or dialog exception in the cleanup stage ends up here and is shown
                ' with the FormDayReport4 prefix.
                MsgBox(multi_leng_str.FROM_FormDayReport4 & ex.Message)
            End Try
            End With
    End Sub

    Private Sub Order_Subtotals_DayDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Order_Subtotals_DayDataGridView.CellDoubleClick
        ' Each double-click flips the details panel between shown and hidden and then calls
        ' view(), whichever state results.
        GroupBoxDetails.Visible = Not GroupBoxDetails.Visible
        Call view()
    End Sub


    Private Sub Order_Subtotals_DayDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles Order_Subtotals_DayDataGridView.CellFormatting

        With Order_Subtotals_DayDataGridView

            ' Only the Status and TotalBig cells trigger row colouring; formatting of every other
            ' column passes through untouched.
            If e.ColumnIndex = .Columns("Status").Index Then
                Try
                    ' The whole row is painted pink, not just the Status cell. A null Value throws
                    ' on ToString and is swallowed, leaving default colours.
                    If .Rows(e.RowIndex).Cells("Status").Value.ToString = "被注销" Then
                        For i1 As Integer = 0 To Order_Subtotals_DayDataGridView.ColumnCount - 1
                            Order_Subtotals_DayDataGridView.Rows(e.RowIndex).Cells(i1).Style.BackColor = Color.Pink
                        Next
                    End If
                Catch ex As Exception

                End Try
            ElseIf e.ColumnIndex = .Columns("TotalBig").Index Then
                Try
                    ' DBNull.ToString gives an empty string, so rows without a TotalBig value are
                    ' skipped.
                    If .Rows(e.RowIndex).Cells("TotalBig").Value.ToString.Length <> 0 Then
                        ' Both values are converted with CDbl. For example, Subtotal 12.5 with
                        ' TotalBig 13 paints the row pink, while 12.5 with 12.5 falls to the Else
                        ' branch. A non-numeric value throws and is ignored.
                        If CDbl(.Rows(e.RowIndex).Cells("Subtotal").Value.ToString) <> CDbl(.Rows(e.RowIndex).Cells("TotalBig").Value) Then
                            For i1 As Integer = 0 To .ColumnCount - 1
                                .Rows(e.RowIndex).Cells(i1).Style.BackColor = Color.Pink
                            Next
                        Else
                            ' Clearing a matching TotalBig leaves a value visible only where it
                            ' disagrees. A later formatting pass for this cell finds length 0 and
                            ' does nothing.
                            .Rows(e.RowIndex).Cells("TotalBig").Value = ""
                        End If
                    End If
                Catch ex As Exception

                End Try
            End If
        End With
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Opens the history form and closes this one, rather than hiding it.
        FormHistory.Show()
        Me.Close()
    End Sub

    Private Sub ToolStripButtonInCome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonInCome.Click
        ' Visible is read before Show, so clicking while the form is already open leaves its tab
        ' list alone and no further tabs are stripped.
        Dim wasOpen As Boolean = FinancialForm.Visible
        FinancialForm.Show()
        ' The first tab of the financial form is removed after it is first shown.
        If Not wasOpen Then FinancialForm.TabControl1.TabPages.RemoveAt(0)
    End Sub


    Private Sub ToolStripButtonClearFac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonClearFac.Click
        Call historia()
    End Sub
    ''' <summary>
    ''' Archives the day's invoiced orders and resets the live tables. Archiving happens only under
    ''' Authority_ReportHide, and then either immediately when PrintOrderDayDirectTranHistoria is
    ''' set, or after a Yes/No prompt.
    ''' </summary>
    Private Sub historia()
        With Order_Subtotals_DayDataGridView

            For i1 As Integer = 0 To .RowCount - 1
                ' Any row with either open status stops archiving before anything is deleted, so
                ' orders still being served or paid stay live.
                If .Rows(i1).Cells("Status").Value.ToString = "结账中" Or .Rows(i1).Cells("Status").Value.ToString = "服务中" Then
                    MsgBox(multi_leng_str.FROM_FormDayReport1, , Me.Text)
                    Exit Sub
                End If
            Next
            Try

                ' Without Authority_ReportHide, the method only resets ComboBox1 and refreshes.
                If Authority_ReportHide Then
                    If My.Settings.PrintOrderDayDirectTranHistoria Then
                        Try

                            ' Orders with no FacturaID are deleted first, so neither copy below
                            ' sees them.
                            OrdersTableAdapter.DeleteQueryFacturaIDISNULL()

                            Dim connection As SqlConnection
                            Dim command As SqlCommand

                            connection = New SqlConnection(My.Settings.ConnectionString)
                            connection.Open()

                            command = New SqlCommand()
                            command.Connection = connection
                            ' CommandTimeout is in seconds, so 600000 is close to seven days,
                            ' which leaves the copies effectively unbounded on the client side.
                            command.CommandTimeout = 600000
                            Try
                                ' The history detail rows store Orders.FacturaID in their
                                ' OrderID column, so archived details are keyed by invoice
                                ' number. Lines are merged per order, product, price, user
                                ' code, name and discount: two lines of one product with
                                ' quantities 2 and 1 become one row with quantity 3. A failure
                                ' here skips the header copy and the reset.
                                command.CommandText = "INSERT INTO Orders_hitory_Details ([OrderID],[UserCode],	[UnitPrice],[Quantity],[ProductName],[Discount]) "
                                command.CommandText = command.CommandText & " SELECT TOP (100) PERCENT Orders.FacturaID, [Order Details].UserCode, [Order Details].UnitPrice, " & _
                                                        " SUM([Order Details].Quantity) AS Quantity, [Order Details].ProductName, [Order Details].Discount "
                                command.CommandText = command.CommandText & " FROM [Order Details] INNER JOIN " & _
                                                        " Orders ON [Order Details].OrderID = Orders.OrderID "
                                command.CommandText = command.CommandText & " WHERE (Orders.FacturaID <> 0) AND (Orders.CustomerID IS NOT NULL) "
                                command.CommandText = command.CommandText & " GROUP BY [Order Details].OrderID, [Order Details].ProductID, [Order Details].UnitPrice, " & _
                                                        " [Order Details].UserCode, [Order Details].ProductName, [Order Details].Discount, " & _
                                                        " Orders.FacturaID "
                                command.CommandText = command.CommandText & " ORDER BY [Order Details].OrderID, [Order Details].ProductID "
                                command.ExecuteNonQuery()


                                ' In this branch the header copy takes FacturaID > 0, while the
                                ' detail copy above takes FacturaID <> 0.
                                command.CommandText = "INSERT INTO Orders_hitory ([OrderID]      ,[CustomerID]      ,[OrderDate]      ,[OrderTime]      ,[FacturaID]      ,[RequiredDate]      ,[ShippedDate]      ,[Remark]      ,[SubTotal]      ,[PayMode]      ,[Cash]      ,[VISA]      ,[PayOthers]      ,[Body]) SELECT [OrderID]      ,[CustomerID]      ,[OrderDate]      ,[OrderTime]      ,[FacturaID]      ,[RequiredDate]      ,[ShippedDate]      ,[Remark]      ,[SubTotal]      ,[PayMode]      ,[Cash]      ,[VISA]      ,[PayOthers]      ,[Body]   FROM   Orders  WHERE (CustomerID IS NOT NULL) and (FacturaID >0)"
                                command.ExecuteNonQuery()

                                Dim valueAlbaranID As Integer
                                Dim valueFacturaID As Integer
                                Dim valueOrderID As Integer

                                Try
                                    ' Each counter is read from the live table and decremented
                                    ' before the table is emptied. For example, a FacturaID scalar
                                    ' of 1205 gives 1204. A failed FacturaID read stays at 0
                                    ' without a message.
                                    valueFacturaID = 0
                                    Try
                                        valueFacturaID = OrdersTableAdapter.ScalarQueryFacturaID
                                        valueFacturaID = valueFacturaID - 1
                                    Catch ex As Exception

                                    End Try

                                    valueAlbaranID = 0
                                    Try
                                        valueAlbaranID = OrdersTableAdapter.ScalarQueryAlbaranID
                                        valueAlbaranID = valueAlbaranID - 1
                                    Catch ex As Exception
                                        MsgBox(ex.Message)
                                    End Try


                                    ' OrderID falls back to 1 rather than 0 when its scalar query
                                    ' fails, and the error is shown.
                                    valueOrderID = 1
                                    Try
                                        valueOrderID = OrdersTableAdapter.ScalarQueryOrderID
                                        valueOrderID = valueOrderID - 1
                                    Catch ex As Exception
                                        valueOrderID = 1
                                        MsgBox(ex.Message)
                                    End Try

                                    ' Order of the reset: all details, then cancelled orders, then
                                    ' all orders, then InsertQuery1 with the three counters. An
                                    ' exception at any step is shown and the remaining steps are
                                    ' skipped.
                                    Order_DetailsTableAdapter.DeleteQuery()

                                    OrdersTableAdapter.DeleteQueryCancel()
                                    OrdersTableAdapter.DeleteAllQuery()
                                    OrdersTableAdapter.InsertQuery1(valueFacturaID, valueAlbaranID, valueOrderID)
                                Catch ex As Exception
                                    MsgBox(ex.Message)
                                End Try
                            Catch ex As Exception
                                MsgBox(ex.Message)
                            End Try
                            ' The inner handlers catch archive failures, so the connection is
                            ' closed in either case.
                            connection.Close()
                            ' Sys_log_All is truncated whenever it exists, including after a
                            ' failed archive. Failures here and in opening the connection are
                            ' silently ignored by the outer Catch.
                            SQL_quiry1("if exists(select * from sysobjects where name= 'Sys_log_All')  TRUNCATE table Sys_log_All", False)
                        Catch ex As Exception

                        End Try
                    ElseIf MsgBox(multi_leng_str.FROM_FormDayReport5, MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                        ' The confirmed path runs the same copy and reset. Here, though, failures
                        ' while reading the counters are silent, and details are not deleted
                        ' before the orders are reset except during the duplicate-key repair.
                        Try

                            OrdersTableAdapter.DeleteQueryFacturaIDISNULL()
                            Dim connection As SqlConnection
                            Dim command As SqlCommand

                            connection = New SqlConnection(My.Settings.ConnectionString)
                            connection.Open()

                            command = New SqlCommand()
                            command.Connection = connection
                            command.CommandTimeout = 600000
                            Try
                                command.CommandText = "INSERT INTO Orders_hitory_Details ([OrderID],[UserCode],	[UnitPrice],[Quantity],[ProductName],[Discount]) "
                                command.CommandText = command.CommandText & " SELECT TOP (100) PERCENT Orders.FacturaID, [Order Details].UserCode, [Order Details].UnitPrice, " & _
                                                        " SUM([Order Details].Quantity) AS Quantity, [Order Details].ProductName, [Order Details].Discount "
                                command.CommandText = command.CommandText & " FROM [Order Details] INNER JOIN " & _
                                                        " Orders ON [Order Details].OrderID = Orders.OrderID "
                                command.CommandText = command.CommandText & " WHERE (Orders.FacturaID <> 0) AND (Orders.CustomerID IS NOT NULL) "
                                command.CommandText = command.CommandText & " GROUP BY [Order Details].OrderID, [Order Details].ProductID, [Order Details].UnitPrice, " & _
                                                        " [Order Details].UserCode, [Order Details].ProductName, [Order Details].Discount, " & _
                                                        " Orders.FacturaID "
                                command.CommandText = command.CommandText & " ORDER BY [Order Details].OrderID, [Order Details].ProductID "
                                command.ExecuteNonQuery()


                                Try
                                    ' Unlike the direct branch, this header copy uses FacturaID <>
                                    ' 0, matching the detail copy's filter.
                                    command.CommandText = "INSERT INTO Orders_hitory ([OrderID]      ,[CustomerID]      ,[OrderDate]      ,[OrderTime]      ,[FacturaID]      ,[RequiredDate]      ,[ShippedDate]      ,[Remark]      ,[SubTotal]      ,[PayMode]      ,[Cash]      ,[VISA]      ,[PayOthers]      ,[Body]) SELECT [OrderID]      ,[CustomerID]      ,[OrderDate]      ,[OrderTime]      ,[FacturaID]      ,[RequiredDate]      ,[ShippedDate]      ,[Remark]      ,[SubTotal]      ,[PayMode]      ,[Cash]      ,[VISA]      ,[PayOthers]      ,[Body]   FROM   Orders  WHERE (FacturaID <> 0) AND (CustomerID IS NOT NULL)"
                                    command.ExecuteNonQuery()
                                Catch ex As SqlException
                                    ' For a duplicate key, the user is shown the last archived
                                    ' order ID minus one and asked for a new starting OID. All
                                    ' details are deleted, the orders are renumbered, both
                                    ' datasets are reloaded and the header copy is retried once.
                                    ' If the retry throws, or the error is another one, the
                                    ' outer handler skips the reset.
                                    If ex.Number = 2627 OrElse ex.Number = 2601 Then
                                        MsgBox("修复数据库.CODE:Orders->OrdersID ")
                                        Dim oldOID As Integer = 1
                                        Try
                                            oldOID = Orders_hitoryTableAdapter.ScalarQueryMaxOrderID()
                                            oldOID = oldOID - 1
                                        Catch ex2 As Exception
                                            oldOID = 1
                                            MsgBox(ex2.Message)
                                        End Try
                                        Dim newOID As Integer
                                        ' A non-numeric entry, or Cancel (which returns an empty
                                        ' string), fails TryParse and rethrows the original
                                        ' SqlException.
                                        If Not Integer.TryParse(InputBox("请输入新的OID，目前日报表的OID是", "重设OID", oldOID), newOID) Then
                                            Throw
                                        End If
                                        Order_DetailsTableAdapter.DeleteQuery()
                                        ' The new OID is applied to the live orders after all
                                        ' details were removed, and the retry below copies headers
                                        ' under the new numbers.
                                        OrdersTableAdapter.UpdateQueryNewOID(newOID)
                                        MsgBox("完成")
                                        Me.Order_DetailsTableAdapter.Fill(Me.Res_dataDataSet.Order_Details)
                                        Me.OrdersTableAdapter.Fill(Me.Res_dataDataSet.Orders)
                                        command.CommandText = "INSERT INTO Orders_hitory ([OrderID]      ,[CustomerID]      ,[OrderDate]      ,[OrderTime]      ,[FacturaID]      ,[RequiredDate]      ,[ShippedDate]      ,[Remark]      ,[SubTotal]      ,[PayMode]      ,[Cash]      ,[VISA]      ,[PayOthers]      ,[Body]) SELECT [OrderID]      ,[CustomerID]      ,[OrderDate]      ,[OrderTime]      ,[FacturaID]      ,[RequiredDate]      ,[ShippedDate]      ,[Remark]      ,[SubTotal]      ,[PayMode]      ,[Cash]      ,[VISA]      ,[PayOthers]      ,[Body]   FROM   Orders  WHERE (FacturaID <> 0) AND (CustomerID IS NOT NULL)"
                                        command.ExecuteNonQuery()
                                    Else
                                        Throw
                                    End If
                                End Try

                                Dim valueAlbaranID As Integer
                                Dim valueFacturaID As Integer
                                Dim valueOrderID As Integer
                                Try
                                    valueFacturaID = 0
                                    Try
                                        ' Same derivation as the direct branch: the scalar value
                                        ' minus one, or 0 if the query fails.
                                        valueFacturaID = OrdersTableAdapter.ScalarQueryFacturaID
                                        valueFacturaID = valueFacturaID - 1
                                    Catch ex As Exception

                                    End Try
                                    valueAlbaranID = 0
                                    Try
                                        valueAlbaranID = OrdersTableAdapter.ScalarQueryAlbaranID
                                        valueAlbaranID = valueAlbaranID - 1
                                    Catch ex As Exception

                                    End Try

                                    ' OrderID again defaults to 1 on failure, here without a
                                    ' message.
                                    valueOrderID = 1
                                    Try
                                        valueOrderID = OrdersTableAdapter.ScalarQueryOrderID
                                        valueOrderID = valueOrderID - 1
                                    Catch ex As Exception
                                        valueOrderID = 1
                                    End Try

                                    ' The reset runs only after the header copy or its retry
                                    ' succeeded; any rethrown exception lands in the handler below
                                    ' instead.
                                    OrdersTableAdapter.DeleteQueryCancel()
                                    OrdersTableAdapter.DeleteAllQuery()
                                    OrdersTableAdapter.InsertQuery1(valueFacturaID, valueAlbaranID, valueOrderID)
                                Catch ex As Exception
                                    MsgBox(ex.Message)
                                End Try
                            Catch ex As Exception
                                MsgBox(ex.Message)
                            End Try
                            connection.Close()
                            ' As in the direct branch, the log table is truncated even when
                            ' archiving failed.
                            SQL_quiry1("if exists(select * from sysobjects where name= 'Sys_log_All')  TRUNCATE table Sys_log_All", False)
                        Catch ex As Exception

                        End Try
                    End If
                End If
                ' Also reached when the user lacks Authority_ReportHide or answered No, so the
                ' view is always refreshed to today.
                ComboBox1.Text = Now.Day
                Call refresh_day()
            Catch ex As Exception
                MsgBox(multi_leng_str.FROM_FormDayReport4 & ex.Message)
            End Try

        End With
    End Sub

    ''' <summary>
    ''' Runs the same on check and uncheck; the Checked value is not read here.
    ''' </summary>
    Private Sub CheckBoxAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAll.CheckedChanged

        ' Before DelayHour the business day is still yesterday. With DelayHour 4, at 02:30 on day
        ' 10, date1 becomes day 9; otherwise date1 keeps its existing value.
        If Now.Hour < My.Settings.DelayHour Then
            date1 = Today.Date.AddDays(-1)
        End If

        ' All three tables are filled with the same date1 to date2 range, so pay modes, money and
        ' subtotals stay consistent.
        Me.Order_PayModeTableAdapter.FillByOrderDate(Res_dataDataSet.Order_PayMode, date1, date2)
        Me.Order_DayMoneyTableAdapter.FillByOrderDate(Res_dataDataSet.Order_DayMoney, date1, date2)
        Me.Order_Subtotals_DayTableAdapter.FillByOrderDate(Res_dataDataSet.Order_Subtotals_Day, date1, date2)


        Dim str_date1 As String = ""
        Dim str_date2 As String = ""

        Try
            ' DateFormat 0 gives day/month/year, 1 the general short date and time, and 2 the full
            ' date with short time. Any other value leaves both strings empty.
            Select Case My.Settings.DateFormat
                Case 0
                    str_date1 = Format(date1, "d/M/yyyy")
                    str_date2 = Format(date2, "d/M/yyyy")

                Case 1
                    str_date1 = Format(date1, "g")
                    str_date2 = Format(date2, "g")
                Case 2
                    str_date1 = Format(date1, "f")
                    str_date2 = Format(date2, "f")
            End Select
        Catch ex As Exception

        End Try

        ToolStripLabel1.Text = str_date1

        ' A single date is shown when both formatted strings match. Otherwise the label shows the
        ' range, with the current HH:mm appended to the end date.
        If Not str_date1 = str_date2 Then
            ToolStripLabel1.Text = "[ " & str_date1 & " ] - [ " & str_date2 & " " & Format(Now, "HH:mm") & " ]"
        End If


        Try
            ' Errors from total() are ignored, so the reloaded grid still shows even if totals
            ' fail.
            Call total()
        Catch ex As Exception

        End Try
    End Sub
End Class
