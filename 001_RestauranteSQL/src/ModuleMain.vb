' Shared state and helpers for a SQL Server–backed restaurant ordering application. Module-level
' fields hold login, permission and ordering flags, and a shared connection ConPublic that
' SQL_quiry1 and sysinfo reuse and leave open. getHWFingerPrinter checks a helper DLL by size and
' MD5 and builds a machine identifier, ending the process when it can't produce one. Set_log_sale
' writes to Sys_log_All on its own connection and can mail through SentMail, which calls
' SQL_quiry1, GetIP and GetOSVersionText to build the body. Under VIP_SQL, updatedatabaseLoop
' calls ChkDbVer repeatedly; each call reads SysInfo.DBver, applies one migration step and writes
' the next version, until DBver reaches finalDbVer. The rest format numbers, map order statuses
' between the stored Chinese values and the UI language, show a localized confirmation dialog and
' export a grid to a tab-separated .xls file.
Imports System.Threading
Imports System.Management
Imports System.IO
Imports System.Data.SqlClient
Imports System.Security
Imports System.Reflection
Imports Microsoft.Win32
Imports System.Net
Imports System.Net.Mail

Module ModuleMain

    Public TlfNumber As Integer = 9 ' digits of a phone number (Spain, +34)
    Public Purchasing_customer_id As Integer
    Public Focus_Ctrl As System.Windows.Forms.Control
    Public EmployePW As String
    Public TicketNew As String

    Public cange_leng As Boolean = False
    Public customer_id As String = Nothing
    Public New_customerPhone As String = Nothing
    ''' <summary>
    ''' SentMail and PiPrint replace CTR1 (CR+LF) before CTR2 (CR), so a CR+LF pair becomes one
    ''' marker rather than two and only lone CRs are left for the second pass.
    ''' </summary>
    Public Const CTR1 As String = vbCrLf
    Public Const CTR2 As String = vbCr
    Public Orders_type As String = ""
    Public Orders_Format As String = ""
    Public AppPath As String = Application.StartupPath
    ''' <summary>
    ''' Strips the startup folder and its trailing backslash from the full executable path, leaving
    ''' just the file name with its extension, e.g. a process started from the application folder as
    ''' RestauranteSQL.exe gives "RestauranteSQL.exe".
    ''' </summary>
    Public AppName As String = Process.GetCurrentProcess.MainModule.FileName.Replace(AppPath & "\", "")
    Public Ordering As Boolean = False
    Public TouchOrdering As Boolean = False
    Public OrderingS1 As Boolean = False
    Public TouchOrderingS1 As Boolean = False
    ''' <summary>
    ''' Holds the SysInfo version text once ChkDbVer or updatedatabaseLoop has read it; the upgrade
    ''' loops test it with IsNumeric and CDbl, so the initial value matters only until the first
    ''' read.
    ''' </summary>
    Public DBver As String = "版本 2018 T"
    Public Load_Order_id As Integer = 0
    Public LoginOK As Boolean = False
    Public EmployeName As String = ""
    ''' <summary>
    ''' These Authority_ flags start as True, so each permission is granted until some code sets it
    ''' to False.
    ''' </summary>
    Public Authority_Config As Boolean = True
    Public Authority_ReportDay As Boolean = True
    Public Authority_ReportMonth As Boolean = True
    Public Authority_ReportHide As Boolean = True
    Public Authority_OrderList As Boolean = True
    Public Authority_DelDB As Boolean = True
    Public Authority_EditProduct As Boolean = True
    Public Authority_EditCustomer As Boolean = True
    Public PN2 As Boolean = False
    Public IsOPOSPrinting As Boolean = False '正在用OPOS打印，其他模块请屏蔽
    ''' <summary>
    ''' GetIP and ddns2Con download their responses into files under this folder and delete or
    ''' overwrite them there.
    ''' </summary>
    Public AppTempPath As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\RennonoRES"
    ''AW_HOR_POSITIVE：自左至右显示窗口。
    '' AW_HOR_NEGATIVE：自右向左显示窗口。
    '' AW_VER_POSITIVE：自顶向下显示窗口。
    '' AW_VER_NEGATIVE：自下向上显示窗口。
    '' AW_CENTER：若使用了AW_HIDE标志，则使窗口向内重叠；若未使用AW_HIDE标志，则使窗口向外扩展。
    '' AW_HIDE：隐藏窗口，缺省则显示窗口。
    '' AW_ACTIVATE：激活窗口，在使用了AW_HIDE标志后不要使用这个标志。
    '' AW_SLIDE：使用滑动类型动画效果，缺省则为滚动动画类型。当使用AW_CENTER标志时，这个标志就被忽略。
    '' AW_BLEND：使用淡入淡出效果。只有当hWnd为顶层窗口的时候才可以使用此标志。
    Public Const AW_HOR_POSITIVE = &H1&
    Public Const AW_HOR_NEGATIVE = &H2&
    Public Const AW_VER_POSITIVE = &H4&
    Public Const AW_VER_NEGATIVE = &H8&
    Public Const AW_CENTER = &H10&
    Public Const AW_HIDE = &H10000&
    Public Const AW_ACTIVATE = &H20000&
    Public Const AW_SLIDE = &H40000&
    Public Const AW_BLEND = &H80000&
    ''' <summary>
    ''' Windows API call for animated show and hide; dwFlags takes the AW_ constants above combined
    ''' with Or, and dwTime is the animation length in milliseconds.
    ''' </summary>
    Public Declare Auto Function AnimateWindow Lib "user32" (ByVal hwnd As IntPtr, ByVal dwTime As Integer, ByVal dwFlags As Integer) As Boolean

