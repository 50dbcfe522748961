''' <summary>
''' Runs a timed subtraction quiz in which the user subtracts a random number from 1 to 128 from a
''' random number from 130 to 3999. StartButton draws the first problem and starts the countdown,
''' and ButtonNext marks each answer and draws the next problem. Five wrong answers send the user to
''' PracticeMakesPerfect. Reaching 20 correct answers announces a pass and opens Master2. Button1
''' resets the score, misses, pictures and clock so the level can be replayed.
''' </summary>
Public Class Master1
    Dim MyRand As New Random

    Dim Random As Integer
    Private Sub Master1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Login.txtUserName.Text <> "" Then 'keeps the default label text unless someone has logged in
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        Me.WindowState = FormWindowState.Maximized
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' The comparison is on exact strings, so an answer with spaces or leading zeros counts as
        ' wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' Adding a number to the Text converts it to a number and back, so "3" becomes "4".
            IAmScore.Text += 1

        Else
            IncorrectAnswers.Text += 1
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' Misses grow by one each time, so each picture appears at its own count and stays
        ' visible, for example three misses show pictures 1 to 3.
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

        ' Both buttons are disabled so no further answers can be marked after the pass.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
        End If


        'speech

        If IAmScore.Text = "20" Then
            Dim tts
            Dim say As String = "u have passed"
            Dim reply As String
            tts = CreateObject("Sapi.Spvoice")
            reply = "5"
            tts.Speak(say)

            MsgBox("Level complete please go to next level")

            Master2.Show()
            Me.Hide()
        End If


        CorrectAnswerTextBox.Text = (Label1.Text * Label3.Text)
        ' Random.Next excludes its upper bound, so the first number is 130 to 3999 and the second
        ' is 1 to 128, which keeps the difference positive.
        Label1.Text = MyRand.Next(130, 4000).ToString
        Label3.Text = MyRand.Next(1, 129).ToString
        CorrectAnswerTextBox.Text = (Label1.Text - Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(130, 4000).ToString
        Label3.Text = MyRand.Next(1, 129).ToString
        CorrectAnswerTextBox.Text = (Label1.Text - Label3.Text)
        Level8.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick takes one from the displayed seconds, and the reset sets it to 90.
        TimerTextBox1.Text -= 1
        ' The match is exact on "0", so the countdown stops only if it reaches zero exactly.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
        Timer1.Stop()
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        TimerTextBox1.Text = "90"
        Label1.Text = MyRand.Next(130, 4000).ToString
        Label3.Text = MyRand.Next(1, 129).ToString
        CorrectAnswerTextBox.Text = (Label1.Text - Label3.Text)
    End Sub


    ''' <summary>
    ''' Closes this form along with every level form and Master2.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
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
        Level10.Close()
        Master2.Close()


    End Sub
End Class
