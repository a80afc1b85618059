' Declares the controls and data components of a report form as WithEvents fields: grid columns,
' two table adapters with binding sources, status-bar labels and a context menu. Two public dates
' start at today's date and can be set by callers. The constructor only runs InitializeComponent,
' and Dispose releases the component container before the base form's cleanup. Option Explicit On
' makes every variable need a declaration.
Option Explicit On
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Globalization.CultureInfo
Imports System.Runtime.InteropServices.Marshal

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormDayReport
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class subscribe to these objects' events through Handles
    ''' clauses, and Friend makes them reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents PayOthersTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderDateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonPrintDetails As System.Windows.Forms.Button
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Orders_hitoryTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.Orders_hitoryTableAdapter
    Friend WithEvents Orders_hitoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DataTableTakeAwayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTableTakeAwayTableAdapter As RestauranteSQL.res_dataDataSetTableAdapters.DataTableTakeAwayTableAdapter
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 重做单据ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents UserCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubtotalDetails As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 开单记录ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 客户发票抬头信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrderDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FacturaID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AlbaranID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalBig As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subtotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayMode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BodyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Employe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Remark As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Both dates take Now.Date, which drops the time of day, so the range date1 to date2 starts as
    ''' the single current day; a form created at 23:59 keeps that day's date even if it is used
    ''' after midnight.
    ''' </summary>
    Public date1 As Date = Now.Date
    Public date2 As Date = Now.Date
    ''' <summary>
    ''' Application.StartupPath is read once, when the instance is created, and holds the folder of
    ''' the running executable.
    ''' </summary>
    Dim AppPath As String = Application.StartupPath
    Dim err1 As Boolean = False

    ''' <summary>
    ''' InitializeComponent has to run first so that the control fields above are created before any
    ''' other code touches them; until then they are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the components
        ' throws.
        Try
            ' components is disposed only on an explicit Dispose call, when disposing is True, and
            ' only if the container exists; on the finalizer path managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
