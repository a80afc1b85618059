''' <summary>
''' Phone combo and company text box share one binding source, so they stay in sync.
''' </summary>
Public Class FormSelectCustomer2

End Class
