''' <summary>
''' Layout, controls and the Cancel button's dialog result live in the designer file.
''' </summary>
Public Class FormPayMode4

End Class
