''' <summary>
''' Runs a timed subtraction drill. Start draws two random operands into Label1 and Label3 and
''' stores their difference in CorrectAnswerTextBox, and each Next click grades the typed answer
''' before drawing a new pair. Scores and misses are kept as label text, and each miss reveals one
''' more picture box. Five misses open PracticeMakesPerfect and twenty correct answers open Master1,
''' while Timer1 counts TimerTextBox1 down and Button1 restores the starting state.
''' </summary>
Public Class Level10
    Dim MyRand As New Random
    Dim Random As Integer

    ''' <summary>
    ''' Copies the name from the Login form only when one was entered, and keeps Next disabled until
    ''' Start produces a question.
    ''' </summary>
    Private Sub Level10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Me.WindowState = FormWindowState.Maximized

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The label text is converted to a number, incremented and written back, so "3"
            ' becomes "4".
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' Pictures accumulate, so after the third miss pictures 1 to 3 are all visible.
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
        End If

        If IncorrectAnswers.Text = "5" Then
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' The score is compared as text, so the level ends only when it reads exactly "20".
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False

            MsgBox("Level complete please go to next level")

            Master1.Show()
        End If

        CorrectAnswerTextBox.Text = (Label1.Text * Label3.Text)

        ' Random.Next excludes its upper bound, so Label1 is 125 to 799 and Label3 is 1 to 122,
        ' which keeps the difference positive; for example, 500 and 37 give 463.
        Label1.Text = MyRand.Next(125, 800).ToString
        Label3.Text = MyRand.Next(1, 123).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(125, 800).ToString
        Label3.Text = MyRand.Next(1, 123).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The stop check matches the text "0".
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        IAmScore.Text = "0"

        IncorrectAnswers.Text = "0"

        ' Ninety is the number of seconds that Timer1_Tick counts down from.
        TimerTextBox1.Text = "90"

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

        Timer1.Stop()
        StartButton.Enabled = True
        ButtonNext.Enabled = False

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Closes this form together with the other level and master forms.
        Me.Close()
        Level1.Close()
        Level2.Close()
        Level3.Close()
        Level4.Close()
        Level5.Close()
        Level6.Close()
        Level7.Close()
        Level8.Close()
        Level9.Close()
        Master1.Close()
        Master2.Close()
    End Sub
End Class
