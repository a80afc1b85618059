''' <summary>
''' The invoice header of the open order (Orders.txtInvoice): the customer's name, tax number and
''' address as its invoice prints them. OK keeps it in the order, which the order form saves.
''' </summary>
Public Class FormFacInfo

    Private Order As DataRowView

    Private Sub FormFacInfo_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Order = Nothing
        For Each f As Form In Application.OpenForms
            If TypeOf f Is FormOrders AndAlso f.Visible Then Order = CType(f, FormOrders).OrdersBindingSource.Current
            If TypeOf f Is FormTouchOrders AndAlso f.Visible Then Order = CType(f, FormTouchOrders).OrdersBindingSource.Current
        Next
        If Order IsNot Nothing Then TextBoxInvoice.Text = Order("txtInvoice").ToString
        TextBoxInvoice.Focus()
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        If Order IsNot Nothing Then Order("txtInvoice") = TextBoxInvoice.Text
        DialogResult = DialogResult.OK
    End Sub
End Class
