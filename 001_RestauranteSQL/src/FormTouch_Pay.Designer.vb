<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTouch_Pay
    Inherits FormPay

    'The keypad beside FormPay's amounts.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonPad_Num7 = New System.Windows.Forms.Button
        Me.ButtonPad_Num8 = New System.Windows.Forms.Button
        Me.ButtonPad_Num9 = New System.Windows.Forms.Button
        Me.ButtonPad_Num4 = New System.Windows.Forms.Button
        Me.ButtonPad_Num5 = New System.Windows.Forms.Button
        Me.ButtonPad_Num6 = New System.Windows.Forms.Button
        Me.ButtonPad_Num1 = New System.Windows.Forms.Button
        Me.ButtonPad_Num2 = New System.Windows.Forms.Button
        Me.ButtonPad_Num3 = New System.Windows.Forms.Button
        Me.ButtonPad_Num0 = New System.Windows.Forms.Button
        Me.ButtonPad_Point = New System.Windows.Forms.Button
        Me.ButtonPad_BS = New System.Windows.Forms.Button
        Me.ButtonPad_Clear = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ButtonPad_Num7
        '
        Me.ButtonPad_Num7.Location = New System.Drawing.Point(370, 20)
        Me.ButtonPad_Num7.Name = "ButtonPad_Num7"
        Me.ButtonPad_Num7.Size = New System.Drawing.Size(56, 50)
        Me.ButtonPad_Num7.TabStop = False
        Me.ButtonPad_Num7.Text = "7"
        '
        'ButtonPad_Num8
        '
        Me.ButtonPad_Num8.Location = New System.Drawing.Point(430, 20)
        Me.ButtonPad_Num8.Name = "ButtonPad_Num8"
        Me.ButtonPad_Num8.Size = New System.Drawing.Size(56, 50)
        Me.ButtonPad_Num8.TabStop = False
        Me.ButtonPad_Num8.Text = "8"
        '
        'ButtonPad_Num9
        '
        Me.ButtonPad_Num9.Location = New System.Drawing.Point(490, 20)
        Me.ButtonPad_Num9.Name = "ButtonPad_Num9"
        Me.ButtonPad_Num9.Size = New System.Drawing.Size(56, 50)
        Me.ButtonPad_Num9.TabStop = False
        Me.ButtonPad_Num9.Text = "9"
        '
        'ButtonPad_Num4
        '
        Me.ButtonPad_Num4.Location = New System.Drawing.Point(370, 76)
        Me.ButtonPad_Num4.Name = "ButtonPad_Num4"
        Me.ButtonPad_Num4.Size = New System.Drawing.Size(56, 50)
        Me.ButtonPad_Num4.TabStop = False
        Me.ButtonPad_Num4.Text = "4"
        '
        'ButtonPad_Num5
        '
        Me.ButtonPad_Num5.Location = New System.Drawing.Point(430, 76)
        Me.ButtonPad_Num5.Name = "ButtonPad_Num5"
        Me.ButtonPad_Num5.Size = New System.Drawing.Size(56, 50)
        Me.ButtonPad_Num5.TabStop = False
        Me.ButtonPad_Num5.Text = "5"
        '
        'ButtonPad_Num6
        '
        Me.ButtonPad_Num6.Location = New System.Drawing.Point(490, 76)
        Me.ButtonPad_Num6.Name = "ButtonPad_Num6"
        Me.ButtonPad_Num6.Size = New System.Drawing.Size(56, 50)
        Me.ButtonPad_Num6.TabStop = False
        Me.ButtonPad_Num6.Text = "6"
        '
        'ButtonPad_Num1
        '
        Me.ButtonPad_Num1.Location = New System.Drawing.Point(370, 132)
        Me.ButtonPad_Num1.Name = "ButtonPad_Num1"
        Me.ButtonPad_Num1.Size = New System.Drawing.Size(56, 50)
        Me.ButtonPad_Num1.TabStop = False
        Me.ButtonPad_Num1.Text = "1"
        '
        'ButtonPad_Num2
        '
        Me.ButtonPad_Num2.Location = New System.Drawing.Point(430, 132)
        Me.ButtonPad_Num2.Name = "ButtonPad_Num2"
        Me.ButtonPad_Num2.Size = New System.Drawing.Size(56, 50)
        Me.ButtonPad_Num2.TabStop = False
        Me.ButtonPad_Num2.Text = "2"
        '
        'ButtonPad_Num3
        '
        Me.ButtonPad_Num3.Location = New System.Drawing.Point(490, 132)
        Me.ButtonPad_Num3.Name = "ButtonPad_Num3"
        Me.ButtonPad_Num3.Size = New System.Drawing.Size(56, 50)
        Me.ButtonPad_Num3.TabStop = False
        Me.ButtonPad_Num3.Text = "3"
        '
        'ButtonPad_Num0
        '
        Me.ButtonPad_Num0.Location = New System.Drawing.Point(370, 188)
        Me.ButtonPad_Num0.Name = "ButtonPad_Num0"
        Me.ButtonPad_Num0.Size = New System.Drawing.Size(56, 50)
        Me.ButtonPad_Num0.TabStop = False
        Me.ButtonPad_Num0.Text = "0"
        '
        'ButtonPad_Point
        '
        Me.ButtonPad_Point.Location = New System.Drawing.Point(430, 188)
        Me.ButtonPad_Point.Name = "ButtonPad_Point"
        Me.ButtonPad_Point.Size = New System.Drawing.Size(56, 50)
        Me.ButtonPad_Point.TabStop = False
        Me.ButtonPad_Point.Text = "."
        '
        'ButtonPad_BS
        '
        Me.ButtonPad_BS.Location = New System.Drawing.Point(490, 188)
        Me.ButtonPad_BS.Name = "ButtonPad_BS"
        Me.ButtonPad_BS.Size = New System.Drawing.Size(56, 50)
        Me.ButtonPad_BS.TabStop = False
        Me.ButtonPad_BS.Text = "←"
        '
        'ButtonPad_Clear
        '
        Me.ButtonPad_Clear.Location = New System.Drawing.Point(370, 244)
        Me.ButtonPad_Clear.Name = "ButtonPad_Clear"
        Me.ButtonPad_Clear.Size = New System.Drawing.Size(176, 50)
        Me.ButtonPad_Clear.TabStop = False
        Me.ButtonPad_Clear.Text = "C"
        '
        'FormTouch_Pay
        '
        Me.ClientSize = New System.Drawing.Size(560, 310)
        Me.Controls.Add(Me.ButtonPad_Num7)
        Me.Controls.Add(Me.ButtonPad_Num8)
        Me.Controls.Add(Me.ButtonPad_Num9)
        Me.Controls.Add(Me.ButtonPad_Num4)
        Me.Controls.Add(Me.ButtonPad_Num5)
        Me.Controls.Add(Me.ButtonPad_Num6)
        Me.Controls.Add(Me.ButtonPad_Num1)
        Me.Controls.Add(Me.ButtonPad_Num2)
        Me.Controls.Add(Me.ButtonPad_Num3)
        Me.Controls.Add(Me.ButtonPad_Num0)
        Me.Controls.Add(Me.ButtonPad_Point)
        Me.Controls.Add(Me.ButtonPad_BS)
        Me.Controls.Add(Me.ButtonPad_Clear)
        Me.Name = "FormTouch_Pay"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonPad_Num7 As System.Windows.Forms.Button
    Friend WithEvents ButtonPad_Num8 As System.Windows.Forms.Button
    Friend WithEvents ButtonPad_Num9 As System.Windows.Forms.Button
    Friend WithEvents ButtonPad_Num4 As System.Windows.Forms.Button
    Friend WithEvents ButtonPad_Num5 As System.Windows.Forms.Button
    Friend WithEvents ButtonPad_Num6 As System.Windows.Forms.Button
    Friend WithEvents ButtonPad_Num1 As System.Windows.Forms.Button
    Friend WithEvents ButtonPad_Num2 As System.Windows.Forms.Button
    Friend WithEvents ButtonPad_Num3 As System.Windows.Forms.Button
    Friend WithEvents ButtonPad_Num0 As System.Windows.Forms.Button
    Friend WithEvents ButtonPad_Point As System.Windows.Forms.Button
    Friend WithEvents ButtonPad_BS As System.Windows.Forms.Button
    Friend WithEvents ButtonPad_Clear As System.Windows.Forms.Button
End Class
