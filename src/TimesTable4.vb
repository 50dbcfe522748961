''' <summary>
''' A timed quiz form that asks for the product of two random numbers from 0 to 3. Start draws the
''' first question and starts Timer1. Each Next click scores the typed answer against
''' CorrectAnswerTextBox, then draws a new question, while Timer1 counts TimerTextBox1 down. Score,
''' mistakes and time live only in control text, which Button1 resets. Five mistakes open
''' PracticeMakesPerfect, and twenty correct answers open TimesTables5.
''' </summary>
Public Class TimesTable4

    ''' <summary>
    ''' Next(0, 4) excludes its upper bound, so each factor is 0, 1, 2 or 3.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Me.WindowState = FormWindowState.Maximized
        Multiplication.Close()
        TimesTables3.Hide()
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
        TimesTables16.Hide()
        TimesTables17.Hide()


        ' The box is disabled so only Timer1_Tick changes the countdown.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        ' The label text is converted back to numbers for the product, so 2 and 3 store "6" as the
        ' expected answer.
        Label1.Text = MyRand.Next(0, 4).ToString
        Label3.Text = MyRand.Next(0, 4).ToString
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

    End Sub
    Private Sub TimesTable4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not Login.txtUserName.Text = "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        StartButton.Enabled = True
        ButtonNext.Enabled = False
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Me.WindowState = FormWindowState.Maximized

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

        ' Copies the tick from TimesTables3 so the progress marks on earlier levels show on this
        ' form too.
        If TimesTables3.CheckBox1.Checked = True Then
            CheckBox1.Checked = True
        End If
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click

        StartButton.Enabled = False

        ' This compares strings, so an answer typed as "06" or " 6" counts as wrong when "6" is
        ' expected.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The score text is converted to a number, increased and stored back as text.
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' Each wrong answer reveals one more picture, and the fifth one ends the round.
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
        ' The score rises by exactly one per correct answer, so it always passes through "20".
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            ' CheckBox2 marks this level as passed.
            CheckBox2.Checked = True
            If TimesTables3.CheckBox1.Checked = True Then
                CheckBox1.Checked = True
            End If
            TimesTables5.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' The new question is drawn only after scoring, so each click is checked against the
        ' question that was on screen.
        Label1.Text = MyRand.Next(0, 4).ToString
        Label3.Text = MyRand.Next(0, 4).ToString
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' Clears the box for the next answer.
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick removes one from the text. Button1 sets it back to "90".
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ' Disabling Next ends the round, and Button1 is the only handler that turns Start back
            ' on.
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub TimerTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTextBox1.TextChanged

    End Sub

    Private Sub UserAnswerTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserAnswerTextBox.TextChanged
    End Sub

    ''' <summary>
    ''' Resets the score, mistakes, timer and pictures to their starting state without drawing a
    ''' question.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Timer1.Stop()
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
    ''' Closes this quiz and hides the other times-table forms.
    ''' </summary>
    Private Sub Label8_Click(sender As System.Object, e As System.EventArgs) Handles Label8.Click
        TimesTables3.Hide()
        Me.Close()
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
        TimesTables17.Hide()
    End Sub

    Private Sub CorrectAnswerTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorrectAnswerTextBox.TextChanged

    End Sub


End Class
