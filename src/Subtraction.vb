Public Class Subtraction

End Class
