' Builds a day report from three grids: payment modes, day money and per-order subtotals. Each
' grid is filled through its table adapter for the range held in the form's date1 and date2, and
' the form also shows totals and an order-detail panel. Every path that sets the range refills the
' grids and then calls total: refresh_day, the day button, the date dialog, the day combo and the
' fill-all button. total recomputes LabelTotal and LabelPer from the subtotal table. Function keys
' on the form forward to the buttons, and moving through the subtotal grid drives view, which
' loads the selected order's lines.
Imports DatagridViewAlexChow.Classes
Imports DatagridViewAlexChow


Partial Public Class FormDayReport
    Inherits System.Windows.Forms.Form

    Private WithEvents ProductName As System.Windows.Forms.DataGridViewTextBoxColumn


#Region " fill datagrid date "


    ''' <summary>
    ''' Uses date1 and date2 as they stand, except that date1 moves back one day before DelayHour,
    ''' so a business day that runs past midnight still covers the previous evening. For example, at
    ''' 02:30 on day 10 with DelayHour 6, date1 becomes day 9 and date2 stays day 10. refresh_day
    ''' resets both dates to today before calling this.
    ''' </summary>
    Private Sub ToolStripButtonday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonday.Click
        Dim today_str, to_day_str As String


        ' date2 is left alone, so the range becomes yesterday through today instead of a single
        ' day.
        If Now.Hour < My.Settings.DelayHour Then
            date1 = Today.Date.AddDays(-1)

        End If

        Me.Order_PayModeTableAdapter.FillByOrderDate(Me.Res_dataDataSet.Order_PayMode, date1, date2)
        Me.Order_DayMoneyTableAdapter.FillByOrderDate(Me.Res_dataDataSet.Order_DayMoney, date1, date2)
        ' day_report_fill_FID only selects which subtotal query runs; both take the same two
        ' dates.
        If My.Settings.day_report_fill_FID Then
            Me.Order_Subtotals_DayTableAdapter.FillBy2DatesFid(Me.Res_dataDataSet.Order_Subtotals_Day, date1, date2)
        Else
            Me.Order_Subtotals_DayTableAdapter.FillByOrderDate(Me.Res_dataDataSet.Order_Subtotals_Day, date1, date2)
        End If
        today_str = ""
        to_day_str = ""
        Try
            ' Formats 1 and 2 ("g" and "f") include the time of day, so midnight dates show a
            ' time. Any other setting leaves both strings empty, and the label is then blank.
            Select Case My.Settings.DateFormat
                Case 0
                    today_str = Format(date1, "d/M/yyyy")
                    to_day_str = Format(date2, "d/M/yyyy")
                Case 1
                    today_str = Format(date1, "g")
                    to_day_str = Format(date2, "g")
                Case 2
                    today_str = Format(date1, "f")
                    to_day_str = Format(date2, "f")
                Case Else
            End Select
        Catch ex As Exception
        End Try


        ToolStripLabel1.Text = today_str
        ' A range label appends the current clock time to the end date, marking the report as
        ' running up to now.
        If today_str <> to_day_str Then
            ToolStripLabel1.Text = "[ " & today_str & " ] - [ " & to_day_str & " " & Format(Now, "HH:mm") & " ]"
        End If
        Try
            total()
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "global functions"


    ''' <summary>
    ''' Maps function keys to the form's buttons through PerformClick, so each shortcut runs exactly
    ''' the same handler as a click.
    ''' </summary>
    Private Sub FormDayReport_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode

            Case Keys.F6
                ButtonMReport.PerformClick()
            Case Keys.F7
                ToolStripButtonFAll.PerformClick()
            Case Keys.F8
                Button1.PerformClick()
            Case Keys.F9
                ToolStripButtonday.PerformClick()
            Case Keys.F10
                ButtonSelectDate.PerformClick()

            ' Keys.Divide lets the numeric keypad's slash print as well as F11.
            Case Keys.F11, Keys.Divide
                ButtonPrint.PerformClick()
            Case Keys.Escape
                Me.Close()
            Case Keys.F12
                ButtonPrintDetails.PerformClick()
        End Select
    End Sub

