''' <summary>
''' Checks the way in: a name typed on the login form reaches the main menu label after the Start
''' form's timed display, and the menu keeps its default text when it is opened directly.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub LoginLeadsThroughStartToTheMainMenuWithThePupilsName()
        Ui.Run(Sub()
                   Ui.Forms.Login.Show()
                   Ui.Forms.Login.txtUserName.Text = "Anna"
                   Ui.Click(Ui.Forms.Login.OK)
                   Assert.False(Ui.Forms.Login.Visible)
                   Assert.True(Ui.Forms.Start.Visible)
                   Assert.False(Ui.Forms.Start.PictureBox12.Visible)
                   ' Fourteen ticks reveal PictureBox12 and six more close Start, so this test
                   ' pins Start's tick counts exactly.
                   Ui.Tick(Ui.Forms.Start.Timer1, 14)
                   Assert.True(Ui.Forms.Start.PictureBox12.Visible)
                   Ui.Tick(Ui.Forms.Start.Timer1, 6)
                   Assert.False(Ui.Forms.Start.Visible)
                   Assert.True(Ui.Forms.MathsForAll.Visible)
                   Assert.Equal("Anna", Ui.Forms.MathsForAll.UserNameLoggedInLabel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub MainMenuKeepsItsDefaultNameWhenNoneWasTyped()
        Ui.Run(Sub()
                   Ui.Forms.MathsForAll.Show()
                   Assert.Equal("The one with no name", Ui.Forms.MathsForAll.UserNameLoggedInLabel.Text)
               End Sub)
    End Sub
End Class
