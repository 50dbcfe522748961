''' <summary>
''' PrintingText is declared here with an empty body and no members.
''' </summary>
Public Class PrintingText

End Class
