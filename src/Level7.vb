''' <summary>
''' Runs a timed subtraction drill. Start draws two random operands and stores their difference as
''' the expected answer. Next scores the typed answer against it, then draws a new pair. Each wrong
''' answer reveals one more picture; five wrong answers switch to PracticeMakesPerfect, and twenty
''' correct ones announce a pass by speech and open Level8. Timer1 counts TimerTextBox1 down to
''' zero, and Button1 resets everything.
''' </summary>
Public Class Level7

    ''' <summary>
    ''' Shared by Start and Next so operands come from one random sequence.
    ''' </summary>
    Dim MyRand As New Random

    Dim Random As Integer

    Private Sub Level7_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        StartButton.Enabled = True
        ButtonNext.Enabled = False

        'set the size of the form
        WindowState = FormWindowState.Maximized

        ' One picture is revealed per wrong answer in ButtonNext_Click.
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' String comparison, so "075" or " 75" counts as wrong even when numerically equal.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' String plus integer converts numerically: "3" + 1 gives 4, stored back as "4".
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' Checked after incrementing, so the fifth wrong answer shows PictureBox5 and leaves the
        ' form.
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
        End If
        If IAmScore.Text = "20" Then
            Dim objVoice
            objVoice = CreateObject("Sapi.Spvoice")
            Dim strToSay As String
            Dim nummer As String
            strToSay = "u have passed"
            nummer = "5"
            objVoice.Speak(strToSay)
            MsgBox("Level complete please go to next level")
            Level8.Show()
            Me.Hide()
        End If

        'correct answer equation
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' Upper bounds are exclusive: first operand 70–189, second 1–68, so differences run 2–188
        ' and are never negative, e.g. 120 − 45 = 75.
        Label1.Text = MyRand.Next(70, 190).ToString

        Label3.Text = MyRand.Next(1, 69).ToString

        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        ' Stops the user editing the countdown while it runs.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(70, 190).ToString

        Label3.Text = MyRand.Next(1, 69).ToString

        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text

        Level5.Close()

    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Counts down from the text value, e.g. "90" becomes 89; the stop test below needs an
        ' exact "0".
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Restores the starting state: zero counters, 90 seconds, pictures hidden and only Start
        ' enabled.
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
        Timer1.Stop()
        StartButton.Enabled = True
        ButtonNext.Enabled = False

    End Sub
    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.Close()

        Level1.Close()
        Level2.Close()
        Level3.Close()
        Level4.Close()
        Level5.Close()
        Level6.Close()

        Level8.Close()
        Level9.Close()
        Level10.Close()

        Master1.Close()
        Master2.Close()
    End Sub
End Class
