Public Class SaveForm

End Class
