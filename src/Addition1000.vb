''' <summary>
''' Runs a timed addition drill in which each question adds two random numbers from 0 to 999.
''' StartButton shows the first question and starts Timer1. ButtonNext scores the previous answer,
''' reveals one warning label per mistake, and leaves for PracticeMakesPerfect after 5 mistakes or
''' for Addition2000 after 20 correct answers, then sets the next question. Timer1 counts
''' TimerTextBox1 down and disables ButtonNext when it reaches zero, while Button1 resets the scores
''' and the time to 90. The score, mistake count and expected answer live only as control text
''' shared by these handlers.
''' </summary>
Public Class Addition1000
    ''' <summary>
    ''' Next(0, 1000) excludes its upper bound, so each operand falls between 0 and 999.
    ''' </summary>
    Private MyRand As New System.Random
    Dim Random As Integer
    Private Sub Addition1000_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
        Addition2000.Hide()
        Addition3000.Hide()
        Addition4000.Hide()
    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' The comparison is between strings, so "0450" or "450 " does not match an expected "450".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' VB converts the label text to a number and back, so "3" becomes "4".
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks the form until the sound finishes.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)

        End If

        ' Each mistake count reveals one more label, and the fifth mistake also stops the timer
        ' and switches forms.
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



        ' The handler keeps running after Hide, so a new question is still generated below.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False

            MsgBox("Well Done,level complete please go to next level")


            Addition2000.Show()
            Me.Hide()

        End If


        CorrectAnswerTextBox.Text = (Label1.Text) * (Label3.Text)
        Label1.Text = (MyRand.Next(0, 1000)).ToString
        Label3.Text = (MyRand.Next(0, 1000)).ToString
        ' For example, operands 450 and 600 store "1050" as the expected answer.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        ' Starting this drill closes the Multiplication form.
        Multiplication.Close()
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = (MyRand.Next(0, 1000)).ToString
        Label3.Text = (MyRand.Next(0, 1000)).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick subtracts one through implicit conversion, so "90" reaches "0" after 90 ticks.
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False

            MsgBox("Sorry you run out of time")

        End If
    End Sub

    ''' <summary>
    ''' Clears the counters and hidden labels but keeps the current operands; StartButton picks new
    ''' ones.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"

        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        Timer1.Stop()
    End Sub

End Class
