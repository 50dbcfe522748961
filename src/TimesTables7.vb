' Runs one timed multiplication quiz level. Start picks two factors and stores their product in
' CorrectAnswerTextBox, and each Next click scores the typed answer against it before drawing a
' new pair. Scores are kept as text in IAmScore and IncorrectAnswers, relying on implicit
' string-number conversion. Timer1 counts TimerTextBox1 down to zero and then locks Next. Five
' misses send the player to PracticeMakesPerfect, while twenty correct answers tick CheckBox5 and
' open TimesTables8.
Imports System.IO

Public Class TimesTables7
    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The text is converted to a number, decremented and written back, so "1" becomes "0";
        ' non-numeric text would throw an InvalidCastException.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")

        End If
    End Sub
    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' This is a string comparison, so "024" or " 24" counts as wrong when the expected product
        ' is "24".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(CType(My.Resources.Resources.Randomize24, Stream), AudioPlayMode.WaitToComplete)

        End If

        ' The miss count rises by exactly one per wrong answer, so each picture check fires once,
        ' and the pictures appear cumulatively.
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


        ' The fifth miss stops the clock and leaves this level.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' Twenty correct answers end the level even if time remains.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            CheckBox5.Checked = True
            TimesTables8.Show()
            Me.Hide()

        End If


        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Next(0, 7) returns 0 to 6, so products range from 0 to 36; for example, 4 and 6 give
        ' "24".
        Label1.Text = MyRand.Next(0, 7).ToString
        Label3.Text = MyRand.Next(0, 7).ToString
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub TimesTables7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The user name is copied only when the Login form holds a non-blank name.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Me.WindowState = FormWindowState.Maximized

        TimesTables3.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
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

        ' A tick on TimesTables6's CheckBox4 is carried over to this form.
        If TimesTables6.CheckBox4.Checked = True Then
            CheckBox4.Checked = True
        End If

    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 7).ToString
        Label3.Text = MyRand.Next(0, 7).ToString
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
    End Sub
    ''' <summary>
    ''' Resets the scores, the pictures and the clock to 90, but does not restart the timer, so
    ''' Start must be clicked again.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        StartButton.Enabled = True
        Timer1.Stop()
        ButtonNext.Enabled = False
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        TimesTables3.Hide()
        TimesTable4.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        Me.Close()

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
