''' <summary>
''' Ticket and report strings in one ticket language (PrintTicketLang1: 0 Español, 1 Français,
''' 2 简体中文, 3 Polski, 4 Català, 5 Deutsch, 6 Italiano, 7 English, 8 Português), read from the
''' TransString rows "LANG_" plus name, language n in column String(n+2), as FormCusLangConfig edits
''' them. While the LANG_Lang_ver row does not hold Lang_ver (a new database, or RESET in
''' FormCusLangConfig) the built-in texts are written first. A blank cell, or no database at all,
''' gives the built-in text: the language's own where one is given here, Spanish otherwise.
''' </summary>
Public Class ClassTicketStr
    Public Total_ticket_txt, Base_txt, Date_txt, prn_txt As String
    Public FormDayReport0_txt, FormDayReport1_txt, FormDayReport5_txt, FormDayReport6_txt, FormDayReport7_txt, FormDayReport8_txt, FormDayReport9_txt, FormDayReport10_txt As String
    Public FROM_PermissionDenied, FROM_FormOrder0, FROM_FormOrder1, FROM_FormOrder2, FROM_FormOrder3, FROM_FormOrder4, FROM_FormOrder5 As String
    Public FROM_FormDayReport1, FROM_FormDayReport2, FROM_FormDayReport3, FROM_FormDayReport4, FROM_FormDayReport5, FROM_FormDayReport8, FROM_FormDayReport9 As String

    Const Lang_ver As String = "1"
    Dim Rows As DataTable

    ' name, Español, 简体中文, English. The names from "Status" on are grid columns (DataPropertyName).
    Shared ReadOnly Texts As String(,) = { _
        {"Total_ticket_txt", "Total", "合计", "Total"}, _
        {"Base_txt", "Base", "不含税", "Base"}, _
        {"Date_txt", "Fecha", "日期", "Date"}, _
        {"prn_txt", "Terminal: ", "电脑: ", "PC Name: "}, _
        {"FormDayReport0_txt", "Dinero", "现金", "Cash"}, _
        {"FormDayReport1_txt", "Hora  Mesa  ", "时间  台号  ", "Time  Table "}, _
        {"FormDayReport5_txt", "Hora  Mesa  Fac. Pago", "时间  台号  发票 付款", "Time  Table Inv. Pay"}, _
        {"FormDayReport6_txt", "Comensales: ", "人数: ", "Diners: "}, _
        {"FormDayReport7_txt", "Total: ", "合计: ", "Total: "}, _
        {"FormDayReport8_txt", "Dinero: ", "现金: ", "Cash: "}, _
        {"FormDayReport9_txt", "VISA: ", "刷卡: ", "VISA: "}, _
        {"FormDayReport10_txt", "Otros: ", "其他: ", "Others: "}, _
        {"FROM_PermissionDenied", "Permiso denegado", "没有权限", "Permission denied"}, _
        {"FROM_FormOrder0", "¿Anular este pedido?", "注销此单？", "Cancel this order?"}, _
        {"FROM_FormOrder1", "Mesa:", "台号：", "Table:"}, _
        {"FROM_FormOrder2", "Descuento %:", "折扣 %：", "Discount %:"}, _
        {"FROM_FormOrder3", " Límite superado.", " 超出限额。", " Over the limit."}, _
        {"FROM_FormOrder4", "Comensales:", "人数：", "Diners:"}, _
        {"FROM_FormOrder5", "¿Imprimir el ticket?", "打印小票？", "Print the ticket?"}, _
        {"FROM_FormDayReport1", "Hay mesas sin cobrar.", "还有未结账的台号。", "Some tables are not paid yet."}, _
        {"FROM_FormDayReport2", "Error de impresión.", "打印错误。", "Print error."}, _
        {"FROM_FormDayReport3", "¿Borrar los pedidos anulados y sin factura?", "删除已注销和无发票的订单？", "Delete cancelled orders and orders without invoice?"}, _
        {"FROM_FormDayReport4", "Error: ", "错误：", "Error: "}, _
        {"FROM_FormDayReport5", "¿Pasar los pedidos al historial?", "转入历史记录？", "Move the orders to the history?"}, _
        {"FROM_FormDayReport8", "¿Borrar el pedido? Nº ", "删除此单？单号 ", "Delete the order? No. "}, _
        {"FROM_FormDayReport9", "Vuelva a abrir en caja la mesa ", "请到前台重新打开台号 ", "Reopen at the front desk the table "}, _
        {"Status", "Estado", "状态", "Status"}, {"Subtotal", "Subtotal", "小计", "Subtotal"}, _
        {"OrderDate", "Fecha", "日期", "Date"}, {"RequiredDate", "Hora", "时间", "Time"}, _
        {"CashTotal", "Dinero", "现金", "Cash"}, {"VisaTotal", "VISA", "刷卡", "VISA"}, _
        {"PayOthersTotal", "Otros", "其他", "Others"}, {"PayMode", "Pago", "付款方式", "Payment"}, _
        {"UserCode", "Código", "编号", "Code"}, {"Discount", "Dto.", "折扣", "Disc."}, _
        {"ProductName", "Producto", "品名", "Product"}, {"UnitPrice", "Precio", "单价", "Price"}, _
        {"Quantity", "Cant.", "数量", "Qty"}, {"CustomerID", "Mesa", "台号", "Table"}, _
        {"FacturaID", "Factura", "发票号", "Invoice"}, {"AlbaranID", "Albarán", "送货单", "Delivery note"}, _
        {"OrderID", "Pedido", "单号", "Order"}, {"Body", "Comensales", "人数", "Diners"}, _
        {"Employe", "Empleado", "员工", "Employee"}, {"Remark", "Nota", "备注", "Remark"}}

    Public Sub New(ByVal lang As Integer)
        Try
            Using ta As New res_dataDataSetTableAdapters.DSP_CONFIGTableAdapter
                Rows = ta.GetDataBy()
                If Rows.Select("String1 = 'LANG_Lang_ver' AND String2 = '" & Lang_ver & "'").Length = 0 Then
                    For i As Integer = 0 To Texts.GetUpperBound(0)
                        SetSettingsStr(Texts(i, 0), Texts(i, 1), , Texts(i, 2), , , , , Texts(i, 3))
                    Next
                    SetSettingsStr("Lang_ver", Lang_ver)
                    Rows = ta.GetDataBy()
                End If
            End Using
        Catch ex As Exception
        End Try
        For i As Integer = 0 To Texts.GetUpperBound(0)
            Dim f As Reflection.FieldInfo = Me.GetType().GetField(Texts(i, 0))
            If f IsNot Nothing Then f.SetValue(Me, Text(Texts(i, 0), lang))
        Next
    End Sub

    ''' <summary>The text of a name in a language: its TransString cell, else the built-in one.</summary>
    Public Function Text(ByVal name As String, ByVal lang As Integer) As String
        Try
            Dim s As Object = Rows.Select("String1 = 'LANG_" & name & "'")(0)("String" & (lang + 2))
            If Not IsDBNull(s) AndAlso s.ToString.Length > 0 Then Return s.ToString
        Catch ex As Exception
        End Try
        For i As Integer = 0 To Texts.GetUpperBound(0)
            If String.Equals(Texts(i, 0), name, StringComparison.OrdinalIgnoreCase) Then Return Texts(i, IIf(lang = 2, 2, IIf(lang = 7, 3, 1)))
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Column headers in the program language (My.Settings.Language: "es-ES", "en", anything else
    ''' Chinese), looked up by each column's DataPropertyName; unknown columns keep their header.
    ''' </summary>
    Public Sub Trans_DataGridHeaderText(ByVal grid As DataGridView, ByVal language As String)
        For Each col As DataGridViewColumn In grid.Columns
            Dim s As String = Text(col.DataPropertyName, IIf(language = "es-ES", 0, IIf(language = "en", 7, 2)))
            If s.Length > 0 Then col.HeaderText = s
        Next
    End Sub
End Class
