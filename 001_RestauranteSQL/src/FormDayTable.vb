''' <summary>
''' Lists order subtotals for a date range held in date1 and date2, which every fill passes to the
''' table adapter. Loading, choosing a day in ComboBox1 and Button1 each refill the same
''' Order_Subtotals_Day1 table, and Button1 also filters by the Table setting.
''' </summary>
Public Class FormDayTable
    ''' <summary>
    ''' Both bounds start as today, and the handlers overwrite them before each fill.
    ''' </summary>
    Public date1 As Date = Now.Date '所有日报表 // 默认加到oid总表
    Public date2 As Date = Now.Date '所有日报表 // 默认加到oid总表

#Region "load"
    Private Sub FormDayTable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Before DelayHour the previous day still counts: at 02:00 on the 10th with DelayHour 4,
        ' date1 becomes the 9th while date2 stays the 10th.
        If Now.Hour < My.Settings.DelayHour Then Me.date1 = Today.Date.AddDays(-1)
        Order_Subtotals_Day1TableAdapter.Fill(Res_dataDataSet.Order_Subtotals_Day1, Me.date1, Me.date2)

    End Sub
#End Region

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The list holds the days of the month: the grid shows the day picked, in this month.
        Me.date1 = Today.AddDays(ComboBox1.SelectedIndex + 1 - Today.Day)
        ' Index 4 on the 20th gives AddDays(4 + 1 - 20), the 5th; date2 equals date1, so one day
        ' is listed.
        Me.date2 = Me.date1
        Order_Subtotals_Day1TableAdapter.Fill(Res_dataDataSet.Order_Subtotals_Day1, Me.date1, Me.date2)
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Keeps the current date range and adds My.Settings.Table as a filter.
        Order_Subtotals_Day1TableAdapter.FillByCID(Res_dataDataSet.Order_Subtotals_Day1, Me.date1, Me.date2, My.Settings.Table)
    End Sub

    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click

    End Sub

End Class
