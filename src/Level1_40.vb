''' <summary>
''' Runs a timed subtraction quiz: Start picks two random numbers into Label1 and Label3 and stores
''' their difference in CorrectAnswerTextBox, and each Next press marks the typed answer, updates
''' the score or wrong count, then sets a new question. The counts live as text in IAmScore and
''' IncorrectAnswers and are changed through Visual Basic's implicit string-to-number conversion.
''' Five wrong answers move the player to PracticeMakesPerfect, and forty correct answers move them
''' to Level2_40. Timer1 counts TimerTextBox1 down and locks Next when it reaches zero.
''' </summary>
Public Class Level1_40
    'creates new instance of random class
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Level1_40_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The login name is copied only when one was typed; otherwise the label keeps its designer
        ' text.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        StartButton.Enabled = True
        ' Next stays off until Start has set the first question.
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

        ' This is an exact text match, so "05" or "5 " is marked wrong against "5".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks this handler until the sound ends.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' One more picture appears for each wrong answer, and earlier ones stay shown, so three
        ' wrong answers leave pictures 1 to 3 visible.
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

        ' After hiding the form, the rest of this handler still runs and sets a new question.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        If IAmScore.Text = "40" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
        End If

        ' Reaching 40 correct answers speaks a message through the Windows SAPI voice, then opens
        ' the next level.
        If IAmScore.Text = "40" Then
            Dim voice
            Dim txt, number As String
            voice = CreateObject("Sapi.Spvoice")
            txt = "u have passed"
            number = "5"
            'The method Speak speaks your text
            voice.Speak(txt)
            MsgBox("Level complete please go to next level")
            Level2_40.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = (Label1.Text * Label3.Text)

        ' Random.Next excludes its upper bound, so Label1 is 10 to 14 and Label3 is 1 to 7; 12 and
        ' 7 give an answer of 5.
        Label1.Text = MyRand.Next(10, 15).ToString
        Label3.Text = MyRand.Next(1, 8).ToString
        CorrectAnswerTextBox.Text = (Label1.Text - Label3.Text)

        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(10, 15).ToString
        Label3.Text = MyRand.Next(1, 8).ToString
        CorrectAnswerTextBox.Text = (Label1.Text - Label3.Text)
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick takes one from the displayed count; the check below only stops at exactly "0".
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time", MsgBoxStyle.OkOnly)
        End If
    End Sub

    Private Sub IncorrectAnswers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncorrectAnswers.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Resets the counts and timer, but Start must be pressed again to set a fresh question.
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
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