#End Region

    Private Sub OrdersDataGridView_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles Order_Subtotals_DayDataGridView.DataBindingComplete

    End Sub

    ''' <summary>
    ''' Rewrites the stored status or document-type text in the named column into the UI culture's
    ''' language, one row at a time. Each row has its own Try, so a row whose cell is empty
    ''' (Nothing.ToString throws) is skipped without stopping the loop.
    ''' </summary>
    Public Sub trans_DataGridView(ByVal DataGridView As DataGridView, ByVal cell As String)

        For i As Integer = 0 To DataGridView.RowCount - 1
            Try
                With DataGridView
                    Dim item_str As String = ""
                    item_str = .Rows(i).Cells(cell).Value.ToString

                    ' The culture tag is matched exactly, so "en" matches only the neutral tag and
                    ' not "en-US". zh-CN and unlisted cultures keep the stored text.
                    Select Case Threading.Thread.CurrentThread.CurrentUICulture.IetfLanguageTag
                        Case "zh-CN"

                        Case "fr-FR"

                            Select Case item_str
                                Case "服务中"
                                    .Rows(i).Cells(cell).Value = "Pente"
                                Case "已结账"
                                    .Rows(i).Cells(cell).Value = "Deja payer"
                                Case "被注销"
                                    .Rows(i).Cells(cell).Value = "Effacé"
                                Case "未开单"
                                    .Rows(i).Cells(cell).Value = "Annulé"
                            End Select
                        Case "es-ES"
                            Select Case item_str
                                Case "服务中"
                                    .Rows(i).Cells(cell).Value = "Pendiente"
                                Case "已结账"
                                    .Rows(i).Cells(cell).Value = "Pagado"
                                Case "被注销"
                                    .Rows(i).Cells(cell).Value = "Borrado"
                                Case "未开单"
                                    .Rows(i).Cells(cell).Value = "Cancelado"
                            End Select

                        ' Only English also translates the order and transfer document types;
                        ' French and Spanish cover the four statuses.
                        Case "en"
                            Select Case item_str
                                Case "服务中"
                                    .Rows(i).Cells(cell).Value = "Pending"
                                Case "已结账"
                                    .Rows(i).Cells(cell).Value = "Paid"
                                Case "被注销"
                                    .Rows(i).Cells(cell).Value = "Erased"
                                Case "未开单"
                                    .Rows(i).Cells(cell).Value = "Canceled"
                                Case "订货单"
                                    .Rows(i).Cells(cell).Value = "Order"
                                Case "调货单"
                                    .Rows(i).Cells(cell).Value = "Transfer"
                                Case Else


                            End Select
                        Case Else


                    End Select


                End With
            Catch ex As Exception
            End Try
        Next i
    End Sub

    ''' <summary>
    ''' Refreshes the day report before applying the permission switches, so the grids are filled
    ''' even when the user lacks Authority_Config.
    ''' </summary>
    Private Sub FormDayReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The Body setting hides the persons column and both labels that show the person count.
        Order_Subtotals_DayDataGridView.Columns.Item("BodyDataGridViewTextBoxColumn").Visible = My.Settings.Body
        LabelPer.Visible = My.Settings.Body
        Label5.Visible = My.Settings.Body
        refresh_day()
        If My.Settings.PrintOrderDayDirectTranHistoria Then
            ToolStripButtonClearFac.Enabled = False
        End If
        ContextMenuStrip1.Enabled = Authority_Config
        ToolStripButton3.Enabled = Authority_Config
        ButtonMReport.Enabled = Authority_Config
        Button1.Enabled = Authority_Config
        ' Recomputes the clear button's state from both rules. This overrides the earlier
        ' assignment, so it stays disabled when direct-to-history printing is on even for a user
        ' with Authority_Config.
        ToolStripButtonClearFac.Enabled = Authority_Config AndAlso Not My.Settings.PrintOrderDayDirectTranHistoria
        ' Translates only the header texts; cell values are handled by trans_DataGridView.
        multi_leng_str.Trans_DataGridHeaderText(Order_Subtotals_DayDataGridView, My.Settings.Language)
        multi_leng_str.Trans_DataGridHeaderText(Order_DayMoneyDataGridView, My.Settings.Language)
        multi_leng_str.Trans_DataGridHeaderText(Order_PayModeDataGridView, My.Settings.Language)
        multi_leng_str.Trans_DataGridHeaderText(DataGridView1, My.Settings.Language)
    End Sub

#Region "day report data"

    ''' <summary>
    ''' Back to the business day: today, or from yesterday before DelayHour; then refills.
    ''' </summary>
    Public Sub refresh_day()
        ' Both dates are reset to midnight today so that the day button's delay shift starts from
        ' a known range.
        date1 = Now.Date
        date2 = Now.Date
        ToolStripButtonday_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Refills the three grids for date1 - date2 as they stand, then the totals.
    ''' </summary>
    Public Sub find_fle()
        ' Unlike the day button, there is no DelayHour shift and no current time in the label, and
        ' an exception from total is not caught here.
        Me.Order_PayModeTableAdapter.FillByOrderDate(Me.Res_dataDataSet.Order_PayMode, date1, date2)
        Me.Order_DayMoneyTableAdapter.FillByOrderDate(Me.Res_dataDataSet.Order_DayMoney, date1, date2)
        If My.Settings.day_report_fill_FID Then
            Me.Order_Subtotals_DayTableAdapter.FillBy2DatesFid(Me.Res_dataDataSet.Order_Subtotals_Day, date1, date2)
        Else
            Me.Order_Subtotals_DayTableAdapter.FillByOrderDate(Me.Res_dataDataSet.Order_Subtotals_Day, date1, date2)
        End If
        ' Always uses d/M/yyyy, ignoring the DateFormat setting.
        ToolStripLabel1.Text = Format(date1, "d/M/yyyy")
        If date1 <> date2 Then ToolStripLabel1.Text = "[ " & ToolStripLabel1.Text & " ] - [ " & Format(date2, "d/M/yyyy") & " ]"
        total()
    End Sub

    ''' <summary>
    ''' LabelTotal: the listed orders' sum without the cancelled ones (as ScalarQueryTotalyDate
    ''' counts); LabelPer: their persons (Body). The status is read as stored, before any
    ''' translation in the grid.
    ''' </summary>
    Public Sub total()
        Dim sum As Double = 0
        Dim per As Integer = 0
        For Each r As DataRow In Res_dataDataSet.Order_Subtotals_Day.Rows
            ' Deleted rows throw when their fields are read, so they are skipped first.
            If r.RowState = DataRowState.Deleted Then Continue For
            ' Reads the Original version when one exists, so a status cell rewritten for display
            ' still compares against the stored Chinese text. For example, with subtotals 12.5
            ' paid, 8 erased and 20 pending, and persons 2, 1 and 3, sum is 32.5 and per is 5.
            If r("Status", If(r.HasVersion(DataRowVersion.Original), DataRowVersion.Original, DataRowVersion.Current)).ToString = "被注销" Then Continue For
            ' Null SubTotal or Body values add nothing, and the values are added to the running
            ' totals through late-bound conversion.
            If Not r.IsNull("SubTotal") Then sum += r("SubTotal")
            If Not r.IsNull("Body") Then per += r("Body")
        Next
        LabelTotal.Text = FormatNumber2(sum)
        LabelPer.Text = per
    End Sub

    ''' <summary>
    ''' Shows the selected order's lines in GroupBoxDetails while it is visible.
    ''' </summary>
    Private Sub view()
        ' When the panel is hidden, nothing is loaded, so arrow-key navigation costs no query.
        If Not GroupBoxDetails.Visible Then Exit Sub
        Try
            ' If there is no current row or a cell is missing, the exception is swallowed and the
            ' panel keeps its old contents.
            With Order_Subtotals_DayDataGridView.CurrentRow
                TextBox1.Text = .Cells("OrderID").Value.ToString
                RequiredDateTextBox.Text = .Cells("OrderDate").FormattedValue.ToString
                StatusTextBox.Text = .Cells("Status").Value.ToString
                Me.Order_DetailsTableAdapter.FillByOrderID(Me.Res_dataDataSet.Order_Details, .Cells("OrderID").Value)
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Save()
        ' Validate commits the control being edited, and EndEdit pushes the binding source's
        ' pending row into the table; only then can Update see the change and write it.
        Me.Validate()
        Me.OrdersBindingSource.EndEdit()
        Me.OrdersTableAdapter.Update(Me.Res_dataDataSet.Orders)
    End Sub

#End Region

#Region "buttons"

    Private Sub ButtonMReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMReport.Click
        FormHistory.Show()
    End Sub

    Private Sub ButtonPrintDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintDetails.Click
        ' The day report with each order's lines; nothing is archived.
        Dim prnDetalles As Boolean = My.Settings.DayReportPrnDetalles
        My.Settings.DayReportPrnDetalles = True
        total()
        PrintTicket()
        My.Settings.DayReportPrnDetalles = prnDetalles
    End Sub

    Private Sub ButtonSelectDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelectDate.Click
        ' Cancelling the dialog leaves the current range and grids untouched.
        If FormSelectDate.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' Value.Date drops the picker's time, so the fill queries receive midnight dates.
        date1 = FormSelectDate.DateTimePicker1.Value.Date
        date2 = FormSelectDate.DateTimePicker2.Value.Date
        find_fle()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Item n is day n + 1 of this month.
        If ComboBox1.SelectedIndex < 0 OrElse ComboBox1.SelectedIndex >= Date.DaysInMonth(Now.Year, Now.Month) Then Exit Sub
        ' Selecting one day sets date1 and date2 to the same date, which gives the single-date
        ' label in find_fle.
        date1 = New Date(Now.Year, Now.Month, ComboBox1.SelectedIndex + 1)
        date2 = date1
        find_fle()
    End Sub

    Private Sub Order_Subtotals_DayDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Order_Subtotals_DayDataGridView.CellClick
        view()
    End Sub

    Private Sub Order_Subtotals_DayDataGridView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Order_Subtotals_DayDataGridView.KeyUp
        Select Case e.KeyCode
            ' Handled on KeyUp so the grid has already moved its current row before view reads it.
            Case Keys.Up, Keys.Down, Keys.PageUp, Keys.PageDown, Keys.Home, Keys.End
                view()
            Case Keys.Enter
                ' Enter toggles the panel; when it has just been hidden, view exits at once.
                GroupBoxDetails.Visible = Not GroupBoxDetails.Visible
                view()
            Case Keys.Delete
                ' Delete goes through the delete button so both paths share one handler.
                ToolStripButtonDel.PerformClick()
        End Select
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        FinancialForm.Show()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        FormDBorders.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FormDebugA.Show()
    End Sub

    ''' <summary>
    ''' Forwards to ToolStripButton4_Click with the same sender and arguments.
    ''' </summary>
    Private Sub ToolStripButtonDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonDel.Click
        ToolStripButton4_Click(sender, e)
    End Sub

    Private Sub ToolStripButtonFAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonFAll.Click
        ' Fills all rows with no date filter, but date1 and date2 are not changed, so a later
        ' find_fle returns to the previous range.
        Me.Order_PayModeTableAdapter.Fill(Me.Res_dataDataSet.Order_PayMode)
        Me.Order_DayMoneyTableAdapter.Fill(Me.Res_dataDataSet.Order_DayMoney)
        Me.Order_Subtotals_DayTableAdapter.Fill(Me.Res_dataDataSet.Order_Subtotals_Day)
        ' The label shows the button's own caption in place of a date range.
        ToolStripLabel1.Text = ToolStripButtonFAll.Text
        total()
    End Sub

    Private Sub ToolStripExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripExit.Click
        Me.Close()
    End Sub

    Private Sub Order_PayModeDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Order_PayModeDataGridView.CellDoubleClick
        FormOrder_PayMode.Show()
    End Sub

    Private Sub Order_DayMoneyDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Order_DayMoneyDataGridView.CellDoubleClick
        FormOrder_DayMoney.Show()
    End Sub

    Private Sub LabelTotal_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelTotal.DoubleClick
        FormDayTable.Show()
    End Sub

#End Region

End Class
