Partial Class rate
    Inherits System.Windows.Forms.Form

End Class
