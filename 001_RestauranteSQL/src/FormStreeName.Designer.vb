<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStreeName
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormStreeName))
        Me.StreeNameBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.StreeNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.res_dataDataSet = New RestauranteSQL.res_dataDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.StreeNameBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.StreeNameDataGridView = New System.Windows.Forms.DataGridView
        Me.编号 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StreeName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.ButtonFile = New System.Windows.Forms.Button
        Me.ButtonExprot = New System.Windows.Forms.Button
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.ButtonESC = New System.Windows.Forms.Button
        Me.StreeName1TableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.StreeName1TableAdapter
        CType(Me.StreeNameBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StreeNameBindingNavigator.SuspendLayout()
        CType(Me.StreeNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StreeNameDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StreeNameBindingNavigator
        '
        Me.StreeNameBindingNavigator.AddNewItem = Nothing
        Me.StreeNameBindingNavigator.BindingSource = Me.StreeNameBindingSource
        Me.StreeNameBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.StreeNameBindingNavigator.DeleteItem = Nothing
        Me.StreeNameBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.StreeNameBindingNavigatorSaveItem})
        resources.ApplyResources(Me.StreeNameBindingNavigator, "StreeNameBindingNavigator")
        Me.StreeNameBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.StreeNameBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.StreeNameBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.StreeNameBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.StreeNameBindingNavigator.Name = "StreeNameBindingNavigator"
        Me.StreeNameBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'StreeNameBindingSource
        '
        Me.StreeNameBindingSource.DataMember = "StreeName1"
        Me.StreeNameBindingSource.DataSource = Me.res_dataDataSet
        '
        'res_dataDataSet
        '
        Me.res_dataDataSet.DataSetName = "res_dataDataSet"
        Me.res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        '
        'StreeNameBindingNavigatorSaveItem
        '
        Me.StreeNameBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.StreeNameBindingNavigatorSaveItem, "StreeNameBindingNavigatorSaveItem")
        Me.StreeNameBindingNavigatorSaveItem.Name = "StreeNameBindingNavigatorSaveItem"
        '
        'StreeNameDataGridView
        '
        resources.ApplyResources(Me.StreeNameDataGridView, "StreeNameDataGridView")
        Me.StreeNameDataGridView.AllowUserToAddRows = False
        Me.StreeNameDataGridView.AutoGenerateColumns = False
        Me.StreeNameDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.StreeNameDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.编号, Me.StreeName})
        Me.StreeNameDataGridView.DataSource = Me.StreeNameBindingSource
        Me.StreeNameDataGridView.Name = "StreeNameDataGridView"
        Me.StreeNameDataGridView.RowHeadersVisible = False
        Me.StreeNameDataGridView.RowTemplate.Height = 23
        '
        '编号
        '
        Me.编号.DataPropertyName = "编号"
        resources.ApplyResources(Me.编号, "编号")
        Me.编号.Name = "编号"
        '
        'StreeName
        '
        Me.StreeName.DataPropertyName = "StreeName"
        resources.ApplyResources(Me.StreeName, "StreeName")
        Me.StreeName.Name = "StreeName"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.DefaultExt = "txt"
        Me.OpenFileDialog.FileName = "Calle.txt"
        resources.ApplyResources(Me.OpenFileDialog, "OpenFileDialog")
        Me.OpenFileDialog.InitialDirectory = "Bakup"
        '
        'ButtonFile
        '
        resources.ApplyResources(Me.ButtonFile, "ButtonFile")
        Me.ButtonFile.Name = "ButtonFile"
        Me.ButtonFile.UseVisualStyleBackColor = True
        '
        'ButtonExprot
        '
        resources.ApplyResources(Me.ButtonExprot, "ButtonExprot")
        Me.ButtonExprot.Name = "ButtonExprot"
        Me.ButtonExprot.UseVisualStyleBackColor = True
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "txt"
        Me.SaveFileDialog.FileName = "Calle.txt"
        resources.ApplyResources(Me.SaveFileDialog, "SaveFileDialog")
        Me.SaveFileDialog.InitialDirectory = "Bakup"
        '
        'ProgressBar1
        '
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Name = "ProgressBar1"
        '
        'ButtonESC
        '
        resources.ApplyResources(Me.ButtonESC, "ButtonESC")
        Me.ButtonESC.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonESC.Name = "ButtonESC"
        Me.ButtonESC.UseVisualStyleBackColor = True
        '
        'StreeName1TableAdapter
        '
        Me.StreeName1TableAdapter.ClearBeforeFill = True
        '
        'FormStreeName
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.ButtonESC
        Me.Controls.Add(Me.ButtonESC)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ButtonExprot)
        Me.Controls.Add(Me.ButtonFile)
        Me.Controls.Add(Me.StreeNameDataGridView)
        Me.Controls.Add(Me.StreeNameBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FormStreeName"
        CType(Me.StreeNameBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StreeNameBindingNavigator.ResumeLayout(False)
        Me.StreeNameBindingNavigator.PerformLayout()
        CType(Me.StreeNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StreeNameDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents res_dataDataSet As RestauranteSQL.res_dataDataSet
    Friend WithEvents StreeNameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StreeNameBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StreeNameBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents StreeNameDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ButtonFile As System.Windows.Forms.Button
    Friend WithEvents ButtonExprot As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ButtonESC As System.Windows.Forms.Button
    Friend WithEvents StreeName1TableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.StreeName1TableAdapter
    Friend WithEvents 编号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StreeName As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
