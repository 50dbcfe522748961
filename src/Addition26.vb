''' <summary>
''' A timed quiz form that asks 20 addition questions, with both operands drawn from 0 to 25. Start
''' draws the first pair and puts its sum in CorrectAnswerTextBox. Each Next click scores the typed
''' answer against that box and then draws a new pair. Timer1 counts TimerTextBox1 down, and Button1
''' resets the counters and sets the countdown to 90. Five wrong answers pass control to
''' PracticeMakesPerfect, and twenty right answers pass it to Addition27.
''' </summary>
Public Class Addition26
    ''' <summary>
    ''' One generator is kept for the form's lifetime and is used by both Start and Next for every
    ''' operand.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub Addition26_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The login name is copied only when the box holds text, so the label keeps its designer
        ' text otherwise.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        Me.WindowState = FormWindowState.Maximized
        ' Labels 9 to 13 are the five wrong-answer markers that ButtonNext reveals one at a time.
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        Addition3.Hide()
        Addition4.Hide()
        Addition5.Hide()
        Addition6.Hide()
        Addition7.Hide()
        Addition8.Hide()
        Addition9.Hide()
        Addition10.Hide()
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

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The text is parsed and rewritten on every tick, so the box itself holds the countdown
        ' state.
        TimerTextBox1.Text = CStr(CDbl(TimerTextBox1.Text) - 1)
        ' Time runs out only when the text equals exactly "0". Disabling Next then stops any
        ' further scoring.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' This is a plain string comparison, so an answer such as " 7" or "07" counts as wrong
        ' when the sum is 7.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = CStr(CDbl(IAmScore.Text) + 1)
        Else
            IncorrectAnswers.Text = CStr(CDbl(IncorrectAnswers.Text) + 1)
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' Each count reveals one more marker, so after three misses Labels 9, 10 and 11 are all
        ' visible.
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
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' Execution continues after the form is hidden, so the lines below still draw a new pair.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition27.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) * CDbl(Label3.Text))
        ' Next(0, 26) returns 0 through 25, so sums range from 0 (0+0) to 50 (25+25).
        Label1.Text = MyRand.Next(0, 26).ToString
        Label3.Text = MyRand.Next(0, 26).ToString
        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) + CDbl(Label3.Text))
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        ' The countdown box is made read-only for the user once the run starts.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 26).ToString
        Label3.Text = MyRand.Next(0, 26).ToString
        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) + CDbl(Label3.Text))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The question labels and the answer box are not cleared here; Start draws a fresh pair.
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
        Timer1.Stop()
    End Sub

End Class
