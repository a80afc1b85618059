' Declares the controls and form-level state of a touch-screen order form. The controls are a
' numeric keypad panel with its text box and buttons, a status label, a check box, a link label,
' and the text columns of an order grid. Private fields hold running totals, print text, a worker
' thread and document identifiers. The Threading import supplies the Thread type used by
' mythread1.
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormTouchOrders
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods bind through Handles clauses, and assigning a new control to
    ''' one of these fields moves those handlers to it.
    ''' </summary>
    Friend WithEvents ButtonPad_BS As System.Windows.Forms.Button
    Friend WithEvents ButtonPad_Clear As System.Windows.Forms.Button
    Friend WithEvents ButtonPad_Close As System.Windows.Forms.Button
    Friend WithEvents PanelInput3 As System.Windows.Forms.Panel
    Friend WithEvents PanelInput3_BS As System.Windows.Forms.Button
    Friend WithEvents PanelInput3_BC As System.Windows.Forms.Button
    Friend WithEvents PanelInput3_BX As System.Windows.Forms.Button
    Friend WithEvents PanelInput3_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PanelInput3_B3 As System.Windows.Forms.Button
    Friend WithEvents PanelInput3_B0 As System.Windows.Forms.Button
    Friend WithEvents PanelInput3_B9 As System.Windows.Forms.Button
    Friend WithEvents PanelInput3_B7 As System.Windows.Forms.Button
    Friend WithEvents PanelInput3_B5 As System.Windows.Forms.Button
    Friend WithEvents PanelInput3_B4 As System.Windows.Forms.Button
    Friend WithEvents PanelInput3_B1 As System.Windows.Forms.Button
    Friend WithEvents PanelInput3_B2 As System.Windows.Forms.Button
    Friend WithEvents PanelInput3_B6 As System.Windows.Forms.Button
    Friend WithEvents PanelInput3_BOK As System.Windows.Forms.Button
    Friend WithEvents PanelInput3_B8 As System.Windows.Forms.Button
    Friend WithEvents Label_status As System.Windows.Forms.Label
    Friend WithEvents ButtonKB As System.Windows.Forms.Button
    Friend WithEvents CheckBoxPN2 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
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

    ''' <summary>
    ''' Class-level Dim fields are Private, and numeric ones start at 0 until assigned.
    ''' </summary>
    Dim total_Quantity As Integer
    ''' <summary>
    ''' Single keeps about seven significant digits, so a price such as 0.1 is stored inexactly and
    ''' sums over many lines can drift slightly.
    ''' </summary>
    Dim total_price As Single
    Dim total_discunt As Single
    Dim org_title As String
    ''' <summary>
    ''' Stays Nothing until a Thread object is created and assigned.
    ''' </summary>
    Dim mythread1 As Thread
    ''' <summary>
    ''' Public, so any code holding a form instance can read or set it directly.
    ''' </summary>
    Public id_from_nemu As String
    Public Rowid_from_nemu As Integer


    ''' <summary>
    ''' Strings start as Nothing until assigned; VB concatenation treats Nothing as text of no
    ''' characters.
    ''' </summary>
    Dim Cook_ticket1 As String
    Dim prn_stringHEAD As String
    Dim prn_string As String
    Dim prn_stringFOOT As String
    Dim prn_stringB As String
    ''' <summary>
    ''' Starts as False.
    ''' </summary>
    Dim debug_alex As Boolean

    Dim LimitDate As Date
    Dim Final As String
    Dim Status As String
    ''' <summary>
    ''' Both identifiers start at 0 until code assigns them.
    ''' </summary>
    Dim FacturaID As Integer
    Dim AlbaranID As Integer

    Public remark As String









End Class
