Public Class MaxVelocitiesForm

End Class
