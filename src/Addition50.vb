''' <summary>
''' An addition drill form. Start draws two addends from 0 to 49 into Label1 and Label3 and stores
''' their sum in CorrectAnswerTextBox. Each Next click marks the typed answer against that stored
''' text, updates the score and wrong-answer counts, and draws a new pair. Timer1 counts
''' TimerTextBox1 down and disables Next at zero. Five wrong answers opens PracticeMakesPerfect,
''' twenty correct opens Addition60, and Button1 resets the counters. All state lives in control
''' text, which VB arithmetic converts implicitly.
''' </summary>
Public Class Addition50


    ''' <summary>
    ''' Shows the login name if one was typed, leaves only Start enabled, and hides the five warning
    ''' labels and the listed Addition forms.
    ''' </summary>
    Private Sub Addition50_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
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

    ''' <summary>
    ''' Shared by Start and Next; Next(0, 50) excludes its upper bound, so each addend is 0 to 49.
    ''' </summary>
    Dim MyRand As New Random 'creates a new random object


    Dim Random As Integer
    ''' <summary>
    ''' marks the question if correct
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' This is a string comparison, so "042" or " 42" is marked wrong even when it equals 42
        ' numerically.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then 'is Answer correct
            ' The text converts implicitly to a number, so "3" becomes 4.
            IAmScore.Text = IAmScore.Text + 1   'increase score by 1

        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' Label9 to Label13 mark the first to fifth wrong answer. Each appears only when the count
        ' matches exactly, and stays shown until Button1 hides it.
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

        ' The form hides here, but the rest of the method still runs and draws a new pair.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()

            PracticeMakesPerfect.Show()
            Me.Hide()

        End If
        ' Only an exact count of "20" ends the level.
        If IAmScore.Text = "20" Then

            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition60.Show()
            Me.Hide()

        End If

        ' This value is replaced below once new addends are drawn, so the next check uses the sum
        ' of the pair on screen.
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        Label1.Text = MyRand.Next(0, 50).ToString
        Label3.Text = MyRand.Next(0, 50).ToString

        ' For example, 17 and 25 store "42".
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click

        ' Locks the countdown box so it can't be edited while the timer runs.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 50).ToString

        Label3.Text = MyRand.Next(0, 50).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Implicit conversion turns "90" into "89". Only the exact text "0" stops the timer.
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")

        End If

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The timer is stopped but not restarted, so Start must be pressed again to begin.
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
