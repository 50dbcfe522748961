''' <summary>
''' DivisionLevel1 has no members here; its class body is empty.
''' </summary>
Public Class DivisionLevel1

End Class
