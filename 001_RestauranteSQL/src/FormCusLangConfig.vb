''' <summary>
''' Edits the DSP_CONFIG table of Res_dataDataSet through Lang_CONFIGDataGridView. The table is
''' loaded with FillLING on Load and written back with Update when the form closes. A reset clears a
''' TransString row, rebuilds multi_leng_str and reloads the grid, and ExpExcel exports the grid.
''' </summary>
Public Class FormCusLangConfig

    Private Sub DSP_CONFIGBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Validate()
        DSP_CONFIGBindingSource.EndEdit()
        DSP_CONFIGTableAdapter.Update(Res_dataDataSet.DSP_CONFIG)

    End Sub

    Private Sub FormCusLangConfig_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Validate and EndEdit commit the current cell edit into the table before Update writes
        ' it. A failed write cancels the close, so unsaved edits stay on screen.
        Try

            Me.Validate()
            DSP_CONFIGBindingSource.EndEdit()
            DSP_CONFIGTableAdapter.Update(Res_dataDataSet.DSP_CONFIG)
        Catch ex As Exception
            MsgBox("数据格式错误。" & vbCrLf & ex.Message)
            e.Cancel = True
        End Try

    End Sub

    Private Sub FormCusLangConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            DSP_CONFIGTableAdapter.FillLING(Me.Res_dataDataSet.DSP_CONFIG)
            ' Headers are set after the fill. Columns 1 to 9 get labels numbered 0 to 8, and
            ' column 0 keeps its own header.
            Lang_CONFIGDataGridView.Columns(1).HeaderText = "0 " & "西班牙语(Español)"
            Lang_CONFIGDataGridView.Columns(2).HeaderText = "1 " & "法语(Français" & ChrW(&H200E) & ")"
            Lang_CONFIGDataGridView.Columns(3).HeaderText = "2 " & "简体中文(Simple Chinese)"
            Lang_CONFIGDataGridView.Columns(4).HeaderText = "3 " & "波兰语"
            Lang_CONFIGDataGridView.Columns(5).HeaderText = "4 " & "加泰罗尼亚语(Català)"
            Lang_CONFIGDataGridView.Columns(6).HeaderText = "5 " & "德语(Deutsch)"
            Lang_CONFIGDataGridView.Columns(7).HeaderText = "6 " & "意大利语(Italiana)"
            Lang_CONFIGDataGridView.Columns(8).HeaderText = "7 " & "英文(English)"
            Lang_CONFIGDataGridView.Columns(9).HeaderText = "8 " & "葡萄牙语(Português)"

        Catch ex As Exception
            MsgBox("数据加载错误。" & vbCrLf & ex.Message)
            ' BeginInvoke queues Close so it runs after Load returns instead of inside it.
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
        End Try

    End Sub
    Private Sub ButtonExp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExp.Click
        ExpExcel(Lang_CONFIGDataGridView, "Lang_ " & Now, 1, False, False, False, False)
    End Sub

    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click

        ' Only Retry resets; Abort and Ignore leave everything unchanged.
        If MsgBox("Click Retry to Reset to default", MsgBoxStyle.AbortRetryIgnore) = MsgBoxResult.Retry Then
            SQL_quiry1("update TransString set String2=''  WHERE String1 like N'LANG_Lang_ver'", False)
            ' The IIf yields the setting itself in both branches, so 0 gives 0 and 3 gives 3.
            multi_leng_str = New ClassTicketStr(CInt(IIf(My.Settings.PrintTicketLang1 = 0, 0, My.Settings.PrintTicketLang1)))
            DSP_CONFIGTableAdapter.FillLING(Me.Res_dataDataSet.DSP_CONFIG)
        End If
    End Sub
End Class
