Public Class SpeedTestMultiplication
    Private MyRand As New Random
    Private Random As Integer

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False   ' disabling the start button now as I will start the the timer when next pressed on first question

        ' This is an exact text match, so an answer typed with spaces or leading zeros counts as
        ' incorrect.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then

            ' The label text is converted to a number, incremented and stored back as text, e.g.
            ' "3" becomes "4".
            IAmScore.Text = IAmScore.Text + 1

        Else

            IncorrectAnswers.Text += 1
            ' WaitToComplete blocks the UI thread until the sound ends, so no timer tick is
            ' handled while it plays.
            My.Computer.Audio.Play(My.Resources.Randomize24, AudioPlayMode.WaitToComplete)

        End If


        ' Earlier pictures stay shown, so the pictures build up one per mistake.
        If IncorrectAnswers.Text = ("1") Then
            PictureBox1.Show()


        End If
        If IncorrectAnswers.Text = ("2") Then
            PictureBox2.Show()


        End If
        If IncorrectAnswers.Text = ("3") Then
            PictureBox3.Show()


        End If
        If IncorrectAnswers.Text = ("4") Then
            PictureBox4.Show()


        End If
        ' The fifth mistake ends the test and hides this form, but a new question is still drawn
        ' below.
        If IncorrectAnswers.Text = ("5") Then
            PictureBox5.Show()

            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()


        End If
        CorrectAnswerTextBox.Text = (Label1.Text) * (Label3.Text)
        ' Next(0, 12) excludes the upper bound, so operands range from 0 to 11.
        Label1.Text = MyRand.Next(0, 12).ToString()

        Label3.Text = MyRand.Next(0, 12).ToString()

        CorrectAnswerTextBox.Text = (Label1.Text) * (Label3.Text)


        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        'make a new question
        Label1.Text = MyRand.Next(0, 12).ToString()


        Label3.Text = MyRand.Next(0, 12).ToString()

        CorrectAnswerTextBox.Text = (Label1.Text) * (Label3.Text)

    End Sub

    ' form open load open
    Private Sub SpeedTestMultiplication_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HighScoresButton.Enabled = False

        ' With an empty user name, the label keeps its designer text.
        If SpeedTestLogin.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = (SpeedTestLogin.txtUserName.Text)

        End If
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        WindowState = FormWindowState.Maximized

        TimesTables3.Hide()
        TimesTable4.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables9.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        TimesTables13.Hide()
        TimesTables14.Hide()
        TimesTables16.Hide()
        TimesTables17.Hide()

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()



    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        TimerTextBox1.Text += 1

        ' The clock counts up from 0 at one tick per 1000 ms, so this triggers after about 100
        ' seconds.
        If TimerTextBox1.Text = "100" Then      '____________________________________________ stops test and clock running At When reached time
            Timer1.Stop()   ' Timer stops
            ButtonNext.Enabled = False                ' next is disabled
            HighScoresButton.Enabled = True              ' enable high scores button so to save scores
            MsgBox("Time is up click on high scores :)")   '_______________________________________________ message box popup up
        End If

    End Sub

    Private Sub ResetButton_Click(sender As Object, e As EventArgs) Handles ResetButton.Click
        ' resets the test for new test

        StartButton.Enabled = True   ' re enables start button to begin a new test
        ButtonNext.Enabled = False      ' test has just started so need to click start button to use the next button
        Timer1.Stop()
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"

        TimerTextBox1.Text = "0"


        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub HighScoresButton_Click(sender As Object, e As EventArgs) Handles HighScoresButton.Click          ' High Scores
        HighScore.Show()
        IAmScore.Text = IAmScore.Text

        If IAmScore.Text <> ("") Then

            HighScore.YourScore.Text = IAmScore.Text
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

    End Sub
End Class
