Imports System.Data.SqlClient

' Day report, its archive step and the month report, against the SQL Server stand-in.
<Collection("db")>
Public Class ReportTests
    Private ReadOnly cs As String
    Private ReadOnly S As Global.RestauranteSQL.My.MySettings = Global.RestauranteSQL.My.MySettings.Default

    Public Sub New(fixture As SqlServerFixture)
        cs = fixture.ConnectionString
        S.Item("ConnectionString") = cs
        S.DelayHour = 0
        S.day_report_fill_FID = False
        S.PrintOrderDayDirectTranHistoria = True
        Authority_ReportHide = True
        Exec("DELETE FROM Orders")
        Exec("DELETE FROM Orders_hitory")
    End Sub

    Private Sub AddOrder(id As Integer, status As String, cash As Decimal, visa As Decimal, others As Decimal)
        Exec("INSERT INTO Orders (OrderID, CustomerID, OrderDate, Status, FacturaID, AlbaranID, SubTotal, Cash, VISA, PayOthers, TaxInclude, Body) " &
             "VALUES (@p0, N'5', @p1, @p2, @p0, @p0, @p3, @p4, @p5, @p6, 1, 2)", id, Today, status, cash + visa + others, cash, visa, others)
    End Sub

    <Fact>
    Public Sub DayReportTotalsPerPaymentMode()
        Using f As New FormDayReport
            f.refresh_day()
            Assert.Equal(0.0, CDbl(f.LabelTotal.Text))
            AddOrder(1, "已结账", 10, 0, 0)
            AddOrder(2, "已结账", 0, 20.5D, 0)
            AddOrder(3, "已结账", 5, 0, 4)
            AddOrder(4, "被注销", 7, 0, 0)
            f.refresh_day()
            Dim pm = f.Res_dataDataSet.Order_PayMode(0)
            Assert.Equal({15D, 20.5D, 4D}, {pm.CashTotal, pm.VisaTotal, pm.PayOthersTotal})
            Assert.Equal(39.5, CDbl(f.LabelTotal.Text))
            Assert.Equal("6", f.LabelPer.Text)
        End Using
        ' The day table (LabelTotal's double click) lists today's sales, none for another day picked.
        Using t As New FormDayTable
            t.Show()
            Assert.NotEqual(0, t.Res_dataDataSet.Order_Subtotals_Day1.Count)
            t.ComboBox1.SelectedIndex = Today.Day Mod 28
            Assert.Equal(0, t.Res_dataDataSet.Order_Subtotals_Day1.Count)
            t.ComboBox1.SelectedIndex = Today.Day - 1
            Assert.NotEqual(0, t.Res_dataDataSet.Order_Subtotals_Day1.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ArchiveMovesTheDayIntoHistory()
        AddOrder(11, "已结账", 10, 0, 0)
        AddOrder(12, "已结账", 0, 20, 0)
        Using f As New FormDayReport
            f.refresh_day()
            f.ToolStripButtonClearFac.PerformClick()
            Assert.Equal(0.0, CDbl(f.LabelTotal.Text))
        End Using
        Assert.Equal(30D, CDec(Exec("SELECT SUM(SubTotal) FROM Orders_hitory")))
        Assert.Equal(0, CInt(Exec("SELECT COUNT(*) FROM Orders WHERE CustomerID IS NOT NULL")))
    End Sub

    <Fact>
    Public Sub MonthReportSumsTheArchivedDays()
        Dim first As Date = Today.AddDays(1 - Today.Day)
        Dim sql As String = "INSERT INTO Orders_hitory (OrderID, OrderDate, SubTotal, Cash, VISA, PayOthers) VALUES (@p0, @p1, @p2, @p2, 0, 0)"
        Exec(sql, 21, first, 10D)
        Exec(sql, 22, Today, 5.5D)
        Exec(sql, 23, first.AddMonths(-1), 100D)
        Using f As New FormHistory
            f.Show()
            f.ButtonOrderMonthF.PerformClick()
            Assert.Equal(15.5, CDbl(f.LabelTotal.Text))
            Assert.Equal(15.5, CDbl(f.LabelCash.Text))
            ' Picked from the list on a Spanish machine, which writes the day first: every month, then this one.
            Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
            Try
                f.ComboBoxMes.SelectedIndex = 12
                Assert.Equal(FormatNumber2(115.5), f.LabelTotal.Text)
                f.ComboBoxMes.SelectedIndex = Today.Month - 1
                Assert.Equal(FormatNumber2(15.5), f.LabelTotal.Text)
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = culture
            End Try
        End Using
    End Sub
End Class
