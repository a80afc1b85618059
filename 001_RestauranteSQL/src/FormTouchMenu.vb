Public Class FormTouchMenu

    
    Private Sub FormTouchMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class

''' <summary>
''' The product list of the touch order screen: its columns (ProductName_p, UserCode_p, CategoryIDD)
''' are FormTouchOrders' product grid.
''' </summary>
Partial Public Class FormTouchOrders

    Private Sub refreshListViewTable()
        Dim I As Integer
        Dim tmp As String
        ListViewTable.Items.Clear()
        For I = 0 To ProductsDataGridView.RowCount - 1
            tmp = ProductsDataGridView.Rows(I).Cells("ProductName_p").Value.ToString
            ' Names are cut to Mod2_PnameWords characters, e.g. 10 turns "Grilled Chicken" into
            ' "Grilled Ch".
            If tmp.Length > My.Settings.Mod2_PnameWords Then tmp = tmp.Substring(0, CInt(My.Settings.Mod2_PnameWords))
            If ListViewTable.View = View.LargeIcon Then
                ' The image key is the category ID only when that category's .jpg exists;
                ' otherwise image index 0 is used.
                If My.Computer.FileSystem.FileExists(AppPath & "\Images\" & ProductsDataGridView.Rows(I).Cells("CategoryIDD").Value.ToString & ".jpg") Then
                    ListViewTable.Items.Add(tmp, ProductsDataGridView.Rows(I).Cells("CategoryIDD").Value.ToString)
                Else
                    ListViewTable.Items.Add(tmp, 0)
                End If
            Else
                ' Other views prefix the user code, e.g. "[12]Soup".
                ListViewTable.Items.Add("[" & ProductsDataGridView.Rows(I).Cells("UserCode_p").Value.ToString & "]" & tmp, 0)
            End If
            ListViewTable.Items(I).ToolTipText = ProductsDataGridView.Rows(I).Cells("UserCode_p").Value.ToString
        Next
        ' An empty grid sets this to -1.
        HScrollBar1.Maximum = ProductsDataGridView.RowCount - 1
    End Sub
End Class
