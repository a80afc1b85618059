' Stand-in for HDiskInfo of GetDiskSerial.dll, a Windows DLL that reads the disk's serial number (a device).
' It only lets ModuleMain.getHWFingerPrinter compile: that check ends the program before it is reached
' when GetDiskSerial.dll is missing, as it is on these machines.
Public Class HDiskInfo
    Public Shared Function GetSerialNumber(ByRef Lbas As Short, ByRef Serial As String) As String
        Throw New PlatformNotSupportedException("GetDiskSerial.dll reads the disk serial on Windows only")
    End Function
End Class
