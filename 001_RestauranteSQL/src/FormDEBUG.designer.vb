<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDEBUG
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.ButtonExit = New System.Windows.Forms.Button
        Me.ButtonPrn = New System.Windows.Forms.Button
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.comboxFont = New System.Windows.Forms.ComboBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(8, 7)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(363, 490)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'ButtonExit
        '
        Me.ButtonExit.Location = New System.Drawing.Point(261, 503)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(109, 29)
        Me.ButtonExit.TabIndex = 1
        Me.ButtonExit.Text = "退     出"
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'ButtonPrn
        '
        Me.ButtonPrn.Location = New System.Drawing.Point(150, 503)
        Me.ButtonPrn.Name = "ButtonPrn"
        Me.ButtonPrn.Size = New System.Drawing.Size(105, 29)
        Me.ButtonPrn.TabIndex = 2
        Me.ButtonPrn.Text = "打      印"
        Me.ButtonPrn.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ChnTicketCusSpace", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown1.Location = New System.Drawing.Point(95, 508)
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(39, 21)
        Me.NumericUpDown1.TabIndex = 4
        Me.NumericUpDown1.Value = My.MySettings.Default.ChnTicketCusSpace
        '
        'comboxFont
        '
        Me.comboxFont.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ChnTicketDefaultFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.comboxFont.FormattingEnabled = True
        Me.comboxFont.Location = New System.Drawing.Point(12, 508)
        Me.comboxFont.Name = "comboxFont"
        Me.comboxFont.Size = New System.Drawing.Size(72, 20)
        Me.comboxFont.TabIndex = 3
        Me.comboxFont.Text = My.MySettings.Default.ChnTicketDefaultFont
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'FormDEBUG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Orange
        Me.ClientSize = New System.Drawing.Size(381, 538)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.comboxFont)
        Me.Controls.Add(Me.ButtonPrn)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Name = "FormDEBUG"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "打印预览"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Public WithEvents ButtonPrn As System.Windows.Forms.Button
    Friend WithEvents comboxFont As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
