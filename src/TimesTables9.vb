' A timed multiplication quiz form. Start draws two random factors and stores their product, and
' each Next press checks the typed answer against that product, updates the right and wrong
' tallies, then shows a new pair. A timer counts a text box down and stops the round at zero. Five
' wrong answers open PracticeMakesPerfect, twenty right ones tick CheckBox7 and open
' TimesTables10, and Button1 resets the round.
Imports System.IO
Public Class TimesTables9
    Dim MyRand As New Random()
    Dim Random As Integer
    Private Sub TimesTables9_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        StartButton.Enabled = True
        ButtonNext.Enabled = False
        WindowState = FormWindowState.Maximized
        TimesTables3.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        TimesTables12.Hide()
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

        ' Carries the ticked state of TimesTables8's CheckBox6 onto this form.
        If TimesTables8.CheckBox6.Checked = True Then
            CheckBox6.Checked = True
        End If
    End Sub
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The text is converted to a number, reduced by one and written back as text. For example,
        ' "90" becomes "89".
        TimerTextBox1.Text = CType(TimerTextBox1.Text - 1, Double)


        ' This is a text comparison, so the round stops only when the countdown shows exactly "0".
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

        ' The upper bound of Random.Next is exclusive, so each factor is 0 to 8. For example, 7
        ' and 8 store "56".
        Label1.Text = MyRand.Next(0, 9).ToString
        Label3.Text = MyRand.Next(0, 9).ToString
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

    End Sub
    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' Answers are compared as text, so "056" does not match "56".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = CType(IAmScore.Text + 1, Double)

        Else
            IncorrectAnswers.Text = CType(IncorrectAnswers.Text + 1, Double)
            ' WaitToComplete holds the handler until the sound finishes playing.
            My.Computer.Audio.Play(CType(My.Resources.Resources.Randomize24, Stream), AudioPlayMode.WaitToComplete)
        End If
      
        ' Each new wrong-answer count reveals one more picture.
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
        ' The fifth wrong answer hides this form, but the rest of the handler still runs.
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
            CheckBox7.Checked = True
            TimesTables10.Show()

            Me.Hide()
        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        Label1.Text = MyRand.Next(0, 9).ToString
        Label3.Text = MyRand.Next(0, 9).ToString
        ' The product of the newly shown pair is the one the next Next press checks against.
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        UserAnswerTextBox.Text = ""

    End Sub
    ''' <summary>
    ''' Restores a fresh round: both counts go to zero, the timer goes back to 90 and the pictures
    ''' are hidden.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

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
    Private Sub Label8_Click(sender As System.Object, e As System.EventArgs) Handles Label8.Click
        TimesTables3.Hide()
        TimesTable4.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        Me.Close()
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
