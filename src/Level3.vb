''' <summary>
''' Runs a timed subtraction quiz in a maximized window. Start draws two random operands into Label1
''' and Label3 and stores their difference in CorrectAnswerTextBox. Each Next click grades the typed
''' answer against that difference, raises the score or miss counter kept as label text, and draws a
''' fresh pair. Timer1 counts TimerTextBox1 down and disables answering at zero. Five misses hide
''' the form and open PracticeMakesPerfect, a score of 20 announces a pass and opens Level4, and
''' Button1 resets counters, pictures and the timer text to 90 so Start can be pressed again.
''' </summary>
Public Class Level3
    Dim MyRand As New Random
    Dim Random As Integer
   

    Private Sub Level3_Load(sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
        ' The comparison is textual, so an answer such as "023" or " 23" is graded wrong even when
        ' its value is 23.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text += 1
        Else
            IncorrectAnswers.Text += 1
            ' WaitToComplete blocks this handler, and with it the form, until the sound finishes.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If
        ' Each miss reveals one more picture and earlier ones stay visible, so after three misses
        ' PictureBox1 to PictureBox3 are all shown.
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
            Dim Speech
            Dim pass, lev As String
            ' Creates the Windows speech COM object late-bound so the pass message can be spoken
            ' aloud.
            Speech = (CreateObject("Sapi.Spvoice"))
            pass = "u have passed"
            lev = 5

            Speech.Speak(pass)
            MsgBox("Level complete please go to next level")

            Level4.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Random.Next excludes its upper bound, so the first operand is 10 to 34 and the second 1
        ' to 8, giving differences from 2 to 33; for example 30 and 7 give 23.
        Label1.Text = MyRand.Next(10, 35).ToString
        Label3.Text = MyRand.Next(1, 9).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        ' Locks the countdown box so the player cannot edit the remaining time.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(10, 35).ToString
        Label3.Text = MyRand.Next(1, 9).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        Level1.Close()

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick


        ' The text is converted to a number, decremented and written back, and the check below
        ' stops the timer only when it reads exactly "0".
        TimerTextBox1.Text -= 1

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
        ' Closes this form together with the other level and master forms.
        Me.Close()
        Level1.Close()
        Level2.Close()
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
