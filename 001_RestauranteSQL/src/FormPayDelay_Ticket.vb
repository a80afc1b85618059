''' <summary>
''' Fills the dataset's delayed-payment summary, order and order-detail tables from their table
''' adapters each time the form loads.
''' </summary>
Public Class FormPayDelay_Ticket

    Private Sub FormPayDelay_Ticket_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Orders_pay_delay_sumaTableAdapter.Fill(Me.Res_dataDataSet.Orders_pay_delay_suma)
        Me.Orders_pay_delayTableAdapter.Fill(Me.Res_dataDataSet.Orders_pay_delay)
        Me.Orders_pay_delay_DetailsTableAdapter.Fill(Me.Res_dataDataSet.Orders_pay_delay_Details)
    End Sub
End Class
