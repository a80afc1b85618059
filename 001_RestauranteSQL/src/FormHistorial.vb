' Displays order history with its detail lines, loading both tables when the form opens and
' passing both binding sources and FacturaID to ShowLinesOf whenever the current history row
' changes. Two toolbar buttons run adapter queries and then refill both tables so the bound data
' matches the database. Oid is set on load and offered as the default in the reset prompt.
Imports System.Windows.Forms.DataGridView
Public Class FormHistorial
    Dim Oid As Integer = 1

    Private Sub Orders_hitoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Orders_hitoryBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.Orders_hitoryBindingSource.EndEdit()
        Me.Orders_hitoryTableAdapter.Update(Me.Res_dataDataSet.Orders_hitory)

    End Sub

    Private Sub FormHistorial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each fill is wrapped separately, so a failing fill does not stop the form from opening
        ' or block the other fills.
        Try
            Me.Orders_hitory_DetailsTableAdapter.Fill(Me.Res_dataDataSet.Orders_hitory_Details)
        Catch ex As Exception

        End Try
        Try
            Me.Orders_hitoryTableAdapter.Fill(Me.Res_dataDataSet.Orders_hitory)
        Catch ex As Exception

        End Try
        Try
            Oid = OrdersTableAdapter.ScalarQueryOrderID
            ' If ScalarQueryOrderID returns 57, Oid becomes 56.
            Oid = Oid - 1
        Catch ex As Exception
            ' On failure Oid falls back to 1 and the error is shown.
            Oid = 1
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub Orders_hitoryBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Orders_hitoryBindingSource.CurrentChanged
        ShowLinesOf(Orders_hitoryBindingSource, Orders_hitory_DetailsBindingSource, "FacturaID")
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim oidText As String = InputBox("请输入新的OID，目前日报表的OID是", "重设OID", Oid.ToString)
        Dim newOid As Integer
        ' Text that is not an integer exits here before any query runs.
        If Not Integer.TryParse(oidText, newOid) Then Exit Sub
        Orders_hitoryTableAdapter.UpdateQueryNewStartOrderID(newOid)
        MsgBox("完成")
        Orders_hitory_DetailsTableAdapter.Fill(Res_dataDataSet.Orders_hitory_Details)
        Orders_hitoryTableAdapter.Fill(Res_dataDataSet.Orders_hitory)
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Orders_hitory_DetailsTableAdapter.DeleteQuery()
        MsgBox("完成")
        Orders_hitory_DetailsTableAdapter.Fill(Res_dataDataSet.Orders_hitory_Details)
        Orders_hitoryTableAdapter.Fill(Res_dataDataSet.Orders_hitory)
    End Sub
End Class
