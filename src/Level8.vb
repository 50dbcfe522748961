''' <summary>
''' A timed subtraction drill. Start draws a minuend from 80 to 299 and a subtrahend from 1 to 78,
''' and stores their difference as the expected answer. Each Next click grades the typed answer
''' against it, then draws a new pair. Correct and incorrect counts are kept as label text, each
''' wrong answer reveals one hidden picture, and the timer counts a text box down once per tick.
''' Five wrong answers lead to PracticeMakesPerfect, twenty correct ones lead to Level9, and Button1
''' restores the starting state.
''' </summary>
Public Class Level8
    ''' <summary>
    ''' Start and Next share this generator, so every question comes from the same sequence.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Level8_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        StartButton.Enabled = True
        ButtonNext.Enabled = False

        Me.WindowState = FormWindowState.Maximized
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' The comparison is exact text, so a typed answer with spaces or leading zeros counts as
        ' wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The label text is converted for the arithmetic, so "3" + 1 gives 4, which is stored
            ' back as "4".
            IAmScore.Text = IAmScore.Text + 1

        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1

            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If
        ' Only the picture for the current count is shown here, and pictures shown on earlier
        ' clicks stay visible.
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
            Dim s As String
            Dim countstxt As String
            Dim sapispeak = CreateObject("Sapi.Spvoice")
            s = "u have passed"
            countstxt = "5"
            sapispeak.Speak(s)

            MsgBox("Level complete please go to next level")
            Level9.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' The upper bounds are exclusive, so the difference ranges from 2 to 298. For a pair of
        ' 150 and 40, the expected answer is 110.
        Label1.Text = MyRand.Next(80, 300).ToString
        Label3.Text = MyRand.Next(1, 79).ToString

        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click


        TimerTextBox1.Enabled = False

        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(80, 300).ToString
        Label3.Text = MyRand.Next(1, 79).ToString

        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        Level6.Close()

    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' This lowers the displayed seconds by one each tick. From "90", the ninetieth tick
        ' reaches "0", which stops the timer and disables ButtonNext.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False

            MsgBox("Sorry you run out of time")

        End If

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The counts and the countdown return to their starting values, so the thresholds "5",
        ' "20" and "0" can be reached again.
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
        Level7.Close()
        Level9.Close()
        Level10.Close()
        Master1.Close()
        Master2.Close()
    End Sub
End Class
