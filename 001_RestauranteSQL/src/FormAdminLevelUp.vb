''' <summary>
''' A manager unlocks the order screen's locked edits: the password of another user with the
''' ReportHide right sets Authority_LevelUp and answers DialogResult.Yes; a wrong one is refused.
''' </summary>
Public Class FormAdminLevelUp

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Dim managers As New res_dataDataSet.ConfigDataTable
        Try
            Dim ta As New res_dataDataSetTableAdapters.ConfigTableAdapter
            ta.FillBy(managers, EmployeName)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        For Each m As DataRow In managers.Rows
            If m("UserPW").ToString = TextBoxPW.Text Then
                Authority_LevelUp = True
                TextBoxPW.Text = ""
                DialogResult = DialogResult.Yes
                Exit Sub
            End If
        Next
        MsgBox(multi_leng_str.FROM_PermissionDenied, MsgBoxStyle.Information, Text)
        TextBoxPW.SelectAll()
    End Sub
End Class
