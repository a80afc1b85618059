''' <summary>
''' The touch order screen's payment: FormPay with an on-screen keypad for the amounts. It tells
''' the touch order form that shows it (its Owner) whether the order is paid.
''' </summary>
Public Class FormTouch_Pay
    Inherits FormPay

    ''' <summary>The amount box that the keypad writes to: the last one entered, cash at first.</summary>
    Dim PadBox As TextBox

    Private Sub FormTouch_Pay_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Putting an order on account (OrderPayDelayAdd) works on the keyboard order form.
        ButtonPayLater.Visible = False
    End Sub

    Protected Overrides Sub SetPaid(ByVal paid As Boolean)
        Dim order As FormTouchOrders = Owner
        order.paid = paid
        If paid AndAlso order.StatusComboBox.SelectedIndex <> 3 Then order.StatusComboBox.SelectedIndex = 2
        If paid Then order.TextBoxPayMode.Text = PayMode()
    End Sub

    Private Sub Amount_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPay.Enter, TextBoxVISA.Enter, TextBoxOthers.Enter
        PadBox = sender
    End Sub

    ''' <summary>
    ''' A digit or the point replaces what is selected in the amount box (all of it once the box is
    ''' entered) or goes at its end; the key's name ends with its digit.
    ''' </summary>
    Private Sub ButtonPad_Num_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPad_Num0.Click, ButtonPad_Num1.Click, ButtonPad_Num2.Click, ButtonPad_Num3.Click, ButtonPad_Num4.Click, ButtonPad_Num5.Click, ButtonPad_Num6.Click, ButtonPad_Num7.Click, ButtonPad_Num8.Click, ButtonPad_Num9.Click, ButtonPad_Point.Click
        If PadBox Is Nothing Then
            PadBox = TextBoxPay
            PadBox.SelectAll()
        End If
        PadBox.SelectedText = IIf(sender Is ButtonPad_Point, ".", Strings.Right(sender.Name, 1))
    End Sub

    Private Sub ButtonPad_BS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPad_BS.Click
        If PadBox IsNot Nothing AndAlso PadBox.TextLength > 0 Then PadBox.Text = PadBox.Text.Remove(PadBox.TextLength - 1)
    End Sub

    Private Sub ButtonPad_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPad_Clear.Click
        If PadBox IsNot Nothing Then PadBox.Text = ""
    End Sub
End Class
