Partial Class Sample5
    Inherits System.Windows.Forms.Form

End Class
