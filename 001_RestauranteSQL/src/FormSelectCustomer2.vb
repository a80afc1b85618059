''' <summary>
''' Loads customer rows into the form's dataset when it opens, and closes when Select is clicked.
''' </summary>
Public Class FormSelectCustomer2

    Private Sub FormSelectCustomer2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomersTableAdapter.FillBy1(Me.Res_dataDataSet.Customers)
    End Sub

    Private Sub ButtonSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelect.Click
        ' Only closes the form; this handler stores or returns nothing itself.
        Me.Close()
    End Sub
End Class
