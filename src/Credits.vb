Public Class Credits

End Class
