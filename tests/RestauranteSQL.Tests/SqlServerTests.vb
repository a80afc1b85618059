Imports System.Data.SqlClient

' The stand-in through SqlClient, as the program sends its SQL: RPC with typed and untyped parameters,
' several statements in one command, row counts, dates, errors and the login check.
<Collection("db")>
Public Class SqlServerTests
    Private ReadOnly db As SqlServerFixture

    Public Sub New(db As SqlServerFixture)
        Me.db = db
    End Sub

    <Fact>
    Public Sub InsertThenSelectByScopeIdentityReturnsTheNewRow()
        Using con = db.Open(), cmd As New SqlCommand("INSERT INTO [dbo].[Config] ([UserID], [UserPW], [OrderList]) VALUES (@UserID, @UserPW, @OrderList);" &
                "SELECT EmployeeID, UserID, OrderList FROM Config WHERE (EmployeeID = SCOPE_IDENTITY())", con)
            cmd.Parameters.Add("@UserID", SqlDbType.NVarChar, 50).Value = "ana"
            cmd.Parameters.Add("@UserPW", SqlDbType.NVarChar, 50).Value = "pw"
            cmd.Parameters.Add("@OrderList", SqlDbType.Bit).Value = True
            Dim t As New DataTable
            Call New SqlDataAdapter(cmd).Fill(t)
            Assert.Equal(1, t.Rows.Count)
            Assert.True(CInt(t.Rows(0)("EmployeeID")) > 1)   ' the schema's first user is 1
            Assert.Equal("ana", t.Rows(0)("UserID"))
            Assert.IsType(Of Boolean)(t.Rows(0)("OrderList"))
            Assert.True(t.Rows(0)("OrderList"))
        End Using
    End Sub

    <Fact>
    Public Sub UpdateReportsExactRowCount()
        Using con = db.Open(), cmd As New SqlCommand("", con)
            For Each id In {101, 102, 103}
                cmd.CommandText = "INSERT INTO Orders (OrderID, Status, TaxInclude, SubTotal) VALUES (" & id & ", N'服务中', 'False', 1.5)"
                Assert.Equal(1, cmd.ExecuteNonQuery())
            Next
            cmd.CommandText = "UPDATE Orders SET Status = N'已结账' WHERE OrderID IN (101, 103) AND Status = N'服务中'"
            Assert.Equal(2, cmd.ExecuteNonQuery())
            Assert.Equal(0, cmd.ExecuteNonQuery())
            cmd.CommandText = "SELECT SUM(SubTotal) FROM Orders WHERE OrderID BETWEEN 101 AND 103 AND TaxInclude = 0"
            Dim sum = cmd.ExecuteScalar()
            Assert.IsType(Of Decimal)(sum)
            Assert.Equal(4.5D, CDec(sum))
        End Using
    End Sub

    <Fact>
    Public Sub DatesSentAsTextOrTypedCompareAsDates()
        Using con = db.Open(), cmd As New SqlCommand("INSERT INTO Orders (OrderID, OrderDate, TaxInclude) VALUES (@OrderID, @OrderDate, 1)", con)
            cmd.Parameters.AddWithValue("@OrderID", 201)
            cmd.Parameters.AddWithValue("@OrderDate", CStr(#3/9/2023#))   ' culture text, as CStr(Now.Date)
            cmd.ExecuteNonQuery()
            cmd.Parameters("@OrderID").Value = 202
            cmd.Parameters("@OrderDate").Value = Format(#3/10/2023 9:05:00 PM#, "yyyy-M-d H:mm")
            cmd.ExecuteNonQuery()
            cmd.Parameters("@OrderID").Value = 203
            cmd.Parameters("@OrderDate").Value = #3/11/2023#   ' DateTime
            cmd.ExecuteNonQuery()
            Dim sel As New SqlCommand("SELECT OrderID, OrderDate FROM Orders WHERE OrderDate BETWEEN @d1 AND @d2 ORDER BY OrderDate", con)
            sel.Parameters.Add("@d1", SqlDbType.SmallDateTime).Value = #3/9/2023#
            sel.Parameters.Add("@d2", SqlDbType.SmallDateTime).Value = #3/10/2023 11:59:00 PM#
            Dim t As New DataTable
            Call New SqlDataAdapter(sel).Fill(t)
            Assert.Equal({201, 202}, t.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("OrderID"))).ToArray())
            Assert.IsType(Of Date)(t.Rows(1)("OrderDate"))
            Assert.Equal(#3/10/2023 9:05:00 PM#, CDate(t.Rows(1)("OrderDate")))
        End Using
    End Sub

    <Fact>
    Public Sub BadStatementRaisesSqlException()
        Using con = db.Open(), cmd As New SqlCommand("SELECT * FROM NoSuchTable", con)
            Assert.Equal(208, Assert.Throws(Of SqlException)(Function() cmd.ExecuteScalar()).Number)
            cmd.CommandText = "SELECT DBver FROM SysInfo"
            Assert.Equal("20160204", cmd.ExecuteScalar())
        End Using
    End Sub

    <Fact>
    Public Sub LoginToUnknownDatabaseFailsWith4060()
        Using con As New SqlConnection(db.ConnectionString.Replace("res_data", "no_such_db"))
            Assert.Equal(4060, Assert.Throws(Of SqlException)(Sub() con.Open()).Number)
        End Using
    End Sub
End Class
