''' <summary>
''' Shows the system log rows for one order id, filling the dataset through FillBy while a loading
''' form is on screen. Each arrow link opens a new window of this form for the neighbouring id and
''' calls lOID on it, so the current window stays open.
''' </summary>
Public Class FormSysLogAll_One_window

    Private Sub FormSysLogAll_One_window_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private oid_1 As Integer
    Sub lOID(ByVal oid As Integer)
        FormLoading.Show()
        ' Lets the loading form paint before the blocking fill starts.
        Application.DoEvents()
        Try
            Sys_log_AllTableAdapter.FillBy(Res_dataDataSet.Sys_log_All, oid)
            ' Set after the fill, and in the Catch when it fails; the arrows step from it, so order 42 opens 41 or
            ' 43.
            oid_1 = oid
            ' The shared Load_Order_id is reset only on success; after a failed fill it keeps the
            ' requested id.
            Load_Order_id = 0
        Catch ex As Exception
            oid_1 = oid
            MessageBox.Show(ex.Message)
        End Try
        FormLoading.Close()
    End Sub


    Private Sub LinkLabel2Left_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2Left.LinkClicked
        Try
            '载入前一条订单
            Load_Order_id = oid_1 - 1
            Dim logWindow As New FormSysLogAll_One_window
            logWindow.Show()

            ' The id is appended to the title, so opening order 41 gives the form's title plus "
            ' 41".
            logWindow.Text = logWindow.Text & "  " & Load_Order_id

            logWindow.lOID(Load_Order_id)
        Catch ex As Exception

        End Try


    End Sub

    Private Sub LinkLabel1Right_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1Right.LinkClicked

        Try
            '载入下一条订单
            Load_Order_id = oid_1 + 1
            Dim logWindow As New FormSysLogAll_One_window
            logWindow.Show()

            logWindow.Text = logWindow.Text & "  " & Load_Order_id

            logWindow.lOID(Load_Order_id)
        Catch ex As Exception

        End Try
    End Sub

End Class
