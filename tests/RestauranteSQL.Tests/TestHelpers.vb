' Helpers shared by the tests.
Public Module TestHelpers

    ' Runs one statement on the program's database (the stand-in) with @p0, @p1... and returns its first value.
    Public Function Exec(sql As String, ParamArray p() As Object) As Object
        Using c As New SqlClient.SqlConnection(RestauranteSQL.My.MySettings.Default.ConnectionString), cmd As New SqlClient.SqlCommand(sql, c)
            For i As Integer = 0 To p.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, p(i))
            Next
            c.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' A message box blocks the test: while the timer lives, every modal window gets answer r.
    Public Function Answer(r As DialogResult) As Timer
        Dim t As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal Then f.DialogResult = r : Exit For
                               Next
                           End Sub
        Return t
    End Function

    ' Lets the windows work until done() holds, for 10 seconds at the most.
    Public Sub Pump(ByVal done As Func(Of Boolean))
        Dim start As Date = Now
        Do Until done() OrElse (Now - start).TotalSeconds > 10
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

End Module
