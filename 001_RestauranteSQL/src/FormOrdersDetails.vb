Public Class FormOrdersDetails

    Private Sub FormOrdersDetails_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Shows order oid's lines; ClearBeforeFill empties the previous order's rows first, so calls
    ''' never accumulate.
    ''' </summary>
    Public Sub loadf(ByVal oid As Integer)
        Try
            ' This line of code loads data into the 'Res_dataDataSet.Order_Details' table. You can move, or remove it, as needed.
            Me.Order_DetailsTableAdapter.FillByOrderID(Me.Res_dataDataSet.Order_Details, oid)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
