<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAdminLevelUp
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxPW = New System.Windows.Forms.TextBox
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Size = New System.Drawing.Size(90, 24)
        Me.Label1.Text = "Password"
        Me.Label1.Name = "Label1"
        '
        'TextBoxPW
        '
        Me.TextBoxPW.Location = New System.Drawing.Point(110, 15)
        Me.TextBoxPW.PasswordChar = "*"c
        Me.TextBoxPW.Size = New System.Drawing.Size(196, 26)
        Me.TextBoxPW.TabIndex = 0
        Me.TextBoxPW.Name = "TextBoxPW"
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(170, 70)
        Me.ButtonOK.Size = New System.Drawing.Size(136, 40)
        Me.ButtonOK.TabIndex = 1
        Me.ButtonOK.Text = "OK[Enter]"
        Me.ButtonOK.Name = "ButtonOK"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(12, 70)
        Me.ButtonCancel.Size = New System.Drawing.Size(136, 40)
        Me.ButtonCancel.TabIndex = 2
        Me.ButtonCancel.Text = "取消[ESC]"
        Me.ButtonCancel.Name = "ButtonCancel"
        '
        'FormAdminLevelUp
        '
        Me.AcceptButton = Me.ButtonOK
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(320, 130)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxPW)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Name = "FormAdminLevelUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "权限"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPW As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
End Class
