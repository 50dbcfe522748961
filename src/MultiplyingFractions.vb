Public Class MultiplyingFractions

End Class
