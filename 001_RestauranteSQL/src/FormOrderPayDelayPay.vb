' Lets an operator settle one customer's deferred-payment tickets: cid_load fills the grid, the
' operator ticks rows, and the entered amount is spread over the ticked rows in grid order. Every
' tick change (check all, invert, clicking column 0, or a cell edit via Timer1) ends in total2,
' which writes the ticked sum to Label6 and TextBoxPay. Writing TextBoxPay fires
' TextBoxPay_TextChanged, which shows Label6 minus the payment in TextBoxChange. On confirm the
' grid is saved through the table adapter, and the receipt text is printed only if it was built
' without error; the form then closes.
Imports System.Media
Imports System
Imports System.IO.Ports

Public Class FormOrderPayDelayPay

    ''' <summary>
    ''' Must run before payment: every other method reads only the rows this FillBy query loads for
    ''' cid.
    ''' </summary>
    Public Sub cid_load(cid As Integer)
        Me.CustomerPayDelayTableAdapter.FillBy(Me.Res_dataDataSet.CustomerPayDelay, cid)
    End Sub

    Private Sub FormOrderPayDelayPay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ButtonCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCheckAll.Click
        ' Ticks each row first and recomputes once after the loop rather than per row.
        For i As Integer = 0 To Me.CustomerPayDelayDataGridView.RowCount - 1 Step 1
            Me.CustomerPayDelayDataGridView.Rows(i).Cells("Column1").Value = True
        Next
        total2()

    End Sub

    Private Sub ButtonCheckNetive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCheckNetive.Click

        Dim f As Boolean

        ' Inverts each row's tick, so ticked rows become unticked and the others ticked.
        For i As Integer = 0 To Me.CustomerPayDelayDataGridView.RowCount - 1 Step 1

            f = CBool(Me.CustomerPayDelayDataGridView.Rows(i).Cells("Column1").Value)

            Me.CustomerPayDelayDataGridView.Rows(i).Cells("Column1").Value = Not (f)
        Next

        total2()
    End Sub

    ''' <summary>
    ''' Sums DataGridViewTextBoxColumn10 over ticked rows. For example, rows of 10.50 (ticked), 4.00
    ''' (unticked) and 2.25 (ticked) give 12.75 in both Label6 and TextBoxPay.
    ''' </summary>
    Private Sub total2()
        Dim total As Decimal = 0
        Dim subtotal As Decimal
        Dim f As Boolean
        For i As Integer = 0 To Me.CustomerPayDelayDataGridView.RowCount - 1 Step 1
            f = CBool(Me.CustomerPayDelayDataGridView.Rows(i).Cells("Column1").Value)
            If f Then
                subtotal = CDec(Me.CustomerPayDelayDataGridView.Rows(i).Cells("DataGridViewTextBoxColumn10").Value)
                total = total + subtotal
            End If

        Next
        Me.Label6.Text = FormatNumber2(total)
        Me.TextBoxPay.Text = FormatNumber2(total)
    End Sub

    Private Sub CustomerPayDelayDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomerPayDelayDataGridView.CellEndEdit
        ' The total is not recomputed here; Timer1 is armed and its tick recomputes it.
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disables itself first, so one edit causes one recompute.
        Timer1.Enabled = False
        total2()
    End Sub

    Private Sub CustomerPayDelayDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomerPayDelayDataGridView.CellContentClick
        ' Only a click in column 0 toggles the tick; clicks in other columns change nothing here.
        If e.ColumnIndex = 0 Then
            Dim f As Boolean
            f = CBool(Me.CustomerPayDelayDataGridView.Rows(e.RowIndex).Cells("Column1").Value)
            Me.CustomerPayDelayDataGridView.Rows(e.RowIndex).Cells("Column1").Value = Not f
            total2()
        End If

    End Sub

    Private Sub ButtonPayOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPayOk.Click

        ' An amount that is not a number is refused, as a payment with no ticket ticked is below.
        If Not IsNumeric(Me.TextBoxPay.Text) Then MsgBox("请输入付款金额！", MsgBoxStyle.Exclamation) : Exit Sub
        Dim pay As Decimal = CDec(Me.TextBoxPay.Text)
        Dim maxpay As Decimal = CDec(Me.Label6.Text)
        ' Label6 holds the ticked total, so 0 means no ticket is ticked: the payment is refused.
        If maxpay = 0 Then MsgBox("请选择单据！", MsgBoxStyle.Exclamation) : Exit Sub

        ' On Yes, PerformClick runs ButtonCheckAll_Click, whose total2 overwrites TextBoxPay with
        ' the new total, so the next line puts the entered amount back.
        If pay > maxpay Then
            If MsgBox("付款金额大于选择单据金额，是否使用智能付款？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ButtonCheckAll.PerformClick()
                Me.TextBoxPay.Text = pay
                Sleep(1000)
            Else
                Exit Sub
            End If

        End If

        Dim f As Boolean
        Dim i As Integer
        Dim subtotal As Decimal
        Dim paid As Decimal
        Dim d As Date
        Dim s As String
        Dim ss As String
        Dim m As String
        Dim st As String
        Dim ok As Boolean = True
        ' Sets the width of the separator lines and of the right-aligned total lines.
        Dim cols As Integer = My.Settings.PrnOneLineWords
        Dim line As String = ""
        Dim chrLF As String = Chr(13) + Chr(10)
        Dim chrESC As String = Chr(27)

        Dim alinea As String = ""
        alinea = alinea.PadRight(cols, "-")
        Dim alinea2 As String = ""
        alinea2 = alinea2.PadRight(cols, "=")
        st = "Fecha           Num.Ticket       Pagado"
        line = line + "--------PAGADO----------------PAGADO--------" + chrLF + st + chrLF

        line = line + alinea + chrLF

        ' Holds the amount still to distribute while the loop walks the ticked rows.
        Dim pays As Decimal = CDec(Me.TextBoxPay.Text)

        For i = 0 To Me.CustomerPayDelayDataGridView.RowCount - 1 Step 1

            f = CBool(Me.CustomerPayDelayDataGridView.Rows(i).Cells("Column1").Value)

            If f Then
                d = CDate(Me.CustomerPayDelayDataGridView.Rows(i).Cells("RequiredDate").Value)
                s = d
                Try
                    Select Case My.Settings.DateFormat
                        Case 2
                            s = Format(d, "f").PadLeft(10, " ")
                        Case 1
                            s = Format(d, "g").PadLeft(10, " ")
                        Case 0
                            s = Format(d, "d/M/yyyy").PadLeft(10, " ")
                    End Select
                Catch ex As Exception


                End Try

                m = Me.CustomerPayDelayDataGridView.Rows(i).Cells("OrderID").Value.ToString.PadLeft(12, " ")

                subtotal = CDec(Me.CustomerPayDelayDataGridView.Rows(i).Cells("DataGridViewTextBoxColumn10").Value)

                paid = CDec(Me.CustomerPayDelayDataGridView.Rows(i).Cells("Paid").Value)

                ' A paid value above the row's amount is treated as 0.
                If paid > subtotal Then
                    paid = 0
                End If

                ' Example with 30 to distribute: a row of 20 with 5 paid owes 15 < 30, so Paid
                ' becomes 20 and 15 remains. The next row of 40 with 0 paid takes the else branch:
                ' its amount becomes 40 - 15 - 0 = 25, Paid becomes 0, and the loop stops. A
                ' remainder exactly equal to what a row owes also takes the else branch.
                If (pays > (subtotal - paid)) Then
                    Me.CustomerPayDelayDataGridView.Rows(i).Cells("Paid").Value = subtotal
                    pays = pays - (subtotal - paid)
                    ss = FormatNumber2(CDbl(subtotal)).PadLeft(12, " ")
                    line = line + s + m + "   " + ss + chrLF
                Else
                    Me.CustomerPayDelayDataGridView.Rows(i).Cells("Paid").Value = pays + paid
                    ss = FormatNumber2(CDbl(pays)).PadLeft(12, " ")

                    Me.CustomerPayDelayDataGridView.Rows(i).Cells("DataGridViewTextBoxColumn10").Value = (subtotal - pays) - paid

                    Me.CustomerPayDelayDataGridView.Rows(i).Cells("Paid").Value = 0
                    ' Nothing makes a Decimal 0, so the change line prints 0 whenever the loop
                    ' stops here.
                    pays = Nothing

                    line = line + s + m + "   " + ss + chrLF
                    Exit For
                End If

            End If
        Next i
        line = line + alinea + chrLF
        Dim ms As String
        ' If any of these conversions fails, for example TextBoxTTOTAL is not numeric, a message
        ' is shown and ok turns False. The data is still saved, but no ticket is printed.
        Try
            ms = "*** Total ***  " + FormatNumber2(CDbl(Me.TextBoxTTOTAL.Text))
            ms = ms.PadLeft(cols, " ")
            line = line + ms + chrLF

            ms = "Entrada Total  " + FormatNumber2(CDbl(Me.TextBoxPay.Text))
            ms = ms.PadLeft(cols, " ")
            line = line + ms + chrLF

            ms = "Cambio        " + FormatNumber2(CDbl(pays))
            ms = ms.PadLeft(cols, " ")
            line = line + ms + chrLF

            line = line + "--------PAGADO----------------PAGADO--------" + chrLF + chrLF + chrLF + chrLF + chrLF
        Catch ex As Exception
            MsgBox("Ticket Total")
            ok = False
        End Try

        Try

            ' Validate and EndEdit push pending grid edits into the dataset so that Update writes
            ' them. On any exception the message is shown and the form stays open.
            Me.Validate()
            Me.CustomerPayDelayBindingSource.EndEdit()
            Me.CustomerPayDelayTableAdapter.Update(Me.Res_dataDataSet.CustomerPayDelay)
            If ok Then FormTicketHead.PrintTicket(line, Now, Now, True)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub



    Private Sub TextBoxPay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPay.TextChanged
        Try
            ' Negative when more is paid than is ticked. Non-numeric input leaves the previous
            ' value, because the exception is swallowed.
            Me.TextBoxChange.Text = FormatNumber2(CDbl(CDec(Me.Label6.Text) - CDec(Me.TextBoxPay.Text)))
        Catch ex As Exception
        End Try

    End Sub


End Class
