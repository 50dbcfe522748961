''' <summary>
''' Runs a timed subtraction drill: Start deals two random operands and stores their difference in
''' CorrectAnswerTextBox, and each Next click grades the typed answer against it before dealing a
''' new pair. Score and miss counts live as text in labels and are converted to numbers by Visual
''' Basic when arithmetic is applied. Each miss reveals one more picture, and the fifth miss hands
''' control to PracticeMakesPerfect and hides this form. Reaching 20 correct, or the Timer1
''' countdown hitting zero, disables Next, and Button1 resets everything for another run.
''' </summary>
Public Class Master2
    ''' <summary>
    ''' One Random instance is shared by Start, Next and reset, so successive deals keep drawing
    ''' from the same sequence.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Master2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        Me.WindowState = FormWindowState.Maximized

        ' All five pictures start hidden so that each miss can reveal one.
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()

        PictureBox5.Hide()

    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' This is an exact text match, so an answer with spaces or leading zeros counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' Adding 1 converts the label text to a number, so "3" becomes 4, which is stored back
            ' as "4".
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

        ' The fifth miss shows the last picture, then stops the clock and leaves this form.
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
            Dim Voice = CreateObject("Sapi.Spvoice")
            Dim a As String = "u have passed"
            Dim b As String = "5"
            Voice.Speak(a)


            MsgBox("Level complete you have beaten the system please take a screen shot and email my master he will make it harder :)")

        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' The upper bounds are exclusive, so the first operand is 385 to 6999 and the second is 1
        ' to 382, which keeps the difference positive (minimum 385 - 382 = 3).
        Label1.Text = MyRand.Next(385, 7000).ToString
        Label3.Text = MyRand.Next(1, 383).ToString


        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text



        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False

        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(385, 7000).ToString
        Label3.Text = MyRand.Next(1, 383).ToString

        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        Level9.Close()

    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' With a start of "90", ninety ticks bring the text to "0" and end the round.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()

            ButtonNext.Enabled = False

            MsgBox("Sorry you run out of time")

        End If



    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"

        IncorrectAnswers.Text = "0"

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()

        PictureBox5.Hide()

        Timer1.Stop()
        StartButton.Enabled = True
        ButtonNext.Enabled = False

        ' The reset restores the 90-tick countdown and re-enables Start.
        TimerTextBox1.Text = "90"

        Label1.Text = MyRand.Next(385, 7000).ToString
        Label3.Text = MyRand.Next(1, 383).ToString


        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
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
        Level8.Close()
        Level9.Close()
        Level10.Close()
        Master1.Close()
    End Sub

End Class
