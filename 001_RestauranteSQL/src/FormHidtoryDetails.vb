''' <summary>
''' Lists order history and its detail lines, filling both tables on load, refreshing the detail
''' lines through ShowLinesOf when the selected order changes, and saving order edits back.
''' </summary>
Public Class FormHidtoryDetails

    Private Sub Orders_hitoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Orders_hitoryBindingNavigatorSaveItem.Click
        ' Commits the edit still open in the bound controls, so Update sees it.
        Me.Validate()
        Me.Orders_hitoryBindingSource.EndEdit()
        Me.Orders_hitoryTableAdapter.Update(Me.Res_dataDataSet.Orders_hitory)

    End Sub

    Private Sub FormHidtoryDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Any Fill failure is reported only as an outdated database, which can leave the
            ' tables partly filled.
            Me.Orders_hitory_DetailsTableAdapter.Fill(Me.Res_dataDataSet.Orders_hitory_Details)
            Me.Orders_hitoryTableAdapter.Fill(Me.Res_dataDataSet.Orders_hitory)

        Catch ex As Exception
            MsgBox("您的数据库版本不正确。请进入 设置，系统初始化，升级数据库")
        End Try


    End Sub

    Private Sub Orders_hitoryBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Orders_hitoryBindingSource.CurrentChanged
        ' FacturaID is the field that links each order to its detail lines.
        ShowLinesOf(Orders_hitoryBindingSource, Orders_hitory_DetailsBindingSource, "FacturaID")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FormHistorial.Show()
    End Sub
End Class
