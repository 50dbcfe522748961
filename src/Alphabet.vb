''' <summary>
''' Declares Alphabet with an empty body and no members of its own.
''' </summary>
Public Class Alphabet

End Class
