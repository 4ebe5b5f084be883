Public Class Pitch

End Class
