''' <summary>
''' A timed addition drill. Start draws two operands into Label1 and Label3 and stores their sum in
''' CorrectAnswerTextBox. Each Next click scores the typed answer against that sum, then draws a new
''' pair. Timer1 counts TimerTextBox1 down and disables Next at zero. Five wrong answers hand over
''' to PracticeMakesPerfect and twenty right ones to Addition25, while Button1 resets the counters
''' so Start is needed again.
''' </summary>
Public Class Addition24
    ''' <summary>
    ''' One generator shared by Start and Next, so every operand comes from a single sequence.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub Addition24_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Login.txtUserName.Text <> "" Then

            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        Me.WindowState = FormWindowState.Maximized
        ' Next stays off until Start has produced the first pair and its stored sum.
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        ' Hides the other level screens so only this one remains visible.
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

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' Compares exact text, so an answer such as "07" or " 7" counts as wrong against "7".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' Late-bound arithmetic turns "3" into 4 and writes "4" back into the text.
            IAmScore.Text += 1

        Else
            IncorrectAnswers.Text += 1
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If
        ' These checks run after tallying, so the label for the nth mistake appears on that same
        ' click.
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
            Hide()
        End If
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition25.Show()
            Hide()
        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Next(0, 24) returns 0 to 23 inclusive; for example, 17 and 9 store "26" as the expected
        ' answer.
        Label1.Text = MyRand.Next(0, 24).ToString
        Label3.Text = MyRand.Next(0, 24).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)


        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        TimerTextBox1.Text -= 1
        ' Stops only when the text reaches exactly "0" after a decrement.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        Multiplication.Close()
        ' Disabling the box keeps the user from editing the countdown.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 24).ToString
        Label3.Text = MyRand.Next(0, 24).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' Restores the 90-tick countdown; new operands come only from the next Start click.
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
