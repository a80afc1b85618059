Public Class FormStock

    Private Sub FormStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty box is no value, as in FormTouchOrders: Mono's bindings refuse it for a number,
        ' and the refusal cancels the closing.
        For Each b As Binding In ProductsBindingSource.CurrencyManager.Bindings
            AddHandler b.Parse, AddressOf EmptyIsNull
        Next
    End Sub

    Public Sub stock(ByVal pid As Integer, ByVal sto As Integer)
        ' The text boxes are bound to this row, so their Text holds its values.
        ProductsTableAdapter.FillByProductID(Res_dataDataSet.Products, pid)
        Try
            If (Not IsNumeric(UnitsInStockTextBox.Text)) Then
                UnitsInStockTextBox.Text = 0
            End If
            If (Not IsNumeric(UnitsOnOrderTextBox.Text)) Then
                UnitsOnOrderTextBox.Text = 0
            End If
        Catch ex As Exception

        End Try

        Try
            If (IsNumeric(TextBoxReorderLevel.Text)) Then
                ' Stock 10, sto 2, level 1.5 gives 7.
                UnitsInStockTextBox.Text = CDbl(UnitsInStockTextBox.Text) - CInt(sto) * CDbl(TextBoxReorderLevel.Text)
            Else
                UnitsInStockTextBox.Text = CDbl(UnitsInStockTextBox.Text) - CInt(sto)
            End If
        Catch ex As Exception
            UnitsInStockTextBox.Text = -sto
        End Try

        Try
            UnitsOnOrderTextBox.Text = CDbl(UnitsOnOrderTextBox.Text) + CInt(sto)
        Catch ex As Exception
            UnitsOnOrderTextBox.Text = sto
        End Try
        ' Values are read back from the text boxes; an On Order total beyond Short range
        ' throws to the caller, and nothing is saved.
        ProductsTableAdapter.UpdateQueryStock(CDec(UnitsInStockTextBox.Text), CShort(UnitsOnOrderTextBox.Text), CInt(pid))

    End Sub
End Class
