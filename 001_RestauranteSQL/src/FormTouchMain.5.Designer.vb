Partial Class FormTouchMain
    Inherits System.Windows.Forms.Form

    Private WithEvents CompanyName As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
