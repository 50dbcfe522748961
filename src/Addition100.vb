''' <summary>
''' Runs a timed addition drill where each question adds two random numbers from 0 to 99. Start sets
''' the first question and starts the countdown; each Next click grades the typed answer against the
''' hidden correct-answer box, updates the score counters and sets a new question. The score and
''' wrong-answer counts live as text in labels and are compared as strings. Five wrong answers open
''' the PracticeMakesPerfect form, twenty correct ones open Addition110, and the reset button puts
''' the form back to its pre-start state.
''' </summary>
Public Class Addition100

    ''' <summary>
    ''' Until Start is clicked, Next stays disabled, so no answer can be graded before a question
    ''' exists; the five wrong-answer markers start hidden and the other level forms are hidden.
    ''' </summary>
    Private Sub Addition100_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If Not Login.txtUserName.Text = "" Then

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

        Call Addition3.Hide()
        Call Addition4.Hide()
        Call Addition5.Hide()
        Call Addition6.Hide()
        Call Addition7.Hide()
        Call Addition8.Hide()
        Call Addition9.Hide()
        Call Addition10.Hide()
        Call Addition11.Hide()
        Call Addition12.Hide()
        Call Addition13.Hide()
        Call Addition14.Hide()
        Call Addition15.Hide()
        Call Addition16.Hide()
        Call Addition17.Hide()
        Call Addition18.Hide()
        Call Addition19.Hide()
        Call Addition20.Hide()
        Call Addition21.Hide()
        Call Addition22.Hide()
        Call Addition23.Hide()
        Call Addition24.Hide()
        Call Addition25.Hide()
        Call Addition26.Hide()
        Call Addition27.Hide()
        Call Addition28.Hide()
        Call Addition29.Hide()
        Call Addition30.Hide()
        Call Addition31.Hide()
        Call Addition32.Hide()
        Call Addition33.Hide()
        Call Addition40.Hide()
        Call Addition50.Hide()
        Call Addition60.Hide()
        Call Addition70.Hide()
        Call Addition80.Hide()
        Call Addition90.Hide()
        Call Addition110.Hide()
        Call Addition120.Hide()
        Call Addition1000.Hide()
        Call Addition2000.Hide()
        Call Addition3000.Hide()
        Call Addition4000.Hide()
    End Sub

    ''' <summary>
    ''' A single generator serves both Start and Next, so the operands come from one sequence rather
    ''' than from separately seeded generators.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False


        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then

            ' VB converts the label text to a number before adding, so a score of "7" becomes 8.
            IAmScore.Text = IAmScore.Text + 1

        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)

        End If

        ' Each wrong answer reveals one more marker; the fifth also stops the clock and leaves
        ' this level for the practice form.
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
            Call PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' The match is on the exact text "20", so only the twentieth correct answer triggers
        ' moving on.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Call Addition110.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' Next(0, 100) excludes its upper bound, so each operand is 0 to 99.
        Label1.Text = MyRand.Next(0, 100).ToString
        Label3.Text = MyRand.Next(0, 100).ToString

        ' The expected answer is the sum of the two new operands; for example, 37 and 58 give 95.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        Call Multiplication.Close()
        ' The countdown box is disabled so its value can't be edited while the timer is reading
        ' and decrementing it.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 100).ToString
        Label3.Text = MyRand.Next(0, 100).ToString

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        ' Each tick takes one off the displayed count, which is both the display and the only
        ' store of time left.
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    ''' <summary>
    ''' Zeroes both counters, restores 90 seconds and stops the timer, so Start must be clicked
    ''' again to play.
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
