Imports RestauranteSQL

''' <summary>FormConfig's save and cancel, ticket strings in a second language, a database backup.</summary>
<Collection("db")>
Public Class ConfigTests
    ReadOnly Db As SqlServerFixture
    ReadOnly S As RestauranteSQL.My.MySettings = RestauranteSQL.My.MySettings.Default

    Public Sub New(ByVal db As SqlServerFixture)
        Me.Db = db
        Connect()
    End Sub

    ' ConnectionString is application-scoped: Reload (FormConfig closed without saving) resets it.
    Private Sub Connect()
        S.Item("ConnectionString") = Db.ConnectionString
    End Sub

    <Fact>
    Public Sub SaveKeepsTheUnboundValues()
        Dim f As New FormConfig
        f.Show()
        f.TextBoxCompanyName.Text = "Casa Pepe"
        f.ComboBoxTicketLang1.SelectedIndex = 7
        f.ButtonSave.PerformClick()
        S.Reload() : Connect()
        Assert.Equal("Casa Pepe", S.CompanyName)
        Assert.Equal(7, S.PrintTicketLang1)
        Assert.Equal("Date", ModuleMain.multi_leng_str.Date_txt)
    End Sub

    <Fact>
    Public Sub CancelDropsTheBoundChanges()
        Dim before As Boolean = S.Cut
        Dim f As New FormConfig
        f.Show()
        f.TabControl1.SelectedTab = f.TabPagePrint
        f.CheckBox3.Checked = Not before
        Assert.Equal(Not before, S.Cut)
        f.ButtonCancel.PerformClick()
        Connect()
        Assert.Equal(before, S.Cut)
    End Sub

    <Fact>
    Public Sub TicketStringInASecondLanguage()
        ModuleMain.SetSettingsStr("Total_ticket_txt", , "Ttc")
        Dim fr As New ClassTicketStr(1)
        Assert.Equal("Ttc", fr.Total_ticket_txt)
        Assert.Equal("Fecha", fr.Date_txt)
        Assert.Equal("Total", New ClassTicketStr(0).Total_ticket_txt)
        ModuleMain.SetSettingsStr("FormDayReport1_txt", en:="Time, Waiter")
        Assert.Equal("Time, Waiter", New ClassTicketStr(7).FormDayReport1_txt)
    End Sub

    <Fact>
    Public Sub BackupIsMadeAndListed()
        Dim f As New FormConfig
        f.BakPath = IO.Path.Combine(Db.Folder, "Backup")
        f.Show()
        f.TabControl1.SelectedTab = f.TabPageDBAdmin
        Dim n As Integer = f.ComboBoxDBbakList.Items.Count
        f.ButtonBackup.PerformClick()
        Assert.Equal(n + 1, f.ComboBoxDBbakList.Items.Count)
        f.Close()
        Connect()
    End Sub
End Class
