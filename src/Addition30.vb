Public Class Addition30
    Dim MyRand As Random = New Random
    Dim Random As Integer
    Private Sub Addition30_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Login.txtUserName.Text <> "" Then UserNameLoggedInLabel.Text = Login.txtUserName.Text
        'Makesure start button is enabled
        StartButton.Enabled = True

        'Make sure you cant click next before you click start button
        ButtonNext.Enabled = False

        'maximises the form to the screen
        Me.WindowState = FormWindowState.Maximized

        'Hides the incorrect answers from being shown
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        ' Each reference creates that level's default form if it does not exist yet.
        Addition3.Hide()
        Addition4.Hide()
        Addition5.Hide()
        Addition6.Hide()
        Addition7.Hide()
        Addition8.Hide()
        Addition9.Hide()
        Addition10.Hide()
        Addition11.Hide()
        Addition12.Hide()
        Addition13.Hide()
        Addition14.Hide()
        Addition15.Hide()
        Addition16.Hide()
        Addition17.Hide()
        Addition18.Hide()
        Addition19.Hide()
        Addition20.Hide()
        Addition21.Hide()
        Addition22.Hide()
        Addition23.Hide()
        Addition24.Hide()
        Addition25.Hide()
        Addition26.Hide()
        Addition27.Hide()
        Addition28.Hide()
        Addition29.Hide()
        Addition31.Hide()
        Addition32.Hide()
        Addition33.Hide()
        Addition40.Hide()
        Addition50.Hide()
        Addition60.Hide()
        Addition70.Hide()
        Addition80.Hide()
        Addition90.Hide()
        Addition100.Hide()
        Addition110.Hide()
        Addition120.Hide()
        Addition1000.Hide()
        Addition2000.Hide()
        Addition3000.Hide()
        Addition4000.Hide()
    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        'all the code in here will execute when button is clicked

        'start button becomes disabled
        'this stop the test being restarted whilist in progress
        StartButton.Enabled = False

        'user score
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The text and the 1 are added as numbers and written back as text, so "3" becomes
            ' "4"; the checks below depend on this exact text.
            IAmScore.Text = IAmScore.Text + 1

            'Incorrect answer
        Else
            'shows incorrect answers total
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks the form until the sound ends, so timer ticks and typing wait
            ' too.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        'shows wrong answers and drops user to last level if 5 are incorrect
        If IncorrectAnswers.Text = "1" Then Label9.Show()
        If IncorrectAnswers.Text = "2" Then Label10.Show()
        If IncorrectAnswers.Text = "3" Then Label11.Show()
        If IncorrectAnswers.Text = "4" Then Label12.Show()
        ' The form is hidden but this handler still runs on, so the score check and new numbers
        ' below still happen.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        'when user reaches score of 20 the level ends
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition31.Show()
            Me.Hide()
        End If
        'Sets what the correct answer is
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) * CDbl(Label3.Text)

        'Sets two random numbers
        Label1.Text = MyRand.Next(0, 30).ToString
        Label3.Text = MyRand.Next(0, 30).ToString
        ' This sum belongs to the numbers just drawn, so the next click checks the answer against
        ' them.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

        'Clears user answer
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Timer1 ticks every 1000 ms, so the count falls from 90 to 0 in about 90 seconds.
        TimerTextBox1.Text = CDbl(TimerTextBox1.Text) - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        'Multiplication form not now needed
        Multiplication.Close()

        'Starts the timer when start button is clicked
        TimerTextBox1.Enabled = False
        Timer1.Start()

        'activates next button
        ButtonNext.Enabled = True

        'dis-activates start button
        StartButton.Enabled = False

        'When button is clicked random nummbers appear
        Label1.Text = MyRand.Next(0, 30).ToString
        Label3.Text = MyRand.Next(0, 30).ToString

        'correct answer
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    ''' <summary>
    ''' Reset leaves the last two numbers on screen; Start draws new ones.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"
        'Hides the incorrect answers from being shown
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Timer1.Stop()
    End Sub
End Class
