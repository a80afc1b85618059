Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The start: first the hardware-key check (it ends the program when GetDiskSerial.dll is
        ''' missing or altered), then the language, then the login; the main window follows only
        ''' when it succeeded.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            HWFingerPrinterKey = getHWFingerPrinter()
            SetUICulture()
            FormTouchLogin.ShowDialog()
            If Not LoginOK Then e.Cancel = True
        End Sub

        ''' <summary>
        ''' The language the items and buttons saved (中文 and CHS zh-CN, Español and ES es-ES, 法语
        ''' fr-FR, 英文 en) becomes the UI culture, which the code reads to translate.
        ''' </summary>
        Private Shared Sub SetUICulture()
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(My.Settings.Language)
        End Sub

    End Class

End Namespace
