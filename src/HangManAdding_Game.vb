''' <summary>
''' Declares HangManAdding_Game; the body adds no fields, methods or handlers.
''' </summary>
Public Class HangManAdding_Game

End Class
