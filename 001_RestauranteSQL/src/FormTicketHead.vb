''' <summary>
''' Prints a ticket text under the shop's head (name, address, tax number, date) on the receipt
''' printer through FormTicetChn, or shows it in FormDEBUG when PRINT_PREVIEW is set. FormTicketLPT
''' does the same for a printer on a port.
''' </summary>
Module FormTicketHead

    ''' <summary>
    ''' Prints Details under the head. date1 and date2 are the period on the date line, one date
    ''' when both print alike; TaxNoWW adds the shop's tax number.
    ''' </summary>
    Public Sub PrintTicket(ByVal Details As String, ByVal date1 As Date, ByVal date2 As Date, ByVal TaxNoWW As Boolean)
        If My.Settings.PrintTicket = False Then Exit Sub
        Dim Head As String = ""
        If My.Settings.CompanyName2 <> "" Then Head &= My.Settings.CompanyName2 & vbCrLf
        If TaxNoWW Then Head &= My.Settings.CIF_text & " " & My.Settings.TaxNo & vbCrLf
        Head &= My.Settings.Adress & "," & My.Settings.City & vbCrLf
        Head &= My.Settings.PostalCode & " " & My.Settings.Region & vbCrLf
        If My.Settings.Phone <> "" Then Head &= "Tel. " & My.Settings.Phone & "  "
        If My.Settings.Fax <> "" Then Head &= "Fax. " & My.Settings.Fax
        Head &= vbCrLf & "".PadRight(My.Settings.PrnOneLineWords, "="c) & vbCrLf
        Dim day1 As String = TicketDate(date1), day2 As String = TicketDate(date2)
        Head &= multi_leng_str.Date_txt & ": " & day1
        If day1 <> day2 Then Head &= "  -  " & day2
        Head &= vbCrLf
        If My.Settings.PRINT_PREVIEW Then
            FormDEBUG.Show()
            FormDEBUG.RichTextBox1.Text = My.Settings.CompanyName & vbCrLf & Head & Details
            FormDEBUG.WindowState = FormWindowState.Normal
        Else
            FormTicetChn.PrintTicket(My.Settings.CompanyName, Head & Details)
        End If
    End Sub

    ''' <summary>
    ''' With ImpPicNoPrnTitle1 the shop's title is printed on its own ahead of the ticket that
    ''' follows; in preview nothing is printed.
    ''' </summary>
    Public Sub PrintTicketPIC()
        If My.Settings.ImpPicNoPrnTitle1 And Not My.Settings.PRINT_PREVIEW Then FormTicetChn.PrintTicket(My.Settings.CompanyName, "")
    End Sub

    ''' <summary>
    ''' A date as My.Settings.DateFormat asks (see ComBoDateFormat).
    ''' </summary>
    Private Function TicketDate(ByVal d As Date) As String
        Select Case My.Settings.DateFormat
            Case ComBoDateFormat.numericShortDate : Return Format(d, "f")
            Case ComBoDateFormat.numericShortDateLongTime : Return Format(d, "g")
            Case Else : Return Format(d, "d/M/yyyy").Replace("-", "/")
        End Select
    End Function
End Module
