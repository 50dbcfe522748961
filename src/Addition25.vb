''' <summary>
''' Addition level with numbers up to 24. It needs 20 correct answers to reach Addition26, and five
''' misses send the child to PracticeMakesPerfect.
''' </summary>
Public Class Addition25
    ''' <summary>
    ''' One Random serves every question on this form, so the numbers stay varied across clicks.
    ''' </summary>
    Dim MyRand As New Random()
    REM Changing name of randomize function to MyRand
    Dim Random As Integer

#Region "Form Application"
    ''' <summary>
    ''' The name label is only replaced when the login box is not blank; otherwise it keeps its
    ''' designer text.
    ''' </summary>
    Private Sub Addition25_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        REM Loading upon start
        If Login.txtUserName.Text = "" = False Then UserNameLoggedInLabel.Text = Login.txtUserName.Text
        REM Show username

        Me.WindowState() = FormWindowState.Maximized
        REM Maximize the window state

        StartButton.Enabled = True
        REM Start button is enabled

        ButtonNext.Enabled = False
        REM Next is disabled

        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        REM X's hidden before start

        REM Gives the name of all the relevant form and hides them when this window is opened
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
        REM CLOSE OTHER OPEN FORMS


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
#End Region

#Region "Pressing next"
    Private Sub ButtonNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        REM  Start when the next button is clicked

        StartButton.Enabled = False
        REM start button should be disabled when pressed

        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            REM Check if the text box answer matches with the correct answer

            IAmScore.Text = IAmScore.Text + 1
            REM If yes user score is increased +1
        Else
            REM If no, increase the incorrect answwer by +1

            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks the form until the sound has finished, so Next cannot be
            ' clicked during it.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
            REM Plays the sound effect
        End If

        ' These checks compare the miss count as exact text, so each miss reveals one more X. The
        ' X's stay visible until Reset hides them.
        If IncorrectAnswers.Text = "1" Then Label9.Show()
        REM  When the incorrect answer is 1 show X

        If IncorrectAnswers.Text = "2" Then Label10.Show()
        REM  When the incorrect answer is 2 show X

        If IncorrectAnswers.Text = "3" Then Label11.Show()
        REM When the incorrect answer is 3 show X

        If IncorrectAnswers.Text = "4" Then Label12.Show()
        REM When the incorrect answer is 4 show X

        If IncorrectAnswers.Text = "5" Then
            ' The timer is stopped so it does not keep counting down while this form is hidden.
            Label13.Show()
            REM When the incorrect answer is 5 show X
            Timer1.Stop()
            REM Stop the time
            PracticeMakesPerfect.Show()
            REM After the fife X's link closes and you are taken to the practice makes perfect page
            Me.Hide()
            REM Current window is hidden
        End If

        ' The score is compared as text, so only exactly "20" ends the level.
        If IAmScore.Text = "20" Then
            REM If your score reaches 20 you pass the level and the next level is open
            Timer1.Stop()
            ' ButtonNext is the form's AcceptButton, so disabling it stops a further Enter from
            ' scoring again.
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition26.Show()
            REM Go to the next level
            Me.Hide()
        End If


        REM  Add label1 multiplied bt label 3 and equals the correct answer text box
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        REM Changing label from integer to string from random number - 0 being lowest number to the largest number chosen
        Label1.Text = MyRand.Next(0, 25).ToString

        ' Next(0, 25) never returns 25, so each number is 0 to 24 and the sum is 0 to 48.
        Label3.Text = MyRand.Next(0, 25).ToString

        REM  Add label1 addedby label 3 and equals the correct answer text box
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        ' Answers are compared as text, so "07" or " 7" counts as wrong even when the sum is 7.
        UserAnswerTextBox.Text = ""
        REM Make the answer blank
    End Sub
#End Region

#Region "Restrict time "
    ''' <summary>
    ''' The interval is 1000 ms, so the starting "90" lasts 90 seconds. At "0" the round stops, and
    ''' only Reset can start it again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        REM Timer for restriction of time

        TimerTextBox1.Text = TimerTextBox1.Text - 1
        REM Take one off one after the other

        If TimerTextBox1.Text = "0" Then
            REM When it reaches 0
            Timer1.Stop()
            REM Stop the timer
            ButtonNext.Enabled = False
            REM Next is disabled
            MsgBox("Sorry you run out of time")
            REM Show this message box
        End If
    End Sub
#End Region

#Region "Start button"
    Private Sub StartButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartButton.Click
        REM When the start button is clicked

        Multiplication.Close()
        REM Close form if open

        TimerTextBox1.Enabled = False
        ' The countdown resumes from whatever the box shows; only Reset puts it back to 90.
        Timer1.Start()
        REM Start timer

        ButtonNext.Enabled = True
        REM Next button enabled

        StartButton.Enabled = False
        REM START button disabled if clicked

        REM  Changing label from integer to string from random number - 0 being lowest number to the largest number chosen
        Label1.Text = MyRand.Next(0, 25).ToString

        REM  Changing label from integer to string from random number - 0 being lowest number to the largest number chosen
        Label3.Text = MyRand.Next(0, 25).ToString

        ' For example, 12 + 9 stores "21", which the typed answer must match exactly.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        REM Adding both the label one and label 3 to get the answer and making the answer textbox correct

    End Sub
#End Region

#Region "Reset Button"
    ''' <summary>
    ''' Reset makes no new question; the next Start picks new numbers.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        REM When you reset button is clicked
        IAmScore.Text = "0"
        REM Score back to 0
        IncorrectAnswers.Text = "0"
        REM Incorrect answers back to 0
        TimerTextBox1.Text = "90"
        REM Timer back to 90 when resetted
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        REM X's go back to hidden
        StartButton.Enabled = True
        REM Start button is activated
        ButtonNext.Enabled = False
        REM Next is disabled
        Timer1.Stop()
        REM Timer disabled
    End Sub
#End Region

End Class
