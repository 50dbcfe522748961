''' <summary>
''' Runs a timed addition drill: two random operands appear in Label1 and Label3, and the expected
''' sum is kept in CorrectAnswerTextBox. StartButton_Click starts Timer1 and draws the first pair;
''' each ButtonNext_Click marks the previous answer, updates the tallies and draws the next pair, so
''' Start must come before Next. Scores, misses and remaining time live as text in IAmScore,
''' IncorrectAnswers and TimerTextBox1, which are converted to numbers implicitly for arithmetic and
''' compared as strings. Five misses move the user to PracticeMakesPerfect and twenty correct
''' answers move them to Addition29, while Button1 resets all three counters.
''' </summary>
Public Class Addition28
    ''' <summary>
    ''' Shared by StartButton_Click and ButtonNext_Click, so every question comes from one generator
    ''' sequence.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer

    ' this form is to test the user knowledge of an addition test with number between 0 up to 28
    ' the form is reached with a pass of the addition 27 form

    'this module is to previously hide all the forms and also to set the Login screen username on the page 
    Private Sub Addition28_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Shows the name typed on the Login form, and leaves the label as designed when that box
        ' is empty.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        Me.WindowState = FormWindowState.Maximized

        StartButton.Enabled = True
        ButtonNext.Enabled = False
        ' Labels 9 to 13 stand for misses one through five, and ButtonNext_Click reveals them one
        ' at a time.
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

        ' Compares exact text, so an answer with spaces or leading zeros, such as 07 for 7, counts
        ' as wrong.
        If (UserAnswerTextBox.Text = CorrectAnswerTextBox.Text) Then
            ' The text is converted to a number, incremented and written back, so 3 becomes 4.
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete) 'to find this sound click on the resources tab on top of the page, click add resource button, click add existing file, find sound
        End If


        ' Each check runs after the increment, so only the label matching the new miss count is
        ' shown.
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
            Addition29.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Next(0, 28) excludes 28, so each operand is 0 to 27 and each sum is 0 to 54.
        Label1.Text = MyRand.Next(0, 28).ToString
        Label3.Text = MyRand.Next(0, 28).ToString

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Counts down by one per tick through implicit numeric conversion, and the stop test
        ' matches only the exact text 0.
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False

            MsgBox("Sorry you run out of time")
        End If

    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        Multiplication.Close()
        ' Disabling the box keeps the user from editing the remaining time while the countdown
        ' runs.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 28).ToString
        Label3.Text = MyRand.Next(0, 28).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' module to reset the score, the incorrect answers and the timer
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' Restores the countdown to 90, and StartButton must be pressed again to draw a new pair
        ' and restart Timer1.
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
