Public Class Level1
    ''' <summary>
    ''' One generator shared by StartButton_Click and ButtonNext_Click to draw question operands, so
    ''' successive questions come from a single seeded sequence.
    ''' </summary>
    Dim MyRand As System.Random = New System.Random()
    Dim Random As Integer

    ''' <summary>
    ''' Grades the typed answer against the hidden expected answer, updates the tallies kept as
    ''' label text, checks the lose and pass limits, then sets up the next question.
    ''' </summary>
    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The label text is converted for the addition and stored back as text, so "3" becomes
            ' "4".
            IAmScore.Text += 1
        Else
            IncorrectAnswers.Text += 1
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)

        End If
        ' Each wrong answer reveals one more picture; the fifth ends the level and opens
        ' PracticeMakesPerfect.
        If IncorrectAnswers.Text = "1" Then PictureBox1.Show()
        If IncorrectAnswers.Text = "2" Then PictureBox2.Show()
        If IncorrectAnswers.Text = "3" Then PictureBox3.Show()
        If IncorrectAnswers.Text = "4" Then PictureBox4.Show()
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()

            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' Reaching 20 correct stops the countdown and disables both buttons before the pass
        ' message and Level2.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
        End If
        If IAmScore.Text = "20" Then
            Dim objvoice As Object, strVoiceText, strVolume As String
            ' Late-binds the Windows SAPI voice COM object and speaks the pass phrase.
            objvoice = CreateObject("Sapi.Spvoice")
            strVoiceText = "u have passed"
            strVolume = "5"
            objvoice.Speak(strVoiceText)


            MsgBox("Level complete please go to next level")

            Level2.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Next excludes its upper bound, so the first operand is 10 to 14 and the second is 1 to
        ' 7. The difference is therefore 3 to 13; for example, 12 and 5 give 7.
        Label1.Text = MyRand.Next(10, 15).ToString
        Label3.Text = MyRand.Next(1, 8).ToString
        ' The answer is stored as text and compared as a string, so a typed "07" is graded wrong.
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text

        UserAnswerTextBox.Text = ""

    End Sub

    ''' <summary>
    ''' Only Start is usable at first, so a question exists before Next can be pressed.
    ''' </summary>
    Private Sub Level1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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

    ''' <summary>
    ''' Starts the countdown and draws the first question, then swaps which button is enabled.
    ''' </summary>
    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(10, 15).ToString
        Label3.Text = MyRand.Next(1, 8).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Counts down one per tick from the text value, which Button1_Click resets to 90.
        TimerTextBox1.Text -= 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If

    End Sub

    Private Sub IncorrectAnswers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncorrectAnswers.Click

    End Sub

    ''' <summary>
    ''' Returns the form to its pre-Start state: zero tallies, a full timer and no pictures shown.
    ''' </summary>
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

    ''' <summary>
    ''' Closes this form and every other level form.
    ''' </summary>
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
