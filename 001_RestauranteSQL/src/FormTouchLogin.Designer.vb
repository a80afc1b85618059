<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTouchLogin
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelUserID = New System.Windows.Forms.Label
        Me.UserID = New System.Windows.Forms.ComboBox
        Me.LabelUserPW = New System.Windows.Forms.Label
        Me.UserPW = New System.Windows.Forms.TextBox
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonESC = New System.Windows.Forms.Button
        Me.LabelMsg = New System.Windows.Forms.Label
        Me.SuspendLayout()
        'LabelUserID
        Me.LabelUserID.Location = New System.Drawing.Point(12, 15)
        Me.LabelUserID.Name = "LabelUserID"
        Me.LabelUserID.Size = New System.Drawing.Size(100, 23)
        Me.LabelUserID.Text = "Usuario / 用户"
        'UserID
        Me.UserID.Location = New System.Drawing.Point(118, 12)
        Me.UserID.Name = "UserID"
        Me.UserID.Size = New System.Drawing.Size(160, 21)
        Me.UserID.TabIndex = 0
        'LabelUserPW
        Me.LabelUserPW.Location = New System.Drawing.Point(12, 45)
        Me.LabelUserPW.Name = "LabelUserPW"
        Me.LabelUserPW.Size = New System.Drawing.Size(100, 23)
        Me.LabelUserPW.Text = "Clave / 密码"
        'UserPW
        Me.UserPW.Location = New System.Drawing.Point(118, 42)
        Me.UserPW.Name = "UserPW"
        Me.UserPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.UserPW.Size = New System.Drawing.Size(160, 20)
        Me.UserPW.TabIndex = 1
        'ButtonOK
        Me.ButtonOK.Location = New System.Drawing.Point(118, 72)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 30)
        Me.ButtonOK.TabIndex = 2
        Me.ButtonOK.Text = "OK"
        'ButtonESC
        Me.ButtonESC.Location = New System.Drawing.Point(203, 72)
        Me.ButtonESC.Name = "ButtonESC"
        Me.ButtonESC.Size = New System.Drawing.Size(75, 30)
        Me.ButtonESC.TabIndex = 3
        Me.ButtonESC.Text = "ESC"
        'LabelMsg
        Me.LabelMsg.ForeColor = System.Drawing.Color.Red
        Me.LabelMsg.Location = New System.Drawing.Point(12, 108)
        Me.LabelMsg.Name = "LabelMsg"
        Me.LabelMsg.Size = New System.Drawing.Size(266, 40)
        'FormTouchLogin
        Me.AcceptButton = Me.ButtonOK
        Me.CancelButton = Me.ButtonESC
        Me.ClientSize = New System.Drawing.Size(292, 155)
        Me.Controls.Add(Me.LabelUserID)
        Me.Controls.Add(Me.UserID)
        Me.Controls.Add(Me.LabelUserPW)
        Me.Controls.Add(Me.UserPW)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonESC)
        Me.Controls.Add(Me.LabelMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormTouchLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelUserID As System.Windows.Forms.Label
    Friend WithEvents UserID As System.Windows.Forms.ComboBox
    Friend WithEvents LabelUserPW As System.Windows.Forms.Label
    Friend WithEvents UserPW As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonESC As System.Windows.Forms.Button
    Friend WithEvents LabelMsg As System.Windows.Forms.Label
End Class
