''' <summary>
''' A timed multiplication drill: Start draws two factors from 0 to 9 into Label1 and Label3 and
''' stores their product in CorrectAnswerTextBox, and each Next click grades the typed answer, bumps
''' a counter and draws a new pair. All state lives in label and text box texts, which VB converts
''' to numbers for arithmetic. Each wrong answer shows the matching picture, and the fifth sends the
''' user to PracticeMakesPerfect. A score of 20 ticks CheckBox8 and moves on to TimesTables11.
''' Timer1 counts TimerTextBox1 down, and Button1 resets the counters, the timer text and the
''' pictures.
''' </summary>
Public Class TimesTables10
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub TimesTables10_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' An empty login name leaves the label with its designer text.
        If (Login.txtUserName.Text <> "") Then
            Me.UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        Me.StartButton.Enabled = True
        Me.ButtonNext.Enabled = False

        WindowState = FormWindowState.Maximized
        TimesTables3.Hide()
        TimesTable4.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables9.Hide()
        TimesTables11.Hide()
        TimesTables12.Hide()
        TimesTables13.Hide()
        TimesTables14.Hide()
        TimesTables16.Hide()
        TimesTables17.Hide()

        Me.PictureBox1.Hide()
        Me.PictureBox2.Hide()
        Me.PictureBox3.Hide()
        Me.PictureBox4.Hide()
        Me.PictureBox5.Hide()
        ' Only ever sets the box, never clears it, so an unticked CheckBox7 on TimesTables9 leaves
        ' this one unchanged.
        If TimesTables9.CheckBox7.Checked = True Then
            Me.CheckBox7.Checked = True
        End If


    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click

        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        ' The upper bound of Next is exclusive, so each factor is 0 to 9 and products run 0 to 81.
        Label1.Text = MyRand.Next(0, 10).ToString
        Label3.Text = MyRand.Next(0, 10).ToString

        ' Both label texts are converted implicitly, so "7" * "8" gives 56, stored back as the
        ' text "56".
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' This is a plain text comparison, so "056" or " 56" is graded wrong against "56".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then

            Me.IAmScore.Text += 1


        Else
            Me.IncorrectAnswers.Text += 1

            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If
        ' Runs after the increment, so the third miss shows PictureBox3. Earlier pictures stay
        ' visible until Button1 hides them.
        If Me.IncorrectAnswers.Text = "1" Then
            Me.PictureBox1.Show()
        End If
        If Me.IncorrectAnswers.Text = "2" Then
            Me.PictureBox2.Show()
        End If
        If Me.IncorrectAnswers.Text = "3" Then
            Me.PictureBox3.Show()
        End If
        If Me.IncorrectAnswers.Text = "4" Then
            Me.PictureBox4.Show()
        End If
        If Me.IncorrectAnswers.Text = "5" Then
            Me.PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If
        ' Matches exactly "20"; the handler still goes on to draw a new pair after hiding the
        ' form.
        If Me.IAmScore.Text = "20" Then
            Me.Timer1.Stop()
            Me.ButtonNext.Enabled = False
            Me.StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Me.CheckBox8.Checked = True
            TimesTables11.Show()
            Me.Hide()
        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        Me.Label1.Text = MyRand.Next(0, 10).ToString
        Me.Label3.Text = MyRand.Next(0, 10).ToString
        Me.CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Needs numeric text to subtract from; Button1 sets it to "90".
        TimerTextBox1.Text -= 1

        ' Stops at exactly "0" and disables Next, but leaves Start disabled until Button1 resets.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")

        End If
    End Sub


    Private Sub UserAnswerTextBox_TextChanged(sender As Object, e As EventArgs) Handles UserAnswerTextBox.TextChanged

    End Sub

   
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        StartButton.Enabled = True
        Timer1.Stop()
        ButtonNext.Enabled = False
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"

        Me.PictureBox1.Hide()
        Me.PictureBox2.Hide()
        Me.PictureBox3.Hide()
        Me.PictureBox4.Hide()
        Me.PictureBox5.Hide()

    End Sub

    
    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        TimesTables3.Hide()
        TimesTable4.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables9.Hide()
        Me.Close()
        TimesTables11.Hide()
        TimesTables12.Hide()
        TimesTables13.Hide()
        TimesTables14.Hide()
        TimesTables15.Hide()
        TimesTables16.Hide()
        TimesTables17.Hide()
    End Sub

End Class
