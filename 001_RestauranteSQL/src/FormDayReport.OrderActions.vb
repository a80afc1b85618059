' Event handlers on the day-report form act on the order picked in
' Order_Subtotals_DayDataGridView, reading that row's cells by column name (OrderID, CustomerID,
' OrderDate, Subtotal, Status). Deleting needs two authority flags and a Yes answer, may mail a
' notice, then calls Save and find_fle. Another handler sets the order's Status back so its table
' can be reopened, and others open its log window or show its invoice text. Load_Order_id is
' shared state that two handlers set from the selected row before they use it. A status-label
' click sums the day held in date1, and after each grid bind transStatus is run on the Status
' column.
Imports System.Data.SqlClient

Partial Public Class FormDayReport
    Inherits System.Windows.Forms.Form

#Region "历史日报表"

#End Region


#Region "日报表 - 数据 - 操作"
    ''' <summary>
    ''' Needs both Authority_ReportHide and Authority_DelDB, or only the permission message is
    ''' shown. With no current row, reading CurrentRow.Index throws, and the outer Catch shows the
    ''' error.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton4.Click
        Try


            If Authority_ReportHide = True And Authority_DelDB = True Then 'V3.2

                ' The cells are read before the prompt so that the order ID can appear in it and
                ' every field can go into the mail.
                Dim er_OID As String = Order_Subtotals_DayDataGridView.Rows(Order_Subtotals_DayDataGridView.CurrentRow.Index).Cells("OrderID").Value
                Dim er_Today As String = Order_Subtotals_DayDataGridView.Rows(Order_Subtotals_DayDataGridView.CurrentRow.Index).Cells("OrderDate").Value
                Dim er_Table As String = Order_Subtotals_DayDataGridView.Rows(Order_Subtotals_DayDataGridView.CurrentRow.Index).Cells("CustomerID").Value
                Dim er_total As String = Order_Subtotals_DayDataGridView.Rows(Order_Subtotals_DayDataGridView.CurrentRow.Index).Cells("Subtotal").Value
                Dim er_Status As String = Order_Subtotals_DayDataGridView.Rows(Order_Subtotals_DayDataGridView.CurrentRow.Index).Cells("Status").Value

                ' Only Yes goes on; No leaves the order and the mail untouched.
                If MsgBox(multi_leng_str.FROM_FormDayReport8 & er_OID, MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                    Try

                        ' The mail goes before the delete, so a failure in SentMail jumps to the
                        ' Catch and the order is not deleted.
                        If My.Settings.notify_delOrder Then
                            Dim str_title As String = "中讯餐饮系统通知-[出现清除单据操作/日报表]" & " 店名 " & My.Settings.NAME
                            ' The fields are joined with <hr> separators and end with
                            ' getHWFingerPrinter() and the REG setting.
                            Dim str_body As String = Now() & "--订单号--" & er_OID & "<hr>" & " 客户号、台号 " & er_Table & "<hr>" & " 日期 " & er_Today & _
                            "<hr>" & " 合计 " & er_total & "<hr>" & " 状态 " & er_Status & "<hr>" & getHWFingerPrinter() & "<hr>" & My.Settings.REG & "<hr> "
                            ' An empty reportEmail setting falls back to the fixed recipient.
                            SentMail(str_title, str_body, IIf(My.Settings.reportEmail.Length = 0, "report@mail.example", My.Settings.reportEmail))
                        End If

                        ' The order of steps is delete, then Save, then find_fle. An exception in
                        ' the mail or in these calls is caught below, and its message is shown.
                        OrdersTableAdapter.DeleteQueryFromOid(er_OID)
                        Save()
                        find_fle()
                    Catch ex As Exception
                        MsgBox(multi_leng_str.FROM_FormDayReport4 & ex.Message)
                    End Try
                End If
            Else
                MsgBox(multi_leng_str.FROM_PermissionDenied)
            End If

        Catch ex As Exception
            MsgBox(multi_leng_str.FROM_FormDayReport4 & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Sets the selected order's Status to N'结账中' on its own connection, then tells the user to
    ''' reopen that table at the front desk.
    ''' </summary>
    Private Sub 重做单据ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 重做单据ToolStripMenuItem.Click
        Try

            Dim myConnection As New SqlConnection(My.Settings.ConnectionString)
            myConnection.Open()
            Dim Command As New SqlCommand
            Command.Connection = myConnection
            Command.CommandTimeout = 600000

            Try
                ' OID is converted to Integer before it is joined into the SQL text.
                Dim oid As Integer = Order_Subtotals_DayDataGridView.Rows(Order_Subtotals_DayDataGridView.CurrentRow.Index).Cells("OrderID").Value


                Command.CommandText = "UPDATE  Orders Set  Status = N'结账中'  WHERE   (OrderID =" & oid & ")"
                Command.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
            myConnection.Close()

            Dim tn As String = Order_Subtotals_DayDataGridView.Rows(Order_Subtotals_DayDataGridView.CurrentRow.Index).Cells("CustomerID").Value

            MsgBox(multi_leng_str.FROM_FormDayReport9 & tn) '请到前台重新打开台号
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub


    ''' <summary>
    ''' Shows free/total[rate%] for the day in date1, with date2 starting as today.
    ''' </summary>
    Private Sub ToolStripStatusLabel3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripStatusLabel3.Click

        Dim date2 As Date = Now.Date
        Try
            date2 = Me.date1
        Catch ex As Exception

        End Try


        ' The time part is dropped so that both queries get a whole day.
        date2 = date2.Date

        Dim total As Single
        Dim free As Single
        Try
            total = Order_Subtotals_DayTableAdapter.ScalarQueryTotalyDate(date2)
        Catch ex As Exception
            total = 0
        End Try
        Try
            free = Order_Subtotals_DayTableAdapter.ScalarQueryTotalyDateF(date2)  '包括发票附加费+免费
        Catch ex As Exception
            free = 0
        End Try

        Dim ratio As Single = CSng(My.Settings.INVOICE_PERCENT) '附加％
        Dim rate As Integer
        Try
            ' E.g. free 25 and total 200 give 12.5, which CInt rounds to even, 12, shown as
            ' "25/200[12%]". When free exceeds total, rate is 0; 0/0 gives NaN, whose conversion
            ' throws, so the Catch sets 0.
            If total >= free Then rate = CInt((free / total) * 100) Else rate = 0
        Catch ex As Exception
            rate = 0
        End Try
        ToolStripStatusLabel3.Text = free & "/" & total & "[" & rate & "%]"

    End Sub

    ''' <summary>
    ''' Opens the log window for the selected order. Errors, including no selected row, are ignored,
    ''' so nothing opens.
    ''' </summary>
    Private Sub 开单记录ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 开单记录ToolStripMenuItem.Click
        '//日报表中查询记录. 把所有日志消息写进去，便于排错*** 出错的时候--开单出错记录

        Try
            ' The ID is stored in Load_Order_id first, then put in the window title and passed to
            ' lOID.
            Load_Order_id = Order_Subtotals_DayDataGridView.Rows(Order_Subtotals_DayDataGridView.CurrentRow.Index).Cells("OrderID").Value '获取当中选择的整单
            Dim tn1 As New FormSysLogAll_One_window
            tn1.Show()
            tn1.Text = tn1.Text & "  " & Load_Order_id
            tn1.lOID(Load_Order_id)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub MsgToolStripStatusLabel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MsgToolStripStatusLabel.Click
        ' Each click flips whether the OrderID column shows.
        Order_Subtotals_DayDataGridView.Columns.Item("OrderID").Visible = Not Order_Subtotals_DayDataGridView.Columns.Item("OrderID").Visible
    End Sub

    Private Sub Order_Subtotals_DayDataGridView_DataBindingComplete(ByVal sender As Object, ByVal e As DataGridViewBindingCompleteEventArgs) Handles Order_Subtotals_DayDataGridView.DataBindingComplete
        ' Runs after every rebind, so the Status column is passed to transStatus again whenever
        ' the grid is refilled.
        transStatus(Order_Subtotals_DayDataGridView, "Status")
    End Sub

    Private Sub 客户发票抬头信息ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 客户发票抬头信息ToolStripMenuItem.Click
        Dim invcStr As String
        ' Stops silently when no row is selected.
        If Order_Subtotals_DayDataGridView.CurrentRow Is Nothing Then Exit Sub
        Load_Order_id = Order_Subtotals_DayDataGridView.Rows(Order_Subtotals_DayDataGridView.CurrentRow.Index).Cells("OrderID").Value '获取当中选择的整单

        invcStr = SQL_quiry1("SELECT   txtInvoice  FROM  Orders  WHERE  OrderID =" & Load_Order_id, True)
        ' Only non-empty invoice text is shown.
        If invcStr.Length > 0 Then
            MsgBox(invcStr)
        End If

    End Sub
#End Region


End Class
