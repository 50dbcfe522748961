''' <summary>
''' Shown by every quiz after the fifth mistake; it only tells the pupil to try the level again.
''' </summary>
Public Class PracticeMakesPerfect

    Private Sub PracticeMakesPerfect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub
End Class
