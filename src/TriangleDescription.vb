''' <summary>
''' Form that opens maximized, because its Load handler sets the window state, which WinForms raises
''' before the form first appears.
''' </summary>
Public Class TriangleDescription

    Private Sub TriangleDescription_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub
End Class
