Imports System.Data.Sql
Imports System.ServiceProcess
Imports System.Net
Imports System.IO
''' <summary>
''' Every handler runs on the UI thread, so each sleep and service wait blocks the form except where
''' DoEvents is called.
''' </summary>
Public Class FormSqlServerConfig
    ''' <summary>
    ''' The installer lookups combine this folder with \MSSE\ and an installer file name, and a
    ''' download is saved to that same path.
    ''' </summary>
    Dim AppPath2 As String = Application.StartupPath
    ''' <summary>
    ''' Set once in Load; it selects the Wow6432Node registry branch during configuration and the
    ''' x64 installer offer.
    ''' </summary>
    Dim is64Bit As Boolean = False
    ''' <summary>
    ''' Written by the configure, attach, detach and restart handlers, each of which truncates it
    ''' first; double-clicking the log list opens it.
    ''' </summary>
    Dim filename As String = Application.StartupPath & "\config.log"
    ''' <summary>
    ''' Default target files. Load replaces them when ds_shop.mdf or res_data.mdf exists under the
    ''' startup Data folder, and the attach handler replaces them from the selected file.
    ''' </summary>
    Dim DB_file_name As String = "C:\中讯商业管理\RennonoAlmacen\Data\ds_shop.mdf"
    Dim DB_log_name As String = "C:\中讯商业管理\RennonoAlmacen\Data\ds_shop_log.ldf"
    ''' <summary>
    ''' Passed to sp_attach_db and used as Initial Catalog in the sa connection tests; configure may
    ''' replace it with a name the user types or with a tick-suffixed name.
    ''' </summary>
    Dim DB_name As String = "ds_shop"
    ''' <summary>
    ''' Set to True in Load, and when the .mdf list is rebuilt, when at least one .mdf is found in the Data folder.
    ''' </summary>
    Dim muilDB As Boolean = False
    ''' <summary>
    ''' Setting DialogResult before closing hands OK back to a caller that opened the form with
    ''' ShowDialog.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub


    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    ''' <summary>
    ''' Prepares the form: it detects the bitness, settles the installer folder, lists .mdf files,
    ''' picks the default database, fills the database list and sets the management-tool link text.
    ''' It makes no registry or service changes.
    ''' </summary>
    Private Sub FormSqlServerConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Sets is64Bit when the PROCESSOR_ARCHITECTURE value contains "64", as in AMD64 or IA64;
        ' x86 leaves it False.
        If Environment.GetEnvironmentVariable("PROCESSOR_ARCHITECTURE").IndexOf("64") <> -1 Then
            is64Bit = True
        End If
        ' AppPath2 is used only to find the management tool installer. Without an RENNONO.POS
        ' folder it falls back to D:\RENNONO CD, creating it with MSSE, and to C:\RENNONO CD if
        ' that creation throws. If both fail it stays at the D: path set on 312.
        If (My.Computer.FileSystem.DirectoryExists(AppPath2 & "\RENNONO.POS\")) = False Then
            AppPath2 = "D:\RENNONO CD"
            If (My.Computer.FileSystem.DirectoryExists("D:\RENNONO CD")) = False Then
                Try
                    My.Computer.FileSystem.CreateDirectory("D:\RENNONO CD")
                    My.Computer.FileSystem.CreateDirectory("D:\RENNONO CD\MSSE")
                    AppPath2 = "D:\RENNONO CD"
                Catch ex As Exception
                    Try
                        My.Computer.FileSystem.CreateDirectory("C:\RENNONO CD")
                        My.Computer.FileSystem.CreateDirectory("C:\RENNONO CD\MSSE")
                        AppPath2 = "C:\RENNONO CD"
                    Catch exx As Exception
                    End Try
                End Try
            End If
        End If


        ' Lists each top-level .mdf in the Data folder by bare file name; the attach handler later
        ' rebuilds the full path from the same folder and that name.
        If My.Computer.FileSystem.DirectoryExists(Application.StartupPath & "\Data\") Then
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(Application.StartupPath & "\Data\", Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly, "*.mdf")
                ' Remove cuts the folder prefix by its length, so C:\App\Data\shop.mdf with
                ' startup path C:\App leaves shop.mdf.
                Dim newA As String = foundFile.Remove(0, Len(Application.StartupPath & "\Data\"))
                ListBoxAtt.Items.Add(newA)
                muilDB = True
            Next
        End If


        ' ds_shop.mdf takes precedence over res_data.mdf. If neither exists, the fields' starting
        ' values stay in use.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Data\ds_shop.mdf") Then
            DB_file_name = Application.StartupPath & "\Data\ds_shop.mdf"
            DB_log_name = Application.StartupPath & "\Data\ds_shop_log.ldf"
            ' The suffix on the window title shows which default database was picked.
            Me.Text = Me.Text & "    DS_SHOP"
        Else
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Data\res_data.mdf") Then
                DB_name = "RES_DATA"
                DB_file_name = Application.StartupPath & "\Data\res_data.mdf"
                DB_log_name = Application.StartupPath & "\Data\res_data_log.ldf"
                Me.Text = Me.Text & "    RES_DATA"
            End If
        End If


        ' Fills the database list from the running instance; if that fails it only logs the error,
        ' so Load still completes.
        RefeshDbList()

        ' Only the link text changes here; the click handler repeats the same two path checks to
        ' decide whether to launch the tool or install it.
        If My.Computer.FileSystem.FileExists("C:\Program Files (x86)\Microsoft SQL Server\90\Tools\Binn\VSShell\Common7\IDE\ssmsee.exe") Then
            Me.LinkLabelMSES.Text = "启动数据库管理工具"
        ElseIf My.Computer.FileSystem.FileExists("C:\Program Files\Microsoft SQL Server\90\Tools\Binn\VSShell\Common7\IDE\ssmsee.exe") Then
            Me.LinkLabelMSES.Text = "启动数据库管理工具"
        End If
    End Sub

    ''' <summary>
    ''' Polls the service by display name on each tick and mirrors its state in the status strip.
    ''' With the language setting es-ES the English state names are shown; otherwise the
    ''' other-language labels are used.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim strServiceName As String
        Dim status As ServiceProcess.ServiceControllerStatus
        Try
            strServiceName = "SQL Server (SQLEXPRESS)"
            ServiceController1.MachineName = Environment.MachineName
            ServiceController1.DisplayName = strServiceName
            ' Refresh is needed because Status is cached from the last query; without it the label
            ' would not follow later state changes.
            ServiceController1.Refresh()
            status = ServiceController1.Status
            Select Case status
                Case ServiceControllerStatus.Paused
                    If My.Settings.Language = "es-ES" Then
                        ToolStripStatusLabelNetwork.Text = "Paused"
                    Else
                        ToolStripStatusLabelNetwork.Text = "暂停"
                    End If
                Case ServiceControllerStatus.ContinuePending
                    If My.Settings.Language = "es-ES" Then
                        ToolStripStatusLabelNetwork.Text = "ContinuePending"
                    Else
                        ToolStripStatusLabelNetwork.Text = "即将继续"
                    End If
                Case ServiceControllerStatus.PausePending
                    If My.Settings.Language = "es-ES" Then
                        ToolStripStatusLabelNetwork.Text = "PausePending"
                    Else
                        ToolStripStatusLabelNetwork.Text = "即将暂停"
                    End If
                Case ServiceControllerStatus.StartPending
                    If My.Settings.Language = "es-ES" Then
                        ToolStripStatusLabelNetwork.Text = "StartPending"
                    Else
                        ToolStripStatusLabelNetwork.Text = "正在启动"
                    End If
                Case ServiceControllerStatus.Stopped
                    If My.Settings.Language = "es-ES" Then
                        ToolStripStatusLabelNetwork.Text = "Stopped"
                    Else
                        ToolStripStatusLabelNetwork.Text = "未运行"
                    End If
                Case ServiceControllerStatus.StopPending
                    If My.Settings.Language = "es-ES" Then
                        ToolStripStatusLabelNetwork.Text = "StopPending"
                    Else
                        ToolStripStatusLabelNetwork.Text = "正在停止"
                    End If
                Case ServiceControllerStatus.Running
                    If My.Settings.Language = "es-ES" Then
                        ToolStripStatusLabelNetwork.Text = "Running"
                    Else
                        ToolStripStatusLabelNetwork.Text = "运行"
                    End If

            End Select
        Catch ex As Exception
            ' A missing service, or no right to query it, lands here and shows the exception
            ' message instead of a state.
            ToolStripStatusLabelNetwork.Text = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs the full setup. An sa test on DB_name decides whether steps 1 to 3 (registry, sa login,
    ''' service restart) run at all. Step 4 (log generation, attach, final test) always runs and is
    ''' followed by a list refresh; reLIN is the switch between the two paths.
    ''' </summary>
    Private Sub ButtonConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonConfig.Click
        ListBoxLog.Items.Clear()
        Dim strServiceName As String
        Dim strSqlParam As String
        Dim vbCrLf, Content As String
        ' This local vbCrLf shadows the VB constant of the same name and holds the same CR LF
        ' pair.
        vbCrLf = Chr(13) & Chr(10) ''回车换行符 
        Content = "日志" & vbCrLf
        ' The False argument overwrites the file, so the log holds only this run.
        My.Computer.FileSystem.WriteAllText(filename, Content, False)
        strServiceName = "SQL Server (SQLEXPRESS)"

        Dim ConnectString, reConnectString As String

        Dim reLIN As Boolean
        Dim reTEXT As String = ""
        reLIN = False
        ' A failure before reLIN is set, including a failed test connection, is swallowed here and
        ' leaves reLIN False, so the configuration steps run.
        Try

            ''先测试有没有这个名字的数据库.
            ConnectString = "Data Source=.\SQLEXPRESS," & My.Settings.port & ";Initial Catalog=" & DB_name & ";Persist Security Info=True;User ID=sa;Password=YOUR_SA_PASSWORD"
            ' A port after the comma makes the client go over TCP to that local port instead of
            ' resolving the instance name. The test therefore succeeds only once TCP listens on
            ' My.Settings.port, sa can log in and DB_name exists.
            Dim ConnectSqlREstring As New SqlClient.SqlConnection(ConnectString)
            ConnectSqlREstring.Open()
            ConnectSqlREstring.Close()
            reTEXT = "测试连接成功"
            ListBoxLog.Items.Add(reTEXT)
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            Application.DoEvents()

            ' Reaching here means the database already answers, so the registry and restart steps
            ' are skipped later.
            reLIN = True
            ' Yes leaves the handler with nothing changed beyond the log; No goes on to attach
            ' again under another name.
            If MsgBox("测试连接成功!    按[是]退出配置.    按[否]重新配置数据库环境.", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                Exit Sub
            End If

            ' reLIN was set just above, so this block runs whenever the user answered No.
            If reLIN = True Then

                Dim newName As String
                ''数据库名已经存在 ,
                newName = InputBox("数据库名" & DB_name & "已经存在,请更换名称", "数据库名" & DB_name & "已经存在", DB_name & "_" & Now().Ticks)
                ' InputBox returns an empty string on Cancel, so Cancel or a blank entry falls to
                ' the tick-suffixed name. The offered default is DB_name, an underscore and
                ' Now.Ticks, for example ds_shop_ followed by an 18-digit tick count.
                If Not newName Is Nothing And Not newName.Length = 0 Then
                    Me.DB_name = newName
                Else
                    Me.DB_name = DB_name & "_" & Now.Ticks
                    ''确定改名成号子的则使用.如果无输入和为空,则使用 XXXX_时间刻线.
                End If



            End If

            Threading.Thread.Sleep(1000)
        Catch ex As Exception

        End Try

        ' The registry, sa and restart steps run only when the first test failed.
        If reLIN = True Then
            reTEXT = vbCrLf & "跳过设置协议等步骤"
            ListBoxLog.Items.Add(reTEXT)
            My.Computer.FileSystem.WriteAllText(filename, reTEXT & vbCrLf, True)
            Application.DoEvents()
        Else
            reTEXT = vbCrLf & "1.启用协议"
            ListBoxLog.Items.Add(reTEXT)
            My.Computer.FileSystem.WriteAllText(filename, reTEXT & vbCrLf, True)
            Application.DoEvents()
            Try
                ' On 64-bit Windows the Wow6432Node branch is used, which is the 32-bit view of
                ' HKLM\SOFTWARE; full key paths go through My.Computer.Registry.
                Dim Path11 As String = "HKEY_LOCAL_MACHINE\SOFTWARE\"
                If is64Bit = True Then
                    Path11 = Path11 + "Wow6432Node\"
                    reTEXT = "检测到使用64位系统"
                    ListBoxLog.Items.Add(reTEXT)
                    My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                    Application.DoEvents()
                End If

                ' Enabled=1 turns on the TCP protocol under the MSSQL.1 instance key. SetValue
                ' creates a missing key or value, but writing under HKLM needs administrator
                ' rights, and a denial lands in the catch.
                My.Computer.Registry.SetValue(Path11 & "Microsoft\Microsoft SQL Server\MSSQL.1\MSSQLServer\SuperSocketNetLib\Tcp", "Enabled", 1, Microsoft.Win32.RegistryValueKind.DWord)
                reTEXT = "启动TCP协议"
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                Application.DoEvents()
                ' TcpPort under IPALL is stored as a string. Clearing TcpDynamicPorts stops the
                ' server from picking a dynamic port, so after a restart it listens on the
                ' configured one.
                My.Computer.Registry.SetValue(Path11 & "Microsoft\Microsoft SQL Server\MSSQL.1\MSSQLServer\SuperSocketNetLib\Tcp\IPALL", "TcpPort", My.Settings.port, Microsoft.Win32.RegistryValueKind.String)
                My.Computer.Registry.SetValue(Path11 & "Microsoft\Microsoft SQL Server\MSSQL.1\MSSQLServer\SuperSocketNetLib\Tcp\IPALL", "TcpDynamicPorts", "", Microsoft.Win32.RegistryValueKind.String)
                reTEXT = "使用TCP " & My.Settings.port & "端口"
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                Application.DoEvents()
                ' LoginMode 2 enables mixed SQL Server and Windows authentication, which the sa
                ' connection strings need. This value and the TCP values take effect only after
                ' the restart in step 3.
                My.Computer.Registry.SetValue(Path11 & "Microsoft\Microsoft SQL Server\MSSQL.1\MSSQLServer", "LoginMode", 2, Microsoft.Win32.RegistryValueKind.DWord)
                reTEXT = "使用混合身份验证"
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                Application.DoEvents()
            Catch ex3 As Exception
                reTEXT = "--"
                ListBoxLog.Items.Add(reTEXT)
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                reTEXT = "错误  " & ex3.Message
                ListBoxLog.Items.Add(reTEXT)
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                reTEXT = "--"
                ListBoxLog.Items.Add(reTEXT)
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                Application.DoEvents()

            Finally
                My.Computer.Registry.CurrentUser.Close()
            End Try
            ''设置用户名和默认库 SA
            reTEXT = vbCrLf & "2.启用SA"
            ListBoxLog.Items.Add(reTEXT)
            My.Computer.FileSystem.WriteAllText(filename, reTEXT & vbCrLf, True)
            Application.DoEvents()
            Try
                Dim connstring As String
                ''连接系统默认库
                connstring = "Server =.\SQLEXPRESS;Database = ; Integrated Security = SSPI;"
                ' This step uses Windows authentication, so the current Windows user must be a
                ' server login; the empty Database value leaves the connection on that login's
                ' default database.
                Using ConnectSql As New SqlClient.SqlConnection(connstring)
                ConnectSql.Open()
                Dim sqlcmd = New SqlClient.SqlCommand
                sqlcmd.Connection = ConnectSql
                sqlcmd.CommandTimeout = 10 * 60 * 1000 '10分钟
                Dim sqlres As Object = ""
                sqlcmd.CommandType = CommandType.Text
                reTEXT = "设置sa密码"
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                sqlcmd.CommandText = "sp_password   null,'YOUR_SA_PASSWORD', 'sa '"
                Application.DoEvents()
                ' sp_password with a null old password sets the sa password without knowing the
                ' current one; the returned scalar is not used.
                sqlres = sqlcmd.ExecuteScalar()
                reTEXT = "启用sa"
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                sqlcmd.CommandText = "ALTER   LOGIN   sa   ENABLE"
                Application.DoEvents()
                ' Enabling the login lets sa connect once mixed mode is active after the restart.
                sqlres = sqlcmd.ExecuteScalar()
                ConnectSql.Close()
                End Using
            Catch ex As Exception
                ' Errors from the sa step are logged, and the restart below still runs.
                reTEXT = "--"
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                reTEXT = "错误  " & ex.Message
                ListBoxLog.Items.Add(reTEXT)
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                reTEXT = "--"
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                Application.DoEvents()

            End Try

            reTEXT = vbCrLf & "3.重启数据库"
            ListBoxLog.Items.Add(reTEXT)
            ListBoxLog.SelectedItem = reTEXT
            My.Computer.FileSystem.WriteAllText(filename, reTEXT & vbCrLf, True)
            Application.DoEvents()
            ' The service is addressed by display name on the local machine, the same service the
            ' status timer polls.
            ServiceController1.MachineName = Environment.MachineName
            ServiceController1.DisplayName = strServiceName
            Try
                ' Only a Running service is stopped. Stop is re-sent every 500 ms until Refresh
                ' reports Stopped, and an exception ends the stop attempt silently through the
                ' empty catch.
                If ServiceController1.Status = ServiceProcess.ServiceControllerStatus.Running Then
                    reTEXT = "数据库服务运行"
                    My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                    Application.DoEvents()
                    While ServiceController1.Status <> ServiceProcess.ServiceControllerStatus.Stopped
                        reTEXT = "尝试停止数据库服务"
                        My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                        Application.DoEvents()
                        ServiceController1.Stop()
                        Threading.Thread.Sleep(500)
                        ServiceController1.Refresh()
                    End While
                    reTEXT = "数据库服务停止"
                    My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                    Application.DoEvents()
                End If
            Catch reExErr As Exception

            End Try
            ' The two-second pause gives the service time to settle before the start check reads
            ' its status.
            Threading.Thread.Sleep(2000)
            Try
                ' This runs whether or not the stop loop ran, so a service that was already
                ' stopped is started too. Start is re-sent every two seconds until Refresh reports
                ' Running.
                If ServiceController1.Status <> ServiceProcess.ServiceControllerStatus.Running Then
                    reTEXT = "数据库服务停止"
                    My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                    Application.DoEvents()
                    While ServiceController1.Status <> ServiceProcess.ServiceControllerStatus.Running
                        reTEXT = "尝试启动数据库服务"
                        My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                        Application.DoEvents()
                        ServiceController1.Start()
                        Threading.Thread.Sleep(2000)
                        ServiceController1.Refresh()
                    End While
                    reTEXT = "数据库服务启动"
                    My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                    Application.DoEvents()
                End If
                reTEXT = "结束"
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                Application.DoEvents()
            Catch reExErr As Exception
                reTEXT = "--"
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                reTEXT = "错误  " & reExErr.Message
                ListBoxLog.Items.Add(reTEXT)
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                reTEXT = "--"
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                Application.DoEvents()
            End Try
            ''连接测试

            Try
                ' Tests sa over TCP against master rather than DB_name, because the database is
                ' attached only in step 4. Success shows that the port, mixed mode and sa changes
                ' took effect.
                Dim reConnectString2 As String = "Data Source=.\SQLEXPRESS," & My.Settings.port & ";Initial Catalog=master;Persist Security Info=True;User ID=sa;Password=YOUR_SA_PASSWORD"
                Dim ConnectSqlREstring As New SqlClient.SqlConnection(reConnectString2)
                ConnectSqlREstring.Open()
                ConnectSqlREstring.Close()
                reTEXT = "数据库设置成功"
                ListBoxLog.Items.Add(reTEXT)
                ListBoxLog.SelectedItem = reTEXT
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                Application.DoEvents()
            Catch ex As Exception
                reTEXT = "--"
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                reTEXT = "错误  " & ex.Message
                ListBoxLog.Items.Add(reTEXT)
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                reTEXT = "--"
                ListBoxLog.SelectedItem = reTEXT
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                Application.DoEvents()
            End Try
        End If



        ''附加数据库
        reTEXT = vbCrLf & "4.附加数据库"
        ' Step 4 runs on both paths, using DB_name as possibly renamed above.
        ListBoxLog.Items.Add(reTEXT)

        My.Computer.FileSystem.WriteAllText(filename, reTEXT & vbCrLf, True)
        Application.DoEvents()
        Try
            ' A database whose log file is missing gets one first: opening a user-instance
            ' connection with AttachDbFilename lets the server attach the .mdf and create a log
            ' beside it. Only the second connection object is opened, and sp_attach_db below then
            ' receives both paths.
            If Not My.Computer.FileSystem.FileExists(Me.DB_log_name) Then
                reTEXT = "生成.ldf文件"
                ListBoxLog.Items.Add(reTEXT)
                ListBoxLog.SelectedItem = reTEXT
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                Application.DoEvents()
                Dim ConnectString3 As String = "Data Source=.\SQLEXPRESS," & My.Settings.port & ";Initial Catalog=master;Persist Security Info=True;User ID=sa;Password=YOUR_SA_PASSWORD"
                Dim ConnectSql3 As New SqlClient.SqlConnection(ConnectString3)
                ConnectString = "Data Source=.\SQLEXPRESS;AttachDbFilename=" & DB_file_name & ";Integrated Security=True;User Instance=True;Context Connection=False"
                ConnectSql3 = New SqlClient.SqlConnection(ConnectString)
                ConnectSql3.Open()
                ConnectSql3.Close()
                reTEXT = "生成.ldf文件成功"
                ListBoxLog.Items.Add(reTEXT)
                ListBoxLog.SelectedItem = reTEXT
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                Application.DoEvents()
            End If

        Catch ex As Exception
            reTEXT = "--"
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            reTEXT = "错误  " & ex.Message
            ListBoxLog.Items.Add(reTEXT)
            ListBoxLog.SelectedItem = reTEXT
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            reTEXT = "--"
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            Application.DoEvents()
        End Try


        ' strSqlParam is used only as text in the failure log. The attach itself passes DB_name
        ' and both paths as parameters below.
        strSqlParam = "exec sp_attach_db   '" & DB_name & "', '" & DB_file_name & " ', '" & DB_log_name & " '"
        Try
            reTEXT = "附加数据库" & DB_name
            ListBoxLog.Items.Add(reTEXT)
            ListBoxLog.SelectedItem = reTEXT
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            Application.DoEvents()
            ' The attach runs with Windows authentication against master; sp_attach_db takes the
            ' database name followed by the data and log file paths as @filename1 and @filename2.
            ConnectString = "Server =.\SQLEXPRESS;Database =master; Integrated Security = SSPI;"
            Using ConnectSql2 As New SqlClient.SqlConnection(ConnectString)
            Dim sqlcmd As New SqlClient.SqlCommand
            sqlcmd.Connection = ConnectSql2
            sqlcmd.CommandTimeout = 10 * 60 * 1000 '10分钟
            ConnectSql2.Open()
            sqlcmd = New SqlClient.SqlCommand("sp_attach_db", ConnectSql2)

            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.Parameters.AddWithValue("@dbname", DB_name)
            sqlcmd.Parameters.AddWithValue("@filename1", DB_file_name)
            sqlcmd.Parameters.AddWithValue("@filename2", DB_log_name)
            ' A failure, for example when DB_name is already attached, is logged with the
            ' equivalent exec text, and the handler still runs the final test.
            sqlcmd.ExecuteScalar()
            End Using

        Catch exERR As Exception
            reTEXT = "--" & strSqlParam
            ListBoxLog.Items.Add(reTEXT)
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            reTEXT = "错误  " & exERR.Message
            ListBoxLog.Items.Add(reTEXT)
            ListBoxLog.SelectedItem = reTEXT
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            reTEXT = "--"
            ListBoxLog.Items.Add(reTEXT)
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            Application.DoEvents()

        End Try

        Try
            ''测试一下连接.
            Threading.Thread.Sleep(1000)
            ' This uses DB_name after any rename above, so it tests the name that was just
            ' attached.
            reConnectString = "Data Source=.\SQLEXPRESS," & My.Settings.port & ";Initial Catalog=" & DB_name & ";Persist Security Info=True;User ID=sa;Password=YOUR_SA_PASSWORD"
            Dim ConnectSql2 As New SqlClient.SqlConnection(reConnectString)
            Dim sqlcmd As New SqlClient.SqlCommand
            sqlcmd.Connection = ConnectSql2
            sqlcmd.CommandTimeout = 10 * 60 * 1000 '10分钟
            ConnectSql2 = New SqlClient.SqlConnection(reConnectString)
            ConnectSql2.Open()
            ConnectSql2.Close()
            reTEXT = vbCrLf & "测试连接" & DB_name & "成功"
            ListBoxLog.Items.Add(reTEXT)
            ListBoxLog.SelectedItem = reTEXT
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            Application.DoEvents()
            reTEXT = "--------------"
            ListBoxLog.Items.Add(reTEXT)
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            Application.DoEvents()
        Catch ex3 As Exception
            reTEXT = "--"
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            reTEXT = "错误  " & ex3.Message
            ListBoxLog.Items.Add(reTEXT)
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            reTEXT = "--"
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            Application.DoEvents()
        End Try
        ' This closing message is logged on every path that reaches here, including after logged
        ' errors; the list then refreshes after a four-second pause.
        reTEXT = vbCrLf & "全部设置正确完成." & vbCrLf & "请手工刷新数据库列表"
        ListBoxLog.Items.Add(reTEXT)
        ListBoxLog.SelectedItem = reTEXT
        My.Computer.FileSystem.WriteAllText(filename, reTEXT & vbCrLf, True)
        Application.DoEvents()
        Threading.Thread.Sleep(4000)
        RefeshDbList()
    End Sub

    ''' <summary>
    ''' Launches the installed management tool from either Program Files location. Otherwise it
    ''' tries the bundled installer under AppPath2\MSSE, and if starting that throws, it offers to
    ''' download the installer to that same path.
    ''' </summary>
    Private Sub LinkLabelMSES_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelMSES.LinkClicked
        If My.Computer.FileSystem.FileExists("C:\Program Files (x86)\Microsoft SQL Server\90\Tools\Binn\VSShell\Common7\IDE\ssmsee.exe") Then
            System.Diagnostics.Process.Start("C:\Program Files (x86)\Microsoft SQL Server\90\Tools\Binn\VSShell\Common7\IDE\ssmsee.exe")
            Exit Sub
        ElseIf My.Computer.FileSystem.FileExists("C:\Program Files\Microsoft SQL Server\90\Tools\Binn\VSShell\Common7\IDE\ssmsee.exe") Then
            System.Diagnostics.Process.Start("C:\Program Files\Microsoft SQL Server\90\Tools\Binn\VSShell\Common7\IDE\ssmsee.exe")
            Exit Sub

        End If
        Dim StrFILENAME As String = AppPath2 & "\MSSE\SQLServer2005_SSMSEE.msi"
        ' On 64-bit systems, Yes hands over to MSSE64 and leaves; No falls through to the 32-bit
        ' installer.
        If is64Bit = True Then If MsgBox("检查到您的系统为64位,将启动64位版本.", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then MSSE64() : Exit Sub
        Try
            System.Diagnostics.Process.Start(StrFILENAME)
        Catch ex As Exception
            ' The prompt joins the exception text and the expected installer path. If the MSSE
            ' folder doesn't exist, DownFile cannot create the file and shows that error in the
            ' link label.
            If MsgBox(ex.Message & StrFILENAME & ",下载吗?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim StrUrl As String = "https://download.microsoft.com/download/5/4/F/54F476B4-2348-4D4A-B705-0C8C9AB2A14A/SQLServer2005_SSMSEE.msi"
                DownFile(StrUrl, StrFILENAME, LinkLabelMSES)
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Follows the same install-or-download flow as the 32-bit branch, with the x64 installer file
    ''' name.
    ''' </summary>
    Private Sub MSSE64()
        Dim StrFILENAME As String = AppPath2 & "\MSSE\SQLServer2005_SSMSEE_x64.msi"
        Try
            System.Diagnostics.Process.Start(StrFILENAME)
        Catch ex As Exception
            If MsgBox(ex.Message & StrFILENAME & ",下载吗?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim StrUrl As String = "https://download.microsoft.com/download/5/4/F/54F476B4-2348-4D4A-B705-0C8C9AB2A14A/SQLServer2005_SSMSEE_x64.msi"
                DownFile(StrUrl, StrFILENAME, LinkLabelMSES)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Streams URL to Filename, shows progress in Txt and then starts the saved file; any failure
    ''' is shown in Txt rather than thrown. It is Shared and reads no form fields.
    ''' </summary>
    Public Shared Sub DownFile(ByVal URL As String, ByVal Filename As String, ByVal Txt As LinkLabel)
        Dim Myrq As System.Net.HttpWebRequest
        Dim Myrp As System.Net.HttpWebResponse = Nothing
        Try

            ' Or adds TLS 1.1 and 1.2 to the protocols already allowed, so the HTTPS download can
            ' negotiate them where the framework default leaves them out.
            ServicePointManager.SecurityProtocol = ServicePointManager.SecurityProtocol Or SecurityProtocolType.Tls11 Or SecurityProtocolType.Tls12
            Myrq = System.Net.HttpWebRequest.Create(URL)
            Myrp = Myrq.GetResponse
            ' ContentLength is -1 when the server sends no length; CInt of that tiny negative
            ' quotient is 0, so the total then shows as 0.
            Dim totalBytes As Long = Myrp.ContentLength
            Using st As Stream = Myrp.GetResponseStream
            Using so As Stream = New FileStream(Filename, FileMode.Create)
            Dim totalDownloadedByte As Long = 0
            ' New Byte(1024) has 1,025 elements because VB array bounds are upper indexes, so each
            ' read asks for up to 1,025 bytes.
            Dim by As Byte() = New Byte(1024) {}
            Dim osize As Integer = st.Read(by, 0, (by.Length))
            ' Read returns 0 only at the end of the stream. A smaller count is a partial chunk,
            ' and only osize bytes are written.
            While (osize > 0)
                totalDownloadedByte = osize + totalDownloadedByte
                Application.DoEvents() '不加入 软体容易 "可能没有回应" 载入任何东西
                so.Write(by, 0, osize)
                osize = st.Read(by, 0, (by.Length))
                Application.DoEvents()
                ' Dividing by 1024 and then by 102.4 gives tenths of a megabyte; CInt rounds to a
                ' whole tenth and /10 returns megabytes with one decimal. For example 1,572,864
                ' bytes gives 1536, then 15, then 1.5, and 5,242,880 gives 5, which PadLeft(3)
                ' shows as "  5".
                Txt.Text = "下载 " & CStr(CInt(totalDownloadedByte / 1024 / 102.4) / 10).ToString.PadLeft(3) & "/" & CStr(CInt(totalBytes / 1024 / 102.4) / 10).ToString.PadLeft(3) & "MB"
            End While
            so.Close()
            st.Close()
            End Using
            End Using
            ' The file is started only after both streams are closed, so the installer reads a
            ' complete file.
            System.Diagnostics.Process.Start(Filename)
        Catch ex As Exception
            Txt.Text = ex.Message
        Finally
            ' Closing the response in Finally releases the connection on success and on failure.
            If Myrp IsNot Nothing Then Myrp.Close()
        End Try
    End Sub

    Private Sub ToolStripStatusLabelNetwork_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabelNetwork.Click

    End Sub
    ''' <summary>
    ''' Lists the user databases of the local SQLEXPRESS instance through sp_databases with Windows
    ''' authentication. Each name goes into ListBoxDBname, and a name-and-size line goes into
    ''' ListBoxLog. It only appends, so the attach, detach, restart and refresh-link handlers clear
    ''' ListBoxDBname first.
    ''' </summary>
    Private Sub RefeshDbList()
        Dim reTEXT As String = ""
        Dim sqlReader As SqlClient.SqlDataReader
        Dim sqlcmd As SqlClient.SqlCommand
        Try
            reTEXT = "列表数据库"
            ListBoxLog.Items.Add(reTEXT)
            Application.DoEvents()

            reTEXT = "________________"
            Dim ConString As String = "Server =.\sqlexpress;Database =; Integrated Security = SSPI;"
            Dim ConnectSql = New SqlClient.SqlConnection(ConString)
            ConnectSql.Open()
            sqlcmd = New SqlClient.SqlCommand
            sqlcmd.Connection = ConnectSql
            sqlcmd.CommandTimeout = 10 * 60 * 1000 '10分钟
            ListBoxLog.Items.Add(reTEXT)
            Application.DoEvents()
            sqlcmd = New SqlClient.SqlCommand
            Dim sqlres As Object = ""
            ' sp_databases returns one row per database with DATABASE_NAME and DATABASE_SIZE in
            ' kilobytes; the reader's name lookup falls back to a case-insensitive match, so
            ' Database_Name finds those columns.
            sqlcmd = New SqlClient.SqlCommand("sp_Databases", ConnectSql)
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlReader = sqlcmd.ExecuteReader()
            If sqlReader.HasRows Then
                While sqlReader.Read()
                    Trace.WriteLine(String.Format("Name {0} Size {1}", sqlReader("Database_Name"), sqlReader("Database_Size")))

                    ' The four system databases are filtered out. With And every comparison is
                    ' evaluated, and each compares the column Object to a string through late
                    ' binding.
                    If sqlReader("Database_Name") <> "master" And sqlReader("Database_Name") <> "model" And sqlReader("Database_Name") <> "msdb" And sqlReader("Database_Name") <> "tempdb" Then
                        ListBoxLog.Items.Add(sqlReader("Database_Name") & "   " & sqlReader("Database_Size") & "kb")
                        ListBoxDBname.Items.Add(sqlReader("Database_Name"))
                    End If


                End While
            End If
            ' An error skips everything after the failing call, so the catch only reports the
            ' message.
            ConnectSql.Close()
            reTEXT = "________________"
            ListBoxLog.Items.Add(reTEXT)
            Application.DoEvents()
            ConnectSql.Dispose()
            sqlcmd.Dispose()
            sqlReader.Close()
        Catch errr As Exception
            reTEXT = "错误  " & errr.Message
            ListBoxLog.Items.Add(reTEXT)
            Application.DoEvents()
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Opens config.log with whatever program Windows associates with .log files.
    ''' </summary>
    Private Sub ListBoxLog_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBoxLog.MouseDoubleClick
        If My.Computer.FileSystem.FileExists(filename) Then System.Diagnostics.Process.Start(filename)

    End Sub

    ''' <summary>
    ''' Attaches the .mdf selected in ListBoxAtt under a name taken from its file name, creating a
    ''' missing log file first, and then rebuilds ListBoxDBname. Unlike configure, it makes no
    ''' registry, login or service changes.
    ''' </summary>
    Private Sub Button附加_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button附加.Click
        If Me.ListBoxAtt.SelectedItem Is Nothing Then Exit Sub
        ' An error while deriving the names is ignored, leaving the values the fields already
        ' hold.
        Try
            ' Names come from the selected file only when at least one .mdf was found at load or
            ' on a later list rebuild. Otherwise the fields set in the Load handler are attached.
            If muilDB = True Then
                DB_file_name = Application.StartupPath & "\Data\" & Me.ListBoxAtt.SelectedItem.ToString
                ' Selecting shop2.mdf gives length 9 and start index 5, and Remove(5, 4) leaves
                ' shop2, so DB_name becomes shop2 and the log path ends in \Data\shop2_log.ldf.
                ' DB_log_name holds the index as text between these lines.
                DB_log_name = Me.ListBoxAtt.SelectedItem.ToString.Length - 4
                DB_log_name = Me.ListBoxAtt.SelectedItem.ToString.Remove(DB_log_name, 4)
                DB_name = DB_log_name
                DB_log_name = Application.StartupPath & "\Data\" & DB_log_name & "_log.ldf"
            End If
        Catch ex3 As Exception

        End Try

        Me.ListBoxLog.Items.Clear()
        ' Used only as text in the failure log. The attach below passes parameters.
        Dim strSqlParam As String = "exec sp_attach_db   '" & DB_name & "', '" & DB_file_name & " ', '" & DB_log_name & " '"


        Dim vbCrLf, Content, ConnectString, reTEXT As String
        vbCrLf = Chr(13) & Chr(10) ''回车换行符 
        Content = "日志" & vbCrLf
        My.Computer.FileSystem.WriteAllText(filename, Content, False)
        reTEXT = ""
        Dim reLIN As Boolean
        reLIN = False

        Try
            ' Uses the same log-file generation as the configure handler, run before sp_attach_db
            ' so the log path passed below exists.
            If Not My.Computer.FileSystem.FileExists(Me.DB_log_name) Then
                reTEXT = "生成.ldf文件"
                ListBoxLog.Items.Add(reTEXT)
                ListBoxLog.SelectedItem = reTEXT
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                Application.DoEvents()
                ConnectString = "Data Source=.\SQLEXPRESS," & My.Settings.port & ";Initial Catalog=master;Persist Security Info=True;User ID=sa;Password=YOUR_SA_PASSWORD"
                Dim ConnectSql3 As New SqlClient.SqlConnection(ConnectString)
                ConnectString = "Data Source=.\SQLEXPRESS;AttachDbFilename=" & DB_file_name & ";Integrated Security=True;User Instance=True;Context Connection=False"
                ConnectSql3 = New SqlClient.SqlConnection(ConnectString)
                ConnectSql3.Open()
                ConnectSql3.Close()
                reTEXT = "生成.ldf文件成功"
                ListBoxLog.Items.Add(reTEXT)
                ListBoxLog.SelectedItem = reTEXT
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                Application.DoEvents()
            End If

        Catch ex As Exception
            reTEXT = "--"
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            reTEXT = "错误  " & ex.Message
            ListBoxLog.Items.Add(reTEXT)
            ListBoxLog.SelectedItem = reTEXT
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            reTEXT = "--"
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            Application.DoEvents()
        End Try

        Try
            reTEXT = "附加数据库" & DB_name
            ListBoxLog.Items.Add(reTEXT)
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            Application.DoEvents()
            ConnectString = "Server =.\SQLEXPRESS;Database =master; Integrated Security = SSPI;"
            ' Attaches under Windows authentication on master with the derived name and both
            ' paths. Success and failure are both logged, and the list refresh runs either way.
            Using ConnectSql2 As New SqlClient.SqlConnection(ConnectString)
            Dim sqlcmd As New SqlClient.SqlCommand
            sqlcmd.Connection = ConnectSql2
            sqlcmd.CommandTimeout = 10 * 60 * 1000 '10分钟
            ConnectSql2.Open()
            sqlcmd = New SqlClient.SqlCommand("sp_attach_db", ConnectSql2)
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.Parameters.AddWithValue("@dbname", DB_name)
            sqlcmd.Parameters.AddWithValue("@filename1", DB_file_name)
            sqlcmd.Parameters.AddWithValue("@filename2", DB_log_name)
            sqlcmd.ExecuteScalar()
            End Using
            reTEXT = "附加数据库成功" & DB_name
            ListBoxLog.Items.Add(reTEXT)
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            Application.DoEvents()
        Catch exERR As Exception
            reTEXT = "--" & strSqlParam
            ListBoxLog.Items.Add(reTEXT)
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            reTEXT = "错误  " & exERR.Message
            ListBoxLog.Items.Add(reTEXT)
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            reTEXT = "--"
            ListBoxLog.Items.Add(reTEXT)
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            Application.DoEvents()
        End Try

        ' Cleared first because RefeshDbList only appends.
        ListBoxDBname.Items.Clear()
        RefeshDbList()
    End Sub

    ''' <summary>
    ''' Detaches the database selected in ListBoxDBname by name. The .mdf and .ldf stay on disk, so
    ''' a file in the Data folder can be attached again from ListBoxAtt.
    ''' </summary>
    Private Sub Button分离_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button分离.Click
        If Me.ListBoxDBname.SelectedItem Is Nothing Then Exit Sub
        Me.ListBoxLog.Items.Clear()
        ' Used only as text in the failure log. The detach below passes parameters.
        Dim strSqlParam As String = "exec sp_detach_db   '" & Me.ListBoxDBname.SelectedItem.ToString() & "',  'true '"
        Dim vbCrLf, Content, ConnectString, reTEXT As String
        vbCrLf = Chr(13) & Chr(10) ''回车换行符 
        Content = "日志" & vbCrLf
        My.Computer.FileSystem.WriteAllText(filename, Content, False)
        reTEXT = ""
        Dim reLIN As Boolean
        reLIN = False

        Try

            reTEXT = "分离数据库  " & Me.ListBoxDBname.SelectedItem.ToString()
            ListBoxLog.Items.Add(reTEXT)
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            Application.DoEvents()
            ConnectString = "Server =.\SQLEXPRESS;Database =master; Integrated Security = SSPI;"
            Using ConnectSql2 As New SqlClient.SqlConnection(ConnectString)
            Dim sqlcmd As New SqlClient.SqlCommand
            sqlcmd.Connection = ConnectSql2
            sqlcmd.CommandTimeout = 10 * 60 * 1000 '10分钟
            ConnectSql2.Open()
            sqlcmd = New SqlClient.SqlCommand("sp_detach_db", ConnectSql2)
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.Parameters.AddWithValue("@dbname", Me.ListBoxDBname.SelectedItem.ToString())
            ' An @skipchecks value of 'true' skips UPDATE STATISTICS before the detach.
            sqlcmd.Parameters.AddWithValue("@skipchecks", "true")
            ' The detach fails while other connections to the database remain open; the error is
            ' logged with the equivalent exec text.
            sqlcmd.ExecuteScalar()
            End Using
            reTEXT = "分离数据库成功  " & Me.ListBoxDBname.SelectedItem.ToString()
            ListBoxLog.Items.Add(reTEXT)
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            Application.DoEvents()
        Catch exERR As Exception
            reTEXT = "--" & strSqlParam
            ListBoxLog.Items.Add(reTEXT)
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            reTEXT = "错误  " & exERR.Message
            ListBoxLog.Items.Add(reTEXT)
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            reTEXT = "--"
            ListBoxLog.Items.Add(reTEXT)
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            Application.DoEvents()
        End Try

        ListBoxDBname.Items.Clear()
        RefeshDbList()
    End Sub

    ''' <summary>
    ''' Stops and restarts the SQLEXPRESS service with the same loops as configure step 3, echoing
    ''' each step in ListBoxLog, and then refreshes both lists. This restart is what makes registry
    ''' changes such as the port take effect.
    ''' </summary>
    Private Sub Button重启_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button重启.Click
        Dim strServiceName As String
        strServiceName = "SQL Server (SQLEXPRESS)"
        Dim vbCrLf, Content As String
        vbCrLf = Chr(13) & Chr(10) ''回车换行符 
        Content = "日志" & vbCrLf
        My.Computer.FileSystem.WriteAllText(filename, Content, False)
        Dim reTEXT As String
        reTEXT = ""
        Dim reLIN As Boolean
        reLIN = False

        reTEXT = vbCrLf & "重启数据库"
        ListBoxLog.Items.Add(reTEXT)
        My.Computer.FileSystem.WriteAllText(filename, reTEXT & vbCrLf, True)
        Application.DoEvents()
        ServiceController1.MachineName = Environment.MachineName
        ServiceController1.DisplayName = strServiceName
        Try
            ' Only a Running service is stopped. Stop is re-sent every 500 ms until Refresh shows
            ' Stopped, and an exception ends the stop attempt without a message.
            If ServiceController1.Status = ServiceProcess.ServiceControllerStatus.Running Then
                reTEXT = "数据库服务运行"
                ListBoxLog.Items.Add(reTEXT)
                ListBoxLog.SelectedItem = reTEXT
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                Application.DoEvents()
                While ServiceController1.Status <> ServiceProcess.ServiceControllerStatus.Stopped
                    reTEXT = "尝试停止数据库服务"
                    ListBoxLog.Items.Add(reTEXT)
                    ListBoxLog.SelectedItem = reTEXT
                    My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                    Application.DoEvents()
                    ServiceController1.Stop()
                    Threading.Thread.Sleep(500)
                    ServiceController1.Refresh()
                End While
                reTEXT = "数据库服务停止"
                ListBoxLog.Items.Add(reTEXT)
                ListBoxLog.SelectedItem = reTEXT
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                Application.DoEvents()
            End If
        Catch ex3 As Exception

        End Try
        Threading.Thread.Sleep(2000)
        Try
            ' Start is re-sent every two seconds until Refresh shows Running; an error here is
            ' shown between dash lines in the list and the log.
            If ServiceController1.Status <> ServiceProcess.ServiceControllerStatus.Running Then
                reTEXT = "数据库服务停止"
                ListBoxLog.Items.Add(reTEXT)
                ListBoxLog.SelectedItem = reTEXT
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                Application.DoEvents()
                While ServiceController1.Status <> ServiceProcess.ServiceControllerStatus.Running
                    reTEXT = "尝试启动数据库服务"
                    ListBoxLog.Items.Add(reTEXT)
                    ListBoxLog.SelectedItem = reTEXT
                    My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                    Application.DoEvents()
                    ServiceController1.Start()
                    Threading.Thread.Sleep(2000)
                    ServiceController1.Refresh()
                End While
                reTEXT = "数据库服务启动"
                ListBoxLog.Items.Add(reTEXT)
                ListBoxLog.SelectedItem = reTEXT
                My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
                Application.DoEvents()
            End If
            reTEXT = "结束"
            ListBoxLog.Items.Add(reTEXT)
            ListBoxLog.SelectedItem = reTEXT
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            Application.DoEvents()
        Catch reExErr As Exception
            reTEXT = "--"
            ListBoxLog.Items.Add(reTEXT)
            ListBoxLog.SelectedItem = reTEXT
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            reTEXT = "错误  " & reExErr.Message
            ListBoxLog.Items.Add(reTEXT)
            ListBoxLog.SelectedItem = reTEXT
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            reTEXT = "--"
            ListBoxLog.Items.Add(reTEXT)
            ListBoxLog.SelectedItem = reTEXT
            My.Computer.FileSystem.WriteAllText(filename, Now & "  " & reTEXT & vbCrLf, True)
            Application.DoEvents()
        End Try
        ListBoxDBname.Items.Clear()
        RefeshDbList()

        ' Rebuilds the .mdf list in the same way as the Load handler, setting muilDB when an .mdf is found.
        ListBoxAtt.Items.Clear()
        If My.Computer.FileSystem.DirectoryExists(Application.StartupPath & "\Data\") Then
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(Application.StartupPath & "\Data\", Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly, "*.mdf")
                Dim newA As String = foundFile.Remove(0, Len(Application.StartupPath & "\Data\"))
                ListBoxAtt.Items.Add(newA)
                muilDB = True
            Next
        End If

    End Sub

    ''' <summary>
    ''' Refreshes both lists without touching the server configuration. No handler sets muilDB back
    ''' to False, so once an .mdf has been seen it stays True even if the folder later has none.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ListBoxLog.Items.Clear()
        ListBoxDBname.Items.Clear()
        RefeshDbList()
        ListBoxAtt.Items.Clear()
        If My.Computer.FileSystem.DirectoryExists(Application.StartupPath & "\Data\") Then
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(Application.StartupPath & "\Data\", Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly, "*.mdf")
                Dim newA As String = foundFile.Remove(0, Len(Application.StartupPath & "\Data\"))
                ListBoxAtt.Items.Add(newA)
                muilDB = True
            Next
        End If
    End Sub

    ''' <summary>
    ''' Application.Restart closes this instance and starts a new one, so Load runs again and
    ''' rereads the Data folder and the settings.
    ''' </summary>
    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Application.Restart()
    End Sub

    ''' <summary>
    ''' Lets the user change the TCP port stored in My.Settings.port, offering 1433 as the default;
    ''' Cancel returns an empty string, which IsNumeric rejects, so nothing is saved. Later sa
    ''' connection strings use the new value at once. The server listens on it only after configure
    ''' rewrites TcpPort and the service restarts.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Try
            Dim pp11 As Object = InputBox("端口", "PORT", 1433)
            If IsNumeric(pp11) Then
                My.Settings.port = pp11
                My.Settings.Save()
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
