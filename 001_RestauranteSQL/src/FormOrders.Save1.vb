' Saves an order and its line items from the form's typed DataSet to the database. When the Test3
' setting is on, saveSQL does the whole job. Otherwise pending edits are committed and each table
' is split by GetChanges into deleted, added and modified copies. Those copies go through the two
' table adapters, order rows before line rows. AcceptChanges then marks the DataSet clean,
' failures are recorded through Set_log_sale, an optional message box and a monthly text file, and
' every copy is disposed.
Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form


    Private Sub Save1()
        Dim _addedDataTable As res_dataDataSet.OrdersDataTable = Nothing
        Dim _addedDataTable1 As res_dataDataSet.Order_DetailsDataTable = Nothing
        If My.Settings.Test3 Then
            saveSQL()
        Else
            Me.Validate()
            ' Edits must reach the DataSet before GetChanges runs, or the last typed value would
            ' be missing from the change sets.
            EndOrderEdit()
            Try
                Order_DetailsBindingSource.EndEdit()
            Catch E As Exception
                ' A line row that cannot end its edit goes back to its earlier values instead of
                ' stopping the save.
                Order_DetailsDataGridView.CancelEdit()
            End Try

            Dim _changedDataTable As res_dataDataSet.OrdersDataTable = Nothing
            Dim _changedDataTable1 As res_dataDataSet.Order_DetailsDataTable = Nothing

            ' GetChanges returns copies, or Nothing when no row has that state, which is why each
            ' Update below is guarded. Updating a copy leaves the rows in Res_dataDataSet marked
            ' as pending, so AcceptChanges is still needed afterwards.
            _changedDataTable = CType(Res_dataDataSet.Orders.GetChanges(DataRowState.Deleted), res_dataDataSet.OrdersDataTable)
            _addedDataTable = CType(Res_dataDataSet.Orders.GetChanges(DataRowState.Added), res_dataDataSet.OrdersDataTable)
            Dim _changedDataTable2 As res_dataDataSet.OrdersDataTable = CType(Res_dataDataSet.Orders.GetChanges(DataRowState.Modified), res_dataDataSet.OrdersDataTable)
            _changedDataTable1 = CType(Res_dataDataSet.Order_Details.GetChanges(DataRowState.Deleted), res_dataDataSet.Order_DetailsDataTable)
            _addedDataTable1 = CType(Res_dataDataSet.Order_Details.GetChanges(DataRowState.Added), res_dataDataSet.Order_DetailsDataTable)
            Dim _changedDataTable3 As res_dataDataSet.Order_DetailsDataTable = CType(Res_dataDataSet.Order_Details.GetChanges(DataRowState.Modified), res_dataDataSet.Order_DetailsDataTable)

            Try
                If (_changedDataTable IsNot Nothing) Then
                    Me.OrdersTableAdapter.Update(_changedDataTable)
                End If

                If (_addedDataTable IsNot Nothing) Then
                    Me.OrdersTableAdapter.Update(_addedDataTable)
                End If

                If (_changedDataTable2 IsNot Nothing) Then
                    Me.OrdersTableAdapter.Update(_changedDataTable2)
                End If


                ' A line failure is logged and the order is written again through saveSQL, as
                ' Save does, before AcceptChanges.
                Try


                    If (_changedDataTable1 IsNot Nothing) Then
                        Me.Order_DetailsTableAdapter.Update(_changedDataTable1)
                    End If

                    If (_addedDataTable1 IsNot Nothing) Then
                        Me.Order_DetailsTableAdapter.Update(_addedDataTable1)
                    End If

                    If (_changedDataTable3 IsNot Nothing) Then
                        Me.Order_DetailsTableAdapter.Update(_changedDataTable3)
                    End If
                Catch ex1 As Exception
                    If My.Settings.Debug Then
                        MsgBox("Update failed [Orders_Details]更新记录失败 ,请在挂单界面调单 ", MsgBoxStyle.OkOnly, "数据存储出现问题")
                    End If
                    Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {save1 [Orders_Details]更新记录失败}", SubtotalLabel1.Text)


                    Try
                        ' The file name joins year and month without padding, so month 3 gives a
                        ' name ending in 3__CheckOut.txt and month 11 one ending in
                        ' 11__CheckOut.txt. A write error here is swallowed so that the saveSQL
                        ' fallback still runs.
                        My.Computer.FileSystem.WriteAllText(AppPath & "\" & Now.Year & Now.Month & "__CheckOut.txt", Now & "--订单号--   " & OrderIDTextBox.Text & "    -客户号/台号-    " & CustomerIDTextBox.Text & "    - [Save1()]" & ex1.Message & vbCrLf, True)
                    Catch ex As Exception

                    End Try
                    saveSQL()
                End Try

                ' This is reached after a clean line update or after the saveSQL fallback, and it
                ' clears the row states in both tables so the same changes are not sent again.
                Res_dataDataSet.AcceptChanges()
            Catch ex As Exception

                ' A failure in the Orders updates, in saveSQL or in AcceptChanges lands here, so
                ' AcceptChanges is skipped and the rows in the DataSet keep their pending state.
                Try
                    My.Computer.FileSystem.WriteAllText(AppPath & "\" & Now.Year & Now.Month & "__CheckOut.txt", Now & "--订单号--   " & OrderIDTextBox.Text & "    -客户号/台号-    " & CustomerIDTextBox.Text & "     - [Save1().AcceptChanges]" & ex.Message & vbCrLf, True)
                Catch ex1 As Exception

                End Try

                If My.Settings.Debug Then
                    MsgBox("Update failed  " & ex.Message, MsgBoxStyle.OkOnly, "数据存储出现问题")
                End If
                Set_log_sale(OrderIDTextBox.Text, "(" & My.Computer.Name & ")" & TextBoxEmploye.Text & " {save1 数据存储出现问题}", SubtotalLabel1.Text)

            Finally
                ' Disposal runs whether or not the updates succeeded, and each copy may be Nothing
                ' when no row had that state.
                If (_changedDataTable IsNot Nothing) Then
                    _changedDataTable.Dispose()
                End If

                If (_addedDataTable IsNot Nothing) Then
                    _addedDataTable.Dispose()
                End If


                If (_changedDataTable2 IsNot Nothing) Then
                    _changedDataTable2.Dispose()
                End If


                If (_changedDataTable1 IsNot Nothing) Then
                    _changedDataTable1.Dispose()
                End If

                If (_addedDataTable1 IsNot Nothing) Then
                    _addedDataTable1.Dispose()
                End If


                If (_changedDataTable3 IsNot Nothing) Then
                    _changedDataTable3.Dispose()
                End If

            End Try
        End If
    End Sub

End Class
