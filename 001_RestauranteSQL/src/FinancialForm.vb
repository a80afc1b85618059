''' <summary>
''' Expenses and income (table ExpenseIncome), one tab each: Model tells them apart.
''' </summary>
Public Class FinancialForm

    Private Sub FinancialForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ExpenseIncomeTableAdapter.Fill(Me.Res_dataDataSet.ExpenseIncome)
        ' Only the date, the amount and the remark are shown.
        For Each g As DataGridView In New DataGridView() {ExpenseDataGridView, IncomeDataGridView}
            For Each c As DataGridViewColumn In g.Columns
                c.Visible = c.DataPropertyName = "Date" OrElse c.DataPropertyName = "Value1" OrElse c.DataPropertyName = "Remark"
            Next
        Next
    End Sub

    Private Sub DataGridView_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles ExpenseDataGridView.DefaultValuesNeeded, IncomeDataGridView.DefaultValuesNeeded
        ' A new row takes its tab's kind, so that it stays in that tab's filter.
        e.Row.Cells("Model").Value = If(sender Is ExpenseDataGridView, "支出", "收入")
        e.Row.Cells("Date").Value = Today
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Me.Validate()
        Me.ExpenseBindingSource.EndEdit()
        Me.IncomeBindingSource.EndEdit()
        Me.ExpenseIncomeTableAdapter.Update(Me.Res_dataDataSet.ExpenseIncome)
    End Sub
End Class
