''' <summary>
''' A timed addition quiz form that asks for the sum of two random operands from 0 to 1999. Start
''' shows the first question and starts the countdown. Each Next click grades the answer against the
''' stored sum, then draws a new question. All state lives in control texts: score, wrong count,
''' countdown and expected answer. Five wrong answers open PracticeMakesPerfect and twenty correct
''' open Addition3000, hiding this form either way. Button1 restores the counters and timer so Start
''' can be used again.
''' </summary>
Public Class Addition2000
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Addition2000_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The logged-in name is copied only when the Login form's box is non-empty; otherwise the
        ' label keeps its designer text.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        Me.WindowState = FormWindowState.Maximized
        ' Only Start is usable at first, so Next can't grade an answer before a question exists.
        StartButton.Enabled = True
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
        Addition110.Hide()
        Addition120.Hide()
        Addition1000.Hide()
        Addition3000.Hide()
        Addition4000.Hide()

    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' This is a text comparison, so for an expected "2242", an entry of " 2242" or "02242"
        ' counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' VB converts the label text to a number, adds 1 and stores the result back as text,
            ' so "3" becomes "4".
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks the form until the sound finishes.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' Each wrong answer reveals one more label, from one at count 1 to all five at count 5.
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

        ' The score is compared as text; it passes "20" exactly on the twentieth correct answer,
        ' since it rises by one per click.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Wow you are an addition master keep it up")
            Addition3000.Show()
            Me.Hide()
        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' Next(0, 2000) excludes 2000, so sums range from 0 to 3998.
        Label1.Text = MyRand.Next(0, 2000).ToString
        Label3.Text = MyRand.Next(0, 2000).ToString

        ' For example, 1500 and 742 give an expected answer of "2242".
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False

        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 2000).ToString
        Label3.Text = MyRand.Next(0, 2000).ToString

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Each tick subtracts one from the text, so "100" becomes "99".
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            ' After time runs out, Next and Start both stay disabled until Button1 resets the
            ' form.
            MsgBox("Sorry you run out of time")

        End If

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' Button1 draws no new operands; the next Start click supplies them.
        TimerTextBox1.Text = "100"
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
