Imports System.Reflection
Imports sqlsetup

' The setup tool's configure job (配置数据库): its sa connection test against the stand-in, both ways.
<Collection("db")>
Public Class SetupToolTests
    Private ReadOnly port As String

    Public Sub New(fixture As SqlServerFixture)
        port = New SqlClient.SqlConnectionStringBuilder(fixture.ConnectionString).DataSource.Split(","c)(1)
        ' Windows always sets it; the tool's Load reads it.
        Environment.SetEnvironmentVariable("PROCESSOR_ARCHITECTURE", "AMD64")
    End Sub

    ' Runs the job with the tool's database named res_data (as when Data\res_data.mdf stands beside it).
    Private Function Configure(toPort As String) As String
        sqlsetup.My.MySettings.Default.port = toPort
        Using f As New FormSqlServerConfig, t As Timer = Answer(DialogResult.Yes)
            f.Show()
            GetType(FormSqlServerConfig).GetField("DB_name", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, "res_data")
            Try
                f.ButtonConfig.PerformClick()
            Catch ex As NotImplementedException
                ' Its service restart (step 3) goes through ServiceController, which Mono doesn't implement.
            End Try
            Return String.Join(vbLf, f.ListBoxLog.Items.Cast(Of Object))
        End Using
    End Function

    <Fact>
    Public Sub SaTestSucceedsAgainstTheStandInAndFailsOnAWrongPort()
        Dim ok = Configure(port)
        Assert.Contains("测试连接成功", ok)
        Assert.DoesNotContain("1.启用协议", ok)

        Dim bad = Configure("1")
        Assert.DoesNotContain("测试连接成功", bad)
        Assert.Contains("1.启用协议", bad)
        Assert.Contains("错误", bad)
    End Sub
End Class
