Public Class SpeedTestLogin

    Private Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click
        ' SpeedTestLogin stays open but hidden, so the speed test and HighScore can read txtUserName.
        SpeedTestMultiplication.Show()
        Me.Hide()
    End Sub
End Class
