''' <summary>
''' A timed multiplication quiz form. Start draws two random factors, starts the countdown and
''' stores their product. Each Next click checks the typed answer against that product, adds one to
''' the correct or wrong count, then draws a new pair. Both counts live as text in controls: they
''' are converted implicitly for arithmetic and compared as strings. Five wrong answers or the
''' countdown reaching "0" ends the round, and twenty correct answers ticks CheckBox10 and opens
''' TimesTables13. Button1 resets the counts, the timer text and the pictures so Start can be used
''' again.
''' </summary>
Public Class TimesTables12
    ''' <summary>
    ''' One generator is reused for every draw on this form.
    ''' </summary>
    Dim MyRand As New System.Random     ' create a random number object 
    Dim Random As Integer       ' declare the Random as an Integer 

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' This is a string comparison, so an answer typed as "012" or with spaces counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks the form until the sound ends, and only then do the checks
            ' below run.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)

        End If

        ' Each wrong count shows one more picture. These tests compare text, so the count must
        ' read exactly "1" to "5".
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
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If
 
        If IAmScore.Text = "20" Then
            Timer1.Stop()

            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            CheckBox10.Checked = True

            TimesTables13.Show()

            Me.Hide()
        End If

        CorrectAnswerTextBox.Text() = Label1.Text * Label3.Text
        'generates two random numbers from 0 to 11
        Label1.Text = (MyRand.Next(0, 12)).ToString
        Label3.Text = (MyRand.Next(0, 12)).ToString
        ' The label texts are multiplied by implicit numeric conversion, so "7" and "11" store 77.
        ' Next(0, 12) excludes 12.
        CorrectAnswerTextBox.Text() = Label1.Text * Label3.Text
        UserAnswerTextBox.Text = ""
    End Sub


    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()

        ' The countdown box is locked while the timer runs because Tick does arithmetic on its
        ' text.
        TimerTextBox1.Enabled = False

        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = (MyRand.Next(0, 12)).ToString
        Label3.Text = (MyRand.Next(0, 12)).ToString
        CorrectAnswerTextBox.Text() = Label1.Text * Label3.Text


    End Sub

    Private Sub TimesTables12_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The label keeps its existing text when the login name is empty.
        If Not Login.txtUserName.Text = "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        StartButton.Enabled = True

        ButtonNext.Enabled = False

        Me.WindowState = FormWindowState.Maximized

        TimesTables3.Hide()
        TimesTable4.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables9.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        TimesTables13.Hide()
        TimesTables14.Hide()
        TimesTables16.Hide()
        TimesTables17.Hide()

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

        ' Mirrors the CheckBox9 tick from the TimesTables11 form.
        If TimesTables11.CheckBox9.Checked Then
            CheckBox9.Checked = True
        End If
 

    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Starting from "90", which Button1 writes, the round ends after ninety ticks, when the
        ' text equals "0".
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")

        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Timer1.Stop()

        ' Writes back the exact strings that the score, wrong-count and timer checks compare
        ' against.
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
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
        TimesTables8.Hide()
        TimesTables9.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        Me.Close()
        TimesTables13.Hide()
        TimesTables14.Hide()
        TimesTables15.Hide()
        TimesTables16.Hide()
        TimesTables17.Hide()

    End Sub
End Class
