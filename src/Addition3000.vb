''' <summary>
''' A timed addition drill: Start deals two random operands and keeps their sum in
''' CorrectAnswerTextBox, and each Next click checks the typed answer against it, updates the
''' tallies and deals a new pair. The score, the miss count and the countdown are all stored as
''' control text and changed through Visual Basic's implicit string-to-number conversion. Five
''' misses open PracticeMakesPerfect and twenty correct answers open Addition4000, hiding this form
''' either way. Button1 clears the tallies so a new round can be started.
''' </summary>
Public Class Addition3000
    ' To generate a random number "MyRand.next(1000)"

    Dim MyRand As New Random

    Dim Random As Integer

    Private Sub Addition3000_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' Reads the name from the default instance of the Login form, so the label keeps its
        ' designer text when no name was entered.
        If Login.txtUserName.Text <> "" Then

            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If


        StartButton.Enabled = True
        ButtonNext.Enabled = False


        Me.WindowState = FormWindowState.Maximized

        'hides x in score
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        'Closes all opned forms so wont be multiple copies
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
        Addition2000.Hide()
        Addition4000.Hide()

    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' This is a string comparison, so an answer with a leading space or zero, such as " 1234"
        ' against "1234", counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then

            ' The text converts to a number and back, so "4" + 1 becomes "5".
            IAmScore.Text = IAmScore.Text + 1

        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1

            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)

        End If

        'ticks score with X for each time incorrect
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

        'If get any question wrong 5 times
        If IncorrectAnswers.Text = "5" Then

            ' The miss count rises by one per click, so it reaches "5" exactly, after labels 9 to
            ' 12 have appeared.
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        'if you win open form, need to set score to 20

        If IAmScore.Text = "20" Then

            ' The score also rises by one per click, so this exact match on "20" fires on the
            ' twentieth correct answer.
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False

            MsgBox("You have just passed one of the hardest levels, just one more to go and you can call yourself a master")

            Addition4000.Show()
            Me.Hide()

        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' Next(0, 3000) returns 0 to 2999, so sums run from 0 up to 2999 + 2999 = 5998.
        Label1.Text = MyRand.Next(0, 3000).ToString()
        Label3.Text = MyRand.Next(0, 3000).ToString()


        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)


        ' Clears the answer box so the next question starts empty.
        UserAnswerTextBox.Text = ""


    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        ' Locks the countdown box while the timer reads and rewrites it.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False


        Label1.Text = MyRand.Next(0, 3000).ToString()
        Label3.Text = MyRand.Next(0, 3000).ToString()


        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick


        ' Each tick subtracts one from the displayed value, so the reset value of 100 reaches "0"
        ' after 100 ticks.
        Me.TimerTextBox1.Text = Me.TimerTextBox1.Text - 1

        If Me.TimerTextBox1.Text = "0" Then

            Timer1.Stop()
            ButtonNext.Enabled = False

            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' StartButton is re-enabled below, so a fresh round can begin with a new pair of operands.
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
