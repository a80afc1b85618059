Partial Class FormConfig
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Label4 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim Label48 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConfig))
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageNormal = New System.Windows.Forms.TabPage
        Me.Label35 = New System.Windows.Forms.Label
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.ButtonLang = New System.Windows.Forms.Button
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.A_TextBoxTableN = New System.Windows.Forms.NumericUpDown
        Me.A_LabelTable = New System.Windows.Forms.Label
        Me.ComboBoxLanguage = New System.Windows.Forms.ComboBox
        Me.LabelLanguage = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBoxWorkTime = New System.Windows.Forms.GroupBox
        Me.TlfNumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label58 = New System.Windows.Forms.Label
        Me.NumericUpDownDelayHour = New System.Windows.Forms.NumericUpDown
        Me.Label60 = New System.Windows.Forms.Label
        Me.A_LabelPcName = New System.Windows.Forms.Label
        Me.A_GroupBoxAttTax = New System.Windows.Forms.GroupBox
        Me.A_TextBoxINVOICE_PERCENTN = New System.Windows.Forms.NumericUpDown
        Me.A_LabelPersentInvoice = New System.Windows.Forms.Label
        Me.TabPageMain = New System.Windows.Forms.TabPage
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label34 = New System.Windows.Forms.Label
        Me.A_MinimaToSysbarCheckBox = New System.Windows.Forms.CheckBox
        Me.A_AutoLoginCheckBox = New System.Windows.Forms.CheckBox
        Me.A_BodyCheckBox = New System.Windows.Forms.CheckBox
        Me.OrdersGroupBox = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.CheckBoxQuantity = New System.Windows.Forms.CheckBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.A_MultiUserCheckBox = New System.Windows.Forms.CheckBox
        Me.TabPagePrint = New System.Windows.Forms.TabPage
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.ButtonTestCashCom = New System.Windows.Forms.Button
        Me.CheckBoxPrint = New System.Windows.Forms.CheckBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.PrintComboBox = New System.Windows.Forms.ComboBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.CheckBoxTicketChn = New System.Windows.Forms.CheckBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.PrintCookComboBox = New System.Windows.Forms.ComboBox
        Me.PrintCookComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.TabPageCustomer = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TextBoxREG_Name = New System.Windows.Forms.TextBox
        Me.ButtonREG = New System.Windows.Forms.Button
        Me.TextBoxREG_ID = New System.Windows.Forms.TextBox
        Me.TextBoxREG_Key = New System.Windows.Forms.TextBox
        Me.PanelHead = New System.Windows.Forms.Panel
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.TextBoxCompanyName2 = New System.Windows.Forms.TextBox
        Me.TextBoxFoot3 = New System.Windows.Forms.TextBox
        Me.TextBoxFoot2 = New System.Windows.Forms.TextBox
        Me.TextBoxFoot1 = New System.Windows.Forms.TextBox
        Me.TextBoxPhone = New System.Windows.Forms.TextBox
        Me.TextBoxFax = New System.Windows.Forms.TextBox
        Me.TextBoxRegion = New System.Windows.Forms.TextBox
        Me.TextBoxCity = New System.Windows.Forms.TextBox
        Me.TextBoxAdress = New System.Windows.Forms.TextBox
        Me.TextBoxPostalCode = New System.Windows.Forms.TextBox
        Me.TextBoxTaxNo = New System.Windows.Forms.TextBox
        Me.TextBoxCompanyName = New System.Windows.Forms.TextBox
        Me.TabPageDBAdmin = New System.Windows.Forms.TabPage
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.ButtonTest = New System.Windows.Forms.Button
        Me.ComboBoxDDNS_HostType = New System.Windows.Forms.ComboBox
        Me.LabelDDNS_Password = New System.Windows.Forms.Label
        Me.LabelDDNS_UserName = New System.Windows.Forms.Label
        Me.LabelDDNS_HostName = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.NumericUpDownAutobakDay = New System.Windows.Forms.NumericUpDown
        Me.Label46 = New System.Windows.Forms.Label
        Me.ButtonDelAll = New System.Windows.Forms.Button
        Me.Label45 = New System.Windows.Forms.Label
        Me.ButtonDelFile = New System.Windows.Forms.Button
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.NumericUpDownAutobakNumber = New System.Windows.Forms.NumericUpDown
        Me.ButtonBackup = New System.Windows.Forms.Button
        Me.CheckBoxAutobak = New System.Windows.Forms.CheckBox
        Me.ComboBoxDBbakList = New System.Windows.Forms.ComboBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.TabPageDBbackup = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.ButtonUpdate = New System.Windows.Forms.Button
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ButtonReset = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.ButtonNGEN = New System.Windows.Forms.Button
        Me.Label26 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBoxLog = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBoxHis = New System.Windows.Forms.CheckBox
        Me.ButtonClearDates = New System.Windows.Forms.Button
        Me.CheckBoxNoFapiao = New System.Windows.Forms.CheckBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.CheckBoxShangpin = New System.Windows.Forms.CheckBox
        Me.RadioButtonAll = New System.Windows.Forms.RadioButton
        Me.CheckBoxKuhu = New System.Windows.Forms.CheckBox
        Me.RadioButtonCusTim = New System.Windows.Forms.RadioButton
        Me.CheckBoxXiaoshoutongji = New System.Windows.Forms.CheckBox
        Me.DateTimePickerStart = New System.Windows.Forms.DateTimePicker
        Me.CheckBoxJinhuoTongji = New System.Windows.Forms.CheckBox
        Me.DateTimePickerEnd = New System.Windows.Forms.DateTimePicker
        Me.CheckBoxFeiyong = New System.Windows.Forms.CheckBox
        Me.CheckBoxKucun = New System.Windows.Forms.CheckBox
        Me.CheckBoxJinhuo = New System.Windows.Forms.CheckBox
        Me.CheckBoxDaijinquan = New System.Windows.Forms.CheckBox
        Me.CheckBoxXiaoshou = New System.Windows.Forms.CheckBox
        Me.TabPageVIP = New System.Windows.Forms.TabPage
        Me.GroupBoxPermiso = New System.Windows.Forms.GroupBox
        Me.GroupBoxNOtify = New System.Windows.Forms.GroupBox
        Me.ButtonMail = New System.Windows.Forms.Button
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.OpenFileDialogNet = New System.Windows.Forms.OpenFileDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.TimerInit = New System.Windows.Forms.Timer(Me.components)
        Me.TimerFindUSBPrinter = New System.Windows.Forms.Timer(Me.components)
        Me.NumericUpDownTaxPesent = New System.Windows.Forms.NumericUpDown
        Me.TextBoxIVAtext = New System.Windows.Forms.TextBox
        Me.CheckBox51 = New System.Windows.Forms.CheckBox
        Me.CheckBox49 = New System.Windows.Forms.CheckBox
        Me.CheckBox48 = New System.Windows.Forms.CheckBox
        Me.CheckBox46 = New System.Windows.Forms.CheckBox
        Me.CheckBox44 = New System.Windows.Forms.CheckBox
        Me.CheckBox43 = New System.Windows.Forms.CheckBox
        Me.A_PrintDayDetailsNoIncIvaCheckBox = New System.Windows.Forms.CheckBox
        Me.A_PrintOrderDayDirectTranHistoriaCheckBox = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.A_TakeAwayDirectPAYCheckBox = New System.Windows.Forms.CheckBox
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.A_day_report_fill_FIDCheckBox = New System.Windows.Forms.CheckBox
        Me.A_DelOrdersDetailsCheckBox = New System.Windows.Forms.CheckBox
        Me.A_OrderNoShowDetailsCheckBox = New System.Windows.Forms.CheckBox
        Me.A_noShowDelCheckBox = New System.Windows.Forms.CheckBox
        Me.A_OrderReadOnlyCheckBox = New System.Windows.Forms.CheckBox
        Me.A_PayFormStayCheckBox = New System.Windows.Forms.CheckBox
        Me.A_PrintedNoChgOrdersDetailsCheckBox = New System.Windows.Forms.CheckBox
        Me.OrdersUnitPrice_OrdersReadOnlyFalseCheckBox = New System.Windows.Forms.CheckBox
        Me.A_FinishOrderUnderPrintCheckBox = New System.Windows.Forms.CheckBox
        Me.A_OrderTicketPrintedCannotCancelCheckBox = New System.Windows.Forms.CheckBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.A_StockCheckBox = New System.Windows.Forms.CheckBox
        Me.A_TextBoxPCName = New System.Windows.Forms.TextBox
        Me.CheckBox39 = New System.Windows.Forms.CheckBox
        Me.A_AddIncTaxIGICCheckBox = New System.Windows.Forms.CheckBox
        Me.CheckBoxPrintInvoiceWhenAddIncTax = New System.Windows.Forms.CheckBox
        Me.A_AttachIncTaxCheckBox = New System.Windows.Forms.CheckBox
        Me.LinkLabelTouchConfig = New System.Windows.Forms.LinkLabel
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox45 = New System.Windows.Forms.CheckBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.CheckBoxNewMainEmptyPic = New System.Windows.Forms.CheckBox
        Me.CheckBox42 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.A_TouchCheckBox = New System.Windows.Forms.CheckBox
        Me.CheckBoxMultiPay = New System.Windows.Forms.CheckBox
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox37 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBoxOrderLastLineEnterQuit = New System.Windows.Forms.CheckBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.HNumericUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.WNumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.OrderSerchMenuSQLallCheckBox = New System.Windows.Forms.CheckBox
        Me.OrderWinMaxCheckBox = New System.Windows.Forms.CheckBox
        Me.CheckBox36 = New System.Windows.Forms.CheckBox
        Me.ComboBoxCashCom = New System.Windows.Forms.ComboBox
        Me.CheckBox47 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.comboxFont = New System.Windows.Forms.ComboBox
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox50 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.CheckBoxNoCashTerminal = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox67 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown
        Me.Label39 = New System.Windows.Forms.Label
        Me.ButtonPrnTest = New System.Windows.Forms.Button
        Me.CheckBox60 = New System.Windows.Forms.CheckBox
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox57 = New System.Windows.Forms.CheckBox
        Me.CheckBox41 = New System.Windows.Forms.CheckBox
        Me.CheckBox38 = New System.Windows.Forms.CheckBox
        Me.ComboBoxDirectPrint = New System.Windows.Forms.ComboBox
        Me.CheckBoxprnLPT = New System.Windows.Forms.CheckBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.ButtonPageConfig = New System.Windows.Forms.Button
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.CheckBoxRecLineSpacing = New System.Windows.Forms.CheckBox
        Me.TextBoxPrnOneLineWordsN = New System.Windows.Forms.NumericUpDown
        Me.CheckBoxTaxDetails = New System.Windows.Forms.CheckBox
        Me.ComboBoxTicketLang3 = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.ComboBoxTicketLang2 = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.ComboBoxTicketLang1 = New System.Windows.Forms.ComboBox
        Me.LabelDate = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.ComboBoxDate = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBoxCashDrawer = New System.Windows.Forms.ComboBox
        Me.CheckBoxPRINT_PREVIEW = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.C_TextBoxCIF_text = New System.Windows.Forms.TextBox
        Me.CheckBox54 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox53 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox52 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox59 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDDNS_Active = New System.Windows.Forms.CheckBox
        Me.TextBoxDDNS_Password = New System.Windows.Forms.TextBox
        Me.TextBoxDDNS_Username = New System.Windows.Forms.TextBox
        Me.TextBoxDDNS_HostName = New System.Windows.Forms.TextBox
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox55 = New System.Windows.Forms.CheckBox
        Me.CheckBox56 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox58 = New System.Windows.Forms.CheckBox
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.CheckBox66 = New System.Windows.Forms.CheckBox
        Me.CheckBox65 = New System.Windows.Forms.CheckBox
        Me.CheckBox64 = New System.Windows.Forms.CheckBox
        Me.CheckBox63 = New System.Windows.Forms.CheckBox
        Me.CheckBox62 = New System.Windows.Forms.CheckBox
        Me.CheckBox61 = New System.Windows.Forms.CheckBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Label4 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label42 = New System.Windows.Forms.Label
        Label48 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPageNormal.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.A_TextBoxTableN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBoxWorkTime.SuspendLayout()
        CType(Me.TlfNumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDelayHour, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.A_GroupBoxAttTax.SuspendLayout()
        CType(Me.A_TextBoxINVOICE_PERCENTN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageMain.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.OrdersGroupBox.SuspendLayout()
        Me.TabPagePrint.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TabPageCustomer.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.PanelHead.SuspendLayout()
        Me.TabPageDBAdmin.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDownAutobakDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAutobakNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageDBbackup.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPageVIP.SuspendLayout()
        Me.GroupBoxPermiso.SuspendLayout()
        Me.GroupBoxNOtify.SuspendLayout()
        CType(Me.NumericUpDownTaxPesent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HNumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WNumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxPrnOneLineWordsN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        resources.ApplyResources(Label4, "Label4")
        Label4.Name = "Label4"
        '
        'Label8
        '
        resources.ApplyResources(Label8, "Label8")
        Label8.Name = "Label8"
        '
        'Label7
        '
        resources.ApplyResources(Label7, "Label7")
        Label7.Name = "Label7"
        '
        'Label6
        '
        resources.ApplyResources(Label6, "Label6")
        Label6.Name = "Label6"
        '
        'Label5
        '
        resources.ApplyResources(Label5, "Label5")
        Label5.Name = "Label5"
        '
        'Label10
        '
        resources.ApplyResources(Label10, "Label10")
        Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Label11, "Label11")
        Label11.Name = "Label11"
        '
        'Label12
        '
        resources.ApplyResources(Label12, "Label12")
        Label12.Name = "Label12"
        '
        'Label13
        '
        resources.ApplyResources(Label13, "Label13")
        Label13.Name = "Label13"
        '
        'Label14
        '
        resources.ApplyResources(Label14, "Label14")
        Label14.Name = "Label14"
        '
        'Label15
        '
        resources.ApplyResources(Label15, "Label15")
        Label15.Name = "Label15"
        '
        'Label42
        '
        resources.ApplyResources(Label42, "Label42")
        Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Label42.Name = "Label42"
        '
        'Label48
        '
        resources.ApplyResources(Label48, "Label48")
        Label48.Name = "Label48"
        '
        'Label16
        '
        resources.ApplyResources(Label16, "Label16")
        Label16.Name = "Label16"
        '
        'ButtonSave
        '
        resources.ApplyResources(Me.ButtonSave, "ButtonSave")
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageNormal)
        Me.TabControl1.Controls.Add(Me.TabPageMain)
        Me.TabControl1.Controls.Add(Me.TabPagePrint)
        Me.TabControl1.Controls.Add(Me.TabPageCustomer)
        Me.TabControl1.Controls.Add(Me.TabPageDBAdmin)
        Me.TabControl1.Controls.Add(Me.TabPageDBbackup)
        Me.TabControl1.Controls.Add(Me.TabPageVIP)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPageNormal
        '
        Me.TabPageNormal.Controls.Add(Me.Label35)
        Me.TabPageNormal.Controls.Add(Me.NumericUpDownTaxPesent)
        Me.TabPageNormal.Controls.Add(Me.TextBoxIVAtext)
        Me.TabPageNormal.Controls.Add(Me.LinkLabel5)
        Me.TabPageNormal.Controls.Add(Me.GroupBox11)
        Me.TabPageNormal.Controls.Add(Me.GroupBox8)
        Me.TabPageNormal.Controls.Add(Me.GroupBox10)
        Me.TabPageNormal.Controls.Add(Me.NumericUpDown5)
        Me.TabPageNormal.Controls.Add(Me.Label3)
        Me.TabPageNormal.Controls.Add(Me.GroupBox9)
        Me.TabPageNormal.Controls.Add(Me.GroupBoxWorkTime)
        Me.TabPageNormal.Controls.Add(Me.A_TextBoxPCName)
        Me.TabPageNormal.Controls.Add(Me.A_LabelPcName)
        Me.TabPageNormal.Controls.Add(Me.A_GroupBoxAttTax)
        Me.TabPageNormal.Controls.Add(Me.A_TextBoxINVOICE_PERCENTN)
        Me.TabPageNormal.Controls.Add(Me.A_LabelPersentInvoice)
        resources.ApplyResources(Me.TabPageNormal, "TabPageNormal")
        Me.TabPageNormal.Name = "TabPageNormal"
        Me.TabPageNormal.UseVisualStyleBackColor = True
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        '
        'LinkLabel5
        '
        resources.ApplyResources(Me.LinkLabel5, "LinkLabel5")
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.TabStop = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.CheckBox51)
        Me.GroupBox11.Controls.Add(Me.CheckBox49)
        Me.GroupBox11.Controls.Add(Me.CheckBox48)
        Me.GroupBox11.Controls.Add(Me.CheckBox46)
        Me.GroupBox11.Controls.Add(Me.CheckBox44)
        Me.GroupBox11.Controls.Add(Me.CheckBox43)
        Me.GroupBox11.Controls.Add(Me.A_PrintDayDetailsNoIncIvaCheckBox)
        Me.GroupBox11.Controls.Add(Me.A_PrintOrderDayDirectTranHistoriaCheckBox)
        Me.GroupBox11.Controls.Add(Me.CheckBox22)
        Me.GroupBox11.Controls.Add(Me.A_TakeAwayDirectPAYCheckBox)
        Me.GroupBox11.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox11.Controls.Add(Me.A_day_report_fill_FIDCheckBox)
        Me.GroupBox11.Controls.Add(Me.A_DelOrdersDetailsCheckBox)
        Me.GroupBox11.Controls.Add(Me.A_OrderNoShowDetailsCheckBox)
        Me.GroupBox11.Controls.Add(Me.A_noShowDelCheckBox)
        Me.GroupBox11.Controls.Add(Me.A_OrderReadOnlyCheckBox)
        Me.GroupBox11.Controls.Add(Me.A_PayFormStayCheckBox)
        Me.GroupBox11.Controls.Add(Me.A_PrintedNoChgOrdersDetailsCheckBox)
        Me.GroupBox11.Controls.Add(Me.OrdersUnitPrice_OrdersReadOnlyFalseCheckBox)
        Me.GroupBox11.Controls.Add(Me.A_FinishOrderUnderPrintCheckBox)
        Me.GroupBox11.Controls.Add(Me.A_OrderTicketPrintedCannotCancelCheckBox)
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ButtonLang)
        Me.GroupBox8.Controls.Add(Me.ComboBox1)
        Me.GroupBox8.Controls.Add(Me.Label32)
        Me.GroupBox8.Controls.Add(Me.Label61)
        Me.GroupBox8.Controls.Add(Me.A_TextBoxTableN)
        Me.GroupBox8.Controls.Add(Me.A_LabelTable)
        Me.GroupBox8.Controls.Add(Me.ComboBoxLanguage)
        Me.GroupBox8.Controls.Add(Me.LabelLanguage)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'ButtonLang
        '
        resources.ApplyResources(Me.ButtonLang, "ButtonLang")
        Me.ButtonLang.Name = "ButtonLang"
        Me.ButtonLang.UseVisualStyleBackColor = True
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.ForeColor = System.Drawing.Color.Firebrick
        Me.Label32.Name = "Label32"
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.Name = "Label61"
        '
        'A_TextBoxTableN
        '
        resources.ApplyResources(Me.A_TextBoxTableN, "A_TextBoxTableN")
        Me.A_TextBoxTableN.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.A_TextBoxTableN.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.A_TextBoxTableN.Name = "A_TextBoxTableN"
        Me.A_TextBoxTableN.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'A_LabelTable
        '
        resources.ApplyResources(Me.A_LabelTable, "A_LabelTable")
        Me.A_LabelTable.Name = "A_LabelTable"
        '
        'ComboBoxLanguage
        '
        Me.ComboBoxLanguage.FormattingEnabled = True
        Me.ComboBoxLanguage.Items.AddRange(New Object() {resources.GetString("ComboBoxLanguage.Items"), resources.GetString("ComboBoxLanguage.Items1"), resources.GetString("ComboBoxLanguage.Items2"), resources.GetString("ComboBoxLanguage.Items3")})
        resources.ApplyResources(Me.ComboBoxLanguage, "ComboBoxLanguage")
        Me.ComboBoxLanguage.Name = "ComboBoxLanguage"
        '
        'LabelLanguage
        '
        resources.ApplyResources(Me.LabelLanguage, "LabelLanguage")
        Me.LabelLanguage.Name = "LabelLanguage"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CheckBox19)
        Me.GroupBox10.Controls.Add(Me.CheckBox15)
        Me.GroupBox10.Controls.Add(Me.CheckBox14)
        Me.GroupBox10.Controls.Add(Me.Label30)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox10.Controls.Add(Me.CheckBox34)
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'CheckBox15
        '
        resources.ApplyResources(Me.CheckBox15, "CheckBox15")
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox9.Controls.Add(Me.Label23)
        Me.GroupBox9.Controls.Add(Me.A_StockCheckBox)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'GroupBoxWorkTime
        '
        Me.GroupBoxWorkTime.Controls.Add(Me.TlfNumericUpDown1)
        Me.GroupBoxWorkTime.Controls.Add(Me.Label58)
        Me.GroupBoxWorkTime.Controls.Add(Me.NumericUpDownDelayHour)
        Me.GroupBoxWorkTime.Controls.Add(Me.Label60)
        resources.ApplyResources(Me.GroupBoxWorkTime, "GroupBoxWorkTime")
        Me.GroupBoxWorkTime.Name = "GroupBoxWorkTime"
        Me.GroupBoxWorkTime.TabStop = False
        '
        'TlfNumericUpDown1
        '
        resources.ApplyResources(Me.TlfNumericUpDown1, "TlfNumericUpDown1")
        Me.TlfNumericUpDown1.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.TlfNumericUpDown1.Name = "TlfNumericUpDown1"
        Me.TlfNumericUpDown1.Value = New Decimal(New Integer() {9, 0, 0, 0})
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.Name = "Label58"
        '
        'NumericUpDownDelayHour
        '
        resources.ApplyResources(Me.NumericUpDownDelayHour, "NumericUpDownDelayHour")
        Me.NumericUpDownDelayHour.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDownDelayHour.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownDelayHour.Name = "NumericUpDownDelayHour"
        Me.NumericUpDownDelayHour.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.Name = "Label60"
        '
        'A_LabelPcName
        '
        resources.ApplyResources(Me.A_LabelPcName, "A_LabelPcName")
        Me.A_LabelPcName.Name = "A_LabelPcName"
        '
        'A_GroupBoxAttTax
        '
        Me.A_GroupBoxAttTax.Controls.Add(Me.CheckBox39)
        Me.A_GroupBoxAttTax.Controls.Add(Me.A_AddIncTaxIGICCheckBox)
        Me.A_GroupBoxAttTax.Controls.Add(Me.CheckBoxPrintInvoiceWhenAddIncTax)
        Me.A_GroupBoxAttTax.Controls.Add(Me.A_AttachIncTaxCheckBox)
        resources.ApplyResources(Me.A_GroupBoxAttTax, "A_GroupBoxAttTax")
        Me.A_GroupBoxAttTax.Name = "A_GroupBoxAttTax"
        Me.A_GroupBoxAttTax.TabStop = False
        '
        'A_TextBoxINVOICE_PERCENTN
        '
        resources.ApplyResources(Me.A_TextBoxINVOICE_PERCENTN, "A_TextBoxINVOICE_PERCENTN")
        Me.A_TextBoxINVOICE_PERCENTN.Name = "A_TextBoxINVOICE_PERCENTN"
        Me.A_TextBoxINVOICE_PERCENTN.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'A_LabelPersentInvoice
        '
        resources.ApplyResources(Me.A_LabelPersentInvoice, "A_LabelPersentInvoice")
        Me.A_LabelPersentInvoice.Name = "A_LabelPersentInvoice"
        '
        'TabPageMain
        '
        Me.TabPageMain.Controls.Add(Me.GroupBox12)
        Me.TabPageMain.Controls.Add(Me.OrdersGroupBox)
        Me.TabPageMain.Controls.Add(Me.A_MultiUserCheckBox)
        resources.ApplyResources(Me.TabPageMain, "TabPageMain")
        Me.TabPageMain.Name = "TabPageMain"
        Me.TabPageMain.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.LinkLabel1)
        Me.GroupBox12.Controls.Add(Me.LinkLabelTouchConfig)
        Me.GroupBox12.Controls.Add(Me.NumericUpDown18)
        Me.GroupBox12.Controls.Add(Me.Label34)
        Me.GroupBox12.Controls.Add(Label16)
        Me.GroupBox12.Controls.Add(Me.CheckBox45)
        Me.GroupBox12.Controls.Add(Me.TextBox1)
        Me.GroupBox12.Controls.Add(Me.CheckBoxNewMainEmptyPic)
        Me.GroupBox12.Controls.Add(Me.A_MinimaToSysbarCheckBox)
        Me.GroupBox12.Controls.Add(Me.CheckBox42)
        Me.GroupBox12.Controls.Add(Me.CheckBox6)
        Me.GroupBox12.Controls.Add(Me.CheckBox17)
        Me.GroupBox12.Controls.Add(Me.A_AutoLoginCheckBox)
        Me.GroupBox12.Controls.Add(Me.CheckBox16)
        Me.GroupBox12.Controls.Add(Me.CheckBox12)
        Me.GroupBox12.Controls.Add(Me.A_BodyCheckBox)
        Me.GroupBox12.Controls.Add(Me.A_TouchCheckBox)
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'A_MinimaToSysbarCheckBox
        '
        resources.ApplyResources(Me.A_MinimaToSysbarCheckBox, "A_MinimaToSysbarCheckBox")
        Me.A_MinimaToSysbarCheckBox.Name = "A_MinimaToSysbarCheckBox"
        Me.A_MinimaToSysbarCheckBox.UseVisualStyleBackColor = True
        '
        'A_AutoLoginCheckBox
        '
        resources.ApplyResources(Me.A_AutoLoginCheckBox, "A_AutoLoginCheckBox")
        Me.A_AutoLoginCheckBox.Name = "A_AutoLoginCheckBox"
        Me.A_AutoLoginCheckBox.UseVisualStyleBackColor = True
        '
        'A_BodyCheckBox
        '
        resources.ApplyResources(Me.A_BodyCheckBox, "A_BodyCheckBox")
        Me.A_BodyCheckBox.Name = "A_BodyCheckBox"
        Me.A_BodyCheckBox.UseVisualStyleBackColor = True
        '
        'OrdersGroupBox
        '
        Me.OrdersGroupBox.Controls.Add(Me.CheckBoxMultiPay)
        Me.OrdersGroupBox.Controls.Add(Me.NumericUpDown12)
        Me.OrdersGroupBox.Controls.Add(Me.Label22)
        Me.OrdersGroupBox.Controls.Add(Me.NumericUpDown11)
        Me.OrdersGroupBox.Controls.Add(Me.Label21)
        Me.OrdersGroupBox.Controls.Add(Me.CheckBox37)
        Me.OrdersGroupBox.Controls.Add(Me.NumericUpDown10)
        Me.OrdersGroupBox.Controls.Add(Me.CheckBox29)
        Me.OrdersGroupBox.Controls.Add(Me.CheckBox26)
        Me.OrdersGroupBox.Controls.Add(Me.CheckBox1)
        Me.OrdersGroupBox.Controls.Add(Me.CheckBox25)
        Me.OrdersGroupBox.Controls.Add(Me.CheckBoxQuantity)
        Me.OrdersGroupBox.Controls.Add(Me.CheckBoxOrderLastLineEnterQuit)
        Me.OrdersGroupBox.Controls.Add(Me.Label65)
        Me.OrdersGroupBox.Controls.Add(Me.ComboBox2)
        Me.OrdersGroupBox.Controls.Add(Me.CheckBox21)
        Me.OrdersGroupBox.Controls.Add(Me.Label29)
        Me.OrdersGroupBox.Controls.Add(Me.Label1)
        Me.OrdersGroupBox.Controls.Add(Me.HNumericUpDown9)
        Me.OrdersGroupBox.Controls.Add(Me.WNumericUpDown8)
        Me.OrdersGroupBox.Controls.Add(Me.OrderSerchMenuSQLallCheckBox)
        Me.OrdersGroupBox.Controls.Add(Me.OrderWinMaxCheckBox)
        resources.ApplyResources(Me.OrdersGroupBox, "OrdersGroupBox")
        Me.OrdersGroupBox.Name = "OrdersGroupBox"
        Me.OrdersGroupBox.TabStop = False
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'CheckBoxQuantity
        '
        resources.ApplyResources(Me.CheckBoxQuantity, "CheckBoxQuantity")
        Me.CheckBoxQuantity.Name = "CheckBoxQuantity"
        Me.CheckBoxQuantity.UseVisualStyleBackColor = True
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.Name = "Label65"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'A_MultiUserCheckBox
        '
        resources.ApplyResources(Me.A_MultiUserCheckBox, "A_MultiUserCheckBox")
        Me.A_MultiUserCheckBox.Name = "A_MultiUserCheckBox"
        Me.A_MultiUserCheckBox.UseVisualStyleBackColor = True
        '
        'TabPagePrint
        '
        Me.TabPagePrint.Controls.Add(Me.LinkLabel2)
        Me.TabPagePrint.Controls.Add(Me.GroupBox15)
        Me.TabPagePrint.Controls.Add(Me.CheckBoxPrint)
        Me.TabPagePrint.Controls.Add(Me.GroupBox14)
        Me.TabPagePrint.Controls.Add(Me.GroupBox13)
        Me.TabPagePrint.Controls.Add(Me.CheckBoxNoCashTerminal)
        Me.TabPagePrint.Controls.Add(Me.GroupBox1)
        Me.TabPagePrint.Controls.Add(Me.CheckBox9)
        resources.ApplyResources(Me.TabPagePrint, "TabPagePrint")
        Me.TabPagePrint.Name = "TabPagePrint"
        Me.TabPagePrint.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        resources.ApplyResources(Me.LinkLabel2, "LinkLabel2")
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.TabStop = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.CheckBox36)
        Me.GroupBox15.Controls.Add(Me.ComboBoxCashCom)
        Me.GroupBox15.Controls.Add(Me.ButtonTestCashCom)
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        '
        'ButtonTestCashCom
        '
        resources.ApplyResources(Me.ButtonTestCashCom, "ButtonTestCashCom")
        Me.ButtonTestCashCom.Name = "ButtonTestCashCom"
        Me.ButtonTestCashCom.UseVisualStyleBackColor = True
        '
        'CheckBoxPrint
        '
        resources.ApplyResources(Me.CheckBoxPrint, "CheckBoxPrint")
        Me.CheckBoxPrint.Name = "CheckBoxPrint"
        Me.CheckBoxPrint.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.CheckBox47)
        Me.GroupBox14.Controls.Add(Me.Label33)
        Me.GroupBox14.Controls.Add(Me.PrintComboBox)
        Me.GroupBox14.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox14.Controls.Add(Me.CheckBox11)
        Me.GroupBox14.Controls.Add(Me.comboxFont)
        Me.GroupBox14.Controls.Add(Me.Label70)
        Me.GroupBox14.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox14.Controls.Add(Me.CheckBoxTicketChn)
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.ForeColor = System.Drawing.Color.Maroon
        Me.Label33.Name = "Label33"
        '
        'PrintComboBox
        '
        Me.PrintComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.PrintComboBox, "PrintComboBox")
        Me.PrintComboBox.FormattingEnabled = True
        Me.PrintComboBox.Name = "PrintComboBox"
        '
        'Label70
        '
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.Name = "Label70"
        '
        'CheckBoxTicketChn
        '
        resources.ApplyResources(Me.CheckBoxTicketChn, "CheckBoxTicketChn")
        Me.CheckBoxTicketChn.Name = "CheckBoxTicketChn"
        Me.CheckBoxTicketChn.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.CheckBox50)
        Me.GroupBox13.Controls.Add(Me.Label24)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox13.Controls.Add(Me.CheckBox33)
        Me.GroupBox13.Controls.Add(Me.PrintCookComboBox)
        Me.GroupBox13.Controls.Add(Me.CheckBox7)
        Me.GroupBox13.Controls.Add(Me.PrintCookComboBox2)
        Me.GroupBox13.Controls.Add(Me.CheckBox18)
        Me.GroupBox13.Controls.Add(Me.Label53)
        Me.GroupBox13.Controls.Add(Me.CheckBox23)
        Me.GroupBox13.Controls.Add(Me.CheckBox27)
        Me.GroupBox13.Controls.Add(Me.CheckBox28)
        Me.GroupBox13.Controls.Add(Me.Label71)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox13.Controls.Add(Me.Label66)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown1)
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'PrintCookComboBox
        '
        Me.PrintCookComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrintCookComboBox.FormattingEnabled = True
        resources.ApplyResources(Me.PrintCookComboBox, "PrintCookComboBox")
        Me.PrintCookComboBox.Name = "PrintCookComboBox"
        '
        'PrintCookComboBox2
        '
        Me.PrintCookComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrintCookComboBox2.FormattingEnabled = True
        resources.ApplyResources(Me.PrintCookComboBox2, "PrintCookComboBox2")
        Me.PrintCookComboBox2.Name = "PrintCookComboBox2"
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label53.Name = "Label53"
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.Name = "Label71"
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.Name = "Label66"
        '
        'TabPageCustomer
        '
        Me.TabPageCustomer.Controls.Add(Me.GroupBox6)
        Me.TabPageCustomer.Controls.Add(Me.PanelHead)
        resources.ApplyResources(Me.TabPageCustomer, "TabPageCustomer")
        Me.TabPageCustomer.Name = "TabPageCustomer"
        Me.TabPageCustomer.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBoxREG_Name)
        Me.GroupBox6.Controls.Add(Label13)
        Me.GroupBox6.Controls.Add(Me.ButtonREG)
        Me.GroupBox6.Controls.Add(Me.TextBoxREG_ID)
        Me.GroupBox6.Controls.Add(Me.TextBoxREG_Key)
        Me.GroupBox6.Controls.Add(Label14)
        Me.GroupBox6.Controls.Add(Label15)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'TextBoxREG_Name
        '
        resources.ApplyResources(Me.TextBoxREG_Name, "TextBoxREG_Name")
        Me.TextBoxREG_Name.Name = "TextBoxREG_Name"
        '
        'ButtonREG
        '
        resources.ApplyResources(Me.ButtonREG, "ButtonREG")
        Me.ButtonREG.Name = "ButtonREG"
        Me.ButtonREG.UseVisualStyleBackColor = True
        '
        'TextBoxREG_ID
        '
        resources.ApplyResources(Me.TextBoxREG_ID, "TextBoxREG_ID")
        Me.TextBoxREG_ID.Name = "TextBoxREG_ID"
        Me.TextBoxREG_ID.ReadOnly = True
        '
        'TextBoxREG_Key
        '
        resources.ApplyResources(Me.TextBoxREG_Key, "TextBoxREG_Key")
        Me.TextBoxREG_Key.Name = "TextBoxREG_Key"
        '
        'PanelHead
        '
        Me.PanelHead.Controls.Add(Me.ComboBox4)
        Me.PanelHead.Controls.Add(Me.Label36)
        Me.PanelHead.Controls.Add(Me.ComboBox3)
        Me.PanelHead.Controls.Add(Me.CheckBox10)
        Me.PanelHead.Controls.Add(Me.CheckBox31)
        Me.PanelHead.Controls.Add(Me.C_TextBoxCIF_text)
        Me.PanelHead.Controls.Add(Me.Label55)
        Me.PanelHead.Controls.Add(Me.Label54)
        Me.PanelHead.Controls.Add(Label48)
        Me.PanelHead.Controls.Add(Me.TextBoxCompanyName2)
        Me.PanelHead.Controls.Add(Me.TextBoxFoot3)
        Me.PanelHead.Controls.Add(Me.TextBoxFoot2)
        Me.PanelHead.Controls.Add(Label12)
        Me.PanelHead.Controls.Add(Me.TextBoxFoot1)
        Me.PanelHead.Controls.Add(Me.TextBoxPhone)
        Me.PanelHead.Controls.Add(Label4)
        Me.PanelHead.Controls.Add(Me.TextBoxFax)
        Me.PanelHead.Controls.Add(Label8)
        Me.PanelHead.Controls.Add(Me.TextBoxRegion)
        Me.PanelHead.Controls.Add(Label7)
        Me.PanelHead.Controls.Add(Me.TextBoxCity)
        Me.PanelHead.Controls.Add(Label6)
        Me.PanelHead.Controls.Add(Me.TextBoxAdress)
        Me.PanelHead.Controls.Add(Label5)
        Me.PanelHead.Controls.Add(Me.TextBoxPostalCode)
        Me.PanelHead.Controls.Add(Label10)
        Me.PanelHead.Controls.Add(Me.TextBoxTaxNo)
        Me.PanelHead.Controls.Add(Label11)
        Me.PanelHead.Controls.Add(Me.TextBoxCompanyName)
        resources.ApplyResources(Me.PanelHead, "PanelHead")
        Me.PanelHead.Name = "PanelHead"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label36.Name = "Label36"
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label55.Name = "Label55"
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label54.Name = "Label54"
        '
        'TextBoxCompanyName2
        '
        resources.ApplyResources(Me.TextBoxCompanyName2, "TextBoxCompanyName2")
        Me.TextBoxCompanyName2.Name = "TextBoxCompanyName2"
        '
        'TextBoxFoot3
        '
        resources.ApplyResources(Me.TextBoxFoot3, "TextBoxFoot3")
        Me.TextBoxFoot3.Name = "TextBoxFoot3"
        '
        'TextBoxFoot2
        '
        resources.ApplyResources(Me.TextBoxFoot2, "TextBoxFoot2")
        Me.TextBoxFoot2.Name = "TextBoxFoot2"
        '
        'TextBoxFoot1
        '
        resources.ApplyResources(Me.TextBoxFoot1, "TextBoxFoot1")
        Me.TextBoxFoot1.Name = "TextBoxFoot1"
        '
        'TextBoxPhone
        '
        resources.ApplyResources(Me.TextBoxPhone, "TextBoxPhone")
        Me.TextBoxPhone.Name = "TextBoxPhone"
        '
        'TextBoxFax
        '
        resources.ApplyResources(Me.TextBoxFax, "TextBoxFax")
        Me.TextBoxFax.Name = "TextBoxFax"
        '
        'TextBoxRegion
        '
        resources.ApplyResources(Me.TextBoxRegion, "TextBoxRegion")
        Me.TextBoxRegion.Name = "TextBoxRegion"
        '
        'TextBoxCity
        '
        resources.ApplyResources(Me.TextBoxCity, "TextBoxCity")
        Me.TextBoxCity.Name = "TextBoxCity"
        '
        'TextBoxAdress
        '
        resources.ApplyResources(Me.TextBoxAdress, "TextBoxAdress")
        Me.TextBoxAdress.Name = "TextBoxAdress"
        '
        'TextBoxPostalCode
        '
        resources.ApplyResources(Me.TextBoxPostalCode, "TextBoxPostalCode")
        Me.TextBoxPostalCode.Name = "TextBoxPostalCode"
        '
        'TextBoxTaxNo
        '
        resources.ApplyResources(Me.TextBoxTaxNo, "TextBoxTaxNo")
        Me.TextBoxTaxNo.Name = "TextBoxTaxNo"
        Me.TextBoxTaxNo.ReadOnly = True
        '
        'TextBoxCompanyName
        '
        resources.ApplyResources(Me.TextBoxCompanyName, "TextBoxCompanyName")
        Me.TextBoxCompanyName.Name = "TextBoxCompanyName"
        '
        'TabPageDBAdmin
        '
        Me.TabPageDBAdmin.Controls.Add(Me.GroupBox17)
        Me.TabPageDBAdmin.Controls.Add(Me.GroupBox16)
        Me.TabPageDBAdmin.Controls.Add(Me.GroupBox2)
        resources.ApplyResources(Me.TabPageDBAdmin, "TabPageDBAdmin")
        Me.TabPageDBAdmin.Name = "TabPageDBAdmin"
        Me.TabPageDBAdmin.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.CheckBox54)
        Me.GroupBox17.Controls.Add(Me.CheckBox8)
        Me.GroupBox17.Controls.Add(Me.CheckBox53)
        Me.GroupBox17.Controls.Add(Me.CheckBox24)
        Me.GroupBox17.Controls.Add(Me.CheckBox5)
        Me.GroupBox17.Controls.Add(Me.CheckBox52)
        Me.GroupBox17.Controls.Add(Me.CheckBox30)
        Me.GroupBox17.Controls.Add(Me.CheckBox40)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox17.Controls.Add(Me.CheckBox59)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.CheckBoxDDNS_Active)
        Me.GroupBox16.Controls.Add(Me.ButtonTest)
        Me.GroupBox16.Controls.Add(Me.TextBoxDDNS_Password)
        Me.GroupBox16.Controls.Add(Me.TextBoxDDNS_Username)
        Me.GroupBox16.Controls.Add(Me.TextBoxDDNS_HostName)
        Me.GroupBox16.Controls.Add(Me.ComboBoxDDNS_HostType)
        Me.GroupBox16.Controls.Add(Me.LabelDDNS_Password)
        Me.GroupBox16.Controls.Add(Me.LabelDDNS_UserName)
        Me.GroupBox16.Controls.Add(Me.LabelDDNS_HostName)
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'ButtonTest
        '
        resources.ApplyResources(Me.ButtonTest, "ButtonTest")
        Me.ButtonTest.Name = "ButtonTest"
        Me.ButtonTest.UseVisualStyleBackColor = True
        '
        'ComboBoxDDNS_HostType
        '
        Me.ComboBoxDDNS_HostType.FormattingEnabled = True
        Me.ComboBoxDDNS_HostType.Items.AddRange(New Object() {resources.GetString("ComboBoxDDNS_HostType.Items"), resources.GetString("ComboBoxDDNS_HostType.Items1")})
        resources.ApplyResources(Me.ComboBoxDDNS_HostType, "ComboBoxDDNS_HostType")
        Me.ComboBoxDDNS_HostType.Name = "ComboBoxDDNS_HostType"
        '
        'LabelDDNS_Password
        '
        resources.ApplyResources(Me.LabelDDNS_Password, "LabelDDNS_Password")
        Me.LabelDDNS_Password.Name = "LabelDDNS_Password"
        '
        'LabelDDNS_UserName
        '
        resources.ApplyResources(Me.LabelDDNS_UserName, "LabelDDNS_UserName")
        Me.LabelDDNS_UserName.Name = "LabelDDNS_UserName"
        '
        'LabelDDNS_HostName
        '
        resources.ApplyResources(Me.LabelDDNS_HostName, "LabelDDNS_HostName")
        Me.LabelDDNS_HostName.Name = "LabelDDNS_HostName"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.NumericUpDownAutobakDay)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox2.Controls.Add(Me.ButtonDelAll)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.ButtonDelFile)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownAutobakNumber)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown15)
        Me.GroupBox2.Controls.Add(Me.ButtonBackup)
        Me.GroupBox2.Controls.Add(Me.CheckBoxAutobak)
        Me.GroupBox2.Controls.Add(Me.ComboBoxDBbakList)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label43)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'NumericUpDownAutobakDay
        '
        resources.ApplyResources(Me.NumericUpDownAutobakDay, "NumericUpDownAutobakDay")
        Me.NumericUpDownAutobakDay.Name = "NumericUpDownAutobakDay"
        Me.NumericUpDownAutobakDay.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Name = "Label46"
        '
        'ButtonDelAll
        '
        resources.ApplyResources(Me.ButtonDelAll, "ButtonDelAll")
        Me.ButtonDelAll.Name = "ButtonDelAll"
        Me.ButtonDelAll.UseVisualStyleBackColor = True
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        '
        'ButtonDelFile
        '
        resources.ApplyResources(Me.ButtonDelFile, "ButtonDelFile")
        Me.ButtonDelFile.Name = "ButtonDelFile"
        Me.ButtonDelFile.UseVisualStyleBackColor = True
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'NumericUpDownAutobakNumber
        '
        resources.ApplyResources(Me.NumericUpDownAutobakNumber, "NumericUpDownAutobakNumber")
        Me.NumericUpDownAutobakNumber.Name = "NumericUpDownAutobakNumber"
        Me.NumericUpDownAutobakNumber.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'ButtonBackup
        '
        resources.ApplyResources(Me.ButtonBackup, "ButtonBackup")
        Me.ButtonBackup.Name = "ButtonBackup"
        Me.ButtonBackup.UseVisualStyleBackColor = True
        '
        'CheckBoxAutobak
        '
        resources.ApplyResources(Me.CheckBoxAutobak, "CheckBoxAutobak")
        Me.CheckBoxAutobak.BackColor = System.Drawing.SystemColors.Window
        Me.CheckBoxAutobak.Checked = True
        Me.CheckBoxAutobak.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAutobak.Name = "CheckBoxAutobak"
        Me.CheckBoxAutobak.UseVisualStyleBackColor = False
        '
        'ComboBoxDBbakList
        '
        Me.ComboBoxDBbakList.DropDownHeight = 100
        Me.ComboBoxDBbakList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxDBbakList.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxDBbakList, "ComboBoxDBbakList")
        Me.ComboBoxDBbakList.Name = "ComboBoxDBbakList"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Name = "Label43"
        '
        'TabPageDBbackup
        '
        resources.ApplyResources(Me.TabPageDBbackup, "TabPageDBbackup")
        Me.TabPageDBbackup.Controls.Add(Me.GroupBox7)
        Me.TabPageDBbackup.Controls.Add(Me.GroupBox5)
        Me.TabPageDBbackup.Controls.Add(Me.GroupBox4)
        Me.TabPageDBbackup.Controls.Add(Me.GroupBox3)
        Me.TabPageDBbackup.Name = "TabPageDBbackup"
        Me.TabPageDBbackup.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ButtonUpdate)
        Me.GroupBox7.Controls.Add(Me.Label67)
        Me.GroupBox7.Controls.Add(Me.Label68)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'ButtonUpdate
        '
        resources.ApplyResources(Me.ButtonUpdate, "ButtonUpdate")
        Me.ButtonUpdate.Name = "ButtonUpdate"
        Me.ButtonUpdate.UseVisualStyleBackColor = True
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.ForeColor = System.Drawing.Color.Navy
        Me.Label67.Name = "Label67"
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.ForeColor = System.Drawing.Color.Navy
        Me.Label68.Name = "Label68"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ButtonReset)
        Me.GroupBox5.Controls.Add(Me.Label27)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'ButtonReset
        '
        resources.ApplyResources(Me.ButtonReset, "ButtonReset")
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.ForeColor = System.Drawing.Color.Navy
        Me.Label27.Name = "Label27"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label63)
        Me.GroupBox4.Controls.Add(Me.ButtonNGEN)
        Me.GroupBox4.Controls.Add(Me.Label26)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.ForeColor = System.Drawing.Color.Navy
        Me.Label63.Name = "Label63"
        '
        'ButtonNGEN
        '
        resources.ApplyResources(Me.ButtonNGEN, "ButtonNGEN")
        Me.ButtonNGEN.Name = "ButtonNGEN"
        Me.ButtonNGEN.UseVisualStyleBackColor = True
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.Color.Navy
        Me.Label26.Name = "Label26"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBoxLog)
        Me.GroupBox3.Controls.Add(Me.CheckBox13)
        Me.GroupBox3.Controls.Add(Me.CheckBoxHis)
        Me.GroupBox3.Controls.Add(Me.ButtonClearDates)
        Me.GroupBox3.Controls.Add(Me.CheckBoxNoFapiao)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.CheckBoxShangpin)
        Me.GroupBox3.Controls.Add(Me.RadioButtonAll)
        Me.GroupBox3.Controls.Add(Me.CheckBoxKuhu)
        Me.GroupBox3.Controls.Add(Me.RadioButtonCusTim)
        Me.GroupBox3.Controls.Add(Me.CheckBoxXiaoshoutongji)
        Me.GroupBox3.Controls.Add(Me.DateTimePickerStart)
        Me.GroupBox3.Controls.Add(Me.CheckBoxJinhuoTongji)
        Me.GroupBox3.Controls.Add(Me.DateTimePickerEnd)
        Me.GroupBox3.Controls.Add(Me.CheckBoxFeiyong)
        Me.GroupBox3.Controls.Add(Label42)
        Me.GroupBox3.Controls.Add(Me.CheckBoxKucun)
        Me.GroupBox3.Controls.Add(Me.CheckBoxJinhuo)
        Me.GroupBox3.Controls.Add(Me.CheckBoxDaijinquan)
        Me.GroupBox3.Controls.Add(Me.CheckBoxXiaoshou)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'CheckBoxLog
        '
        resources.ApplyResources(Me.CheckBoxLog, "CheckBoxLog")
        Me.CheckBoxLog.Checked = True
        Me.CheckBoxLog.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxLog.Name = "CheckBoxLog"
        Me.CheckBoxLog.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        resources.ApplyResources(Me.CheckBox13, "CheckBox13")
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBoxHis
        '
        resources.ApplyResources(Me.CheckBoxHis, "CheckBoxHis")
        Me.CheckBoxHis.Checked = True
        Me.CheckBoxHis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxHis.Name = "CheckBoxHis"
        Me.CheckBoxHis.UseVisualStyleBackColor = True
        '
        'ButtonClearDates
        '
        resources.ApplyResources(Me.ButtonClearDates, "ButtonClearDates")
        Me.ButtonClearDates.Name = "ButtonClearDates"
        Me.ButtonClearDates.UseVisualStyleBackColor = True
        '
        'CheckBoxNoFapiao
        '
        resources.ApplyResources(Me.CheckBoxNoFapiao, "CheckBoxNoFapiao")
        Me.CheckBoxNoFapiao.Checked = True
        Me.CheckBoxNoFapiao.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxNoFapiao.Name = "CheckBoxNoFapiao"
        Me.CheckBoxNoFapiao.UseVisualStyleBackColor = True
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.Color.Navy
        Me.Label25.Name = "Label25"
        '
        'CheckBoxShangpin
        '
        resources.ApplyResources(Me.CheckBoxShangpin, "CheckBoxShangpin")
        Me.CheckBoxShangpin.ForeColor = System.Drawing.Color.Red
        Me.CheckBoxShangpin.Name = "CheckBoxShangpin"
        Me.CheckBoxShangpin.UseVisualStyleBackColor = True
        '
        'RadioButtonAll
        '
        resources.ApplyResources(Me.RadioButtonAll, "RadioButtonAll")
        Me.RadioButtonAll.Checked = True
        Me.RadioButtonAll.Name = "RadioButtonAll"
        Me.RadioButtonAll.TabStop = True
        Me.RadioButtonAll.UseVisualStyleBackColor = True
        '
        'CheckBoxKuhu
        '
        resources.ApplyResources(Me.CheckBoxKuhu, "CheckBoxKuhu")
        Me.CheckBoxKuhu.ForeColor = System.Drawing.Color.Red
        Me.CheckBoxKuhu.Name = "CheckBoxKuhu"
        Me.CheckBoxKuhu.UseVisualStyleBackColor = True
        '
        'RadioButtonCusTim
        '
        resources.ApplyResources(Me.RadioButtonCusTim, "RadioButtonCusTim")
        Me.RadioButtonCusTim.Name = "RadioButtonCusTim"
        Me.RadioButtonCusTim.UseVisualStyleBackColor = True
        '
        'CheckBoxXiaoshoutongji
        '
        resources.ApplyResources(Me.CheckBoxXiaoshoutongji, "CheckBoxXiaoshoutongji")
        Me.CheckBoxXiaoshoutongji.Checked = True
        Me.CheckBoxXiaoshoutongji.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxXiaoshoutongji.Name = "CheckBoxXiaoshoutongji"
        Me.CheckBoxXiaoshoutongji.UseVisualStyleBackColor = True
        '
        'DateTimePickerStart
        '
        Me.DateTimePickerStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePickerStart, "DateTimePickerStart")
        Me.DateTimePickerStart.Name = "DateTimePickerStart"
        '
        'CheckBoxJinhuoTongji
        '
        resources.ApplyResources(Me.CheckBoxJinhuoTongji, "CheckBoxJinhuoTongji")
        Me.CheckBoxJinhuoTongji.Checked = True
        Me.CheckBoxJinhuoTongji.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxJinhuoTongji.Name = "CheckBoxJinhuoTongji"
        Me.CheckBoxJinhuoTongji.UseVisualStyleBackColor = True
        '
        'DateTimePickerEnd
        '
        Me.DateTimePickerEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePickerEnd, "DateTimePickerEnd")
        Me.DateTimePickerEnd.Name = "DateTimePickerEnd"
        '
        'CheckBoxFeiyong
        '
        resources.ApplyResources(Me.CheckBoxFeiyong, "CheckBoxFeiyong")
        Me.CheckBoxFeiyong.Checked = True
        Me.CheckBoxFeiyong.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxFeiyong.Name = "CheckBoxFeiyong"
        Me.CheckBoxFeiyong.UseVisualStyleBackColor = True
        '
        'CheckBoxKucun
        '
        resources.ApplyResources(Me.CheckBoxKucun, "CheckBoxKucun")
        Me.CheckBoxKucun.Checked = True
        Me.CheckBoxKucun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxKucun.Name = "CheckBoxKucun"
        Me.CheckBoxKucun.UseVisualStyleBackColor = True
        '
        'CheckBoxJinhuo
        '
        resources.ApplyResources(Me.CheckBoxJinhuo, "CheckBoxJinhuo")
        Me.CheckBoxJinhuo.Checked = True
        Me.CheckBoxJinhuo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxJinhuo.Name = "CheckBoxJinhuo"
        Me.CheckBoxJinhuo.UseVisualStyleBackColor = True
        '
        'CheckBoxDaijinquan
        '
        resources.ApplyResources(Me.CheckBoxDaijinquan, "CheckBoxDaijinquan")
        Me.CheckBoxDaijinquan.Checked = True
        Me.CheckBoxDaijinquan.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDaijinquan.Name = "CheckBoxDaijinquan"
        Me.CheckBoxDaijinquan.UseVisualStyleBackColor = True
        '
        'CheckBoxXiaoshou
        '
        resources.ApplyResources(Me.CheckBoxXiaoshou, "CheckBoxXiaoshou")
        Me.CheckBoxXiaoshou.Checked = True
        Me.CheckBoxXiaoshou.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxXiaoshou.Name = "CheckBoxXiaoshou"
        Me.CheckBoxXiaoshou.UseVisualStyleBackColor = True
        '
        'TabPageVIP
        '
        Me.TabPageVIP.Controls.Add(Me.GroupBoxPermiso)
        Me.TabPageVIP.Controls.Add(Me.GroupBoxNOtify)
        Me.TabPageVIP.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.TabPageVIP, "TabPageVIP")
        Me.TabPageVIP.Name = "TabPageVIP"
        Me.TabPageVIP.UseVisualStyleBackColor = True
        '
        'GroupBoxPermiso
        '
        Me.GroupBoxPermiso.Controls.Add(Me.CheckBox55)
        Me.GroupBoxPermiso.Controls.Add(Me.CheckBox56)
        Me.GroupBoxPermiso.Controls.Add(Me.NumericUpDown17)
        Me.GroupBoxPermiso.Controls.Add(Me.NumericUpDown16)
        Me.GroupBoxPermiso.Controls.Add(Me.CheckBox58)
        resources.ApplyResources(Me.GroupBoxPermiso, "GroupBoxPermiso")
        Me.GroupBoxPermiso.Name = "GroupBoxPermiso"
        Me.GroupBoxPermiso.TabStop = False
        '
        'GroupBoxNOtify
        '
        Me.GroupBoxNOtify.Controls.Add(Me.ButtonMail)
        Me.GroupBoxNOtify.Controls.Add(Me.Label47)
        Me.GroupBoxNOtify.Controls.Add(Me.MaskedTextBox2)
        Me.GroupBoxNOtify.Controls.Add(Me.Label41)
        Me.GroupBoxNOtify.Controls.Add(Me.Label40)
        Me.GroupBoxNOtify.Controls.Add(Me.TextBox3)
        Me.GroupBoxNOtify.Controls.Add(Me.MaskedTextBox1)
        Me.GroupBoxNOtify.Controls.Add(Me.CheckBox66)
        Me.GroupBoxNOtify.Controls.Add(Me.CheckBox65)
        Me.GroupBoxNOtify.Controls.Add(Me.CheckBox64)
        Me.GroupBoxNOtify.Controls.Add(Me.CheckBox63)
        Me.GroupBoxNOtify.Controls.Add(Me.CheckBox62)
        Me.GroupBoxNOtify.Controls.Add(Me.CheckBox61)
        Me.GroupBoxNOtify.Controls.Add(Me.TextBox2)
        Me.GroupBoxNOtify.Controls.Add(Me.Label38)
        Me.GroupBoxNOtify.Controls.Add(Me.Label37)
        resources.ApplyResources(Me.GroupBoxNOtify, "GroupBoxNOtify")
        Me.GroupBoxNOtify.Name = "GroupBoxNOtify"
        Me.GroupBoxNOtify.TabStop = False
        '
        'ButtonMail
        '
        resources.ApplyResources(Me.ButtonMail, "ButtonMail")
        Me.ButtonMail.Name = "ButtonMail"
        Me.ButtonMail.UseVisualStyleBackColor = True
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.Name = "Label47"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label38.Name = "Label38"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        '
        'ButtonCancel
        '
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'OpenFileDialogNet
        '
        Me.OpenFileDialogNet.FileName = "date.mdb"
        resources.ApplyResources(Me.OpenFileDialogNet, "OpenFileDialogNet")
        Me.OpenFileDialogNet.SupportMultiDottedExtensions = True
        '
        'TimerInit
        '
        Me.TimerInit.Interval = 300
        '
        'TimerFindUSBPrinter
        '
        Me.TimerFindUSBPrinter.Interval = 1000
        '
        'NumericUpDownTaxPesent
        '
        Me.NumericUpDownTaxPesent.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "TaxPesent", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDownTaxPesent, "NumericUpDownTaxPesent")
        Me.NumericUpDownTaxPesent.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownTaxPesent.Name = "NumericUpDownTaxPesent"
        Me.NumericUpDownTaxPesent.Value = My.MySettings.Default.TaxPesent
        '
        'TextBoxIVAtext
        '
        Me.TextBoxIVAtext.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "TaxName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxIVAtext, "TextBoxIVAtext")
        Me.TextBoxIVAtext.Name = "TextBoxIVAtext"
        Me.TextBoxIVAtext.Text = My.MySettings.Default.TaxName
        '
        'CheckBox51
        '
        resources.ApplyResources(Me.CheckBox51, "CheckBox51")
        Me.CheckBox51.Checked = My.MySettings.Default.DayReportPrnDetalles
        Me.CheckBox51.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DayReportPrnDetalles", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        resources.ApplyResources(Me.CheckBox49, "CheckBox49")
        Me.CheckBox49.Checked = My.MySettings.Default.day_report_fill_OID
        Me.CheckBox49.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "day_report_fill_OID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        resources.ApplyResources(Me.CheckBox48, "CheckBox48")
        Me.CheckBox48.Checked = My.MySettings.Default.PrintedNoChgOrdersDetailsInDayReport
        Me.CheckBox48.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrintedNoChgOrdersDetailsInDayReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox48.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "PrintedNoChgOrdersDetails", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.UseVisualStyleBackColor = True
        Me.CheckBox48.Visible = My.MySettings.Default.PrintedNoChgOrdersDetails
        '
        'CheckBox46
        '
        resources.ApplyResources(Me.CheckBox46, "CheckBox46")
        Me.CheckBox46.Checked = My.MySettings.Default.Orders_varios
        Me.CheckBox46.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Orders_varios", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        resources.ApplyResources(Me.CheckBox44, "CheckBox44")
        Me.CheckBox44.Checked = My.MySettings.Default.UseFormPayHotkey
        Me.CheckBox44.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox44.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseFormPayHotkey", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        resources.ApplyResources(Me.CheckBox43, "CheckBox43")
        Me.CheckBox43.Checked = My.MySettings.Default.DayReportPrnDouble
        Me.CheckBox43.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DayReportPrnDouble", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'A_PrintDayDetailsNoIncIvaCheckBox
        '
        resources.ApplyResources(Me.A_PrintDayDetailsNoIncIvaCheckBox, "A_PrintDayDetailsNoIncIvaCheckBox")
        Me.A_PrintDayDetailsNoIncIvaCheckBox.Checked = My.MySettings.Default.PrintDayDetailsNoIncIva
        Me.A_PrintDayDetailsNoIncIvaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrintDayDetailsNoIncIva", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.A_PrintDayDetailsNoIncIvaCheckBox.Name = "A_PrintDayDetailsNoIncIvaCheckBox"
        Me.A_PrintDayDetailsNoIncIvaCheckBox.UseVisualStyleBackColor = True
        '
        'A_PrintOrderDayDirectTranHistoriaCheckBox
        '
        resources.ApplyResources(Me.A_PrintOrderDayDirectTranHistoriaCheckBox, "A_PrintOrderDayDirectTranHistoriaCheckBox")
        Me.A_PrintOrderDayDirectTranHistoriaCheckBox.Checked = My.MySettings.Default.PrintOrderDayDirectTranHistoria
        Me.A_PrintOrderDayDirectTranHistoriaCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_PrintOrderDayDirectTranHistoriaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrintOrderDayDirectTranHistoria", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.A_PrintOrderDayDirectTranHistoriaCheckBox.Name = "A_PrintOrderDayDirectTranHistoriaCheckBox"
        Me.A_PrintOrderDayDirectTranHistoriaCheckBox.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        resources.ApplyResources(Me.CheckBox22, "CheckBox22")
        Me.CheckBox22.Checked = My.MySettings.Default.DayShowPersentFac
        Me.CheckBox22.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DayShowPersentFac", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'A_TakeAwayDirectPAYCheckBox
        '
        resources.ApplyResources(Me.A_TakeAwayDirectPAYCheckBox, "A_TakeAwayDirectPAYCheckBox")
        Me.A_TakeAwayDirectPAYCheckBox.Checked = My.MySettings.Default.TakeAwayDirectPAY
        Me.A_TakeAwayDirectPAYCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TakeAwayDirectPAY", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.A_TakeAwayDirectPAYCheckBox.Name = "A_TakeAwayDirectPAYCheckBox"
        Me.A_TakeAwayDirectPAYCheckBox.UseVisualStyleBackColor = True
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "PayFormStaySec", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown8, "NumericUpDown8")
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Value = My.MySettings.Default.PayFormStaySec
        '
        'A_day_report_fill_FIDCheckBox
        '
        resources.ApplyResources(Me.A_day_report_fill_FIDCheckBox, "A_day_report_fill_FIDCheckBox")
        Me.A_day_report_fill_FIDCheckBox.Checked = My.MySettings.Default.day_report_fill_FID
        Me.A_day_report_fill_FIDCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "day_report_fill_FID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.A_day_report_fill_FIDCheckBox.Name = "A_day_report_fill_FIDCheckBox"
        Me.A_day_report_fill_FIDCheckBox.UseVisualStyleBackColor = True
        '
        'A_DelOrdersDetailsCheckBox
        '
        resources.ApplyResources(Me.A_DelOrdersDetailsCheckBox, "A_DelOrdersDetailsCheckBox")
        Me.A_DelOrdersDetailsCheckBox.Checked = My.MySettings.Default.DelOrdersDetails
        Me.A_DelOrdersDetailsCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_DelOrdersDetailsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DelOrdersDetails", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.A_DelOrdersDetailsCheckBox.Name = "A_DelOrdersDetailsCheckBox"
        Me.A_DelOrdersDetailsCheckBox.UseVisualStyleBackColor = True
        '
        'A_OrderNoShowDetailsCheckBox
        '
        resources.ApplyResources(Me.A_OrderNoShowDetailsCheckBox, "A_OrderNoShowDetailsCheckBox")
        Me.A_OrderNoShowDetailsCheckBox.Checked = My.MySettings.Default.OrderNoShowDetails
        Me.A_OrderNoShowDetailsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderNoShowDetails", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.A_OrderNoShowDetailsCheckBox.Name = "A_OrderNoShowDetailsCheckBox"
        Me.A_OrderNoShowDetailsCheckBox.UseVisualStyleBackColor = True
        '
        'A_noShowDelCheckBox
        '
        resources.ApplyResources(Me.A_noShowDelCheckBox, "A_noShowDelCheckBox")
        Me.A_noShowDelCheckBox.Checked = My.MySettings.Default.noShowDel
        Me.A_noShowDelCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_noShowDelCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "noShowDel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.A_noShowDelCheckBox.Name = "A_noShowDelCheckBox"
        Me.A_noShowDelCheckBox.UseVisualStyleBackColor = True
        '
        'A_OrderReadOnlyCheckBox
        '
        resources.ApplyResources(Me.A_OrderReadOnlyCheckBox, "A_OrderReadOnlyCheckBox")
        Me.A_OrderReadOnlyCheckBox.Checked = My.MySettings.Default.OrderReadOnly
        Me.A_OrderReadOnlyCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderReadOnly", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.A_OrderReadOnlyCheckBox.Name = "A_OrderReadOnlyCheckBox"
        Me.A_OrderReadOnlyCheckBox.UseVisualStyleBackColor = True
        '
        'A_PayFormStayCheckBox
        '
        resources.ApplyResources(Me.A_PayFormStayCheckBox, "A_PayFormStayCheckBox")
        Me.A_PayFormStayCheckBox.Checked = My.MySettings.Default.PayFormStay
        Me.A_PayFormStayCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_PayFormStayCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PayFormStay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.A_PayFormStayCheckBox.Name = "A_PayFormStayCheckBox"
        Me.A_PayFormStayCheckBox.UseVisualStyleBackColor = True
        '
        'A_PrintedNoChgOrdersDetailsCheckBox
        '
        resources.ApplyResources(Me.A_PrintedNoChgOrdersDetailsCheckBox, "A_PrintedNoChgOrdersDetailsCheckBox")
        Me.A_PrintedNoChgOrdersDetailsCheckBox.Checked = My.MySettings.Default.PrintedNoChgOrdersDetails
        Me.A_PrintedNoChgOrdersDetailsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrintedNoChgOrdersDetails", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.A_PrintedNoChgOrdersDetailsCheckBox.Name = "A_PrintedNoChgOrdersDetailsCheckBox"
        Me.A_PrintedNoChgOrdersDetailsCheckBox.UseVisualStyleBackColor = True
        '
        'OrdersUnitPrice_OrdersReadOnlyFalseCheckBox
        '
        resources.ApplyResources(Me.OrdersUnitPrice_OrdersReadOnlyFalseCheckBox, "OrdersUnitPrice_OrdersReadOnlyFalseCheckBox")
        Me.OrdersUnitPrice_OrdersReadOnlyFalseCheckBox.Checked = My.MySettings.Default.OrdersUnitPrice_OrdersReadOnlyFalse
        Me.OrdersUnitPrice_OrdersReadOnlyFalseCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersUnitPrice_OrdersReadOnlyFalse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OrdersUnitPrice_OrdersReadOnlyFalseCheckBox.Name = "OrdersUnitPrice_OrdersReadOnlyFalseCheckBox"
        Me.OrdersUnitPrice_OrdersReadOnlyFalseCheckBox.UseVisualStyleBackColor = True
        '
        'A_FinishOrderUnderPrintCheckBox
        '
        resources.ApplyResources(Me.A_FinishOrderUnderPrintCheckBox, "A_FinishOrderUnderPrintCheckBox")
        Me.A_FinishOrderUnderPrintCheckBox.Checked = My.MySettings.Default.FinishOrderUnderPrint
        Me.A_FinishOrderUnderPrintCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "FinishOrderUnderPrint", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.A_FinishOrderUnderPrintCheckBox.Name = "A_FinishOrderUnderPrintCheckBox"
        Me.A_FinishOrderUnderPrintCheckBox.UseVisualStyleBackColor = True
        '
        'A_OrderTicketPrintedCannotCancelCheckBox
        '
        resources.ApplyResources(Me.A_OrderTicketPrintedCannotCancelCheckBox, "A_OrderTicketPrintedCannotCancelCheckBox")
        Me.A_OrderTicketPrintedCannotCancelCheckBox.Checked = My.MySettings.Default.OrderTicketPrintedCannotCancel
        Me.A_OrderTicketPrintedCannotCancelCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderTicketPrintedCannotCancel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.A_OrderTicketPrintedCannotCancelCheckBox.Name = "A_OrderTicketPrintedCannotCancelCheckBox"
        Me.A_OrderTicketPrintedCannotCancelCheckBox.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "TableLayout", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2"), resources.GetString("ComboBox1.Items3")})
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Text = My.MySettings.Default.TableLayout
        '
        'CheckBox19
        '
        resources.ApplyResources(Me.CheckBox19, "CheckBox19")
        Me.CheckBox19.Checked = My.MySettings.Default.Punto_Only1
        Me.CheckBox19.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Punto_Only1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        resources.ApplyResources(Me.CheckBox14, "CheckBox14")
        Me.CheckBox14.Checked = My.MySettings.Default.Punto_Only_VIP_Enable
        Me.CheckBox14.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Punto_Only_VIP_Enable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "Punto_1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown6, "NumericUpDown6")
        Me.NumericUpDown6.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Value = My.MySettings.Default.Punto_1
        '
        'CheckBox34
        '
        resources.ApplyResources(Me.CheckBox34, "CheckBox34")
        Me.CheckBox34.Checked = My.MySettings.Default.Punto_Enable
        Me.CheckBox34.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Punto_Enable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "SysConfigTakeAwayPersent", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown5, "NumericUpDown5")
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Value = My.MySettings.Default.SysConfigTakeAwayPersent
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "StockAlert", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown4, "NumericUpDown4")
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Value = My.MySettings.Default.StockAlert
        '
        'A_StockCheckBox
        '
        resources.ApplyResources(Me.A_StockCheckBox, "A_StockCheckBox")
        Me.A_StockCheckBox.Checked = My.MySettings.Default.Stock
        Me.A_StockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Stock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.A_StockCheckBox.Name = "A_StockCheckBox"
        Me.A_StockCheckBox.UseVisualStyleBackColor = True
        '
        'A_TextBoxPCName
        '
        Me.A_TextBoxPCName.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "PcName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.A_TextBoxPCName, "A_TextBoxPCName")
        Me.A_TextBoxPCName.Name = "A_TextBoxPCName"
        Me.A_TextBoxPCName.Text = My.MySettings.Default.PcName
        '
        'CheckBox39
        '
        resources.ApplyResources(Me.CheckBox39, "CheckBox39")
        Me.CheckBox39.Checked = My.MySettings.Default.TakeAwayNOAttach
        Me.CheckBox39.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TakeAwayNOAttach", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'A_AddIncTaxIGICCheckBox
        '
        resources.ApplyResources(Me.A_AddIncTaxIGICCheckBox, "A_AddIncTaxIGICCheckBox")
        Me.A_AddIncTaxIGICCheckBox.Checked = My.MySettings.Default.IGIC
        Me.A_AddIncTaxIGICCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "IGIC", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.A_AddIncTaxIGICCheckBox.Name = "A_AddIncTaxIGICCheckBox"
        Me.A_AddIncTaxIGICCheckBox.UseVisualStyleBackColor = True
        '
        'CheckBoxPrintInvoiceWhenAddIncTax
        '
        resources.ApplyResources(Me.CheckBoxPrintInvoiceWhenAddIncTax, "CheckBoxPrintInvoiceWhenAddIncTax")
        Me.CheckBoxPrintInvoiceWhenAddIncTax.Checked = My.MySettings.Default.ArrachTaxCheckOutInvoice
        Me.CheckBoxPrintInvoiceWhenAddIncTax.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ArrachTaxCheckOutInvoice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxPrintInvoiceWhenAddIncTax.Name = "CheckBoxPrintInvoiceWhenAddIncTax"
        Me.CheckBoxPrintInvoiceWhenAddIncTax.UseVisualStyleBackColor = True
        '
        'A_AttachIncTaxCheckBox
        '
        resources.ApplyResources(Me.A_AttachIncTaxCheckBox, "A_AttachIncTaxCheckBox")
        Me.A_AttachIncTaxCheckBox.Checked = My.MySettings.Default.Attach
        Me.A_AttachIncTaxCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Attach", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.A_AttachIncTaxCheckBox.Name = "A_AttachIncTaxCheckBox"
        Me.A_AttachIncTaxCheckBox.UseVisualStyleBackColor = True
        '
        'LinkLabelTouchConfig
        '
        resources.ApplyResources(Me.LinkLabelTouchConfig, "LinkLabelTouchConfig")
        Me.LinkLabelTouchConfig.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Touch", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabelTouchConfig.Name = "LinkLabelTouchConfig"
        Me.LinkLabelTouchConfig.TabStop = True
        Me.LinkLabelTouchConfig.Visible = My.MySettings.Default.Touch
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "Mod2_CataloFontSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown18, "NumericUpDown18")
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Value = My.MySettings.Default.Mod2_CataloFontSize
        '
        'CheckBox45
        '
        resources.ApplyResources(Me.CheckBox45, "CheckBox45")
        Me.CheckBox45.Checked = My.MySettings.Default.CatalogoPIC
        Me.CheckBox45.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CatalogoPIC", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CompanyNameChn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Text = My.MySettings.Default.CompanyNameChn
        '
        'CheckBoxNewMainEmptyPic
        '
        resources.ApplyResources(Me.CheckBoxNewMainEmptyPic, "CheckBoxNewMainEmptyPic")
        Me.CheckBoxNewMainEmptyPic.Checked = My.MySettings.Default.NewMainEmptyPic
        Me.CheckBoxNewMainEmptyPic.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxNewMainEmptyPic.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NewMainEmptyPic", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxNewMainEmptyPic.Name = "CheckBoxNewMainEmptyPic"
        Me.CheckBoxNewMainEmptyPic.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        resources.ApplyResources(Me.CheckBox42, "CheckBox42")
        Me.CheckBox42.Checked = My.MySettings.Default.OrderPayMode4
        Me.CheckBox42.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderPayMode4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.Checked = My.MySettings.Default.OrderMultiAntiLock
        Me.CheckBox6.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderMultiAntiLock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        resources.ApplyResources(Me.CheckBox17, "CheckBox17")
        Me.CheckBox17.Checked = My.MySettings.Default.AsianWokPer
        Me.CheckBox17.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AsianWokPer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        resources.ApplyResources(Me.CheckBox16, "CheckBox16")
        Me.CheckBox16.Checked = My.MySettings.Default.Test2
        Me.CheckBox16.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Test2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        resources.ApplyResources(Me.CheckBox12, "CheckBox12")
        Me.CheckBox12.Checked = My.MySettings.Default.CustomerPayDelay
        Me.CheckBox12.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CustomerPayDelay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'A_TouchCheckBox
        '
        resources.ApplyResources(Me.A_TouchCheckBox, "A_TouchCheckBox")
        Me.A_TouchCheckBox.Checked = My.MySettings.Default.Touch
        Me.A_TouchCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Touch", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.A_TouchCheckBox.Name = "A_TouchCheckBox"
        Me.A_TouchCheckBox.UseVisualStyleBackColor = True
        '
        'CheckBoxMultiPay
        '
        resources.ApplyResources(Me.CheckBoxMultiPay, "CheckBoxMultiPay")
        Me.CheckBoxMultiPay.Checked = My.MySettings.Default.OrderUseMultiPay
        Me.CheckBoxMultiPay.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderUseMultiPay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxMultiPay.Name = "CheckBoxMultiPay"
        Me.CheckBoxMultiPay.UseVisualStyleBackColor = True
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "Mod2_PnameFontSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown12, "NumericUpDown12")
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Value = My.MySettings.Default.Mod2_PnameFontSize
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "Mod2_PnameWords", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown11, "NumericUpDown11")
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Value = My.MySettings.Default.Mod2_PnameWords
        '
        'CheckBox37
        '
        resources.ApplyResources(Me.CheckBox37, "CheckBox37")
        Me.CheckBox37.Checked = My.MySettings.Default.OrdersUseNumeric
        Me.CheckBox37.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersUseNumeric", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "OrderBackTime2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown10, "NumericUpDown10")
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Value = My.MySettings.Default.OrderBackTime2
        '
        'CheckBox29
        '
        resources.ApplyResources(Me.CheckBox29, "CheckBox29")
        Me.CheckBox29.Checked = My.MySettings.Default.UseGDI_MenuSelector2
        Me.CheckBox29.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseGDI_MenuSelector2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        resources.ApplyResources(Me.CheckBox26, "CheckBox26")
        Me.CheckBox26.Checked = My.MySettings.Default.OrderSerchMenuSQL_IncUC
        Me.CheckBox26.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderSerchMenuSQL_IncUC", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Checked = My.MySettings.Default.OrderESCQuit
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderESCQuit", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        resources.ApplyResources(Me.CheckBox25, "CheckBox25")
        Me.CheckBox25.Checked = My.MySettings.Default.OrdersNewLine
        Me.CheckBox25.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox25.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersNewLine", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBoxOrderLastLineEnterQuit
        '
        resources.ApplyResources(Me.CheckBoxOrderLastLineEnterQuit, "CheckBoxOrderLastLineEnterQuit")
        Me.CheckBoxOrderLastLineEnterQuit.Checked = My.MySettings.Default.OrderLastLineEnterQuit
        Me.CheckBoxOrderLastLineEnterQuit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxOrderLastLineEnterQuit.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderLastLineEnterQuit", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOrderLastLineEnterQuit.Name = "CheckBoxOrderLastLineEnterQuit"
        Me.CheckBoxOrderLastLineEnterQuit.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "TableLayoutSelectMenu", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {resources.GetString("ComboBox2.Items"), resources.GetString("ComboBox2.Items1"), resources.GetString("ComboBox2.Items2"), resources.GetString("ComboBox2.Items3")})
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Text = My.MySettings.Default.TableLayoutSelectMenu
        '
        'CheckBox21
        '
        resources.ApplyResources(Me.CheckBox21, "CheckBox21")
        Me.CheckBox21.Checked = My.MySettings.Default.UseGDI_MenuSelector
        Me.CheckBox21.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseGDI_MenuSelector", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'HNumericUpDown9
        '
        Me.HNumericUpDown9.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "OrdersWindowSizeH", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.HNumericUpDown9, "HNumericUpDown9")
        Me.HNumericUpDown9.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.HNumericUpDown9.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.HNumericUpDown9.Name = "HNumericUpDown9"
        Me.HNumericUpDown9.Value = My.MySettings.Default.OrdersWindowSizeH
        '
        'WNumericUpDown8
        '
        Me.WNumericUpDown8.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "OrdersWindowSizeW", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.WNumericUpDown8, "WNumericUpDown8")
        Me.WNumericUpDown8.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.WNumericUpDown8.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.WNumericUpDown8.Name = "WNumericUpDown8"
        Me.WNumericUpDown8.Value = My.MySettings.Default.OrdersWindowSizeW
        '
        'OrderSerchMenuSQLallCheckBox
        '
        resources.ApplyResources(Me.OrderSerchMenuSQLallCheckBox, "OrderSerchMenuSQLallCheckBox")
        Me.OrderSerchMenuSQLallCheckBox.Checked = My.MySettings.Default.OrderSerchMenuSQLall
        Me.OrderSerchMenuSQLallCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderSerchMenuSQLall", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OrderSerchMenuSQLallCheckBox.Name = "OrderSerchMenuSQLallCheckBox"
        Me.OrderSerchMenuSQLallCheckBox.UseVisualStyleBackColor = True
        '
        'OrderWinMaxCheckBox
        '
        resources.ApplyResources(Me.OrderWinMaxCheckBox, "OrderWinMaxCheckBox")
        Me.OrderWinMaxCheckBox.Checked = My.MySettings.Default.OrderWinMax
        Me.OrderWinMaxCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderWinMax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OrderWinMaxCheckBox.Name = "OrderWinMaxCheckBox"
        Me.OrderWinMaxCheckBox.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        resources.ApplyResources(Me.CheckBox36, "CheckBox36")
        Me.CheckBox36.Checked = My.MySettings.Default.CashDWhenImped
        Me.CheckBox36.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CashDWhenImped", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'ComboBoxCashCom
        '
        Me.ComboBoxCashCom.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CashDraerCom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxCashCom.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxCashCom, "ComboBoxCashCom")
        Me.ComboBoxCashCom.Name = "ComboBoxCashCom"
        Me.ComboBoxCashCom.Text = My.MySettings.Default.CashDraerCom
        '
        'CheckBox47
        '
        resources.ApplyResources(Me.CheckBox47, "CheckBox47")
        Me.CheckBox47.Checked = My.MySettings.Default.PrnDto
        Me.CheckBox47.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrnDto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ChnTicketCusSpace", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown9, "NumericUpDown9")
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Value = My.MySettings.Default.ChnTicketCusSpace
        '
        'CheckBox11
        '
        resources.ApplyResources(Me.CheckBox11, "CheckBox11")
        Me.CheckBox11.Checked = My.MySettings.Default.PrnTicketSplit
        Me.CheckBox11.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrnTicketSplit", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'comboxFont
        '
        Me.comboxFont.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ChnTicketDefaultFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.comboxFont.FormattingEnabled = True
        resources.ApplyResources(Me.comboxFont, "comboxFont")
        Me.comboxFont.Name = "comboxFont"
        Me.comboxFont.Text = My.MySettings.Default.ChnTicketDefaultFont
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "FootLine", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown2, "NumericUpDown2")
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Value = My.MySettings.Default.FootLine
        '
        'CheckBox50
        '
        resources.ApplyResources(Me.CheckBox50, "CheckBox50")
        Me.CheckBox50.Checked = My.MySettings.Default.CookPrn2
        Me.CheckBox50.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CookPrn2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "CookSplitNumber", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown13, "NumericUpDown13")
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Value = My.MySettings.Default.CookSplitNumber
        '
        'CheckBox33
        '
        resources.ApplyResources(Me.CheckBox33, "CheckBox33")
        Me.CheckBox33.Checked = My.MySettings.Default.Sty3
        Me.CheckBox33.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Sty3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.Checked = My.MySettings.Default.CookPrn
        Me.CheckBox7.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CookPrn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        resources.ApplyResources(Me.CheckBox18, "CheckBox18")
        Me.CheckBox18.Checked = My.MySettings.Default.CookCode
        Me.CheckBox18.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CookCode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        resources.ApplyResources(Me.CheckBox23, "CheckBox23")
        Me.CheckBox23.Checked = My.MySettings.Default.CookFontB
        Me.CheckBox23.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CookFontB", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        resources.ApplyResources(Me.CheckBox27, "CheckBox27")
        Me.CheckBox27.Checked = My.MySettings.Default.CookName
        Me.CheckBox27.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CookName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        resources.ApplyResources(Me.CheckBox28, "CheckBox28")
        Me.CheckBox28.Checked = My.MySettings.Default.CookChnName
        Me.CheckBox28.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CookChnName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "CookFontSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown3, "NumericUpDown3")
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Value = My.MySettings.Default.CookFontSize
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "NoPrnCookTable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Value = My.MySettings.Default.NoPrnCookTable
        '
        'CheckBoxNoCashTerminal
        '
        resources.ApplyResources(Me.CheckBoxNoCashTerminal, "CheckBoxNoCashTerminal")
        Me.CheckBoxNoCashTerminal.Checked = My.MySettings.Default.NoCashTerminal
        Me.CheckBoxNoCashTerminal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxNoCashTerminal.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoCashTerminal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxNoCashTerminal.Name = "CheckBoxNoCashTerminal"
        Me.CheckBoxNoCashTerminal.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox67)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown19)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.ButtonPrnTest)
        Me.GroupBox1.Controls.Add(Me.CheckBox60)
        Me.GroupBox1.Controls.Add(Me.CheckBox35)
        Me.GroupBox1.Controls.Add(Me.CheckBox20)
        Me.GroupBox1.Controls.Add(Me.CheckBox57)
        Me.GroupBox1.Controls.Add(Me.CheckBox41)
        Me.GroupBox1.Controls.Add(Me.CheckBox38)
        Me.GroupBox1.Controls.Add(Me.ComboBoxDirectPrint)
        Me.GroupBox1.Controls.Add(Me.CheckBoxprnLPT)
        Me.GroupBox1.Controls.Add(Me.CheckBox32)
        Me.GroupBox1.Controls.Add(Me.ButtonPageConfig)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.CheckBoxRecLineSpacing)
        Me.GroupBox1.Controls.Add(Me.TextBoxPrnOneLineWordsN)
        Me.GroupBox1.Controls.Add(Me.CheckBoxTaxDetails)
        Me.GroupBox1.Controls.Add(Me.ComboBoxTicketLang3)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.ComboBoxTicketLang2)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.ComboBoxTicketLang1)
        Me.GroupBox1.Controls.Add(Me.LabelDate)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.ComboBoxDate)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBoxCashDrawer)
        Me.GroupBox1.Controls.Add(Me.CheckBoxPRINT_PREVIEW)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "NoCashTerminal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBox1.Enabled = My.MySettings.Default.NoCashTerminal
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'CheckBox67
        '
        resources.ApplyResources(Me.CheckBox67, "CheckBox67")
        Me.CheckBox67.Checked = My.MySettings.Default.Sty2
        Me.CheckBox67.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Sty2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ticket_qty_length", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown19, "NumericUpDown19")
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Value = My.MySettings.Default.ticket_qty_length
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        '
        'ButtonPrnTest
        '
        resources.ApplyResources(Me.ButtonPrnTest, "ButtonPrnTest")
        Me.ButtonPrnTest.Name = "ButtonPrnTest"
        Me.ButtonPrnTest.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        resources.ApplyResources(Me.CheckBox60, "CheckBox60")
        Me.CheckBox60.Checked = My.MySettings.Default.noFacturaNoTitle
        Me.CheckBox60.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "noFacturaNoTitle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        resources.ApplyResources(Me.CheckBox35, "CheckBox35")
        Me.CheckBox35.Checked = My.MySettings.Default.PrintNoLine
        Me.CheckBox35.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrintNoLine", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        resources.ApplyResources(Me.CheckBox20, "CheckBox20")
        Me.CheckBox20.Checked = My.MySettings.Default.ImpDtoDescri
        Me.CheckBox20.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ImpDtoDescri", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox57
        '
        resources.ApplyResources(Me.CheckBox57, "CheckBox57")
        Me.CheckBox57.Checked = My.MySettings.Default.ComInicio
        Me.CheckBox57.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ComInicio", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        resources.ApplyResources(Me.CheckBox41, "CheckBox41")
        Me.CheckBox41.Checked = My.MySettings.Default.PrintTakeAwayFeekback
        Me.CheckBox41.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox41.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PrintTakeAwayFeekback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        resources.ApplyResources(Me.CheckBox38, "CheckBox38")
        Me.CheckBox38.Checked = My.MySettings.Default.printTomeTakeAway
        Me.CheckBox38.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox38.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "printTomeTakeAway", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'ComboBoxDirectPrint
        '
        Me.ComboBoxDirectPrint.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DirectPrint_Port", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxDirectPrint.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxDirectPrint, "ComboBoxDirectPrint")
        Me.ComboBoxDirectPrint.Name = "ComboBoxDirectPrint"
        Me.ComboBoxDirectPrint.Text = My.MySettings.Default.DirectPrint_Port
        '
        'CheckBoxprnLPT
        '
        resources.ApplyResources(Me.CheckBoxprnLPT, "CheckBoxprnLPT")
        Me.CheckBoxprnLPT.Checked = My.MySettings.Default.prnLPT
        Me.CheckBoxprnLPT.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "prnLPT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxprnLPT.Name = "CheckBoxprnLPT"
        Me.CheckBoxprnLPT.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        resources.ApplyResources(Me.CheckBox32, "CheckBox32")
        Me.CheckBox32.Checked = My.MySettings.Default.FormatTableBig
        Me.CheckBox32.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "FormatTableBig", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'ButtonPageConfig
        '
        resources.ApplyResources(Me.ButtonPageConfig, "ButtonPageConfig")
        Me.ButtonPageConfig.Name = "ButtonPageConfig"
        Me.ButtonPageConfig.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.Checked = My.MySettings.Default.TicketNew
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TicketNew", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.Checked = My.MySettings.Default.Cut
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Cut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Checked = My.MySettings.Default.printTime
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "printTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label59.Name = "Label59"
        '
        'CheckBoxRecLineSpacing
        '
        resources.ApplyResources(Me.CheckBoxRecLineSpacing, "CheckBoxRecLineSpacing")
        Me.CheckBoxRecLineSpacing.Name = "CheckBoxRecLineSpacing"
        Me.CheckBoxRecLineSpacing.UseVisualStyleBackColor = True
        '
        'TextBoxPrnOneLineWordsN
        '
        resources.ApplyResources(Me.TextBoxPrnOneLineWordsN, "TextBoxPrnOneLineWordsN")
        Me.TextBoxPrnOneLineWordsN.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.TextBoxPrnOneLineWordsN.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TextBoxPrnOneLineWordsN.Name = "TextBoxPrnOneLineWordsN"
        Me.TextBoxPrnOneLineWordsN.Value = New Decimal(New Integer() {42, 0, 0, 0})
        '
        'CheckBoxTaxDetails
        '
        resources.ApplyResources(Me.CheckBoxTaxDetails, "CheckBoxTaxDetails")
        Me.CheckBoxTaxDetails.Name = "CheckBoxTaxDetails"
        Me.CheckBoxTaxDetails.UseVisualStyleBackColor = True
        '
        'ComboBoxTicketLang3
        '
        Me.ComboBoxTicketLang3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTicketLang3.FormattingEnabled = True
        Me.ComboBoxTicketLang3.Items.AddRange(New Object() {resources.GetString("ComboBoxTicketLang3.Items"), resources.GetString("ComboBoxTicketLang3.Items1"), resources.GetString("ComboBoxTicketLang3.Items2"), resources.GetString("ComboBoxTicketLang3.Items3"), resources.GetString("ComboBoxTicketLang3.Items4"), resources.GetString("ComboBoxTicketLang3.Items5"), resources.GetString("ComboBoxTicketLang3.Items6"), resources.GetString("ComboBoxTicketLang3.Items7"), resources.GetString("ComboBoxTicketLang3.Items8")})
        resources.ApplyResources(Me.ComboBoxTicketLang3, "ComboBoxTicketLang3")
        Me.ComboBoxTicketLang3.Name = "ComboBoxTicketLang3"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'ComboBoxTicketLang2
        '
        Me.ComboBoxTicketLang2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTicketLang2.FormattingEnabled = True
        Me.ComboBoxTicketLang2.Items.AddRange(New Object() {resources.GetString("ComboBoxTicketLang2.Items"), resources.GetString("ComboBoxTicketLang2.Items1"), resources.GetString("ComboBoxTicketLang2.Items2"), resources.GetString("ComboBoxTicketLang2.Items3"), resources.GetString("ComboBoxTicketLang2.Items4"), resources.GetString("ComboBoxTicketLang2.Items5"), resources.GetString("ComboBoxTicketLang2.Items6"), resources.GetString("ComboBoxTicketLang2.Items7"), resources.GetString("ComboBoxTicketLang2.Items8")})
        resources.ApplyResources(Me.ComboBoxTicketLang2, "ComboBoxTicketLang2")
        Me.ComboBoxTicketLang2.Name = "ComboBoxTicketLang2"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'ComboBoxTicketLang1
        '
        Me.ComboBoxTicketLang1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTicketLang1.FormattingEnabled = True
        Me.ComboBoxTicketLang1.Items.AddRange(New Object() {resources.GetString("ComboBoxTicketLang1.Items"), resources.GetString("ComboBoxTicketLang1.Items1"), resources.GetString("ComboBoxTicketLang1.Items2"), resources.GetString("ComboBoxTicketLang1.Items3"), resources.GetString("ComboBoxTicketLang1.Items4"), resources.GetString("ComboBoxTicketLang1.Items5"), resources.GetString("ComboBoxTicketLang1.Items6"), resources.GetString("ComboBoxTicketLang1.Items7"), resources.GetString("ComboBoxTicketLang1.Items8")})
        resources.ApplyResources(Me.ComboBoxTicketLang1, "ComboBoxTicketLang1")
        Me.ComboBoxTicketLang1.Name = "ComboBoxTicketLang1"
        '
        'LabelDate
        '
        resources.ApplyResources(Me.LabelDate, "LabelDate")
        Me.LabelDate.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelDate.Name = "LabelDate"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'ComboBoxDate
        '
        Me.ComboBoxDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDate.FormattingEnabled = True
        Me.ComboBoxDate.Items.AddRange(New Object() {resources.GetString("ComboBoxDate.Items"), resources.GetString("ComboBoxDate.Items1"), resources.GetString("ComboBoxDate.Items2")})
        resources.ApplyResources(Me.ComboBoxDate, "ComboBoxDate")
        Me.ComboBoxDate.Name = "ComboBoxDate"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'ComboBoxCashDrawer
        '
        Me.ComboBoxCashDrawer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCashDrawer.FormattingEnabled = True
        Me.ComboBoxCashDrawer.Items.AddRange(New Object() {resources.GetString("ComboBoxCashDrawer.Items"), resources.GetString("ComboBoxCashDrawer.Items1"), resources.GetString("ComboBoxCashDrawer.Items2"), resources.GetString("ComboBoxCashDrawer.Items3")})
        resources.ApplyResources(Me.ComboBoxCashDrawer, "ComboBoxCashDrawer")
        Me.ComboBoxCashDrawer.Name = "ComboBoxCashDrawer"
        '
        'CheckBoxPRINT_PREVIEW
        '
        resources.ApplyResources(Me.CheckBoxPRINT_PREVIEW, "CheckBoxPRINT_PREVIEW")
        Me.CheckBoxPRINT_PREVIEW.Name = "CheckBoxPRINT_PREVIEW"
        Me.CheckBoxPRINT_PREVIEW.UseVisualStyleBackColor = True
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'CheckBox9
        '
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.Checked = My.MySettings.Default.NoCashPC
        Me.CheckBox9.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoCashPC", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'ComboBox4
        '
        Me.ComboBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "prn_LPTFont2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {resources.GetString("ComboBox4.Items"), resources.GetString("ComboBox4.Items1"), resources.GetString("ComboBox4.Items2"), resources.GetString("ComboBox4.Items3"), resources.GetString("ComboBox4.Items4"), resources.GetString("ComboBox4.Items5"), resources.GetString("ComboBox4.Items6"), resources.GetString("ComboBox4.Items7")})
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Text = My.MySettings.Default.prn_LPTFont2
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "prn_LPTFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {resources.GetString("ComboBox3.Items"), resources.GetString("ComboBox3.Items1"), resources.GetString("ComboBox3.Items2"), resources.GetString("ComboBox3.Items3"), resources.GetString("ComboBox3.Items4"), resources.GetString("ComboBox3.Items5"), resources.GetString("ComboBox3.Items6"), resources.GetString("ComboBox3.Items7")})
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Text = My.MySettings.Default.prn_LPTFont
        '
        'CheckBox10
        '
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.Checked = My.MySettings.Default.ImpPicNoPrnTitle1
        Me.CheckBox10.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ImpPicNoPrnTitle1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        resources.ApplyResources(Me.CheckBox31, "CheckBox31")
        Me.CheckBox31.Checked = My.MySettings.Default.AlwaysShowCIF
        Me.CheckBox31.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AlwaysShowCIF", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'C_TextBoxCIF_text
        '
        Me.C_TextBoxCIF_text.BackColor = System.Drawing.SystemColors.Info
        Me.C_TextBoxCIF_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CIF_text", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.C_TextBoxCIF_text, "C_TextBoxCIF_text")
        Me.C_TextBoxCIF_text.Name = "C_TextBoxCIF_text"
        Me.C_TextBoxCIF_text.Text = My.MySettings.Default.CIF_text
        '
        'CheckBox54
        '
        resources.ApplyResources(Me.CheckBox54, "CheckBox54")
        Me.CheckBox54.Checked = My.MySettings.Default.AllowMultiProc
        Me.CheckBox54.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AllowMultiProc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.Checked = My.MySettings.Default.Debug
        Me.CheckBox8.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Debug", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox53
        '
        resources.ApplyResources(Me.CheckBox53, "CheckBox53")
        Me.CheckBox53.Checked = My.MySettings.Default.MainAlwaysRefesh
        Me.CheckBox53.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MainAlwaysRefesh", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        resources.ApplyResources(Me.CheckBox24, "CheckBox24")
        Me.CheckBox24.Checked = My.MySettings.Default.Test3
        Me.CheckBox24.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox24.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Test3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.Checked = My.MySettings.Default.sqlMain
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "sqlMain", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        resources.ApplyResources(Me.CheckBox52, "CheckBox52")
        Me.CheckBox52.Checked = My.MySettings.Default.MainRefreshSlient
        Me.CheckBox52.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox52.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MainRefreshSlient", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        resources.ApplyResources(Me.CheckBox30, "CheckBox30")
        Me.CheckBox30.Checked = My.MySettings.Default.Debug2
        Me.CheckBox30.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Debug2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        resources.ApplyResources(Me.CheckBox40, "CheckBox40")
        Me.CheckBox40.Checked = My.MySettings.Default.NewHWFingerPrinterMacAdress
        Me.CheckBox40.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NewHWFingerPrinterMacAdress", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ComBit", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown7, "NumericUpDown7")
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Value = My.MySettings.Default.ComBit
        '
        'CheckBox59
        '
        resources.ApplyResources(Me.CheckBox59, "CheckBox59")
        Me.CheckBox59.Checked = My.MySettings.Default.TouchOrderingStayMem
        Me.CheckBox59.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TouchOrderingStayMem", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'CheckBoxDDNS_Active
        '
        resources.ApplyResources(Me.CheckBoxDDNS_Active, "CheckBoxDDNS_Active")
        Me.CheckBoxDDNS_Active.BackColor = System.Drawing.Color.White
        Me.CheckBoxDDNS_Active.Checked = My.MySettings.Default.DDNS_Active
        Me.CheckBoxDDNS_Active.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DDNS_Active", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxDDNS_Active.Name = "CheckBoxDDNS_Active"
        Me.CheckBoxDDNS_Active.UseVisualStyleBackColor = False
        '
        'TextBoxDDNS_Password
        '
        Me.TextBoxDDNS_Password.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DDNS_Password", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxDDNS_Password, "TextBoxDDNS_Password")
        Me.TextBoxDDNS_Password.Name = "TextBoxDDNS_Password"
        Me.TextBoxDDNS_Password.Text = My.MySettings.Default.DDNS_Password
        '
        'TextBoxDDNS_Username
        '
        Me.TextBoxDDNS_Username.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DDNS_Username", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxDDNS_Username, "TextBoxDDNS_Username")
        Me.TextBoxDDNS_Username.Name = "TextBoxDDNS_Username"
        Me.TextBoxDDNS_Username.Text = My.MySettings.Default.DDNS_Username
        '
        'TextBoxDDNS_HostName
        '
        Me.TextBoxDDNS_HostName.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DDNS_HostName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxDDNS_HostName, "TextBoxDDNS_HostName")
        Me.TextBoxDDNS_HostName.Name = "TextBoxDDNS_HostName"
        Me.TextBoxDDNS_HostName.Text = My.MySettings.Default.DDNS_HostName
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "RemoteConnectTimeOut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown14, "NumericUpDown14")
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Value = My.MySettings.Default.RemoteConnectTimeOut
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "RemotePort", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown15, "NumericUpDown15")
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Value = My.MySettings.Default.RemotePort
        '
        'CheckBox55
        '
        resources.ApplyResources(Me.CheckBox55, "CheckBox55")
        Me.CheckBox55.Checked = My.MySettings.Default.OrderDtoAndDelLock
        Me.CheckBox55.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderDtoAndDelLock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckBox56
        '
        resources.ApplyResources(Me.CheckBox56, "CheckBox56")
        Me.CheckBox56.Checked = My.MySettings.Default.OrderDelLineLock
        Me.CheckBox56.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderDelLineLock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "GerenteDtoLimitValue", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown17, "NumericUpDown17")
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Value = My.MySettings.Default.GerenteDtoLimitValue
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "OrderDtoAndDelLockTimeOut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.NumericUpDown16, "NumericUpDown16")
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Value = My.MySettings.Default.OrderDtoAndDelLockTimeOut
        '
        'CheckBox58
        '
        resources.ApplyResources(Me.CheckBox58, "CheckBox58")
        Me.CheckBox58.Checked = My.MySettings.Default.GerenteDtoLimit
        Me.CheckBox58.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox58.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "GerenteDtoLimit", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "mailPW", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.MaskedTextBox2, "MaskedTextBox2")
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Text = My.MySettings.Default.mailPW
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "mailSmtp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Text = My.MySettings.Default.mailSmtp
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "mailID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.MaskedTextBox1, "MaskedTextBox1")
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Text = My.MySettings.Default.mailID
        '
        'CheckBox66
        '
        resources.ApplyResources(Me.CheckBox66, "CheckBox66")
        Me.CheckBox66.Checked = My.MySettings.Default.notify_syserror
        Me.CheckBox66.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox66.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "notify_syserror", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'CheckBox65
        '
        resources.ApplyResources(Me.CheckBox65, "CheckBox65")
        Me.CheckBox65.Checked = My.MySettings.Default.notify_delOrder2
        Me.CheckBox65.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "notify_delOrder2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'CheckBox64
        '
        resources.ApplyResources(Me.CheckBox64, "CheckBox64")
        Me.CheckBox64.Checked = My.MySettings.Default.notify_delOrder
        Me.CheckBox64.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "notify_delOrder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'CheckBox63
        '
        resources.ApplyResources(Me.CheckBox63, "CheckBox63")
        Me.CheckBox63.Checked = My.MySettings.Default.notify_dto
        Me.CheckBox63.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "notify_dto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'CheckBox62
        '
        resources.ApplyResources(Me.CheckBox62, "CheckBox62")
        Me.CheckBox62.Checked = My.MySettings.Default.notify_mounthreport
        Me.CheckBox62.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "notify_mounthreport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'CheckBox61
        '
        resources.ApplyResources(Me.CheckBox61, "CheckBox61")
        Me.CheckBox61.Checked = My.MySettings.Default.notify_dayreport
        Me.CheckBox61.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "notify_dayreport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "reportEmail", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Text = My.MySettings.Default.reportEmail
        '
        'FormConfig
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FormConfig"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageNormal.ResumeLayout(False)
        Me.TabPageNormal.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.A_TextBoxTableN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBoxWorkTime.ResumeLayout(False)
        Me.GroupBoxWorkTime.PerformLayout()
        CType(Me.TlfNumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownDelayHour, System.ComponentModel.ISupportInitialize).EndInit()
        Me.A_GroupBoxAttTax.ResumeLayout(False)
        Me.A_GroupBoxAttTax.PerformLayout()
        CType(Me.A_TextBoxINVOICE_PERCENTN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageMain.ResumeLayout(False)
        Me.TabPageMain.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.OrdersGroupBox.ResumeLayout(False)
        Me.OrdersGroupBox.PerformLayout()
        Me.TabPagePrint.ResumeLayout(False)
        Me.TabPagePrint.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPageCustomer.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.PanelHead.ResumeLayout(False)
        Me.PanelHead.PerformLayout()
        Me.TabPageDBAdmin.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDownAutobakDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAutobakNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageDBbackup.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPageVIP.ResumeLayout(False)
        Me.GroupBoxPermiso.ResumeLayout(False)
        Me.GroupBoxPermiso.PerformLayout()
        Me.GroupBoxNOtify.ResumeLayout(False)
        Me.GroupBoxNOtify.PerformLayout()
        CType(Me.NumericUpDownTaxPesent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HNumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WNumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxPrnOneLineWordsN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
