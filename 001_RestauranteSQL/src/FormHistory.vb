''' <summary>
''' Shows the orders history for a chosen month, year or all time, totals the amounts by payment
''' type, and prints the list as a ticket. Picking an entry in ComboBoxMes sets the two date pickers
''' and clicks ButtonOrderMonthF. That click refills both history tables for the range, and total()
''' then sums the grid into the labels. PrintTicket reads the same grid and labels, so it reflects
''' whatever range was loaded last. It then sends the text to one of four outputs chosen by
''' My.Settings, and can also mail a copy.
''' </summary>
Public Class FormHistory
    ''' <summary>
    ''' Moves today back by (day of month - 1) days, giving the first of the current month. For
    ''' example, on the 15th it subtracts 14 days and lands on the 1st.
    ''' </summary>
    Public date1 As Date = Date.Today.AddDays(-Date.Today.Day + 1)
    ''' <summary>
    ''' Today's date with the time of day cut to midnight.
    ''' </summary>
    Public date2 As Date = Now.Date
    Private Sub FormHistory_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Writes the user settings to disk so setting changes made while the form was open are
        ' kept.
        My.Settings.Save()
    End Sub
    Private Sub FormHistory_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' Esc goes back to the day report. F11 and numpad Divide both print, F10 opens the period
        ' list, and F12 opens the history list through Button2.
        If e.KeyCode = Keys.Escape Then
            FormDayReport.Show()
            Me.Close()

        ElseIf e.KeyCode = Keys.F11 Then
            ButtonPrint.PerformClick()
            Exit Sub
        ElseIf e.KeyCode = Keys.F10 Then
            ButtonSelectDate.PerformClick()
            Exit Sub
        ElseIf e.KeyCode = Keys.Divide Then
            ButtonPrint.PerformClick()
            Exit Sub

        ElseIf e.KeyCode = Keys.F12 Then
            Button2.PerformClick()
        End If

    End Sub

    Private Sub FormHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.OrderNoShowDetails Then
            Me.CheckBoxPrnDetails.Visible = False
            Me.CheckBoxPrnDetails.Checked = False
        End If

        Me.CheckBoxPrnDetails.Visible = Not My.Settings.FormatTableBig

        Try
            ' Setting the index raises SelectedIndexChanged, which loads the current month at
            ' once. In March this is index 2. The Try covers a list with fewer items than the
            ' month number.
            Me.ComboBoxMes.SelectedIndex = Now.Month - 1
        Catch ex As Exception
        End Try
        ' Set here as well, because CheckedChanged does not fire when the checkbox already holds
        ' its starting value.
        Me.Panel1.Visible = CheckBoxPrnDetails.Checked

    End Sub

    Private Sub ComboBoxMes_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxMes.KeyUp
        If e.KeyCode = Keys.Enter Then
        End If
    End Sub
    Private Sub ComboBoxMes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxMes.SelectedIndexChanged

        ' Indexes 0-11 are months of the current year, 12 loads every row with no date filter, 13
        ' is the current year and 14-16 are fixed years. Months 0-11 are built as dates of the
        ' current year.
        Select Case ComboBoxMes.SelectedIndex
            Case 0
                Me.DateTimePickerMonthF.Value = New Date(Now.Year, 1, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Now.Year, 1, 31)
                ' Every dated case ends the same way, so the query and the totals always go
                ' through ButtonOrderMonthF_Click using the picker values just set.
                Me.ButtonOrderMonthF.PerformClick()
                Exit Select
            Case 1
                Me.DateTimePickerMonthF.Value = New Date(Now.Year, 2, 1)
                Try
                    ' February 29 throws in a non-leap year, so the catch falls back to the 28th.
                    Me.DateTimePickerMonthF_end.Value = New Date(Now.Year, 2, 29)
                Catch ex As Exception
                    Me.DateTimePickerMonthF_end.Value = New Date(Now.Year, 2, 28)
                End Try

                Me.ButtonOrderMonthF.PerformClick()
                Exit Select
            Case 2
                Me.DateTimePickerMonthF.Value = New Date(Now.Year, 3, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Now.Year, 3, 31)
                Me.ButtonOrderMonthF.PerformClick()
                Exit Select
            Case 3
                Me.DateTimePickerMonthF.Value = New Date(Now.Year, 4, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Now.Year, 4, 30)
                Me.ButtonOrderMonthF.PerformClick()
                Exit Select
            Case 4
                Me.DateTimePickerMonthF.Value = New Date(Now.Year, 5, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Now.Year, 5, 31)
                Me.ButtonOrderMonthF.PerformClick()
                Exit Select
            Case 5
                Me.DateTimePickerMonthF.Value = New Date(Now.Year, 6, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Now.Year, 6, 30)
                Me.ButtonOrderMonthF.PerformClick()
                Exit Select
            Case 6
                Me.DateTimePickerMonthF.Value = New Date(Now.Year, 7, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Now.Year, 7, 31)
                Me.ButtonOrderMonthF.PerformClick()
                Exit Select
            Case 7
                Me.DateTimePickerMonthF.Value = New Date(Now.Year, 8, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Now.Year, 8, 31)
                Me.ButtonOrderMonthF.PerformClick()
                Exit Select
            Case 8
                Me.DateTimePickerMonthF.Value = New Date(Now.Year, 9, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Now.Year, 9, 30)
                Me.ButtonOrderMonthF.PerformClick()
                Exit Select
            Case 9
                Me.DateTimePickerMonthF.Value = New Date(Now.Year, 10, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Now.Year, 10, 31)
                Me.ButtonOrderMonthF.PerformClick()
                Exit Select
            Case 10
                Me.DateTimePickerMonthF.Value = New Date(Now.Year, 11, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Now.Year, 11, 30)
                Me.ButtonOrderMonthF.PerformClick()
                Exit Select
            Case 11
                Me.DateTimePickerMonthF.Value = New Date(Now.Year, 12, 1)
                Me.DateTimePickerMonthF_end.Value = New Date(Now.Year, 12, 31)
                Me.ButtonOrderMonthF.PerformClick()
                Exit Select
            Case 12
                Try
                    ' Fill loads every month row with no date limit, and the sums are then rebuilt
                    ' from the grid. The Orders_hitory table is not refilled here and keeps its
                    ' previous rows.
                    Me.Orders_hitory_mounthTableAdapter.Fill(Me.Res_dataDataSet.Orders_hitory_mounth)
                    total()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            Case 13
                Try
                    Me.DateTimePickerMonthF.Value = New Date(Now.Year, 1, 1)
                    Me.DateTimePickerMonthF_end.Value = New Date(Now.Year, 12, 31)
                    Me.ButtonOrderMonthF.PerformClick()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            Case 14
                Try
                    ' Cases 14 to 16 use fixed calendar years, not years counted back from today.
                    Me.DateTimePickerMonthF.Value = New Date(2007, 1, 1)
                    Me.DateTimePickerMonthF_end.Value = New Date(2007, 12, 31)
                    Me.ButtonOrderMonthF.PerformClick()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            Case 15
                Try
                    Me.DateTimePickerMonthF.Value = New Date(2008, 1, 1)
                    Me.DateTimePickerMonthF_end.Value = New Date(2008, 12, 31)
                    Me.ButtonOrderMonthF.PerformClick()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try

            Case 16
                Try
                    Me.DateTimePickerMonthF.Value = New Date(2009, 1, 1)
                    Me.DateTimePickerMonthF_end.Value = New Date(2009, 12, 31)
                    Me.ButtonOrderMonthF.PerformClick()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try

        End Select
    End Sub

    ''' <summary>
    ''' The month table is filled first because total() reads the grid rows, so summing before the
    ''' fill would total the old range. Errors from the second fill are swallowed, leaving that
    ''' table with its previous rows and no message.
    ''' </summary>
    Private Sub ButtonOrderMonthF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOrderMonthF.Click

        Me.Orders_hitory_mounthTableAdapter.FillBy(Me.Res_dataDataSet.Orders_hitory_mounth, DateTimePickerMonthF.Value, DateTimePickerMonthF_end.Value)
        total()
        Try
            Me.Orders_hitoryTableAdapter.FillBy(Me.Res_dataDataSet.Orders_hitory, DateTimePickerMonthF.Value, DateTimePickerMonthF_end.Value)
        Catch ex As Exception

        End Try


    End Sub

    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        PrintTicket()
    End Sub
    ''' <summary>
    ''' Builds the whole ticket as one string: a header row, one line per grid row, the totals
    ''' block, an optional payment breakdown and blank feed lines. It then sends the string to
    ''' exactly one printer path.
    ''' </summary>
    Private Sub PrintTicket()
        ' When ticket printing is off in settings, every print shortcut and the print button do
        ' nothing.
        If My.Settings.PrintTicket = False Then Exit Sub

        Dim big_f As Integer
        ' Characters per printed line. All separators and padding below are derived from it; for
        ' example, 40 gives rules of 40 dashes.
        big_f = My.Settings.PrnOneLineWords
        Dim detalles As String
        detalles = ""
        Dim renglon As String = vbCrLf
        Dim ESC As String = Chr(27)

        '/------------Cabezera------------
        Dim Line As String = ""
        Line = Line.PadRight(big_f, "-")
        Dim LineDoubleDobleLine As String = ""
        LineDoubleDobleLine = LineDoubleDobleLine.PadRight(big_f, "=")

        If My.Settings.TicketChn = True Then
            ' For the TicketChn layout the rules are cut by 9 characters, for example from 40 to
            ' 31. The width must be at least 9, since Remove(0, 9) throws on a shorter string and
            ' this is outside any Try.
            Line = Line.PadRight(big_f, "-").Remove(0, 9)
            LineDoubleDobleLine = LineDoubleDobleLine.PadRight(big_f, "=").Remove(0, 9)
        Else

        End If


        '/------------Datos Detalles------------
        Try

            Dim largo As Integer = big_f - 5 - 5 - 3 - 6
            Dim texto As String

            texto = multi_leng_str.date_txt
            ' Pads the date label so the total label ends at the last column. With a width of 40
            ' and a 5-character label, the date text is padded to 35.
            texto = texto.PadRight(big_f - multi_leng_str.Total_ticket_txt.Length, " ")

            detalles = detalles + texto & multi_leng_str.Total_ticket_txt & renglon
            detalles = detalles + Line & renglon

            Dim Dgv As DataGridView = Orders_hitory_mounthDataGridView

            For R As Integer = 0 To Dgv.RowCount - 1
                Try
                    ' An empty or unreadable date makes CDate throw. The row's Catch then shows
                    ' the message and leaves that row off the ticket.
                    Dim time As String = Dgv.Rows(R).Cells("OrderDateM").Value.ToString
                    Dim total As String = ""
                    Try
                        ' If the amount cannot be converted, total stays empty and the row still
                        ' prints with a blank amount.
                        total = FormatNumber2(CDbl(Dgv.Rows(R).Cells("SubTotalM").Value)).ToString
                    Catch ex As Exception

                    End Try
                    Dim Data1 As DateTime = CDate(time)
                    Try
                        ' Format "f" gives a long date with short time and "g" a short date and
                        ' time. Any other DateFormat value keeps the cell's own text.
                        Select Case My.Settings.DateFormat
                            Case 2
                                time = Format(Data1, "f")

                            Case 1
                                time = Format(Data1, "g") ' asi en vista datos

                            Case 0
                                time = Format(Data1, "d/M/yyyy")

                        End Select

                    Catch ex As Exception

                    End Try

                    ' PadRight never truncates, so a date longer than 12 characters pushes the
                    ' amount to the right. With a width of 40 a normal row is 12 + 3 + 28 = 43
                    ' characters.
                    time = time.PadRight(12, " ")
                    total = total.PadLeft(big_f - 12, " ")
                    Console.WriteLine(time & "   " & total)
                    detalles = detalles + time & "   " & total & renglon

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            Next

        Catch ex As Exception
            MsgBox("Ticket Details")
        End Try


        detalles = detalles & Line & renglon


        '/------------Total------------
        Try
            Dim TotalStr As String = multi_leng_str.FormDayReport7_txt & LabelTotal.Text
            ' The tax rate as a fraction: a setting of 21 becomes 0.21.
            Dim tax As Double = Decimal.Divide(My.Settings.TaxPesent, 100D)
            Dim taxstr As String = "(" & My.Settings.TaxPesent & "%)"
            ' The total is treated as tax-inclusive: 121 at 21% gives 121 × 0.21 / 1.21 = 21 tax
            ' and a base of 100. Text in LabelTotal that is not numeric throws here, which shows
            ' the "Ticket Total" message.
            Dim vatstr As String = FormatNumber2(LabelTotal.Text * tax / (1.0 + tax))
            Dim totalbase As String = FormatNumber2(LabelTotal.Text * 1.0 / (1.0 + tax))
            ' Three layouts. Laser and TicketChn get plain padded text. LPT wraps each line in GS
            ' ! codes: 16 enlarges the characters and 0 restores them. All other printers get ESC|
            ' sequences for normal, double-width and bold text.
            If My.Settings.CashDrawer = "LASER" Or My.Settings.TicketChn = True Then
                detalles = detalles & "         " & multi_leng_str.Total_ticket_txt & ":       " & LabelTotal.Text.PadLeft(8, " ") & renglon
                If My.Settings.HistoryPrnDetailsIVA = True Then
                    detalles = detalles & "         " & My.Settings.TaxName & taxstr & ":    " & vatstr.PadLeft(8, " ") & renglon
                    detalles = detalles & "         " & multi_leng_str.Base_txt & "     :    " & totalbase.PadLeft(8, " ") & renglon
                End If

                detalles = detalles & Line & renglon
            Else
                If My.Settings.prnLPT = True Then
                    detalles = detalles & Chr(29) & "!" & Chr(16) & multi_leng_str.Total_ticket_txt & "    " & LabelTotal.Text.ToString.PadLeft(9, " ") & Chr(29) & "!" & Chr(0) & renglon
                    If My.Settings.HistoryPrnDetailsIVA = True Then
                        detalles = detalles & Chr(29) & "!" & Chr(16) & My.Settings.TaxName & taxstr & " " & vatstr.PadLeft(9, " ") & Chr(29) & "!" & Chr(0) & renglon
                        detalles = detalles & Chr(29) & "!" & Chr(16) & multi_leng_str.Base_txt & "      " & totalbase.PadLeft(9, " ") & Chr(29) & "!" & Chr(0) & renglon
                    End If
                    detalles = detalles & Line & renglon

                Else

                    ' big_f / 2 is a Double that VB rounds to an Integer for PadLeft, using
                    ' banker's rounding. A width of 41 gives 20.5, which rounds to 20.
                    TotalStr = TotalStr.PadLeft(big_f / 2, " ")
                    detalles = detalles & ESC & "|N" & ESC & "|2C" & ESC & "|bC" & TotalStr & renglon

                    If My.Settings.HistoryPrnDetailsIVA = True Then
                        TotalStr = My.Settings.TaxName & taxstr & "   " & vatstr
                        TotalStr = TotalStr.PadLeft(big_f / 2, " ")
                        detalles = detalles & TotalStr & renglon

                        TotalStr = multi_leng_str.Base_txt & "        " & totalbase
                        TotalStr = TotalStr.PadLeft(big_f / 2, " ")
                        detalles = detalles & TotalStr & renglon
                    End If
                    ' Turns the enlarged and bold style off before the closing rule, so it prints
                    ' at normal size.
                    detalles = detalles & ESC & "|N" & Line & renglon
                End If

            End If

            ' The cash, card and other sums come from the labels that total() last filled, not
            ' from a new pass over the grid.
            If CheckBoxPrnDetails.Checked Then
                detalles = detalles & multi_leng_str.FormDayReport8_txt & LabelCash.Text.PadLeft(8, " ") & renglon
                detalles = detalles & multi_leng_str.FormDayReport9_txt & LabelVISA.Text.PadLeft(8, " ") & renglon
                detalles = detalles & multi_leng_str.FormDayReport10_txt & LabelOthers.Text.PadLeft(8, " ") & renglon

            End If

        Catch ex As Exception
            MsgBox("Ticket Total")
        End Try

        Try
            ' The loop runs FootLine + 1 times, so 3 adds four line breaks. A value that is not
            ' numeric throws, and the Catch then leaves no feed lines.
            For i As Integer = 0 To Convert.ToInt32(My.Settings.FootLine)
                detalles = detalles & renglon
            Next
        Catch ex As Exception

        End Try


        Debug.Print(detalles)

        ' When enabled, a copy of the ticket text is mailed with the hardware fingerprint and
        ' registration value appended. It goes to reportEmail, or to a built-in address when that
        ' setting is empty.
        If My.Settings.notify_mounthreport Then

            SentMail("示例餐饮系统通知-[打印月报表] 店名 " & My.Settings.NAME, detalles & "<hr>" & getHWFingerPrinter() & "<hr>" & My.Settings.REG & "<hr> ", IIf(My.Settings.reportEmail.Length = 0, "reports@mail.example", My.Settings.reportEmail))
        End If


        ' Laser output prints the text on an A4 page through FormReport and skips every ticket
        ' printer path.
        If My.Settings.CashDrawer = "LASER" Then
            FormReport.Show()
            FormReport.print_a4(detalles)
            Exit Sub
        End If

        ' The TicketChn path puts a company header from settings above the body built so far. It
        ' prints through FormDEBUG's text box and print button.
        If My.Settings.TicketChn Then
            Dim Consumir As String = ""
            Dim CompanyName As String = My.Settings.CompanyName
            Dim CompanyNameB As String = My.Settings.CompanyName2
            Dim CIF As String = My.Settings.CIF_text & " " & My.Settings.TaxNo

            Dim Street As String = My.Settings.Adress
            Dim City As String = My.Settings.City
            Dim Region As String = My.Settings.Region
            Dim PostalCode As String = My.Settings.PostalCode
            Dim Telf As String = My.Settings.Phone
            Dim Fax As String = My.Settings.Fax
            Dim Line1 As String = My.Settings.foot_txt
            Dim Line2 As String = My.Settings.foot_txt2
            Dim Line3 As String = My.Settings.foot_txt3
            Dim ComanderoP As String = ""
            Dim footprint As String = ""
            Dim foot As String
            Dim Body As String = detalles
            detalles = ESC & " " & CompanyName & renglon
            If CompanyNameB <> "" Then
                detalles = detalles & CompanyNameB & renglon
            End If
            detalles = detalles & ESC & CIF & renglon
            detalles = ESC & CompanyName & renglon
            If CompanyNameB <> "" Then
                detalles = detalles & CompanyNameB & renglon
            End If
            detalles = detalles & ESC & CIF & renglon

            detalles = detalles & ESC & Street & "," & City & renglon
            detalles = detalles & ESC & PostalCode & " " & Region & renglon
            Try
                ' Length is used as a Boolean, so any non-zero length counts as true. A Nothing
                ' setting throws and the Catch skips the phone.
                If Telf.Length Then
                    detalles = detalles & "Tel. " & Telf
                End If


            Catch ex As Exception

            End Try

            Try
                If Fax.Length Then
                    detalles = detalles & "  Fax. " & Fax
                End If


            Catch ex As Exception

            End Try

            detalles = detalles & renglon
            detalles = detalles & LineDoubleDobleLine & renglon
            ' The body, which already ends with its own feed lines, follows one blank line after
            ' the double rule.
            detalles = detalles + renglon + Body


            foot = ""

            Try
                For i As Integer = 0 To Convert.ToInt32(My.Settings.FootLine)
                    foot = foot & renglon
                Next
            Catch ex As Exception

            End Try

            ' PerformClick raises the print handler synchronously, so FormDEBUG is closed only
            ' after that handler returns.
            FormDEBUG.Show()
            ' With Cut enabled, one extra line break goes before the feed lines.
            If My.Settings.Cut = True Then
                FormDEBUG.RichTextBox1.Text = detalles & renglon & foot
                FormDEBUG.ButtonPrn.PerformClick()
            Else
                FormDEBUG.RichTextBox1.Text = detalles & foot
                FormDEBUG.ButtonPrn.PerformClick()
            End If

            FormDEBUG.Close()

            Exit Sub

        End If

        ' Both the LPT route and the default route below get the ticket text and the current time
        ' twice.
        If My.Settings.prnLPT = True Then
            FormTicketLPT.PrintTicket(detalles, Now, Now, True, True)

            Exit Sub
        End If

        FormTicketHead.PrintTicket(detalles, Now, Now, True)

    End Sub
    ''' <summary>
    ''' Adds up the subtotal, card, cash and other-payment columns over every grid row and writes
    ''' them formatted to the four labels. Each cell is parsed in its own Try, so a bad or empty
    ''' payment cell counts as 0 without dropping that row's subtotal.
    ''' </summary>
    Private Sub total()
        Dim Fila As Integer
        Dim TotalSum As String
        Dim Cash, VISA, Others As Double
        Dim Tsuma, Csuma, Vsuma, Osuma As Double
        Dim Dgv As DataGridView = Me.Orders_hitory_mounthDataGridView
        ' TotalSum is a String: each addition turns it into a number and stores it back as text.
        ' For example, "0" + 12.5 becomes "12.5".
        TotalSum = 0
        Cash = 0
        VISA = 0
        Others = 0
        Me.LabelCash.Text = 0
        Me.LabelVISA.Text = 0
        Me.LabelOthers.Text = 0

        For Fila = 0 To Dgv.RowCount - 1
            Tsuma = 0
            Csuma = 0
            Vsuma = 0
            Osuma = 0
            Try
                ' DBNull gives an empty string, which CDbl rejects, and a Nothing value fails on
                ' ToString. In both cases the cell counts as 0. Parsing uses the current culture's
                ' number format.
                Tsuma = CDbl(Dgv.Rows(Fila).Cells("SubTotalM").Value.ToString)
            Catch ex As Exception
                Tsuma = 0
            End Try
            Try
                Vsuma = CDbl(Dgv.Rows(Fila).Cells("VISAM").Value.ToString)
            Catch ex As Exception
                Vsuma = 0
            End Try


            Try
                Csuma = CDbl(Dgv.Rows(Fila).Cells("CashM").Value.ToString)

            Catch ex As Exception
                Csuma = 0
            End Try
            Try
                Osuma = CDbl(Dgv.Rows(Fila).Cells("PayOthersM").Value.ToString)

            Catch ex As Exception
                Osuma = 0
            End Try

            TotalSum = TotalSum + Tsuma
            Cash = Cash + Csuma
            VISA = VISA + Vsuma
            Others = Others + Osuma
        Next

        Me.LabelTotal.Text = FormatNumber2(TotalSum)
        Me.LabelCash.Text = FormatNumber2(Cash)
        Me.LabelVISA.Text = FormatNumber2(VISA)
        Me.LabelOthers.Text = FormatNumber2(Others)

    End Sub

    Private Sub ButtonSelectDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelectDate.Click
        ' Opens the period list and gives it focus so the keyboard can pick an entry, which then
        ' loads it through SelectedIndexChanged.
        Me.ComboBoxMes.DroppedDown = True
        Me.ComboBoxMes.Focus()
    End Sub

    Private Sub Label5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.Click

        FormHidtoryDetails.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim DateFrom As DateTime = Now.Date
        Dim DateTo As DateTime = Now.Date
        ' Before DelayHour, the day range starts yesterday, so late sales still belong to the
        ' previous working day. With DelayHour 4, at 02:00 the range is yesterday to today; at
        ' 10:00 it is today to today.
        If Now.Hour < My.Settings.DelayHour Then
            DateFrom = Today.Date.AddDays(-1)
        End If

        ' The month grid still uses the picker range, while only Orders_hitory gets the day range
        ' worked out above.
        Me.Orders_hitory_mounthTableAdapter.FillBy(Me.Res_dataDataSet.Orders_hitory_mounth, DateTimePickerMonthF.Value, DateTimePickerMonthF_end.Value)

        total()

        Try
            Me.Orders_hitoryTableAdapter.FillBy(Me.Res_dataDataSet.Orders_hitory, DateFrom, DateTo)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        FormHistorial.Show()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        view()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' The panel is toggled before view() runs, so opening it loads the details right away and
        ' closing it skips the query.
        Me.GroupBoxDetails.Visible = Not GroupBoxDetails.Visible
        view()
    End Sub
    ''' <summary>
    ''' Loads the line items of the selected invoice, but only while the details panel is visible.
    ''' With no current row or no FacturaID, the exception is swallowed and the details keep their
    ''' previous rows.
    ''' </summary>
    Private Sub view()
        If Me.GroupBoxDetails.Visible Then
            Try
                Dim number As Integer = Me.DataGridView1.CurrentRow.Cells("FacturaID").Value
                Me.Orders_hitory_DetailsTableAdapter.FillBy(Me.Res_dataDataSet.Orders_hitory_Details, number)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub CheckBoxPrnDetails_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPrnDetails.CheckedChanged
        ' Shows the payment breakdown panel only while those lines are set to print.
        Me.Panel1.Visible = CheckBoxPrnDetails.Checked
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Opens a new month report on the current month and closes this form.
        Dim FormHistoryMounth As New FormHistory
        ' The new instance's Load selects the current month and loads it. Closing this one also
        ' runs FormClosing, which saves the settings.
        FormHistoryMounth.Show()
        Me.Close()
    End Sub
End Class
