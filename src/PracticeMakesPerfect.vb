Public Class PracticeMakesPerfect

End Class
