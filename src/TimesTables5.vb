''' <summary>
''' Runs a timed multiplication quiz on factors 0 to 4, with all state kept as control text that VB
''' converts to and from numbers. Start draws two factors and stores their product in
''' CorrectAnswerTextBox. Each Next click scores the typed answer against that product and draws a
''' new pair. Timer1 counts TimerTextBox1 down and disables Next at 0. Five wrong answers hand over
''' to PracticeMakesPerfect and twenty right ones to TimesTables6, while Button1 resets the counters
''' and the timer to 90.
''' </summary>
Public Class TimesTables5
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The text is converted to a number, decremented and written back, so "90" becomes "89".
        TimerTextBox1.Text -= 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    ''' <summary>
    ''' Shared by StartButton and ButtonNext, so every pair comes from one generator.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        WindowState = FormWindowState.Maximized
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        ' The upper bound of Next is exclusive, so each factor is 0 to 4.
        Label1.Text = MyRand.Next(0, 5).ToString
        Label3.Text = MyRand.Next(0, 5).ToString
        ' Both label strings convert to numbers, so "3" times "4" stores "12".
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click

        StartButton.Enabled = False

        ' This is a string comparison, so " 12" or "012" counts as wrong and an empty answer never
        ' matches.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text += 1
        Else
            IncorrectAnswers.Text += 1
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)

        End If
        ' Pictures shown on earlier mistakes stay visible, so one more appears per wrong answer.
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
        ' The fifth mistake stops the timer and leaves this form for PracticeMakesPerfect.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If
        ' Score rises by exactly one per hit, so "20" is matched once.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            CheckBox3.Checked = True
            TimesTables6.Show()
            Me.Hide()

        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' The handler does not return after either ending, so a new pair is still drawn.
        Label1.Text = MyRand.Next(0, 5).ToString
        Label3.Text = MyRand.Next(0, 5).ToString
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub TimesTables5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        WindowState = FormWindowState.Maximized
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        TimesTables3.Hide()
        TimesTables6.Hide()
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
        If TimesTable4.CheckBox2.Checked = True Then
            CheckBox2.Checked = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        ' No pair is drawn here, so StartButton must be clicked again to resume.
        IAmScore.Text = "0"
        Timer1.Stop()
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    ''' <summary>
    ''' Closes this form and hides the other level forms.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        TimesTables3.Hide()
        TimesTable4.Hide()
        Me.Close()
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
End Class
