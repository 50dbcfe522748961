Public Class Login

    Private Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click
        ' Login stays open but hidden, so every form can still read txtUserName.
        Start.Show()
        Me.Hide()
    End Sub
End Class
