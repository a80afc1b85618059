''' <summary>
''' Expenses and income (table ExpenseIncome), one tab each: Model tells them apart.
''' </summary>
Public Class FinancialForm

    Private Sub FinancialForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ExpenseIncomeTableAdapter.Fill(Me.Res_dataDataSet.ExpenseIncome)
        EmptyLine("支出")
        EmptyLine("收入")
    End Sub

    ' Only the date, the amount and the remark are shown, also when Mono builds a grid's columns again as its tab is first shown.
    Private Sub DataGridView_ColumnAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs) Handles ExpenseDataGridView.ColumnAdded, IncomeDataGridView.ColumnAdded
        e.Column.Visible = e.Column.DataPropertyName = "Date" OrElse e.Column.DataPropertyName = "Value1" OrElse e.Column.DataPropertyName = "Remark"
    End Sub

    ''' <summary>
    ''' Mono's grid keeps no new-record row, so each tab ends in an empty line of its kind (which
    ''' keeps it in that tab's filter), dated today, that an expense or income is typed into.
    ''' </summary>
    Private Sub EmptyLine(ByVal kind As String)
        Dim line As DataRow = Res_dataDataSet.ExpenseIncome.NewRow()
        line("Model") = kind
        line("Date") = Today
        Res_dataDataSet.ExpenseIncome.Rows.Add(line)
    End Sub

    Private Sub DataGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ExpenseDataGridView.CellValueChanged, IncomeDataGridView.CellValueChanged
        ' A value typed into the empty last line brings the next one.
        If e.RowIndex = sender.RowCount - 1 Then EmptyLine(If(sender Is ExpenseDataGridView, "支出", "收入"))
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Me.Validate()
        Me.ExpenseBindingSource.EndEdit()
        Me.IncomeBindingSource.EndEdit()
        ' New lines without an amount (the empty last lines) are not saved.
        Me.ExpenseIncomeTableAdapter.Update(Me.Res_dataDataSet.ExpenseIncome.Select("Value1 IS NOT NULL", "", DataViewRowState.Added))
        Me.ExpenseIncomeTableAdapter.Update(Me.Res_dataDataSet.ExpenseIncome.Select("", "", DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted))
    End Sub
End Class
