''' <summary>
''' A timed quiz form asks for the product of two random numbers from 0 to 12 and scores each answer
''' when Next is pressed. Start draws the first pair, computes its product into CorrectAnswerTextBox
''' and starts Timer1's countdown. Next compares the typed answer with that box, updates the right
''' and wrong counters, then draws a new pair. Five misses reveal one picture each and switch to
''' PracticeMakesPerfect, while twenty right answers tick CheckBox11 and open TimesTables14. Score,
''' misses and countdown are kept only as text in controls, which Button1 resets.
''' </summary>
Public Class TimesTables13

    Private MyRand As New Random
    Dim Random As Integer

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click

        Me.WindowState = FormWindowState.Maximized
        Multiplication.Close()

        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        ' Next's upper bound is exclusive, so each operand falls between 0 and 12.
        Label1.Text = MyRand.Next(0, 13).ToString
        Label3.Text = MyRand.Next(0, 13).ToString

        ' Late binding turns the label strings into numbers, so "7" and "8" give 56, which is
        ' stored back as the text "56".
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
    End Sub
    Private Sub TimesTables13_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The Login form's user name is copied only when it is not blank.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Me.WindowState = FormWindowState.Maximized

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
        TimesTables14.Hide()
        TimesTables16.Hide()
        TimesTables17.Hide()

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

        If TimesTables12.CheckBox10.Checked = True Then
            CheckBox10.Checked = True
        End If

    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' This is a text comparison, so "056" or " 56" counts as a miss against "56".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The counter text converts to a number, so "3" + 1 becomes 4 and is shown as "4".
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' Each miss count reveals one more picture, and earlier ones stay visible until Button1
        ' hides them.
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
        If IncorrectAnswers.Text = "5" Then

            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()

        End If

        ' This exact match fires once, because the score rises by one per click.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            CheckBox11.Checked = True
            TimesTables14.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' The new pair is drawn only after scoring, so each answer is checked against the pair
        ' that was on screen.
        Label1.Text = MyRand.Next(0, 13).ToString
        Label3.Text = MyRand.Next(0, 13).ToString

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        ' "90" - 1 gives 89, so the box counts down one step per tick.
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        ' When time runs out only Next is disabled, and Start stays disabled until Button1
        ' re-enables it.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If

    End Sub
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
        Me.Close()
        TimesTables14.Hide()
        TimesTables15.Hide()
        TimesTables16.Hide()
        TimesTables17.Hide()

    End Sub
End Class
