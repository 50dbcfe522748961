''' <summary>
''' Runs one level of a timed addition quiz, with the score, miss count and countdown all kept as
''' control text and changed through Visual Basic's implicit string-to-number conversion. The start
''' button poses the first sum of two random numbers from 0 to 39 and starts the timer. Each press
''' of the next button then marks the answer, updates the counters and poses a new sum. Five misses
''' send the player to the PracticeMakesPerfect screen, twenty correct answers open Addition50, and
''' the reset button restores the counters and the 90-second countdown.
''' </summary>
Public Class Addition40

    Private Sub Addition40_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If Login.txtUserName.Text <> "" Then UserNameLoggedInLabel.Text = Login.txtUserName.Text
        'Code here to maximise the screen!
        Me.WindowState = FormWindowState.Maximized

        ' Next stays disabled until Start has filled CorrectAnswerTextBox, since Next marks the
        ' typed answer against that box.
        StartButton.Enabled = True
        ButtonNext.Enabled = False

        ' Labels 9 to 13 are the miss markers; one more is revealed for each wrong answer.
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        ' The other level screens are hidden so that only this level is on view.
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

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' Marking is an exact text match, so for 17 + 25 only "42" scores, and " 42" counts as a
        ' miss.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1

        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)

        End If
        ' Checks run after the counters change, so the fifth miss or twentieth correct answer
        ' takes effect on this click.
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
            Addition50.Show()
            Me.Hide()
        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' Next(0, 40) excludes 40, so each operand is 0 to 39 and the answer is 0 to 78.
        Label1.Text = MyRand.Next(0, 40).ToString
        Label3.Text = MyRand.Next(0, 40).ToString

        ' The new answer is stored before the typed one is cleared, ready for the next click to
        ' mark.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""

    End Sub
    Dim MyRand As Random = New Random() ' Create a Random object
    Dim Random As Integer
    'This button will display the Question and Answer
    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False


        Label1.Text = MyRand.Next(0, 40).ToString
        Label3.Text = MyRand.Next(0, 40).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Each tick takes one off the shown count; at "0" the timer stops and answering is
        ' blocked.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")

        End If
    End Sub

    ''' <summary>
    ''' Restores the level's starting state, including the 90-second countdown, without posing a
    ''' question until Start is pressed.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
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
