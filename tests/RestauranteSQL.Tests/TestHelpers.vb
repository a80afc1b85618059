' Helpers shared by the tests.
Public Module TestHelpers

    ' A message box blocks the test: while the timer lives, every modal window gets answer r.
    Public Function Answer(r As DialogResult) As Timer
        Dim t As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal Then f.DialogResult = r : Exit For
                               Next
                           End Sub
        Return t
    End Function

End Module
