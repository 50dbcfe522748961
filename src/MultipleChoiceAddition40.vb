''' <summary>
''' Declares MultipleChoiceAddition40 with an empty body; no handlers are defined.
''' </summary>
Public Class MultipleChoiceAddition40

End Class
