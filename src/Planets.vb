Public Class Planets

End Class
