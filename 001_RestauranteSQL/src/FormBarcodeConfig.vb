Imports System.Drawing.Printing

Public Class FormBarcodeConfig
    Dim PrinterCookName As String
    Private Sub FormBarcodeConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The list is filled before SelectedIndex is set, because a DropDownList combo shows only
        ' values that are in its items.
        PrintA4ComboBox.Items.Clear()
        ' Colocamos una por una todas las impresoras instaladas 
        For i As Integer = 0 To PrinterSettings.InstalledPrinters.Count - 1
            PrintA4ComboBox.Items.Add(PrinterSettings.InstalledPrinters.Item(i))
        Next i


        Try
            For I As Integer = 0 To PrinterSettings.InstalledPrinters.Count - 1
                ' The saved name must match the whole printer name; a printer whose name only
                ' contains it is not selected.
                If String.Equals(PrinterSettings.InstalledPrinters.Item(I), My.Settings.A4PrinterName, StringComparison.OrdinalIgnoreCase) Then
                    PrintA4ComboBox.SelectedIndex = I
                End If
            Next
        Catch ex As Exception
            PrintA4ComboBox.SelectedIndex = 0
        End Try

    End Sub

    Private Sub NumericUpDownMarginBottom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownMarginBottom.ValueChanged

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        FormBarcodePrint.Show()
    End Sub

End Class
