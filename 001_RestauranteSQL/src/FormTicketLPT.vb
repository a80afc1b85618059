' Sends raw ESC/POS command strings to receipt printers and cash drawers, picking the channel from
' user settings: a serial port, a Windows printer through PrintDocument, a network share via the
' shell "print" command, a TCP socket, or a device handle opened with the Win32 CreateFile.
' PrintTicket builds a receipt header from company settings and two dates, adds the caller's
' Details, wraps the text in reset and cut commands, then either previews it or writes it out.
' Open_CashDrawer hands the drawer pulse to a background thread running Open_CashDrawer2, so the
' caller returns before any port is opened. Both routines write into AppTempPath, which the Load
' handler creates.
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Public Class FormTicketLPT
    ''' <summary>
    ''' &amp;H80000000 is an Integer literal, so it is sign-extended into a negative Long.
    ''' GENERIC_WRITE Or GENERIC_READ gives -1073741824, which still fits the Integer
    ''' dwDesiredAccess parameter.
    ''' </summary>
    Const GENERIC_READ As Long = &H80000000
    Const GENERIC_WRITE As Long = &H40000000
    Const OPEN_EXISTING As Int16 = &H3
    Dim AppPath As String = Application.StartupPath
    ''' <summary>
    ''' This is the ANSI CreateFile entry point. Given a device name such as "LPT1", it returns a
    ''' handle that the code wraps in a FileStream. On failure it returns -1, which is
    ''' INVALID_HANDLE_VALUE.
    ''' </summary>
    Declare Function CreateFile Lib "kernel32" Alias "CreateFileA" ( _
    ByVal lpFileName As String, _
    ByVal dwDesiredAccess As Integer, _
    ByVal dwShareMode As Integer, _
    ByVal lpSecurityAttributes As Integer, _
    ByVal dwCreationDisposition As Integer, _
    ByVal dwFlagsAndAttributes As Integer, _
    ByVal hTemplateFile As Integer _
    ) As IntPtr
    Private Sub FormTicketLPT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' prnfile.txt is written into this folder by the network-share branches, so the folder
        ' must exist before either print routine runs.
        If My.Computer.FileSystem.DirectoryExists(AppTempPath) = False Then My.Computer.FileSystem.CreateDirectory(AppTempPath)

    End Sub
    Sub Open_CashDrawer()
        If My.Settings.CashDraerCom = "OPOS" Then
            Try

            Catch ex As Exception

            End Try
        Else
            ' Open_CashDrawer2 runs on its own thread, so this method returns at once, and any
            ' message box comes from that thread.
            Dim oThread As New System.Threading.Thread(AddressOf Open_CashDrawer2)
            oThread.Start()
        End If

    End Sub
    Private Sub Open_CashDrawer2()
        ' These two setting values mean no drawer is attached, so nothing is sent.
        If My.Settings.CashDraerCom = "No CashDrawer" Or My.Settings.CashDraerCom = "None" Then Exit Sub
        ' The pulse string is built first because both the network-share branch and the generic
        ' device-handle branch send it.
        Dim Str_Pulse_Retard_numLines As String = ESC_POS.pulse(0, 120, 240)
        ' A value such as "SerialCOM3" is split after the six-letter prefix into prnCom "COM3".
        ' The length test keeps Substring from throwing on shorter values.
        If My.Settings.CashDraerCom.Length > 6 Then
            If My.Settings.CashDraerCom.Substring(0, 6) = "Serial" Then

                Try
                    Dim prnCom As String = My.Settings.CashDraerCom.Substring(6, My.Settings.CashDraerCom.Length - 6)
                    Using sp As System.IO.Ports.SerialPort = My.Computer.Ports.OpenSerialPort(prnCom, 2400, System.IO.Ports.Parity.None, 8, 1)
                        ' The port opens at 2400 baud, 8 data bits, no parity, 1 stop bit. It
                        ' receives only a carriage return plus the port's NewLine, not the pulse
                        ' string. The method then exits whether or not this succeeded.
                        sp.WriteLine(Chr(13))  '向串口打印一句话，以便测试串口助手是否有接收到信息
                    End Using
                Catch ex As Exception
                    MsgBoxDS("遇到错误," + ex.Message, "SYSTEM INFO", "", "", "False", "", "", "", "", 232)
                End Try

                Exit Sub
            End If
        End If

        If My.Settings.CashDraerCom = "OPOS" Then
            Try

            Catch ex As Exception

            End Try
        ElseIf My.Settings.CashDraerCom = "USB" Then
            ' Both branches assign the same name. The job is then handed to PrintDocument1 on that
            ' Windows printer, and no handle is opened.
            If My.Settings.PrinterName.Length = 0 Then
                PrintDocument1.PrinterSettings.PrinterName = My.Settings.PrinterName
            Else
                PrintDocument1.PrinterSettings.PrinterName = My.Settings.PrinterName
            End If
            PrintDocument1.Print()
            Exit Sub
        Else
            Try
                ' A value containing "\\" is treated as a shared printer. The pulse is saved as
                ' GB2312 text and queued with "print /D:", and the Shell process is not waited
                ' for. Other values fall through to the handle code below.
                If My.Settings.CashDraerCom.IndexOf("\\") <> -1 Then
                    My.Computer.FileSystem.WriteAllText(AppTempPath & "\prnfile.txt", Str_Pulse_Retard_numLines, False, System.Text.Encoding.GetEncoding("GB2312"))
                    Dim ShellStr As String = "print /D:" + My.Settings.PrinterForNetwork + " """ + AppTempPath + "\prnfile.txt"""
                    Dim pid1 As String = Shell(ShellStr, AppWinStyle.Hide)
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBoxDS("网络打印错误", "打印", "Error de abrir cajon", "Error", "False", "", "", "Failed to open drawer port", "Error", 232)
            End Try
        End If

        Dim hPtr As IntPtr
        Try
            ' The device name comes from CashDraerCom only when DirectPrint_Port is non-empty.
            ' Otherwise LPT1 is used, and any exception while resolving or opening also falls back
            ' to LPT1.
            If My.Settings.DirectPrint_Port.Length <> 0 Then
                Dim prnName As String = My.Settings.CashDraerCom
                Try
                    If prnName.ToUpper.IndexOf("USB\VID") <> -1 Then
                        ' A "USB\VID" hardware ID cannot be opened directly, so
                        ' ESC_POS.readPrnGUIDKey turns it into a path that CreateFile can open.
                        prnName = ESC_POS.readPrnGUIDKey(prnName)
                    End If
                    hPtr = CreateFile(prnName, GENERIC_WRITE Or GENERIC_READ, 0, 0, OPEN_EXISTING, 0, 0)
                Catch ex As Exception
                    hPtr = CreateFile("LPT1", GENERIC_WRITE Or GENERIC_READ, 0, 0, OPEN_EXISTING, 0, 0)
                End Try

            Else
                hPtr = CreateFile("LPT1", GENERIC_WRITE Or GENERIC_READ, 0, 0, OPEN_EXISTING, 0, 0)
            End If
        Catch ex As Exception
            hPtr = CreateFile("LPT1", GENERIC_WRITE Or GENERIC_READ, 0, 0, OPEN_EXISTING, 0, 0)
        End Try

        If hPtr.ToInt32 = -1 Then
            MsgBoxDS("打开端口异常", "钱箱", "Error de abrir cajon", "Error", "False", "", "", "Failed to open drawer port", "Error", 232)
            Exit Sub
        Else
            ' For "406", the drawer is not pulsed. Instead it gets ESC @ (reset), a dash, and GS V
            ' 1 (cut).
            If My.Settings.CashDraerCom = "406" Then
                Dim fs As New System.IO.FileStream(hPtr, System.IO.FileAccess.ReadWrite)
                Dim lr As New System.IO.StreamReader(fs)
                Dim lw As New System.IO.StreamWriter(fs, System.Text.Encoding.Default)
                Dim ESC, GS, LF, RESET As String
                ESC = ChrW(&H1B)
                GS = ChrW(&H1D)
                LF = Chr(&HA)
                RESET = ESC & "@"
                Dim strAll = ""
                RESET = RESET & "-" & GS & "V" & Chr(1)
                lw.Write(RESET) '5.3    初始化打印机
                lw.Close()
                fs.Close()
            ElseIf My.Settings.CashDraerCom.Substring(0, 3) = "COM" Then
                Dim fs As New System.IO.FileStream(hPtr, System.IO.FileAccess.ReadWrite)
                Dim lr As New System.IO.StreamReader(fs)
                Dim lw As New System.IO.StreamWriter(fs, System.Text.Encoding.Default)
                Dim esc As Char = Chr(27)
                Dim str As String
                str = esc & "p" & Chr(18) & Chr(13)
                lw.Write(str)
                lw.Close()
                fs.Close()
            Else
                Dim ESC, GS, LF As String
                LF = Chr(&HD) & Chr(&HA)
                ESC = ChrW(&H1B)
                GS = ChrW(&H1D)
                Dim fs As New System.IO.FileStream(hPtr, System.IO.FileAccess.ReadWrite)
                Dim lr As New System.IO.StreamReader(fs)
                Dim lw As New System.IO.StreamWriter(fs, System.Text.Encoding.Default)
                lw.Write(Str_Pulse_Retard_numLines)
                lw.Close()
                fs.Close()
            End If
            ' The form closes only after a successful write. The error path above returns first.
            Me.Close()
        End If
    End Sub
   
    ''' <summary>
    ''' Details is the preformatted ticket body, and date1/date2 give the time range. TaxNoWW adds
    ''' the tax ID line, and title decides whether the company header is kept.
    ''' </summary>
    Public Sub PrintTicket(ByVal Details As String, ByVal date1 As Date, ByVal date2 As Date, ByVal TaxNoWW As Boolean, ByVal title As Boolean)
        Dim ESC, GS, LF As String
        If My.Settings.PrintTicket = False Then Exit Sub


        Dim printerName As String = ""
        Try
            ' Only the two listed CashDrawer models continue. Any other value returns without
            ' printing.
            Select Case My.Settings.CashDrawer
                Case "SPR-350"
                    printerName = "SRP350"
                Case "SPR-270"
                    printerName = "SRP270"
                Case Else
                    Exit Sub
            End Select
        Catch ex As Exception

        End Try
        ' PrnOneLineWords sets the separator width; for example, 42 gives a row of 42 dashes and a
        ' row of 42 equals signs.
        Dim PrnOneLineWords As Integer = My.Settings.PrnOneLineWords


        Dim CompanyName As String = My.Settings.CompanyName
        Dim CompanyName2 As String = My.Settings.CompanyName2
        Dim TaxNo As String = My.Settings.CIF_text & " " & My.Settings.TaxNo
        Dim Address As String = My.Settings.Adress
        Dim City As String = My.Settings.City
        Dim Region As String = My.Settings.Region
        Dim PostalCode As String = My.Settings.PostalCode
        Dim Phone As String = My.Settings.Phone
        Dim Fax As String = My.Settings.Fax
        Dim Foot_Txt As String = My.Settings.foot_txt
        Dim Foot_Txt2 As String = My.Settings.foot_txt2
        Dim Foot_Txt3 As String = My.Settings.foot_txt3
        Dim tempDay As String = ""
        Dim tmpHour1 As String = ""
        Dim tmpHour2 As String = ""

        Try
            ' "f" is the culture's long date with short time, and "g" is short date with short
            ' time. Any other DateFormat value leaves both strings empty.
            Select Case My.Settings.DateFormat
                Case ComBoDateFormat.numericShortDate
                    tmpHour1 = Format(date1, "f")
                    tmpHour2 = Format(date2, "f")

                Case ComBoDateFormat.numericShortDateLongTime
                    tmpHour1 = Format(date1, "g")
                    tmpHour2 = Format(date2, "g")

                Case ComBoDateFormat.Spanish_DateFormat
                    ' In a custom format, "/" becomes the culture's date separator, so a culture
                    ' using "-" would print dashes. The Replace forces slashes.
                    tmpHour1 = Format(date1, "d/M/yyyy")
                    tmpHour1 = tmpHour1.Replace("-", "/")
                    tmpHour2 = Format(date2, "d/M/yyyy")
                    tmpHour2 = tmpHour2.Replace("-", "/")
            End Select
        Catch ex As Exception

        End Try

        Try
            Dim strAll = ""
            Dim Cut = Chr(&HD) & Chr(&HA)
            Dim Line = ""
            Line = Line.PadRight(PrnOneLineWords, "-")
            Dim Line2 As String = ""
            Line2 = Line2.PadRight(PrnOneLineWords, "=")
            Try

                ' GS ! &H11 enlarges the company name, and GS ! 0 returns to normal size before
                ' the next line.
                strAll = ChrW(&H1D) & "!" & ChrW(&H11) & "  " & CompanyName & ChrW(&H1D) & "!" & Chr(&H0) & Cut ' Double Lines On
                If CompanyName2 <> "" Then
                    strAll = strAll + CompanyName2 & Cut
                End If
                If TaxNoWW Then
                    strAll = strAll & TaxNo & Cut
                End If
                strAll = strAll & Address & "," & City & Cut
                strAll = strAll & PostalCode & " " & Region & Cut
                Try
                    ' Phone and fax share one line. The Try blocks keep a Nothing setting from
                    ' aborting the header.
                    If Phone.Length <> 0 Then strAll = strAll + "Tel. " & Phone
                Catch ex As Exception

                End Try
                Try
                    If Fax.Length <> 0 Then strAll = strAll + "  Fax. " & Fax
                Catch ex As Exception

                End Try
                strAll = strAll & Cut
                strAll = strAll & Line2 & Cut
                strAll = strAll & multi_leng_str.Date_txt & ": " & tmpHour1
                ' The second date is printed only when it differs from the first, so identical
                ' start and end show a single time.
                If tmpHour1 <> tmpHour2 Then strAll = strAll & "  -  " & tmpHour2
                strAll = strAll & Cut

            Catch ex As Exception
                MsgBox("POS Ticket Head")
            End Try
            strAll = strAll & multi_leng_str.prn_txt & My.Computer.Name & Cut ' "PC Name:"

            ' When title is False, the header built above is discarded and only Details is
            ' printed.
            If title = False Then
                strAll = Details & Cut

            Else
                strAll = strAll + Details & Cut

            End If
            LF = ChrW(&HA)
            ESC = ChrW(&H1B)
            GS = ChrW(&H1D)
            Dim RESET As String = ESC & "@"
            ' ESC @ resets the printer before the text. The two CR LF pairs feed paper past the
            ' cutter before GS V 1 cuts.
            strAll = RESET & strAll & Cut & Cut
            strAll = strAll & GS & "V" & Chr(1)

           
            ' Preview strips the control characters and shows readable text in FormDEBUG. Nothing
            ' is sent to the printer in this case.
            If My.Settings.PRINT_PREVIEW Then
                FormDEBUG.Show()
                FormDEBUG.RichTextBox1.Text = ""
                strAll = strAll.Replace(ChrW(&H1D) & "!" + Chr(My.Settings.prn_LPTFont), "").Replace(ChrW(&H1D) & "!" & Chr(&H0), "")
                FormDEBUG.RichTextBox1.Text = strAll.Replace(ChrW(&H1D), "").Replace("!", "").Replace(Chr(&H0), "").Replace(Chr(&H1), "").Replace(ChrW(&HA), "").Replace(ChrW(&H1B), "").Replace(ChrW(&H1B), "")
            Else
                Try
                    ' A shared printer gets the same temp-file and "print /D:" treatment as the
                    ' drawer pulse.
                    If My.Settings.DirectPrint_Port.IndexOf("\\") <> -1 Then
                        My.Computer.FileSystem.WriteAllText(AppTempPath & "\prnfile.txt", strAll, False, System.Text.Encoding.GetEncoding("GB2312"))
                        Dim ShellStr As String = "print /D:" + My.Settings.PrinterForNetwork + " """ + AppTempPath + "\prnfile.txt"""
                        Dim pid1 As String = Shell(ShellStr, AppWinStyle.Hide)
                        Exit Sub
                    End If

                    If My.Settings.DirectPrint_Port.Split(".").Length > 2 Then
                        ESC_POS.SocketPrn(strAll, 9100)
                        Exit Sub
                    End If
                Catch ex As Exception

                End Try
                Try
                    Dim hPtr As IntPtr
                    Try
                        ' Device resolution matches Open_CashDrawer2, except that the name comes
                        ' from DirectPrint_Port. LPT1 is the fallback.
                        If My.Settings.DirectPrint_Port.Length <> 0 Then
                            Dim prnName As String = My.Settings.DirectPrint_Port
                            Try
                                If prnName.ToUpper.IndexOf("USB\VID") <> -1 Then
                                    prnName = ESC_POS.readPrnGUIDKey(prnName)
                                End If
                                hPtr = CreateFile(prnName, GENERIC_WRITE Or GENERIC_READ, 0, 0, OPEN_EXISTING, 0, 0)
                            Catch ex As Exception
                                hPtr = CreateFile("LPT1", GENERIC_WRITE Or GENERIC_READ, 0, 0, OPEN_EXISTING, 0, 0)
                            End Try

                        Else
                            hPtr = CreateFile("LPT1", GENERIC_WRITE Or GENERIC_READ, 0, 0, OPEN_EXISTING, 0, 0)
                        End If
                    Catch ex As Exception
                        hPtr = CreateFile("LPT1", GENERIC_WRITE Or GENERIC_READ, 0, 0, OPEN_EXISTING, 0, 0)
                    End Try
                    If hPtr.ToInt32 = -1 Then
                        MsgBoxDS("打开端口异常", "SYSTEM INFO", "", "", "False", "", "", "", "", 232)
                        Exit Sub
                    End If

                    ' Encoding.Default is the system ANSI code page. Closing the writer flushes
                    ' the text to the device before the stream is closed.
                    Dim fs As New System.IO.FileStream(hPtr, System.IO.FileAccess.ReadWrite)
                    Dim lr As New System.IO.StreamReader(fs)

                    Dim lw As New System.IO.StreamWriter(fs, System.Text.Encoding.Default)
                    lw.Write(strAll)
                    lw.Close()
                    fs.Close()

                Catch ex As Exception
                    MsgBoxDS("没有连接打印机！", "打印机", "Error de abrir Lpt", "Error", "False", "", "", "Failed to open Lpt port", "Error", 232)
                    Exit Sub
                End Try
            End If

        Catch ex As Exception
            ' Any unexpected error is reported, its message is put into the form title, and the
            ' form is closed.
            MsgBoxDS("LPT Ticket ERR" & ex.Message, "打印机", "Error de abrir Lpt", "Error", "False", "", "", "Failed to open Lpt port", "Error", 232)
            Me.Text = "   LPT POS打印代码 " + ex.Message
            Me.Close()
            Exit Sub
        End Try

    End Sub


End Class
