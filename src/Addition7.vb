''' <summary>
''' A 90-second addition round: 20 correct answers open the next level, and 5 mistakes open the
''' practice screen.
''' </summary>
Public Class Addition7

    'Declare the field variables at the top of your code window, below the Public Class statement
    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub Addition7_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Take the UserName from the Login form
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        Me.WindowState = FormWindowState.Maximized
        StartButton.Enabled = True
        ButtonNext.Enabled = False


        'Break the link with the other Addition forms
        'If we exit the game then start the same game again. It should not accumulate the score.
        'We want a fresh start.
        Me.Label9.Hide()
        Me.Label10.Hide()
        Me.Label11.Hide()
        Me.Label12.Hide()
        Me.Label13.Hide()
        Addition3.Hide()
        Addition4.Hide()
        Addition5.Hide()
        Addition6.Hide()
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
        Addition30.Hide()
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

        StartButton.Enabled = False
        ' This compares text, so "07" or " 7" does not match "7" and is counted as a mistake.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            'If User answer is correct , update the Score
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks the form until the sound ends, so the next question appears
            ' only after it.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' These checks run after the increment, so the red mark shown matches the new mistake
        ' count.
        If IncorrectAnswers.Text = "1" Then
            Me.Label9.Show()
        End If
        If IncorrectAnswers.Text = "2" Then
            Me.Label10.Show()
        End If
        If IncorrectAnswers.Text = "3" Then
            Me.Label11.Show()
        End If
        If IncorrectAnswers.Text = "4" Then
            Me.Label12.Show()
        End If
        ' The fifth mistake stops the countdown and sends the child to the practice screen.
        If IncorrectAnswers.Text = "5" Then
            Me.Label13.Show()

            'stop the timer
            Timer1.Stop()

            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' The score rises by one at a time, so this exact "20" match happens once per level.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            'Level complete
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition8.Show()
            Me.Hide()

            'User has completed the game.
            'Disable the start button. If the user hits start button without closing the form it will not let him do so
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Next(0, 7) excludes the upper bound, so each number drawn is from 0 to 6.
        Label1.Text = MyRand.Next(0, 7).ToString
        Label3.Text = MyRand.Next(0, 7).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        'The Timer runs at intervals of simple seconds.
        'So it will decrement from 90 to 89 to 88 all the way to 0.

        TimerTextBox1.Text = TimerTextBox1.Text - 1

        ' The countdown ends here at "0" and Next is disabled, so no more answers are scored.
        If TimerTextBox1.Text = "0" Then

            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click


        Multiplication.Close()
        'Disable the timer string
        TimerTextBox1.Enabled = False
        Timer1.Start()

        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 7).ToString
        Label3.Text = MyRand.Next(0, 7).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)   'Add two numbers together and then compare it with the user's answer

    End Sub

    ''' <summary>
    ''' Reset stops the timer and re-enables Start, so a new round begins only when Start draws
    ''' fresh numbers.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Reset all the value
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"

        Me.Label9.Hide()
        Me.Label10.Hide()
        Me.Label11.Hide()
        Me.Label12.Hide()
        Me.Label13.Hide()

        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Timer1.Stop()

    End Sub
End Class
