' Holds no code for the FormBuy form beyond namespace imports.
Imports System.Management
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Win32.Registry
Public Class FormBuy

End Class
