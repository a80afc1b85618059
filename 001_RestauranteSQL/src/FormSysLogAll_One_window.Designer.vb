<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSysLogAll_One_window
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Res_dataDataSet = New RestauranteSQL.res_dataDataSet()
        Me.Sys_log_AllBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sys_log_AllTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.Sys_log_AllTableAdapter()
        Me.Sys_log_AllDataGridView = New System.Windows.Forms.DataGridView()
        Me.LinkLabel2Left = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1Right = New System.Windows.Forms.LinkLabel()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sys_log_AllBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sys_log_AllDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Res_dataDataSet
        '
        Me.Res_dataDataSet.DataSetName = "res_dataDataSet"
        Me.Res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Sys_log_AllBindingSource
        '
        Me.Sys_log_AllBindingSource.DataMember = "Sys_log_All"
        Me.Sys_log_AllBindingSource.DataSource = Me.Res_dataDataSet
        '
        'Sys_log_AllTableAdapter
        '
        Me.Sys_log_AllTableAdapter.ClearBeforeFill = True
        '
        'Sys_log_AllDataGridView
        '
        Me.Sys_log_AllDataGridView.AllowUserToAddRows = False
        Me.Sys_log_AllDataGridView.AllowUserToDeleteRows = False
        Me.Sys_log_AllDataGridView.AutoGenerateColumns = False
        Me.Sys_log_AllDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Sys_log_AllDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Sys_log_AllDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.Sys_log_AllDataGridView.DataSource = Me.Sys_log_AllBindingSource
        Me.Sys_log_AllDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Sys_log_AllDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Sys_log_AllDataGridView.Name = "Sys_log_AllDataGridView"
        Me.Sys_log_AllDataGridView.ReadOnly = True
        Me.Sys_log_AllDataGridView.RowHeadersWidth = 20
        Me.Sys_log_AllDataGridView.RowTemplate.Height = 23
        Me.Sys_log_AllDataGridView.Size = New System.Drawing.Size(792, 466)
        Me.Sys_log_AllDataGridView.TabIndex = 2
        '
        'LinkLabel2Left
        '
        Me.LinkLabel2Left.AutoSize = True
        Me.LinkLabel2Left.Location = New System.Drawing.Point(47, 5)
        Me.LinkLabel2Left.Name = "LinkLabel2Left"
        Me.LinkLabel2Left.Size = New System.Drawing.Size(17, 12)
        Me.LinkLabel2Left.TabIndex = 9
        Me.LinkLabel2Left.TabStop = True
        Me.LinkLabel2Left.Text = "<<"
        '
        'LinkLabel1Right
        '
        Me.LinkLabel1Right.AutoSize = True
        Me.LinkLabel1Right.Location = New System.Drawing.Point(77, 5)
        Me.LinkLabel1Right.Name = "LinkLabel1Right"
        Me.LinkLabel1Right.Size = New System.Drawing.Size(17, 12)
        Me.LinkLabel1Right.TabIndex = 8
        Me.LinkLabel1Right.TabStop = True
        Me.LinkLabel1Right.Text = ">>"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "OrderDate"
        Me.DataGridViewTextBoxColumn3.HeaderText = "日期"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Employye"
        Me.DataGridViewTextBoxColumn4.FillWeight = 420.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "(机器)[工号]操作员 - 操作"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "SubTotal"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn5.HeaderText = "合计"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'FormSysLogAll_One_window
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 466)
        Me.Controls.Add(Me.LinkLabel2Left)
        Me.Controls.Add(Me.LinkLabel1Right)
        Me.Controls.Add(Me.Sys_log_AllDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormSysLogAll_One_window"
        Me.Text = "开单记录"
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sys_log_AllBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sys_log_AllDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Res_dataDataSet As res_dataDataSet
    Friend WithEvents Sys_log_AllBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sys_log_AllTableAdapter As res_dataDataSetTableAdapters.Sys_log_AllTableAdapter
    Friend WithEvents Sys_log_AllDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents LinkLabel2Left As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1Right As System.Windows.Forms.LinkLabel
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
