' Keeps a list of street names in the StreeName1 table of a dataset, shown in a grid and backed by
' a table adapter. Load fills the table, and the navigator's save button commits grid edits
' through the adapter; closing the form runs that same save. Import reads a text file line by line
' and inserts each line straight into the database, and export writes the grid's names to a file,
' one per line. Delete collects the IDs of the selected rows, deletes each one by query, then
' refills the table, as import does after its inserts.
Imports Microsoft.VisualBasic.FileIO

Public Class FormStreeName
    ''' <summary>
    ''' Last path chosen in either file dialog, shared by import and export and used in their
    ''' messages.
    ''' </summary>
    Dim filename As String
    Dim AppPath As String = Application.StartupPath
    Dim strOutputData As String = ""
    Dim CRLF As String = vbCrLf


    Private Sub StreeNameBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StreeNameBindingNavigatorSaveItem.Click

        Try
            Me.Validate()
            Me.StreeNameBindingSource.EndEdit()
            ' A new line left empty is dropped, not saved.
            For Each line As DataRow In Me.res_dataDataSet.StreeName1.Select("StreeName = ''", "", DataViewRowState.Added)
                line.Delete()
            Next
            Me.StreeName1TableAdapter.Update(Me.res_dataDataSet.StreeName1)
        Catch ex As Exception
            MsgBox("新添加的资料出了点问题,请检查一下." + CRLF + CRLF + ex.Message)
        End Try

    End Sub

    Private Sub FormStreeName_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Unsaved grid edits are written on close, and a failed save only shows the message; the
        ' close still goes ahead.
        StreeNameBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Sub FormStreeName_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.StreeName1TableAdapter.Fill(Me.res_dataDataSet.StreeName1)

    End Sub

    Private Sub ButtonFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFile.Click
        Try
            If OpenFileDialog.ShowDialog = DialogResult.OK Then
                filename = OpenFileDialog.FileName
                Dim l As Integer
                Dim fd As Integer
                Using MyReader As New FileIO.TextFieldParser(filename)
                    ProgressBar1.Visible = True
                    Me.Refresh()
