''' <summary>
''' The main window in touch mode (My.Settings.Touch). It shares its tables list, order opening
''' and menu items with FormMainMenu through ModuleMainWindow, and opens orders in FormTouchOrders.
''' </summary>
Partial Public Class FormTouchMain

    Private Sub FormTouchMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Title = Me.Text
        For Each s As ToolStrip In New ToolStrip() {MenuStrip1, ToolStrip1, ContextMenuStrip1, ContextMenuStrip2}
            HookItems(AddressOf Menu_Click, s.Items)
        Next
        TableLayout(ListViewTable, ComboBox1.Text)
        TimerDatetime.Enabled = True
    End Sub

    Private Sub Menu_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MenuClick(sender, Me, res_dataDataSet, ListViewTable, True)
    End Sub

    ''' <summary>Applies the logged-in user's rights, as FormMainMenu.Rights does.</summary>
    Public Sub Rights()
        If LoginOK = False Then
            End
        End If
        ContextMenuStrip1.Enabled = True
        ToolStripStatusLabelEmployee.Text = EmployeName
        管理ToolStripMenuItem.Visible = Authority_Config
        ToolStripButtonConfig.Visible = Authority_Config
        ButtonConfig.Visible = Authority_Config
        日报表ToolStripMenuItem.Visible = Authority_ReportDay
        ToolStripButtonReport.Visible = Authority_ReportDay
        Button3.Visible = Authority_ReportDay
        月报表ToolStripMenuItem.Visible = Authority_ReportMonth
        Button4.Visible = Authority_ReportMonth
        ToolStripButtonFinancial.Visible = Authority_Config
        ToolStripSeparator12.Visible = Authority_Config
        VIP卡管理ToolStripMenuItem.Visible = Authority_Config
        销售排行榜ToolStripMenuItem.Visible = Authority_OrderList
        费用及收入ToolStripMenuItem.Visible = Authority_OrderList
        DelDB = Authority_DelDB
        库存ToolStripMenuItem.Visible = Authority_EditProduct
        ToolStripButtonProduct.Visible = Authority_EditProduct
        客户ToolStripMenuItem.Visible = Authority_EditCustomer
        ToolStripButtonClient.Visible = Authority_EditCustomer
    End Sub

    ''' <summary>Reads the open orders into the tables list and both grids.</summary>
    Public Sub refresh_table()
        Try
            FillTables(res_dataDataSet, CustomersTableAdapter, OrderingMainTableAdapter, OrderingMain1TableAdapter, ListViewTable)
            If Title IsNot Nothing Then Me.Text = Title
        Catch ex As Exception
            Me.Text = Title & "  " & ex.Message
        End Try
    End Sub

    Private Sub TimerRefresh_table_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerRefresh_table.Tick
        refresh_table()
    End Sub

    ' Timer2 ticks once, when the window is up.
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
        refresh_table()
        TimerRefresh_table.Enabled = True
        TxtBoxInput.Focus()
    End Sub

    Private Sub TimerDatetime_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerDatetime.Tick
        Try
            ToolStripStatusLabelDatetime.Text = Now.ToString()
            ToolStripStatusLabel3.Text = My.Settings.SQLServerName + "/" + My.Settings.SQLDB_name
            DateTimePicker1.Value = Now
            ToolStripStatusLabelBloqNum.Visible = Control.IsKeyLocked(Keys.NumLock)
        Catch ex As Exception
        End Try
    End Sub

    ' The keypad: each key's last letter is what it types.
    Private Sub ButtonPad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPad_Num0.Click, ButtonPad_Num1.Click, ButtonPad_Num2.Click, ButtonPad_Num3.Click, ButtonPad_Num4.Click, ButtonPad_Num5.Click, ButtonPad_Num6.Click, ButtonPad_Num7.Click, ButtonPad_Num8.Click, ButtonPad_Num9.Click, ButtonPad_A.Click, ButtonPad_B.Click, ButtonPad_C.Click, ButtonPad_D.Click
        TxtBoxInput.Text &= sender.Name.Substring(sender.Name.Length - 1)
    End Sub

    Private Sub ButtonPad_BS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPad_BS.Click
        If TxtBoxInput.TextLength > 0 Then TxtBoxInput.Text = TxtBoxInput.Text.Substring(0, TxtBoxInput.TextLength - 1)
    End Sub

    Private Sub ButtonPad_Esc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPad_Esc.Click, ButtonDel.Click
        TxtBoxInput.Text = ""
    End Sub

    Private Sub ButtonPad_Enter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPad_Enter.Click
        OpenInput(TxtBoxInput, res_dataDataSet, True)
    End Sub

    Private Sub ButtonFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFind.Click
        客户列表ToolStripMenuItem.PerformClick()
    End Sub

    Private Sub TxtBoxInput_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtBoxInput.GotFocus
        TxtBoxInput.SelectionStart = TxtBoxInput.TextLength
    End Sub

    Private Sub TxtBoxInput_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtBoxInput.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Escape Then e.SuppressKeyPress = True
    End Sub

    Private Sub TxtBoxInput_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtBoxInput.KeyPress
        If Not Char.IsLetterOrDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub

    Private Sub TxtBoxInput_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtBoxInput.KeyUp
        InputKeyUp(TxtBoxInput, e, res_dataDataSet, True)
    End Sub

    Private Sub TxtBoxInput_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtBoxInput.TextChanged
        InputChanged(TxtBoxInput, ListViewTable)
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter
        TxtBoxInput.Focus()
    End Sub

    ' A table selected with the keys shows its number in the input box.
    Private Sub ListViewTable_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewTable.SelectedIndexChanged
        If ListViewTable.SelectedItems.Count > 0 Then TxtBoxInput.Text = ListViewTable.SelectedItems(0).Text
    End Sub

    Private Sub ListViewTable_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListViewTable.KeyPress
        ListKeyPress(ListViewTable, TxtBoxInput, e, res_dataDataSet, True)
    End Sub

    Private Sub ListViewTable_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListViewTable.MouseClick
        ListMouseClick(ListViewTable, e, res_dataDataSet, True)
    End Sub

    Private Sub DataGridView1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseClick
        If DataGridView1.HitTest(e.X, e.Y).RowIndex >= 0 Then OpenGridRow(DataGridView1, res_dataDataSet, True)
    End Sub

    Private Sub OrderingMainDataGridView_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles OrderingMainDataGridView.CellMouseClick
        If e.RowIndex >= 0 Then OpenGridRow(OrderingMainDataGridView, res_dataDataSet, True)
    End Sub

    Private Sub OrderingMainDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OrderingMainDataGridView.KeyDown
        If e.KeyCode = Keys.Enter Then e.Handled = True
    End Sub

    Private Sub OrderingMainDataGridView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OrderingMainDataGridView.KeyUp
        If e.KeyCode = Keys.Enter Then OpenGridRow(OrderingMainDataGridView, res_dataDataSet, True)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        TableLayout(ListViewTable, ComboBox1.Text)
    End Sub

    ' The big buttons, for when the menu and tool bar are hidden (TouchMainShow1/2): Button1 logs
    ' in another user, Button2 opens the cash drawer; on the third tab ButtonConfig, Button3 (day
    ' report), Button4 (month report) and Button6 (exit).
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        LoginToolStripMenuItem.PerformClick()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ToolStripButtonCajon.PerformClick()
    End Sub

    Private Sub ButtonConfig_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonConfig.Click
        设置ToolStripMenuItem.PerformClick()
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        日报表ToolStripMenuItem.PerformClick()
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        月报表ToolStripMenuItem.PerformClick()
    End Sub

    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        退出ToolStripMenuItem.PerformClick()
    End Sub

End Class
