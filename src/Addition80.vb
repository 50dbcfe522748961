Public Class Addition80

    ''' <summary>
    ''' One Random is kept for the life of the form, so each question continues the same sequence.
    ''' </summary>
    Dim MyRand As New Random()
    Dim Random As Integer
    Private Sub Addition80_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the name is empty, the label keeps its designer text.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        Me.WindowState = FormWindowState.Maximized

        '***** we dont want the next button to be selected at start

        StartButton.Enabled = True
        ButtonNext.Enabled = False

        '******** this part of code is used to hide the previous forms, all working in the background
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
        Addition90.Hide()
        Addition100.Hide()
        Addition110.Hide()
        Addition120.Hide()
        Addition1000.Hide()
        Addition2000.Hide()
        Addition3000.Hide()
        Addition4000.Hide()
    End Sub
    '***************** this button is to continue the next question

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click

        StartButton.Enabled = False
        '************** we look at whether the user has selected the correct or incorrect answer, increases one at a time
        '************* if selected the correct answer then displayed in the IAmScore Textbox (we added one to it)

        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            ' The check is an exact text match, so a blank box, spaces or a leading zero such as
            ' "07" counts as a miss.
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            '******* added a sound when user selects an incorrect answer
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        '************** used when incorrect score added
        '***** used if statment to show a image first time user selects incorrect answer display the x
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

            '**** timer stops when got 5 incorrect answers
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            ' The sub keeps running after the form is hidden, so a new question is still drawn for
            ' when the form is shown again.
            Me.Hide()
        End If

        '********** this is used when the user get 20 correct answers then can proceed to higher level.
        'so when they reach the 20 correct answers then they are put forward to see the msg box which says "Level complete please got to next level"
        'then it continues further on from there to when the user clicks mssbox button and procedes to the 90 page.


        If IAmScore.Text = "20" Then

            '***** disabled button after level complete.
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False

            ' MsgBox waits until the child closes it before the next level opens.
            MsgBox("Level complete please go to next level")
            Addition90.Show()
            Me.Hide()
        End If

        '******** used to program the questions and random answer, quesion will appear out of field range
        '******** this is the most complex part of the program as we have random number but also labels which contain
        '********** the random number also we want the random number to change each time we click the next button.

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' Random.Next excludes its upper bound, so each number is 0 to 79 and the sum is at most
        ' 158.
        Label1.Text = MyRand.Next(0, 80).ToString()
        Label3.Text = MyRand.Next(0, 80).ToString()

        ' The answer is worked out again from the new labels, so the checked answer always matches
        ' the question on screen.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

        UserAnswerTextBox.Text = ""
        'Instead of having two different variables for the question values, I will just overwrite the original variables with the new question values.



    End Sub
    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click


        TimerTextBox1.Enabled = False
        Timer1.Start()
        ' Next only works after Start, so a question exists before the first answer is checked.
        ButtonNext.Enabled = True

        '*********** i have disabled the start button so it doesnt put random value in the match table,
        'when someone clicks the start button it disables it, so user cannot click it again and change the rules
        StartButton.Enabled = False

        '*********** used to program the questions and random answer, quesion will appear out of field range
        Label1.Text = MyRand.Next(0, 80).ToString()
        Label3.Text = MyRand.Next(0, 80).ToString()

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub
    '*************** this is where i programmed the timer to start as timer timer 1 is in design mode and is heart of the program i added a code

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The text is treated as a number here, so "90" becomes 89. At one tick per 1000 ms the
        ' countdown lasts 90 seconds.
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        '****** I will also add a code so that once the time runs out, the time stops and it displays the message in a msgbox

        If TimerTextBox1.Text = "0" Then
            ' The timer stops at zero, so the countdown never goes below 0.
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If


    End Sub
    '********** just programmed reset button here its used to set all variables back to the start position
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Reset draws no new question. Start must be pressed again, and that picks new numbers.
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
