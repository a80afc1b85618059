''' <summary>
''' Modal range picker: DateTimePicker1 is the first day, DateTimePicker2 the last; OK or Cancel.
''' </summary>
Public Class FormSelectDate

End Class
