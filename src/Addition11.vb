''' <summary>
''' A timed addition drill. Start draws two numbers from 0 to 10, stores their sum as the expected
''' answer and starts a countdown. Each Next click grades the typed answer against that stored sum,
''' updates the right or wrong tally and draws a new pair. The tallies and the countdown are kept as
''' control text and converted to numbers implicitly. Five wrong answers open PracticeMakesPerfect,
''' twenty right answers open Addition12, and Button1 resets the counters and the timer so Start can
''' be pressed again.
''' </summary>
Public Class Addition11
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Addition11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Login.txtUserName.Text <> "" Then
            ' The name is copied only when the login box is not empty, so the label keeps its
            ' designer text otherwise.
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        Me.WindowState = FormWindowState.Maximized
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        ' Labels 9 to 13 are one marker per miss, shown again by Next as the wrong count reaches 1
        ' through 5.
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


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The text is converted to a number, decremented and stored back as text. Once it reaches
        ' "0", Next is disabled while Start stays disabled, so only Button1 lets the player go
        ' again.
        TimerTextBox1.Text -= 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' This compares text, not numbers, so "07" or an empty box counts as wrong when the
        ' expected answer is "7".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text += 1
        Else
            IncorrectAnswers.Text += 1
            My.Computer.Audio.Play(My.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' Only the label matching the new count is shown. For example, a third miss shows Label11
        ' and leaves the earlier labels visible.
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


        ' Even after the level ends or the form hides, the code below still draws a new pair.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition12.Show()
            Me.Hide()
        End If
        CorrectAnswerTextBox.Text = (Label1.Text * Label3.Text)
        ' MyRand.Next(0, 11) returns 0 to 10 inclusive.
        Label1.Text = MyRand.Next(0, 11).ToString
        Label3.Text = MyRand.Next(0, 11).ToString
        ' The sum of the fresh pair becomes the answer for the next click. For example, 4 and 7
        ' store "11".
        CorrectAnswerTextBox.Text = (CDbl(Label1.Text) + CDbl(Label3.Text))
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()

        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        ' Start draws only the first pair. Every later pair comes from Next after grading.
        Label1.Text = MyRand.Next(0, 11).ToString
        Label3.Text = MyRand.Next(0, 11).ToString
        CorrectAnswerTextBox.Text = (CDbl(Label1.Text) + CDbl(Label3.Text))

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        ' The countdown is restored to 90, the value Timer1 counts down from.
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        Timer1.Stop()
    End Sub
End Class
