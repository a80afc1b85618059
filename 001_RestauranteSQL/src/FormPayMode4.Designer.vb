<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPayMode4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPayMode4))
        Me.Label6 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.ButtonPayOk = New System.Windows.Forms.Button
        Me.ButtonPayCancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(118, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 20)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "代金券"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("宋体", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(196, 38)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(120, 35)
        Me.NumericUpDown1.TabIndex = 32
        '
        'ButtonPayOk
        '
        Me.ButtonPayOk.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ButtonPayOk.BackgroundImage = CType(resources.GetObject("ButtonPayOk.BackgroundImage"), System.Drawing.Image)
        Me.ButtonPayOk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonPayOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ButtonPayOk.ForeColor = System.Drawing.Color.Chocolate
        Me.ButtonPayOk.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonPayOk.Location = New System.Drawing.Point(279, 111)
        Me.ButtonPayOk.Name = "ButtonPayOk"
        Me.ButtonPayOk.Size = New System.Drawing.Size(144, 52)
        Me.ButtonPayOk.TabIndex = 35
        Me.ButtonPayOk.Text = "确定[Enter]"
        Me.ButtonPayOk.UseVisualStyleBackColor = False
        '
        'ButtonPayCancel
        '
        Me.ButtonPayCancel.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ButtonPayCancel.BackgroundImage = CType(resources.GetObject("ButtonPayCancel.BackgroundImage"), System.Drawing.Image)
        Me.ButtonPayCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonPayCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonPayCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ButtonPayCancel.ForeColor = System.Drawing.Color.Chocolate
        Me.ButtonPayCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonPayCancel.Location = New System.Drawing.Point(79, 111)
        Me.ButtonPayCancel.Name = "ButtonPayCancel"
        Me.ButtonPayCancel.Size = New System.Drawing.Size(136, 52)
        Me.ButtonPayCancel.TabIndex = 34
        Me.ButtonPayCancel.Text = "取消[ESC]"
        Me.ButtonPayCancel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(344, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 20)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "张"
        '
        'FormPayMode4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(504, 202)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonPayOk)
        Me.Controls.Add(Me.ButtonPayCancel)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Name = "FormPayMode4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "代金券"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonPayOk As System.Windows.Forms.Button
    Friend WithEvents ButtonPayCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
