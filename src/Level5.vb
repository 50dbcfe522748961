''' <summary>
''' Runs a timed subtraction quiz whose whole state lives in control text. Start draws two operands
''' and stores their difference as the expected answer. Each Next click grades the typed answer,
''' updates the score and miss counters, and draws a fresh pair. Timer1 counts TimerTextBox1 down
''' and disables Next at zero. Five misses hand over to PracticeMakesPerfect, a score of 20
''' announces the pass by speech and opens Level6, and Button1 returns everything to the pre-Start
''' state.
''' </summary>
Public Class Level5
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Level5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Login.txtUserName.Text <> "" Then UserNameLoggedInLabel.Text = Login.txtUserName.Text
        'INITIALISE THE BUTTONS, THE START BUTTON SHOULD BE ENABLED AND THE NEXT BUTTON SHOULD BE DISABLED

        StartButton.Enabled = True
        ButtonNext.Enabled = False

        'MAKE THE FROM FULLSCREEN
        Me.WindowState = FormWindowState.Maximized
        ' The pictures stay hidden until misses reveal them one by one in ButtonNext_Click.
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        'ASK THE USER A QUESTION AND DISPLAY IT WITH TEXTBOX


        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' Score and miss counts are kept as label text, so adding 1 converts the text to a
            ' number and back, and the checks below compare the result against "1" through "5" or
            ' "20" as strings.
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks this handler until the sound ends, so the next question
            ' appears only after it finishes.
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
        ' Me.Hide does not end this handler, so a new question is still drawn below after the form
        ' is hidden.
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
            Dim obj, txt As String, sp
            sp = CreateObject("Sapi.Spvoice")
            txt = "u have passed"
            obj = "5"
            sp.Speak(txt)
            MsgBox("Level complete please go to next level")
            Level6.Show()
            Me.Hide()

        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Random.Next excludes its upper bound, so the first operand is 35–79 and the second 1–33,
        ' which keeps the difference positive: 50 and 20 give an answer of 30.
        Label1.Text = MyRand.Next(35, 80).ToString
        Label3.Text = MyRand.Next(1, 34).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        'DISABLE TEXT BOX FOR TIMER WHEN USER CLICKS START BUTTON
        'CAREFUL ABOUT THIS CODE

        Timer1.Start()
        'START THE TIMER


        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(35, 80).ToString
        Label3.Text = MyRand.Next(1, 34).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        Level3.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The countdown text is converted to a number, decremented and written back, and the check
        ' below stops the timer once it reads "0".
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
        ' 90 is the countdown value restored on reset.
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
        ' Closes this form together with the other level and master forms.
        Me.Close()
        Level1.Close()
        Level2.Close()
        Level3.Close()
        Level4.Close()
        Level6.Close()
        Level7.Close()
        Level8.Close()
        Level9.Close()
        Level10.Close()
        Master1.Close()
        Master2.Close()
    End Sub


End Class
