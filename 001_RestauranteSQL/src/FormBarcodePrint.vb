Imports System.Drawing.Printing

''' <summary>
''' An A4 page of product labels (3 x 8 to a page): name, code (BarCode, else UserCode) and price,
''' for the selected products, or all of them, each as many times as NumericUpDownCopies says.
''' Printer, margins and preview come from FormBarcodeConfig's settings.
''' </summary>
Public Class FormBarcodePrint
    Dim Labels As New List(Of DataRow)
    Dim NextLabel As Integer

    Private Sub FormBarcodePrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ProductsTableAdapter1.FillByCatalogo(Res_dataDataSet1.Products)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        Labels.Clear()
        For Each r As DataGridViewRow In ProductsDataGridView.Rows
            If r.Selected Or ProductsDataGridView.SelectedRows.Count = 0 Then
                For i As Integer = 1 To NumericUpDownCopies.Value
                    Labels.Add(CType(r.DataBoundItem, DataRowView).Row)
                Next
            End If
        Next
        If Labels.Count = 0 Then Exit Sub
        NextLabel = 0
        If My.Settings.A4PrinterName.Length > 0 Then PrintDocument1.PrinterSettings.PrinterName = My.Settings.A4PrinterName
        PrintDocument1.DefaultPageSettings.PaperSize = New PaperSize("A4", 827, 1169)
        Dim cm As Func(Of Decimal, Integer) = Function(v) CInt(v / 2.54D * 100)
        If My.Settings.A4PagCustomer Then
            PrintDocument1.DefaultPageSettings.Margins = New Margins(cm(My.Settings.A4PagLeft), cm(My.Settings.A4PagRight), cm(My.Settings.A4PagTop), cm(My.Settings.A4PagButtom))
        Else
            PrintDocument1.DefaultPageSettings.Margins = New Margins(39, 39, 39, 39)
        End If
        Try
            If My.Settings.A4_Debug Then PrintPreviewDialog1.ShowDialog() Else PrintDocument1.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim w As Single = e.MarginBounds.Width / 3, h As Single = e.MarginBounds.Height / 8
        Using f As New Font("Arial", 9), big As New Font("Arial", 16, FontStyle.Bold)
            For i As Integer = 0 To 23
                If NextLabel >= Labels.Count Then Exit For
                Dim r As DataRow = Labels(NextLabel)
                Dim x As Single = e.MarginBounds.Left + (i Mod 3) * w, y As Single = e.MarginBounds.Top + (i \ 3) * h
                Dim code As String = If(r("BarCode").ToString.Length > 0, r("BarCode").ToString, r("UserCode").ToString)
                e.Graphics.DrawString(r("ProductName").ToString, f, Brushes.Black, New RectangleF(x + 4, y + 4, w - 8, 16))
                e.Graphics.DrawString(code, big, Brushes.Black, x + 4, y + 22)
                e.Graphics.DrawString(FormatNumber2(Val(r("UnitPrice").ToString)), f, Brushes.Black, x + 4, y + h - 20)
                NextLabel += 1
            Next
        End Using
        e.HasMorePages = NextLabel < Labels.Count
    End Sub
End Class
