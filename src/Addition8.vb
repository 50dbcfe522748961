Public Class Addition8
    ''' <summary>
    ''' Shared generator for both StartButton_Click and ButtonNext_Click, so successive questions
    ''' come from one sequence instead of fresh generators.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer


    ''' <summary>
    ''' Shows the name typed on the Login form only when one was entered. It also hides the five
    ''' strike labels and the other level forms, leaving this level as the only one visible.
    ''' </summary>
    Private Sub Addition8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
        Addition3.Hide()
        Addition4.Hide()
        Addition5.Hide()
        Addition6.Hide()
        Addition7.Hide()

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
        Addition2000.Hide()
        Addition3000.Hide()
        Addition4000.Hide()

    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click

        StartButton.Enabled = False


        ' Plain text comparison, so an answer with extra spaces or leading zeros counts as wrong
        ' even when numerically equal.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' VB converts the label text to a number, adds one and stores the result back as text,
            ' so "3" becomes "4".
            IAmScore.Text += 1
        Else

            IncorrectAnswers.Text += 1

            ' WaitToComplete blocks the form until the sound finishes, so Next cannot be pressed
            ' again meanwhile.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24,
            AudioPlayMode.WaitToComplete)

        End If
        ' One more strike label appears per wrong answer, Label9 for the first through Label13 for
        ' the fifth.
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

        ' The fifth wrong answer ends the level. The rest of this handler still runs after
        ' Me.Hide, so a new question is generated on the hidden form.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()


            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' Twenty correct answers stop the clock and move the player on to Addition9.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False


            StartButton.Enabled = False

            MsgBox("Level complete please go to next level")


            Addition9.Show()
            Me.Hide()
        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' Next(0, 8) returns 0 to 7, so sums range from 0 to 14; for example 3 and 5 store "8" as
        ' the expected answer.
        Label1.Text = MyRand.Next(0, 8).ToString()
        Label3.Text = MyRand.Next(0, 8).ToString()
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""


    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Counts down by one each tick; Button1 sets the start value of 90.
        TimerTextBox1.Text -= 1

        ' When time runs out, Next is disabled and Start is already off, so only Button1 can
        ' restart the level.
        If TimerTextBox1.Text = "0" Then

            Timer1.Stop()
            ButtonNext.Enabled = False


            MsgBox("Sorry you run out of time")

        End If

    End Sub

    ''' <summary>
    ''' Locks the timer box against edits, starts the countdown and shows the first question.
    ''' </summary>
    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        Multiplication.Close()

        TimerTextBox1.Enabled = False
        Timer1.Start()   'Start timer tick

        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 8).ToString()
        Label3.Text = MyRand.Next(0, 8).ToString()
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

    End Sub

    ''' <summary>
    ''' Resets score, strikes and time, and re-enables Start so a new attempt can begin.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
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
