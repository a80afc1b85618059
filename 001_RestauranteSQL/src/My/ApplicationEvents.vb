Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The start: first the hardware-key check (it ends the program when GetDiskSerial.dll is
        ''' missing or altered), then the login; the main window follows only when it succeeded.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            HWFingerPrinterKey = getHWFingerPrinter()
            FormTouchLogin.ShowDialog()
            If Not LoginOK Then e.Cancel = True
        End Sub

    End Class

End Namespace
