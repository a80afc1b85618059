''' <summary>
''' Constructing an instance creates a "temp" folder under ModuleMain.AppTempPath if missing,
''' ignoring any exception from the check or creation.
''' </summary>
Public Class ClassMain

    Sub New()
        Try
            If Not My.Computer.FileSystem.DirectoryExists(ModuleMain.AppTempPath & "\temp") Then _
              My.Computer.FileSystem.CreateDirectory(ModuleMain.AppTempPath & "\temp")
        Catch ex As Exception
        End Try
    End Sub

End Class
