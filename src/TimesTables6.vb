''' <summary>
''' Runs a timed quiz on products of two random factors. Start draws the factors and stores their
''' product in CorrectAnswerTextBox. Each Next click compares the typed answer with that product,
''' adds one to the correct or incorrect counter, shows one picture per miss and draws a new pair.
''' Five misses stop the timer and show PracticeMakesPerfect. Twenty correct answers tick CheckBox4
''' and move on to TimesTables7. The counters and the countdown live in control texts and are read
''' back by implicit conversion.
''' </summary>
Public Class TimesTables6
    Dim MyRand As New Random
    Dim Random As Integer


    Private Sub TimesTables6_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The name from the Login form is copied only when it is non-empty, so the label otherwise
        ' keeps its own text.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Me.WindowState = FormWindowState.Maximized

        TimesTables3.Hide()
        TimesTables5.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables9.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        TimesTables12.Hide()

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

        ' Carries a tick over from the TimesTables5 form, reached through its default instance.
        If TimesTables5.CheckBox3.Checked = True Then
            CheckBox3.Checked = True
        End If

    End Sub



    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click

        Multiplication.Close()

        TimerTextBox1.Enabled = False

        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        ' Next(0, 6) excludes 6, so each factor is 0 to 5 and products range from 0 to 25; for
        ' example, 3 and 4 store "12".
        Label1.Text = MyRand.Next(0, 6).ToString
        Label3.Text = MyRand.Next(0, 6).ToString

        ' The label strings are converted to numbers to multiply, and the product is converted
        ' back to text.
        CorrectAnswerTextBox.Text = (Label1.Text) * (Label3.Text)
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click

        StartButton.Enabled = False

        ' The comparison is on text, so an answer such as "012" or " 12" counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' "3" + 1 converts implicitly and gives 4.
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks the form until the sound finishes.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' work out number of incorrect answers'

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

        ' The fifth miss ends the round; hiding the form rather than closing it keeps its state.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        'work out the score'
        If IAmScore.Text = "20" Then

            ' Exactly "20" correct answers ends the level.
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False

            MsgBox("Level complete please go to next level")

            CheckBox4.Checked = True
            TimesTables7.Show()
            Me.Hide()

        End If

        CorrectAnswerTextBox.Text = (Label1.Text) * (Label3.Text)

        ' A new pair is drawn, and the product below must be recomputed so the next comparison
        ' matches it.
        Label1.Text = MyRand.Next(0, 6).ToString
        Label3.Text = MyRand.Next(0, 6).ToString

        CorrectAnswerTextBox.Text = (Label1.Text) * (Label3.Text)
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick takes one from the displayed seconds. At "0" Next is disabled, so no further
        ' answers are scored until Button1 resets.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        StartButton.Enabled = True
        Timer1.Stop()
        ButtonNext.Enabled = False
        ' Resets both counters and the countdown to 90, and hides the miss pictures, so Start can
        ' begin a fresh round.
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        TimesTables3.Hide()
        TimesTable4.Hide()
        TimesTables5.Hide()
        Me.Close()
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
End Class
