''' <summary>
''' Declares an empty class named test with no members and no behavior.
''' </summary>
Public Class test

End Class
