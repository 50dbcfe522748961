Public Class Addition34

    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub Addition34_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With no user name, the greeting label keeps its designer text.
        If Not Login.txtUserName.Text = "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        Me.WindowState = FormWindowState.Maximized
        StartButton.Enabled = True
        ButtonNext.Enabled = False

        '-----------------------------------------------------------------------------------------------------
        ' Hide the X's which represent the incorrect answers. A maximum of 5 is allowed and then this page
        ' is left
        '-----------------------------------------------------------------------------------------------------

        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        '----------------------------------------------------------------------------------------------------------
        ' Make sure all forms are hidden. This is needed In case you have come to this form from a previous form 
        ' And Not just entered the programme. This prevents all forms opening up.
        '----------------------------------------------------------------------------------------------------------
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
        Addition3000.Hide()
        Addition4000.Hide()


    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click

        StartButton.Enabled = False
        ' The answer is compared as text, so an empty box, spaces or a leading zero such as "07"
        ' count as wrong even when the number is right.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' Both counters are kept only as label text. The checks below match "1" to "5" and
            ' "20" as strings, so the values must stay plain whole numbers.
            IAmScore.Text = CDbl(IAmScore.Text) + 1
        Else
            '----------------------------------------------------------------------------------------------------------------------------------------
            ' Add 1 to each incorrect answer and displays the relevant x for each incorrect answer. After 5 incorrect answers it quits this level 
            ' and goes to the practise makes perfect section
            '----------------------------------------------------------------------------------------------------------------------------------------
            IncorrectAnswers.Text = CDbl(IncorrectAnswers.Text) + 1
            ' WaitToComplete holds the form until the sound ends, so typing and timer ticks wait
            ' for it.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' Each X is shown only when the count equals its exact value, so the five marks appear one
        ' at a time and in order.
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
            ' Hiding the form does not leave this sub, so the lines below still run and draw a new
            ' question.
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If
        '-------------------------------------------------------------------------------------------------------------
        ' If you are sufficiently smart the number required for the next pages is 20 which makes you very smart 
        '-------------------------------------------------------------------------------------------------------------
        If IAmScore.Text = "20" Then
            ' The timer is stopped before the message box because a Windows Forms timer keeps
            ' ticking while the box is open.
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition40.Show()
            Me.Hide()
        End If
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) * CDbl(Label3.Text)
        '-----------------------------------------------------------------------------------------------------------
        ' Generating new random numbers for next calculation. Can only tested random numbers up to 34
        '-----------------------------------------------------------------------------------------------------------
        Label1.Text = MyRand.Next(0, 34).ToString
        ' Next excludes its upper bound, so each number is 0 to 33 and the sum is 0 to 66.
        Label3.Text = MyRand.Next(0, 34).ToString
        '---------------------------------------------------------------------------------------------------
        ' The correct answer is calculated by adding the random numbers together
        '---------------------------------------------------------------------------------------------------
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        '---------------------------------------------------------------------
        ' Every time Timer1 ticks one second is taken away from the timer.
        '---------------------------------------------------------------------
        TimerTextBox1.Text = CDbl(TimerTextBox1.Text) - 1

        If TimerTextBox1.Text = "0" Then
            '-------------------------------------------------------
            ' If timer gets so 0 then the timer will end and next comes to an end
            '---------------------------------------------------------
            Timer1.Stop()
            ' Start stays disabled here, so only Reset lets a new attempt begin.
            ButtonNext.Enabled = False
            '-------------------------------------------------------
            ' After a message pops
            '-------------------------------------------------------
            MsgBox("Sorry you run out of time")
        End If


    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click

        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 34).ToString
        Label3.Text = MyRand.Next(0, 34).ToString
        ' The hidden CorrectAnswerTextBox holds the expected sum that the next answer is checked
        ' against.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    ''' <summary>
    ''' Reset leaves the shown numbers as they are. Start draws new ones.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        '----------------------------------------------------------------------------------------------
        ' Restting of the clock and the timers and disabling the next button
        '-----------------------------------------------------------------------------------------------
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
