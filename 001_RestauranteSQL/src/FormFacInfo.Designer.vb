<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFacInfo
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
        Me.TextBoxInvoice = New System.Windows.Forms.TextBox
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'TextBoxInvoice
        '
        Me.TextBoxInvoice.Location = New System.Drawing.Point(12, 12)
        Me.TextBoxInvoice.MaxLength = 150
        Me.TextBoxInvoice.Multiline = True
        Me.TextBoxInvoice.Size = New System.Drawing.Size(396, 150)
        Me.TextBoxInvoice.TabIndex = 0
        Me.TextBoxInvoice.Name = "TextBoxInvoice"
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(272, 176)
        Me.ButtonOK.Size = New System.Drawing.Size(136, 40)
        Me.ButtonOK.TabIndex = 1
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.Name = "ButtonOK"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(12, 176)
        Me.ButtonCancel.Size = New System.Drawing.Size(136, 40)
        Me.ButtonCancel.TabIndex = 2
        Me.ButtonCancel.Text = "取消[ESC]"
        Me.ButtonCancel.Name = "ButtonCancel"
        '
        'FormFacInfo
        '
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(420, 230)
        Me.Controls.Add(Me.TextBoxInvoice)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Name = "FormFacInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Factura"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxInvoice As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
End Class
