''' <summary>
''' A timed subtraction quiz. Start puts two random numbers in Label1 and Label3 and stores their
''' difference in CorrectAnswerTextBox, and each Next click scores the typed answer against it, then
''' deals a new pair. The correct and incorrect counts live as label text and are checked as exact
''' strings. Five wrong answers open PracticeMakesPerfect, while twenty correct ones speak a message
''' and open Level10. Timer1 counts TimerTextBox1 down, and Button1 resets everything, so Next stays
''' disabled until Start is clicked.
''' </summary>
Public Class Level9

    ''' <summary>
    ''' One shared generator, so successive pairs differ.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub Level9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Me.WindowState = FormWindowState.Maximized

        ' Pictures start hidden, and one is revealed per wrong answer.
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click

        StartButton.Enabled = False

        ' An exact text match, so "447" scores but "447.0" or " 447" counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The label text is converted to a number, incremented and stored back as text, so "3"
            ' becomes "4".
            IAmScore.Text = IAmScore.Text + 1
        Else

            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks the form until the sound ends.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)

        End If

        ' Earlier pictures stay shown, so after three misses pictures 1 to 3 are visible.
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

        ' Score text must equal "20" exactly to finish the level.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
        End If
        If IAmScore.Text = "20" Then

            Dim oVoice As Object, Speak1 As String, Speak2 As String
            oVoice = CreateObject("Sapi.Spvoice")
            Speak1 = "u have passed"
            Speak2 = "5"
            oVoice.Speak(Speak1)

            MsgBox("Level complete please go to next level")
            Level10.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) * CDbl(Label3.Text)
        ' The upper bounds are exclusive, so Label1 is 120 to 599 and Label3 is 1 to 117, making
        ' the difference always positive, from 3 up to 598.
        Label1.Text = MyRand.Next(120, 600).ToString
        Label3.Text = MyRand.Next(1, 118).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) - CDbl(Label3.Text)

        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click

        StartButton.Enabled = True
        ButtonNext.Enabled = False
        TimerTextBox1.Enabled = False

        Timer1.Start()

        ButtonNext.Enabled = True
        StartButton.Enabled = False

        ' The first pair uses the same ranges as the pairs dealt by Next.
        Label1.Text = MyRand.Next(120, 600).ToString
        Label3.Text = MyRand.Next(1, 118).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) - CDbl(Label3.Text)


        Level7.Close()


    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick subtracts one from the displayed seconds, e.g. "90" becomes "89", and the
        ' countdown stops at "0".
        TimerTextBox1.Text = CDbl(TimerTextBox1.Text) - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")

        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Restores the 90-second starting time along with zero counts.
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

    ''' <summary>
    ''' Closes this form and the other level and master forms.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        Me.Close()
        Level1.Close()
        Level2.Close()
        Level3.Close()
        Level4.Close()
        Level5.Close()
        Level6.Close()
        Level7.Close()
        Level8.Close()
        Level10.Close()
        Master1.Close()
        Master2.Close()

    End Sub
End Class
