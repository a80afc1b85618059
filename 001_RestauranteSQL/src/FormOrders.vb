' Holds the designer-generated side of the orders window: the controls it exposes, the per-order
' state shared by the form's handlers, and tax ratios derived from the configured percentage.
' Fields are initialised before the constructor body runs, so the tax values and settings-based
' fields exist before any control is built. The constructor then builds the controls and
' re-applies the binding source's data member. Dispose releases the designer's component container
' before handing teardown to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The disposing flag is true only on an explicit Dispose call, so the container and
            ' its components are released only then, never from a finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is still torn down even if disposing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ButtonCloseMenu As System.Windows.Forms.Button
    Friend WithEvents LabelShipCity As System.Windows.Forms.Label
    Friend WithEvents ListViewTable As System.Windows.Forms.ListView
    Friend WithEvents CheckBoxSerchAll As System.Windows.Forms.CheckBox
    Friend WithEvents CategoryID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonPayMode4 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TimerAct As System.Windows.Forms.Timer
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ButtonAdmin As System.Windows.Forms.Button
    Friend WithEvents Timer_OrderDtoAndDelLock As System.Windows.Forms.Timer
    Friend WithEvents ButtonDelLine As System.Windows.Forms.Button
    Friend WithEvents UserCode_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductName_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subtotal_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discounttotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductID_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CookStr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductName2_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CookStr2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelStatus As System.Windows.Forms.Label

    ''' <summary>
    ''' Running totals for the current order's lines, kept as Single like the payment amounts below.
    ''' </summary>
    Private total_Quantity As Integer
    Private total_price As Single, total_discunt As Single

    Dim org_title As String
    Dim mythread1 As System.Threading.Thread
    Dim VoucherCtrl As Boolean = False
    Dim RecordHistory As Boolean = False
    Dim CloseForm As Boolean = False
    Public id_from_nemu As String
    Public Rowid_from_nemu As Integer
    Dim payok As Boolean = False
    Dim Cook_ticket1 As String
    Dim cancel_row As Boolean = False
    Dim row_Error As Boolean = False
    Dim printed As Boolean = False
    Dim prn_stringHEAD As String
    Dim prn_string As String
    Dim prn_stringFOOT As String
    Dim prn_stringB As String
    Dim Loadok As Boolean = False
    Dim debug_selrelia As Boolean
    Public paid As Boolean = False
    Dim paing As Boolean = False
    Dim NewLine As Boolean = False
    Dim MakeVouchers As Single = 0
    Dim Cash As Single = 0
    Dim SubTotal As Single = 0
    Dim PayMode As String = 0
    Dim VISA As Single = 0
    Dim PayOthers As String = 0
    Dim Vouchers As Single = 0
    Dim VouchersID As Integer = 0
    Dim LimitDate As Date
    Dim Final As String
    Dim Status As String
    Dim FacturaID As Integer
    Dim AlbaranID As Integer
    Dim OrderID As Integer = 0
    Public Org_Mesa As Integer = 0
    Dim paysure As Boolean = False
    ''' <summary>
    ''' Field initialisers run before the constructor body, so this captures the form's text as it
    ''' stands before InitializeComponent sets the designer caption.
    ''' </summary>
    Dim caption_ori As String = Me.Text
    Dim Base As Single = 0
    Dim TotalTax As Single = 0
    ''' <summary>
    ''' Carriage return plus line feed, used to join lines of text.
    ''' </summary>
    Dim CRLF As String = Chr(13) & Chr(10)
    ''' <summary>
    ''' Folder of the running executable, read once when the form is created.
    ''' </summary>
    Private AppPath As String = System.Windows.Forms.Application.StartupPath

    Public remark As String
    Dim Error_Save As Boolean = False
    Dim imp_cook As Boolean = True
    Dim IsEdit As Boolean = False
    Dim NoSave As Boolean = False
    Dim CID As String = ""

    Dim EditIng As Boolean = False
    Dim EditIngColor As Color = Color.Red
    Dim EditIngFont As New Font("Arial Black", 15)
    ''' <summary>
    ''' VB's "/" always divides in floating point, so a whole-number percentage still gives a
    ''' fraction, e.g. 10 becomes 0.1.
    ''' </summary>
    Dim tax_1 As Double = My.Settings.TaxPesent / 100
    Dim tax_Str As String = "(" & My.Settings.TaxPesent & "%)"
    ''' <summary>
    ''' Share of a tax-inclusive amount that is tax: with 10 percent, 0.1 / 1.1 ≈ 0.0909, so 110
    ''' holds 10 of tax.
    ''' </summary>
    Dim tax_per As Double = tax_1 / (1 + tax_1)
    ''' <summary>
    ''' Share that is the base: with 10 percent, 1 / 1.1 ≈ 0.9091, so 110 holds a base of 100; this
    ''' and tax_per always sum to 1.
    ''' </summary>
    Dim base_per As Double = 1 / (1 + tax_1)
    Dim wantDelOrder As Boolean = False

    ''' <summary>
    ''' The data member is assigned after InitializeComponent so it replaces whatever that call left
    ''' on the binding source.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' The designer's DataMember, which Mono drops while InitializeComponent runs: without it
        ' the lines grid would list the orders.
        Order_DetailsBindingSource.DataMember = "Order Details"
    End Sub
End Class
