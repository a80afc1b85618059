''' <summary>
''' Debugging window that runs ad-hoc SQL against the shared connection ConPublic and shows the
''' result in DataGridView1. The load handler fills two parallel arrays with preset diagnostic
''' queries and their labels. Picking a label copies the matching query into TextBox1, and the
''' button runs whatever that box holds. Errors are appended to TextBoxMsg rather than raised. From
''' a selected grid row, the context menu opens the order, or its operation log, by reading the
''' row's OrderID column.
''' </summary>
Public Class FormDebugA

    Dim CusSqlStrIndex(4) As String
    Dim CusSqlStr(4) As String

    Private Sub FormDebugA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        CusSqlStrIndex(0) = "查找IVA为0的单据"
        CusSqlStr(0) = "SELECT [OrderID],[UserCode],[ProductName],[Tax],[TaxC],[PriceBase],[PriceIncTax] FROM [Order Details] where [Tax]=0"

        CusSqlStrIndex(1) = "销售单TOTAL计算错误"
        ' Lists orders whose SubTotal differs from a log row's SubTotal, but only for log rows
        ' whose Employye text contains END.
        CusSqlStr(1) = "SELECT " & _
                " Orders.OrderID," & _
                " Orders.SubTotal," & _
                " Sys_log_All.SubTotal AS SubTotalLog," & _
                " Sys_log_All.Employye AS Remark " & _
                " FROM Sys_log_All" & _
                " INNER JOIN  Orders ON Sys_log_All.OrderID = Orders.OrderID AND Sys_log_All.SubTotal <> Orders.SubTotal " & _
                " WHERE Sys_log_All.Employye LIKE '%END%'"

        CusSqlStrIndex(2) = "详表和总表IVA不对分析"
        ' The line amount is UnitPrice*Quantity reduced by Discount percent. The tax part treats
        ' that amount as tax-inclusive: amount*(1-1/(1+Tax)). For example, amount 121 with Tax
        ' 0.21 gives 121-100 = 21. Only invoiced orders (FacturaID > 0) from the one fixed day are
        ' included.
        CusSqlStr(2) = "SELECT [Order Details].OrderID, SUM(([Order Details].UnitPrice * [Order Details].Quantity) * (100 - [Order Details].Discount) / 100) AS 单据详表合计,  " & _
                    " SUM((([Order Details].UnitPrice * [Order Details].Quantity) * (100 - [Order Details].Discount) / 100) * (1 - 1 / (1 + [Order Details].Tax))) AS 单据详表IVA合计, " & _
                    " Orders.SubTotal AS 单据总表合计, Orders.TaxC AS 单据总表IVA合计 " & _
                    " FROM [Order Details] INNER JOIN Orders ON [Order Details].OrderID = Orders.OrderID" & _
                    " WHERE (Orders.FacturaID > 0) AND (Orders.OrderDate BETWEEN '2012-10-24' AND '2012-10-24') " & _
                    " GROUP BY [Order Details].OrderID, Orders.SubTotal, Orders.TaxC"

        CusSqlStrIndex(3) = "详表和总表IVA不对分析2"
        ' This is the same per-order comparison as the previous query, but HAVING keeps only
        ' orders whose summed line tax differs from Orders.TaxC.
        CusSqlStr(3) = "SELECT [Order Details].OrderID, SUM(([Order Details].UnitPrice * [Order Details].Quantity) * (100 - [Order Details].Discount) / 100) AS 单据详表合计,  " & _
                    " SUM((([Order Details].UnitPrice * [Order Details].Quantity) * (100 - [Order Details].Discount) / 100) * (1 - 1 / (1 + [Order Details].Tax))) AS 单据详表IVA合计, " & _
                    " Orders.SubTotal AS 单据总表合计, Orders.TaxC AS 单据总表IVA合计 " & _
                    " FROM [Order Details] INNER JOIN Orders ON [Order Details].OrderID = Orders.OrderID" & _
                    " WHERE (Orders.FacturaID > 0) AND (Orders.OrderDate BETWEEN '2012-10-24' AND '2012-10-24') " & _
                    " GROUP BY [Order Details].OrderID, Orders.SubTotal, Orders.TaxC " & _
                    " HAVING      (SUM((([Order Details].UnitPrice * [Order Details].Quantity) * (100 - [Order Details].Discount) / 100) * (1 - 1 / (1 + [Order Details].Tax))) <> Orders.TaxC)"


        ComboBox1.Items.Clear()
        Try
            ' The labels and queries share indices, so a combo box item's position is also its
            ' index into CusSqlStr.
            ComboBox1.Items.AddRange(CusSqlStrIndex)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub ButtonSQLStr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSQLStr.Click
        sql_tb(TextBox1.Text)
    End Sub
    Private Sub sql_tb(ByVal sqlstr As String)
        Try
            Dim Msgstr As String = ""
            Dim BackUpIndexName As String = ""

            ' The shared connection is opened only when closed and is left open afterwards for
            ' later queries.
            If ConPublic.State = ConnectionState.Closed Then
                ConPublic.Open()
            End If

            Dim cmdscope As New SqlClient.SqlCommand
            cmdscope.Connection = ConPublic
            cmdscope.CommandTimeout = 600000
            cmdscope.CommandText = sqlstr
            cmdscope.CommandType = CommandType.Text

            Dim sda As SqlClient.SqlDataAdapter
            Dim g_ds As DataTable
            Dim g_sdc As SqlClient.SqlCommand
            Dim g_sdc_select As SqlClient.SqlConnection

            g_sdc_select = ConPublic
            ' Only the timeout is taken from cmdscope; the adapter runs this second command, built
            ' on the same text and connection.
            g_sdc = New SqlClient.SqlCommand(sqlstr, g_sdc_select)
            g_sdc.CommandType = CommandType.Text
            g_sdc.CommandTimeout = cmdscope.CommandTimeout
            sda = New SqlClient.SqlDataAdapter
            sda.SelectCommand = g_sdc
            g_ds = New DataTable
            sda.Fill(g_ds)

            DataGridView1.DataSource = g_ds

            ' The window title shows the row count after each successful fill.
            Me.Text = "记录行数:" & DataGridView1.RowCount
            Me.Cursor = Cursors.Arrow

        Catch ex As Exception
            ' Failures accumulate in the message box, separated by blank lines, so earlier errors
            ' stay visible.
            TextBoxMsg.Text &= vbNewLine & vbNewLine & ex.Message
        End Try


    End Sub


    Private Sub 打开单据ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打开单据ToolStripMenuItem.Click
        Try
            ' Closing the default instance first makes the following Show open the form anew for
            ' the chosen order.
            FormOrders.Close()

            ' The current row must have an OrderID column holding a number. Otherwise, the
            ' conversion or the lookup throws and the Catch reports it.
            Load_Order_id = CInt(DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells.Item("OrderID").Value)
            FormOrders.Show()
            ' The global id is set only around Show and then reset to 0.
            Load_Order_id = 0
        Catch ex As Exception
            MsgBox("打开单据失败 " & ex.Message)
        End Try

    End Sub


    Private Sub 查看单据操作流程ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 查看单据操作流程ToolStripMenuItem.Click
        Try
            Load_Order_id = CInt(DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells("OrderID").Value)
            Dim fr_o_w As New FormSysLogAll_One_window
            fr_o_w.Show()
            fr_o_w.Text = fr_o_w.Text & "  " & Load_Order_id
            ' The id is added to the title and also passed to lOID on the new window.
            fr_o_w.lOID(Load_Order_id)

        Catch ex As Exception
            MsgBox("查看单据操作流程失败 " & ex.Message)
        End Try

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' SelectedIndex maps directly into CusSqlStr, filled in the same order as the labels.
        TextBox1.Text = CusSqlStr(ComboBox1.SelectedIndex)
    End Sub
End Class
