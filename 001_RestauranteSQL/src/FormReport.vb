' Renders a local report as EMF page images into files under "temp", then sends those pages to a
' printer and deletes the files. print_a4 sets the TicketNo parameter and, when PRINT_PREVIEW is
' off, clicks ButtonPrint. That click runs Export, which fills m_streams through the CreateStream
' callback. It then runs Print, whose PrintPage handler draws one stream per page. Cleanup and
' closing the form follow. The printer name is chosen in the combo box on load and kept in
' My.Settings.PrinterCookName, which Print reads.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.IO
Imports System.Text

Public Class FormReport

    Private Sub Fillreport()

        Try

            Me.ReportViewer1.RefreshReport()

            ' Switches the viewer to print layout at page width, so a preview shows real page
            ' breaks.
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth


            ' With preview off, the report prints straight away and the form closes, because
            ' ButtonPrint_Click ends with Me.Close.
            If My.Settings.PRINT_PREVIEW = False Then


                ButtonPrint.PerformClick()
            End If ' My.Settings.PRINT_PREVIEW = False

        Catch ex As Exception
            MsgBox(ex.Message)


        End Try

    End Sub

    Private Sub ReportViewer1_RenderingComplete(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs)
        Button2.PerformClick()
    End Sub

    Private Sub FormReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden while loading; print_a4 restores the window only when preview is
        ' on.
        Me.Hide()

        PrintCookComboBox.Items.Clear()
        For i As Integer = 0 To PrinterSettings.InstalledPrinters.Count - 1
            PrintCookComboBox.Items.Add(PrinterSettings.InstalledPrinters(i))
        Next
        For i As Integer = 0 To PrinterSettings.InstalledPrinters.Count - 1
            ' The saved name must match the whole printer name. Setting SelectedIndex raises
            ' SelectedIndexChanged, which saves that name.
            If String.Equals(PrinterSettings.InstalledPrinters(i), PrinterCookName, StringComparison.OrdinalIgnoreCase) Then
                PrintCookComboBox.SelectedIndex = i
            End If
        Next

        Try
            ' The relative "temp" folder must exist before CreateStream opens files in it. Errors
            ' here are ignored, so a later file open would fail instead.
            If My.Computer.FileSystem.DirectoryExists("temp") = False Then
                My.Computer.FileSystem.CreateDirectory("temp")
            End If
        Catch ex As Exception

        End Try
        PrinterCookName = My.Settings.A4PrinterName
    End Sub
    ''' <summary>
    ''' m_streams holds one open FileStream per rendered page, in page order. Export creates the
    ''' list, PrintPage reads it, and ButtonPrint_Click empties it.
    ''' </summary>
    Dim parameters(10) As String
    Dim m_streams As IList(Of Stream)

    ''' <summary>
    ''' m_currentPageIndex is the position in m_streams that the next PrintPage call draws.
    ''' </summary>
    Dim m_currentPageIndex As Integer
    Public DATE1 As DateTime = Today
    Private PrinterCookName As String = My.Settings.A4PrinterName
    Dim delfilename As String
    Public Sub print_a4(Foot As String)
        Try

            Dim reportParam As New Microsoft.Reporting.WinForms.ReportParameter("TicketNo", Foot)
            Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParam})

            Me.ReportViewer1.RefreshReport()
            ' Lets pending window messages run so the refreshed report is processed before
            ' printing starts.
            Application.DoEvents()
            If My.Settings.PRINT_PREVIEW = False Then


                ButtonPrint.PerformClick()
            Else
                ' In preview mode the form is shown for the user, who can print with F11,
                ' ButtonPrint or the print dialog.
                Me.WindowState = FormWindowState.Normal
            End If ' My.Settings.PRINT_PREVIEW = False
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click

        Try
            Export(Me.ReportViewer1)

            Print()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If m_streams IsNot Nothing Then
                For Each pageStream As Stream In m_streams
                    pageStream.Close()
                    File.Delete(CType(pageStream, FileStream).Name)
                Next
                m_streams.Clear()
            End If
        End Try


        Me.Close()

    End Sub


    Private Sub Print()
        Dim printerCook As String = My.Settings.PrinterCookName
        ' With no rendered pages there is nothing to print.
        If m_streams Is Nothing Or m_streams.Count = 0 Then
            Return
        End If

        Dim printDoc As New PrintDocument()


        printDoc.PrinterSettings.PrinterName = printerCook

        ' IsValid is false when no installed printer has that name. The job is then dropped with
        ' only a console message.
        If Not printDoc.PrinterSettings.IsValid Then
            Dim msg As String = String.Format("Can't find printer ""{0}"".", printerCook)
            Console.WriteLine(msg)
            Return
        End If

        ' Print raises PrintPage once per page until PrintPage sets HasMorePages to False.
        AddHandler printDoc.PrintPage, AddressOf PrintPage
        printDoc.Print()
    End Sub
    Private Sub FormReport_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F11 Then
            ButtonPrint.PerformClick()
        End If


        ' F11 prints directly, F12 opens the viewer's print dialog, and Escape closes the form.
        If e.KeyCode = Keys.F12 Then
            Button1.PerformClick()
        End If


        If e.KeyCode = Keys.Escape Then



            Me.Close()
        End If

    End Sub
    Private Function CreateStream(ByVal name As String, ByVal fileNameExtension As String, ByVal encoding As Encoding, _
                                  ByVal mimeType As String, ByVal willSeek As Boolean) As Stream
        ' The file name is "temp\" + name + "-BarCode" + today's date as yyyyMMdd + current ticks
        ' + "." + extension. The ticks keep repeated renders from overwriting each other.
        Dim stream As Stream = New FileStream("temp\" & name & "-BarCode" & Format(Today, "yyyyMMdd") & Now.Ticks & "." & fileNameExtension, FileMode.Create)

        ' The renderer writes into the stream, and Print later reads the same open stream, so it
        ' is not closed here.
        m_streams.Add(stream)
        Return stream

    End Function

    Private Sub Export(ByVal ReportViewer As Microsoft.Reporting.WinForms.ReportViewer)
        My.Computer.FileSystem.WriteAllText("BARCODE  - LOG.txt", CStr(Now) & " 14 [Export] Dim deviceInfo As String" & vbCrLf, True)

        ' A4 is 21 by 29.7 cm. With 1 cm margins on each side, the printable area is 19 by 27.7
        ' cm.
        Dim deviceInfo As String = "<DeviceInfo>" & _
                        "  <OutputFormat>EMF</OutputFormat>" & _
                        "  <PageWidth>" & 21 & "cm</PageWidth>" & _
                        "  <PageHeight>" & "29.7" & "cm</PageHeight>" & _
                        "  <MarginTop>" & 1 & "cm</MarginTop>" & _
                        "  <MarginLeft>" & 1 & "cm</MarginLeft>" & _
                        "  <MarginRight>" & 1 & "cm</MarginRight>" & _
                        "  <MarginBottom>" & 1 & "cm</MarginBottom>" & _
                        "</DeviceInfo>"

        If My.Settings.A4PagCustomer = True Then

            ' Custom margins are written with InvariantCulture, so 1.5 becomes "1.5" even under a
            ' comma-decimal culture and stays valid in DeviceInfo.
            deviceInfo = "<DeviceInfo>" & _
                         "  <OutputFormat>EMF</OutputFormat>" & _
                         "  <PageWidth>" & 21 & "cm</PageWidth>" & _
                         "  <PageHeight>" & "29.7" & "cm</PageHeight>" & _
                         "  <MarginTop>" & Convert.ToString(My.Settings.A4PagTop, CultureInfo.InvariantCulture) & "cm</MarginTop>" & _
                         "  <MarginLeft>" & Convert.ToString(My.Settings.A4PagLeft, CultureInfo.InvariantCulture) & "cm</MarginLeft>" & _
                         "  <MarginRight>" & Convert.ToString(My.Settings.A4PagRight, CultureInfo.InvariantCulture) & "cm</MarginRight>" & _
                         "  <MarginBottom>" & Convert.ToString(My.Settings.A4PagButtom, CultureInfo.InvariantCulture) & "cm</MarginBottom>" & _
                         "</DeviceInfo>"
        End If
        Dim warnings() As Microsoft.Reporting.WinForms.Warning = Nothing
        ' A fresh list is needed because CreateStream adds to m_streams for each page the Image
        ' renderer produces.
        m_streams = New List(Of Stream)()
        ReportViewer.LocalReport.Render("Image", deviceInfo, AddressOf CreateStream, warnings)
        For Each stream As Stream In m_streams
            ' Each stream is rewound after writing so Metafile reads every page from its start.
            stream.Position = 0
        Next
    End Sub

    Private Sub PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        ' Each call draws one stored EMF page scaled to the full page bounds.
        Using pageImage As New Metafile(m_streams(m_currentPageIndex))

            ev.Graphics.DrawImage(pageImage, ev.PageBounds)
        End Using

        m_currentPageIndex += 1
        ' With 3 pages, the index goes 0→1 and 1→2 with more pages, then 2→3 ends the job because
        ' 3 is not less than 3.
        ev.HasMorePages = (m_currentPageIndex < m_streams.Count)
    End Sub

    Private Sub PrintCookComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCookComboBox.SelectedIndexChanged
        ' The combo text is saved at once, so the next Print call uses the newly chosen printer.
        My.Settings.PrinterCookName = PrintCookComboBox.Text
        My.Settings.Save()

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ReportViewer1.PrintDialog()

    End Sub

    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Returns the viewer from print layout to normal display.
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.Normal)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        FormBarcodeConfig.Show()
    End Sub
End Class
