' Holds the configuration form's control fields and a Windows API declaration for reading volume
' information. The controls are declared as WithEvents fields so that event handlers can bind to
' them. The API call goes through the ANSI entry point.
Imports System
Imports System.ServiceProcess
Imports System.Security.Permissions

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfig
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach to these controls through Handles clauses. Friend keeps them
    ''' reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxNOtify As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox65 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox61 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox66 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxPermiso As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update controls
    ''' directly.
    ''' </summary>
    Friend WithEvents TimerFindUSBPrinter As System.Windows.Forms.Timer
    Friend WithEvents ButtonPrnTest As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents CheckBox67 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonLang As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ButtonMail As System.Windows.Forms.Button

    ''' <summary>
    ''' The string buffers must already hold at least as many characters as the matching size
    ''' arguments state, because the function writes into them. The serial number comes back through
    ''' the ByRef argument, and a zero return means the call failed.
    ''' </summary>
    Private Declare Function GetVolumeInformation Lib "kernel32" Alias _
"GetVolumeInformationA" (ByVal lpRootPathName As String, _
ByVal lpVolumeNameBuffer As String, _
ByVal nVolumeNameSize As Integer, _
ByRef lpVolumeSerialNumber As Long, _
ByVal lpMaximumComponentLength As Integer, _
ByVal lpFileSystemFlags As Integer, _
ByVal lpFileSystemNameBuffer As String, _
ByVal nFileSystemNameSize As Integer) As Integer

End Class
