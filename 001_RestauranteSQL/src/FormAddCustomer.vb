''' <summary>
''' Collects a new customer's phone, name and address, saves them, and hands the phone back as the
''' customer key. On load it stops the main menu's refresh timer, loads the street list and, in
''' restaurant mode, takes the phone waiting in New_customerPhone. Pressing Enter in the name box,
''' OK or ButtonHide all run enterOrder. enterOrder inserts the customer row, may add the typed
''' street to the street table, sets customer_id and closes the form.
''' </summary>
Public Class FormAddCustomer


    Private Sub FormAddCustomer_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

  
    Private Sub FormAddCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Stops the main menu's periodic refresh while this form is open; nothing in this file
        ' turns it back on.
        FormMainMenu.TimerRefresh_table.Enabled = False
        ' Loads street names before the user types, so the address box has entries whose
        ' SelectedValue can be compared with the typed text.
        StreeNameTableAdapter.Fill(Me.res_dataDataSet.StreeName)
        If My.Settings.Restaurant = True Then
            PhoneTextBox.Text = New_customerPhone
            ' The shared phone value is used once and cleared, so a later opening starts without
            ' it.
            New_customerPhone = Nothing
            CompanyNameTextBox.Text = "Client"
            ' Focus starts on the name box, so a single Enter saves the prefilled record through
            ' CompanyNameTextBox_KeyUp.
            CompanyNameTextBox.Focus()


        End If


    End Sub

    Private Sub CompanyNameTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CompanyNameTextBox.KeyUp
        If e.KeyCode = Keys.Enter Then
            e.Handled = True

            enterOrder()

        End If
    End Sub


    ''' <summary>
    ''' Saves the form. Any failure in the customer insert shows a message and leaves the form open.
    ''' </summary>
    Private Sub enterOrder()
        Dim New_id As Integer

        Try

            ' Blank name and address become placeholders, so the insert never receives them empty.
            If CompanyNameTextBox.Text = "" Then CompanyNameTextBox.Text = "Client"

            If AddressRichTextBox.Text = "" Then AddressRichTextBox.Text = "-"
            If AddressNumberTextBox.Text = "" Then AddressNumberTextBox.Text = ""

            CustomersTableAdapter.InsertQueryAddClient(PhoneTextBox.Text, CompanyNameTextBox.Text, CompanyNameTextBox.Text, AddressRichTextBox.Text, AddressNumberTextBox.Text, PhoneTextBox.Text)

            Try
                ' Text that differs from the selected item is treated as a new street. With
                ' nothing selected, SelectedValue is Nothing and ToString throws, so the Catch
                ' below performs the same insert.
                If AddressRichTextBox.Text <> AddressRichTextBox.SelectedValue.ToString Then
                    Try
                        New_id = 1
                        Try
                            ' The id stays 1 if the query fails or its result cannot convert, for
                            ' example a null result from an empty table.
                            New_id = CInt(StreeName1TableAdapter.ScalarQueryID)
                        Catch ex As Exception

                        End Try

                        ' Failures here are swallowed, so a failed street insert never blocks
                        ' saving the customer.
                        StreeName1TableAdapter.InsertQuery(AddressRichTextBox.Text, (New_id))


                    Catch exc As Exception

                    End Try
                End If
            Catch ex As Exception
                Try
                    New_id = 1
                    Try
                        New_id = CInt(StreeName1TableAdapter.ScalarQueryID)
                    Catch exe As Exception

                    End Try

                    StreeName1TableAdapter.InsertQuery(AddressRichTextBox.Text, (New_id))

                Catch exce As Exception

                End Try

            End Try

            ' Set only after the customer insert succeeds; the phone serves as the id the caller
            ' reads.
            customer_id = PhoneTextBox.Text

            Me.Close()
        Catch ex As Exception
            MsgBox("添加资料出错" + ex.Message)
        End Try

    End Sub

    Private Sub PhoneTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PhoneTextBox.KeyUp

        If e.KeyCode = Keys.Enter Then

            ' Enter acts like Tab and moves to the next field.
            SendKeys.Send("{Tab}")

        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so no control event reaches it from this file.
    ''' </summary>
    Private Sub ContactNameTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then

            SendKeys.Send("{Tab}")

        End If
    End Sub
    Private Sub AddressNumberTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AddressNumberTextBox.KeyUp
        If e.KeyCode = Keys.Enter Then

            SendKeys.Send("{Tab}")

        End If


    End Sub

    Private Sub AddressRichTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AddressRichTextBox.KeyUp
        If e.KeyCode = Keys.Enter Then

            Try
                ' Uses the one-argument StreeNameTableAdapter insert. With no selection the
                ' exception is swallowed and no street is added.
                If AddressRichTextBox.Text <> AddressRichTextBox.SelectedValue.ToString Then
                    StreeNameTableAdapter.InsertQuery(AddressRichTextBox.Text)


                End If
            Catch ex As Exception

            End Try

            SendKeys.Send("{Tab}")

        End If
    End Sub

    Private Sub ButtonHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHide.Click

        enterOrder()

    End Sub

    Private Sub AddressRichTextBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddressRichTextBox.SelectedIndexChanged
        
    End Sub

    Private Sub AddressNumberTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddressNumberTextBox.TextChanged

    End Sub

    Private Sub CompanyNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyNameTextBox.TextChanged

    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        enterOrder()
    End Sub

    Private Sub AddressLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
