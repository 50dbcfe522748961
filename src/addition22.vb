' Runs a timed addition drill in which the Start button draws two random operands and stores their
' sum, and each Next click grades the typed answer against that stored sum before drawing a new
' pair. The score, the wrong-answer count and the countdown are kept as control text, so every
' update parses the text with CDbl and writes it back with CStr. Five wrong answers switch to
' PracticeMakesPerfect, and twenty correct answers switch to Addition23.
Option Explicit On
Option Strict On
Public Class Addition22
    ''' <summary>
    ''' One Random instance is shared by both question generators, so successive draws continue a
    ''' single sequence.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub Addition22_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The name is copied only when the login box is non-empty; otherwise the label keeps its
        ' design-time text.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        Me.WindowState = FormWindowState.Maximized
        StartButton.Enabled = True
        ' Next stays disabled until Start has produced a first question and its answer.
        ButtonNext.Enabled = False

        ' These five labels are revealed one at a time by ButtonNext_Click, one for each wrong
        ' answer.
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
    'Timer
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick subtracts one from the displayed count, for example "90" becomes "89", and the
        ' timer stops when the text reaches "0".
        TimerTextBox1.Text = CStr(CDbl(TimerTextBox1.Text) - 1)
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub
    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' Exact text comparison, so "07" does not match "7".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = CStr(CDbl(IAmScore.Text) + 1)
        Else
            IncorrectAnswers.Text = CStr(CDbl(IncorrectAnswers.Text) + 1)
            ' WaitToComplete blocks the handler until the sound finishes.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' The thresholds are checked after the increment, so the first wrong answer shows Label9
        ' and the fifth shows Label13.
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
        ' This is checked after the increment, so the twentieth correct answer ends the level.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition23.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) * CDbl(Label3.Text))


        ' Next(0, 22) excludes 22, so each operand is 0 to 21 and each sum is 0 to 42.
        Label1.Text = MyRand.Next(0, 22).ToString
        Label3.Text = MyRand.Next(0, 22).ToString

        ' The sum is stored now, so the next click grades the answer to the pair just shown.
        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) + CDbl(Label3.Text))
        'Put nothing into UserAnswer
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        ' Disabling the box keeps the user from editing the countdown value.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 22).ToString
        Label3.Text = MyRand.Next(0, 22).ToString

        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) + CDbl(Label3.Text))

    End Sub

    Private Sub Label5_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' The reset leaves Next disabled, so Start must be pressed again to restart the 90-count
        ' timer.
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
