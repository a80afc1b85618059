<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPaidStatus
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TimerClose = New System.Windows.Forms.Timer(Me.components)
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBoxVISA = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBoxTTOTAL = New System.Windows.Forms.TextBox
        Me.TextBoxOthers = New System.Windows.Forms.TextBox
        Me.TextBoxChange = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxPay = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxTotal = New System.Windows.Forms.TextBox
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'TimerClose
        '
        Me.TimerClose.Interval = 10000
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(60, 109)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(68, 20)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "VISA[*]"
        '
        'TextBoxVISA
        '
        Me.TextBoxVISA.BackColor = System.Drawing.Color.White
        Me.TextBoxVISA.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxVISA.Location = New System.Drawing.Point(176, 105)
        Me.TextBoxVISA.Name = "TextBoxVISA"
        Me.TextBoxVISA.ReadOnly = True
        Me.TextBoxVISA.Size = New System.Drawing.Size(176, 29)
        Me.TextBoxVISA.TabIndex = 1
        Me.TextBoxVISA.TabStop = False
        Me.TextBoxVISA.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(60, 37)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 20)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "总计"
        '
        'TextBoxTTOTAL
        '
        Me.TextBoxTTOTAL.BackColor = System.Drawing.Color.White
        Me.TextBoxTTOTAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxTTOTAL.Location = New System.Drawing.Point(176, 33)
        Me.TextBoxTTOTAL.Name = "TextBoxTTOTAL"
        Me.TextBoxTTOTAL.ReadOnly = True
        Me.TextBoxTTOTAL.Size = New System.Drawing.Size(176, 29)
        Me.TextBoxTTOTAL.TabIndex = 3
        Me.TextBoxTTOTAL.TabStop = False
        Me.TextBoxTTOTAL.Text = "0"
        '
        'TextBoxOthers
        '
        Me.TextBoxOthers.BackColor = System.Drawing.Color.White
        Me.TextBoxOthers.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxOthers.Location = New System.Drawing.Point(176, 140)
        Me.TextBoxOthers.Name = "TextBoxOthers"
        Me.TextBoxOthers.ReadOnly = True
        Me.TextBoxOthers.Size = New System.Drawing.Size(176, 29)
        Me.TextBoxOthers.TabIndex = 2
        Me.TextBoxOthers.TabStop = False
        Me.TextBoxOthers.Text = "0"
        '
        'TextBoxChange
        '
        Me.TextBoxChange.BackColor = System.Drawing.Color.White
        Me.TextBoxChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.TextBoxChange.Location = New System.Drawing.Point(176, 218)
        Me.TextBoxChange.Name = "TextBoxChange"
        Me.TextBoxChange.ReadOnly = True
        Me.TextBoxChange.Size = New System.Drawing.Size(176, 38)
        Me.TextBoxChange.TabIndex = 7
        Me.TextBoxChange.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(60, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 20)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "其他[/]"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(60, 221)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 20)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "找补"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(60, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "现金[-]"
        '
        'TextBoxPay
        '
        Me.TextBoxPay.BackColor = System.Drawing.Color.White
        Me.TextBoxPay.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxPay.Location = New System.Drawing.Point(176, 70)
        Me.TextBoxPay.Name = "TextBoxPay"
        Me.TextBoxPay.ReadOnly = True
        Me.TextBoxPay.Size = New System.Drawing.Size(176, 29)
        Me.TextBoxPay.TabIndex = 0
        Me.TextBoxPay.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(60, 181)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "应收"
        '
        'TextBoxTotal
        '
        Me.TextBoxTotal.BackColor = System.Drawing.Color.White
        Me.TextBoxTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxTotal.Location = New System.Drawing.Point(176, 177)
        Me.TextBoxTotal.Name = "TextBoxTotal"
        Me.TextBoxTotal.ReadOnly = True
        Me.TextBoxTotal.Size = New System.Drawing.Size(176, 29)
        Me.TextBoxTotal.TabIndex = 3
        Me.TextBoxTotal.TabStop = False
        Me.TextBoxTotal.Text = "0"
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(146, 280)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(137, 39)
        Me.ButtonClose.TabIndex = 20
        Me.ButtonClose.Text = "关闭"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'FormPaidStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Green
        Me.ClientSize = New System.Drawing.Size(404, 331)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBoxVISA)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBoxTotal)
        Me.Controls.Add(Me.TextBoxTTOTAL)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxOthers)
        Me.Controls.Add(Me.TextBoxPay)
        Me.Controls.Add(Me.TextBoxChange)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormPaidStatus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "付款停留"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TimerClose As System.Windows.Forms.Timer
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxVISA As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTTOTAL As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOthers As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxChange As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPay As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTotal As System.Windows.Forms.TextBox
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
