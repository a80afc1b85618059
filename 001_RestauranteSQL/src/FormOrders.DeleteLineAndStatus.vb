' Handlers for the orders form. The delete button removes the selected order-detail line after a
' series of guards: the new-record row, a read-only printed row under the no-change setting, and
' the delete-line permission lock. It then recalculates the total and moves the cursor to the last
' row. The status combo copies its mapped text into a label, and a status-bar label toggles the
' cook-notes column.
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Imports System.Management
Imports System.drawing.Printing
Imports System.Drawing.text

Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

    Private Delegate Sub initDelegate()
    Private Delegate Sub TestDelegate()
    Private Sub ButtonDelLine_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDelLine.Click
        Try

            ' The empty last line stands in for the new-record row, which is no line to remove.
            If Order_DetailsDataGridView.CurrentRow.Index = Order_DetailsDataGridView.RowCount - 1 Then Exit Sub
            ' The current row's read-only flag is read here so a locked row can be kept under the
            ' setting below.
            Dim readR As Boolean = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentCell.RowIndex).ReadOnly


            If My.Settings.PrintedNoChgOrdersDetails = True And readR = True Then Exit Sub

            ' The delete-line lock is checked only when the discount/delete lock is on and the
            ' user lacks raised authority. A denial is reported in the status strip.
            If My.Settings.OrderDtoAndDelLock = True And Authority_LevelUp = False Then
                If My.Settings.OrderDelLineLock Then
                    MsgToolStripStatusLabel.Text = multi_leng_str.FROM_PermissionDenied

                    Exit Sub

                End If
            End If

            Try
                If (Order_DetailsDataGridView.RowCount > 1) And Not Order_DetailsDataGridView.CurrentRow.Index = Order_DetailsDataGridView.RowCount Then
                    If IsNumeric(LabelPrintRow.Text) Then
                        ' The print marker is pulled back when it points at or beyond the removed
                        ' line. For example, with RowCount 5 and current index 2, a marker of 3
                        ' exceeds 0, so it becomes 2.
                        If CDbl(LabelPrintRow.Text) > Order_DetailsDataGridView.CurrentRow.Index - 2 Then
                            LabelPrintRow.Text = Order_DetailsDataGridView.RowCount - 3
                        End If
                    End If

                    ' The line goes from the order's table (Mono's RemoveAt on the bound grid only
                    ' takes the grid's row away), and the total follows.
                    Order_DetailsBindingSource.RemoveAt(Order_DetailsDataGridView.CurrentCell.RowIndex)
                    Orders_Ptotal()
                    Try
                        Order_DetailsDataGridView.Focus()
                        ' The cursor is parked on column 0 of the last row so it does not stay on
                        ' the removed index. Focus errors are ignored.
                        Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView.Item(0, Order_DetailsDataGridView.RowCount - 1)
                    Catch ex As Exception

                    End Try

                End If
            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try
    End Sub


    Private Sub StatusComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusComboBox.SelectedIndexChanged
        Try
            ' Any failure in the text mapping leaves LabelStatus unchanged.
            LabelStatus.Text = StatusTxtFromComboBoxTEXT(StatusComboBox.Text)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ToolStripStatusLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel2.Click

        Order_DetailsDataGridView.Columns("CookStr").Visible = Not Order_DetailsDataGridView.Columns("CookStr").Visible

    End Sub
End Class
