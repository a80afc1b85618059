' Wires the order form's window-level events: activation relabels a few controls, key presses are
' mapped to form actions, and closing saves the order and then either closes or hides the form.
' Every key press first stops TimerBak and then runs one action picked by the key code: closing,
' customer or table entry, discount, notes, printing, payment, or toggling the menu search panel.
' On closing, steps run in a fixed order: restore permissions, select the last grid row,
' optionally print to the kitchen, then Save. A failed save, or a set Error_Save, keeps the form
' open. Load defers init through a worker thread that posts it back to the UI thread.
Imports Printing = System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Threading
Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

    Public WithEvents TimerClose As System.Windows.Forms.Timer
    Public WithEvents TimerIMP As System.Windows.Forms.Timer
    Public WithEvents Timer_MenuID As System.Windows.Forms.Timer

    ''' <summary>
    ''' Runs every time the form gains focus; each control's current text and a key string go
    ''' through TransLabel, and the result replaces the text.
    ''' </summary>
    Private Sub FormOrders_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ButtonMenu.Text = TransLabel(ButtonMenu.Text, "RePag")
        ButtonSave.Text = TransLabel(ButtonSave.Text, "AvPag")
        CheckBoxAttach.Text = TransLabel(CheckBoxAttach.Text, "INS")
        ToolStripStatusLabel2.Text = TransLabel(ToolStripStatusLabel2.Text, "FIN")
        ToolStripStatusLabel2.Text = TransLabel(ToolStripStatusLabel2.Text, "INICIO")

    End Sub

    ''' <summary>
    ''' The key reaches this handler while a child control has focus only if the form's KeyPreview
    ''' property is set; setting e.Handled stops the key from reaching that control.
    ''' </summary>
    Private Sub FormOrders_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Any key at all disables TimerBak and shows "Time off", even keys that match no case
        ' below.
        TimerBak.Enabled = False
        ToolStripStatusLabel1.Text = "Time off"

        Dim SubtotalTmp As Single = 0

        ' The implicit String-to-Single conversion uses the current culture, so "12,50" gives 12.5
        ' under es-ES; text that is not a number throws, the exception is ignored, and SubtotalTmp
        ' stays 0.
        Try
            If SubtotalLabel1.Text <> "" Then
                SubtotalTmp = SubtotalLabel1.Text
            End If

        Catch ex As Exception
        End Try

        Select Case e.KeyCode

            ' The message text depends on My.Settings.Language; answering Yes clears imp_cook
            ' before Close, so FormClosing runs with it already False.
            Case Keys.End
                e.Handled = True
                Dim MsgT As String
                MsgT = "你确定要取消打印本单的酒水单/厨单吗?"
                If My.Settings.Language = "es-ES" Then
                    MsgT = "¿Está seguro que desea imprimir el vino sola lista / cocina de solteros"
                Else

                End If

                If MsgBox(MsgT, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    imp_cook = False
                    Me.Close()

                End If
            ' FormPay is closed on every Escape; this form closes only when OrderESCQuit is set,
            ' and otherwise an open search panel is hidden and ButtonMenu and grid focus are
            ' restored.
            Case Keys.Escape
                e.Handled = True
                FormPay.Close()
                If My.Settings.OrderESCQuit Then
                    Me.Close()
                End If
                If PanelSerch.Visible Then
                    ButtonMenu.Enabled = True
                    PanelSerch.Visible = False
                    Order_DetailsDataGridView.Focus()
                End If
            ' Closes when the current cell is in column 0; with no current cell, CurrentCell is
            ' Nothing, the access throws, and the catch closes the form anyway.
            Case Keys.Decimal
                e.Handled = True

                Try
                    If Order_DetailsDataGridView.CurrentCell.ColumnIndex = 0 Then
                        Me.Close()

                    End If
                Catch ex As Exception
                    Me.Close()

                End Try

            Case Keys.F1
                e.Handled = True
                ' CID gets the box text before either branch runs, so the customer button handler
                ' sees the current value.
                CID = CustomerIDTextBox.Text
                If Orders_type = "tel" Then
                    ButtonCustomer.PerformClick()
                Else
                    If CustomerIDTextBox.Focused Then
                        ButtonCustomer.PerformClick()
                    Else
                        ' An empty reply, which InputBox also returns on Cancel, leaves everything
                        ' unchanged; otherwise the old value is kept in Org_Mesa before the box is
                        ' overwritten.
                        Try
                            Dim Entr As String
                            Entr = InputBox(multi_leng_str.FROM_FormOrder1, Text, CustomerIDTextBox.Text)
                            If Entr <> "" Then

                                Org_Mesa = CustomerIDTextBox.Text
                                CustomerIDTextBox.Text = Entr
                                CustomerIDTextBox.Focus()

                                ' SendKeys delivers Enter to the focused control, so Focus must
                                ' come first for the text box's own Enter handling to process the
                                ' new value.
                                SendKeys.Send("{Enter}")

                            Else
                            End If
                        Catch ex As Exception
                        End Try
                    End If

                End If


            Case Keys.F9
                ButtonCook.PerformClick()
            Case Keys.F2
                e.Handled = True

                TextBoxAdress1.Focus()
            Case Keys.F3
                e.Handled = True

                TextBoxEmploye.Focus()
                TextBoxEmploye.DroppedDown = True
            Case Keys.F4
                e.Handled = True

                Try


                    ' When OrderDtoAndDelLock is on, only users with Authority_LevelUp may change
                    ' the discount.
                    If My.Settings.OrderDtoAndDelLock And Not Authority_LevelUp Then
                        MsgBox(multi_leng_str.FROM_PermissionDenied, MsgBoxStyle.Information, Text)
                        Exit Sub
                    End If

                    Dim Entr As Object
                    Entr = InputBox(multi_leng_str.FROM_FormOrder2, Text, TextBoxDiscunt.Text)

                    Dim Super As Integer = 0
                    If IsNumeric(Entr) Then


                        ' Without Authority_DelDB, a value over GerenteDtoLimitValue triggers a
                        ' denial and a re-prompt loop; with a limit of 20, entering 25 re-prompts,
                        ' "abc" keeps Super at 25 and loops again, and 15 ends the loop.
                        If My.Settings.GerenteDtoLimit And Not Authority_DelDB Then
                            If CInt(Entr) > My.Settings.GerenteDtoLimitValue Then

                                Dim MsgTxT As String
                                MsgTxT = ".   Dto no permit super a " & CStr(My.Settings.GerenteDtoLimitValue) & " %"
                                Super = CInt(Entr)
                                MsgBox(multi_leng_str.FROM_PermissionDenied, MsgBoxStyle.Information, MsgTxT)
                                Do While CInt(Super) >= My.Settings.GerenteDtoLimitValue
                                    Entr = InputBox(multi_leng_str.FROM_FormOrder2 & multi_leng_str.FROM_FormOrder3, Text, TextBoxDiscunt.Text)
                                    If IsNumeric(Entr) Then
                                        Super = CInt(Entr)
                                    End If
                                Loop

                            End If

                        End If
                        ' The accepted text goes into TextBoxDiscunt, and the Enter sent after
                        ' Focus lets that box apply it.
                        TextBoxDiscunt.Text = Entr
                        TextBoxDiscunt.Focus()
                        SendKeys.Send("{Enter}")

                    End If
                Catch ex As Exception
                End Try

            Case Keys.F5
                e.Handled = True

                Try
                    Dim Entr As String
                    ' Same prompt, focus and Enter pattern as F1, applied to the order notes box;
                    ' an empty reply changes nothing.
                    Entr = InputBox(multi_leng_str.FROM_FormOrder4, Text, BodyTextBox.Text)
                    If Entr <> "" Then
                        BodyTextBox.Text = Entr
                        BodyTextBox.Focus()
                        SendKeys.Send("{Enter}")
                    End If
                Catch ex As Exception
                End Try
            Case Keys.F7
                e.Handled = True

                ButtonFacInfo.PerformClick()
            Case Keys.F6
                e.Handled = True
                ' Save runs here and again in FormClosing, which Close triggers.
                Save()

                Me.Close()
            Case Keys.Insert
                e.Handled = True

                ' The attach checkbox toggles only when UseFormPayHotkey is set; the key is still
                ' swallowed otherwise.
                If My.Settings.UseFormPayHotkey Then
                    CheckBoxAttach.Checked = Not CheckBoxAttach.Checked

                End If
            Case Keys.PageUp
                e.Handled = True
                Try
                    ' NewLine becomes True only when the cursor is on the last grid row; with no
                    ' current row the access throws and NewLine keeps its previous value.
                    NewLine = Order_DetailsDataGridView.CurrentRow.Index = Order_DetailsDataGridView.RowCount - 1
                Catch ex As Exception
                End Try

                ' OrdersNewLine forces NewLine to True whatever row is selected.
                If My.Settings.OrdersNewLine Then
                    NewLine = True
                End If
                ToolStripStatusLabelOrders.Text = "新行:" & NewLine


                If My.Settings.UseGDI_MenuSelector2 Then
                    TextBoxSerch.Focus()
                Else
                    ' A disabled ButtonMenu means the search panel is open, so PageUp works as a
                    ' toggle: it closes the panel, or else opens it through the button.
                    If Not ButtonMenu.Enabled Then

                        ButtonMenu.Enabled = True
                        PanelSerch.Visible = False
                        Order_DetailsDataGridView.Focus()
                    Else
                        ButtonMenu.PerformClick()
                    End If

                End If
            Case Keys.F8
                e.Handled = True
                ButtonRemove.PerformClick()
            Case Keys.PageDown
                e.Handled = True
                Try
                    If Not PanelTitle.Enabled Then
                        If SubtotalTmp < 0 Then
                        End If
                    Else
                        ' Saving happens only while PanelTitle and ButtonSave are both enabled.
                        If ButtonSave.Enabled Then
                            ButtonSave.PerformClick()
                        End If
                    End If
                Catch ex As Exception
                End Try
            Case Keys.F10
                e.Handled = True
                ButtonPrintF.PerformClick()

            ' Divide on the numeric keypad and F11 run the same auto-print action.
            Case Keys.Divide
                e.Handled = True
                ButtonPrintAuto.PerformClick()

            Case Keys.F11
                e.Handled = True
                ButtonPrintAuto.PerformClick()

            Case Keys.F12
                e.Handled = True
                ButtonPAY.PerformClick()
            ' While the search panel is visible, e.Handled stays False and the plus key passes
            ' through to the focused control instead of opening payment.
            Case Keys.Add
                If Not PanelSerch.Visible Then
                    e.Handled = True
                    ButtonPAY.PerformClick()
                End If
            Case Keys.Multiply
                If MsgBox(multi_leng_str.FROM_FormOrder5, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' PN2 is set before the click, so it is already True when the auto-print
                    ' handler runs.
                    PN2 = True
                    ButtonPrintAuto.PerformClick()


                End If
        End Select

    End Sub

    Private Sub FormOrders_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Authority_LevelUp is reset from Authority_ReportHide; LabelPrintRow "5" is cleared when
        ' the grid has 6 rows (6 < 7) and kept with 7.
        If My.Settings.OrderDtoAndDelLock Then
            Authority_LevelUp = Authority_ReportHide
            If IsNumeric(LabelPrintRow.Text) Then
                If Order_DetailsDataGridView.RowCount < LabelPrintRow.Text + 2 Then
                    LabelPrintRow.Text = ""
                End If
            End If
        End If

        TimerBak.Enabled = False
        Try
            Order_DetailsDataGridView.Focus()
            ' Selecting the last row's first cell moves the grid off any cell being edited; an
            ' empty grid gives index -1, and the exception is ignored.
            Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView.Item(0, Order_DetailsDataGridView.RowCount - 1)
        Catch ex As Exception
        End Try

        ' The kitchen print runs on every close while CookPrn is set, except when the status index
        ' is 3.
        If My.Settings.CookPrn And Not StatusComboBox.SelectedIndex = 3 Then
            ButtonCook.PerformClick()

        End If
        LabelShipCity.Text = ""

        If Not Save() Then
            e.Cancel = True
            Return
        Else

            ' The table refresh timer is enabled even when the Error_Save check below then cancels
            ' the close.
            FormMainMenu.TimerRefresh_table.Enabled = True
            ' Error_Save cancels the close and returns, so the size is not stored and the form
            ' is not hidden below.
            If Error_Save Then
                MsgBox("Can't close")
                e.Cancel = True
                Return
            End If

            If My.Settings.OrderStay And Not CloseForm Then
            Else
                FormTouchMain.ToolStripStatusLabel7.Text = " ----"

            End If

            ' The window size is stored only after a successful save, so the next open can reuse
            ' it.
            My.Settings.OrdersWindowSizeW = Me.Width
            My.Settings.OrdersWindowSizeH = Me.Height

            ' Instead of closing, the form reloads both tables with key 0, resets the ordering
            ' flags, and hides itself, so this same instance is shown again later; errors from the
            ' reload are ignored.
            If My.Settings.TouchOrderingStayMem And Not CloseForm And Not cange_leng Then
                wantDelOrder = False
                Ordering = False
                OrderingS1 = True
                Try
                    OrdersTableAdapter.FillBy(Res_dataDataSet.Orders, 0)
                    Order_DetailsTableAdapter.FillByOrderID(Res_dataDataSet.Order_Details, 0)
                Catch ex As Exception
                End Try
                e.Cancel = True
                Me.Hide()
                Exit Sub
            End If
        End If
    End Sub

    Private Sub FormMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The thread only hands init to the UI thread, which runs it after Load returns and messages
        ' are pumped again (BeginInvoke: under Mono, Invoke from another thread runs init there).
        Dim Thread_Init As New Thread(AddressOf Startinit)
        Thread_Init.Start()

    End Sub

    Private Sub Startinit()

        ' BeginInvoke returns immediately, so the worker thread ends right after posting init to
        ' the UI thread.
        Me.BeginInvoke(New initDelegate(AddressOf init))
    End Sub
End Class
