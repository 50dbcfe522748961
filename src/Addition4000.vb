Public Class Addition4000
    'This is my code to form my random number generator. I am setting my variables here.
    Dim MyRand As New Random()
    Dim Random As Integer
    'This shows the logged in user's name and hides the other addition forms on loading.
    Private Sub Addition4000_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' With an empty login name the label keeps its designer text.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        Me.WindowState = FormWindowState.Maximized
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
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
    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        'These are my checks that run accordingly depending on the answer.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The counts live only in label text; VB converts "3" + 1 to 4 and writes back "4".
            ' The checks below compare against exact strings like "5" and "20".
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks the form until the sound ends, so the child cannot answer
            ' during it.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If
        'This is my code which locks the form and makes the user have to do the practice makes perfect form after 5 wrong answers have been submitted.
        If IncorrectAnswers.Text = "1" Then
            Label9.Show()
        End If
        If IncorrectAnswers.Text = "2" Then
            Label10.Show()
        End If
        If IncorrectAnswers.Text = "3" Then
            Label11.Show()
        End If
        If IncorrectAnswers.Text = "4" Then
            Label12.Show()
        End If
        ' At the fifth mistake the timer is stopped before hiding, so no timeout message appears
        ' over the practice form.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If
        'This stops the timer and the ability to press the next button when you have reached your target goal of 20 correct answers.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Whizz you have beaten my system I would love it if you took a screen shot and emailed it to me" & vbCrLf & _
                   "so I could put it up on my site to show others it can be done.")
        End If
        'This is my code which ensures the correct answer matches the random generated numbers by adding them up for me and also updates them.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        Label1.Text = MyRand.Next(0, 4000).ToString
        Label3.Text = MyRand.Next(0, 4000).ToString
        ' The stored answer must be recomputed after both numbers change, or the next check
        ' compares against the old pair. Each number is 0 to 3999, so the sum runs 0 to 7998, e.g.
        ' 1234 + 2765 gives "3999".
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        'This is my code which blanks the answer textbox to ready it for the next question and resets it to blank for me.
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 4000).ToString
        Label3.Text = MyRand.Next(0, 4000).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        'This is my sub routine which executes every tick (one second), takes one second off the time left and stops when it gets to 0 then lets the user know with a message box alert.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        ' The countdown is read back from this box every tick, so it stays disabled. At 1000 ms
        ' per tick, "100" gives 100 seconds.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    ''' <summary>
    ''' This does not draw new numbers; Start does that.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        'This resets the score, the mistakes and the time, and unlocks the start button.
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "100"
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
