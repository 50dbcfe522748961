Public Class Addition16
    ''' <summary>
    ''' One Random is kept for the form so that draws in quick succession differ.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Addition16_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        If Not Login.txtUserName.Text = "" Then UserNameLoggedInLabel.Text = Login.txtUserName.Text  'Change the text in UserNameLoggedInLabel to what the user send in login form

        Me.WindowState = FormWindowState.Maximized
        StartButton.Enabled = True
        ButtonNext.Enabled = False


        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()


        Addition3.Hide()
        Addition4.Hide()
        Addition5.Hide()
        Addition6.Hide()
        Addition7.Hide()
        Addition8.Hide()
        Addition9.Hide()
        Addition10.Hide()
        Addition11.Hide()
        Addition12.Hide()
        Addition13.Hide()
        Addition14.Hide()
        Addition15.Hide()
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
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        ' The text is turned into a number and back, so the "0" check below matches only while the
        ' box holds plain digits; with a 1000 ms interval, "90" lasts 90 seconds.
        TimerTextBox1.Text = TimerTextBox1.Text - 1    'This decreases the time by 1

        If TimerTextBox1.Text = "0" Then    'When the number reaches zero this will happen
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")

        End If

    End Sub
    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' The answer is compared as text, so an empty box, spaces or a leading zero such as "07"
        ' count as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1   'This when the user clicks next and the answer is correct the score will increment by 1

        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1  'This when the user has got the answer incorrect the IncorrectAnswers text box will be incremented by 1
            ' WaitToComplete holds up the form until the sound ends, and timer ticks wait with it.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)

        End If


        If IncorrectAnswers.Text = "1" Then         '' I will now do a few IFs to change the letter into a large X, Or anything else you want to show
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

        ' The counter rises by one per wrong click, so each cross shows once; on the fifth, this
        ' form hides, but a new question is still drawn below.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' Only one counter changes per click, so this and the fifth-cross branch never both fire
        ' on the same click.
        If IAmScore.Text = "20" Then            ' When the score reaches 20 this will happen
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition17.Show()
            Me.Hide()
        End If


        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Next(0, 16) never returns 16, so each number is 0 to 15 and the answer is 0 to 30.
        Label1.Text = MyRand.Next(0, 16).ToString
        Label3.Text = MyRand.Next(0, 16).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""

    End Sub


    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        TimerTextBox1.Enabled = False

        Timer1.Start()  'This will start the timer 
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 16).ToString   'this will generate a random N for the label
        Label3.Text = MyRand.Next(0, 16).ToString   'this will generate a random N for the label

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    ''' <summary>
    ''' New numbers come only from Start, which this re-enables.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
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
