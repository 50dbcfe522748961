Public Class LearningShapes

End Class
