''' <summary>
''' Loads the Order_DayMoney table into the form's dataset when the form opens.
''' </summary>
Public Class FormOrder_DayMoney

    Private Sub FormOrder_DayMoney_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Order_DayMoneyTableAdapter.Fill(Me.Res_dataDataSet.Order_DayMoney)

    End Sub
End Class
