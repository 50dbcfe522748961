''' <summary>
''' Declares AddingGame with an empty body; it adds no code of its own.
''' </summary>
Public Class AddingGame

End Class
