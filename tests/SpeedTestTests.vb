''' <summary>
''' The speed test and its high-score table. The table lives in Database1.mdb beside the tests' copy
''' of the program, which starts with one row (Champion, 10); each test puts the file back after.
''' </summary>
Public Class SpeedTestTests
    Implements IDisposable

    ''' <summary>
    ''' The database file sits beside the test assembly, and both fields are set when the test class
    ''' is constructed, before the test body runs.
    ''' </summary>
    Private ReadOnly database As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database1.mdb")
    ''' <summary>
    ''' xUnit constructs a new instance for each test, so these are the file's bytes just before
    ''' that test.
    ''' </summary>
    Private ReadOnly shipped As Byte() = IO.File.ReadAllBytes(database)

    ''' <summary>
    ''' xUnit calls Dispose after each test, so the next test again finds only the single starting
    ''' row.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.WriteAllBytes(database, shipped)
    End Sub

    ''' <summary>Logs in as Anna, answers the given number of questions right, lets the clock run
    ''' out and opens the high scores.</summary>
    Private Shared Function PlaySpeedTest(right As Integer) As HighScore
        ' The name is typed into SpeedTestLogin without clicking OK, and the high-score table
        ' later shows it as the logged-in user.
        Ui.Forms.SpeedTestLogin.txtUserName.Text = "Anna"
        Dim test = Ui.Forms.SpeedTestMultiplication
        test.Show()
        Ui.Click(test.StartButton)
        For i = 1 To right
            ' Copying CorrectAnswerTextBox gives a right answer without working out the product.
            test.UserAnswerTextBox.Text = test.CorrectAnswerTextBox.Text
            Ui.Click(test.ButtonNext)
        Next
        ' 100 ticks run the clock out, which enables HighScoresButton. The form returned is the
        ' one that button opened.
        Ui.Tick(test.Timer1, 100)
        Ui.Click(test.HighScoresButton)
        Return Ui.Forms.HighScore
    End Function

    ''' <summary>
    ''' Shows the default HighScore instance, which displays the rows in the database file as it
    ''' stands.
    ''' </summary>
    Private Shared Function OpenHighScore() As HighScore
        Ui.Forms.HighScore.Show()
        Return Ui.Forms.HighScore
    End Function

    ''' <summary>
    ''' The speed test is reached from Multiplication's Label18 through the login form. OK hides the
    ''' login form and opens the test with the typed name.
    ''' </summary>
    <Fact>
    Public Sub SpeedTestCountsAnswersAndTheClockOpensHighScores()
        Ui.Run(Sub()
                   Ui.Forms.Multiplication.Show()
                   Ui.Click(Ui.Forms.Multiplication.Label18)
                   Ui.Forms.SpeedTestLogin.txtUserName.Text = "Anna"
                   Ui.Click(Ui.Forms.SpeedTestLogin.OK)
                   Dim test = Ui.Forms.SpeedTestMultiplication
                   Assert.False(Ui.Forms.SpeedTestLogin.Visible)
                   Assert.True(test.Visible)
                   Assert.Equal("Anna", test.UserNameLoggedInLabel.Text)
                   ' High scores stay locked during a round: 99 ticks leave the button disabled,
                   ' and the 100th enables it, disables Next and shows the time-up message.
                   Assert.False(test.HighScoresButton.Enabled)
                   Ui.Click(test.StartButton)
                   test.UserAnswerTextBox.Text = test.CorrectAnswerTextBox.Text
                   Ui.Click(test.ButtonNext)
                   test.UserAnswerTextBox.Text = "wrong"
                   Ui.Click(test.ButtonNext)
                   Assert.Equal("1", test.IAmScore.Text)
                   Assert.Equal("1", test.IncorrectAnswers.Text)
                   ' PictureBox1 appears after the wrong answer, and Reset hides it again.
                   Assert.True(test.PictureBox1.Visible)
                   Ui.Tick(test.Timer1, 99)
                   Assert.False(test.HighScoresButton.Enabled)
                   Ui.Tick(test.Timer1)
                   Assert.True(test.HighScoresButton.Enabled)
                   Assert.False(test.ButtonNext.Enabled)
                   Assert.Equal({"Time is up click on high scores :)"}, Ui.Messages())
                   Ui.Click(test.ResetButton)
                   Assert.Equal("0", test.IAmScore.Text)
                   Assert.Equal("0", test.IncorrectAnswers.Text)
                   ' Unlike the addition levels, Reset leaves this clock reading 0.
                   Assert.Equal("0", test.TimerTextBox1.Text)
                   Assert.False(test.PictureBox1.Visible)
                   Assert.True(test.StartButton.Enabled)
               End Sub)
    End Sub

    ''' <summary>
    ''' Four wrong answers show PictureBox4 and keep the test open. The fifth hides the test and
    ''' opens PracticeMakesPerfect.
    ''' </summary>
    <Fact>
    Public Sub FiveWrongAnswersEndTheSpeedTestWithPracticeMakesPerfect()
        Ui.Run(Sub()
                   Dim test = Ui.Forms.SpeedTestMultiplication
                   test.Show()
                   Ui.Click(test.StartButton)
                   For i = 1 To 4
                       test.UserAnswerTextBox.Text = "wrong"
                       Ui.Click(test.ButtonNext)
                   Next
                   Assert.True(test.PictureBox4.Visible)
                   Assert.False(Ui.Forms.PracticeMakesPerfect.Visible)
                   test.UserAnswerTextBox.Text = "wrong"
                   Ui.Click(test.ButtonNext)
                   Assert.True(Ui.Forms.PracticeMakesPerfect.Visible)
                   Assert.False(test.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' The later runs read back what earlier runs saved, so each checks that the previous change
    ''' reached the database file and not only the open form. Ui.Messages in each run lists only
    ''' that run's messages.
    ''' </summary>
    <Fact>
    Public Sub HighScoresAddUpdateAndDeleteAreKeptInTheDatabase()
        Ui.Run(Sub()
                   Dim table = PlaySpeedTest(2)
                   Assert.Equal("Champion", table.UserName.Text)
                   Assert.Equal("10", table.UserScore.Text)
                   Assert.Equal("Anna", table.UserNameLoggedInLabel.Text)
                   Assert.Equal("2", table.YourScore.Text)
                   Ui.Click(table.btnNext)
                   Ui.Click(table.btnAddNew)
                   table.UserName.Text = "Ben"
                   table.UserScore.Text = "8"
                   Ui.Click(table.Commit)
                   Assert.Equal({"Time is up click on high scores :)", "New user added to the Database"}, Ui.Messages())
                   ' After Commit adds the row, Update and Delete become enabled and Button6 moves
                   ' to the new row.
                   Assert.True(table.BtnUpdate.Enabled)
                   Assert.True(table.btnDelete.Enabled)
                   Ui.Click(table.Button6)
                   Assert.Equal("Ben", table.UserName.Text)
               End Sub)
        Ui.Run(Sub()
                   Dim table = OpenHighScore()
                   ' Button6 shows the last row, which is the one added in the previous run.
                   Ui.Click(table.Button6)
                   Assert.Equal("Ben", table.UserName.Text)
                   Assert.Equal("8", table.UserScore.Text)
                   table.UserName.Text = "Bea"
                   table.UserScore.Text = "9"
                   Ui.Click(table.BtnUpdate)
                   Assert.Equal({"Data updated"}, Ui.Messages())
               End Sub)
        Ui.Run(Sub()
                   Dim table = OpenHighScore()
                   Ui.Click(table.Button6)
                   Assert.Equal("Bea", table.UserName.Text)
                   Assert.Equal("9", table.UserScore.Text)
                   ' Ui.Answer is the reply given to the delete confirmation. Yes removes the row,
                   ' and the form falls back to the starting row.
                   Ui.Answer = DialogResult.Yes
                   Ui.Click(table.btnDelete)
                   Assert.Equal("Champion", table.UserName.Text)
               End Sub)
        Ui.Run(Sub()
                   Dim table = OpenHighScore()
                   Ui.Click(table.Button6)
                   Assert.Equal("Champion", table.UserName.Text)
               End Sub)
        Ui.Run(Sub()
                   Dim table = OpenHighScore()
                   ' The starting row is updated and then deleted, which leaves the table empty.
                   ' The confirmation question is recorded among the messages.
                   table.UserScore.Text = "12"
                   Ui.Click(table.BtnUpdate)
                   Ui.Answer = DialogResult.Yes
                   Ui.Click(table.btnDelete)
                   Assert.Equal({"Data updated", "Do you really want to Delete this Record?"}, Ui.Messages())
               End Sub)
        Ui.Run(Sub()
                   Dim table = OpenHighScore()
                   ' With no rows left the name box is empty, and adding a row still works on the
                   ' empty table.
                   Assert.Equal("", table.UserName.Text)
                   Ui.Click(table.btnAddNew)
                   table.UserName.Text = "Cy"
                   table.UserScore.Text = "7"
                   Ui.Click(table.Commit)
                   Assert.Equal({"New user added to the Database"}, Ui.Messages())
               End Sub)
        Ui.Run(Sub()
                   ' The added row is now the first one shown.
                   Assert.Equal("Cy", OpenHighScore().UserName.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub RecordButtonsStopAtTheFirstAndLastRows()
        ' Adds a second row so that there is a row on each side to move between.
        Ui.Run(Sub()
                   Dim table = OpenHighScore()
                   Ui.Click(table.btnNext)
                   Ui.Click(table.btnAddNew)
                   table.UserName.Text = "Ben"
                   table.UserScore.Text = "8"
                   Ui.Click(table.Commit)
               End Sub)
        Ui.Run(Sub()
                   Dim table = OpenHighScore()
                   Ui.Click(table.btnPrevious)
                   Ui.Click(table.btnNext)
                   Assert.Equal("Champion", table.UserName.Text)
                   ' Next moves to the added row and stops there, and Previous moves back and
                   ' stops at the first row.
                   Ui.Click(table.btnNext)
                   Assert.Equal("Ben", table.UserName.Text)
                   Ui.Click(table.btnNext)
                   Assert.Equal("Ben", table.UserName.Text)
                   Ui.Click(table.btnPrevious)
                   Assert.Equal("Champion", table.UserName.Text)
                   Ui.Click(table.btnPrevious)
                   Assert.Equal("Champion", table.UserName.Text)
                   ' Only the moves that cannot go further show a message: the first Previous, the
                   ' third Next and the last Previous.
                   Assert.Equal({"First Record", "Last recorded user", "First Record"}, Ui.Messages())
               End Sub)
    End Sub

    <Fact>
    Public Sub AnsweringNoToDeleteKeepsTheRecord()
        Ui.Run(Sub()
                   Dim table = OpenHighScore()
                   Ui.Click(table.btnNext)
                   ' No shows Operation Cancelled after the question, and the next run shows that
                   ' the row is still in the file.
                   Ui.Answer = DialogResult.No
                   Ui.Click(table.btnDelete)
                   Assert.Equal({"Do you really want to Delete this Record?", "Operation Cancelled"}, Ui.Messages())
               End Sub)
        Ui.Run(Sub()
                   Assert.Equal("Champion", OpenHighScore().UserName.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Eleven right answers beat the starting score of 10. Button1 opens ChampFlashPage with the
    ''' player's name and score and updates the table, and the next run reads that back as the top
    ''' row.
    ''' </summary>
    <Fact>
    Public Sub BeatingTheChampionShowsChampFlashPageAndKeepsTheNewChampion()
        Ui.Run(Sub()
                   Dim table = PlaySpeedTest(11)
                   Ui.Click(table.Button1)
                   Assert.True(Ui.Forms.ChampFlashPage.Visible)
                   Assert.Equal("Anna", Ui.Forms.ChampFlashPage.Label4.Text)
                   Assert.Equal("11", Ui.Forms.ChampFlashPage.Label5.Text)
                   Assert.Contains("Data updated", Ui.Messages())
               End Sub)
        Ui.Run(Sub()
                   Dim table = OpenHighScore()
                   Assert.Equal("Anna", table.UserName.Text)
                   Assert.Equal("11", table.UserScore.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Three right answers fall below 10, so Button1 hides itself and shows the losing message, and
    ''' the file keeps the starting row.
    ''' </summary>
    <Fact>
    Public Sub ALowerScoreLosesAndKeepsTheChampion()
        Ui.Run(Sub()
                   Dim table = PlaySpeedTest(3)
                   Ui.Click(table.Button1)
                   Assert.False(Ui.Forms.ChampFlashPage.Visible)
                   Assert.False(table.Button1.Visible)
                   Assert.Contains("You loose this time have another go", Ui.Messages())
               End Sub)
        Ui.Run(Sub()
                   Dim table = OpenHighScore()
                   Assert.Equal("Champion", table.UserName.Text)
                   Assert.Equal("10", table.UserScore.Text)
               End Sub)
    End Sub
End Class
