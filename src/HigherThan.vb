''' <summary>
''' HigherThan is an empty class declaration with no members of its own.
''' </summary>
Public Class HigherThan

End Class
