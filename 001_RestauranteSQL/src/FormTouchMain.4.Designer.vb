Partial Class FormTouchMain
    Inherits System.Windows.Forms.Form

End Class
