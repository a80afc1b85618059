<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBarcodeConfig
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormBarcodeConfig))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPreview = New System.Windows.Forms.CheckBox()
        Me.PrintA4ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDownMarginRight = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownMarginLeft = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownMarginBottom = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownMarginTop = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDownMarginRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownMarginLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownMarginBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownMarginTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.CheckBoxPreview)
        Me.GroupBox1.Controls.Add(Me.PrintA4ComboBox)
        Me.GroupBox1.Controls.Add(Me.Label22)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Checked = My.MySettings.Default.A4FormatCus
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "A4FormatCus", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Checked = My.MySettings.Default.A4PagCustomer
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "A4PagCustomer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBoxPreview
        '
        resources.ApplyResources(Me.CheckBoxPreview, "CheckBoxPreview")
        Me.CheckBoxPreview.Checked = My.MySettings.Default.A4_Debug
        Me.CheckBoxPreview.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "A4_Debug", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxPreview.Name = "CheckBoxPreview"
        Me.CheckBoxPreview.UseVisualStyleBackColor = True
        '
        'PrintA4ComboBox
        '
        Me.PrintA4ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "A4PrinterName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PrintA4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.PrintA4ComboBox, "PrintA4ComboBox")
        Me.PrintA4ComboBox.FormattingEnabled = True
        Me.PrintA4ComboBox.Name = "PrintA4ComboBox"
        Me.PrintA4ComboBox.Text = My.MySettings.Default.A4PrinterName
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LinkLabel1)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownMarginRight)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownMarginLeft)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownMarginBottom)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownMarginTop)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label5)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'NumericUpDownMarginRight
        '
        Me.NumericUpDownMarginRight.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "A4PagRight", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownMarginRight.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDownMarginRight, "NumericUpDownMarginRight")
        Me.NumericUpDownMarginRight.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDownMarginRight.Name = "NumericUpDownMarginRight"
        Me.NumericUpDownMarginRight.Value = My.MySettings.Default.A4PagRight
        '
        'NumericUpDownMarginLeft
        '
        Me.NumericUpDownMarginLeft.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "A4PagLeft", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownMarginLeft.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDownMarginLeft, "NumericUpDownMarginLeft")
        Me.NumericUpDownMarginLeft.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDownMarginLeft.Name = "NumericUpDownMarginLeft"
        Me.NumericUpDownMarginLeft.Value = My.MySettings.Default.A4PagLeft
        '
        'NumericUpDownMarginBottom
        '
        Me.NumericUpDownMarginBottom.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "A4PagButtom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownMarginBottom.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDownMarginBottom, "NumericUpDownMarginBottom")
        Me.NumericUpDownMarginBottom.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDownMarginBottom.Name = "NumericUpDownMarginBottom"
        Me.NumericUpDownMarginBottom.Value = My.MySettings.Default.A4PagButtom
        '
        'NumericUpDownMarginTop
        '
        Me.NumericUpDownMarginTop.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "A4PagTop", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownMarginTop.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDownMarginTop, "NumericUpDownMarginTop")
        Me.NumericUpDownMarginTop.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDownMarginTop.Name = "NumericUpDownMarginTop"
        Me.NumericUpDownMarginTop.Value = My.MySettings.Default.A4PagTop
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'FormBarcodeConfig
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "FormBarcodeConfig"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDownMarginRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownMarginLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownMarginBottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownMarginTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CheckBoxPreview As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PrintA4ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownMarginRight As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownMarginLeft As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownMarginBottom As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownMarginTop As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
