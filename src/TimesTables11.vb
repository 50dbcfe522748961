''' <summary>
''' A timed multiplication quiz in which Start and each Next click draw two factors from 0 to 10
''' into Label1 and Label3 and store their product in CorrectAnswerTextBox. Next compares the typed
''' answer with that product, adds one to the score or the incorrect count, then draws a new pair.
''' Timer1 counts TimerTextBox1 down and disables Next at zero. Five wrong answers switch to
''' PracticeMakesPerfect, and a score of 20 ticks CheckBox9 and opens TimesTables12. Every counter
''' is kept as control text and converted implicitly for arithmetic.
''' </summary>
Public Class TimesTables11

    ''' <summary>
    ''' Next(0, 11) excludes its upper bound, so each factor is 0 to 10.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer


    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click

        StartButton.Enabled = False

        ' This is an exact text match, so typing "07" when the product is "7" counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The text is converted to a number, incremented and written back, so "3" becomes "4".
            IAmScore.Text = IAmScore.Text + 1
        Else

            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks the form until the sound has finished.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' The nth wrong answer shows PictureBox n, and earlier pictures stay visible until reset.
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

        ' The handler keeps running after hiding the form, so a new question is still drawn.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' The score rises by one per click, so it reaches "20" only once per round.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level", MsgBoxStyle.OkOnly)
            CheckBox9.Checked = True
            TimesTables12.Show()
            Me.Hide()
        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' For example, factors 7 and 4 give "28" as the stored answer.
        Label1.Text = MyRand.Next(0, 11).ToString


        Label3.Text = MyRand.Next(0, 11).ToString

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        UserAnswerTextBox.Text = ""
    End Sub


    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click

        Multiplication.Close()

        ' Disabling the box stops the player from editing the countdown.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 11).ToString


        Label3.Text = MyRand.Next(0, 11).ToString


        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        TimerTextBox1.Text = TimerTextBox1.Text - 1

        ' Only an exact "0" stops the timer.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time", MsgBoxStyle.OkOnly)

        End If
    End Sub

    Private Sub TimesTables11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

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
        ' This carries the earlier level's completion tick forward.
        If TimesTables10.CheckBox8.Checked = True Then
            CheckBox8.Checked = True

        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Reset button to set all values to start point
        IAmScore.Text = ("0")
        Timer1.Stop()
        StartButton.Enabled = True

        IncorrectAnswers.Text = ("0")
        ' The countdown restarts at 90 ticks.
        TimerTextBox1.Text = ("90")
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

        TimesTables3.Hide()
        TimesTable4.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables9.Hide()
        TimesTables10.Hide()
        Me.Close()
        TimesTables12.Hide()
        TimesTables13.Hide()
        TimesTables14.Hide()
        TimesTables15.Hide()
        TimesTables16.Hide()
        TimesTables17.Hide()

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub
End Class
