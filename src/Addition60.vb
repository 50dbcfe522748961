''' <summary>
''' Runs a timed addition drill on two random operands from 0 to 59. StartButton starts Timer1 and
''' sets the first question, and each ButtonNext click marks the answer against CorrectAnswerTextBox
''' before drawing the next pair. Score and error counts are kept as text in IAmScore and
''' IncorrectAnswers, and milestones are checked by comparing that text: 20 right opens Addition70
''' and 5 wrong opens PracticeMakesPerfect. Button1 puts the counters and the 90-tick countdown back
''' to their starting values.
''' </summary>
Public Class Addition60
    Dim MyRand As New Random()
    Dim Random As Integer
    Private Sub Addition60_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty name leaves the label showing its existing text.
        If Not Login.txtUserName.Text = "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        Me.WindowState = FormWindowState.Maximized
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        ' These five labels mark wrong answers one at a time, so they start hidden for
        ' ButtonNext_Click to reveal in order.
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

        ' This is a text comparison, so the answer must match exactly: for 12 + 7 the stored "19"
        ' matches "19" but not " 19".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = CDbl(IAmScore.Text) + 1
        Else
            IncorrectAnswers.Text = CDbl(IncorrectAnswers.Text) + 1

            ' WaitToComplete blocks the form until the sound finishes.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If
        ' The count rises by at most one per click, so each label first appears on the click that
        ' brings the count to its number.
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

            ' The method carries on after hiding the form, so a fresh question is still drawn
            ' below.
            Me.Hide()
        End If

        ' The score text goes from 19 to "20" on exactly one click, so this branch runs on that
        ' click.
        If IAmScore.Text = "20" Then
            Timer1.Stop()

            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level", MsgBoxStyle.OkOnly)
            Addition70.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) * CDbl(Label3.Text)
        ' Next(0, 60) gives 0 to 59, so each sum is between 0 and 118.
        Label1.Text = MyRand.Next(0, 60).ToString
        Label3.Text = MyRand.Next(0, 60).ToString

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)


        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        ' Locks the countdown box so its text can't be edited while Timer1 counts it down.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 60).ToString
        Label3.Text = MyRand.Next(0, 60).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick subtracts one from the text, so from "90" it reaches "0" after 90 ticks, and
        ' then answering is switched off.
        TimerTextBox1.Text = CDbl(TimerTextBox1.Text) - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time", MsgBoxStyle.OkOnly)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        ' ButtonNext is disabled again, so a new round needs StartButton to restart the timer and
        ' draw a question.
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Timer1.Stop()
    End Sub
End Class
