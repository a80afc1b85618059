<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPay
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
        Me.TextBoxTTOTAL = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxPay = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxVISA = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxOthers = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxChange = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ButtonPayOk = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonPayLater = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(40, 24)
        Me.Label1.Size = New System.Drawing.Size(120, 24)
        Me.Label1.Text = "总计"
        '
        'TextBoxTTOTAL
        '
        Me.TextBoxTTOTAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxTTOTAL.Location = New System.Drawing.Point(170, 20)
        Me.TextBoxTTOTAL.Name = "TextBoxTTOTAL"
        Me.TextBoxTTOTAL.ReadOnly = True
        Me.TextBoxTTOTAL.Size = New System.Drawing.Size(176, 29)
        Me.TextBoxTTOTAL.TabStop = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 61)
        Me.Label2.Size = New System.Drawing.Size(120, 24)
        Me.Label2.Text = "现金[-]"
        '
        'TextBoxPay
        '
        Me.TextBoxPay.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxPay.Location = New System.Drawing.Point(170, 57)
        Me.TextBoxPay.Name = "TextBoxPay"
        Me.TextBoxPay.Size = New System.Drawing.Size(176, 29)
        Me.TextBoxPay.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(40, 98)
        Me.Label3.Size = New System.Drawing.Size(120, 24)
        Me.Label3.Text = "VISA[*]"
        '
        'TextBoxVISA
        '
        Me.TextBoxVISA.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxVISA.Location = New System.Drawing.Point(170, 94)
        Me.TextBoxVISA.Name = "TextBoxVISA"
        Me.TextBoxVISA.Size = New System.Drawing.Size(176, 29)
        Me.TextBoxVISA.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(40, 135)
        Me.Label4.Size = New System.Drawing.Size(120, 24)
        Me.Label4.Text = "其他[/]"
        '
        'TextBoxOthers
        '
        Me.TextBoxOthers.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxOthers.Location = New System.Drawing.Point(170, 131)
        Me.TextBoxOthers.Name = "TextBoxOthers"
        Me.TextBoxOthers.Size = New System.Drawing.Size(176, 29)
        Me.TextBoxOthers.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(40, 176)
        Me.Label6.Size = New System.Drawing.Size(120, 24)
        Me.Label6.Text = "找补"
        '
        'TextBoxChange
        '
        Me.TextBoxChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.TextBoxChange.Location = New System.Drawing.Point(170, 168)
        Me.TextBoxChange.Name = "TextBoxChange"
        Me.TextBoxChange.ReadOnly = True
        Me.TextBoxChange.Size = New System.Drawing.Size(176, 38)
        Me.TextBoxChange.TabStop = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(40, 214)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(306, 24)
        '
        'ButtonPayOk
        '
        Me.ButtonPayOk.Location = New System.Drawing.Point(210, 246)
        Me.ButtonPayOk.Name = "ButtonPayOk"
        Me.ButtonPayOk.Size = New System.Drawing.Size(136, 44)
        Me.ButtonPayOk.TabIndex = 3
        Me.ButtonPayOk.Text = "确定[Enter]"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(40, 246)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(136, 44)
        Me.ButtonCancel.TabIndex = 4
        Me.ButtonCancel.Text = "取消[ESC]"
        '
        'ButtonPayLater
        '
        Me.ButtonPayLater.Location = New System.Drawing.Point(40, 300)
        Me.ButtonPayLater.Name = "ButtonPayLater"
        Me.ButtonPayLater.Size = New System.Drawing.Size(306, 36)
        Me.ButtonPayLater.TabIndex = 5
        Me.ButtonPayLater.Text = "后付 (客户欠款)"
        '
        'FormPay
        '
        Me.AcceptButton = Me.ButtonPayOk
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(390, 350)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxTTOTAL)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxPay)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxVISA)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxOthers)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBoxChange)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ButtonPayOk)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonPayLater)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormPay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "付款"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTTOTAL As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPay As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxVISA As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxOthers As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxChange As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonPayOk As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonPayLater As System.Windows.Forms.Button
End Class
