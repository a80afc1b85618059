''' <summary>
''' Lists the Orders rows that FillByReUseFac returns for "ReUsar" and changes them through
''' UpdateQueryResUseFac. A nonzero number typed in the text box, confirmed by Enter or the button,
''' is passed to that query twice along with "ReUsar". The link runs the same query for every listed
''' row, using the row's value and an empty string. Each path runs the query, then Save, then
''' reloads the grid, so the grid matches the stored data.
''' </summary>
Public Class FormReUseFac

    ''' <summary>
    ''' Validate and EndEdit push pending grid edits into the dataset before Update writes it to the
    ''' database. Any exception is ignored, so a failed save shows no message.
    ''' </summary>
    Private Sub Save()
        Try
            Me.Validate()
            OrdersBindingSource.EndEdit()
            OrdersTableAdapter.Update(Res_dataDataSet.Orders)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormReUseFac_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.OrdersTableAdapter.FillByReUseFac(Me.Res_dataDataSet.Orders, "ReUsar")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Save()
        Me.Close()
    End Sub

    Private Sub TextBoxReUseFac_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxReUseFac.KeyDown
        If e.KeyCode = Keys.Enter And TextBoxReUseFac.Text.Length > 0 Then
            ' AndAlso ensures the comparison with 0 runs only after IsNumeric passes, so text such
            ' as "abc" is never converted. The box is emptied whether or not the number was used:
            ' "0" is skipped, while "12" runs the query.
            If IsNumeric(TextBoxReUseFac.Text) AndAlso TextBoxReUseFac.Text <> 0 Then
                Try
                    OrdersTableAdapter.UpdateQueryResUseFac(TextBoxReUseFac.Text, "ReUsar", TextBoxReUseFac.Text)
                    Save()
                    OrdersTableAdapter.FillByReUseFac(Me.Res_dataDataSet.Orders, "ReUsar")
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            TextBoxReUseFac.Text = ""
        End If

    End Sub

    Private Sub TextBoxReUseFac_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxReUseFac.TextChanged

    End Sub

    Private Sub ButtonReUseFac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReUseFac.Click
        If TextBoxReUseFac.Text.Length > 0 Then
            If IsNumeric(TextBoxReUseFac.Text) AndAlso TextBoxReUseFac.Text <> 0 Then
                Try
                    OrdersTableAdapter.UpdateQueryResUseFac(TextBoxReUseFac.Text, "ReUsar", TextBoxReUseFac.Text)
                    Save()
                    OrdersTableAdapter.FillByReUseFac(Me.Res_dataDataSet.Orders, "ReUsar")
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            TextBoxReUseFac.Text = ""
        End If
    End Sub

    Private Sub OrdersDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OrdersDataGridView.CellContentClick

    End Sub

    Private Sub OrdersDataGridView_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles OrdersDataGridView.CellMouseClick

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            For i As Integer = 0 To OrdersDataGridView.RowCount - 1
                ' Reads each row's key from the "DataGridViewTextBoxColumn9" cell, which is
                ' converted to Integer.
                Dim Cid As Integer = OrdersDataGridView.Rows(i).Cells("DataGridViewTextBoxColumn9").Value
                OrdersTableAdapter.UpdateQueryResUseFac(Cid, "", Cid)
            Next

            Save()
            OrdersTableAdapter.FillByReUseFac(Me.Res_dataDataSet.Orders, "ReUsar")
            TextBoxReUseFac.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
