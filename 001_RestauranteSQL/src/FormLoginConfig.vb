''' <summary>
''' Lets the user edit the Config table of logins and save one auto-login ID and password to
''' My.Settings. Load fills the typed dataset through its table adapters. The Save button, the OK
''' button and closing the form all click the navigator's save item, so one handler commits the
''' bindings and writes the changes back. Auto-login credentials skip the database and are stored
''' only in the settings file.
''' </summary>
Public Class FormLoginConfig

    Private Sub ConfigBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigBindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            ' Mono doesn't implement Validate: the password box writes its binding here.
            MaskedTextBoxPW.DataBindings("Text").WriteValue()
            ' EndEdit commits the row being edited into the DataTable; without it, Update would
            ' not send the latest edits.
            Me.ConfigBindingSource.EndEdit()
            ' Update sends the added, changed and deleted Config rows to the database; a failure
            ' is shown and the form stays open.
            Me.ConfigTableAdapter.Update(Me.res_dataDataSet.Config)
        Catch ex As Exception
            MessageBox.Show("保存失败：" & ex.Message, "错误", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub FormLoginConfig_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Each close, including Cancel, saves pending Config changes first.
        ConfigBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Sub FormLoginConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.StringTableAdapter.Fill(Me.res_dataDataSet._String)
        ' Both tables are filled before the saved auto-login ID is shown.
        Me.ConfigTableAdapter.Fill(Me.res_dataDataSet.Config)
        ComboBoxAutologin.Text = My.Settings.AutoLoginID
    End Sub

    Private Sub ButtonAutologin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAutologin.Click
        Try
            My.Settings.AutoLoginID = ComboBoxAutologin.Text
            ' The password is kept encrypted for this Windows user, not as plain text in the
            ' settings file.
            My.Settings.AutoLoginPW = Convert.ToBase64String(Security.Cryptography.ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(MaskedTextBoxPW.Text), Nothing, Security.Cryptography.DataProtectionScope.CurrentUser))
            My.Settings.Save()
        Catch ex As Exception
            MessageBox.Show("自动登录设置保存失败：" & ex.Message, "错误", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
        
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        MaskedTextBoxPW.Text = InputBox("请输入新密码：", "密码")
        ' The new password goes into the bound box, then is saved through the navigator's handler.
        ConfigBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Sub ButtonESC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonESC.Click
        Me.Close()
    End Sub

    Private Sub ConfigDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ConfigDataGridView.CellContentClick

    End Sub

    Private Sub ConfigDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ConfigDataGridView.DataError

    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        ConfigBindingNavigatorSaveItem.PerformClick()
    End Sub

   
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's grid keeps no new-record row: a new user is a line added to the list and typed
        ' into.
        res_dataDataSet.Config.Rows.Add(res_dataDataSet.Config.NewRow())
        ' Add places the row at the end of the table, so moving last selects it for typing.
        ConfigBindingSource.MoveLast()
    End Sub

    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        BindingNavigatorAddNewItem.PerformClick()
    End Sub
End Class
