Imports System.Data.SqlClient
Imports RestauranteSQL

''' <summary>The login against the Config table and the main window's list of open tables.</summary>
<Collection("db")>
Public Class LoginMainTests
    Private ReadOnly db As SqlServerFixture

    Public Sub New(ByVal fixture As SqlServerFixture)
        db = fixture
    End Sub

    Private Function TryLogin(ByVal user As String, ByVal pw As String, Optional ByRef f As FormTouchLogin = Nothing) As Boolean
        f = New FormTouchLogin()
        f.UserID.Text = user
        f.UserPW.Text = pw
        Return f.Login()
    End Function

    <Fact>
    Public Sub LoginAcceptedSetsUserAndRights()
        Assert.True(TryLogin("admin", "1234"))
        Assert.True(LoginOK)
        Assert.Equal("admin", EmployeName)
        Assert.True(Authority_Config)
    End Sub

    <Fact>
    Public Sub RightsComeFromTheUsersRow()
        Exec("INSERT INTO Config (UserID, UserPW, OrderList, Config, ReportDay, ReportMonth, ReportHide, DelDB, EditProduct, EditCustomer) VALUES (@p0, @p1, 1, 0, 1, 0, 0, 0, 1, 1)", "waiter", "77")
        Assert.True(TryLogin("waiter", "77"))
        Assert.False(Authority_Config)
        Assert.False(Authority_ReportMonth)
        Assert.True(Authority_ReportDay)
        Assert.False(Global.RestauranteSQL.My.MyProject.Forms.FormMainMenu.ToolStripButtonConfig.Available)
        TryLogin("admin", "1234")
    End Sub

    <Fact>
    Public Sub WrongOrEmptyPasswordIsRefused()
        EmployeName = "before"
        Dim f As FormTouchLogin = Nothing
        Assert.False(TryLogin("admin", "4321", f))
        Assert.NotEqual("", f.LabelMsg.Text)
        Assert.False(TryLogin("admin", ""))
        Assert.Equal("before", EmployeName)
    End Sub

    ' The user picked in the users' form logs in by himself at the start; the settings file keeps
    ' no plain password.
    <Fact>
    Public Sub AutoLoginSetInTheUsersForm()
        Dim s As RestauranteSQL.My.MySettings = RestauranteSQL.My.MySettings.Default
        Try
            Using c As New FormLoginConfig
                c.Show()
                c.ConfigBindingSource.Position = c.ConfigBindingSource.Find("UserID", "admin")
                c.ComboBoxAutologin.Text = "admin"
                c.ButtonAutologin.PerformClick()
            End Using
            Assert.DoesNotContain("1234", s.AutoLoginPW)
            LoginOK = False
            EmployeName = ""
            Using f As New FormTouchLogin
                f.Show()
                Pump(Function() LoginOK)
            End Using
            Assert.Equal("admin", EmployeName)
        Finally
            s.AutoLoginID = ""
            s.AutoLoginPW = ""
            s.Save()
        End Try
    End Sub

    <Fact>
    Public Sub RefreshTableListsAnOpenOrder()
        Const sql As String = "INSERT INTO Orders (OrderID, CustomerID, Status, TaxInclude) VALUES (@p0, @p1, @p2, 0)"
        Exec(sql, 9701, "19", "服务中")
        Exec(sql, 9702, "20", "已结账")
        Dim f As New FormMainMenu()
        f.refresh_table()
        Assert.Equal(1, f.ListViewTable.Items("19").ImageIndex)
        Assert.Equal(9701, f.ListViewTable.Items("19").Tag)
        Assert.Equal(0, f.ListViewTable.Items("20").ImageIndex)
    End Sub

End Class
