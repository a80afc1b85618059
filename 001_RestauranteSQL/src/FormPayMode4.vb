''' <summary>
''' Vouchers (代金券) handed over for the order: OK answers DialogResult.OK with their number in
''' NumericUpDown1. Layout, controls and the Cancel button's dialog result live in the designer
''' file.
''' </summary>
Public Class FormPayMode4

    Private Sub ButtonPayOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPayOk.Click
        DialogResult = DialogResult.OK
    End Sub
End Class
