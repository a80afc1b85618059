' Holds the designer-managed half of the main menu form. It disposes the form's component
' container, declares its grid columns, menu items, status labels, text box and print document,
' and keeps public session values and flags alongside private state. Option Strict Off permits
' late binding and implicit narrowing conversions throughout the file.
Option Strict Off

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMainMenu
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when no designer component needs a container, and managed
        ' disposal runs only when disposing is True, meaning Dispose was called explicitly rather
        ' than during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the form's own controls and handle are released
        ' even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in this partial class attach directly to these controls'
    ''' events.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 添加特殊台号ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 数据管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 经销商ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents CustomerID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Body As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Phone_Ordering As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 客户欠款管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 在线更新ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VIP卡管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 外卖结账ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStripStatusLabelNav As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelMenu As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents 费用及收入ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabelDVver As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents 英文EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' The rate is kept as text, so any arithmetic relies on a conversion, which Option Strict Off
    ''' allows to happen implicitly.
    ''' </summary>
    Public INVOICE_PERCENT As String 'salestx
    Public gstrAppCulture As String
    ''' <summary>
    ''' These Boolean flags start as False and the strings as Nothing until assigned.
    ''' </summary>
    Public SysRight As Boolean
    Public Login As Boolean
    Public DelDB As Boolean
    Public Employe As String ' Employee's name
    ''' <summary>
    ''' Dim at class level makes Title and AppPath private to the form, like NoOpentable.
    ''' </summary>
    Dim Title As String
    Public new_customer As Boolean


    Private NoOpentable As Boolean
    Dim AppPath As String


End Class
