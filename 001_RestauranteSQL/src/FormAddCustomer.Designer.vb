<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAddCustomer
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
        Me.components = New System.ComponentModel.Container()
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim AddressNumberLabel As System.Windows.Forms.Label
        Dim AddressLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAddCustomer))
        Dim Label1 As System.Windows.Forms.Label
        Me.CustomersTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.CustomersTableAdapter()
        Me.StreeNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.res_dataDataSet = New RestauranteSQL.res_dataDataSet()
        Me.StreeNameTableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.StreeNameTableAdapter()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBoxCustomerDetails = New System.Windows.Forms.GroupBox()
        Me.OK = New System.Windows.Forms.Button()
        Me.CompanyNameTextBox = New System.Windows.Forms.TextBox()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.AddressNumberTextBox = New System.Windows.Forms.TextBox()
        Me.AddressRichTextBox = New System.Windows.Forms.ComboBox()
        Me.ButtonHide = New System.Windows.Forms.Button()
        Me.StreeName1TableAdapter = New RestauranteSQL.res_dataDataSetTableAdapters.StreeName1TableAdapter()
        PhoneLabel = New System.Windows.Forms.Label()
        AddressNumberLabel = New System.Windows.Forms.Label()
        AddressLabel1 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.StreeNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxCustomerDetails.SuspendLayout()
        Me.SuspendLayout()
        '
        'PhoneLabel
        '
        resources.ApplyResources(PhoneLabel, "PhoneLabel")
        PhoneLabel.BackColor = System.Drawing.Color.Transparent
        PhoneLabel.Name = "PhoneLabel"
        '
        'AddressNumberLabel
        '
        resources.ApplyResources(AddressNumberLabel, "AddressNumberLabel")
        AddressNumberLabel.BackColor = System.Drawing.Color.Transparent
        AddressNumberLabel.ForeColor = System.Drawing.Color.MidnightBlue
        AddressNumberLabel.Name = "AddressNumberLabel"
        '
        'AddressLabel1
        '
        resources.ApplyResources(AddressLabel1, "AddressLabel1")
        AddressLabel1.BackColor = System.Drawing.Color.Transparent
        AddressLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        AddressLabel1.Name = "AddressLabel1"
        AddHandler AddressLabel1.Click, AddressOf Me.AddressLabel1_Click
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Label1.Name = "Label1"
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'StreeNameBindingSource
        '
        Me.StreeNameBindingSource.DataMember = "StreeName"
        Me.StreeNameBindingSource.DataSource = Me.res_dataDataSet
        '
        'res_dataDataSet
        '
        Me.res_dataDataSet.DataSetName = "res_dataDataSet"
        Me.res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StreeNameTableAdapter
        '
        Me.StreeNameTableAdapter.ClearBeforeFill = True
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.res_dataDataSet
        '
        'GroupBoxCustomerDetails
        '
        resources.ApplyResources(Me.GroupBoxCustomerDetails, "GroupBoxCustomerDetails")
        Me.GroupBoxCustomerDetails.Controls.Add(Me.OK)
        Me.GroupBoxCustomerDetails.Controls.Add(Me.CompanyNameTextBox)
        Me.GroupBoxCustomerDetails.Controls.Add(Label1)
        Me.GroupBoxCustomerDetails.Controls.Add(Me.PhoneTextBox)
        Me.GroupBoxCustomerDetails.Controls.Add(Me.AddressNumberTextBox)
        Me.GroupBoxCustomerDetails.Controls.Add(Me.AddressRichTextBox)
        Me.GroupBoxCustomerDetails.Controls.Add(Me.ButtonHide)
        Me.GroupBoxCustomerDetails.Controls.Add(PhoneLabel)
        Me.GroupBoxCustomerDetails.Controls.Add(AddressNumberLabel)
        Me.GroupBoxCustomerDetails.Controls.Add(AddressLabel1)
        Me.GroupBoxCustomerDetails.Name = "GroupBoxCustomerDetails"
        Me.GroupBoxCustomerDetails.TabStop = False
        '
        'OK
        '
        Me.OK.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Touch", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.OK, "OK")
        Me.OK.Name = "OK"
        Me.OK.Visible = My.MySettings.Default.Touch
        '
        'CompanyNameTextBox
        '
        Me.CompanyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CompanyName", True))
        resources.ApplyResources(Me.CompanyNameTextBox, "CompanyNameTextBox")
        Me.CompanyNameTextBox.Name = "CompanyNameTextBox"
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Phone", True))
        resources.ApplyResources(Me.PhoneTextBox, "PhoneTextBox")
        Me.PhoneTextBox.Name = "PhoneTextBox"
        '
        'AddressNumberTextBox
        '
        Me.AddressNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "AddressNumber", True))
        resources.ApplyResources(Me.AddressNumberTextBox, "AddressNumberTextBox")
        Me.AddressNumberTextBox.ForeColor = System.Drawing.Color.MidnightBlue
        Me.AddressNumberTextBox.Name = "AddressNumberTextBox"
        '
        'AddressRichTextBox
        '
        Me.AddressRichTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Address", True))
        Me.AddressRichTextBox.DataSource = Me.StreeNameBindingSource
        Me.AddressRichTextBox.DisplayMember = "StreeName"
        Me.AddressRichTextBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.AddressRichTextBox, "AddressRichTextBox")
        Me.AddressRichTextBox.FormattingEnabled = True
        Me.AddressRichTextBox.Name = "AddressRichTextBox"
        Me.AddressRichTextBox.ValueMember = "StreeName"
        '
        'ButtonHide
        '
        Me.ButtonHide.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonHide, "ButtonHide")
        Me.ButtonHide.Name = "ButtonHide"
        Me.ButtonHide.UseVisualStyleBackColor = True
        '
        'StreeName1TableAdapter
        '
        Me.StreeName1TableAdapter.ClearBeforeFill = True
        '
        'FormAddCustomer
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonHide
        Me.Controls.Add(Me.GroupBoxCustomerDetails)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormAddCustomer"
        CType(Me.StreeNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxCustomerDetails.ResumeLayout(False)
        Me.GroupBoxCustomerDetails.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CustomersTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents StreeNameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents res_dataDataSet As RestauranteSQL.res_dataDataSet
    Friend WithEvents StreeNameTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.StreeNameTableAdapter
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBoxCustomerDetails As System.Windows.Forms.GroupBox
    Friend WithEvents AddressRichTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonHide As System.Windows.Forms.Button
    Friend WithEvents CompanyNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StreeName1TableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.StreeName1TableAdapter
    Friend WithEvents OK As System.Windows.Forms.Button
End Class
