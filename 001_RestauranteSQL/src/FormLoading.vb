''' <summary>
''' On load, the form processes pending Windows messages through DoEvents.
''' </summary>
Public Class FormLoading
    Private Sub FormLoading_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        My.Application.DoEvents()
    End Sub
End Class
