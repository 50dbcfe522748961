''' <summary>
''' Holds only a Load handler, which opens the window maximized.
''' </summary>
Public Class Credits

    Private Sub Credits_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub
End Class
