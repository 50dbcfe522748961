''' <summary>
''' A timed addition drill: Start draws two random operands and keeps their sum in
''' CorrectAnswerTextBox, and each Next click scores the typed answer against that sum, then draws a
''' fresh pair. Score and miss counts live as text in IAmScore and IncorrectAnswers, and late-bound
''' conversion turns that text into numbers for each += 1. Each miss up to five reveals one more of
''' Label9 to Label13; the fifth stops the timer and switches to PracticeMakesPerfect, while a score
''' of twenty stops the round and shows Addition120. Timer1 counts TimerTextBox1 down to zero, and
''' Button1 restores the starting state.
''' </summary>
Public Class Addition110
    Private MyRand As New Random
    Private Random As Integer
    Private Sub Addition110_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' With an empty login name the label keeps its designer text.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        Me.WindowState = FormWindowState.Maximized

        StartButton.Enabled = True
        ' Next stays off until Start has filled CorrectAnswerTextBox, since Next compares against
        ' it.
        ButtonNext.Enabled = False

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
        Addition120.Hide()
        Addition1000.Hide()
        Addition2000.Hide()
        Addition3000.Hide()
        Addition4000.Hide()


    End Sub
    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' Exact text comparison, so " 15" against "15" counts as a miss.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text += 1
        Else
            IncorrectAnswers.Text += 1

            ' WaitToComplete blocks the form until the sound ends.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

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
        
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition120.Show()
        End If


        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' Next(0, 110) yields 0 to 109, so sums range from 0 to 218.
        Label1.Text = MyRand.Next(0, 110).ToString

        Label3.Text = MyRand.Next(0, 110).ToString

        ' CDbl makes + add rather than join the strings; "12" and "7" give "19", not "127".
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)


        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        ' Disabling the box keeps the user from editing the countdown.
        TimerTextBox1.Enabled = False
        Timer1.Start()

        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 110).ToString

        Label3.Text = MyRand.Next(0, 110).ToString

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The text is read as a number and written back one lower, so "90" becomes "89".
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ' Start is already disabled, so Button1 is the way to begin again.
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")

        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        StartButton.Enabled = True
        ButtonNext.Enabled = False

        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"

        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        ' Stopping here keeps a running countdown from carrying on past the reset to 90.
        Timer1.Stop()


    End Sub
End Class
