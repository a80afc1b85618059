''' <summary>
''' Payment of an order: its total, the cash handed over, the card (VISA) and other payments. The
''' change is what the three pay beyond the total. OK marks the order paid. A touch payment form
''' can inherit this one and override SetPaid for its own order form.
''' </summary>
Public Class FormPay

    ''' <summary>
    ''' The change: cash + card + others - total. A total of 23.50 paid with 50.00 cash gives
    ''' 26.50; a negative result is the part still to pay.
    ''' </summary>
    Public Shared Function Change(ByVal total As Decimal, ByVal cash As Decimal, ByVal visa As Decimal, ByVal others As Decimal) As Decimal
        Return cash + visa + others - total
    End Function

    ''' <summary>
    ''' Shows in TextBoxChange the change for the amounts in the boxes. A box that holds no number
    ''' counts as 0.
    ''' </summary>
    Public Sub caculator_total()
        TextBoxChange.Text = FormatNumber2(Change(Amount(TextBoxTTOTAL), Amount(TextBoxPay), Amount(TextBoxVISA), Amount(TextBoxOthers)))
    End Sub

    Private Shared Function Amount(ByVal box As TextBox) As Decimal
        If IsNumeric(box.Text) Then Return CDec(box.Text)
        Return 0
    End Function

    ''' <summary>
    ''' The order's pay mode, in the words ModuleMain.trans translates: "Dinero" when cash pays a part
    ''' (the total less card and others, as the order's Cash), "VISA" for a card amount, "Otros" for
    ''' others, e.g. "Dinero VISA".
    ''' </summary>
    Protected Function PayMode() As String
        Return Trim(If(Amount(TextBoxTTOTAL) - Amount(TextBoxVISA) - Amount(TextBoxOthers) > 0, "Dinero", "") & If(Amount(TextBoxVISA) > 0, " VISA", "") & If(Amount(TextBoxOthers) > 0, " Otros", ""))
    End Function

    ''' <summary>
    ''' Tells the keyboard order form whether its order is paid; a paid order that is not cancelled
    ''' (status index 3) gets the paid status, index 2. A paid order gets its pay mode.
    ''' </summary>
    Protected Overridable Sub SetPaid(ByVal paid As Boolean)
        FormOrders.paid = paid
        If paid AndAlso FormOrders.StatusComboBox.SelectedIndex <> 3 Then FormOrders.StatusComboBox.SelectedIndex = 2
        If paid Then FormOrders.TextBoxPayMode.Text = PayMode()
    End Sub

    ''' <summary>
    ''' Puts the order on a customer's account: OrderPayDelayAdd copies it, cancels it on the order
    ''' form (status index 3, total 0) and settles it here with nothing paid.
    ''' </summary>
    Private Sub ButtonPayLater_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPayLater.Click
        OrderPayDelayAdd.ShowDialog()
        ' Its click on OK does nothing from inside its dialog under Mono: once the dialog is closed,
        ' OK settles the order here, for its total that is now 0.
        If FormOrders.StatusComboBox.SelectedIndex = 3 And Visible Then
            TextBoxTTOTAL.Text = FormOrders.SubtotalLabel1.Text
            ButtonPayOk.PerformClick()
        End If
    End Sub

    Private Sub FormPay_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Every payment shown starts unpaid, so a cancelled one leaves the order open.
        If Visible Then SetPaid(False) : TextBoxPay.Focus()
    End Sub

    Private Sub Amount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTTOTAL.TextChanged, TextBoxPay.TextChanged, TextBoxVISA.TextChanged, TextBoxOthers.TextChanged
        caculator_total()
    End Sub

    Private Sub Amount_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPay.Enter, TextBoxVISA.Enter, TextBoxOthers.Enter
        CType(sender, TextBox).SelectAll()
    End Sub

    Private Sub FormPay_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The keypad keys shown on the labels move to cash [-], card [*] and others [/].
        Select Case e.KeyCode
            Case Keys.Subtract : TextBoxPay.Focus()
            Case Keys.Multiply : TextBoxVISA.Focus()
            Case Keys.Divide : TextBoxOthers.Focus()
            Case Else : Exit Sub
        End Select
        e.SuppressKeyPress = True
    End Sub

    ''' <summary>
    ''' Marks the order paid and closes. A payment short of the total (cash, card and others
    ''' together) is refused with a message, as the debts' pay dialog refuses it, and the order
    ''' stays open. With PayFormStay the amounts stay on screen in FormPaidStatus, where 应收 is
    ''' what is due in cash.
    ''' </summary>
    Private Sub ButtonPayOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPayOk.Click
        caculator_total()
        If Change(Amount(TextBoxTTOTAL), Amount(TextBoxPay), Amount(TextBoxVISA), Amount(TextBoxOthers)) < 0 Then
            MsgBox("付款金额小于单据金额，请检查！", MsgBoxStyle.Exclamation, "输入")
            Exit Sub
        End If
        SetPaid(True)
        If My.Settings.PayFormStay Then
            FormPaidStatus.TextBoxTTOTAL.Text = TextBoxTTOTAL.Text
            FormPaidStatus.TextBoxPay.Text = TextBoxPay.Text
            FormPaidStatus.TextBoxVISA.Text = TextBoxVISA.Text
            FormPaidStatus.TextBoxOthers.Text = TextBoxOthers.Text
            FormPaidStatus.TextBoxTotal.Text = FormatNumber2(Amount(TextBoxTTOTAL) - Amount(TextBoxVISA) - Amount(TextBoxOthers))
            FormPaidStatus.TextBoxChange.Text = TextBoxChange.Text
            FormPaidStatus.Show()
        End If
        DialogResult = DialogResult.OK
        Close()
    End Sub
End Class
