''' <summary>
''' Fills the dataset's Order_PayMode table through its table adapter when the form loads.
''' </summary>
Public Class FormOrder_PayMode

    Private Sub FormOrder_PayMode_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Order_PayModeTableAdapter.Fill(Me.Res_dataDataSet.Order_PayMode)

    End Sub
End Class
