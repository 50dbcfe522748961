Public Class CapitalsOfTheWorld

End Class
