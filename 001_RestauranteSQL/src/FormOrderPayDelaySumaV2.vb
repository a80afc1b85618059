''' <summary>
''' Shows a summary grid of customer totals above grids of their orders and order lines, all filled
''' from one dataset by three table adapters. Moving through the summary filters the orders by the
''' customer's phone, and moving through the orders hands the current order to ShowLinesOf with the
''' details source and the "OrderID" column. The pay button opens a payment dialog for the current
''' summary row and then refills all three tables. The customer button narrows the summary to one
''' phone.
''' </summary>
Public Class FormOrderPayDelaySumaV2
    Private Sub FormOrderPayDelaySumaV2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The order and detail grids follow the selected customer (the CurrentChanged handlers).
        Me.Orders_pay_delay_sumaTableAdapter.Fill(Me.Res_dataDataSet.Orders_pay_delay_suma)
        Me.Orders_pay_delayTableAdapter.Fill(Me.Res_dataDataSet.Orders_pay_delay)
        Me.Orders_pay_delay_DetailsTableAdapter.Fill(Me.Res_dataDataSet.Orders_pay_delay_Details)
    End Sub

    Private Sub Orders_pay_delay_sumaBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Orders_pay_delay_sumaBindingSource.CurrentChanged
        ' Mono's grids show nothing through the relations: each lower grid is bound to its table
        ' and shows the current customer's orders (by phone), then the current order's lines.
        Dim row As DataRowView = Orders_pay_delay_sumaBindingSource.Current
        ' With no current row the filter becomes CustomerID = '', which hides every order; a phone
        ' like O'Neil becomes 'O''Neil' so the quote can't end the filter string.
        Orders_pay_delayBindingSource.Filter = "CustomerID = '" & If(row Is Nothing, "", "" & row("Phone")).Replace("'", "''") & "'"
    End Sub

    Private Sub Orders_pay_delayBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Orders_pay_delayBindingSource.CurrentChanged
        ShowLinesOf(Orders_pay_delayBindingSource, Orders_pay_delay_DetailsBindingSource, "OrderID")
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ' An empty or non-numeric PhoneD cell, or no current row, throws here and only the
            ' message box below shows it.
            Dim PhoneD As Integer = CInt(Orders_pay_delay_sumaDataGridView.CurrentRow.Cells("PhoneD").Value)
            My.Forms.FormOrderPayDelay_Pay.cid_load(PhoneD)
            My.Forms.FormOrderPayDelay_Pay.TextBoxTTOTAL.Text = ModuleMain.FormatNumber2(CDbl(Orders_pay_delay_sumaDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumnTotal").Value)).ToString()
            My.Forms.FormOrderPayDelay_Pay.ShowDialog()
            My.Forms.FormOrderPayDelay_Pay.Close()
            ' Refilling after the dialog makes the grids show whatever the payment changed.
            Me.Orders_pay_delay_DetailsTableAdapter.Fill(Me.Res_dataDataSet.Orders_pay_delay_Details)
            Me.Orders_pay_delayTableAdapter.Fill(Me.Res_dataDataSet.Orders_pay_delay)
            Me.Orders_pay_delay_sumaTableAdapter.Fill(Me.Res_dataDataSet.Orders_pay_delay_suma)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButtonClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonClient.Click
        ' Debts are kept by phone, so the chosen customer's phone filters the list.
        My.Forms.FormSelectCustomer2.ShowDialog()
        ' This runs even if the dialog was cancelled, so the combo box's current text still sets
        ' the filter.
        Me.Orders_pay_delay_sumaBindingSource.Filter = "Phone = '" & My.Forms.FormSelectCustomer2.CompanyNameComboBox.Text.Replace("'", "''") & "'"
    End Sub

    Private Sub ToolStripButtonFinancial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonFinancial.Click
    End Sub

    Private Sub ToolStripButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonExit.Click
        Me.Close()
    End Sub


End Class
