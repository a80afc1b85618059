''' <summary>
''' Lists each customer's total of delayed payments and, on a row click, fills a second grid with
''' that customer's unpaid tickets. The toolbar can narrow the summary to one customer picked in a
''' dialog, or reload the detail grid filtered to a date range. It can also open a payment dialog
''' for the selected customer and then reload the summary. The form toggles between a narrow width
''' of 477 and a wide width of 1110. Timer1 widens it step by step so the detail grid comes into
''' view; date1 and date2 hold the last chosen range.
''' </summary>
Public Class FormOrderPayDelaySuma
    ''' <summary>
    ''' Both default to today and keep their last values, so a failed read of the date pickers
    ''' reuses the previous range.
    ''' </summary>
    Public date1 As Date = Now.Date
    Public date2 As Date = Now.Date
    Private Sub FormOrderPayDelaySuma_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Width = 477
        Me.CustomerPayDelaySumaTableAdapter.Fill(Me.Res_dataDataSet.CustomerPayDelaySuma)
    End Sub

    Private Sub CustomerPayDelaySumaDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomerPayDelaySumaDataGridView.CellClick
        ' A missing current row or a non-numeric ID throws here; the detail grid is then emptied
        ' and the error shown.
        Try
            Dim cid As Integer = CInt(Me.CustomerPayDelaySumaDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn1").Value)
            Me.CustomerPayDelayTableAdapter.FillBy(Me.Res_dataDataSet.CustomerPayDelay, cid)
        Catch ex As Exception
            Me.Res_dataDataSet.CustomerPayDelay.Clear()
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub CustomerPayDelaySumaDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomerPayDelaySumaDataGridView.CellContentClick

    End Sub

    Private Sub ToolStripButtonReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonReport.Click
        ' Acts as a toggle: at exactly 1110 the form collapses at once, any narrower width starts
        ' the timer, and a wider form is left alone.
        If Me.Width = 1110 Then
            Me.Width = 477
        ElseIf Me.Width < 1110 Then
            Timer1.Enabled = True
        Else
            Return
        End If
    End Sub

    Private Sub ToolStripButtonClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonClient.Click
        My.Forms.FormSelectCustomer2.ShowDialog()
        ' The combo's selected value is read after the dialog closes, whichever way it was closed,
        ' and becomes the customer ID passed to FillByCID.
        CustomerPayDelaySumaTableAdapter.FillByCID(Res_dataDataSet.CustomerPayDelaySuma, CInt(My.Forms.FormSelectCustomer2.CompanyNameComboBox.SelectedValue))

    End Sub

    Private Sub ToolStripButtonFinancial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonFinancial.Click
        My.Forms.FormSelectDate.ShowDialog()

        Try
            ' Errors while reading the pickers are swallowed, so date1 and date2 keep their
            ' earlier values.
            date1 = My.Forms.FormSelectDate.DateTimePicker1.Value.Date
            date2 = My.Forms.FormSelectDate.DateTimePicker2.Value.Date
        Catch ex As Exception

        End Try

        Dim d1 As String = ""
        Dim d2 As String = ""

        Try
            Select Case My.Settings.DateFormat
                Case 2
                    d1 = Format(date1, "f")
                    d2 = Format(date2, "f")
                Case 1
                    d1 = Format(date1, "g")
                    d2 = Format(date2, "g")
                Case 0
                    d1 = Format(date1, "d/M/yyyy")
                    d2 = Format(date2, "d/M/yyyy")
            End Select


        Catch ex As Exception

        End Try

        ' The detail grid shows every customer's unpaid tickets from the first day to the end of the
        ' last; the filter stays while a customer's row is clicked.
        Me.CustomerPayDelayTableAdapter.Fill(Me.Res_dataDataSet.CustomerPayDelay)
        ' The filter uses the invariant culture and month-first order, so the #date# literals in
        ' the DataView expression parse the same whatever the user's regional settings.
        Me.CustomerPayDelayBindingSource.Filter = String.Format(Globalization.CultureInfo.InvariantCulture, "RequiredDate >= #{0:MM/dd/yyyy}# AND RequiredDate < #{1:MM/dd/yyyy}#", date1, date2.AddDays(1))
        ' Widens the form so the freshly filtered detail grid becomes visible.
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick adds 10 pixels. From 477 the 64th tick gives 1117, and the next tick clamps
        ' the width to 1110 and stops the timer.
        If Me.Width >= 1110 Then
            Me.Width = 1110
            Timer1.Enabled = False
        ElseIf Me.Width <> 1110 Then
            Me.Width = Me.Width + 10
        Else
            Me.Width = 477
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ' Column 1 of the summary row holds the customer ID and column 4 the total owed, which
            ' is formatted into the payment form before it opens modally.
            Dim cid As Integer = CInt(Me.CustomerPayDelaySumaDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn1").Value)
            My.Forms.FormOrderPayDelayPay.cid_load(cid)
            My.Forms.FormOrderPayDelayPay.TextBoxTTOTAL.Text = FormatNumber2(CDbl(Me.CustomerPayDelaySumaDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn4").Value)).ToString()
            My.Forms.FormOrderPayDelayPay.ShowDialog()
            My.Forms.FormOrderPayDelayPay.Close()
            ' Reloads the whole summary, dropping any single-customer filter, so totals reflect
            ' payments just made.
            CustomerPayDelaySumaTableAdapter.Fill(Res_dataDataSet.CustomerPayDelaySuma)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ToolStripButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonExit.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Opened non-modally, so this form stays usable alongside it.
        My.Forms.FormOrderPayDelayV2.Show()
    End Sub
End Class
