''' <summary>
''' A timed subtraction drill. Start deals two random numbers, keeps their difference in the answer
''' box and starts the countdown. Each Next click compares the typed answer as text, adds to the
''' score or the wrong count, shows one picture for each wrong answer and deals a new pair. Five
''' wrong answers open PracticeMakesPerfect, and a score of 40 speaks a message and opens Level3_40.
''' Button1 resets the counters, the pictures and the 170-tick countdown.
''' </summary>
Public Class Level2_40
    Dim MyRand As New Random 'creates a new random seed
    Dim Random As Integer ' calls random variable

    Private Sub Level2_40_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Shows the login name only when one was typed; otherwise the label keeps its designer
        ' text.
        If Not Login.txtUserName.Text = "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        ' Next stays disabled until Start deals the first question, so the first comparison has a
        ' dealt answer.
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Me.WindowState = FormWindowState.Maximized
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub



    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' This compares strings, so "07" is counted wrong even when 7 is right.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' VB turns the label text into a number, adds one and stores the result back as text,
            ' so "3" becomes "4".
            IAmScore.Text = IAmScore.Text + 1

        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks the form until the sound has finished.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' Each wrong count from 1 to 5 shows its own picture, and the pictures stay visible until
        ' Button1 hides them.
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

        ' After the hand-off the rest of this handler still runs and deals a new pair.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()

        End If

        ' Matches the exact text "40", so it fires once, when the 40th correct answer is counted.
        If IAmScore.Text = "40" Then

            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
        End If

        If IAmScore.Text = "40" Then
            Dim PASS As String, aVoice As Object, x As String
            aVoice = CreateObject("Sapi.Spvoice")
            PASS = "u have passed"
            x = "5"
            aVoice.Speak(PASS)
            MsgBox("Level complete please go to next level")
            Level3_40.Show()
            Me.Hide()
        End If


        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' The upper bounds are exclusive, so the values are 10–19 and 1–8. For 15 and 6 the answer
        ' is "9".
        Label1.Text = MyRand.Next(10, 20).ToString
        Label3.Text = MyRand.Next(1, 9).ToString
        CorrectAnswerTextBox.Text = (Label1.Text - Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub
    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        ' Locks the countdown box so it can't be edited while the timer runs.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(10, 20).ToString
        Label3.Text = MyRand.Next(1, 9).ToString
        CorrectAnswerTextBox.Text = (Label1.Text - Label3.Text)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The box itself holds the remaining count, and each tick takes one from it.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")

        End If
    End Sub

    Private Sub IncorrectAnswers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncorrectAnswers.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' Restores the countdown to 170 ticks before the next Start.
        TimerTextBox1.Text = "170"
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
        Timer1.Stop()
        StartButton.Enabled = True
        ButtonNext.Enabled = False
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.Close()
        Level2.Close()
        Level3.Close()
        Level4.Close()
        Level5.Close()
        Level6.Close()
        Level7.Close()
        Level8.Close()
        Level9.Close()
        Level10.Close()
        Master1.Close()
        Master2.Close()
    End Sub

End Class
