''' <summary>
''' A timed times-table quiz form. Start draws two random factors from 0 to 15, shows them in Label1
''' and Label3, and stores their product in CorrectAnswerTextBox. Each press of Next scores the
''' typed answer against that product and then draws a new pair. Counts are kept as text in IAmScore
''' and IncorrectAnswers, Timer1 counts TimerTextBox1 down, and Button1 resets all three. Five wrong
''' answers lead to PracticeMakesPerfect, and twenty right ones tick CheckBox14 and open
''' TimesTables17.
''' </summary>
Public Class TimesTables16

    Dim MyRand As New Random()
    Dim Random As Integer

    Private Sub TimesTables16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The user name is copied from the login form only when it is non-empty; otherwise the
        ' label keeps its designer text.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Me.WindowState = FormWindowState.Maximized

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
        TimesTables15.Hide()
        TimesTables17.Hide()

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

        ' Carries the ticked CheckBox13 over from TimesTables15, so a level marked done there
        ' stays marked here.
        If TimesTables15.CheckBox13.Checked = True Then
            CheckBox13.Checked = True
        End If

    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click

        Multiplication.Close()
        ' display random number in Label1
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        ' Next(0, 16) excludes its upper bound, so each factor is 0 to 15; for example 7 and 12
        ' give "84" at the next step.
        Label1.Text = MyRand.Next(0, 16).ToString

        Label3.Text = MyRand.Next(0, 16).ToString

        CorrectAnswerTextBox.Text = (CDbl(Label1.Text) * CDbl(Label3.Text))

    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' The comparison is by text, so the typed answer must match the product's digits exactly,
        ' such as "84".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The label text is converted to a number, incremented and written back as text.
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' Each wrong answer shows one more picture. The fifth also stops the timer and leaves for
        ' PracticeMakesPerfect, yet the rest of this handler still runs.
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

        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False


            StartButton.Enabled = False

            MsgBox("Level complete please go to next level")

            CheckBox14.Checked = True
            TimesTables17.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = (CDbl(Label1.Text) * CDbl(Label3.Text))

        ' A new pair is drawn after scoring, so the next click is checked against the product
        ' stored below.
        Label1.Text = MyRand.Next(0, 16).ToString

        Label3.Text = MyRand.Next(0, 16).ToString

        CorrectAnswerTextBox.Text = (CDbl(Label1.Text) * CDbl(Label3.Text))


        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick


        TimerTextBox1.Text = TimerTextBox1.Text - 1

        ' The countdown starts from the value Button1 sets, such as 90. At "0" Next is disabled,
        ' so only Button1 lets play continue.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        StartButton.Enabled = True
        Timer1.Stop()
        ButtonNext.Enabled = False 'make enabled false
        ' Restores the starting state of a round, and re-enabling Start lets a new question be
        ' drawn.
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

        ' Hides the other level forms before closing this one.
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
        Me.Close()
        TimesTables17.Hide()

    End Sub

End Class
