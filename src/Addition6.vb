''' <summary>
''' Runs one timed addition level. Start draws two operands and stores their sum as text, each Next
''' click scores the typed answer against that sum and draws a new pair, and a timer counts a text
''' field down to zero. The score and the wrong-answer count are kept in label text and converted
''' implicitly to numbers when they are incremented. Five wrong answers open PracticeMakesPerfect,
''' twenty correct ones open Addition7, and Button1 resets the level so Start can be pressed again.
''' </summary>
Public Class Addition6
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Addition6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        Me.WindowState = FormWindowState.Maximized
        StartButton.Enabled = True
        ButtonNext.Enabled = False

        ' These five labels act as strike markers, and ButtonNext_Click reveals one for each wrong
        ' answer.
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        Addition3.Hide()
        Addition4.Hide()
        Addition5.Hide()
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

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click

        StartButton.Enabled = False

        ' The answer is compared as exact text. With operands 3 and 4 the stored answer is "7", so
        ' "7" scores but "07" or " 7" counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text += 1
        Else


            IncorrectAnswers.Text += 1
            ' WaitToComplete blocks the form until the sound finishes, so the next question
            ' appears only after it ends.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)

        End If

        ' Counts 1 to 5 each reveal one more marker. At 5 the timer stops and PracticeMakesPerfect
        ' takes over.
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
            Addition7.Show()
            Me.Hide()
        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' A fresh pair is drawn after every click, including the one that ends the level. With
        ' operands from 0 to 5, the sum ranges from 0 to 10.
        Label1.Text = MyRand.Next(0, 6).ToString
        Label3.Text = MyRand.Next(0, 6).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The subtraction converts the text to a number, so the field must hold digits. Button1
        ' sets it to 90.
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ' Start stays disabled after a timeout, so only Button1 restores a playable state.
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")

        End If
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        ' Next(0, 6) excludes its upper bound, so each operand is 0 to 5.
        Label1.Text = MyRand.Next(0, 6).ToString
        Label3.Text = MyRand.Next(0, 6).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Resetting does not draw a question. The next pair comes from pressing Start, which this
        ' reset re-enables.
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
