Imports System.Reflection

' Every form of both programs is made as the start makes it; a missing .resx or key fails here.
Public Class FormResourcesTests

    <Fact>
    Public Sub EveryFormIsMadeWithItsResources()
        Dim failed As New List(Of String)
        For Each asm In {GetType(RestauranteSQL.FormMainMenu).Assembly, GetType(sqlsetup.FormSqlServerConfig).Assembly}
            For Each t In asm.GetTypes().Where(Function(x) GetType(Form).IsAssignableFrom(x) AndAlso Not x.IsAbstract)
                Try
                    CType(Activator.CreateInstance(t), Form).Dispose()
                Catch ex As TargetInvocationException
                    failed.Add(t.Name & ": " & ex.InnerException.Message)
                End Try
            Next
        Next
        Assert.Empty(failed)
    End Sub
End Class
