Public Class Level5_40

    ''' <summary>
    ''' One Random per form is reused for every problem rather than made on each click.
    ''' </summary>
    Dim MyRand As New Random                                    'Declares Myrand as Random
    Private Random As Integer                                   'Declares ramdom as integer 
    Private Sub Level5_40_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With no user name the label keeps its designer text.
        If Login.txtUserName.Text = "" Then                     'If login text box is blank and user does not put in user name then do nothing 
        Else
            UserNameLoggedInLabel.Text = Login.txtUserName.Text    'if user puts in a user name then user name on app is the one of the login text box
        End If
        StartButton.Enabled = True                                    'Start button enabled
        ButtonNext.Enabled = False                                    'Next button disabled until start button clicked then enabled

        Me.WindowState = FormWindowState.Maximized                  'Maximizes the window on opening          
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub
    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False                                  'Start button disabled
        ' The comparison is on text, so " 45" or "045" counts as wrong and an empty box counts as
        ' a mistake. CorrectAnswerTextBox still holds the answer to the problem on screen here,
        ' because the new problem is set only at the end of this handler.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then  'If User types in the correct answer textbox then score is added 1 else incorrect answers is added
            ' With late binding the text is turned into a number, 1 is added and the sum is stored
            ' back as text, e.g. "7" becomes "8".
            IAmScore.Text += 1
        Else
            IncorrectAnswers.Text += 1
            ' WaitToComplete keeps this handler from returning until the sound has finished.
            My.Computer.Audio.Play(My.Resources.Resources.Randomize24, AudioPlayMode.WaitToComplete)     'plays WRONG wav file
        End If

        ' These checks match the exact text, so each picture appears only on the click that brings
        ' the count to that number.
        If IncorrectAnswers.Text = "1" Then                 'If incorrect = user gets 1 set wrong pictures are shown
            PictureBox1.Show()
        End If
        If IncorrectAnswers.Text = "2" Then                 'If incorrect = user gets 2 set wrong pictures are shown
            PictureBox2.Show()
        End If
        If IncorrectAnswers.Text = "3" Then                 'If incorrect = user gets 3 set wrong pictures are shown
            PictureBox3.Show()
        End If
        If IncorrectAnswers.Text = "4" Then                 'If incorrect = user gets 4 set wrong pictures are shown
            PictureBox4.Show()
        End If
        If IncorrectAnswers.Text = "5" Then                 'If incorrect = user gets 5 set wrong pictures are shown, practice screen is shown and current screen is hidden
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Hide()
        End If
        ' Both 40 checks compare text, so the score must reach exactly "40".
        If IAmScore.Text = "40" Then                        'If users score = 40 then timer is stopped, next button is disabled and start button is disabled
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
        End If
        If IAmScore.Text = "40" Then                        'If users score is = 40 then Sapi speaks saying "u have passed", a message is shown, level 6 is shown and current screen is hidden
            Dim objVoice As Object
            objVoice = CreateObject("Sapi.Spvoice")
            Dim myText As String = "u have passed"
            Dim myNumbr As String = "5"
            objVoice.Speak(myText)
            ' MsgBox blocks until it is closed, so Level6 appears only after the child dismisses
            ' it.
            MsgBox("Level complete please go to next level")
            Level6.Show()
            Hide()
        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text    '  corect answer text box = label 1 * label 3

        ' Random.Next leaves out its upper bound, so Label1 runs 35 to 79 and Label3 runs 1 to 33.
        ' The difference is always between 2 (35 - 33) and 78 (79 - 1), never negative.
        Label1.Text = MyRand.Next(35, 80).ToString              'Label one random number between 35 & 80
        Label3.Text = MyRand.Next(1, 34).ToString               'Label 3 random number between 1 & 34

        ' Both label texts are turned into numbers before subtracting, e.g. "62" - "17" gives
        ' "45".
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text    '  corect answer text box = label 1 -(minus) label 3
        UserAnswerTextBox.Text = ""                         'User answer text box is blank


    End Sub


    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False                               'Timer text box (text box) disabled
        Timer1.Start()                                              'Timer started
        ButtonNext.Enabled = True                                   'Next button enabled
        StartButton.Enabled = False                                 'Start button disabled
        Label1.Text = MyRand.Next(35, 80).ToString                  'Randomly generates numbers between 35 & 80
        Label3.Text = MyRand.Next(1, 34).ToString                   'Randomly generates numbers between 1 & 34
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text       '  corect answer text box = label 1 -(minus) label 3


    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' With a 1000 ms interval, 170 ticks make the limit about 170 seconds. The text must reach
        ' exactly "0" for the timer to stop.
        TimerTextBox1.Text -= 1                                     'Every time timer tick time is subtracted by one= 169....etc
        If TimerTextBox1.Text = "0" Then                            'if timer = 0 then timer stops,Next button disabled,  text box appears saying "Sorry time is up"
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry time is up")                              'Displays message- "sorry time is up"

        End If
    End Sub


    Private Sub IncorrectAnswers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncorrectAnswers.Click

    End Sub

    ''' <summary>
    ''' Reset sets no new problem; Start does that when it is clicked again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = ("0")                                      'reset button resets score =0
        IncorrectAnswers.Text = ("0")                              'reset button resets incorrect answers =0
        ' This must match the starting text set for TimerTextBox1 in the designer.
        TimerTextBox1.Text = ("170")                                 'reset button resets timer to 170

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

        Timer1.Stop()                                               'Timer stops
        StartButton.Enabled = True                                 'Start button enabled
        ButtonNext.Enabled = False                                 'Next button disabled
    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.Close()                                                'Close screen(current screen)
        Level2.Close()                                            'Close screen (level2 screen)
        Level3.Close()                                            'Close screen (level3 screen)
        Level4.Close()                                            'Close screen (level4 screen)
        Level5.Close()                                            'Close screen (level5 screen)
        Level6.Close()                                            'Close screen (level6 screen)
        Level7.Close()                                            'Close screen (level7 screen)
        Level8.Close()                                            'Close screen (level8 screen)
        Level9.Close()                                            'Close screen (level9 screen)
        Level10.Close()                                           'Close screen (level10 screen)
        Master1.Close()                                           'Close screen (Master1 screen)
        Master2.Close()                                           'Close screen (Master2 screen)
        Level1_40.Close()                                           'Close screen (Level1_40 screen)
        Level2_40.Close()                                           'Close screen (Level2_40 screen)
        Level3_40.Close()                                           'Close screen (Level3_40 screen)
        Level4_40.Close()                                           'Close screen (Level4_40 screen)
    End Sub
End Class
