Public Class MaterialThermalConductivity

End Class
