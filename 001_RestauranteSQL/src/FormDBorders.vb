''' <summary>
''' Shows orders with their detail lines and offers maintenance actions on them. Loading fills both
''' tables and reads the highest history order ID into Oid, which later serves as the default in the
''' OID reset prompt. Moving to another order calls ShowLinesOf with the two binding sources, keyed
''' on OrderID. The percent-based actions share AskPercentAndDates for input. The delete-details and
''' OID-reset actions reload both tables afterwards so the grids match the database.
''' </summary>
Public Class FormDBorders
    ''' <summary>
    ''' After load this holds one below the highest history order ID, or 1 if that query fails; a
    ''' maximum of 120 gives 119.
    ''' </summary>
    Dim Oid As Integer = 1
    Private Sub OrdersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdersBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit any pending grid edit into the Orders table first; only
        ' Orders is written back here, so detail edits are not saved by this button.
        Me.Validate()
        Me.OrdersBindingSource.EndEdit()
        Me.OrdersTableAdapter.Update(Me.Res_dataDataSet.Orders)

    End Sub

    Private Sub FormDBorders_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Details are filled before Orders so their rows already exist when filling Orders moves
        ' the current row and ShowLinesOf runs.
        Me.Order_DetailsTableAdapter.Fill(Me.Res_dataDataSet.Order_Details)
        Me.OrdersTableAdapter.Fill(Me.Res_dataDataSet.Orders)
        Try
            Oid = Me.Orders_hitoryTableAdapter.ScalarQueryMaxOrderID()
            Oid = Oid - 1
        Catch ex As Exception
            Oid = 1
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub OrdersBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OrdersBindingSource.CurrentChanged
        ShowLinesOf(OrdersBindingSource, Order_DetailsBindingSource, "OrderID")
    End Sub

    Private Sub 测试数据ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 测试数据ToolStripMenuItem.Click
        ' Inserts 10000 rows and skips any insert that throws; DoEvents lets the form repaint the
        ' progress bar during the loop.
        Me.ProgressBar1.Maximum = 10000
        GroupBox2.Visible = True
        For I As Integer = 1 To 10000
            Try
                Me.OrdersTableAdapter.InsertQuery2(I, I, I)
                Application.DoEvents()
            Catch ex As Exception

            End Try


            Me.ProgressBar1.Value = I
        Next


    End Sub

    ''' <summary>
    ''' Asks for the percent and the start and end dates. Cancel or input that is not a number or a
    ''' date gives False.
    ''' </summary>
    Private Function AskPercentAndDates(ByRef Percent As Integer, ByRef DateS As Date, ByRef DateE As Date) As Boolean
        Dim PercentText As String = InputBox("百分比%", , "30")
        If Not IsNumeric(PercentText) Then Return False
        ' IsNumeric also accepts decimals, so this assignment rounds them to an Integer.
        Percent = PercentText
        Dim DateText As String = InputBox("开始日期", , "2008-4-1")
        If Not IsDate(DateText) Then Return False
        DateS = DateText
        DateText = InputBox("结束日期", , "2008-4-30")
        If Not IsDate(DateText) Then Return False
        DateE = DateText
        Return True
    End Function

    Private Sub ToolStripButtonDEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonDEL.Click
        Dim Percent As Integer
        Dim DateS, DateE As Date
        If Not AskPercentAndDates(Percent, DateS, DateE) Then Exit Sub
        ' Reloads Orders with only the rows the percent query returns for the date range,
        ' replacing what the grid showed.
        Me.OrdersTableAdapter.FillByPencent(Me.Res_dataDataSet.Orders, Percent, DateS, DateE)
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim Percent As Integer
        Dim DateS, DateE As Date
        If Not AskPercentAndDates(Percent, DateS, DateE) Then Exit Sub
        Dim DF As Date
        ' One delete per calendar day from start date to end date.
        ' Days 5 to 7 give three calls. An end date before the start
        ' date deletes nothing.
        For i As Integer = 0 To (DateE.Date - DateS.Date).Days
            DF = DateS.Date.AddDays(i)
            Me.OrdersTableAdapter.DeleteQueryPercent(Percent, DF, DF)
        Next
        MsgBox("Done")
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        FormHistorial.Show()

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Me.Order_DetailsTableAdapter.DeleteQuery()
        MsgBox("完成")
        ' Both tables are reloaded after the database change so the grids drop rows that no longer
        ' exist.
        Me.Order_DetailsTableAdapter.Fill(Me.Res_dataDataSet.Order_Details)
        Me.OrdersTableAdapter.Fill(Me.Res_dataDataSet.Orders)
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim newOid As Integer
        ' Cancel or non-integer input leaves the OIDs unchanged; the prompt offers the current Oid
        ' as its default.
        If Not Integer.TryParse(InputBox("请输入新的OID，目前日报表的OID是", "重设OID", Oid), newOid) Then Exit Sub
        Me.OrdersTableAdapter.UpdateQueryNewOID(newOid)
        MsgBox("完成")
        Me.Order_DetailsTableAdapter.Fill(Me.Res_dataDataSet.Order_Details)
        Me.OrdersTableAdapter.Fill(Me.Res_dataDataSet.Orders)
    End Sub
End Class
