''' <summary>
''' Selecting an order row re-filters the dish grid through chained binding sources.
''' </summary>
Public Class FormPayDelay_Ticket

    Private Sub FormPayDelay_Ticket_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
