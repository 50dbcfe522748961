''' <summary>
''' A timed subtraction drill. Start draws two random numbers into Label1 and Label3 and stores
''' their difference in CorrectAnswerTextBox, and only then enables Next. Each Next click scores the
''' typed answer against that stored value before drawing the next pair. The correct and incorrect
''' tallies live as label text, and one picture is revealed per mistake. Five mistakes open
''' PracticeMakesPerfect, and 40 correct answers speak a message and open Level4_40. Timer1 counts
''' TimerTextBox1 down, and Button1 resets everything.
''' </summary>
Public Class Level3_40
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' A single generator is shared by Start and Next, so successive questions come from one
    ''' sequence.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Level3_40_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The user name is copied from the Login form's default instance only when one was
        ' entered.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' VB converts the label text to a number, adds 1 and stores it back as text, for
            ' example "3" becomes "4". The string checks against "1" to "5" and "40" rely on that
            ' plain integer formatting.
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks the handler until the sound finishes.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If
        ' Each mistake count reveals one more picture. Earlier ones stay visible because only load
        ' and Button1 hide them.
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
        If IAmScore.Text = "40" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
        End If
        If IAmScore.Text = "40" Then
            ' The voice is a late-bound SAPI COM object created on demand.
            Dim spk As Object, Text, Rate As String
            spk = CreateObject("Sapi.Spvoice")
            Text = "u have passed"
            Rate = "5"
            spk.Speak(Text)
            MsgBox("Level complete please go to next level")
            Level4_40.Show()
            Me.Hide()
        End If
        CorrectAnswerTextBox.Text = (Label1.Text) * (Label3.Text)
        ' Next(10, 35) yields 10 to 34 and Next(1, 9) yields 1 to 8, so differences range from 34
        ' − 8 = 26 down to 10 − 8 = 2 and are never negative.
        Label1.Text = MyRand.Next(10, 35).ToString
        Label3.Text = MyRand.Next(1, 9).ToString
        CorrectAnswerTextBox.Text = (Label1.Text) - (Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(10, 35).ToString
        Label3.Text = MyRand.Next(1, 9).ToString
        CorrectAnswerTextBox.Text = (Label1.Text) - (Label3.Text)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick converts the text to a number and decrements it, for example "170" becomes
        ' "169". The timer stops when the text reads exactly "0".
        TimerTextBox1.Text = (TimerTextBox1.Text) - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub IncorrectAnswers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncorrectAnswers.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "170"
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
        Timer1.Stop()
        StartButton.Enabled = True
        ButtonNext.Enabled = False
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' This form and the default instances of the other level forms are closed.
        Me.Close()
        Level2.Close()
        Level3.Close()
        Level4.Close()
        Level5.Close()
        Level6.Close()
        Level7.Close()
        Level8.Close()
        Level9.Close()
        Level10.Close()
        Master1.Close()
        Master2.Close()
    End Sub
End Class
