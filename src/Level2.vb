''' <summary>
''' Runs a timed subtraction quiz. Start draws two random numbers and keeps their difference as the
''' expected answer. Next checks the typed answer against it, adds to the correct or wrong count and
''' draws the next pair. The counts, the countdown and the expected answer live only as text in form
''' controls, and are converted implicitly whenever arithmetic is done on them. Five wrong answers
''' move to PracticeMakesPerfect, twenty right ones move to Level3, and Button1 resets everything
''' for a new attempt.
''' </summary>
Public Class Level2

    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub Level2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        WindowState = FormWindowState.Maximized
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click

        TimerTextBox1.Enabled = False
        Timer1.Start()

        ButtonNext.Enabled = True
        StartButton.Enabled = False
        ' Next(10, 20) yields 10 to 19 and Next(1, 9) yields 1 to 8, so differences run from 2 to
        ' 18, for example 15 - 4 = 11.
        Label1.Text = MyRand.Next(10, 20).ToString
        Label3.Text = MyRand.Next(1, 9).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text



    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The text is parsed as a number, decremented and written back, so it must hold a number
        ' when ticking starts, for example 90 after Button1.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        ' Checked as text, so the timer stops only when the value lands exactly on "0".
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")

        End If


    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False


        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1


        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1


            ' WaitToComplete blocks the form until the sound ends.
            My.Computer.Audio.Play(My.Resources.Randomize24, AudioPlayMode.WaitToComplete)

        End If


        ' Each wrong count reveals one more picture, and the fifth leaves this form.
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
            Dim MyVoice As Object, MyString As String, MySpeed As String
            MyVoice = CreateObject("Sapi.Spvoice")
            MyString = "u have passed"
            MySpeed = "5"

            MyVoice.Speak(MyString) 'vb speech
            MsgBox("Level complete please go to next level") ' message box pops up
            Level3.Show()
            Me.Hide()


        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        Label1.Text = MyRand.Next(10, 20).ToString
        Label3.Text = MyRand.Next(1, 9).ToString
        ' The answer is recomputed from the freshly drawn pair, so the next click is checked
        ' against the new question.
        CorrectAnswerTextBox.Text = (Label1.Text - Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The integers become the text "0" and "90", which the counters later parse.
        IAmScore.Text = 0
        IncorrectAnswers.Text = 0
        TimerTextBox1.Text = 90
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
