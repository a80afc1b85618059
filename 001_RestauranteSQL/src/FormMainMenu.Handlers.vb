' Event handlers for the main window: it restores and saves its size, shows toolbar and menu items
' according to the logged-in user's rights, and keeps the list of open orders current. The refresh
' runs from Timer2 once at startup, then from TimerRefresh_table, on activation and when the
' tables list gets focus. Deactivate stops that timer and Activated starts it again. Keys, clicks
' and menu items in the input box, tables list and grids go to shared helpers, which get
' res_dataDataSet and False. Title, set in Load, is the base caption that refresh_table restores
' or extends with an error.
Partial Public Class FormMainMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Three of these adapters go to FillTables in refresh_table, together with res_dataDataSet and
    ''' ListViewTable.
    ''' </summary>
    Private WithEvents OrderingMainTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.OrderingMainTableAdapter
    Private WithEvents CustomersTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.CustomersTableAdapter
    Private WithEvents OrdersTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.OrdersTableAdapter
    Private WithEvents OrderingMain1TableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.OrderingMain1TableAdapter
    Private WithEvents CompanyName As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Sub FormMainMenu_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Leaving the window pauses periodic refreshing unless MainAlwaysRefesh is set;
        ' FormMenu_Activated turns the timer back on.
        If My.Settings.MainAlwaysRefesh = False Then TimerRefresh_table.Enabled = False
    End Sub

    Private Sub FormMainMenu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.OrdersWindowSizeMainW = Me.Width
        My.Settings.OrdersWindowSizeMainH = Me.Height
        My.Settings.Save()
        ' The window size is written and saved before the closing animation and Application.Exit,
        ' so the size persists even when closing continues into shutting down the whole
        ' application.
        ' user32 does not exist under Mono: there the call throws and the window closes unanimated.
        Try
            AnimateWindow(Me.Handle, 500, 589824)
        Catch ex As Exception
        End Try
        ' Application.Exit raises FormClosing again on every open form, including this one.
        ' cange_leng makes sure the exit sequence runs only on the first pass and the re-entrant
        ' call just returns.
        If cange_leng = False Then
            cange_leng = True
            ' With TouchOrderingStayMem on, any ordering window flagged as open by OrderingS1 or
            ' TouchOrderingS1 is closed explicitly before the application exits.
            If My.Settings.TouchOrderingStayMem = True Then
                If OrderingS1 = True Then FormOrders.Close()
                If TouchOrderingS1 = True Then FormTouchOrders.Close()
            End If
            Application.Exit()
        End If
    End Sub

    Private Sub FormMainMenu_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Escape
                Try
                Catch ex As Exception
                End Try
            ' PageDown clicks ToolStripButtonCajon only when CashDWhenImped is False, then puts
            ' focus back on the input box.
            Case Keys.PageDown
                Try
                    If My.Settings.CashDWhenImped = False Then Me.ToolStripButtonCajon.PerformClick()
                    TxtBoxInput.Focus()
                Catch ex As Exception
                End Try
            Case Keys.F1
                FormReUseFac.Show()
            ' Any other key sends focus to TxtBoxInput, so typing anywhere on the form goes into
            ' the input box.
            Case Else
                TxtBoxInput.Focus()
        End Select
    End Sub


    Public Sub Rights()
        ' End stops the process at once, without raising FormClosing, so the window size is not
        ' saved on this path.
        If LoginOK = False Then
            End
        End If
        ContextMenuStrip1.Enabled = True
        ToolStripStatusLabelEmployee.Text = EmployeName
        管理ToolStripMenuItem.Visible = Authority_Config
        ToolStripButtonConfig.Visible = Authority_Config

        日报表ToolStripMenuItem.Visible = Authority_ReportDay
        日报表ToolStripMenuItem.Enabled = Authority_ReportDay
        ' Hidden menu items also get Enabled set to the same right. The toolbar buttons set only
        ' Visible, except Product and Client.
        ToolStripButtonReport.Visible = Authority_ReportDay

        月报表ToolStripMenuItem.Visible = Authority_ReportMonth
        月报表ToolStripMenuItem.Enabled = Authority_ReportMonth
        ' The Financial button and its separator follow Authority_Config, not
        ' Authority_ReportMonth.
        ToolStripButtonFinancial.Visible = Authority_Config
        ToolStripSeparator12.Visible = Authority_Config

        VIP卡管理ToolStripMenuItem.Visible = Authority_Config

        销售排行榜ToolStripMenuItem.Visible = Authority_OrderList
        费用及收入ToolStripMenuItem.Visible = Authority_OrderList

        销售排行榜ToolStripMenuItem.Enabled = Authority_OrderList
        费用及收入ToolStripMenuItem.Enabled = Authority_OrderList

        ' The delete right is copied into DelDB for code outside this method to read.
        DelDB = Authority_DelDB

        库存ToolStripMenuItem.Visible = Authority_EditProduct
        库存ToolStripMenuItem.Enabled = Authority_EditProduct
        ToolStripButtonProduct.Visible = Authority_EditProduct
        ToolStripButtonProduct.Enabled = Authority_EditProduct
        '客戶管理..........|.
        客户ToolStripMenuItem.Visible = Authority_EditCustomer
        ToolStripButtonClient.Visible = Authority_EditCustomer
        客户ToolStripMenuItem.Enabled = Authority_EditCustomer
        ToolStripButtonClient.Enabled = Authority_EditCustomer

    End Sub

    Private Sub TimerDatetime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerDatetime.Tick
        Try
            ToolStripStatusLabelDatetime.Text = Now.ToString()
            ' The tick also refreshes the server/database label, so a changed SQLServerName or
            ' SQLDB_name shows on the next tick.
            ToolStripStatusLabel3.Text = My.Settings.SQLServerName + "/" + My.Settings.SQLDB_name
        Catch ex As Exception
        End Try
    End Sub


    Private Sub FormMenu_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, before the refresh.
        ToolStripButtonCajon.Text = TransLabel(ToolStripButtonCajon.Text, "AvPag")
        refresh_table()
        If TimerRefresh_table.Enabled = False Then TimerRefresh_table.Enabled = True
    End Sub

    Private Sub FormMainMenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The caption is kept before any refresh can change it. For example, with Title "Main" and
        ' a failing fill with message "timeout", the caption becomes "Main  timeout". The next
        ' successful refresh puts back "Main", so error text never piles up.
        Title = Me.Text
        ToolStripStatusLabelDVver.Text = DBver
        Me.Width = My.Settings.OrdersWindowSizeMainW
        Me.Height = My.Settings.OrdersWindowSizeMainH
        ' ContextMenuStrip derives from ToolStrip, so the menu bar, the toolbar and both context
        ' menus pass their items to HookItems with Menu_Click.
        For Each s As ToolStrip In New ToolStrip() {MenuStrip1, ToolStrip1, ContextMenuStrip1, ContextMenuStrip2}
            HookItems(AddressOf Menu_Click, s.Items)
        Next
        ' Applies the layout named by ComboBox1's initial text; later changes go through
        ' ComboBox1_SelectedIndexChanged.
        TableLayout(ListViewTable, ComboBox1.Text)
        TimerDatetime.Enabled = True
    End Sub

    Private Sub Menu_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MenuClick(sender, Me, res_dataDataSet, ListViewTable, False)
    End Sub

    ''' <summary>
    ''' Reads the open orders into the tables list and both grids; a failure shows in the title.
    ''' </summary>
    Public Sub refresh_table()
        Try
            FillTables(res_dataDataSet, CustomersTableAdapter, OrderingMainTableAdapter, OrderingMain1TableAdapter, ListViewTable)
            If Title IsNot Nothing Then Me.Text = Title
        Catch ex As Exception
            ' With & a Nothing Title counts as an empty string, so the error message still shows.
            Me.Text = Title & "  " & ex.Message
        End Try
    End Sub

    Private Sub TimerRefresh_table_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerRefresh_table.Tick
        refresh_table()
    End Sub

    ' Timer2 ticks once, when the window is up.
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' It disables itself first so it fires only once, then hands periodic refreshing to
        ' TimerRefresh_table.
        Timer2.Enabled = False
        refresh_table()
        TimerRefresh_table.Enabled = True
        TxtBoxInput.Focus()
    End Sub

    Private Sub TxtBoxInput_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtBoxInput.KeyDown
        ' Suppressing the key press stops Enter and Escape from reaching KeyPress or the text, but
        ' KeyUp still fires, so InputKeyUp sees them.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Escape Then e.SuppressKeyPress = True
    End Sub

    Private Sub TxtBoxInput_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtBoxInput.KeyPress
        ' Only letters, digits and control characters such as Backspace pass. For example, "A7" is
        ' accepted, while a space or "-" is dropped. IsLetterOrDigit also accepts non-Latin
        ' letters.
        If Not Char.IsLetterOrDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub

    ' The order opens on KeyUp so that the key's release does not land in the order window.
    Private Sub TxtBoxInput_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtBoxInput.KeyUp
        InputKeyUp(TxtBoxInput, e, res_dataDataSet, False)
    End Sub

    Private Sub TxtBoxInput_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtBoxInput.TextChanged
        InputChanged(TxtBoxInput, ListViewTable)
    End Sub

    Private Sub ListViewTable_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewTable.GotFocus
        refresh_table()
    End Sub

    Private Sub ListViewTable_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListViewTable.KeyPress
        ListKeyPress(ListViewTable, TxtBoxInput, e, res_dataDataSet, False)
    End Sub

    Private Sub ListViewTable_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListViewTable.MouseClick
        ListMouseClick(ListViewTable, e, res_dataDataSet, False)
    End Sub

    Private Sub DataGridView1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' RowIndex is -1 for the header row, so header clicks open nothing.
        If e.RowIndex >= 0 Then OpenGridRow(DataGridView1, res_dataDataSet, False)
    End Sub

    Private Sub OrderingMainDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OrderingMainDataGridView.KeyDown
        ' Marking Enter handled in KeyDown stops the grid from acting on it there, so the current
        ' row is still selected when KeyUp opens it.
        If e.KeyCode = Keys.Enter Then e.Handled = True
    End Sub

    Private Sub OrderingMainDataGridView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OrderingMainDataGridView.KeyUp
        If e.KeyCode = Keys.Enter Then OpenGridRow(OrderingMainDataGridView, res_dataDataSet, False)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        TableLayout(ListViewTable, ComboBox1.Text)
    End Sub

    ''' <summary>
    ''' Clicking either label returns focus to the input box.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click, ToolStripStatusLabelNav.Click
        TxtBoxInput.Focus()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        关于ToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripStatusLabelMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabelMenu.Click
        ' Cursor.Position is in screen coordinates, which is what Show(Point) expects here.
        ContextMenuStrip1.Show(Cursor.Position)
    End Sub

End Class
