Public Class BWGForm

End Class
