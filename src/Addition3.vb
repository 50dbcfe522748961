''' <summary>
''' Runs a timed addition drill on two random operands from 0 to 2, shown in Label1 and Label3.
''' StartButton starts the countdown and poses the first sum. Each ButtonNext click scores the
''' answer and poses a new sum. Five wrong answers send the player to PracticeMakesPerfect, and
''' twenty right ones to Addition4. Button1 puts the score, the misses and the countdown back to
''' their starting values so the level can be played again.
''' </summary>
Public Class Addition3
    ''' <summary>
    ''' Start and Next both draw from this one generator, so successive questions come from a single
    ''' sequence.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Addition3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The login name is copied only when it is non-empty, so the label's designer text stays
        ' otherwise.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        Me.WindowState = FormWindowState.Maximized
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        ' Hides each later level form, so only this level is visible while it runs.
        MathsTestForKids.Addition4.Hide()
        MathsTestForKids.Addition5.Hide()
        MathsTestForKids.Addition6.Hide()
        MathsTestForKids.Addition7.Hide()
        MathsTestForKids.Addition8.Hide()
        MathsTestForKids.Addition9.Hide()
        MathsTestForKids.Addition10.Hide()
        MathsTestForKids.Addition11.Hide()
        MathsTestForKids.Addition12.Hide()
        MathsTestForKids.Addition13.Hide()
        MathsTestForKids.Addition14.Hide()
        MathsTestForKids.Addition15.Hide()
        MathsTestForKids.Addition16.Hide()
        MathsTestForKids.Addition17.Hide()
        MathsTestForKids.Addition18.Hide()
        MathsTestForKids.Addition19.Hide()
        MathsTestForKids.Addition20.Hide()
        MathsTestForKids.Addition21.Hide()
        MathsTestForKids.Addition22.Hide()
        MathsTestForKids.Addition23.Hide()
        MathsTestForKids.Addition24.Hide()
        MathsTestForKids.Addition25.Hide()
        MathsTestForKids.Addition26.Hide()
        MathsTestForKids.Addition27.Hide()
        MathsTestForKids.Addition28.Hide()
        MathsTestForKids.Addition29.Hide()
        MathsTestForKids.Addition30.Hide()
        MathsTestForKids.Addition31.Hide()
        MathsTestForKids.Addition32.Hide()
        MathsTestForKids.Addition33.Hide()
        MathsTestForKids.Addition40.Hide()
        MathsTestForKids.Addition50.Hide()
        MathsTestForKids.Addition60.Hide()
        MathsTestForKids.Addition70.Hide()
        MathsTestForKids.Addition80.Hide()
        MathsTestForKids.Addition90.Hide()
        MathsTestForKids.Addition100.Hide()
        MathsTestForKids.Addition110.Hide()
        MathsTestForKids.Addition120.Hide()
        MathsTestForKids.Addition1000.Hide()
        MathsTestForKids.Addition2000.Hide()
        MathsTestForKids.Addition3000.Hide()
        MathsTestForKids.Addition4000.Hide()
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' The answers are compared as text, so an answer typed as "03" or " 3" counts as wrong
        ' when the sum is 3.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The label text is converted to a number, incremented, and written back as text, so a
            ' label holding non-numeric text would throw here.
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete) 'adds sound effect when answer incorrect
        End If

        ' Because misses rise by exactly one per wrong answer, each of these exact-text checks
        ' fires once, revealing one more warning label per miss.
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
        ' This branch does not return, so the rest of the method still runs and poses a new
        ' question on the hidden form.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            MathsTestForKids.PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' An exact match on "20" means the level ends on the twentieth correct answer.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            MathsTestForKids.Addition4.Show()
            Me.Hide()
        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Next(0, 3) excludes its upper bound, so each operand is 0, 1 or 2 and the sum runs from
        ' 0 to 4.
        Label1.Text = MyRand.Next(0, 3).ToString
        Label3.Text = MyRand.Next(0, 3).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        ' Clearing the box leaves the player a blank entry for the new sum.
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The countdown is kept as text and decremented by numeric conversion on each tick, for
        ' example "90" becomes 89.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ' Disabling ButtonNext ends answering until Button1 resets the level.
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub


    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        ' Closes these forms before the drill begins, so they are not open while it runs.
        MathsTestForKids.Multiplication.Close()
        MathsTestForKids.TimesTablesChart.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 3).ToString
        Label3.Text = MyRand.Next(0, 3).ToString
        ' The expected sum is stored as text, matching the text comparison made in
        ' ButtonNext_Click.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        MathsTestForKids.AdditionTable.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Resets the counters to the same text values that the exact-match checks in
        ' ButtonNext_Click count up from.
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
        ' Stopping the timer and re-enabling StartButton mean the countdown runs again only after
        ' StartButton is clicked.
        Timer1.Stop()
    End Sub
End Class
