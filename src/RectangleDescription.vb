''' <summary>
''' Windows form that maximizes itself to fill the screen when it loads.
''' </summary>
Public Class RectangleDescription

    Private Sub RectangleDescription_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WindowState = FormWindowState.Maximized
    End Sub

End Class
