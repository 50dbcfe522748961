''' <summary>
''' Class declaration with no members, so it contributes no behaviour here.
''' </summary>
Public Class Upgrades

End Class
