Public Class UnitConverter

End Class
