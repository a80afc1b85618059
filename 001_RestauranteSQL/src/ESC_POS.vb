' Builds ESC/POS command strings for receipt printers and delivers them either to a local device
' opened with the Win32 CreateFile call or to a network printer over TCP. The builder functions
' (PrintTicketTest, PosTitleStr, barcodeITF25, pulse) only return strings, and the senders prntxt,
' prn_test and SocketPrn write them out. Before opening a USB device, a writer passes its name
' through readPrnGUIDKey, which searches the registry for a device interface path that CreateFile
' can open. Shared state is the module-level ports array and several My.Settings values;
' DirectPrint_Port is read both as a port name by prntxt and as an IP address by SocketPrn.
Imports System.Net.Sockets
Imports System.Net
Imports System.Text

Module ESC_POS

    ''' <summary>
    ''' Win32 access and creation flags passed to CreateFile; each writer combines GENERIC_WRITE Or
    ''' GENERIC_READ, and OPEN_EXISTING makes the call fail rather than create a file when the
    ''' device is absent.
    ''' </summary>
    Public Const GENERIC_READ As Integer = &H80000000
    Public Const GENERIC_WRITE As Integer = &H40000000
    Public Const OPEN_EXISTING As Integer = 3

    Public Const CRLF As String = vbCrLf
    ''' <summary>
    ''' ESC (27) and GS (29) are the prefix bytes of almost every ESC/POS command built below;
    ''' prn_test and prntxt declare local ESC and GS with the same values, which shadow these.
    ''' </summary>
    Public Const ESC As String = Chr(27)
    Public Const GS As String = Chr(29)
    Public Const NUL As String = Chr(0)
    Public Const LF As String = vbLf
    Public Const FS As String = Chr(28)
    Public Const FF As String = Chr(12)
    Public Const DLE As String = Chr(16)
    Public Const EOT As String = Chr(4)
    ''' <summary>
    ''' Function codes for GS V: 65 and 66 are the characters "A" and "B", the cut forms that also
    ''' take a feed amount byte.
    ''' </summary>
    Public Const CUT_FULL As Integer = 65
    Public Const CUT_PARTIAL As Integer = 66
    Public Const FONT_A As Integer = 0
    Public Const FONT_B As Integer = 1
    Public Const FONT_C As Integer = 2
    Public Const IMG_DEFAULT As Integer = 0
    Public Const IMG_DOUBLE_WIDTH As Integer = 1
    Public Const IMG_DOUBLE_HEIGHT As Integer = 2
    Public Const JUSTIFY_LEFT As Integer = 0
    Public Const JUSTIFY_CENTER As Integer = 1
    Public Const JUSTIFY_RIGHT As Integer = 2
    ''' <summary>
    ''' Bit flags for the ESC ! print mode byte, meant to be combined with Or; for example
    ''' MODE_EMPHASIZED Or MODE_DOUBLE_HEIGHT gives 8 + 16 = 24.
    ''' </summary>
    Public Const MODE_FONT_A As Integer = 0
    Public Const MODE_FONT_B As Integer = 1
    Public Const MODE_EMPHASIZED As Integer = 8
    Public Const MODE_DOUBLE_HEIGHT As Integer = 16
    Public Const MODE_DOUBLE_WIDTH As Integer = 32
    Public Const MODE_UNDERLINE As Integer = 128
    Public Const QR_ECLEVEL_L As Integer = 0
    Public Const QR_ECLEVEL_M As Integer = 1
    Public Const QR_ECLEVEL_Q As Integer = 2
    Public Const QR_ECLEVEL_H As Integer = 3
    Public Const QR_MODEL_1 As Integer = 1
    Public Const QR_MODEL_2 As Integer = 2
    Public Const QR_MICRO As Integer = 3
    Public Const STATUS_PRINTER As Integer = 1
    Public Const STATUS_OFFLINE_CAUSE As Integer = 2
    Public Const STATUS_ERROR_CAUSE As Integer = 3
    Public Const STATUS_PAPER_ROLL As Integer = 4
    Public Const STATUS_INK_A As Integer = 7
    Public Const STATUS_INK_B As Integer = 6
    Public Const STATUS_PEELER As Integer = 8
    Public Const UNDERLINE_NONE As Integer = 0
    Public Const UNDERLINE_SINGLE As Integer = 1
    Public Const UNDERLINE_DOUBLE As Integer = 2
    ''' <summary>
    ''' Values 65 to 73 select the GS k barcode form that takes an explicit length byte, unlike the
    ''' NUL-terminated form with m = 4 or 5 that the barcode routines below use.
    ''' </summary>
    Public Const BARCODE_UPCA As Integer = 65
    Public Const BARCODE_UPCE As Integer = 66
    Public Const BARCODE_JAN13 As Integer = 67
    Public Const BARCODE_JAN8 As Integer = 68
    Public Const BARCODE_CODE39 As Integer = 69
    Public Const BARCODE_ITF As Integer = 70
    Public Const BARCODE_CODABAR As Integer = 71
    Public Const BARCODE_CODE93 As Integer = 72
    Public Const BARCODE_CODE128 As Integer = 73
    Public Const BARCODE_TEXT_NONE As Integer = 0
    Public Const BARCODE_TEXT_ABOVE As Integer = 1
    Public Const BARCODE_TEXT_BELOW As Integer = 2
    ''' <summary>
    ''' GS V "A" 3 feeds the paper by 3 motion units and then cuts; the barcode routines append it
    ''' as their final command.
    ''' </summary>
    Public Const Prn_Cut As String = GS & "VA" & Chr(3)

    ''' <summary>
    ''' Returns a raw handle; an IntPtr value of -1 (INVALID_HANDLE_VALUE) signals failure, which is
    ''' why callers test ToInt32 = -1 instead of catching an exception.
    ''' </summary>
    Public Declare Function CreateFile Lib "kernel32" Alias "CreateFileA" (ByVal lpFileName As String,
           ByVal dwDesiredAccess As Integer,
           ByVal dwShareMode As Integer,
           ByVal lpSecurityAttributes As Integer,
           ByVal dwCreationDisposition As Integer,
           ByVal dwFlagsAndAttributes As Integer,
           ByVal hTemplateFile As Integer) As IntPtr

    Private Declare Function CloseHandle Lib "kernel32" (ByVal hObject As IntPtr) As Boolean

    ''' <summary>
    ''' Shared result buffer: ListAllPorts resizes and refills it on every call and returns this
    ''' same array, so callers holding an earlier result see it change.
    ''' </summary>
    Public ports(5) As String
    Public Function ListAllPorts() As String()
        ' Reads the number of enumerated USB print devices, defaulting to "0" when the value is
        ' missing; the string is converted implicitly when used in arithmetic below.
        Dim USBPorts As String = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\usbprint\Enum", "Count", "0")
        ' ReDim takes an upper bound, so the array gets USB count + serial count + 6 slots. With 2
        ' USB and 1 serial port it gets 9 slots, entries 0 to 7 are filled and slot 8 stays
        ' Nothing, so callers must skip Nothing entries.
        ReDim ports(USBPorts + My.Computer.Ports.SerialPortNames.Count + 5)
        ports(0) = "LPT1"
        ports(1) = "LPT2"
        ports(2) = "USB"
        ports(3) = "Pi"
        ' Indexes 0 to 4 always hold these fixed choices, and index starts at 4 so that discovered
        ' ports follow them.
        ports(4) = "\\网络打印机"
        Dim index As Integer = 4
        If USBPorts > 0 Then
            Dim v As String
            ' Under usbprint\Enum the device names are stored in values named "0", "1" and so on,
            ' so the loop counter doubles as the value name.
            For i As Integer = 0 To CInt(USBPorts) - 1
                v = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\usbprint\Enum", i, "0")
                index += 1
                ports(index) = v
            Next
        End If

        ' Serial port names are appended after all USB entries, so the order is fixed entries,
        ' then USB devices, then COM ports.
        For Each foundPort As String In My.Computer.Ports.SerialPortNames
            index += 1
            ports(index) = foundPort
        Next
        Return ports
    End Function

    ''' <summary>
    ''' Assembles a sample receipt: a header built from literals and settings, then the date range,
    ''' the machine name, a test line, the caller's Details text, blank feed lines and a cut. It
    ''' returns the string without sending it. The date2 value only matters when it formats
    ''' differently from date1, and TaxNoWW and PrnHead are not read in the code shown.
    ''' </summary>
    Public Function PrintTicketTest(ByVal Details As String, ByVal date1 As DateTime, ByVal date2 As DateTime, ByVal TaxNoWW As Boolean, Optional PrnHead As Integer = 0) As String
        'PrnHead :Aside from the ticket of sale, receipt, ticket on account,ticket on 

        Dim prn As String = ""
        Dim PrinterType As String = ""
        ' An unrecognised CashDrawer setting is reported through MsgBoxDS and PrinterType falls
        ' back to its default, so a missing setting never stops the receipt from being built.
        Try
            Select Case My.Settings.CashDrawer
                Case "SPR-350"
                    PrinterType = "SRP350"
                Case "SPR-270"
                    PrinterType = "SRP270"
                Case Else
                    MsgBoxDS("未选择打印机类型,使用默认类型SRP350", "SYSTEM INFO", "", "", "False", "", "", "", "", 232)
                    PrinterType = "SRP350"
            End Select
        Catch ex As Exception
        End Try

        Dim Titles_Language_Delivery As String = ""
        Dim Titles_Language_CardPayment As String = ""
        Dim Titles_Language_VoucherPayment As String = ""
        Dim Titles_Language_VoucherRedeem As String = ""
        Dim Titles_Language_ChangeCash As String = ""
        Dim Titles_Language_DateHour As String = ""
        Dim Titles_Language_TicketNumber As String = ""
        Dim Titles_Language_BillNumber As String = ""
        Dim Titles_Language_VoucherNumber As String = ""
        Dim Titles_Language_Total As String = ""
        Dim Titles_Language_Base As String = ""
        Dim Titles_Language_Tax As String = ""
        Dim Titles_Language_Phone As String = ""
        Dim Titles_Language_Printer As String = ""
        '=======================================================
        Titles_Language_Delivery = "Entraga"
        Titles_Language_CardPayment = "Visa"
        Titles_Language_VoucherPayment = "Pagar a Vale"
        Titles_Language_VoucherRedeem = "Transferir a Vale"
        Titles_Language_ChangeCash = "Cambio"
        Titles_Language_DateHour = "Fecha.Hora"
        Titles_Language_TicketNumber = "  No."
        Titles_Language_BillNumber = "Num.Factura"
        Titles_Language_VoucherNumber = "Num.Vale"
        Titles_Language_Total = "Total"
        Titles_Language_Base = "Base"
        Titles_Language_Tax = "IVA Impuesto"
        Titles_Language_Phone = "Tel/Tabla"
        Titles_Language_Printer = "  Imp.:"
        Dim CompanyTaxID, TitleTaxID As String
        ' These assignments run after the earlier block and replace most of the titles set there;
        ' Titles_Language_VoucherRedeem and Titles_Language_Printer keep their first values.
        Try
            Titles_Language_Delivery = "Eepeces"
            Titles_Language_CardPayment = "CB/Cheque"
            Titles_Language_VoucherPayment = "Bon"
            Titles_Language_ChangeCash = "A Rendre"
            Titles_Language_DateHour = "Date"
            Titles_Language_TicketNumber = "Commande"
            Titles_Language_BillNumber = "Facture"
            Titles_Language_VoucherNumber = "Bon"
            Titles_Language_Total = "Ttc"
            Titles_Language_Base = "Dont HT"
            Titles_Language_Tax = "Dont TVA 19.60%"
            Titles_Language_Phone = "Tel/Table"
        Catch ex As Exception
            MsgBoxDS("Select Lang Err" & ex.Message, "SYSTEM INFO", "", "", "False", "", "", "", "", 232)
        End Try
        '=======================================================
        Dim PrnOneLineWords As Integer = My.Settings.PrnOneLineWords
        Dim ShopName As String = "Shop name"
        Dim ShopDescription As String = "nic name"
        CompanyTaxID = "NIF B54564654"
        '================================
        Dim CompanyAddress As String = "calle sol,5"
        Dim CompanyCity As String = "madrid"
        Dim TitleCity As String = "Madrid"
        Dim TitlePostalCode As String = "28000"
        Dim TitlePhone As String = "916423333"
        '=================================
        Dim TitleFax As String = ""
        Dim TitleMessage1 As String = "gracias por xxx"
        Dim TitleMessage2 As String = ""
        Dim TitleMessage3 As String = ""
        Dim TitleMessage4 As String = ""

        Dim DateStart As String = ""
        Dim DateEnd As String = ""
        Dim strHourTitle As String = "  "
        ' Hour and minute are not zero-padded, so at 9:05 this gives "  9:5".
        Dim TimeStr As String = strHourTitle & Now.Hour & ":" & Now.Minute

        Try
            ' The "/" in the format pattern is replaced by the culture's date separator; the
            ' Replace turns a "-" separator back into "/" so the printed date keeps slashes.
            DateStart = Format(date1, "d/M/yyyy")
            DateStart = DateStart.Replace("-", "/")
            DateEnd = Format(date2, "d/M/yyyy")
            DateEnd = DateEnd.Replace("-", "/")
        Catch ex As Exception
        End Try
        ' IndexOf > 0 ignores a match at position 0, so only a "0:00" found after the first
        ' character is replaced by the current time.
        If DateStart.IndexOf("0:00") > 0 Then
            DateStart = DateStart.Replace("0:00", TimeStr)
            DateEnd = DateEnd.Replace("0:00", TimeStr)
        End If

        Dim line1 As String = ""
        Dim line2 As String = ""
        Try
            ' Padding an empty string to PrnOneLineWords gives a separator exactly one printer
            ' line wide; for example 32 gives 32 dashes.
            line1 = line1.PadRight(PrnOneLineWords, "-")
            line2 = line2.PadRight(PrnOneLineWords, "=")
            Try
                ' GS ! with the prn_LPTFont setting sets the character size for the shop name
                ' only, and GS ! 0 restores normal size for the rest of the header.
                prn = prn & GS & "!" & Chr(CInt(My.Settings.prn_LPTFont)) & ShopName & vbCrLf & GS & "!" & Chr(0)
                If ShopDescription <> "" Then prn += ShopDescription & vbCrLf
                prn += "" & CompanyTaxID & vbCrLf
                prn += "" & CompanyAddress & "," & CompanyCity & vbCrLf
                prn += "" & TitlePostalCode & " " & TitleCity & vbCrLf
                Try
                    ' Phone and fax share one line, and the vbCrLf after them ends that line even
                    ' when both are empty.
                    If TitlePhone.Length <> 0 Then prn += "Tel. " & TitlePhone
                Catch ex As Exception
                End Try
                Try
                    If TitleFax.Length <> 0 Then prn += "  Fax. " & TitleFax
                Catch ex As Exception
                End Try
                prn += vbCrLf
                prn += line2 & vbCrLf
                prn += "" & Titles_Language_DateHour & ": " & DateStart
                ' When the range spans two days, TimeStr is removed from everything built so far
                ' and the end date is appended on the same line.
                If DateStart <> DateEnd Then
                    prn = prn.Replace(TimeStr, "") & "  -  " & DateEnd
                End If
                ' No line break follows the date, so the printer label and computer name print on
                ' the same line as the date.
                prn += Titles_Language_Printer & My.Computer.Name & vbCrLf
                prn += vbCrLf
            Catch ex As Exception
                MsgBoxDS("POS Ticket Head", "SYSTEM INFO", "", "", "False", "", "", "", "", 232)
            End Try
            '================================================
            prn &= vbCrLf & "CHINESE 中文测试" & vbCrLf
            ' Details is inserted verbatim, so any ESC/POS commands embedded in it reach the
            ' printer unchanged.
            prn += Details & vbCrLf
            '打印几张空白打印纸
            Dim START1 As String = Chr(27)
            Dim td1 As String = START1 & "@"
            Dim Nextlines As String = ""
            Try
                Dim ddStep8 As Integer = 0
                ' The loop runs for 0 to 3, adding four line breaks; with the two added below, six
                ' blank lines feed out before the cut.
                For ddStep8 = 0 To 3
                    Nextlines = Nextlines & vbCrLf
                Next
            Catch ex As Exception

            End Try
            ' ESC @ goes in front so the printer starts from its default state, and GS V 0 at the
            ' end requests a cut with no extra feed.
            prn = td1 & prn & Nextlines & vbCrLf & vbCrLf & Chr(29) & "V" & Chr(0) '打印完整切纸
        Catch ex As Exception
            MsgBoxDS("LPT Ticket ERR" & ex.Message, "SYSTEM INFO", "", "", "False", "", "", "", "", 232)
            ' On error the partly built string is returned, so callers may receive a receipt with
            ' no initialisation or cut commands.
            Return prn
        End Try
        Return prn
    End Function

    ''' <summary>
    ''' Turns a USB device instance name such as "USB\VID_...\..." into a path that CreateFile can
    ''' open. It first scans the DeviceClasses registry subkeys for a device interface whose name
    ''' contains the instance name. Otherwise it falls back to the SymbolicName value under Enum. It
    ''' returns the usable path, "NULL" when nothing is registered, the path with "FALSE" appended
    ''' when it cannot be opened, or "ERR:" plus a message on any exception.
    ''' </summary>
    Public Function readPrnGUIDKey(ByVal UsbName As String) As String 'GUID{c9c7......3f3ee76e}
        Dim CreateResult As IntPtr
        Dim strPort As String
        Try
            Dim PortName As String = UsbName
            strPort = ""
            ' Interface subkeys under DeviceClasses encode the instance name with "\" changed to
            ' "#" and a "##?#" prefix, so the name is rewritten into that form before the
            ' substring search.
            UsbName = "##?#" & Replace(UsbName, "\", "#")

            Dim MyKey As Microsoft.Win32.RegistryKey
            ' The keys are opened with write access, which normally requires elevation; without it
            ' an exception reaches the outer Catch and produces the "ERR:" result.
            MyKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\DeviceClasses", True)
            If MyKey.SubKeyCount > 0 Then
                Dim SubKeyNames() As String = MyKey.GetSubKeyNames()
                For i As Integer = 0 To SubKeyNames.GetLength(0) - 1
                    MyKey.Close()
                    MyKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\DeviceClasses\" & SubKeyNames(i).ToString(), True)
                    If MyKey.SubKeyCount > 0 Then
                        Dim Subsubkeys() As String = MyKey.GetSubKeyNames()
                        For i2 As Integer = 0 To Subsubkeys.GetLength(0) - 1
                            ' Only the first interface that both matches and can actually be
                            ' opened is returned, so a stale registry entry that fails CreateFile
                            ' is skipped and the search continues.
                            If Subsubkeys(i2).ToString().IndexOf(UsbName) <> -1 Then
                                Dim strport2 As String = MyKey.Name & "\" & Subsubkeys(i2).ToString & "\#"
                                ' The "#" subkey under each interface holds the SymbolicLink value
                                ' used as the device path.
                                strPort = My.Computer.Registry.GetValue(strport2, "SymbolicLink", "") '"##?#USB#VID_06C2&PID_0055#6&37A77442&0&6#"
                                Try
                                    ' A successful open proves the path is usable; the handle is
                                    ' closed straight away because callers reopen the device
                                    ' themselves.
                                    CreateResult = CreateFile(strPort, GENERIC_WRITE Or GENERIC_READ, 0, 0, OPEN_EXISTING, 0, 0)
                                    If CreateResult.ToInt32 = -1 Then
                                    Else 'GUID{c9c7......3f3ee76e}
                                        CloseHandle(CreateResult)
                                        MyKey.Close()
                                        Return strPort
                                    End If
                                Catch ex As Exception
                                End Try

                            End If

                        Next
                    End If
                Next i
            End If
            MyKey.Close()

            ' Fallback lookup keyed by the original, unescaped instance name under the Enum tree.
            Dim strPortKey As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Enum\" & PortName & "\Device Parameters"
            strPort = My.Computer.Registry.GetValue(strPortKey, "SymbolicName", "")
            ' GetValue yields Nothing for a missing key and "" for a missing value, and VB string
            ' equality treats both as equal to Nothing, so either case returns "NULL".
            If strPort = Nothing Then
                Return "NULL"
            Else
                If strPort.Length > 0 Then
                    Try
                        CreateResult = CreateFile(strPort, GENERIC_WRITE Or GENERIC_READ, 0, 0, OPEN_EXISTING, 0, 0)
                        If CreateResult.ToInt32 = -1 Then
                            ' Keeps the text up to and including the first "}", dropping anything
                            ' after the interface GUID. If there is no "}", IndexOf gives -1, so
                            ' Substring(0, 0) yields an empty path.
                            strPort = strPort.Substring(0, strPort.IndexOf("}") + 1)
                            CreateResult = CreateFile(strPort, GENERIC_WRITE Or GENERIC_READ, 0, 0, OPEN_EXISTING, 0, 0)
                            If CreateResult.ToInt32 = -1 Then
                                Return strPort & "FALSE"
                            Else
                                CloseHandle(CreateResult)
                                Return strPort
                            End If
                        Else
                            CloseHandle(CreateResult)
                            Return strPort
                        End If
                    Catch ex As Exception
                    End Try
                End If
                Return strPort
            End If
        Catch ex As Exception
            ' Every registry or conversion failure ends here, so callers see an error string
            ' instead of an exception.
            Return "ERR:Use Administrator .使用管理员权限执行本程序" & ex.Message
        End Try
    End Function
    ''' <summary>
    ''' Prints a test receipt together with a large centred title to prname, default "LPT1". It
    ''' returns True after writing. Because the function has no other Return, it yields False when
    ''' the port cannot be opened or the write throws.
    ''' </summary>
    Public Function prn_test(Optional ByVal prname As String = "LPT1") As Boolean
        Dim varhandle As IntPtr
        Dim td As String = PrintTicketTest("xxx" & vbCrLf & "NO.COD.", Now, Now, True)
        td &= PosTitleStr(1, True, 18, "User007" & vbCrLf & vbCrLf & vbCrLf)
        ' Any result other than "NULL" replaces prname, so a resolved device interface path is
        ' used instead of the plain name.
        Dim sGUID As String = readPrnGUIDKey(prname)
        If sGUID <> "NULL" Then prname = sGUID
        Try
            ' CreateFile reports failure through its return value rather than an exception, so the
            ' LPT1 fallback in the Catch applies only if the call itself throws.
            varhandle = CreateFile(prname, GENERIC_WRITE Or GENERIC_READ, 0, 0, OPEN_EXISTING, 0, 0)
        Catch ex As Exception
            varhandle = CreateFile("LPT1", GENERIC_WRITE Or GENERIC_READ, 0, 0, OPEN_EXISTING, 0, 0)
        End Try
        Try
            ' Exit Function here returns the default False and writes nothing.
            If varhandle.ToInt32 = -1 Then
                MsgBoxDS("打开端口异常", "SYSTEM INFO", "", "", "False", "", "", "", "", 232)
                Exit Function
            End If
            Dim NewLine As String = vbCrLf
            Dim ESC As String = Chr(27)
            Dim GS As String = Chr(29)
            ' The FileStream takes ownership of the raw handle, so closing it in the Finally also
            ' releases the device handle.
            Dim FileStream As New System.IO.FileStream(varhandle, IO.FileAccess.ReadWrite)
            Dim StreamReader As New System.IO.StreamReader(FileStream)
            ' Encoding.Default is the system ANSI code page, so whether the Chinese test text
            ' prints correctly depends on that code page matching the printer's character set.
            Dim StreamWriter As New System.IO.StreamWriter(FileStream, System.Text.Encoding.Default)
            Try
                ' The resolved port name is printed as the first line of the test output, ahead of
                ' the receipt.
                StreamWriter.Write(prname & vbCrLf & td)
                StreamWriter.Close()
            Finally
                FileStream.Close()
            End Try
            Return True
        Catch ex As Exception
            MsgBoxDS("没有连接打印机！", "SYSTEM INFO", "", "", "False", "", "", "", "", 232)
        End Try
    End Function
    ''' <summary>
    ''' Builds ESC p m t1 t2, the cash-drawer kick pulse, where the two times are sent in 2 ms
    ''' units. With the defaults, pin 0 gives Chr(48) ("0"), 120 ms gives 60 and 240 ms gives 120.
    ''' The "/" division produces a Double that Chr rounds, and times up to 510 ms keep each value
    ''' within one byte.
    ''' </summary>
    Public Function pulse(Optional ByVal pin As Integer = 0, Optional ByVal on_ms As Integer = 120, Optional ByVal off_ms As Integer = 240) As String
        Dim pp As String = ""
        pp &= Chr(&H1B) & "p" & Chr(48 + pin) & Chr(on_ms / 2) & Chr(off_ms / 2)
        Return pp
    End Function
    ''' <summary>
    ''' Writes pentxt unchanged to the port named in DirectPrint_Port; a USB\VID name is first
    ''' resolved through readPrnGUIDKey. Failures are reported through MsgBoxDS and are never
    ''' returned to the caller.
    ''' </summary>
    Public Sub prntxt(ByVal pentxt As String)
        Dim varhandle As IntPtr
        Dim Port As String = My.Settings.DirectPrint_Port
        Try
            ' The check is case-insensitive because the setting is upper-cased before the search.
            If Port.ToUpper.IndexOf("USB\VID") <> -1 Then Port = readPrnGUIDKey(Port)
            varhandle = CreateFile(Port, GENERIC_WRITE Or GENERIC_READ, 0, 0, OPEN_EXISTING, 0, 0)
        Catch ex As Exception
            varhandle = CreateFile("LPT1", GENERIC_WRITE Or GENERIC_READ, 0, 0, OPEN_EXISTING, 0, 0)
        End Try

        Try
            If varhandle.ToInt32 = -1 Then
                MsgBoxDS("打开端口异常", "SYSTEM INFO", "", "", "False", "", "", "", "", 232)
                Exit Sub
            End If

            Dim NewLine As String = vbCrLf
            Dim ESC As String = Chr(27)
            Dim GS As String = Chr(29)
            Dim FileStream As New System.IO.FileStream(varhandle, IO.FileAccess.ReadWrite)
            Dim StreamReader As New System.IO.StreamReader(FileStream)
            ' As in prn_test, the text is encoded with the ANSI code page, and closing the writer
            ' flushes it before the stream and handle are closed.
            Dim StreamWriter As New System.IO.StreamWriter(FileStream, System.Text.Encoding.Default)
            Try
                StreamWriter.Write(pentxt)
                StreamWriter.Close()
            Finally
                FileStream.Close()
            End Try
        Catch ex As Exception
            MsgBoxDS("没有连接打印机！", "SYSTEM INFO", "", "", "False", "", "", "", "", 232)
        End Try

    End Sub

    ''' <summary>
    ''' 打印ITF条码====================================================================================
    ''' </summary>
    ''' <param name="BARCODE_ITF_STR">仅支持7位以上的标准码</param>
    Public Sub prn_barcodeITF25(ByVal BARCODE_ITF_STR As String, Optional ByVal height As Integer = 1)
        ' Prints a test sheet containing a fixed 14-digit ITF barcode at the requested GS h
        ' height, followed by the caller's code, then cuts. ITF with GS k 5 encodes digit pairs,
        ' so the data needs an even number of digits.
        Dim str As String = ""
        str &= ESC & "@"
        str &= ESC & "E" & Chr(1)
        str &= "DENSEN  "
        str &= ESC & "E" & Chr(0)
        str &= ESC & "d" & Chr(1)
        ' GS h sets the bar height in dots before GS k, so the default height of 1 gives very
        ' short bars.
        str &= GS & "h" & Chr(height) & GS & "k" & Chr(5) & "06902083887407" & Chr(0)
        str &= ESC & "d" & Chr(1)
        str &= ESC & "@"
        str &= ESC & "a" & Chr(1)
        str &= "TEST BARCODE_ITF : " & BARCODE_ITF_STR
        str &= ESC & "d" & Chr(1)
        ' This second barcode follows an ESC @ reset, so it prints at the printer's default height
        ' rather than the height requested above.
        str &= GS & "k" & Chr(5) & BARCODE_ITF_STR & Chr(0)
        str &= ESC & "d" & Chr(1)
        ' Prn_Cut ends the job with a feed and cut, and prntxt sends the whole string in one
        ' write.
        str &= Prn_Cut
        prntxt(str)
    End Sub
    ''' <summary>
    ''' Returns the ITF barcode commands for the caller to combine with other output. It starts with
    ''' ESC @, which resets any formatting set earlier in the same job, and then centres the code.
    ''' </summary>
    Public Function barcodeITF25(ByVal BARCODE_ITF_STR As String, Optional ByVal height As Integer = 1) As String
        Dim str As String = ""
        str &= ESC & "@"
        str &= ESC & "a" & Chr(1)
        ' In the NUL-terminated GS k form, Chr(0) marks the end of the barcode data.
        str &= GS & "k" & Chr(5) & BARCODE_ITF_STR & Chr(0)
        str &= ESC & "d" & Chr(1)
        Return str
    End Function
    ''' <summary>
    ''' Prints a fixed sample of header text and three barcodes through prntxt to check barcode
    ''' support.
    ''' </summary>
    Public Sub prn_barcode_test()
        'POS终端打印小票: 打印条形码
        ' GS k m [d1...dk] Null
        '描述：打印一个条码，m为条码类型，dk表示条码内容的ASCII码值。
        ' ESC a n
        'n=1（设置文本居中）
        Dim d As String = ""
        d &= ESC & "@"
        d &= ESC & "E" & Chr(1)
        d &= "FOO CORP Ltd."
        d &= ESC & "E" & Chr(0)
        d &= ESC & "d" & Chr(1)
        d &= "Receipt for whatever"
        d &= ESC & "d" & Chr(4)
        d &= ESC & "a" & Chr(1)
        d &= ESC & "@"
        ' m = 4 selects CODE39 in the NUL-terminated form; the third barcode below wraps its
        ' digits in "*" start and stop characters.
        d &= GS & "k" & Chr(4) & "987654321" & Chr(0)
        d &= ESC & "d" & Chr(1)
        ' m = 5 selects ITF, and its 14 digits form an even count as that symbology requires.
        d &= GS & "k" & Chr(5) & "06902083887407" & Chr(0)
        d &= ESC & "d" & Chr(1)
        d &= GS & "k" & Chr(4) & "*552233*" & Chr(0)
        d &= "FOO CORP Ltd."
        d &= "Receipt for whatever"
        d &= ESC & "d" & Chr(1)
        d &= Prn_Cut
        prntxt(d)

    End Sub
    ''' <summary>
    ''' Wraps str1 in a self-contained block of alignment, emphasis and size commands. The left
    ''' argument is 0 for left, 1 for centre and 2 for right; any other value keeps the default
    ''' alignment.
    ''' </summary>
    Public Function PosTitleStr(ByVal left As Integer, ByVal bold As Boolean, ByVal fontsize As Integer, ByVal str1 As String) As String
        Dim tStr As String
        tStr = ESC & "@"
        If bold = True Then tStr &= ESC & "E" & Chr(1)
        ' Any other value of left adds no ESC a command, so the alignment stays as ESC @ left it.
        Select Case left
            Case 0 : tStr &= ESC & "a" & Chr(0)
            Case 1 : tStr &= ESC & "a" & Chr(1)
            Case 2 : tStr &= ESC & "a" & Chr(2)
        End Select

        If fontsize <> 0 Then
            ' GS ! n takes width from the high nibble and height from the low nibble. For example,
            ' 18 (&H12) prints double width and triple height. When fontsize is 0, str1 is
            ' printed at normal size.
            tStr &= GS & "!" & Chr(fontsize) & str1 & GS & "!" & Chr(0)
        Else
            tStr &= str1
        End If

        If bold = True Then tStr &= ESC & "E" & Chr(0)
        ' A one-line feed followed by ESC @ resets the printer, so the next text does not inherit
        ' this block's emphasis or alignment.
        tStr &= ESC & "d" & Chr(1) & ESC & "@"
        Return tStr
    End Function
    ''' <summary>
    ''' Sends msg over raw TCP, by default to port 9100, to the IPv4 address held in
    ''' DirectPrint_Port. It returns "Send!" on success or the exception message on failure.
    ''' </summary>
    Public Function SocketPrn(ByVal msg As String, Optional ByVal port As Integer = 9100) As String
        Try
            Dim sock As New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            ' IPAddress.Parse throws if the setting holds a port name such as "LPT1", so that case
            ' returns the parse error message.
            Dim ipEndPoint As New IPEndPoint(IPAddress.Parse(My.Settings.DirectPrint_Port), port)
            Try
                sock.Connect(ipEndPoint)
                ' Encoding.ASCII turns every non-ASCII character into "?", so only 7-bit text and
                ' command bytes below 128 arrive unchanged.
                sock.Send(Encoding.ASCII.GetBytes(msg))
            Finally
                sock.Close()
            End Try
            ' "Send!" only means the bytes were passed to the socket, not that the printer has
            ' printed them.
            Return "Send!"
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function
End Module
