''' <summary>
''' Runs one timed level of an addition quiz in which each question is two random digits whose sum
''' the player types in. The score, the mistake count and the countdown are all held as control text
''' and converted to numbers implicitly, so that text must stay numeric. Start draws the first
''' question and starts Timer1, and each Next click marks the current answer and then draws a new
''' pair. Five wrong answers send the player to PracticeMakesPerfect, and twenty right ones send
''' them to Addition11. Button1 puts everything back to its starting state.
''' </summary>
Public Class Addition10
    ''' <summary>
    ''' One generator shared by Start and Next; Next(0, 10) returns 0 to 9, so every sum falls
    ''' between 0 and 18.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub Addition10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'This is used to show usernames name on every form
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If


        Me.WindowState = FormWindowState.Maximized
        ' Labels 9 to 13 are the mistake markers, one revealed per wrong answer, so they start
        ' hidden.
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        StartButton.Enabled = True
        ' Next stays off until Start has drawn a question, so nothing can be marked before a
        ' correct answer exists.
        ButtonNext.Enabled = False

        ' Hides the other level forms so only this level shows.
        Addition3.Hide()
        Addition4.Hide()
        Addition5.Hide()
        Addition6.Hide()
        Addition7.Hide()
        Addition8.Hide()
        Addition9.Hide()
        Addition11.Hide()
        Addition12.Hide()
        Addition13.Hide()
        Addition14.Hide()
        Addition15.Hide()
        Addition16.Hide()
        Addition17.Hide()
        Addition18.Hide()
        Addition19.Hide()
        Addition20.Hide()
        Addition21.Hide()
        Addition22.Hide()
        Addition23.Hide()
        Addition24.Hide()
        Addition25.Hide()
        Addition26.Hide()
        Addition27.Hide()
        Addition28.Hide()
        Addition29.Hide()
        Addition30.Hide()
        Addition31.Hide()
        Addition32.Hide()
        Addition33.Hide()
        Addition40.Hide()
        Addition50.Hide()
        Addition60.Hide()
        Addition70.Hide()
        Addition80.Hide()
        Addition90.Hide()
        Addition100.Hide()
        Addition110.Hide()
        Addition120.Hide()
        Addition1000.Hide()
        Addition2000.Hide()
        Addition3000.Hide()
        Addition4000.Hide()

    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' Compares text, not numbers, so an answer of "07" is counted wrong against "7".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' Adding 1 to the label text converts it implicitly, for example "3" becomes 4.
            IAmScore.Text = IAmScore.Text + 1

        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1

            'Play the randomize audio if wrong answers are made
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' These checks run after the counter has been updated, so a count of 1 to 5 reveals the
        ' matching marker.
        If IncorrectAnswers.Text = "1" Then
            Label9.Show()
        End If

        If IncorrectAnswers.Text = "2" Then
            Label10.Show()
        End If

        If IncorrectAnswers.Text = "3" Then
            Label11.Show()
        End If

        If IncorrectAnswers.Text = "4" Then
            Label12.Show()
        End If

        ' The fifth mistake stops the clock and leaves this level.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' Reaching twenty correct ends the level before a new question is drawn.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete " & vbNewLine & "please go to next level")

            Addition11.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        Label1.Text = MyRand.Next(0, 10).ToString
        Label3.Text = MyRand.Next(0, 10).ToString
        ' Stores the sum of the new pair as text, for example 4 and 7 give "11".
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick takes one from the shown count. At "0" the timer stops and Next turns off, and
        ' since Start is already off, only Button1 can re-arm the level.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")


        End If

    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        ButtonNext.Enabled = True
        ' Keeps the player from editing the countdown.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        ' Draws the first question in the same way Next draws later ones.
        Label1.Text = MyRand.Next(0, 10).ToString
        Label3.Text = MyRand.Next(0, 10).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        AdditionTable.Show()
    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        HangManAdding_Game.Show()
    End Sub

    ''' <summary>
    ''' Hides every listed level form, including this one, and closes AddingGame.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        Addition3.Hide()
        Addition4.Hide()
        Addition5.Hide()
        Addition6.Hide()
        Addition7.Hide()
        Addition8.Hide()
        Addition9.Hide()
        Me.Hide()
        Addition11.Hide()


        Addition12.Hide()
        Addition13.Hide()
        Addition14.Hide()
        Addition15.Hide()
        Addition16.Hide()
        Addition17.Hide()
        Addition18.Hide()
        Addition19.Hide()
        Addition20.Hide()
        Addition21.Hide()
        Addition22.Hide()
        Addition23.Hide()
        Addition24.Hide()
        Addition25.Hide()
        Addition26.Hide()
        Addition27.Hide()
        Addition28.Hide()
        Addition29.Hide()
        Addition30.Hide()
        Addition31.Hide()
        Addition32.Hide()
        Addition33.Hide()
        Addition34.Hide()
        Addition40.Hide()
        Addition50.Hide()
        Addition60.Hide()
        Addition70.Hide()
        Addition80.Hide()
        Addition90.Hide()
        Addition100.Hide()
        Addition110.Hide()
        Addition120.Hide()
        Addition1000.Hide()
        Addition2000.Hide()
        Addition3000.Hide()
        Addition4000.Hide()

        AddingGame.Close()
        MultipleChoiceAddition40.Hide()
        Additionvb.Hide()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Sets the counters back to "0" and the clock to "90", so the next Start begins a full,
        ' fresh level.
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"

        TimerTextBox1.Text = "90"
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        ' Stops any running countdown so it cannot tick before the player presses Start again.
        Timer1.Stop()


    End Sub
End Class
