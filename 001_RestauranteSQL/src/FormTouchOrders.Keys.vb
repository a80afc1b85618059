' Handles keyboard shortcuts on the touch order form. Every key press first disables TimerBak.
' Then the first matching key case runs, which closes the form, moves focus, prompts for a value
' or clicks a form button so that button's handler does the work. Values prompted for the table,
' the discount and the number of people go into their text boxes, which then get focus and a
' queued Enter. Prompts are in Spanish when My.Settings.Language is "es-ES" and in Chinese
' otherwise.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Imports DataGridViewAutoFilter


Partial Public Class FormTouchOrders
	Inherits System.Windows.Forms.Form

	Private Sub FormTouchOrders_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
		TimerBak.Enabled = False
		Dim Subtotala As Single = 0
		' If the label text is not numeric, the conversion error is swallowed and Subtotala stays
		' 0.
		Try
			If SubtotalLabel1.Text <> "" Then
				Subtotala = SubtotalLabel1.Text
			End If
		Catch ex As Exception

		End Try

		' Select Case True tests the cases from top to bottom, and only the first one whose key
		' code matches runs.
		Select Case True

			Case e.KeyCode = Keys.End

				e.Handled = True
				Dim Question As String = "你确定要取消打印本单的酒水单/厨单吗?"

				If My.Settings.Language = "es-ES" Then
					Question = "¿Está seguro que desea imprimir el vino sola lista / cocina de solteros"
				Else
				End If
				If MsgBox(Question, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
					' imp_cook is set to False only when the user confirms, before the form
					' closes.
					imp_cook = False
					Me.Close()
				End If

			Case e.KeyCode = Keys.Escape
				e.Handled = True
				' Escape always closes FormTouch_Pay; this form closes only when OrderESCQuit is
				' set.
				FormTouch_Pay.Close()

				If My.Settings.OrderESCQuit = True Then
					Me.Close()
				End If

				If PanelSerch.Visible Then
					Order_DetailsDataGridView.Focus()
				End If


			Case e.KeyCode = Keys.Decimal
				e.Handled = True

				' With no current cell, the column check throws, and the Catch closes the form
				' just as column 0 does.
				Try
					If Order_DetailsDataGridView.CurrentCell.ColumnIndex = 0 Then

						Me.Close()
						Exit Sub
					End If
				Catch ex As Exception
					Me.Close()
					Exit Sub

				End Try

			' Enter is matched but given no action, so e.Handled stays False.
			Case e.KeyCode = Keys.Enter

			Case e.KeyCode = Keys.F1
				e.Handled = True
				CID = CustomerIDTextBox.Text
				' Phone orders, or a focused customer box, open the customer button instead of the
				' table prompt.
				If Orders_type = "tel" Then
					ButtonCustomer.PerformClick()
				ElseIf CustomerIDTextBox.Focused = True Then
					ButtonCustomer.PerformClick()
				Else
					Try
						Dim Question As String = "请输入台号:"
						Dim Title As String = "台号"
						If My.Settings.Language = "es-ES" Then
							Question = "Por favor, introduzca una ID de la mesa:"
							Title = "mesa"
						Else
						End If

						Dim IDcust As String = InputBox(Question, Title, CustomerIDTextBox.Text)
						' InputBox returns an empty string on Cancel, so the table number is left
						' unchanged.
						If IDcust <> "" Then
							' Org_Mesa keeps the previous table ID before the box is overwritten.
							Org_Mesa = CustomerIDTextBox.Text
							CustomerIDTextBox.Text = IDcust
							CustomerIDTextBox.Focus()

							' The queued Enter reaches CustomerIDTextBox, which was just given
							' focus.
							SendKeys.Send("{Enter}")
						Else

						End If
					Catch ex As Exception

					End Try
				End If

			Case e.KeyCode = Keys.F9
				' Unlike most keys, F9 leaves e.Handled unset.
				ButtonCook.PerformClick()

			Case e.KeyCode = Keys.F2
				e.Handled = True
				TextBoxAdress1.Focus()

			Case e.KeyCode = Keys.F3
				e.Handled = True
				TextBoxEmploye.Focus()
				TextBoxEmploye.DroppedDown = True

			Case e.KeyCode = Keys.F4
				e.Handled = True

				Try

					Dim Question As String = "请输入折扣:"
					Dim Title As String = "折扣"
					If My.Settings.Language = "es-ES" Then
						Question = "Por favor, introduzca el descuento"
						Title = "descuento"
					Else
					End If

					Dim dec As String = InputBox(Question, Title, TextBoxDiscunt.Text)

					If dec <> "" Then
						TextBoxDiscunt.Text = dec
						TextBoxDiscunt.Focus()
						SendKeys.Send("{Enter}")
					End If
				Catch ex As Exception

				End Try

			Case e.KeyCode = Keys.F5
				e.Handled = True
				Try

					Dim Question As String = "请输入人数:"
					Dim Title As String = "人数"
					If My.Settings.Language = "es-ES" Then
						Question = "Por favor, introduzca el número de persona"
						Title = "persona"
					Else
					End If

					Dim num As String = InputBox(Question, Title, BodyTextBox.Text)

					If num <> "" Then
						BodyTextBox.Text = num
						BodyTextBox.Focus()
						SendKeys.Send("{Enter}")
					End If
				Catch ex As Exception

				End Try

			Case e.KeyCode = Keys.F7
				e.Handled = True

				ButtonFacInfo.PerformClick()

			Case e.KeyCode = Keys.F6
				e.Handled = True
				' F6 saves the order and then closes the form.
				Save()

				Me.Close()


			Case e.KeyCode = Keys.Insert
				e.Handled = True
				CheckBoxAttach.Checked = Not CheckBoxAttach.Checked

			Case e.KeyCode = Keys.F8
				e.Handled = True
				ButtonRemove.PerformClick()

			Case e.KeyCode = Keys.F10
				e.Handled = True
				ButtonPrintF.PerformClick()

			' The Divide key and F11 both trigger the same auto-print button.
			Case e.KeyCode = Keys.Divide

				e.Handled = True
				ButtonPrintAuto.PerformClick()

			Case e.KeyCode = Keys.F11
				e.Handled = True
				ButtonPrintAuto.PerformClick()


			Case e.KeyCode = Keys.F12
				e.Handled = True
				ButtonPAY.PerformClick()

			Case e.KeyCode = Keys.Add
				' While the search panel is visible, the Add key is not handled here, so it is not
				' taken as pay.
				If Not PanelSerch.Visible Then
					e.Handled = True
					ButtonPAY.PerformClick()
				End If

			Case e.KeyCode = Keys.Multiply

				If My.Settings.Language = "es-ES" Then
					If MsgBox("Imprimir ticket de segunda lengua?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
						' PN2 is set before the click so the auto-print handler runs with the
						' second-language flag already True.
						PN2 = True
						ButtonPrintAuto.PerformClick()
					End If
				Else
					If MsgBox("打印第二语言小票吗?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
						PN2 = True
						ButtonPrintAuto.PerformClick()
					End If
				End If

		End Select

	End Sub

End Class
