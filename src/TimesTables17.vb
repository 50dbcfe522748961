''' <summary>
''' Runs a timed multiplication quiz on two random numbers from 0 to 16 and keeps all its state in
''' control texts: the score, the wrong-answer count, the countdown and the expected answer are
''' strings that are implicitly converted for arithmetic. Start draws the first pair and starts the
''' timer. Each Next click scores the typed answer and draws a new pair. The timer tick counts down
''' until it reaches zero. Button1 resets the counters and the countdown so that Start can be used
''' again.
''' </summary>
Public Class TimesTables17
    Dim MyRand As New System.Random
    Dim Random As Integer

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        ' The text is converted to a number, decremented and stored back as text, so the stop
        ' check below matches only an exact "0".
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If

    End Sub


    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click




        Multiplication.Close()

        TimerTextBox1.Enabled = False

        Timer1.Start()
        ButtonNext.Enabled = True

        StartButton.Enabled = False

        ' Next(0, 17) excludes 17, so each operand is 0 to 16; for example 7 and 12 give an
        ' expected answer of "84".
        Label1.Text = MyRand.Next(0, 17).ToString
        Label3.Text = MyRand.Next(0, 17).ToString


        CorrectAnswerTextBox.Text = (Label1.Text * Label3.Text)

    End Sub


    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' This is a plain string comparison, so an answer typed as "084" or " 84" counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then

            IAmScore.Text = IAmScore.Text + 1


        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks this click handler until the sound finishes playing.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)

        End If


        ' Each wrong count reveals one more picture, and earlier pictures stay visible because
        ' only Button1 hides them again.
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

        ' On the fifth wrong answer the countdown stops and this form is swapped for
        ' PracticeMakesPerfect.
        If IncorrectAnswers.Text = "5" Then


            PictureBox5.Show()

            Timer1.Stop()

            PracticeMakesPerfect.Show()
            Me.Hide()

        End If

        ' This fires only when the score is exactly 20, so later correct answers go past 20
        ' without repeating it.
        If IAmScore.Text = "20" Then

            MsgBox("You have destroyed my system you are the greatest please email me with a screen-shot and I will make it harder :) My website link is on the startup page")
            Timer1.Stop()
            CheckBox15.Checked = True

        End If

        CorrectAnswerTextBox.Text = (Label1.Text * Label3.Text)

        ' The new pair drawn here sets the expected answer for the next click.
        Label1.Text = MyRand.Next(0, 17)
        Label3.Text = MyRand.Next(0, 17)
        CorrectAnswerTextBox.Text = (Label1.Text * Label3.Text)

        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub TimesTables17_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The user name is copied from the Login form only when it is not empty.
        If Not Login.txtUserName.Text = "" Then

            UserNameLoggedInLabel.Text = Login.txtUserName.Text

        End If

        Me.WindowState = FormWindowState.Maximized


        StartButton.Enabled = True
        ButtonNext.Enabled = False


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
        TimesTables16.Hide()
        TimesTables15.Hide()
        TimesTables14.Hide()
        TimesTables13.Hide()

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

        ' This carries the CheckBox14 state forward from TimesTables16.
        If TimesTables16.CheckBox14.Checked = True Then
            CheckBox14.Checked = True

        End If
    End Sub

    ''' <summary>
    ''' Resets the counters, the countdown text and the pictures, and stops the timer, so that Start
    ''' can begin a fresh round.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click


        StartButton.Enabled = True

        Timer1.Stop()

        ButtonNext.Enabled = False

        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"

        TimerTextBox1.Text = "90"

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    ''' <summary>
    ''' Hides the other table forms and then closes this one.
    ''' </summary>
    Private Sub Label8_Click(sender As System.Object, e As System.EventArgs) Handles Label8.Click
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
        TimesTables14.Hide()
        TimesTables15.Hide()
        TimesTables16.Hide()
        Me.Close()

    End Sub


End Class
