''' <summary>
''' Runs a timed subtraction quiz. Start deals the first pair and starts Timer1. Each Next click
''' marks the typed answer against CorrectAnswerTextBox, raises the hit or miss count kept as text
''' in on-screen controls, and deals a fresh pair. Misses one to five reveal PictureBox1 to
''' PictureBox5 in turn; the fifth opens PracticeMakesPerfect and hides this form, while a score of
''' 20 speaks a pass and opens Level7. Timer1 counts TimerTextBox1 down and disables Next at zero,
''' and Button1 restores the counts, timer and pictures.
''' </summary>
Public Class Level6
    ''' <summary>
    ''' One Random serves the whole form, shared by Start and Next, so each call continues one
    ''' sequence.
    ''' </summary>
    Dim MyRand As New Random

    Private Sub Level6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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

        ' Both sides are strings, so " 85" or "085" counts as wrong even when the number matches.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' A String plus 1 is converted to Double and added, so "3" becomes 4, stored back as
            ' "4"; text that is not a number throws.
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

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
            Dim voice = CreateObject("Sapi.Spvoice")
            voice.Speak("u have passed")
            MsgBox("Level complete please go to next level")
            Level7.Show()
            Me.Hide()
        End If

        ' Random.Next excludes its upper bound, so the first number is 50 to 129 and the second is
        ' 1 to 48. The difference is always 2 to 128 and never negative.
        Label1.Text = MyRand.Next(50, 130).ToString
        Label3.Text = MyRand.Next(1, 49).ToString
        ' Minus on two strings converts both to Double: "97" - "12" gives 85, stored as "85", the
        ' form the answer check expects.
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(50, 130).ToString
        Label3.Text = MyRand.Next(1, 49).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        Level4.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The same conversion applies here: "90" becomes 89. After a reset to "90", it takes 90
        ' ticks to reach the "0" checked below.
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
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

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.Close()
        Level1.Close()
        Level2.Close()
        Level3.Close()
        Level4.Close()
        Level5.Close()
        Level7.Close()
        Level8.Close()
        Level9.Close()
        Level10.Close()
        Master1.Close()
        Master2.Close()
    End Sub
End Class