#If CONFIG = "Debug" Then
        ''' <summary>
        ''' Both build configurations declare the same connection; SQL_quiry1 and sysinfo open it
        ''' lazily when it is Closed and never close it, so it stays open for the life of the
        ''' process once used.
        ''' </summary>
        Public ConPublic As New SqlConnection(My.Settings.ConnectionString)
        Public MainTableRefresh As Boolean = False
#Else
    Public ConPublic As New SqlConnection(My.Settings.ConnectionString)
    Public MainTableRefresh As Boolean = False
#End If
    ''' <summary>
    ''' Starts False; GetOSVer adds a 64-bit marker when it is True, and getHWFingerPrinter skips
    ''' one warning log when it is True.
    ''' </summary>
    Public is64Bit As Boolean = False
    Public Stopwatch1 As New Stopwatch()
    Public Authority_LevelUp As Boolean = False
    ''' <summary>
    ''' Set by getHWFingerPrinter as the first step of the program's start (MyApplication_Startup),
    ''' so a missing or altered DLL stops the application before anything else runs.
    ''' </summary>
    Public HWFingerPrinterKey As String
    ''' <summary>
    ''' The IIf yields PrintTicketLang1 in both branches (0 when it is 0, the setting otherwise), so
    ''' the constructor always receives the setting itself; updatedatabaseLoop rebuilds this object
    ''' after migrating, and trans reads its FormDayReport fields.
    ''' </summary>
    Public multi_leng_str As New ClassTicketStr(IIf(My.Settings.PrintTicketLang1 = 0, 0, My.Settings.PrintTicketLang1))
    ''' <summary>
    ''' Numeric target version: updatedatabaseLoop keeps calling ChkDbVer while DBver is below this,
    ''' and ChkDbVer treats any value at or above it as up to date.
    ''' </summary>
    Dim finalDbVer As Integer = 20160204

    ''' <summary>
    ''' Two decimals with digit grouping switched on (the last TriState); separators follow the
    ''' current culture, e.g. 1234.5 gives "1,234.50" under an English culture.
    ''' </summary>
    Public Function FormatNumber2(ByVal number As Double) As String
        Return FormatNumber(number, 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
    End Function

    ''' <summary>
    ''' Same as FormatNumber2 but with no decimals, e.g. 1234 gives "1,234" under an English
    ''' culture.
    ''' </summary>
    Public Function FormatNumber0(ByVal number As Double) As String
        Return FormatNumber(number, 0, TriState.UseDefault, TriState.UseDefault, TriState.True)
    End Function

    ''' <summary>
    ''' Reads the whole file into memory and hashes it in one call, so the file must fit in memory;
    ''' a missing or locked file throws to the caller.
    ''' </summary>
    Public Function getFileMd5Hash(filePath As String) As String

        Dim MD5Obj As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
        Dim fileBytes() As Byte = My.Computer.FileSystem.ReadAllBytes(filePath)
        Dim hashBytes() As Byte = MD5Obj.ComputeHash(fileBytes)
        Dim strBuilder As New System.Text.StringBuilder

        ' "x2" gives two lowercase, zero-padded hex digits per byte, so the 16-byte MD5 becomes a
        ' 32-character lowercase string; getHWFingerPrinter compares it with a lowercase literal,
        ' so the case matters.
        For i = 0 To hashBytes.Length - 1
            strBuilder.Append(hashBytes(i).ToString("x2"))
        Next

        getFileMd5Hash = strBuilder.ToString()

    End Function

    ''' <summary>
    ''' Builds the machine identifier in stages: a size and MD5 gate on GetDiskSerial.dll, a value
    ''' from HDiskInfo.GetSerialNumber, a WMI Win32_PhysicalMedia fallback when that is empty or
    ''' throws, and an optional MAC suffix; a hash mismatch or an empty final result logs, shows a
    ''' message and ends the process with End.
    ''' </summary>
    Public Function getHWFingerPrinter() As String

        Try

        Catch ex As Exception
        End Try


        ' The result stays empty when the DLL is absent or its byte length differs, and that empty
        ' value reaches the terminating check at the end of the function.
        getHWFingerPrinter = ""

        If My.Computer.FileSystem.FileExists(AppPath & "\GetDiskSerial.dll") Then

            ' The exact byte length is checked before hashing, so a file of another size skips
            ' every lookup below rather than being hashed.
            If My.Computer.FileSystem.GetFileInfo(AppPath & "\GetDiskSerial.dll").Length = 96256 Then

                Try

                    ' A hash mismatch ends the process at once through End; no later statement in
                    ' the function or the caller runs.
                    If Not getFileMd5Hash(AppPath & "\GetDiskSerial.dll") = "63f50437da8204d95ebe670306e8163b" Then
                        Try
                            ' Logging is wrapped in its own Try because Set_log_sale opens a
                            ' database connection, which may fail this early in start-up, and the
                            ' message and End must still happen.
                            Set_log_sale("0", "(" & My.Computer.Name & ")[系统警告]" & " 系统文件可能已经被篡改，getHWFingerPrinter模块时间戳不正确", 9999)
                        Catch ee As System.Exception
                        End Try

                        MsgBox("系统文件可能已经被篡改，请联系系统供应商。 +34 900000000")
                        End
                    End If

                    Dim LbasL As Short
                    Dim SB As String
                    LbasL = 0
                    SB = "000000000000"
                    ' LbasL and SB are passed to HDiskInfo.GetSerialNumber with SB preset to
                    ' twelve zeros; only the returned value is used afterwards.
                    getHWFingerPrinter = HDiskInfo.GetSerialNumber(LbasL, SB)
                    getHWFingerPrinter = getHWFingerPrinter.Trim()
                    ' Substitutions run in order A to Z, 0 to P, O to P, so a zero and a letter O
                    ' end up as the same character; e.g. "A0O1" becomes "ZPP1".
                    getHWFingerPrinter = getHWFingerPrinter.Replace("A", "Z").Replace("0", "P").Replace("O", "P")

                    ' Three specific results are swapped for a fixed non-empty marker string,
                    ' which still passes the emptiness check at the end.
                    If getHWFingerPrinter = "P6J9CPP47P87" Or getHWFingerPrinter = "4MR1288G" Or getHWFingerPrinter = "66HS353PT" Then getHWFingerPrinter = "盗版可耻"

                    ' When the DLL gave nothing, WMI is queried instead; this fallback also
                    ' replaces B with Y, unlike the DLL path.
                    If getHWFingerPrinter = "" Then
                        Try
                            Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMedia")
                            For Each wmi_HD As ManagementObject In searcher.Get()
                                ' Each media entry overwrites the result, and the loop stops at
                                ' the first non-empty serial; if every serial is empty the result
                                ' is the last (empty) one. A Nothing SerialNumber throws on Trim
                                ' and lands in the catch below.
                                Dim I As String = wmi_HD("SerialNumber").Trim()
                                getHWFingerPrinter = I.ToString.Replace("A", "Z").Replace("B", "Y").Replace("0", "P").Replace("O", "P")
                                If I.Length > 0 Then Exit For
                            Next

                        Catch ex1 As Exception
                            ' Any WMI failure turns on NewHWFingerPrinterMacAdress and saves it,
                            ' so this run and every later run append a MAC address to the
                            ' identifier.
                            My.Settings.NewHWFingerPrinterMacAdress = True
                            My.Settings.Save()
                        End Try
                    End If

                Catch ex As System.Exception

                    ' Reached when the hash or the DLL call throws; the warning is logged only on
                    ' 32-bit, and the same WMI fallback as above is then tried.
                    Try
                        If Not is64Bit Then
                            Set_log_sale("0", "(" & My.Computer.Name & ")[系统警告]" & " getHWFingerPrinter出错：" & ex.Message & ",启用方法2", 9999)
                        End If

                    Catch ee As System.Exception
                    End Try

                    Try
                        Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMedia")
                        For Each wmi_HD As ManagementObject In searcher.Get()
                            Dim I As String = wmi_HD("SerialNumber").Trim()
                            getHWFingerPrinter = I.ToString.Replace("A", "Z").Replace("B", "Y").Replace("0", "P").Replace("O", "P")
                            If I.Length > 0 Then Exit For
                        Next

                    Catch ex1 As Exception
                        My.Settings.NewHWFingerPrinterMacAdress = True
                        My.Settings.Save()
                    End Try

                End Try

                ' Appends "-" and the MAC of the first adapter whose manufacturer isn't Microsoft,
                ' with colons removed, A to Z and B to Y (zeros are kept), e.g. "XYZ" plus
                ' "0A:1B:2C:3D:4E:5F" gives "XYZ-0Z1Y2C3D4E5F".
                If My.Settings.NewHWFingerPrinterMacAdress Then

                    Dim searcher = New ManagementObjectSearcher( _
                      "SELECT MACAddress FROM Win32_NetworkAdapter " + _
                      "WHERE ((MACAddress Is Not NULL) AND (Manufacturer <> 'Microsoft'))")

                    For Each wmi_HD As ManagementObject In searcher.Get()
                        Dim I As String = wmi_HD("MACAddress").ToString().Replace(":", "").ToString().Replace("A", "Z").ToString().Replace("B", "Y")
                        getHWFingerPrinter = getHWFingerPrinter & "-" & I
                        ' The loop stops after the first adapter with a non-empty address; further
                        ' adapters are not appended.
                        If I.Length > 0 Then Exit For
                    Next

                End If

                ' Debug.Print produces output only in debug builds.
                Debug.Print("序列号:" & getHWFingerPrinter)

            End If
        End If

        ' Reached empty when the DLL is missing, has the wrong size, or every lookup yielded
        ' nothing; the process then ends after the log attempt and the message.
        If getHWFingerPrinter.Length = 0 Then
            Try
                Set_log_sale("0", "(" & My.Computer.Name & ")[系统警告]" & " 系统出现严重安全故障，getHWFingerPrinter模块丢失或损坏", 9999)
            Catch ex As System.Exception
            End Try

            MsgBox("系统出现严重安全故障，请联系系统供应商。 +34 900000000")
            End

        End If

    End Function

    Public Sub loginig()
        FormTouchLogin.Show()
    End Sub

    ''' <summary>
    ''' Writes one row to Sys_log_All on a dedicated connection rather than ConPublic, so logging
    ''' does not disturb the shared connection's state; returns "ok" when a row was written and
    ''' "false" when both the insert and the create-and-retry path fail.
    ''' </summary>
    Public Function Set_log_sale(ByVal OrderID As String, ByVal EmployyeAndStatus As String, ByVal SubTotal As Double) As String
        Dim Mysubtotal As String = SubTotal.ToString
        ' An empty OrderID is replaced by 0, which VB converts to the string "0" for the
        ' parameter.
        If OrderID.Length = 0 Then OrderID = 0
        If EmployyeAndStatus Is Nothing Then EmployyeAndStatus = ""
        ' Month, day and hour are not zero-padded and minutes are, and the text is passed as a
        ' string parameter for the datetime column.
        Dim NOWD As String = Format(Now(), "yyyy-M-d H:mm")
        Dim con As New SqlConnection(My.Settings.ConnectionString)
        con.Open()
        Dim myCmd As New SqlCommand
        With myCmd
            .Connection = con
            ' CommandTimeout is in seconds, so this value effectively waits as long as the server
            ' takes.
            .CommandTimeout = 600000
            .Parameters.AddWithValue("@OrderID", OrderID)
            .Parameters.AddWithValue("@OrderDate", NOWD)
            .Parameters.AddWithValue("@Employye", EmployyeAndStatus)
            .Parameters.AddWithValue("@SubTotal", SubTotal)
            Try


                myCmd.CommandText = "INSERT INTO Sys_log_All ([OrderID],[OrderDate],[Employye],[SubTotal]) VALUES (@OrderID,@OrderDate,@Employye,@SubTotal)"

                ' Mail goes out only when notify_syserror and notify_delOrder are both set and the
                ' text contains 出现 or 错误; it is sent synchronously before the insert, so a slow
                ' SMTP server delays the log write.
                If My.Settings.notify_syserror Then
                    If Not EmployyeAndStatus.IndexOf("出现") = -1 Or Not EmployyeAndStatus.IndexOf("错误") = -1 Then
                        If My.Settings.notify_delOrder Then
                            Dim Subject As String = "中讯餐饮系统通知-[出现错误] 店名 " & My.Settings.NAME
                            ' The body includes a fresh getHWFingerPrinter() result, so sending
                            ' this mail reruns the DLL check and WMI lookups.
                            SentMail(Subject, Now() & "--订单号--" & OrderID & " -ERROR- " & EmployyeAndStatus & "<hr>" & getHWFingerPrinter() & "<hr>" & My.Settings.REG & "<hr> ", "admin@mail.example,notify@mail.example")
                        End If
                    End If
                End If

                ' If this insert throws, usually because Sys_log_All doesn't exist yet, the catch
                ' creates the table and repeats the insert with the same parameters.
                .ExecuteNonQuery()
                ' With the Debug setting on, the entry is put in front of the existing text, so
                ' the newest entry is shown first.
                If My.Settings.Debug Then FormDEBUG.Show() : FormDEBUG.RichTextBox1.Text = NOWD & "  [单据号] " & OrderID & " [信息] " & EmployyeAndStatus & vbCrLf & FormDEBUG.RichTextBox1.Text
                Return "ok"
            Catch ex As Exception
                Try
                    ' If the table already exists this CREATE throws and the function returns
                    ' "false" without retrying the insert.
                    myCmd.CommandText = "CREATE TABLE [dbo].[Sys_log_All]([ID] [int] IDENTITY(1,1) NOT NULL,[OrderID] [int] NULL,[OrderDate] [datetime] NULL,[Employye] [ntext] NULL,[SubTotal] [money] NULL) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]"
                    myCmd.ExecuteNonQuery()
                    myCmd.CommandText = "INSERT INTO Sys_log_All ([OrderID],[OrderDate],[Employye],[SubTotal]) VALUES (@OrderID,@OrderDate,@Employye,@SubTotal)"
                    myCmd.ExecuteNonQuery()
                    Return "ok"
                Catch ex2 As Exception
                    Return "false"
                End Try
            Finally
                ' Finally runs on every path, including the Return statements above, so the
                ' dedicated connection is always closed.
                con.Close()

            End Try
        End With
    End Function

    ''' <summary>
    ''' Runs one SQL statement on the shared ConPublic, opening it when closed and leaving it open.
    ''' With no_msg True it returns the first column of the first row as text, or "" when there is
    ''' no row or execution fails; with no_msg False the scalar is discarded and "" comes back.
    ''' Other failures return "错误" plus the message, and empty input returns "false".
    ''' </summary>
    Public Function SQL_quiry1(ByVal Sql_str As String, Optional ByVal no_msg As Boolean = False) As String
        If Sql_str.Length = 0 Then Return "false"
        Try
            ' DoEvents lets the UI process pending messages before each statement, which keeps
            ' forms responsive during long migration runs.
            My.Application.DoEvents()
            Try

                If ConPublic.State = ConnectionState.Closed Then ConPublic.Open()

                Dim MyCmd As New SqlCommand
                Dim myerror As String = ""
                Dim myWarning As String = ""


                MyCmd.Connection = ConPublic
                MyCmd.CommandTimeout = 600000
                MyCmd.CommandText = Sql_str
                MyCmd.CommandType = CommandType.Text
                Dim kk As Object = ""

                ' Callers that need a value (version reads, ID lookups) pass no_msg True; errors
                ' on this path are swallowed and leave kk as "".
                If no_msg Then
                    Try
                        kk = MyCmd.ExecuteScalar()
                        If kk IsNot Nothing Then
                            ' A DBNull scalar turns into "" through ToString, so a NULL column and
                            ' a missing row look the same to callers.
                            kk = kk.ToString
                        Else
                            kk = ""
                        End If

                    Catch ex As Exception
                    End Try

                Else
                    ' This path throws on SQL errors, which the outer catch turns into error text;
                    ' callers such as SQLUpdateOld rely on that to carry on past statements that
                    ' fail.
                    MyCmd.ExecuteScalar()
                End If

                Return kk.ToString
            Catch eee As Exception
                Return "错误" & eee.Message
            End Try
        Catch ex As Exception
            Return "false"
        End Try
    End Function

    ''' <summary>
    ''' Builds an HTML mail: the caller's body plus operator, time, shop phone, the executable's
    ''' last-write day/month/year as a build stamp, the DB version, OS name, public IP from GetIP
    ''' and the registration settings. Returns True only when Send completes without throwing.
    ''' </summary>
    Public Function SentMail(Optional ByVal SubjectStr As String = "這是主旨", Optional ByVal BodyStr As String = "信件內容", Optional ByVal mailRecipeter As String = "notify@mail.example") As Boolean
        BodyStr = BodyStr & vbCr & " 操作员 " & EmployeName & "<hr>" & Now() & "<hr>"
        BodyStr = BodyStr & vbCr & vbCr & vbCr & "-----------------------" & My.Settings.Phone & "--------------------------------"
        BodyStr = BodyStr & vbCr & "Build " & My.Computer.FileSystem.GetFileInfo(AppPath & "\RestauranteSQL.exe").LastWriteTime.Day & "/" & My.Computer.FileSystem.GetFileInfo(AppPath & "\RestauranteSQL.exe").LastWriteTime.Month & "/" & My.Computer.FileSystem.GetFileInfo(AppPath & "\RestauranteSQL.exe").LastWriteTime.Year
        Try
            ' SQL_quiry1 with no_msg True returns "" rather than throwing when SysInfo is missing,
            ' so the body then ends with "N-".
            BodyStr = BodyStr + vbCrLf + "数据库版本 N" & "-" & SQL_quiry1("SELECT  top(1) DBver  FROM SysInfo", True)
        Catch ex As System.Exception
        End Try

        BodyStr = BodyStr + vbCrLf + "Windows " & GetOSVersionText()
        ' GetIP makes a network download, so each mail also waits on that request; it returns ""
        ' when the request fails.
        BodyStr = BodyStr + vbCrLf + "IP" + "  " + GetIP()
        BodyStr = BodyStr + vbCrLf + " REG CIF :" & My.Settings.NAME & "<br> REG KEY :" & My.Settings.REG

        ' CR+LF pairs are turned into one <br> before lone CRs are, so a pair does not produce two
        ' breaks; lone LFs are left as they are.
        BodyStr = BodyStr.Replace(CTR1, "<br>")
        BodyStr = BodyStr.Replace(CTR2, "<br>")

        Dim MailMSI As New MailMessage
        With MailMSI
            .IsBodyHtml = True
            .BodyEncoding = System.Text.Encoding.UTF8
            .Body = BodyStr
            .Subject = SubjectStr
            .SubjectEncoding = System.Text.Encoding.UTF8
            ' Empty mailID falls back to a default sender address; the same fallback feeds the
            ' SMTP credentials below so sender and login match.
            .From = New System.Net.Mail.MailAddress(IIf(My.Settings.mailID.Length = 0, "notify@mail.example", My.Settings.mailID), "中讯商业管理软件")
            .DeliveryNotificationOptions = DeliveryNotificationOptions.OnSuccess
            .Priority = MailPriority.Normal
            ' MailAddressCollection.Add accepts a comma-separated list, which is how Set_log_sale
            ' passes two recipients in one string.
            .To.Add(mailRecipeter)

        End With

        Dim sms As New SmtpClient
        With sms
            .DeliveryMethod = SmtpDeliveryMethod.Network
            .Credentials = New NetworkCredential(CStr(IIf(My.Settings.mailID.Length = 0, "notify@mail.example", My.Settings.mailID)), CStr(IIf(My.Settings.mailPW.Length = 0, "YOUR_MAIL_PASSWORD", My.Settings.mailPW)))
            ' Port 587 with EnableSsl uses STARTTLS; the host falls back to smtp.gmail.com when
            ' mailSmtp is empty.
            .Host = IIf(My.Settings.mailSmtp.Length = 0, "smtp.gmail.com", My.Settings.mailSmtp)
            .Port = 587
            .EnableSsl = True
        End With
        Try
            sms.Send(MailMSI)
            Return True
        Catch ex As SmtpException
            Return False
        Catch ex As System.Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Downloads the public IP text into a temp file, reads it and deletes it; returns "" on any
    ''' failure, and the text is returned as the service sent it, without trimming.
    ''' </summary>
    Public Function GetIP() As String
        GetIP = ""

        Try
            Dim s As String = AppTempPath & "\myip.txt"

            Try
                ' A leftover file is removed first because My.Computer.Network.DownloadFile
                ' without an overwrite argument throws when the target exists.
                If My.Computer.FileSystem.FileExists(s) Then My.Computer.FileSystem.DeleteFile(s, Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            Catch ex As System.Exception
            End Try

            My.Computer.Network.DownloadFile("http://rennono.example/ip/", s)
            GetIP = My.Computer.FileSystem.ReadAllText(s)
            My.Computer.FileSystem.DeleteFile(s, Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        Catch ex As System.Exception
        End Try

    End Function

    ''' <summary>
    ''' Rewrites the status cell of every row in place, from the stored Chinese value to Spanish,
    ''' only when the UI culture tag is exactly es-ES; zh-CN and every other culture leave values
    ''' untouched.
    ''' </summary>
    Public Sub transStatus(ByVal DataGridView As DataGridView, ByVal cell As String)
        For i As Integer = 0 To DataGridView.RowCount - 1
            Try
                ' A row whose cell is Nothing throws on ToString and is skipped by the per-row
                ' Try, so one bad row doesn't stop the rest.
                Dim myStatus As String = DataGridView.Rows(i).Cells(cell).Value.ToString

                Select Case System.Threading.Thread.CurrentThread.CurrentUICulture.IetfLanguageTag
                    Case "zh-CN"


                    Case "es-ES"
                        ' Values outside these five keep their original text.
                        Select Case myStatus
                            Case "结账中"
                                DataGridView.Rows(i).Cells(cell).Value = "Pagando"
                            Case "服务中"
                                DataGridView.Rows(i).Cells(cell).Value = "Pendiente"
                            Case "已结账"
                                DataGridView.Rows(i).Cells(cell).Value = "Pagado"
                            Case "被注销"
                                DataGridView.Rows(i).Cells(cell).Value = "Borrado"
                            Case "未开单"
                                DataGridView.Rows(i).Cells(cell).Value = "Cancelado"
                        End Select


                End Select

            Catch ex As System.Exception
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Swaps the Spanish payment labels for the translated texts in multi_leng_str when those are
    ''' non-empty, then removes every space, including spaces inside the replacements; e.g. "Dinero
    ''' 10" with FormDayReport8_txt "Cash" gives "Cash10".
    ''' </summary>
    Public Function trans(ByVal str_org As String) As String
        If multi_leng_str.FormDayReport8_txt.Length > 0 Then str_org = str_org.Replace("Dinero", multi_leng_str.FormDayReport8_txt)
        If multi_leng_str.FormDayReport9_txt.Length > 0 Then str_org = str_org.Replace("VISA", multi_leng_str.FormDayReport9_txt)
        If multi_leng_str.FormDayReport10_txt.Length > 0 Then str_org = str_org.Replace("Otros", multi_leng_str.FormDayReport10_txt)
        Return str_org.Replace(" ", "")
    End Function
    ''' <summary>
    ''' Resolves a DDNS name to a SQL Server connection target "&lt;ip&gt;\sqlexpress,&lt;port&gt;";
    ''' the Boolean False returned on failure reaches callers as the text "False".
    ''' </summary>
    Public Function ddns2Con(ByVal DDNS_Name As String) As String
        Try
            Dim Ping_result As Boolean = False
            Try
                ' A failed or throwing ping leaves Ping_result False, which shows a message and
                ' stops before any download.
                Ping_result = My.Computer.Network.Ping("rennono.example")
            Catch ex As System.Exception

            End Try

            If Not Ping_result Then
                MsgBox("DDNS服务器无法连接，请稍候再试。", MsgBoxStyle.Information, "DDNS网络故障")
                Return False
            End If


            Dim s As String = AppTempPath & "\testddns.txt"

            Try
                ' The old file is deleted because DownloadFile without overwrite throws when the
                ' target exists.
                If My.Computer.FileSystem.FileExists(s) Then My.Computer.FileSystem.DeleteFile(s, Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            Catch ex As System.Exception
            End Try
            Dim link As String = "http://dvr.rennono.example/sql/?user=" & DDNS_Name
            Dim myport As String = "1433"
            ' Port priority: the part after a comma in DDNS_Name, else RemotePort when positive,
            ' else 1433.
            If My.Settings.RemotePort > 0 Then myport = CStr(My.Settings.RemotePort)

            ' IndexOf(",") > 0 means a comma in the first position is not treated as a separator;
            ' e.g. "shop,1500" queries user "shop" with port "1500".
            If DDNS_Name.IndexOf(",") > 0 Then
                myport = DDNS_Name.Substring(DDNS_Name.IndexOf(",") + 1, DDNS_Name.Length - DDNS_Name.IndexOf(",") - 1)
                link = "http://dvr.rennono.example/sql/?user=" & DDNS_Name.Substring(0, DDNS_Name.IndexOf(","))
            End If

            My.Computer.Network.DownloadFile(link, s)
            Dim myip As String = My.Computer.FileSystem.ReadAllText(s)
            ' Anything from the first colon on is dropped, e.g. a response "abc:xyz" keeps "abc";
            ' a colon at position 0 is left in place.
            If myip.IndexOf(":") > 0 Then myip = myip.Substring(0, myip.IndexOf(":"))
            Return myip & "\sqlexpress" & "," & myport
        Catch ex As System.Exception
            Return False
        End Try
    End Function

    Public Function sysinfo() As String
        sysinfo = ""
        Try
            If ConPublic.State = ConnectionState.Closed Then ConPublic.Open()
            Dim MyCmd As New SqlCommand
            Dim myerror As String = ""

            MyCmd.Connection = ConPublic
            MyCmd.CommandTimeout = 600000
            Dim kk As Object = ""
            MyCmd.CommandType = CommandType.Text
            MyCmd.CommandText = "SELECT        SERVERPROPERTY('edition')"

            kk = MyCmd.ExecuteScalar()
            If kk IsNot Nothing Then myerror = kk.ToString

            MyCmd.CommandText = "SELECT       SERVERPROPERTY('productlevel')"
            kk = MyCmd.ExecuteScalar()
            ' Edition and product level share one line; @@version follows on a new line and
            ' "DBsize:" is appended directly after it.
            If kk IsNot Nothing Then myerror = myerror & " " & kk.ToString

            MyCmd.CommandText = "Select   @@version"
            kk = MyCmd.ExecuteScalar()
            If kk IsNot Nothing Then myerror = myerror & vbCrLf & kk.ToString

            MyCmd.CommandText = "select size from sysfiles   where name='res_data_dat'"
            kk = MyCmd.ExecuteScalar()
            ' The size value is divided by 100 and labelled MB, e.g. 12800 shows "DBsize:128MB";
            ' this line also calls getHWFingerPrinter, which can end the process if the DLL check
            ' fails.
            If kk IsNot Nothing Then myerror = myerror & "DBsize:" & CInt(kk) / 100 & "MB" & vbCrLf & getHWFingerPrinter()




            ' Process names are matched without the ".exe" extension, so it is removed before
            ' GetProcessesByName; the count includes this process, so it is at least 1.
            Dim MyAppName As String = Process.GetCurrentProcess.MainModule.FileName.Replace(AppPath & "\", "").Replace(".exe", "")

            Dim My_processCount As Integer = Process.GetProcessesByName(MyAppName).Length
            sysinfo = myerror & CTR1 & "进程:" & My_processCount & CTR1 & Process.GetCurrentProcess.MainModule.FileName & CTR1 & GetOSVer()
            GC.Collect()
        Catch ex As Exception
        End Try

    End Function
    ''' <summary>
    ''' Maps Platform and version numbers to a Windows name. For NT the major version minus 3 picks
    ''' the branch: 5.0, 5.1 and 5.2 give 2000, XP and 2003, and every 6.x gives "Vista/Win7/2008";
    ''' e.g. 5.1 gives Major-3 = 2, minor 1, hence "XP". Any combination without a case falls
    ''' through to "Unknown".
    ''' </summary>
    Public Function GetOSVersionText() As String
        Dim version As Version = System.Environment.OSVersion.Version()
        Select Case CInt(System.Environment.OSVersion.Platform)
            Case PlatformID.Win32S
                Return "3.1"

            Case PlatformID.Win32Windows
                Select Case CInt(version.Minor())
                    Case 0
                        Return "95"
                    Case 10
                        Return "98"
                    Case 90
                        Return "Me"
                    ' An unmatched minor version exits the Select without returning and reaches
                    ' "Unknown" at the end.
                    Case Else

                End Select

            Case PlatformID.Win32NT
                Select Case CInt((version.Major() - 3))
                    Case 0
                        Return "NT 3.51"
                    Case 1
                        Return "NT 4.0"
                    Case 2
                        Select Case CInt(version.Minor())
                            Case 0
                                Return "2000"
                            Case 1
                                Return "XP"
                            Case 2
                                Return "2003"
                            Case Else

                        End Select

                    Case 3
                        Return "Vista/Win7/2008"
                    Case Else

                End Select
            Case PlatformID.WinCE
                ' For CE the numeric version is returned, e.g. 5.0 gives "CE 5.0".
                Return ("CE " & CInt(version.Major()).ToString() & "." & CInt(version.Minor).ToString())

            Case Else

        End Select
        Return "Unknown"
    End Function

    ''' <summary>
    ''' Adds a 64-bit marker only when is64Bit is True, followed by the logical processor count from
    ''' Environment.ProcessorCount.
    ''' </summary>
    Public Function GetOSVer() As String
        Dim osText As String = GetOSVersionText()
        If is64Bit Then
            Return "OS:" & osText & " " & "64位" & " CPU数:" & Environment.ProcessorCount
        Else
            Return "OS:" & osText & " CPU数:" & Environment.ProcessorCount
        End If
    End Function
    ''' <summary>
    ''' Encodes ticket text into a query string for the online print service and returns getReg's
    ''' answer, the response body or "F". Line breaks become a literal backslash-n and spaces become
    ''' %20, with no other escaping, e.g. "A B" CR+LF "C" becomes "A%20B\nC".
    ''' </summary>
    Public Function PiPrint(ByVal print As String) As String
        Dim str2 As String = CTR1
        print = print.Replace(CTR1, "\n")
        print = print.Replace(str2, "\n")
        ' After the CR+LF pairs are gone only lone CRs are left for this replace; lone LFs are
        ' sent unchanged.
        print = print.Replace(CTR2, "\n")
        print = print.Replace(" ", "%20")
        print = "http://rennono.example/app/printonline/add.php?MM_insert=add&sn=" & My.Settings.PrinterPiSerial & "&print=1&print_txt=" & print
        Return getReg(print)
    End Function

    ''' <summary>
    ''' Despite the parameter name, ip is a complete URL fetched with a GET; returns the body, or
    ''' "F" when the network is down, the body is empty or anything throws.
    ''' </summary>
    Public Function getReg(ByVal ip As String) As String
        Try

            If My.Computer.Network.IsAvailable = False Then
                Return "F"
            End If
            Dim strURL As String = ip
            Dim strReq As String = Nothing
            With HttpWebRequest.Create(strURL)
                Dim StResponseStream As Stream, _
                myResponse As HttpWebResponse = .GetResponse()
                StResponseStream = myResponse.GetResponseStream
                ' Encoding.Default is the system ANSI code page on .NET Framework, so the body is
                ' decoded with the machine's locale settings rather than the response's declared
                ' charset.
                Dim mySreamReader As New StreamReader(StResponseStream, System.Text.Encoding.Default)
                strReq = mySreamReader.ReadToEnd()
                StResponseStream.Close()

                If strReq.Length = 0 Then
                    System.Windows.Forms.Application.DoEvents()
                    Return "F"
                Else
                    Return strReq

                End If

            End With
        Catch ex As Exception
            Return "F"
        End Try
    End Function

#If VIP_SQL = "True" Then

    Public Sub updatedatabase()

        updatedatabaseLoop()

    End Sub

    ''' <summary>
    ''' Drives ChkDbVer until DBver is numeric and at least finalDbVer; each call advances at most
    ''' one step and stores the new value in the global DBver, so the loops end only when the chain
    ''' reaches the target.
    ''' </summary>
    Public Sub updatedatabaseLoop(Optional ByRef constr As String = "")


        ChkDbVer(False)
        DBver = SQL_quiry1("SELECT  top(1) DBver  FROM      SysInfo", True)
        ' Non-numeric versions, such as dotted ones or a missing table, are handled here; each
        ' ChkDbVer call rewrites DBver to the next value in the chain.
        Do While Not IsNumeric(DBver)
            ChkDbVer(False)
        Loop

        ' Numeric versions below finalDbVer advance one branch per call: the Else branch and each
        ' date-like branch write the version the next branch tests, until the value equals
        ' finalDbVer.
        Do While CDbl(DBver) < finalDbVer
            ChkDbVer(False)
        Loop

        ' Rebuilt after migrating, with the same argument rule as the field's initializer.
        multi_leng_str = New ClassTicketStr(IIf(My.Settings.PrintTicketLang1 = 0, 0, My.Settings.PrintTicketLang1))
    End Sub

    ''' <summary>
    ''' Reads DBver, applies the single migration step for that value, then writes the following
    ''' version with an UPDATE guarded by IF EXISTS. SQL_quiry1 turns most SQL failures into return
    ''' text, so a failing ALTER does not stop the version from advancing; only exceptions thrown
    ''' here, e.g. from CDbl, reach the catch and SQLUpdateOld.
    ''' </summary>
    Public Sub ChkDbVer(Optional ByVal repeat As Boolean = False)

        Try
            DBver = SQL_quiry1("SELECT  top(1) DBver  FROM      SysInfo", True)



            ' One specific numeric version is excluded here so that it falls to its own ElseIf
            ' branch below instead of the numeric chain.
            If IsNumeric(DBver) And DBver <> "20121010" Then

                If CDbl(DBver) >= finalDbVer Then
                    If repeat Then
                        ' When repeat is True and the database is current, answering No stores the
                        ' non-numeric 'w', so the next call takes the SQLUpdateOld path and the
                        ' whole chain runs again from its start.
                        If MsgBox("数据库已经是最新版本！" & vbCrLf & "确定退出" & vbCrLf & "选 否 可以再次执行升级", MsgBoxStyle.YesNo, "数据库升级") = MsgBoxResult.Yes Then Exit Sub


                        SQL_quiry1("IF EXISTS (SELECT  DBver  FROM SysInfo) UPDATE  SysInfo  SET    DBver = 'w'")
                    Else
                        Exit Sub
                    End If
                    Exit Sub
                ElseIf DBver = "20160203" Then
                    Try
                        SQL_quiry1("ALTER TABLE ExpenseIncomeText ADD PRIMARY KEY (ExpenseIncomeID)")
                        SQL_quiry1("ALTER TABLE ExpenseIncome ADD PRIMARY KEY (ID)")
                    Catch ex As Exception

                    End Try
                    SQL_quiry1("IF EXISTS (SELECT  DBver  FROM SysInfo) UPDATE  SysInfo  SET    DBver = '20160204'")

                ElseIf DBver = "20160202" Then
                    Try
                        SQL_quiry1("CREATE TABLE [TransString]([ID] [int] IDENTITY(1,1) NOT NULL,[String1] [ntext] NULL,[String2] [ntext] NULL,[String3] [ntext] NULL,[String4] [ntext] NULL,[String5] ntext,[String6] ntext,[String7] ntext,[String8] ntext,[String9] ntext,[String10] ntext,[String11] ntext,[String12] ntext,[String13] ntext) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]")
                        SQL_quiry1("ALTER TABLE TransString ADD PRIMARY KEY (ID)")
                    Catch ex As Exception

                    End Try

                    SQL_quiry1("IF EXISTS (SELECT  DBver  FROM SysInfo) UPDATE  SysInfo  SET    DBver = '20160203'")

                ElseIf DBver = "20160201" Then
                    SQL_quiry1("DROP VIEW [OrderingMain]")
                    SQL_quiry1("CREATE VIEW [OrderingMain] AS SELECT CASE WHEN dbo.Customers.Phone IS NULL THEN Orders.CustomerID ELSE dbo.Customers.Phone END AS Phone, Orders.CustomerID, Orders.Status, Orders.OrderID, Orders.Body, Customers.CompanyName FROM   Orders LEFT OUTER JOIN  Customers ON Orders.CustomerID = Customers.CustomerID WHERE (Orders.Status = '结账中') OR  (Orders.Status = '服务中') OR (Orders.Status IS NULL)")

                    SQL_quiry1("IF  EXISTS (SELECT * FROM sys.views WHERE object_id = OBJECT_ID(N'[dbo].[Order Subtotals Day]')) DROP VIEW [dbo].[Order Subtotals Day]")

                    SQL_quiry1("CREATE VIEW dbo.[Order Subtotals Day] AS SELECT  TOP (100) PERCENT dbo.Orders.RequiredDate, dbo.Customers.CompanyName, dbo.Orders.Discount, dbo.Orders.FacturaID," _
& "dbo.Orders.AlbaranID, dbo.Orders.PayMode, dbo.Orders.Status, dbo.Orders.Final, dbo.Orders.Del, dbo.Customers.CustomerID, dbo.Orders.Employe, dbo.Orders.Body, dbo.Orders.SubTotal, " _
& "dbo.Orders.OrderDate, dbo.Orders.OrderID FROM     dbo.Customers RIGHT OUTER JOIN dbo.Orders ON dbo.Customers.Phone = dbo.Orders.CustomerID GROUP BY dbo.Orders.RequiredDate, " _
& "dbo.Customers.CompanyName, dbo.Orders.Discount, dbo.Orders.FacturaID, dbo.Orders.AlbaranID,dbo.Orders.PayMode, dbo.Orders.Status, dbo.Orders.Final, dbo.Orders.Del, dbo.Customers.CustomerID, " _
& "dbo.Orders.Employe, dbo.Orders.Body, dbo.Orders.SubTotal, dbo.Orders.OrderDate, dbo.Orders.OrderID ORDER BY dbo.Orders.RequiredDate, dbo.Orders.OrderID")

                    SQL_quiry1("IF EXISTS (SELECT  DBver  FROM SysInfo) UPDATE  SysInfo  SET    DBver = '20160202'")

                ElseIf DBver = "20150826" Then
                    ' New bit columns get defaults, then are set explicitly: category 1 prints on
                    ' the first cook ticket and category 2 on the second.
                    SQL_quiry1("alter table [Categories] add PrintCookTicket [bit] default 0")
                    SQL_quiry1("update [Categories] set PrintCookTicket = 1 where CategoryID=1")
                    SQL_quiry1("update [Categories] set PrintCookTicket = 0 where CategoryID<>1")

                    SQL_quiry1("alter table [Categories] add PrintCookTicket2 [bit] default 0")
                    SQL_quiry1("update [Categories] set PrintCookTicket2 = 1 where CategoryID=2")
                    SQL_quiry1("update [Categories] set PrintCookTicket2 = 0 where CategoryID<>1 and CategoryID<>2")
                    SQL_quiry1("IF EXISTS (SELECT  DBver  FROM SysInfo) UPDATE  SysInfo  SET    DBver = '20160201'")

                Else
                    ' Any other numeric value below the target lands here, including the one
                    ' written by the dotted-version branch, and starts the numeric chain.
                    SQL_quiry1("alter table [Orders] add PrintedNoChgOrdersDetails [nvarchar](800) NULL,txtInvoice [nvarchar](150) NULL")
                    SQL_quiry1("IF EXISTS (SELECT  DBver  FROM SysInfo) UPDATE  SysInfo  SET    DBver = '20150826'")
                End If
                '======================================================新版数据库更新

            ElseIf DBver = "12.12.16" Or DBver = "13.03.08" Or DBver = "13.09.23" Or DBver = "13.09.26" Or DBver = "13.11.14" Then
                SQL_quiry1("IF EXISTS (SELECT  DBver  FROM SysInfo) UPDATE  SysInfo  SET    DBver = '150112'")
                Exit Sub
            ElseIf DBver = "12.10.26" Then
                ' Answering No leaves DBver unchanged, so updatedatabaseLoop calls again and the
                ' prompt reappears until the user confirms.
                If MsgBox("请确定当前没有台号正在使用！且日报表已经打印！" & vbCrLf & "确定" & vbCrLf, MsgBoxStyle.YesNo, "数据库升级") = MsgBoxResult.No Then Exit Sub
                ' Drops and re-adds ID as an identity column, which renumbers every existing Order
                ' Details row from 1.
                SQL_quiry1("alter table [Order Details] drop column ID")
                SQL_quiry1("alter table [Order Details] add ID int identity(1,1)")
                SQL_quiry1("IF EXISTS (SELECT  DBver  FROM SysInfo) UPDATE  SysInfo  SET    DBver = '13.03.08'")
                Exit Sub
            ElseIf DBver = "20121010" Then
                SQL_quiry1("alter   table   Products   ALTER COLUMN   UnitsInStock numeric(18, 2) NULL")
                SQL_quiry1("alter   table   Products   ALTER COLUMN   ReorderLevel numeric(18, 2) NULL")
                SQL_quiry1("IF EXISTS (SELECT  DBver  FROM SysInfo) UPDATE  SysInfo  SET    DBver = '12.10.26'")
                Exit Sub

            ElseIf DBver.IndexOf("VIP 2012 Touch") >= 0 Then
                ' The version is updated before the view is rebuilt, so a failing DROP or CREATE
                ' doesn't stop the chain from advancing.
                SQL_quiry1("IF EXISTS (SELECT  DBver  FROM SysInfo) UPDATE  SysInfo  SET    DBver = '20121010'")
                SQL_quiry1("DROP VIEW [OrderingMain]")
                SQL_quiry1("CREATE VIEW [OrderingMain] AS SELECT Customers.Phone, Orders.CustomerID, Orders.Status, Orders.OrderID, Orders.Body, Customers.CompanyName FROM   Orders INNER JOIN  Customers ON Orders.CustomerID = Customers.CustomerID WHERE (Orders.Status = '结账中') OR  (Orders.Status = '服务中') OR (Orders.Status IS NULL)")
            Else
                SQLUpdateOld()

            End If

        Catch ex As Exception
            SQLUpdateOld()
        End Try
    End Sub

    ''' <summary>
    ''' Runs a fixed batch of schema statements, each through SQL_quiry1 without no_msg, so a
    ''' statement that fails (e.g. the object already exists) returns error text and the next one
    ''' still runs. It ensures SysInfo exists with a row and then sets the version that ChkDbVer's
    ''' dotted branch handles next.
    ''' </summary>
    Public Sub SQLUpdateOld()
        SQL_quiry1("DROP VIEW [OrderingMain]")
        SQL_quiry1("CREATE VIEW [OrderingMain] AS SELECT Customers.Phone, Orders.CustomerID, Orders.Status, Orders.OrderID, Orders.Body, Customers.CompanyName FROM   Orders INNER JOIN  Customers ON Orders.CustomerID = Customers.CustomerID WHERE (Orders.Status = '结账中') OR  (Orders.Status = '服务中') OR (Orders.Status IS NULL)")
        SQL_quiry1("alter table [Order Details] alter column Quantity numeric(18, 2) null")
        SQL_quiry1("alter   table   [dbo].[Order Details] drop [PK_Order Details] ")
        SQL_quiry1("alter   table   ExpenseIncome   add  Quantity [int] NULL ")
        SQL_quiry1("IF  EXISTS (SELECT * FROM sys.views WHERE object_id = OBJECT_ID(N'[dbo].[Order Subtotals Day]')) DROP VIEW [dbo].[Order Subtotals Day]")
        SQL_quiry1("CREATE VIEW dbo.[Order Subtotals Day] AS SELECT  TOP (100) PERCENT dbo.Orders.RequiredDate, dbo.Customers.CompanyName, dbo.Orders.Discount, dbo.Orders.FacturaID," _
        & "dbo.Orders.AlbaranID, dbo.Orders.PayMode, dbo.Orders.Status, dbo.Orders.Final, dbo.Orders.Del, dbo.Customers.CustomerID, dbo.Orders.Employe, dbo.Orders.Body, dbo.Orders.SubTotal, " _
        & "dbo.Orders.OrderDate, dbo.Orders.OrderID FROM       dbo.Customers INNER JOIN               dbo.Orders ON dbo.Customers.Phone = dbo.Orders.CustomerID GROUP BY dbo.Orders.RequiredDate, " _
        & "dbo.Customers.CompanyName, dbo.Orders.Discount, dbo.Orders.FacturaID, dbo.Orders.AlbaranID, " _
        & "                 dbo.Orders.PayMode, dbo.Orders.Status, dbo.Orders.Final, dbo.Orders.Del, dbo.Customers.CustomerID, dbo.Orders.Employe, " _
        & "                 dbo.Orders.Body, dbo.Orders.SubTotal, dbo.Orders.OrderDate, dbo.Orders.OrderID ORDER BY dbo.Orders.RequiredDate, dbo.Orders.OrderID")
        SQL_quiry1("CREATE TABLE [dbo].[Orders_hitory](" & vbTab & "[OrderID] [int] NOT NULL," & vbTab & "[CustomerID] [nvarchar](255) NULL," & vbTab & "[OrderDate] [smalldatetime] NULL," & vbTab & "[OrderTime] [smalldatetime] NULL," & vbTab & "[FacturaID] [int] NULL," & vbTab & "[RequiredDate] [smalldatetime] NULL," & vbTab & "[ShippedDate] [smalldatetime] NULL," & vbTab & "[Remark] [ntext] NULL," & vbTab & "[SubTotal] [money] NULL," & vbTab & "[PayMode] [nvarchar](50) NULL," & vbTab & "[Cash] [money] NULL," & vbTab & "[VISA] [money] NULL," & vbTab & "[PayOthers] [money] NULL," & vbTab & "[Body] [int] NULL, CONSTRAINT [PK_Orders_hitory] PRIMARY KEY CLUSTERED (" & vbTab & "[OrderID] ASC)WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]")
        SQL_quiry1("CREATE TABLE [dbo].[Orders_hitory_Details]([OrderID] [int] NULL,[UserCode]  [nvarchar](128) NULL," & vbTab & "[ProductName] [nvarchar](128) NULL," & vbTab & "[UnitPrice] [money] NOT NULL,[Quantity] [int] NOT NULL,[Discount] [real] NOT NULL,[Tax] [real] NULL)")
        SQL_quiry1("UPDATE   Products   SET Discount = 0   WHERE (Discount IS  NULL)")
        SQL_quiry1("CREATE TABLE [dbo].[CustomerPayDelay]([id] [int] IDENTITY(1,1) NOT NULL,[RequiredDate] [smalldatetime] NOT NULL,[OrderID] [int] NOT NULL,[CustomerID] [int] NOT NULL,[CompanyName] [nvarchar](50) NULL,[SubTotal] [money] NOT NULL,[Employe] [varchar](50) NOT NULL,[Remark] [ntext] NULL,[Paid] [money] NULL,CONSTRAINT [PK_CustomerPayDelay] PRIMARY KEY CLUSTERED ([id] ASC)WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]")
        SQL_quiry1("CREATE TABLE [dbo].[CustomerPayList]([id] [int] IDENTITY(1,1) NOT NULL,[Date] [smalldatetime] NOT NULL,[Paid] [money] NOT NULL,CONSTRAINT [PK_CustomerPayList] PRIMARY KEY CLUSTERED ([id] ASC)WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]) ON [PRIMARY]")
        SQL_quiry1("CREATE TABLE [dbo].[Orders_pay_delay](" & vbTab & "[OrderID] [int] NOT NULL," & vbTab & "[CustomerID] [nvarchar](255) NULL," & vbTab & "[OrderDate] [smalldatetime] NULL," & vbTab & "[OrderTime] [smalldatetime] NULL," & vbTab & "[FacturaID] [int] NULL," & vbTab & "[RequiredDate] [smalldatetime] NULL," & vbTab & "[ShippedDate] [smalldatetime] NULL," & vbTab & "[Remark] [ntext] NULL," & vbTab & "[SubTotal] [money] NULL," & vbTab & "[PayMode] [nvarchar](50) NULL," & vbTab & "[Cash] [money] NULL," & vbTab & "[VISA] [money] NULL," & vbTab & "[PayOthers] [money] NULL," & vbTab & "[Body] [int] NULL, CONSTRAINT [PK_Orders_hitory] PRIMARY KEY CLUSTERED (" & vbTab & "[OrderID] ASC)WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]")
        SQL_quiry1("CREATE TABLE [dbo].[Orders_pay_delay_Details]([OrderID] [int] NULL,[UserCode]  [nvarchar](128) NULL," & vbTab & "[ProductName] [nvarchar](128) NULL," & vbTab & "[UnitPrice] [money] NOT NULL,[Quantity] [int] NOT NULL,[Discount] [real] NOT NULL,[Tax] [real] NULL)")
        SQL_quiry1("CREATE TABLE [dbo].[SysInfo]([DBver] [ntext] NULL,[INVOICE_PERCENTN] [int] NULL) ON [PRIMARY]")
        ' The placeholder row is inserted only when SysInfo is empty, so the final UPDATE has a
        ' row to change.
        SQL_quiry1("IF  not EXISTS (SELECT  DBver  FROM SysInfo)  INSERT INTO SysInfo (DBver)  VALUES   ('2010')")
        SQL_quiry1("alter table [Order Details] alter column Quantity numeric(18, 2) null")
        SQL_quiry1("DROP VIEW [OrderingMain]")
        SQL_quiry1("CREATE VIEW [OrderingMain] AS SELECT CASE WHEN dbo.Customers.Phone IS NULL THEN Orders.CustomerID ELSE dbo.Customers.Phone END AS Phone, Orders.CustomerID, Orders.Status, Orders.OrderID, Orders.Body, Customers.CompanyName FROM   Orders LEFT OUTER JOIN  Customers ON Orders.CustomerID = Customers.CustomerID WHERE (Orders.Status = '结账中') OR  (Orders.Status = '服务中') OR (Orders.Status IS NULL)")
        SQL_quiry1("alter   table   Products   ALTER COLUMN   UnitsInStock numeric(18, 2) NULL")
        SQL_quiry1("alter   table   Products   ALTER COLUMN   ReorderLevel numeric(18, 2) NULL")
        ' This value sends the next ChkDbVer call to the confirmation branch, which also replaces
        ' the Order Details ID column.
        SQL_quiry1("IF EXISTS (SELECT  DBver  FROM SysInfo) UPDATE  SysInfo  SET    DBver = '12.10.26'")
        Exit Sub
    End Sub
#End If


    ''' <summary>
    ''' Formats a numeric string with two decimals and grouping; Nothing or "" format as zero, e.g.
    ''' "1234.5" gives "1,234.50" under an English culture, while non-numeric text throws inside
    ''' FormatNumber and returns "0" without decimals.
    ''' </summary>
    Public Function FormatNumber_BuyDiamelBits(ByVal number As String)
        Try
            If number Is Nothing Then
                Return FormatNumber("0", 2, TriState.UseDefault, TriState.UseDefault, TriState.True)

            ElseIf number.Length = 0 Then
                Return FormatNumber("0", 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
            End If

            Return FormatNumber(number, 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
        Catch ex As Exception
            Return "0"
        End Try

    End Function


    ''' <summary>
    ''' Shows the shared DialogBakup form in Spanish, English or Chinese according to the Language
    ''' setting, falling back to the Chinese text when a translation is empty. Returns False on
    ''' Cancel or error; with pworg set it returns True only when the typed password matches
    ''' exactly, otherwise True for any non-Cancel close.
    ''' </summary>
    Public Function MsgBoxDS(ByVal InfoChn As String, Optional ByVal TitleChn As String = "SYSTEM INFO", Optional ByVal InfoES As String = "", Optional ByVal TitleES As String = "", Optional ByVal CheckBoxVisibleStr As String = "False", Optional ByVal pworg As String = "", Optional ByVal savesettings As String = "", Optional ByVal InfoEN As String = "", Optional ByVal TitleEN As String = "", Optional ByVal height As Integer = 232) As Boolean
        Try
            Dim CheckBoxVisible As Boolean = False
            Try
                ' Only the exact text "True" shows the check box; any other value, including
                ' "true", hides it.
                If CheckBoxVisibleStr.Length > 0 Then
                    If CheckBoxVisibleStr = "True" Then
                        CheckBoxVisible = True
                    End If
                End If
            Catch ex As System.Exception
            End Try

            ' Height and every caption are set on each call because the same form instance is
            ' reused between calls.
            DialogBakup.Height = height
            If My.Settings.Language = "es-ES" Then
                DialogBakup.Text = IIf(TitleES.Length = 0, TitleChn, TitleES)
                DialogBakup.TextBox1.Text = IIf(InfoES.Length = 0, InfoChn, InfoES)
                DialogBakup.OK_Button.Text = "OK"
                DialogBakup.Cancel_Button.Text = "Cancelar"
            ElseIf My.Settings.Language = "en" Then
                DialogBakup.Text = IIf(TitleEN.Length = 0, TitleChn, TitleEN)
                DialogBakup.TextBox1.Text = IIf(InfoEN.Length = 0, InfoChn, InfoEN)
                DialogBakup.OK_Button.Text = "OK"
                DialogBakup.Cancel_Button.Text = "Cancel"
            Else
                DialogBakup.Text = TitleChn
                DialogBakup.TextBox1.Text = InfoChn
                DialogBakup.OK_Button.Text = "确定"
                DialogBakup.Cancel_Button.Text = "取消"
            End If

            DialogBakup.CheckBox1.Visible = CheckBoxVisible
            DialogBakup.CheckBox1.Checked = False
            ' The password box is shown only when a password to compare is given.
            DialogBakup.MaskedTextBoxPW.Visible = pworg.Length > 0
            DialogBakup.OK_Button.Focus()

            DialogBakup.ShowDialog()

            If DialogBakup.DialogResult = DialogResult.Cancel Then
                DialogBakup.Close()
                Return False
            End If

            ' The password is read before Close so the typed text is taken while the form is still
            ' open.
            Dim PW2 As String = DialogBakup.MaskedTextBoxPW.Text
            DialogBakup.Close()

            If pworg = PW2 And pworg.Length > 0 Then
                Return True
            ElseIf Not pworg = PW2 And pworg.Length > 0 Then
                Return False

            Else
                Return True
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Maps the combo box position to the Chinese status stored in the database, whatever language
    ''' the items show; index -1 (nothing selected) or any index above 4 keeps the typed text.
    ''' </summary>
    Public Function StatusTxtFromComboBox(ByVal StatusComboBox As ComboBox) As String
        Dim StatusStr As String = StatusComboBox.Text
        Select Case StatusComboBox.SelectedIndex
            Case 0
                StatusStr = "服务中"
            Case 1
                StatusStr = "结账中"
            Case 2
                StatusStr = "已结账"
            Case 3
                StatusStr = "被注销"
            Case 4
                StatusStr = "未开单"
            Case Else
                StatusStr = StatusComboBox.Text
                Exit Select
        End Select
        Return StatusStr
    End Function

    ''' <summary>
    ''' Maps a stored Chinese status to the display language; the Select matches exact culture tags,
    ''' so es-ES and en are translated while zh-CN and any other tag, such as en-US, return the
    ''' input unchanged.
    ''' </summary>
    Public Function StatusTxtFromComboBoxTEXT(ByVal StatusComboBoxText As String) As String
        Dim StatusStr As String = StatusComboBoxText

        Select Case System.Threading.Thread.CurrentThread.CurrentUICulture.IetfLanguageTag
            Case "zh-CN"


            Case "es-ES"
                Select Case StatusComboBoxText
                    Case "服务中"
                        StatusStr = "Pendiente"
                    Case "结账中"
                        StatusStr = "Pagando"
                    Case "已结账"
                        StatusStr = "Pagado"
                    Case "被注销"
                        StatusStr = "Borrado"
                    Case "未开单"
                        StatusStr = "Cancelado"
                    Case Else
                        StatusStr = StatusComboBoxText
                End Select

            Case "en"

                Select Case StatusComboBoxText
                    Case "服务中"
                        StatusStr = "Pending"
                    Case "结账中"
                        StatusStr = "Paying"
                    Case "已结账"
                        StatusStr = "Paid"
                    Case "被注销"
                        StatusStr = "Erased"
                    Case "未开单"
                        StatusStr = "Canceled"
                    Case Else
                        StatusStr = StatusComboBoxText
                End Select

        End Select
        Return StatusStr
    End Function

    ''' <summary>
    ''' Only the key "AvPag" is translated: its occurrences in TransOrg become "PageUp" when
    ''' PrintTicketLang1 is 7 and the accented "AvPág" otherwise; any other key returns TransOrg
    ''' unchanged.
    ''' </summary>
    Public Function TransLabel(ByVal TransOrg As String, ByVal TransOrg2 As String) As String
        Dim str_send As String = TransOrg2
        Select Case str_send
            Case "AvPag"
                Select Case My.Settings.PrintTicketLang1
                    Case 7
                        Return TransOrg.Replace(TransOrg2, "PageUp")

                    Case Else
                        Return TransOrg.Replace(TransOrg2, "AvPág")
                End Select

            Case Else
                Return TransOrg
        End Select
    End Function

    ''' <summary>
    ''' Upserts one TransString row keyed by "LANG_" plus name, filling String2 to String13 from
    ''' whichever language arguments are non-empty and leaving the other columns as they are. Single
    ''' quotes are doubled for the literals; returns "ok" without inspecting SQL_quiry1's results,
    ''' and "F" only if an exception reaches this method.
    ''' </summary>
    Public Function SetSettingsStr(Optional ByVal name As String = "", Optional ByVal es As String = "", _
                                  Optional ByVal fr As String = "", Optional ByVal cn As String = "", Optional ByVal pl As String = "", _
                                   Optional ByVal ca As String = "", Optional ByVal de As String = "", Optional ByVal it As String = "", _
                                   Optional ByVal en As String = "", Optional ByVal pt As String = "", Optional ByVal String11 As String = "", _
                                   Optional ByVal String12 As String = "", Optional ByVal String13 As String = "") As String


        Try
            name = "LANG_" & name
            name = name.Replace("'", "''")
            ' The key is matched with LIKE, so % or _ in name act as wildcards in both this lookup
            ' and the UPDATE's WHERE clause.
            Dim Select_ID As String = SQL_quiry1("SELECT ID  FROM TransString WHERE  String1 like N'" & name & "'", True)

            If Select_ID.Length = 0 Then
                ' An INSERT yields no result set, so Select_ID comes back "" here; it is not used
                ' afterwards.
                Select_ID = SQL_quiry1("INSERT INTO TransString ([String1]) VALUES (N'" & name & "')", True)
            End If

            Dim UPDATEstring As String = "update TransString set "
            Dim sb2 As String = " "
            Dim sb3 As String = " WHERE String1 like N'" & name & "'"

            If es.Length > 0 Then sb2 = sb2 & "String2=N'" & es.Replace("'", "''") & "',"
            If fr.Length > 0 Then sb2 = sb2 & "String3=N'" & fr.Replace("'", "''") & "',"
            If cn.Length > 0 Then sb2 = sb2 & "String4=N'" & cn.Replace("'", "''") & "',"
            If pl.Length > 0 Then sb2 = sb2 & "String5=N'" & pl.Replace("'", "''") & "',"
            If ca.Length > 0 Then sb2 = sb2 & "String6=N'" & ca.Replace("'", "''") & "',"
            If de.Length > 0 Then sb2 = sb2 & "String7=N'" & de.Replace("'", "''") & "',"
            If it.Length > 0 Then sb2 = sb2 & "String8=N'" & it.Replace("'", "''") & "',"
            If en.Length > 0 Then sb2 = sb2 & "String9=N'" & en.Replace("'", "''") & "',"
            If pt.Length > 0 Then sb2 = sb2 & "String10=N'" & pt.Replace("'", "''") & "',"
            If String11.Length > 0 Then sb2 = sb2 & "String11=N'" & String11.Replace("'", "''") & "',"
            If String12.Length > 0 Then sb2 = sb2 & "String12=N'" & String12.Replace("'", "''") & "',"
            If String13.Length > 0 Then sb2 = sb2 & "String13=N'" & String13.Replace("'", "''") & "',"

            UPDATEstring = UPDATEstring & sb2 & sb3

            ' Removes the trailing comma of the SET list, found just before the WHERE part; e.g.
            ' name "X", es "Hola" gives "update TransString set  String2=N'Hola' WHERE String1
            ' like N'LANG_X'".
            If sb2.EndsWith(",") Then UPDATEstring = UPDATEstring.Remove(UPDATEstring.Length - sb3.Length - 1, 1)

            SQL_quiry1(UPDATEstring)
            Return "ok"
        Catch ex As System.Exception
            Return "F"
        End Try
    End Function

    ''' <summary>
    ''' Writes the visible columns of a grid as UTF-16 tab-separated text with an .xls name: a
    ''' timestamp line, a header row, then one line per row. slient and slient2 write to EXP_SUP or
    ''' EXP_SUP_2 on the desktop without prompting; otherwise a save dialog picks the path. Grids
    ''' with fewer than miniRow rows are refused with a message.
    ''' </summary>
    Public Sub ExpExcel(ByVal DataGridViewEXP As DataGridView, Optional ByVal FileName As String = "", Optional ByVal miniRow As Integer = 1, Optional ByVal slient As Boolean = False, Optional ByVal slient2 As Boolean = False, Optional ByVal slient_buy As Boolean = False, Optional ByVal slient2_buy As Boolean = False)
        If DataGridViewEXP.RowCount < miniRow Then
            System.Windows.Forms.MessageBox.Show("没有记录不能导出数据", "CysaLia", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        If slient Then
            If Not My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_SUP") Then My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_SUP")
            ' Slashes and colons are replaced because they are invalid in Windows file names, e.g.
            ' "a/b c:d" becomes "a-b c-d.xls".
            FileName = My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_SUP\" & FileName.Replace("/", "-").Replace(":", "-") & ".xls"

        ElseIf slient2 Then
            If Not My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_SUP_2") Then My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_SUP_2")
            FileName = My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_SUP_2\" & FileName.Replace("/", "-").Replace(":", "-") & ".xls"

        Else
            Dim winn As New SaveFileDialog
            If FileName.Length > 0 Then
                winn.FileName = FileName.Replace("/", "-").Replace(":", "-")

            End If
            With winn
                .AddExtension = True
                .DefaultExt = "xls"
                .Filter = "Excel文件(*.xls)|*.xls"
                .Title = "文件保存到"

                ' Cancelling the dialog leaves FileName as passed, which the extension check below
                ' then rejects unless it already ends in .xls.
                If .ShowDialog() = DialogResult.OK Then

                    FileName = .FileName
                End If
            End With
        End If

        ' The last four characters decide whether to write: an empty name, or a name such as
        ' "report" whose ending is "port", exits without a file; only ".xls" or ".XLS" continue,
        ' while mixed case such as ".Xls" also exits.
        Dim Normlext As String = Right(FileName, 4)
        If Normlext = "" Then
            Exit Sub
        End If
        If Normlext = ".xls" Or Normlext = ".XLS" Then
            Dim oFileStream As New System.IO.FileStream(FileName, System.IO.FileMode.Create)
            ' Encoding.Unicode writes UTF-16 with a byte-order mark, which lets spreadsheet
            ' programs read the Chinese headers as tab-separated text.
            Dim oStreamWriter As New System.IO.StreamWriter(oFileStream, System.Text.Encoding.Unicode)
            oStreamWriter.WriteLine(vbTab & System.DateTime.Now)
            Dim sb As String = ""
            For j As Integer = 0 To DataGridViewEXP.Columns.Count - 1
                If DataGridViewEXP.Columns(j).Visible Then
                    sb = DataGridViewEXP.Columns(j).HeaderText
                    oStreamWriter.Write(sb & vbTab)
                End If
            Next

            ' The header line ends with CR+LF while data lines below end with LF alone.
            oStreamWriter.Write(CTR1)

            For row As Integer = 0 To DataGridViewEXP.Rows.Count - 1
                For col As Integer = 0 To DataGridViewEXP.Columns.Count - 1

                    If DataGridViewEXP.Columns(col).Visible Then
                        ' DBNull cells are written as a single space; other values are converted
                        ' to text implicitly, and a Nothing value writes nothing before the tab.
                        Dim qq As String = IIf(DataGridViewEXP.Item(col, row).Value Is System.DBNull.Value, " ", DataGridViewEXP.Item(col, row).Value)
                        oStreamWriter.Write(qq & vbTab)
                    End If
                Next
                oStreamWriter.Write(vbLf)
            Next
            oStreamWriter.Close()
            oFileStream.Close()
            ' The success message appears only for dialog-driven exports, never for either silent
            ' mode.
            If Not slient Then
                If Not slient2 Then
                    System.Windows.Forms.MessageBox.Show("数据导出成功！", "CysaLia", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk)
                End If
            End If
        Else
            Exit Sub
        End If
    End Sub
End Module
