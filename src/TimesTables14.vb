Public Class TimesTables14

    'creating random number type thing
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'count down and check if time has run out
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        ' The interval is 1000 ms, so counting down from "90" reaches "0" after about 90 seconds.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ' Start stays disabled once time is up, so only Reset can begin a new round.
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If

    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click

        'close other forms if open so not taking up memory
        Multiplication.Close()
        TimesTables13.Close()

        'what to do when pressing start button

        'Make textboxs not available
        TimerTextBox1.Enabled = False

        'start timer 
        Timer1.Start()

        'make next button available
        ButtonNext.Enabled = True

        'make start button unavailable
        StartButton.Enabled = False

        'create random number

        'take two number and times the answer 
        Label1.Text = MyRand.Next(0, 14).ToString()
        Label3.Text = MyRand.Next(0, 14).ToString()
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click

        'What to do when pressing next button

        'make start button unavailable
        StartButton.Enabled = False

        'answer checker
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            'answer is correct add 1 to score
            IAmScore.Text = IAmScore.Text + 1
        Else
            'answer was incorrect add 1 to mistakes
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete holds the UI thread until the sound ends, so timer ticks and clicks
            ' wait until it finishes.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)

        End If

        'Show images for each mistake

        If IncorrectAnswers.Text = "1" Then
            PictureBox1.Show()
        End If

        If IncorrectAnswers.Text = "2" Then
            PictureBox2.Show()
        End If

        If IncorrectAnswers.Text = "3" Then
            PictureBox3.Show()
        End If

        If IncorrectAnswers.Text = "4" Then
            PictureBox4.Show()
        End If

        ' The code carries on past this block, so a new question is still drawn on the hidden
        ' form.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        'if score reaches this check point 
        If IAmScore.Text = "20" Then
            'stop clock
            Timer1.Stop()
            'end of game stop all buttions
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            'tick box if passed level
            CheckBox12.Checked = True
            ' This runs only when the score text is exactly "20".
            TimesTables15.Show()
            Me.Hide()
        End If

        'generate next question and reset text box
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Next(0, 14) returns 0 to 13 because the upper bound is exclusive.
        Label1.Text = MyRand.Next(0, 14).ToString()
        Label3.Text = MyRand.Next(0, 14).ToString()
        ' The label texts convert to numbers for the multiplication, so "7" and "8" give "56". The
        ' check above compares this as text.
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub TimesTables14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'put username in textbox
        If Login.txtUserName.Text <> "" Then
            ' If the login name is empty, the label keeps its designer text.
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        'what to do on form load 
        'make start button available
        StartButton.Enabled = True

        'make next button unavailable
        ButtonNext.Enabled = False

        'create full screen form when loading
        WindowState = FormWindowState.Maximized

        'Hide other forms
        TimesTables3.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables9.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        TimesTables12.Hide()

        ' The penalty pictures start hidden, and one is shown for each mistake.
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

        'check if previous level ticked
        If TimesTables13.CheckBox11.Checked = True Then
            CheckBox11.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Reset clears the score, mistakes, clock and pictures, but leaves the current question and
    ''' the typed answer in place.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'start button active
        StartButton.Enabled = True
        'stop timer
        Timer1.Stop()
        'make next button inactive
        ButtonNext.Enabled = False
        IAmScore.Text = "0"
        'clear mistakes and timer 
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"

        'hide pictures
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        ' Hide other forms
        TimesTables3.Hide()
        TimesTable4.Hide()
        TimesTables5.Hide()

        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables9.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        TimesTables12.Hide()
        TimesTables13.Hide()

        'close form
        Me.Close()

        ' These Hide calls still run after Me.Close in the same handler.
        TimesTables15.Hide()
        TimesTables16.Hide()
        TimesTables17.Hide()

    End Sub

End Class
