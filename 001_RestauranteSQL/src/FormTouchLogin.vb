''' <summary>
''' The login: checks the user and password against the Config table, sets LoginOK, EmployeName,
''' EmployePW and the Authority_* flags from the user's row, then lets the main window apply them.
''' </summary>
Public Class FormTouchLogin

    Private Sub FormTouchLogin_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        UserPW.Text = ""
        LabelMsg.Text = ""
        Try
            UserID.Items.Clear()
            For Each r As DataRow In New res_dataDataSetTableAdapters.ConfigTableAdapter().GetData().Rows
                UserID.Items.Add(r("UserID"))
            Next
        Catch ex As Exception
            LabelMsg.Text = ex.Message
        End Try
        UserPW.Focus()
    End Sub

    Private Sub FormTouchLogin_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Only the start logs in by itself; a login from the menus is there to change the user.
        If LoginOK Or My.Settings.AutoLoginID = "" Then Exit Sub
        UserID.Text = My.Settings.AutoLoginID
        Try
            UserPW.Text = System.Text.Encoding.UTF8.GetString(Security.Cryptography.ProtectedData.Unprotect(Convert.FromBase64String(My.Settings.AutoLoginPW), Nothing, Security.Cryptography.DataProtectionScope.CurrentUser))
        Catch ex As Exception
            ' A password saved before it was kept encrypted.
            UserPW.Text = My.Settings.AutoLoginPW
        End Try
        If Login() Then Close()
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        If Login() Then Close()
    End Sub

    Private Sub ButtonESC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonESC.Click
        Close()
    End Sub

    ''' <summary>
    ''' True when UserID and UserPW match a Config row; a refusal leaves the form open with its
    ''' reason in LabelMsg and the rights of the user logged in before.
    ''' </summary>
    Public Function Login() As Boolean
        LabelMsg.Text = ""
        If UserID.Text = "" Or UserPW.Text = "" Then
            LabelMsg.Text = "Usuario y clave / 请输入用户名和密码"
            Return False
        End If
        Dim user As DataRow = Nothing
        Try
            For Each r As DataRow In New res_dataDataSetTableAdapters.ConfigTableAdapter().GetData().Rows
                If r("UserID").ToString = UserID.Text And r("UserPW").ToString = UserPW.Text Then user = r
            Next
        Catch ex As Exception
            LabelMsg.Text = ex.Message
            Return False
        End Try
        If user Is Nothing Then
            LabelMsg.Text = "Usuario o clave incorrecta / 用户名或密码错误"
            UserPW.Text = ""
            Return False
        End If
        LoginOK = True
        EmployeName = UserID.Text
        EmployePW = UserPW.Text
        Authority_OrderList = Flag(user, "OrderList")
        Authority_Config = Flag(user, "Config")
        Authority_ReportDay = Flag(user, "ReportDay")
        Authority_ReportMonth = Flag(user, "ReportMonth")
        Authority_ReportHide = Flag(user, "ReportHide")
        Authority_DelDB = Flag(user, "DelDB")
        Authority_EditProduct = Flag(user, "EditProduct")
        Authority_EditCustomer = Flag(user, "EditCustomer")
        If My.Settings.Touch Then FormTouchMain.Rights() Else FormMainMenu.Rights()
        Return True
    End Function

    Private Function Flag(ByVal r As DataRow, ByVal column As String) As Boolean
        Return Not IsDBNull(r(column)) AndAlso CBool(r(column))
    End Function

End Class
