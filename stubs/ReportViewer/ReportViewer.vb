' Stand-in for Microsoft.Reporting.WinForms (the ReportViewer control, a renderer that no registry here serves).
' Plain: only the members FormReport calls. It shows the report's parameters as text and renders them,
' one page, to the stream that the caller's callback gives.
Imports System.IO
Imports System.Text

Namespace Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum

    Public Class Warning
    End Class

    Public Class RenderingCompleteEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Function CreateStreamCallback(ByVal name As String, ByVal extension As String, ByVal encoding As Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As Stream

    Public Class ReportParameter
        Public Property Name As String
        Public Property Values As New List(Of String)
        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Values.Add(value)
        End Sub
    End Class

    Public Class LocalReport
        Public Property ReportEmbeddedResource As String
        Friend ReadOnly Parameters As New Dictionary(Of String, String)

        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            For Each p As ReportParameter In parameters
                Me.Parameters(p.Name) = String.Join(vbCrLf, p.Values)
            Next
        End Sub

        Friend Function Text() As String
            Return String.Join(vbCrLf, Parameters.Values)
        End Function

        Public Sub Render(ByVal format As String, ByVal deviceInfo As String, ByVal createStream As CreateStreamCallback, ByRef warnings As Warning())
            Dim s As Stream = createStream("Page1", "txt", Encoding.UTF8, "text/plain", True)
            Dim b As Byte() = Encoding.UTF8.GetBytes(Text())
            s.Write(b, 0, b.Length)
            warnings = New Warning() {}
        End Sub
    End Class

    Public Class ReportViewer
        Inherits UserControl
        Public ReadOnly Property LocalReport As New LocalReport
        Public Property ZoomMode As ZoomMode
        Private ReadOnly View As New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill, .ScrollBars = ScrollBars.Both}
        Public Event RenderingComplete As EventHandler(Of RenderingCompleteEventArgs)

        Public Sub New()
            Controls.Add(View)
        End Sub

        Public Sub RefreshReport()
            View.Text = LocalReport.Text()
            RaiseEvent RenderingComplete(Me, New RenderingCompleteEventArgs)
        End Sub

        Public Sub SetDisplayMode(ByVal mode As DisplayMode)
        End Sub

        Public Function PrintDialog() As DialogResult
            Using d As New PrintDialog With {.UseEXDialog = True, .PrinterSettings = New Drawing.Printing.PrinterSettings}
                Return d.ShowDialog()
            End Using
        End Function
    End Class

End Namespace
