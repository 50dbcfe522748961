''' <summary>
''' Maximizes itself on load and hides the MultiplyingFractions default form instance; clicking
''' PictureBox4 does nothing.
''' </summary>
Public Class DividingFractions

    Private Sub DividingFractions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        MultiplyingFractions.Hide()
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click

    End Sub
End Class
