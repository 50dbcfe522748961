' A maximized quiz form that drills addition of two random numbers from 0 to 11 against a
' countdown. Start draws the first pair and starts the timer, and each Next click scores the
' previous answer before drawing a new pair. Scores and time live only in control text and are
' converted to and from numbers implicitly. Five wrong answers open PracticeMakesPerfect, and
' twenty correct answers open Addition13. Button1 resets the counters and the timer so Start can
' be used again.
Option Explicit On
Public Class Addition12
    Dim MyRand As New Random
    'create a random object as class level so it will not always start at the same point,
    'if declared within the sub then the instance will be killed when it goes out of scope
    Dim Random As Integer
    'an Integer variable 

    Private Sub Addition12_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The name is copied only when the login box is non-empty; otherwise the label keeps its
        ' designer text.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized

        StartButton.Enabled = True
        ButtonNext.Enabled = False
        ' The five mistake labels start hidden and are revealed one per wrong answer, and the
        ' other level forms are hidden so only this one shows.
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
        Addition13.Hide()
        Addition14.Hide()
        Addition15.Hide()
        Addition16.Hide()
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

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The text is converted to a number, decremented and written back, so "90" becomes "89";
        ' non-numeric text would throw.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            ' Start is already disabled, so after a timeout only Button1 re-enables play.
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' This compares strings, so a blank or padded answer such as "07" against "7" counts as
        ' wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks the form until the sound finishes.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' Exact-value checks show each label only when the count reaches that number.
        If IncorrectAnswers.Text = "1" Then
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
        ' After the form hides here, the rest of the handler still runs and draws a new pair.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")

            Addition13.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' Next excludes its upper bound, so each number is 0 to 11.
        Label1.Text = MyRand.Next(0, 12).ToString

        Label3.Text = MyRand.Next(0, 12).ToString


        ' With 7 and 5 this stores "12", which the next click compares against the typed answer.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        ' Closes the Multiplication form when this level begins.
        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 12).ToString

        Label3.Text = MyRand.Next(0, 12).ToString

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The current pair is not redrawn here; pressing Start draws a new one.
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
