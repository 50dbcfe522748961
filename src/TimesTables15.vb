''' <summary>
''' A timed quiz drills multiplication: StartButton shows two random factors from 0 to 14 in Label1
''' and Label3, keeps their product in CorrectAnswerTextBox and starts Timer1. Each ButtonNext click
''' scores the typed answer, shows one more picture per miss and draws a new pair. Five misses open
''' PracticeMakesPerfect, twenty correct answers open TimesTables16, and Timer1 disables ButtonNext
''' when TimerTextBox1 counts down to zero. Button1 resets the round, and the counts live only as
''' control text that VB converts to numbers.
''' </summary>
Public Class TimesTables15

    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' Texts are compared as strings, so "12" matches but "012" or " 12" counts as a miss.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The text converts to a number before adding, so "3" + 1 stores "4".
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks this handler until the sound ends, so the next question
            ' appears only afterwards.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, _
                                   AudioPlayMode.WaitToComplete)
        End If


        ' Each check matches one exact count, so a click reveals just one new picture and earlier
        ' ones stay shown until Button1 hides them.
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

        ' The exact match on "20" fires this once, on the click that reaches twenty.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            CheckBox13.Checked = True
            TimesTables16.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Next excludes its upper bound, so factors run 0 to 14; for example 7 and 14 give "98".
        Label1.Text = MyRand.Next(0, 15).ToString()
        Label3.Text = MyRand.Next(0, 15).ToString()
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub TimesTables15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty login name leaves the label's existing text in place.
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
        TimesTables13.Hide()
        TimesTables14.Hide()
        TimesTables16.Hide()
        TimesTables17.Hide()

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

        ' The previous level's tick carries over onto this form.
        If TimesTables14.CheckBox12.Checked = True Then
            CheckBox12.Checked = True
        End If
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 15).ToString()
        Label3.Text = MyRand.Next(0, 15).ToString()
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' From "90", the ninetieth tick reaches "0", and only that exact text stops the timer.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    ''' <summary>
    ''' Restores the start state so StartButton can begin a fresh round.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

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
    ''' Hides the other level forms and closes this one.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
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
        Me.Close()
        TimesTables16.Hide()
        TimesTables17.Hide()
    End Sub

End Class