' Each pass through this label reads one line, and fd counts every line read, including those
' whose insert fails.
first:
                    Dim sLine As String = MyReader.ReadLine()
                    fd = fd + 1
                    Try
                        ' The bar's Maximum is not set here, so it wraps to 0 near its limit, and
                        ' any out-of-range value is swallowed so progress display never stops the
                        ' import.
                        If ProgressBar1.Value = ProgressBar1.Maximum - 1 Then ProgressBar1.Value = 0
                        ProgressBar1.Value = fd

                    Catch ex As Exception

                    End Try

                    Try
                        Dim FacturacionNumero As Integer = 1

                        Try
                            ' The ID for the new row comes from this query; if the query throws, 1
                            ' is used.
                            FacturacionNumero = StreeName1TableAdapter.ScalarQueryID
                        Catch ex As Exception

                        End Try

                        Me.StreeName1TableAdapter.InsertQuery(sLine, FacturacionNumero)

                        ' l counts only inserts that succeeded, so 10 lines with 2 failed inserts
                        ' give fd = 10 and l = 8 in the final message.
                        l = l + 1
                    Catch ex As Exception

                    End Try

                    ' The first line is read before any end check, and the loop repeats until the
                    ' parser reports no more data.
                    If MyReader.EndOfData = False Then
                        GoTo first

                    End If
                End Using
                ' The inserts bypassed the dataset, so the grid shows the new names only after
                ' this refill.
                Me.StreeName1TableAdapter.Fill(Me.res_dataDataSet.StreeName1)
                MsgBox("导入到文件" & filename & "完成。" & CRLF & "成功导入" & fd & "条记录中的" + l.ToString + "条。", , "数据导入")
            End If
        Catch ex As Exception
            MsgBox("文件不存在或者格式不能识别" + ex.Message)
        End Try
        ProgressBar1.Visible = False
    End Sub

    Private Sub ButtonExprot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExprot.Click
        Try
            If SaveFileDialog.ShowDialog = DialogResult.OK Then
                filename = SaveFileDialog.FileName
                ProgressBar1.Visible = True
                ' The grid has no new-record row, so the data rows are 0 to RowCount - 1.
                ProgressBar1.Maximum = StreeNameDataGridView.RowCount - 1
                Me.Refresh()
                Dim exports As String = ""
                Dim fd As Integer
                For fd = 0 To StreeNameDataGridView.RowCount - 1
                    If exports <> "" Then
                        ' Names are joined with CRLF between them and no trailing newline, so rows
                        ' A, B, C give "A" CRLF "B" CRLF "C".
                        exports = exports & CRLF & StreeNameDataGridView.Rows(fd).Cells("StreeName").Value.ToString
                    Else
                        exports = StreeNameDataGridView.Rows(fd).Cells("StreeName").Value
                    End If

                    Try
                        ProgressBar1.Value = fd
                    Catch ex As Exception
                        ProgressBar1.Value = 0

                    End Try
                Next
                ' False makes this overwrite any existing file rather than append.
                My.Computer.FileSystem.WriteAllText(filename, exports, False)
                ' After the loop fd is RowCount, the number of rows exported: 5 grid rows give
                ' fd = 5 names.
                MsgBox("导出到文件" & filename & "完成。" & CRLF & "成功导出" & fd & "条记录。", , "数据导出")
            End If
        Catch ex As Exception
            MsgBox("文件不存在或者格式不能识别")
        End Try
        ProgressBar1.Visible = False
    End Sub

    Private Sub ButtonESC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonESC.Click
        Me.Close()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's grid keeps no new-record row: a new street is an empty line added to the list
        ' and typed into.
        Dim line As DataRow = res_dataDataSet.StreeName1.NewRow()
        line("StreeName") = ""
        res_dataDataSet.StreeName1.Rows.Add(line)
        ' Moving the current cell to the last grid row puts the cursor in the new empty row.
        StreeNameDataGridView.CurrentCell = StreeNameDataGridView.Item("StreeName", StreeNameDataGridView.RowCount - 1)
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If MsgBox("确认删除?", MsgBoxStyle.YesNo, "操作") = MsgBoxResult.No Then
            Exit Sub
        End If
        ' The array has one slot more than there are rows, so j cannot pass its bounds even if
        ' every row is selected.
        Dim selected(StreeNameDataGridView.Rows.Count) As Integer
        Try
            ProgressBar1.Maximum = StreeNameDataGridView.Rows.Count - 1
            ProgressBar1.Visible = True


            Dim i, j As Integer
            For i = 0 To StreeNameDataGridView.Rows.Count - 1
                Dim FID As Object = StreeNameDataGridView.Rows(i).Cells(1).Value
                ' A row counts as selected only when its cell in column 1 is selected.
                If StreeNameDataGridView.Rows(i).Cells(1).Selected = True Then
                    Application.DoEvents()
                    ProgressBar1.Value = i
                    Try
                        ' IDs come from the "编号" column; a row whose value cannot be read is
                        ' skipped and not counted in j.
                        selected(j) = StreeNameDataGridView.Rows(i).Cells("编号").Value
                        j = j + 1
                    Catch ex As Exception

                    End Try

                End If


            Next
            ProgressBar1.Maximum = j
            For i = 0 To j - 1
                Application.DoEvents()

                ProgressBar1.Value = i
                ' Deletion runs against the database by ID, so the grid shows nothing removed
                ' until the Fill below.
                StreeName1TableAdapter.DeleteQuery1(selected(i))
            Next
            ProgressBar1.Visible = False
            StreeName1TableAdapter.Fill(Me.res_dataDataSet.StreeName1)

        Catch ex As Exception
            ' A failing delete ends the loop, so later IDs are not deleted, earlier calls have
            ' already run, and the table is not refilled.
            MsgBox("该商品库存大于0或者有账目关联。 " + ex.Message, MsgBoxStyle.Information, "删除商品操作")
            ProgressBar1.Visible = False
        End Try

    End Sub

    Private Sub StreeNameDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles StreeNameDataGridView.CellContentClick

    End Sub
End Class
