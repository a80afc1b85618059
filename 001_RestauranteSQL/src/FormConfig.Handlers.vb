' Edits the program's configuration: Load fills the printer, font and port lists and copies
' My.Settings into the controls, and ButtonSave copies them back and saves. Closing without Save
' reloads My.Settings, so edits are discarded. The form also runs SQL Server maintenance through
' My.Settings.ConnectionString: it writes .bak backups into BakPath and lists or deletes them
' there, upgrades the database, and deletes orders by date. TimerInit sets InitDone on its first
' tick after Load. A_AddIncTaxIGICCheckBox's handler checks InitDone, so the values set during
' Load do not start its side effect.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports Microsoft.Reporting.WinForms
Imports OposCashDrawer_CCO
Imports OposPOSPrinter_CCO
Imports System.Management
Imports System.Security.Cryptography
Imports System.Drawing

Partial Public Class FormConfig
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms

#Region "VARIABLES"
    Private PrinterName As String = "SRP-350"
    Private PrinterCookName As String = "SRP-350"
    Private PrinterCookName2 As String = "SRP-350"

    Private woshitianshi As Boolean = False
#End Region

    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

#Region "VARIABLES"
    Private ConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Data\data.mdb"
    ''' <summary>
    ''' ConnectionStringFront followed by ConnectionStringFrontPath gives exactly the text of
    ''' ConnectionString.
    ''' </summary>
    Private ConnectionStringFront As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
    Private ConnectionStringFrontPath As String = "|DataDirectory|\Data\data.mdb"
    ''' <summary>
    ''' BakPath is built from AppPath, and field initializers in this file run in declaration order.
    ''' AppPath must therefore stay declared above BakPath, or Path.Combine would receive Nothing.
    ''' </summary>
    Private AppPath As String = Application.StartupPath
    ''' <summary>
    ''' ENTERWW and CRLF hold the same two characters: a carriage return followed by a line feed.
    ''' </summary>
    Private ENTERWW As String = Chr(13) & Chr(10)
    Private CRLF As String = Chr(13) & Chr(10)
#End Region

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>Folder of the database backups that ButtonBackup asks the server to write.</summary>
    Friend BakPath As String = IO.Path.Combine(AppPath, "Backup")
    ''' <summary>Set by TimerInit once Load and the data bindings have settled; change handlers act only after it.</summary>
    Private InitDone As Boolean = False

    Private Sub FormConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Enumerating installed printers can throw. In that case the three printer lists stay
        ' empty and the rest of Load still runs.
        Try
            For Each p As String In PrinterSettings.InstalledPrinters
                PrintComboBox.Items.Add(p) : PrintCookComboBox.Items.Add(p) : PrintCookComboBox2.Items.Add(p)
            Next
        Catch ex As Exception
        End Try
        ' If the stored printer is no longer installed, setting SelectedItem selects nothing.
        ' ButtonSave then sees SelectedIndex -1 and keeps the stored name.
        PrintComboBox.SelectedItem = My.Settings.PrinterName
        PrintCookComboBox.SelectedItem = My.Settings.PrinterCookName
        PrintCookComboBox2.SelectedItem = My.Settings.PrinterCookName2
        For Each f As FontFamily In FontFamily.Families
            comboxFont.Items.Add(f.Name)
        Next
        ' Cash drawer ports get a "Serial" prefix while direct-print ports keep the bare name. For
        ' example, COM1 is listed as "SerialCOM1" in the first box and "COM1" in the second.
        ComboBoxCashCom.Items.AddRange(New Object() {"None", "USB", "OPOS"})
        ComboBoxDirectPrint.Items.Add("LPT1")
        For Each c As String In My.Computer.Ports.SerialPortNames
            ComboBoxCashCom.Items.Add("Serial" & c) : ComboBoxDirectPrint.Items.Add(c)
        Next

        TextBoxCompanyName.Text = My.Settings.CompanyName
        TextBoxCompanyName2.Text = My.Settings.CompanyName2
        TextBoxTaxNo.Text = My.Settings.TaxNo
        TextBoxAdress.Text = My.Settings.Adress
        TextBoxPostalCode.Text = My.Settings.PostalCode
        TextBoxCity.Text = My.Settings.City
        TextBoxRegion.Text = My.Settings.Region
        TextBoxPhone.Text = My.Settings.Phone
        TextBoxFax.Text = My.Settings.Fax
        TextBoxFoot1.Text = My.Settings.foot_txt
        TextBoxFoot2.Text = My.Settings.foot_txt2
        TextBoxFoot3.Text = My.Settings.foot_txt3
        TextBoxREG_Name.Text = My.Settings.NAME
        TextBoxREG_Key.Text = My.Settings.REG
        TextBoxREG_ID.Text = HWFingerPrinterKey
        ComboBoxLanguage.Text = My.Settings.Language
        ComboBoxCashDrawer.SelectedItem = My.Settings.CashDrawer
        ' A stored index at or beyond the designer's item count is skipped. The box stays
        ' unselected, and Save leaves that setting unchanged.
        If My.Settings.DateFormat < ComboBoxDate.Items.Count Then ComboBoxDate.SelectedIndex = My.Settings.DateFormat
        If My.Settings.PrintTicketLang1 < ComboBoxTicketLang1.Items.Count Then ComboBoxTicketLang1.SelectedIndex = My.Settings.PrintTicketLang1
        CheckBoxPRINT_PREVIEW.Checked = My.Settings.PRINT_PREVIEW
        CheckBoxPrint.Checked = My.Settings.PrintTicket
        A_BodyCheckBox.Checked = My.Settings.Body
        CheckBoxTicketChn.Checked = My.Settings.TicketChn
        CheckBoxTaxDetails.Checked = My.Settings.PrintTaxDetails
        CheckBoxRecLineSpacing.Checked = My.Settings.RecLineSpacing
        ' Values go through SetNum, so a stored value outside a control's range is clamped instead
        ' of throwing.
        SetNum(A_TextBoxTableN, My.Settings.Table)
        SetNum(A_TextBoxINVOICE_PERCENTN, My.Settings.INVOICE_PERCENT)
        SetNum(TextBoxPrnOneLineWordsN, My.Settings.PrnOneLineWords)
        SetNum(NumericUpDownDelayHour, My.Settings.DelayHour)
        ' TlfNumber is not in My.Settings. A value of 0 or less leaves the control at its designer
        ' value.
        If TlfNumber > 0 Then SetNum(TlfNumericUpDown1, TlfNumber)
        ListBackups()
        ' The tick can only arrive after Load returns and the message loop runs. Any
        ' CheckedChanged events raised while the settings are copied in therefore still see
        ' InitDone = False.
        TimerInit.Start()
    End Sub

    Private Sub SetNum(ByVal n As NumericUpDown, ByVal v As Decimal)
        ' Assigning a NumericUpDown a Value outside Minimum..Maximum throws, so v is clamped
        ' first. With a range of 0..100, 150 becomes 100 and -5 becomes 0.
        n.Value = Math.Max(n.Minimum, Math.Min(n.Maximum, v))
    End Sub

    Private Sub TimerInit_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerInit.Tick
        ' The timer is stopped on the first tick so that InitDone is set only once.
        TimerInit.Stop()
        InitDone = True
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        My.Settings.CompanyName = TextBoxCompanyName.Text
        My.Settings.CompanyName2 = TextBoxCompanyName2.Text
        My.Settings.TaxNo = TextBoxTaxNo.Text
        My.Settings.Adress = TextBoxAdress.Text
        My.Settings.PostalCode = TextBoxPostalCode.Text
        My.Settings.City = TextBoxCity.Text
        My.Settings.Region = TextBoxRegion.Text
        My.Settings.Phone = TextBoxPhone.Text
        My.Settings.Fax = TextBoxFax.Text
        My.Settings.foot_txt = TextBoxFoot1.Text
        My.Settings.foot_txt2 = TextBoxFoot2.Text
        My.Settings.foot_txt3 = TextBoxFoot3.Text
        ' Each guarded value is written only when the box has text or a selection. An empty box
        ' keeps the stored value.
        If ComboBoxLanguage.Text.Length > 0 Then My.Settings.Language = ComboBoxLanguage.Text
        If ComboBoxCashDrawer.SelectedIndex >= 0 Then My.Settings.CashDrawer = ComboBoxCashDrawer.Text
        If ComboBoxDate.SelectedIndex >= 0 Then My.Settings.DateFormat = ComboBoxDate.SelectedIndex
        If ComboBoxTicketLang1.SelectedIndex >= 0 Then My.Settings.PrintTicketLang1 = ComboBoxTicketLang1.SelectedIndex
        If PrintComboBox.SelectedIndex >= 0 Then My.Settings.PrinterName = PrintComboBox.Text
        If PrintCookComboBox.SelectedIndex >= 0 Then My.Settings.PrinterCookName = PrintCookComboBox.Text
        If PrintCookComboBox2.SelectedIndex >= 0 Then My.Settings.PrinterCookName2 = PrintCookComboBox2.Text
        ' Typing a network path into the combo box does not raise SelectedIndexChanged. Calling
        ' the handler here stores typed text too.
        ComboBoxDirectPrint_SelectedIndexChanged(sender, e)
        My.Settings.PRINT_PREVIEW = CheckBoxPRINT_PREVIEW.Checked
        My.Settings.PrintTicket = CheckBoxPrint.Checked
        My.Settings.Body = A_BodyCheckBox.Checked
        My.Settings.TicketChn = CheckBoxTicketChn.Checked
        My.Settings.PrintTaxDetails = CheckBoxTaxDetails.Checked
        My.Settings.RecLineSpacing = CheckBoxRecLineSpacing.Checked
        My.Settings.Table = A_TextBoxTableN.Value
        My.Settings.INVOICE_PERCENT = A_TextBoxINVOICE_PERCENTN.Value
        My.Settings.PrnOneLineWords = TextBoxPrnOneLineWordsN.Value
        My.Settings.DelayHour = NumericUpDownDelayHour.Value
        ' TlfNumber is updated directly because it has no entry in My.Settings.
        TlfNumber = TlfNumericUpDown1.Value
        My.Settings.Save()
        ' multi_leng_str is rebuilt from the just-saved PrintTicketLang1 index so that it follows
        ' the new choice.
        multi_leng_str = New ClassTicketStr(My.Settings.PrintTicketLang1)
        ' DialogResult must be OK before Close, because FormClosing tests it to decide whether to
        ' reload the settings.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        ' Closing this way leaves DialogResult other than OK, so FormClosing reloads the stored
        ' settings.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The bound controls write into My.Settings as they change, so closing without ButtonSave
    ''' reloads the saved settings and the changes are dropped.
    ''' </summary>
    Private Sub FormConfig_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stops the timer in case the form closes before its first tick.
        TimerInit.Stop()
        ' Reload also undoes values that handlers wrote straight into My.Settings, such as the
        ' touch bar toggle and PrinterForNetwork. ButtonREG saves on its own, so its values
        ' survive this.
        If Me.DialogResult <> Windows.Forms.DialogResult.OK Then My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' Only file names are listed. The delete handlers join them back onto BakPath, and a missing
    ''' folder gives an empty list.
    ''' </summary>
    Private Sub ListBackups()
        ComboBoxDBbakList.Items.Clear()
        If IO.Directory.Exists(BakPath) Then
            For Each f As String In IO.Directory.GetFiles(BakPath, "*.bak")
                ComboBoxDBbakList.Items.Add(IO.Path.GetFileName(f))
            Next
        End If
    End Sub

    ''' <summary>The server writes the backup; the folder is on this machine, where the server runs.</summary>
    Private Sub ButtonBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBackup.Click
        Try
            ' CreateDirectory does nothing if the folder already exists.
            IO.Directory.CreateDirectory(BakPath)
            ' The backup is named after the Initial Catalog of the connection string. A database X
            ' gives a file named X_, then the date and time digits, then .bak.
            Dim db As String = New SqlClient.SqlConnectionStringBuilder(My.Settings.ConnectionString).InitialCatalog
            Using con As New SqlClient.SqlConnection(My.Settings.ConnectionString), cmd As New SqlClient.SqlCommand("BACKUP DATABASE " & db & " TO DISK = @file", con)
                cmd.Parameters.AddWithValue("@file", IO.Path.Combine(BakPath, db & "_" & Format(Now, "yyyyMMdd_HHmmss") & ".bak"))
                ' A CommandTimeout of 0 means no time limit, so a long backup is not cut off.
                cmd.CommandTimeout = 0
                con.Open()
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, ButtonBackup.Text)
        End Try
        ' The list is refreshed whether or not the backup succeeded.
        ListBackups()
    End Sub

    Private Sub ButtonDelFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelFile.Click
        ' Text is used rather than SelectedItem, so a name typed into the box is also accepted.
        If ComboBoxDBbakList.Text.Length = 0 Then Exit Sub
        If MsgBox(ButtonDelFile.Text & " " & ComboBoxDBbakList.Text & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then IO.File.Delete(IO.Path.Combine(BakPath, ComboBoxDBbakList.Text))
        ListBackups()
    End Sub

    Private Sub ButtonDelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelAll.Click
        If MsgBox(ButtonDelAll.Text & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Deletion runs over the names currently listed, not over a new scan of the folder.
            ' File.Delete does not throw for a file that is already gone.
            For Each f As String In ComboBoxDBbakList.Items
                IO.File.Delete(IO.Path.Combine(BakPath, f))
            Next
        End If
        ListBackups()
    End Sub

    Private Sub ButtonUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpdate.Click
        updatedatabase()
        ' Runs updatedatabase, then shows the DBver value read back from SysInfo.
        MsgBox(SQL_quiry1("SELECT  top(1) DBver  FROM      SysInfo", True), MsgBoxStyle.Information, ButtonUpdate.Text)
    End Sub

    ''' <summary>Deletes the orders (and their lines) of the chosen dates, or all of them with RadioButtonAll.</summary>
    Private Sub ButtonClearDates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClearDates.Click
        If MsgBox(ButtonClearDates.Text & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation) <> MsgBoxResult.Yes Then Exit Sub
        ' The range is half-open: d1 is included and d2 is excluded. With start and end on the
        ' same day D, d1 is D at midnight and d2 is the next midnight, so the whole of D is
        ' deleted.
        Dim d1 As Date = If(RadioButtonAll.Checked, #1/1/1900#, DateTimePickerStart.Value.Date)
        Dim d2 As Date = If(RadioButtonAll.Checked, #12/31/9999#, DateTimePickerEnd.Value.Date.AddDays(1))
        Try
            Using con As New SqlClient.SqlConnection(My.Settings.ConnectionString)
                con.Open()
                ' The order lines must be deleted first. Their subquery finds OrderIDs through
                ' Orders, so deleting Orders first would leave those lines behind.
                For Each sql As String In New String() {"DELETE FROM [Order Details] WHERE OrderID IN (SELECT OrderID FROM Orders WHERE OrderDate >= @d1 AND OrderDate < @d2)", _
                                                        "DELETE FROM Orders WHERE OrderDate >= @d1 AND OrderDate < @d2"}
                    Using cmd As New SqlClient.SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@d1", d1)
                        cmd.Parameters.AddWithValue("@d2", d2)
                        cmd.ExecuteNonQuery()
                    End Using
                Next
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, ButtonClearDates.Text)
        End Try
    End Sub

    Private Sub RadioButtonAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonAll.CheckedChanged
        ' With All chosen, the pickers are ignored, so they are disabled.
        DateTimePickerStart.Enabled = Not RadioButtonAll.Checked
        DateTimePickerEnd.Enabled = Not RadioButtonAll.Checked
    End Sub

    Private Sub ButtonTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTest.Click
        ' Shows whatever ddns2Con returns for the host name typed.
        MsgBox(ddns2Con(TextBoxDDNS_HostName.Text), MsgBoxStyle.Information, ButtonTest.Text)
    End Sub

    Private Sub ButtonTestCashCom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTestCashCom.Click
        FormTicketLPT.Open_CashDrawer()
    End Sub

    Private Sub ButtonPageConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPageConfig.Click
        ' FormBarcodeConfig opens without blocking this form, while FormCusLangConfig below opens
        ' as a modal dialog.
        FormBarcodeConfig.Show()
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        FormCusLangConfig.ShowDialog()
    End Sub

    ''' <summary>Shows or hides the touch window's menu and tool bars.</summary>
    Private Sub LinkLabelTouchConfig_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelTouchConfig.LinkClicked
        ' Both flags take the toggled value of the first, so they match afterwards even if they
        ' differed before. The change is not saved here, and closing without Save reloads it.
        My.Settings.TouchMainShow1 = Not My.Settings.TouchMainShow1
        My.Settings.TouchMainShow2 = My.Settings.TouchMainShow1
    End Sub

    ''' <summary>Precompiles the program with the framework's ngen.</summary>
    Private Sub ButtonNGEN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNGEN.Click
        Try
            ' ngen.exe is looked for in the folder of the running runtime. The executable path is
            ' quoted so that spaces in it survive. Failures to start the process are shown in a
            ' message box.
            Process.Start(IO.Path.Combine(Runtime.InteropServices.RuntimeEnvironment.GetRuntimeDirectory(), "ngen.exe"), "install """ & Application.ExecutablePath & """")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, ButtonNGEN.Text)
        End Try
    End Sub

    ''' <summary>Keeps the name and key typed in; REG is only sent in mails and unlocks nothing.</summary>
    Private Sub ButtonREG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonREG.Click
        ' These are saved immediately, independent of ButtonSave.
        My.Settings.NAME = TextBoxREG_Name.Text
        My.Settings.REG = TextBoxREG_Key.Text
        My.Settings.Save()
    End Sub

    Private Sub A_AttachIncTaxCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_AttachIncTaxCheckBox.CheckedChanged
        ' The three dependent options can be changed only while A_AttachIncTaxCheckBox is checked.
        A_AddIncTaxIGICCheckBox.Enabled = A_AttachIncTaxCheckBox.Checked
        CheckBoxPrintInvoiceWhenAddIncTax.Enabled = A_AttachIncTaxCheckBox.Checked
        CheckBox39.Enabled = A_AttachIncTaxCheckBox.Checked
    End Sub

    Private Sub A_AddIncTaxIGICCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_AddIncTaxIGICCheckBox.CheckedChanged
        ' Without the InitDone test, the checkbox state set during Load would overwrite the stored
        ' tax label. After the first tick, a user toggle sets it to "IGIC" or "IVA".
        If InitDone Then TextBoxIVAtext.Text = If(A_AddIncTaxIGICCheckBox.Checked, "IGIC", "IVA")
    End Sub

    Private Sub A_TouchCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TouchCheckBox.CheckedChanged
        LinkLabelTouchConfig.Visible = A_TouchCheckBox.Checked
    End Sub

    Private Sub CheckBoxTicketChn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTicketChn.CheckedChanged
        ' The font list and NumericUpDown9 can be changed only while CheckBoxTicketChn is checked.
        comboxFont.Enabled = CheckBoxTicketChn.Checked
        NumericUpDown9.Enabled = CheckBoxTicketChn.Checked
    End Sub

    ''' <summary>The ESC/POS print paths know only SPR-350 and SPR-270; a laser printer has no LPT ticket.</summary>
    Private Sub ComboBoxCashDrawer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCashDrawer.SelectedIndexChanged
        ' The comparison is exact and case-sensitive: only the text "LASER" disables the box.
        CheckBoxprnLPT.Enabled = ComboBoxCashDrawer.Text <> "LASER"
    End Sub

    ''' <summary>Shows the date format chosen, on the current time.</summary>
    Private Sub ComboBoxDate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDate.SelectedIndexChanged
        ' The index picks one of three format strings, and no selection (-1) is clamped to 0.
        ' Index 1 gives "g" (short date and short time), and index 2 gives "f" (long date and
        ' short time).
        LabelDate.Text = Format(Now, New String() {"d/M/yyyy H:mm", "g", "f"}(Math.Max(0, ComboBoxDate.SelectedIndex)))
    End Sub

    ''' <summary>A \\host\share port prints with "print /D:", whose target is PrinterForNetwork.</summary>
    Private Sub ComboBoxDirectPrint_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDirectPrint.SelectedIndexChanged
        ' VB strings do not escape backslashes, so this looks for two literal backslashes.
        ' "\\PC\Ticket" is stored, while "LPT1" or "COM1" leave PrinterForNetwork unchanged.
        If ComboBoxDirectPrint.Text.IndexOf("\\") <> -1 Then My.Settings.PrinterForNetwork = ComboBoxDirectPrint.Text
    End Sub

    ''' <summary>A font size of 0 cannot print.</summary>
    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        ' Setting Value raises ValueChanged again, but the value is then 1, so the handler does
        ' not loop.
        If NumericUpDown3.Value < 1 Then NumericUpDown3.Value = 1
    End Sub

    ''' <summary>A click on a label or an empty part of a page moves to the field that follows it.</summary>
    Private Sub Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label33.Click, Label53.Click, Label54.Click, Label55.Click, LabelDDNS_HostName.Click, TabPageCustomer.Click, TabPageNormal.Click, TabPagePrint.Click
        ' The arguments mean forward, tab stops only, nested controls included, and wrap to the
        ' first control after the last.
        Me.SelectNextControl(sender, True, True, True, True)
    End Sub

    ''' <summary>Nothing to do on entering: the group's values are read in Load and written by ButtonSave.</summary>
    Private Sub GroupBoxWorkTime_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBoxWorkTime.Enter
    End Sub

    ''' <summary>Enter moves to the next field of the ticket head.</summary>
    Private Sub TextBoxHead_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxCompanyName.KeyUp, TextBoxAdress.KeyUp, TextBoxCity.KeyUp, TextBoxFax.KeyUp, TextBoxFoot1.KeyUp, TextBoxPhone.KeyUp, TextBoxPostalCode.KeyUp, TextBoxRegion.KeyUp
        ' Only the Enter key moves focus; other keys are ignored.
        If e.KeyCode = Keys.Enter Then Me.SelectNextControl(sender, True, True, True, True)
    End Sub

    ''' <summary>A ticket head line longer than the printer's line shows in red.</summary>
    Private Sub TextBoxHead_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxAdress.TextChanged, TextBoxCity.TextChanged, TextBoxFax.TextChanged, TextBoxFoot1.TextChanged, TextBoxPhone.TextChanged, TextBoxPostalCode.TextChanged, TextBoxRegion.TextChanged
        ' sender is an Object whose Text and ForeColor are reached late-bound. The limit is the
        ' characters-per-line value: with 42, a 43-character line turns red and 42 characters
        ' stays normal.
        sender.ForeColor = If(sender.Text.Length > TextBoxPrnOneLineWordsN.Value, Color.Red, SystemColors.WindowText)
    End Sub

End Class
