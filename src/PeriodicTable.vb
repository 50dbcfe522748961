Public Class PeriodicTable

End Class
