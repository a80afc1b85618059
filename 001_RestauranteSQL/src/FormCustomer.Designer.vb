<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCustomer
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
        Me.TextBoxFind = New System.Windows.Forms.TextBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'TextBoxFind
        '
        Me.TextBoxFind.Location = New System.Drawing.Point(12, 12)
        Me.TextBoxFind.Size = New System.Drawing.Size(456, 26)
        Me.TextBoxFind.TabIndex = 0
        Me.TextBoxFind.Name = "TextBoxFind"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Location = New System.Drawing.Point(12, 46)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(456, 290)
        Me.DataGridView1.TabIndex = 1
        Me.DataGridView1.Name = "DataGridView1"
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(332, 346)
        Me.ButtonOK.Size = New System.Drawing.Size(136, 40)
        Me.ButtonOK.TabIndex = 2
        Me.ButtonOK.Text = "OK[Enter]"
        Me.ButtonOK.Name = "ButtonOK"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(12, 346)
        Me.ButtonCancel.Size = New System.Drawing.Size(136, 40)
        Me.ButtonCancel.TabIndex = 3
        Me.ButtonCancel.Text = "取消[ESC]"
        Me.ButtonCancel.Name = "ButtonCancel"
        '
        'FormCustomer
        '
        Me.AcceptButton = Me.ButtonOK
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(480, 400)
        Me.Controls.Add(Me.TextBoxFind)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Name = "FormCustomer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cliente / Mesa"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxFind As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
End Class
