<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDebugA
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDebugA))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ContextMenuStripR = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.打开单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.查看单据操作流程ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ButtonSQLStr = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBoxMsg = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripR.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStripR
        Me.DataGridView1.Location = New System.Drawing.Point(135, 74)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(802, 436)
        Me.DataGridView1.TabIndex = 24
        '
        'ContextMenuStripR
        '
        Me.ContextMenuStripR.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打开单据ToolStripMenuItem, Me.查看单据操作流程ToolStripMenuItem})
        Me.ContextMenuStripR.Name = "ContextMenuStripR"
        Me.ContextMenuStripR.ShowImageMargin = False
        Me.ContextMenuStripR.Size = New System.Drawing.Size(148, 48)
        '
        '打开单据ToolStripMenuItem
        '
        Me.打开单据ToolStripMenuItem.Name = "打开单据ToolStripMenuItem"
        Me.打开单据ToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.打开单据ToolStripMenuItem.Text = "打开单据"
        '
        '查看单据操作流程ToolStripMenuItem
        '
        Me.查看单据操作流程ToolStripMenuItem.Name = "查看单据操作流程ToolStripMenuItem"
        Me.查看单据操作流程ToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.查看单据操作流程ToolStripMenuItem.Text = "查看单据操作流程"
        '
        'ButtonSQLStr
        '
        Me.ButtonSQLStr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSQLStr.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonSQLStr.Location = New System.Drawing.Point(866, 2)
        Me.ButtonSQLStr.Name = "ButtonSQLStr"
        Me.ButtonSQLStr.Size = New System.Drawing.Size(71, 66)
        Me.ButtonSQLStr.TabIndex = 69
        Me.ButtonSQLStr.Text = "执行"
        Me.ButtonSQLStr.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(135, 2)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(725, 66)
        Me.TextBox1.TabIndex = 68
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'TextBoxMsg
        '
        Me.TextBoxMsg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxMsg.ForeColor = System.Drawing.Color.Red
        Me.TextBoxMsg.Location = New System.Drawing.Point(12, 516)
        Me.TextBoxMsg.Multiline = True
        Me.TextBoxMsg.Name = "TextBoxMsg"
        Me.TextBoxMsg.ReadOnly = True
        Me.TextBoxMsg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxMsg.Size = New System.Drawing.Size(925, 40)
        Me.TextBoxMsg.TabIndex = 70
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"SELECT [OrderID],[UserCode],[ProductName],[Tax],[TaxC],[PriceBase],[PriceIncTax] FROM [Order Details] where [Tax]=0", resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2")})
        Me.ComboBox1.Location = New System.Drawing.Point(8, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 498)
        Me.ComboBox1.TabIndex = 71
        '
        'FormDebugA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(949, 558)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.TextBoxMsg)
        Me.Controls.Add(Me.ButtonSQLStr)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormDebugA"
        Me.Text = "FormDebugA"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonSQLStr As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMsg As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStripR As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 打开单据ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 查看单据操作流程ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
