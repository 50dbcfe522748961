''' <summary>
''' Runs a timed multiplication quiz whose two factors are random integers from 0 to 2, because
''' Random.Next excludes its upper bound. Start draws the first question and starts Timer1, whose
''' ticks count down the number in TimerTextBox1. Next marks the typed answer, tallies right and
''' wrong answers and draws a fresh question. Scores are kept only as label text and are converted
''' to numbers by Visual Basic's implicit conversion at each arithmetic step. Five wrong answers
''' lead to PracticeMakesPerfect, and twenty right ones tick CheckBox1 and open TimesTable4.
''' </summary>
Public Class TimesTables3

   
    Dim MyRand As New Random
    Dim Random As Int32

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click

        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        'get the next test its randowm numbers
        Label1.Text = MyRand.Next(0, 3).ToString
        Label3.Text = MyRand.Next(0, 3).ToString


        ' The two Text strings are multiplied after implicit conversion, so "2" and "1" store "2".
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text


    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The text is converted, decremented and written back, so "3" becomes "2"; the timer stops
        ' only when the text is exactly "0".
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub TimesTables3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'this is to get the user name to show
        If Login.txtUserName.Text = "" Then

        Else

            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        Me.WindowState = FormWindowState.Maximized
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables9.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        TimesTables12.Hide()
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' This compares text, so an answer typed as "04" counts as wrong against "4".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            'if answer is incorrect add to incorrect count
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, _
                AudioPlayMode.WaitToComplete)
        End If
        'add incorrects to table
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
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            ' At the fifth wrong answer this form is hidden, but the lines below still run and
            ' draw another question.
            Timer1.Stop()

            PracticeMakesPerfect.Show()
            Hide()
        End If
        'test if  or win condition has been reached

        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            CheckBox1.Checked = True
            TimesTable4.Show()
        End If
        'get the next test its randowm numbers
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        Label1.Text = MyRand.Next(0, 3).ToString
        Label3.Text = MyRand.Next(0, 3).ToString


        ' This runs after the new factors are drawn, so the stored answer matches the question on
        ' screen.
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Close()

        TimesTable4.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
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
