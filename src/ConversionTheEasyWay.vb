Public Class ConversionTheEasyWay

End Class
