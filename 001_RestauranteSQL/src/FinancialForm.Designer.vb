<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FinancialForm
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
        Me.components = New System.ComponentModel.Container()
        Me.Res_dataDataSet = New RestauranteSQL.res_dataDataSet()
        Me.ExpenseIncomeTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.ExpenseIncomeTableAdapter()
        Me.ExpenseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IncomeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageExpense = New System.Windows.Forms.TabPage()
        Me.TabPageIncome = New System.Windows.Forms.TabPage()
        Me.ExpenseDataGridView = New System.Windows.Forms.DataGridView()
        Me.IncomeDataGridView = New System.Windows.Forms.DataGridView()
        Me.ButtonSave = New System.Windows.Forms.Button()
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpenseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncomeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpenseDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncomeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Res_dataDataSet
        '
        Me.Res_dataDataSet.DataSetName = "res_dataDataSet"
        '
        'ExpenseIncomeTableAdapter
        '
        Me.ExpenseIncomeTableAdapter.ClearBeforeFill = True
        '
        'ExpenseBindingSource
        '
        Me.ExpenseBindingSource.DataMember = "ExpenseIncome"
        Me.ExpenseBindingSource.DataSource = Me.Res_dataDataSet
        Me.ExpenseBindingSource.Filter = "Model = '支出'"
        '
        'IncomeBindingSource
        '
        Me.IncomeBindingSource.DataMember = "ExpenseIncome"
        Me.IncomeBindingSource.DataSource = Me.Res_dataDataSet
        Me.IncomeBindingSource.Filter = "Model = '收入'"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageExpense)
        Me.TabControl1.Controls.Add(Me.TabPageIncome)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.TabIndex = 0
        '
        'TabPageExpense
        '
        Me.TabPageExpense.Controls.Add(Me.ExpenseDataGridView)
        Me.TabPageExpense.Name = "TabPageExpense"
        Me.TabPageExpense.Text = "Expense"
        '
        'TabPageIncome
        '
        Me.TabPageIncome.Controls.Add(Me.IncomeDataGridView)
        Me.TabPageIncome.Name = "TabPageIncome"
        Me.TabPageIncome.Text = "Income"
        '
        'ExpenseDataGridView
        '
        Me.ExpenseDataGridView.AllowUserToAddRows = False
        Me.ExpenseDataGridView.DataSource = Me.ExpenseBindingSource
        Me.ExpenseDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExpenseDataGridView.Name = "ExpenseDataGridView"
        '
        'IncomeDataGridView
        '
        Me.IncomeDataGridView.AllowUserToAddRows = False
        Me.IncomeDataGridView.DataSource = Me.IncomeBindingSource
        Me.IncomeDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IncomeDataGridView.Name = "IncomeDataGridView"
        '
        'ButtonSave
        '
        Me.ButtonSave.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(480, 30)
        Me.ButtonSave.TabIndex = 1
        Me.ButtonSave.Text = "Save"
        '
        'FinancialForm
        '
        Me.ClientSize = New System.Drawing.Size(480, 400)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ButtonSave)
        Me.Name = "FinancialForm"
        Me.Text = "FinancialForm"
        CType(Me.Res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpenseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncomeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpenseDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncomeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Res_dataDataSet As RestauranteSQL.res_dataDataSet
    Friend WithEvents ExpenseIncomeTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.ExpenseIncomeTableAdapter
    Friend WithEvents ExpenseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IncomeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageExpense As System.Windows.Forms.TabPage
    Friend WithEvents TabPageIncome As System.Windows.Forms.TabPage
    Friend WithEvents ExpenseDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IncomeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonSave As System.Windows.Forms.Button

End Class
