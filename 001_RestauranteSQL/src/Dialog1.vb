''' <summary>
''' Asks a yes/no question: the caller sets Label1 and reads DialogResult (OK or Cancel).
''' </summary>
Public Class Dialog1

End Class
