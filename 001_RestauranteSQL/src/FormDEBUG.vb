''' <summary>
''' Prints the text of RichTextBox1 as a receipt page through PrintDocument1. Each print entry point
''' copies the box text into the shared prn_string and sets the target printer from settings before
''' calling Print. The PrintPage handler then draws that string, using the body font picked in
''' comboxFont from the list filled at load. A one-shot timer can repeat the button print. Edits to
''' the box strip some control characters and "!" before they can reach a printer.
''' </summary>
Public Class FormDEBUG

    Private prn_stringHEAD As String
    Private prn_string As String
    Private prn_stringFOOT As String
    Private prn_stringB As String
    Private CRLF As String = vbCrLf
    Private ESC As String = Chr(27)

    Private Sub FormDEBUG_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'cette ligne definit les fonts dispo/valides dans debug
        Dim ff As FontFamily
        ' Lists every installed font family by name, so the combo text used later as the body font
        ' names a family known to this machine.
        For Each ff In FontFamily.Families
            Me.comboxFont.Items.Add(ff.Name)
        Next
    End Sub

    '***********************************************************************
    'Sub:     Print the recipt
    '***********************************************************************
    Private Sub pdoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        PrintDocument1.DefaultPageSettings.Margins.Left = 0
        PrintDocument1.DefaultPageSettings.Margins.Bottom = 0
        PrintDocument1.DefaultPageSettings.Margins.Right = 0
        PrintDocument1.DefaultPageSettings.Margins.Top = 0

        With PrintDocument1.DefaultPageSettings
            Dim height As Integer = 0
            ' All drawing goes into one rectangle 284 units wide at the top-left margin, which is
            ' zero after the lines above.
            Dim width As Integer = 284
            Dim marginL As Integer = .Margins.Left
            Dim marginT As Integer = .Margins.Top
            Dim maxrow As Integer = height / Font.Height
            Dim rectPrintR1 As New RectangleF(marginL, marginT, width, height)
            'Line breaking 
            Dim sformat As New StringFormat(StringFormatFlags.LineLimit)

            ' The company title is skipped only when the And of these two settings is true; both
            ' settings are evaluated.
            If Not (My.Settings.ImpPicNoPrnTitle1 And My.Settings.RecLineSpacing) Then
                Using titleFont As New Font("Arial Black", 12)
                    e.Graphics.DrawString(My.Settings.CompanyName, titleFont, Brushes.Black, rectPrintR1, sformat)
                End Using
            End If

            Try

                ' Any exception here, such as a CookFontSize that cannot convert to Single, falls
                ' to the Catch.
                Using bodyFont As New Font(comboxFont.Text, Convert.ToSingle(My.Settings.CookFontSize)), bodyBrush As New SolidBrush(Color.Black)
                    ' The two CRLF pairs add two blank lines before and after the body text.
                    e.Graphics.DrawString(CRLF & CRLF & prn_string & CRLF & CRLF, _
                        bodyFont, bodyBrush, rectPrintR1, sformat)
                End Using
            Catch ex As Exception
                MsgBox(ex.Message)
                ' The fallback redraws the body text at size 9, without the blank-line padding.
                Using fallbackFont As New Font("Chinese2312_2x1", 9)
                    e.Graphics.DrawString(prn_string, fallbackFont, Brushes.Black, rectPrintR1, sformat)
                End Using
            End Try

        End With

    End Sub
    Public Sub ButtonPrn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrn.Click
        prn_string = Me.RichTextBox1.Text & "."
        PrintDocument1.PrinterSettings.PrinterName = My.Settings.PrinterName
        PrintDocument1.Print()
    End Sub

    Public Sub cook()
        prn_string = Me.RichTextBox1.Text
        PrintDocument1.PrinterSettings.PrinterName = My.Settings.PrinterCookName
        PrintDocument1.Print()
    End Sub

    Public Sub cook2()
        prn_string = "--Pedido de bar--" & CRLF & Me.RichTextBox1.Text
        If My.Settings.PrinterCookName2.Length = 0 Then
            ' When no second printer is set, it takes the value of PrinterCookName, so later calls
            ' reuse that printer.
            My.Settings.PrinterCookName2 = My.Settings.PrinterCookName
        End If
        PrintDocument1.PrinterSettings.PrinterName = My.Settings.PrinterCookName2
        PrintDocument1.Print()
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer disables itself first, so each enable yields at most one tick.
        Timer1.Enabled = False
        If My.Settings.DayReportPrnDouble Then
            Me.ButtonPrn.PerformClick()
        End If
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        ' Removes characters 0x1D, 0x00 and 0x01 and every "!". Setting Text can re-enter this
        ' handler, but a second pass finds nothing left to remove.
        Me.RichTextBox1.Text = Me.RichTextBox1.Text.Replace(Chr(&H1D), "").Replace("!", "").Replace(Chr(0), "").Replace(Chr(1), "")
    End Sub
End Class
