' Runs a timed subtraction drill whose counters are kept in label text. Start draws two random
' numbers, stores their difference in CorrectAnswerTextBox and starts the countdown. Each Next
' click scores the typed answer, reveals one more picture for each miss and draws a new pair. The
' fifth miss opens PracticeMakesPerfect, twenty correct answers announce a pass and open Level5,
' and Button1 returns the counters, timer and pictures to their starting state.
Imports System.Media
Public Class Level4
    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub Level4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The label keeps its designer text when the Login form's user name is empty.
        If Login.txtUserName.Text <> "" Then

            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        StartButton.Enabled = True

        ButtonNext.Enabled = False

        Me.WindowState = FormWindowState.Maximized

        ' Pictures start hidden and one is shown for each wrong answer.
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()

        PictureBox5.Hide()
    End Sub



    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        Dim player As SoundPlayer = New SoundPlayer

        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' Label text works as a counter: "3" += 1 converts to 4 and is stored back as "4".
            IAmScore.Text += 1
        Else
            IncorrectAnswers.Text += 1
        End If


        ' These are exact string matches, so each picture appears when the count reaches its
        ' number and stays shown afterwards.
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

        ' Reaching 20 stops the timer and disables both buttons before the pass announcement and
        ' the switch to Level5.
        If IAmScore.Text = "20" Then

            Timer1.Stop()

            ButtonNext.Enabled = False
            StartButton.Enabled = False

        End If

        If IAmScore.Text = "20" Then


            Dim voice
            Dim Speak As String
            Dim speed As String
            voice = CreateObject("Sapi.Spvoice")
            Speak = "u have passed"
            speed = "5"
            voice.Speak(Speak)

            MsgBox("Level complete please go to next level")
            Level5.Show()
            Me.Hide()

        End If


        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' A new pair is drawn after scoring, so the next click is judged on it. The ranges 25–64
        ' and 1–23 keep the difference positive, from 2 (25−23) to 63 (64−1).
        Label1.Text = MyRand.Next(25, 65).ToString
        Label3.Text = MyRand.Next(1, 24).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        UserAnswerTextBox.Text = ""


    End Sub


    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        ' Disabling the countdown box keeps the player from editing the remaining time.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(25, 65).ToString
        Label3.Text = MyRand.Next(1, 24).ToString

        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        Level2.Close()


    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Counts down by one on each tick through text arithmetic, so "90" becomes "89". Only the
        ' exact text "0" ends the round.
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
        ' Closes this form and the default instances of the other level forms.
        Me.Close()
        Level1.Close()
        Level2.Close()
        Level3.Close()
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
