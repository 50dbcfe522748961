''' <summary>
''' A timed subtraction drill form. Start picks two random numbers, stores their difference as the
''' expected answer and starts Timer1. Each Next click grades the typed answer, updates the score or
''' the wrong-answer count, and draws a new pair. Five wrong answers open PracticeMakesPerfect,
''' while a score of 40 stops the timer, speaks a message and opens Level5_40. Button1 resets the
''' score, the wrong-answer count, the countdown and the pictures so Start can be used again.
''' </summary>
Public Class Level4_40
    Private MyRand As New Random
    Private Random As Integer
    ''' <summary>
    ''' Shows the login name only if one was typed. The five pictures start hidden and are revealed
    ''' one per wrong answer.
    ''' </summary>
    Private Sub Level4_40_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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



    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The score text is converted to a number, incremented and written back, so "3"
            ' becomes "4".
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If
        ' Each count reveals only its own picture, and earlier pictures stay shown, so after three
        ' wrong answers pictures 1 to 3 are visible.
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
        ' Compared as exact text, so this fires only when the score is exactly "40".
        If IAmScore.Text = "40" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
        End If
        If IAmScore.Text = "40" Then
            Dim sapi As Object, strSay1, strSay2 As String
            sapi = CreateObject("Sapi.Spvoice")
            strSay1 = "u have passed"
            strSay2 = "5"


            sapi.Speak(strSay1)

            MsgBox("Level complete please go to next level")
            Level5_40.Show()
            Me.Hide()

        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Random.Next excludes its upper bound, so the first operand is 25 to 64 and the second is
        ' 1 to 23. The difference is therefore at least 2; for example, 50 and 7 give 43.
        Label1.Text = MyRand.Next(25, 65).ToString
        Label3.Text = MyRand.Next(1, 24).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        ' Locks the countdown box so it cannot be edited while the round runs.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(25, 65).ToString
        Label3.Text = MyRand.Next(1, 24).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Counts down one per tick until the text reads "0".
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
        ' Restores the countdown to 170 ticks for a new attempt.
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
        ' Closes this form and the other level forms listed below.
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
        Level1_40.Close()
        Level2_40.Close()
        Level3_40.Close()

    End Sub
End Class
