''' <summary>
''' On load, maximizes the window and copies the logged-in name and score text from HighScore's
''' controls into its labels.
''' </summary>
Public Class ChampFlashPage

    Private Sub ChampFlashPage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized

        Label4.Text = HighScore.UserNameLoggedInLabel.Text
        ' The same score text goes into four labels.
        Label5.Text = HighScore.YourScore.Text
        Label6.Text = HighScore.YourScore.Text
        Label7.Text = HighScore.YourScore.Text
        Label8.Text = HighScore.YourScore.Text
    End Sub
End Class
