''' <summary>
''' Adds one Load handler that opens the window maximized, nothing more.
''' </summary>
Public Class MultiplyingFractions

    Private Sub MultiplyingFractions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub
End Class
