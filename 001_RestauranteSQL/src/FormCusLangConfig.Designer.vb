<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCusLangConfig
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Lang_CONFIGDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.String5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.String6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.String7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.String8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.String9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.String10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DSP_CONFIGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Res_dataDataSet = New RestauranteSQL.res_dataDataSet
        Me.ButtonExp = New System.Windows.Forms.Button
        Me.DSP_CONFIGTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.DSP_CONFIGTableAdapter
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ButtonReset = New System.Windows.Forms.Button
        CType(Me.Lang_CONFIGDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSP_CONFIGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lang_CONFIGDataGridView
        '
        Me.Lang_CONFIGDataGridView.AllowUserToAddRows = False
        Me.Lang_CONFIGDataGridView.AllowUserToDeleteRows = False
        Me.Lang_CONFIGDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lang_CONFIGDataGridView.AutoGenerateColumns = False
        Me.Lang_CONFIGDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Lang_CONFIGDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Lang_CONFIGDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.String5, Me.String6, Me.String7, Me.String8, Me.String9, Me.String10})
        Me.Lang_CONFIGDataGridView.DataSource = Me.DSP_CONFIGBindingSource
        Me.Lang_CONFIGDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Lang_CONFIGDataGridView.Name = "Lang_CONFIGDataGridView"
        Me.Lang_CONFIGDataGridView.RowHeadersWidth = 20
        Me.Lang_CONFIGDataGridView.RowTemplate.Height = 23
        Me.Lang_CONFIGDataGridView.Size = New System.Drawing.Size(814, 470)
        Me.Lang_CONFIGDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "String1"
        Me.DataGridViewTextBoxColumn2.HeaderText = "字段"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "String2"
        Me.DataGridViewTextBoxColumn3.HeaderText = "西班牙语"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "String3"
        Me.DataGridViewTextBoxColumn4.HeaderText = "法语"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "String4"
        Me.DataGridViewTextBoxColumn5.HeaderText = "波兰语"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'String5
        '
        Me.String5.DataPropertyName = "String5"
        Me.String5.HeaderText = "英语"
        Me.String5.Name = "String5"
        '
        'String6
        '
        Me.String6.DataPropertyName = "String6"
        Me.String6.HeaderText = "德语"
        Me.String6.Name = "String6"
        '
        'String7
        '
        Me.String7.DataPropertyName = "String7"
        Me.String7.HeaderText = "语言7"
        Me.String7.Name = "String7"
        '
        'String8
        '
        Me.String8.DataPropertyName = "String8"
        Me.String8.HeaderText = "String8"
        Me.String8.Name = "String8"
        '
        'String9
        '
        Me.String9.DataPropertyName = "String9"
        Me.String9.HeaderText = "String9"
        Me.String9.Name = "String9"
        '
        'String10
        '
        Me.String10.DataPropertyName = "String10"
        Me.String10.HeaderText = "String10"
        Me.String10.Name = "String10"
        '
        'DSP_CONFIGBindingSource
        '
        Me.DSP_CONFIGBindingSource.DataMember = "DSP_CONFIG"
        Me.DSP_CONFIGBindingSource.DataSource = Me.Res_dataDataSet
        '
        'Res_dataDataSet
        '
        Me.Res_dataDataSet.DataSetName = "Res_dataDataSet"
        Me.Res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonExp
        '
        Me.ButtonExp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExp.Image = My.Resources.Resources.action_save
        Me.ButtonExp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonExp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonExp.Location = New System.Drawing.Point(720, 473)
        Me.ButtonExp.Name = "ButtonExp"
        Me.ButtonExp.Size = New System.Drawing.Size(62, 23)
        Me.ButtonExp.TabIndex = 229
        Me.ButtonExp.Text = "Excel"
        Me.ButtonExp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonExp.UseVisualStyleBackColor = True
        '
        'DSP_CONFIGTableAdapter
        '
        Me.DSP_CONFIGTableAdapter.ClearBeforeFill = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 473)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(814, 22)
        Me.StatusStrip1.TabIndex = 230
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ButtonReset
        '
        Me.ButtonReset.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonReset.Image = My.Resources.Resources.action_tblops
        Me.ButtonReset.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonReset.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonReset.Location = New System.Drawing.Point(652, 473)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(62, 23)
        Me.ButtonReset.TabIndex = 231
        Me.ButtonReset.Text = "RESET"
        Me.ButtonReset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'FormCusLangConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(814, 495)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.ButtonExp)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Lang_CONFIGDataGridView)
        Me.Name = "FormCusLangConfig"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "自定义字段"
        CType(Me.Lang_CONFIGDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSP_CONFIGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Res_dataDataSet As RestauranteSQL.res_dataDataSet
    Friend WithEvents DSP_CONFIGBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSP_CONFIGTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.DSP_CONFIGTableAdapter
    Friend WithEvents Lang_CONFIGDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonExp As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents String5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents String6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents String7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents String8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents String9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents String10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
End Class
