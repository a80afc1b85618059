Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports Microsoft.Reporting.WinForms
Imports OposCashDrawer_CCO
Imports OposPOSPrinter_CCO
Imports System.Management
Imports System.Security.Cryptography
Imports System.Drawing

Partial Public Class FormConfig
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms

#Region "VARIABLES"
    Private PrinterName As String = "SRP-350"
    Private PrinterCookName As String = "SRP-350"
    Private PrinterCookName2 As String = "SRP-350"

    Private woshitianshi As Boolean = False
#End Region

    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

#Region "VARIABLES"
    ''' <summary>
    ''' ADO.NET replaces |DataDirectory| with the application's data directory when the connection
    ''' opens. ConnectionStringFront &amp; ConnectionStringFrontPath gives this same string.
    ''' </summary>
    Private ConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Data\data.mdb"
    Private ConnectionStringFront As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
    Private ConnectionStringFrontPath As String = "|DataDirectory|\Data\data.mdb"
    Private AppPath As String = Application.StartupPath
    ''' <summary>
    ''' ENTERWW and CRLF both hold carriage return plus line feed.
    ''' </summary>
    Private ENTERWW As String = Chr(13) & Chr(10)
    Private CRLF As String = Chr(13) & Chr(10)
#End Region

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, never from the finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs so the window handle is freed.
        MyBase.Dispose(disposing)
    End Sub

End Class
