''' <summary>
''' Runs a timed times-table quiz where the start button draws two random operands and stores their
''' product in CorrectAnswerTextBox. The Next button grades the typed answer against that product by
''' exact text match, tallies right and wrong counts, and draws a new pair. Timer1 counts down the
''' number shown in TimerTextBox1, and reaching zero ends the round. Five wrong answers open
''' PracticeMakesPerfect, and twenty right ones open TimesTables9. All quiz state lives in control
''' text, so Button1 must reset the counts and restore the 90 starting time.
''' </summary>
Public Class TimesTables8
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Parses the displayed seconds, subtracts one and writes the result back as text, so
        ' TimerTextBox1 must hold a number.
        TimerTextBox1.Text = CDbl(TimerTextBox1.Text) - 1
        ' Stops only on exactly "0", so a start value that is not a whole number would skip past
        ' zero.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click

        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        ' Random.Next excludes its upper bound, so each operand falls in 0 to 7.
        Label1.Text = MyRand.Next(0, 8).ToString
        Label3.Text = MyRand.Next(0, 8).ToString

        ' The label strings convert implicitly for the multiplication, so operands 3 and 7 store
        ' "21".
        CorrectAnswerTextBox.Text = CDbl(Label1.Text * Label3.Text)
    End Sub

    Private Sub TimesTables8_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Me.WindowState = FormWindowState.Maximized
        TimesTables3.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables9.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        TimesTables12.Hide()
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

        ' Carries the checked state of CheckBox5 over from TimesTables7.
        If TimesTables7.CheckBox5.Checked = True Then
            CheckBox5.Checked = True
        End If
    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' The comparison is on raw text, so an answer like " 21" with a space counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = CDbl(IAmScore.Text) + 1
        Else
            IncorrectAnswers.Text = CDbl(IncorrectAnswers.Text) + 1
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' Each wrong count reveals one more picture, so after the third miss PictureBox1 to
        ' PictureBox3 are visible.
        If IncorrectAnswers.Text = "1" Then
            PictureBox1.Show()
        End If
        If IncorrectAnswers.Text = "2" Then
            PictureBox2.Show()
        End If
        If IncorrectAnswers.Text = "3" Then
            PictureBox3.Show()
        End If
        If IncorrectAnswers.Text = "4" Then
            PictureBox4.Show()
        End If
        ' The fifth miss stops the clock and hands over to PracticeMakesPerfect.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()

        End If

        ' Reaching twenty correct answers ticks CheckBox6 and moves on to TimesTables9.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            CheckBox6.Checked = True
            TimesTables9.Show()
            Me.Hide()
        End If


        CorrectAnswerTextBox.Text = CDbl(+Label1.Text * +Label3.Text)
        Label1.Text = MyRand.Next(0, 8).ToString
        Label3.Text = MyRand.Next(0, 8).ToString
        CorrectAnswerTextBox.Text = CDbl(+Label1.Text * +Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        StartButton.Enabled = True
        Timer1.Stop()
        ButtonNext.Enabled = False
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' Restores the 90-second start value that Timer1_Tick counts down from.
        TimerTextBox1.Text = "90"
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub Label8_Click(sender As System.Object, e As System.EventArgs) Handles Label8.Click
        TimesTables3.Hide()
        TimesTable4.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()

        ' The remaining Hide calls still run after Close, because Close does not exit this
        ' handler.
        Me.Close()

        TimesTables9.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        TimesTables12.Hide()
        TimesTables13.Hide()
        TimesTables14.Hide()
        TimesTables15.Hide()
        TimesTables16.Hide()
        TimesTables17.Hide()

    End Sub

End Class
