Public Class Additionvb

End Class
