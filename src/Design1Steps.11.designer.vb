Partial Class Design1Steps
    Inherits System.Windows.Forms.Form

End Class
