<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrderPayDelayPay
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOrderPayDelayPay))
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.PanelPay = New System.Windows.Forms.Panel
        Me.ButtonPayOk = New System.Windows.Forms.Button
        Me.ButtonPayCancel = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBoxTTOTAL = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxPay = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.CustomerPayDelayDataGridView = New System.Windows.Forms.DataGridView
        Me.CustomerPayDelayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Res_dataDataSet = New RestauranteSQL.res_dataDataSet
        Me.ButtonCheckAll = New System.Windows.Forms.Button
        Me.ButtonCheckNetive = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CustomerPayDelayTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.CustomerPayDelayTableAdapter
        Me.TextBoxChange = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.OrderID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RequiredDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Paid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Employe = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PanelPay.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.CustomerPayDelayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerPayDelayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPay
        '
        Me.PanelPay.AutoSize = True
        Me.PanelPay.BackColor = System.Drawing.SystemColors.Info
        Me.PanelPay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelPay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelPay.Controls.Add(Me.ButtonPayOk)
        Me.PanelPay.Controls.Add(Me.ButtonPayCancel)
        Me.PanelPay.Controls.Add(Me.Panel4)
        Me.PanelPay.Controls.Add(Me.Label1)
        Me.PanelPay.Location = New System.Drawing.Point(-1, 232)
        Me.PanelPay.Name = "PanelPay"
        Me.PanelPay.Size = New System.Drawing.Size(561, 287)
        Me.PanelPay.TabIndex = 78
        '
        'ButtonPayOk
        '
        Me.ButtonPayOk.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ButtonPayOk.BackgroundImage = CType(resources.GetObject("ButtonPayOk.BackgroundImage"), System.Drawing.Image)
        Me.ButtonPayOk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonPayOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ButtonPayOk.ForeColor = System.Drawing.Color.Chocolate
        Me.ButtonPayOk.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonPayOk.Location = New System.Drawing.Point(313, 201)
        Me.ButtonPayOk.Name = "ButtonPayOk"
        Me.ButtonPayOk.Size = New System.Drawing.Size(144, 52)
        Me.ButtonPayOk.TabIndex = 2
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
        Me.ButtonPayCancel.Location = New System.Drawing.Point(125, 201)
        Me.ButtonPayCancel.Name = "ButtonPayCancel"
        Me.ButtonPayCancel.Size = New System.Drawing.Size(136, 52)
        Me.ButtonPayCancel.TabIndex = 1
        Me.ButtonPayCancel.Text = "取消[ESC]"
        Me.ButtonPayCancel.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.TextBoxChange)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.TextBoxTTOTAL)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.TextBoxPay)
        Me.Panel4.Location = New System.Drawing.Point(70, 33)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(424, 147)
        Me.Panel4.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(342, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 17)
        Me.Label5.TabIndex = 20
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(40, 26)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 20)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "欠款总计"
        '
        'TextBoxTTOTAL
        '
        Me.TextBoxTTOTAL.Enabled = False
        Me.TextBoxTTOTAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxTTOTAL.Location = New System.Drawing.Point(160, 22)
        Me.TextBoxTTOTAL.Name = "TextBoxTTOTAL"
        Me.TextBoxTTOTAL.ReadOnly = True
        Me.TextBoxTTOTAL.Size = New System.Drawing.Size(176, 29)
        Me.TextBoxTTOTAL.TabIndex = 3
        Me.TextBoxTTOTAL.TabStop = False
        Me.TextBoxTTOTAL.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(40, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "本次结账"
        '
        'TextBoxPay
        '
        Me.TextBoxPay.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxPay.Location = New System.Drawing.Point(160, 59)
        Me.TextBoxPay.Name = "TextBoxPay"
        Me.TextBoxPay.Size = New System.Drawing.Size(176, 29)
        Me.TextBoxPay.TabIndex = 0
        Me.TextBoxPay.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(238, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "［付款］"
        '
        'CustomerPayDelayDataGridView
        '
        Me.CustomerPayDelayDataGridView.AllowUserToAddRows = False
        Me.CustomerPayDelayDataGridView.AllowUserToDeleteRows = False
        Me.CustomerPayDelayDataGridView.AllowUserToResizeColumns = False
        Me.CustomerPayDelayDataGridView.AllowUserToResizeRows = False
        Me.CustomerPayDelayDataGridView.AutoGenerateColumns = False
        Me.CustomerPayDelayDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CustomerPayDelayDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CustomerPayDelayDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CustomerPayDelayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.OrderID, Me.RequiredDate, Me.DataGridViewTextBoxColumn10, Me.Paid, Me.Employe, Me.DataGridViewTextBoxColumn12})
        Me.CustomerPayDelayDataGridView.DataSource = Me.CustomerPayDelayBindingSource
        Me.CustomerPayDelayDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.CustomerPayDelayDataGridView.MultiSelect = False
        Me.CustomerPayDelayDataGridView.Name = "CustomerPayDelayDataGridView"
        Me.CustomerPayDelayDataGridView.RowHeadersVisible = False
        Me.CustomerPayDelayDataGridView.RowTemplate.Height = 23
        Me.CustomerPayDelayDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CustomerPayDelayDataGridView.Size = New System.Drawing.Size(534, 176)
        Me.CustomerPayDelayDataGridView.TabIndex = 79
        '
        'CustomerPayDelayBindingSource
        '
        Me.CustomerPayDelayBindingSource.DataMember = "CustomerPayDelay"
        Me.CustomerPayDelayBindingSource.DataSource = Me.Res_dataDataSet
        '
        'Res_dataDataSet
        '
        Me.Res_dataDataSet.DataSetName = "res_dataDataSet"
        Me.Res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonCheckAll
        '
        Me.ButtonCheckAll.Location = New System.Drawing.Point(23, 198)
        Me.ButtonCheckAll.Name = "ButtonCheckAll"
        Me.ButtonCheckAll.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCheckAll.TabIndex = 80
        Me.ButtonCheckAll.Text = "全选"
        Me.ButtonCheckAll.UseVisualStyleBackColor = True
        '
        'ButtonCheckNetive
        '
        Me.ButtonCheckNetive.Location = New System.Drawing.Point(104, 198)
        Me.ButtonCheckNetive.Name = "ButtonCheckNetive"
        Me.ButtonCheckNetive.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCheckNetive.TabIndex = 81
        Me.ButtonCheckNetive.Text = "反选"
        Me.ButtonCheckNetive.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(366, 203)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 82
        Me.Label6.Text = "0.00"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(282, 203)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 12)
        Me.Label7.TabIndex = 83
        Me.Label7.Text = "金额:"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'CustomerPayDelayTableAdapter
        '
        Me.CustomerPayDelayTableAdapter.ClearBeforeFill = True
        '
        'TextBoxChange
        '
        Me.TextBoxChange.Enabled = False
        Me.TextBoxChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxChange.Location = New System.Drawing.Point(160, 94)
        Me.TextBoxChange.Name = "TextBoxChange"
        Me.TextBoxChange.ReadOnly = True
        Me.TextBoxChange.Size = New System.Drawing.Size(176, 29)
        Me.TextBoxChange.TabIndex = 21
        Me.TextBoxChange.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(40, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 20)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "找补"
        '
        'Column1
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle13.NullValue = False
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column1.FillWeight = 40.0!
        Me.Column1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Column1.HeaderText = "选择"
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'OrderID
        '
        Me.OrderID.DataPropertyName = "OrderID"
        Me.OrderID.HeaderText = "OrderID"
        Me.OrderID.Name = "OrderID"
        Me.OrderID.Visible = False
        '
        'RequiredDate
        '
        Me.RequiredDate.DataPropertyName = "RequiredDate"
        Me.RequiredDate.FillWeight = 80.0!
        Me.RequiredDate.HeaderText = "单据日期"
        Me.RequiredDate.Name = "RequiredDate"
        Me.RequiredDate.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "SubTotal"
        DataGridViewCellStyle11.Format = "N2"
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn10.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn10.HeaderText = "单据金额"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'Paid
        '
        Me.Paid.DataPropertyName = "Paid"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.Paid.DefaultCellStyle = DataGridViewCellStyle12
        Me.Paid.FillWeight = 80.0!
        Me.Paid.HeaderText = "付款"
        Me.Paid.Name = "Paid"
        '
        'Employe
        '
        Me.Employe.DataPropertyName = "Employe"
        Me.Employe.FillWeight = 50.0!
        Me.Employe.HeaderText = "经手人"
        Me.Employe.Name = "Employe"
        Me.Employe.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Remark"
        Me.DataGridViewTextBoxColumn12.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn12.HeaderText = "备注"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'FormOrderPayDelayPay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(558, 512)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ButtonCheckNetive)
        Me.Controls.Add(Me.ButtonCheckAll)
        Me.Controls.Add(Me.CustomerPayDelayDataGridView)
        Me.Controls.Add(Me.PanelPay)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormOrderPayDelayPay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "后续付款"
        Me.PanelPay.ResumeLayout(False)
        Me.PanelPay.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.CustomerPayDelayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerPayDelayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelPay As System.Windows.Forms.Panel
    Friend WithEvents ButtonPayOk As System.Windows.Forms.Button
    Friend WithEvents ButtonPayCancel As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTTOTAL As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPay As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CustomerPayDelayTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.CustomerPayDelayTableAdapter
    Friend WithEvents CustomerPayDelayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CustomerPayDelayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Res_dataDataSet As RestauranteSQL.res_dataDataSet
    Friend WithEvents ButtonCheckAll As System.Windows.Forms.Button
    Friend WithEvents ButtonCheckNetive As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBoxChange As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents OrderID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RequiredDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Employe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
