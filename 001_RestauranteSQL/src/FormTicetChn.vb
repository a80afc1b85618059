' Prints a two-part text ticket on one page. PrintTicket stores a head and a body string in form
' fields, picks the printer from settings when one is named, and starts printing. The PrintPage
' handler then draws the head in 10-point type and wraps the body in 9.5-point type directly below
' it, inside a strip 284 units wide. The fields must be set before Print is called, because the
' handler reads them while that call runs.
Imports System.Drawing.Imaging.ColorMatrix
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Text
Imports System.Windows.Forms
Imports System

Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Management

Public Class FormTicetChn

    ''' <summary>
    ''' PrintTicket writes the head and body here, and the PrintPage handler reads them.
    ''' </summary>
    Dim prn_stringHEAD, prn_string, prn_stringFOOT, prn_stringB As String

    Private Sub FormTicetChn_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub pdoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim f As New Font("Chinese2312_2x1", 12)
        Dim MarginLeft As Integer
        Dim MarginTop As Integer
        Dim PageHeight As Integer
        Dim PageWidth As Integer
        Dim charCount As Integer
        Dim bFormat As StringFormat

        ' The margins are zeroed before they are read below, so MarginLeft and MarginTop are both
        ' 0 and drawing starts at the top-left corner.
        PrintDocument1.DefaultPageSettings.Margins.Left = 0
        PrintDocument1.DefaultPageSettings.Margins.Bottom = 0
        PrintDocument1.DefaultPageSettings.Margins.Right = 0
        PrintDocument1.DefaultPageSettings.Margins.Top = 0

        With PrintDocument1.DefaultPageSettings
            PageHeight = 0
            ' Text wraps at 284 page units whatever the paper size, and PageHeight stays 0, so the
            ' layout rectangle has zero height.
            PageWidth = 284
            MarginLeft = .Margins.Left
            MarginTop = .Margins.Top
        End With

        charCount = PageHeight / f.Height

        Dim rectPrintingArea As New RectangleF(MarginLeft, MarginTop, PageWidth, PageHeight)


        ' LineLimit keeps only whole lines in the layout rectangle, so no line is drawn half
        ' clipped.
        bFormat = New StringFormat(StringFormatFlags.LineLimit)


        e.Graphics.DrawString(prn_stringHEAD, New Font("Chinese2312_2x1", 10), Brushes.Black, rectPrintingArea, bFormat)
        ' The body starts below the head rather than over it.
        rectPrintingArea.Y += e.Graphics.MeasureString(prn_stringHEAD, New Font("Chinese2312_2x1", 10), PageWidth).Height

        ' HasMorePages is never set, so the ticket always prints as a single page.
        e.Graphics.DrawString(prn_string, New Font("Chinese2312_2x1", 9.5), Brushes.Black, rectPrintingArea, bFormat)

    End Sub

    ''' <summary>
    ''' Prints Head in the larger type and Body below it on the receipt printer
    ''' (My.Settings.PrinterName, or the default printer when none is set).
    ''' </summary>
    Public Sub PrintTicket(ByVal Head As String, ByVal Body As String)
        prn_stringHEAD = Head
        prn_string = Body
        If My.Settings.PrinterName <> "" Then PrintDocument1.PrinterSettings.PrinterName = My.Settings.PrinterName
        PrintDocument1.Print()
    End Sub

End Class
