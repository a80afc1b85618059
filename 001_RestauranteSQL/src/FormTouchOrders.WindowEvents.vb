' Handles the order window's closing, first load and each reload. On closing it commits any
' pending grid edit, can trigger cook printing, and saves an order that has lines. It then does
' one of three things: it lets the form close without storing its size, it hides the form and
' refills both tables with parameter 0, or it stores the size and lets the close proceed. Load and
' load_orders each start a thread whose only work is a call through Invoke, so init and
' init_Categories run on the UI thread. The TouchOrderingS1 flag, set on hide, keeps both the
' closing handler and load_orders from saving that order a second time.
Partial Public Class FormTouchOrders
    Inherits System.Windows.Forms.Form

    Private Sub FormTouchOrders_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Stopped first so it cannot tick during the save and hide that follow.
        TimerBak.Enabled = False
        Try
            ' Focusing the grid and calling EndEdit pushes an in-progress cell edit into the
            ' binding source so Save sees it; if the commit throws, the edit is cancelled instead.
            Order_DetailsDataGridView.Focus()
            Try
                Me.Order_DetailsBindingSource.EndEdit()

            Catch ex As Exception
                Order_DetailsDataGridView.CancelEdit()
            End Try
            ' Moves the current cell to the last column of the last row; any failure here, such as
            ' an empty grid where RowCount - 1 is -1, is swallowed by the outer Try.
            Me.Order_DetailsDataGridView.CurrentCell = Me.Order_DetailsDataGridView(Me.Order_DetailsDataGridView.ColumnCount - 1, Me.Order_DetailsDataGridView.RowCount - 1)
        Catch ex As Exception

        End Try

        ' And is not short-circuiting, so both operands are evaluated; cook printing is skipped
        ' when status index 3 is selected.
        If My.Settings.CookPrn And (StatusComboBox.SelectedIndex <> 3) Then
            ButtonCook.PerformClick()
        End If
        LabelShipCity.Text = ""
        ' An order without lines is not saved. When TouchOrderingS1 is set, the order was already
        ' saved and cleared on the last hide.
        If (Me.Order_DetailsDataGridView.RowCount > 0 And TouchOrderingS1 = False) Then
            Save()
        End If

        ' The table refresh that load_orders disabled is re-enabled before the checks below, so it
        ' is on again even when the close is then cancelled.
        FormTouchMain.TimerRefresh_table.Enabled = True
        ' Cancelling here stops the rest of the handler: the size is not stored and the window
        ' is not hidden.
        If Error_Save = True Then
            MsgBox("不能关闭")
            e.Cancel = True
            Exit Sub
        End If
        ' With OrderStay on and CloseForm false, the handler returns without setting e.Cancel, so
        ' the form closes normally but its size is not stored.
        If My.Settings.OrderStay And (CloseForm = False) Then
            Exit Sub
        Else
            FormTouchMain.ToolStripStatusLabel7.Text = " ----"
        End If
        My.Settings.OrdersWindowSizeW = Me.Width
        My.Settings.OrdersWindowSizeH = Me.Height


        ' The close is turned into a hide: the flags mark the order as already saved, both tables
        ' are refilled with parameter 0 in place of the current order, and e.Cancel keeps the
        ' instance alive for reuse.
        If My.Settings.TouchOrderingStayMem And (cange_leng = False) Then
            '没改变语言,隐藏窗口
            wantDelOrder = False
            PanelInput1.Visible = False
            TouchOrdering = False
            TouchOrderingS1 = True
            Try
                Me.OrdersTableAdapter.FillBy(Me.Res_dataDataSet.Orders, 0)
                Me.Order_DetailsTableAdapter.FillByOrderID(Me.Res_dataDataSet.Order_Details, 0)
            Catch ex As Exception

            End Try

            e.Cancel = True
            Me.Hide()
            Exit Sub
        End If
    End Sub

    Private Sub FormMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Startinit only marshals init back through Invoke, so init runs on the UI thread once
        ' that thread processes messages after Load.
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf Startinit)
        thread.Start()
    End Sub
    Private Delegate Sub initDelegate()
    Private Sub Startinit()
        Me.Invoke(New initDelegate(AddressOf init))
    End Sub
    Private Sub init()

        If My.Settings.CatalogoPIC Then
            TabControl_Categories.ImageList = ImageList1
        End If
        org_title = Me.Text
        ProductsDataGridView.Columns("ProductName2").Visible = My.Settings.CookChnName
        If My.Settings.IGIC Then
            CheckBoxAttach.Text = "+5%IGIC[INS]"
        End If

        If My.Settings.OrderWinMax Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.Width = My.Settings.OrdersWindowSizeW
            Me.Height = My.Settings.OrdersWindowSizeH
            ' A non-normal window state is reset to Normal, and a negative Top or Left is first
            ' moved to 10.
            If Me.WindowState <> FormWindowState.Normal Then
                If Me.Top < 0 Then
                    Me.Top = 10
                End If
                If Me.Left < 0 Then
                    Me.Left = 10
                End If
                Me.WindowState = FormWindowState.Normal
            End If

        End If
        ' Price and product-name cells are editable only when Test2 is set.
        Order_DetailsDataGridView.Columns("UnitPrice_Orders").ReadOnly = Not My.Settings.Test2
        Order_DetailsDataGridView.Columns("ProductName_Orders").ReadOnly = Not My.Settings.Test2

        If My.Settings.OrdersUseNumeric Then

        Else
            ' "N0" shows quantities with no decimals and group separators, for example 1500 as
            ' "1,500" under en-US.
            Order_DetailsDataGridView.Columns("Quantity_Orders").DefaultCellStyle.Format = "N" & 0
        End If

        If My.Settings.Language = "es-ES" Then
            Label_status.Visible = True

        End If
    End Sub
    Public Sub load_orders()

        ' Fonts are rebuilt from the current settings on every reload.
        TabControl_Categories.Font = New System.Drawing.Font("Arial", My.Settings.Mod2_CataloFontSize, FontStyle.Bold)
        ListViewTable.Font = New System.Drawing.Font("Arial", My.Settings.Mod2_PnameFontSize, FontStyle.Bold)
        Me.Text = org_title
        FormTouchMain.TimerRefresh_table.Enabled = False
        FormTouch_Pay.TextBoxChange.Text = "0.00"
        ComboBoxDiscunt.SelectedIndex = 0
        TextBoxDiscunt.Text = ""
        TextBoxEmploye.Enabled = True

        PanelInput1.Visible = False
        PanelInput2.Visible = False
        PanelInput3.Visible = False
        If Orders_type = "tel" Then

            PanelTakeAway.Visible = True

        Else
            PanelTakeAway.Visible = False

        End If


        ' With StayMem on, an order saved on the last hide has TouchOrderingS1 set and is skipped;
        ' otherwise any lines in the grid are saved before reloading.
        If My.Settings.TouchOrderingStayMem Then
            If Me.Order_DetailsDataGridView.RowCount > 0 And TouchOrderingS1 = False Then

                Save()

            End If
        Else
            If Me.Order_DetailsDataGridView.RowCount > 0 Then

                Save()

            End If
        End If


        ' Same pattern as Load: the thread only invokes init_Categories back onto the UI thread.
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf Startinit_Categories)
        thread.Start()


    End Sub
    Private Delegate Sub TestDelegate()
    Private Sub Startinit_Categories()
        Me.Invoke(New TestDelegate(AddressOf init_Categories))
    End Sub
End Class
