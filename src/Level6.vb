Public Class Level6

End Class
