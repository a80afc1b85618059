' Holds the form's working state as instance fields (flags, totals, identifiers), builds the
' designer controls in the constructor and releases the designer component container when the form
' is disposed.
Imports System.Data.SqlClient
Imports RestauranteSQL.FuncionesSQL
Imports System.Management
Imports System.Security.Cryptography
Imports DatagridViewAlexChow

Partial Public Class FormTouchOrders
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms

    Dim VoucherCtrl As Boolean = False, RecordHistory As Boolean = False, CloseForm As Boolean = False, payok As Boolean = False
    Dim cancel_row As Boolean = False, row_Error As Boolean = False, printed As Boolean = False, Loadok As Boolean = False
    Public paid As Boolean = False
    Dim paing As Boolean = False, NewLine As Boolean = False, MakeVouchers As Single = 0
    ''' <summary>
    ''' PayMode and PayOthers are Strings, so the integer literal 0 makes each start as the text
    ''' "0".
    ''' </summary>
    Dim Cash As Single = 0, SubTotal As Single = 0, PayMode As String = 0, VISA As Single = 0, PayOthers As String = 0
    Dim Vouchers As Single = 0, VouchersID As Integer = 0, OrderID As Integer = 0
    Public Org_Mesa As Integer = 0
    Dim paysure As Boolean = False
    ''' <summary>
    ''' AppPath takes Application.StartupPath once, as each form instance is created.
    ''' </summary>
    Dim Base As Single = 0, TotalTax As Single = 0, CRLF As String = vbCrLf, AppPath As String = Application.StartupPath
    Dim Error_Save As Boolean = False, imp_cook As Boolean = True, IsEdit As Boolean = False, NoSave As Boolean = False
    Public CID As String = ""
    Dim nowCategories As Integer = 0, Chg_Price As Boolean = False
    Public ShowKB As Boolean = False
    Dim locaction As Integer = 0, Str_percent_now As String = ""
    Dim wantDelOrder As Boolean = False

    ''' <summary>
    ''' The field initializers above run before InitializeComponent, so they are set before any
    ''' control exists.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skipped when disposing is False or no components were registered.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally so the base form is still disposed if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
