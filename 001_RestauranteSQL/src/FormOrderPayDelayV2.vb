''' <summary>
''' Shows delayed-payment orders and their detail rows from a typed DataSet, saves header edits, and
''' offers a button that empties both tables on the server. Load fills both tables; the save button
''' writes changes to Orders_pay_delay only; the clear button deletes details first, then headers,
''' closes the form and refills the DataSet.
''' </summary>
Public Class FormOrderPayDelayV2

    Private Sub Orders_pay_delayBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Orders_pay_delayBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Validate and EndEdit move the pending edit into the DataTable so that Update sees it.
        Me.Orders_pay_delayBindingSource.EndEdit()
        Me.Orders_pay_delayTableAdapter.Update(Me.Res_dataDataSet.Orders_pay_delay)

    End Sub

    Private Sub FormOrderPayDelayV2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Orders_pay_delayTableAdapter.Fill(Me.Res_dataDataSet.Orders_pay_delay)
        Me.Orders_pay_delay_DetailsTableAdapter.Fill(Me.Res_dataDataSet.Orders_pay_delay_Details)


    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim connection As New System.Data.SqlClient.SqlConnection(My.Settings.ConnectionString)
        connection.Open()
        Dim sqlcmd As New System.Data.SqlClient.SqlCommand
        sqlcmd.Connection = connection
        sqlcmd.CommandTimeout = 600000

        Try
            ' Each delete has its own Try, so a failure here is shown and the header delete still
            ' runs.
            sqlcmd.CommandText = "delete from Orders_pay_delay_Details"
            sqlcmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            sqlcmd.CommandText = "delete from  Orders_pay_delay"
            sqlcmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        sqlcmd.Dispose()
        connection.Close()
        Me.Close()
        Me.Orders_pay_delayTableAdapter.Fill(Me.Res_dataDataSet.Orders_pay_delay)
        Me.Orders_pay_delay_DetailsTableAdapter.Fill(Me.Res_dataDataSet.Orders_pay_delay_Details)

    End Sub

End Class
