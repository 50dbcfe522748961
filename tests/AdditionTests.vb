''' <summary>
''' Drives the addition menus and levels by clicking controls and firing timer ticks by hand, then
''' checks what the forms show, say and open. Every test runs inside Ui.Run and reads back spoken
''' text with Ui.Said and message boxes with Ui.Messages. AnswerRight reads the two numbers off a
''' level by control name and types their sum, so one helper serves any level form. A level is
''' started with StartButton before answers are typed. Twenty right answers finish it, five wrong
''' ones send the pupil to practice, and the countdown ends the round at zero.
''' </summary>
Public Class AdditionTests
    ''' <summary>Types the true sum of the two numbers shown, as a pupil would, and presses Next.</summary>
    Private Sub AnswerRight(level As Form)
        ' Controls are looked up by name, so the helper works on any level passed as a plain Form.
        ' With Label1 showing 3 and Label3 showing 2 it types 5, and CInt throws if either label
        ' is not a whole number.
        Dim c = level.Controls
        c("UserAnswerTextBox").Text = (CInt(c("Label1").Text) + CInt(c("Label3").Text)).ToString
        Ui.Click(c("ButtonNext"))
    End Sub

    ''' <summary>
    ''' Each of the two clicks speaks, so the spoken list holds exactly the two link phrases in
    ''' click order.
    ''' </summary>
    <Fact>
    Public Sub MainMenuSpeaksAndOpensTheAdditionMenuWhoseLabelSpeaksAndOpensALevel()
        Ui.Run(Sub()
                   Ui.Forms.MathsForAll.Show()
                   Ui.Click(Ui.Forms.MathsForAll.Label1)
                   Assert.True(Ui.Forms.Additionvb.Visible)
                   Ui.Click(Ui.Forms.Additionvb.Label3)
                   Assert.True(Ui.Forms.Addition3.Visible)
                   Assert.Equal({"Practice addition", "Addition up to three"}, Ui.Said())
               End Sub)
    End Sub

    ''' <summary>
    ''' Nineteen right answers leave the level open with a score of 19. Only the twentieth shows the
    ''' completion message, hides Addition3 and opens Addition4, so the pass mark is exactly twenty.
    ''' </summary>
    <Fact>
    Public Sub TwentyRightAnswersPassTheLevelAndOpenTheNext()
        Ui.Run(Sub()
                   Dim level = Ui.Forms.Addition3
                   level.Show()
                   Ui.Click(level.StartButton)
                   For i = 1 To 19
                       AnswerRight(level)
                   Next
                   Assert.Equal("19", level.IAmScore.Text)
                   Assert.Equal("0", level.IncorrectAnswers.Text)
                   Assert.True(level.Visible)
                   AnswerRight(level)
                   Assert.Equal({"Level complete please go to next level"}, Ui.Messages())
                   Assert.False(level.Visible)
                   Assert.True(Ui.Forms.Addition4.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' The levels have different types, so the array is typed as Form and their controls are
    ''' reached by name. With labels 3 and 2 the right answer is 5, not the text 32, so a score of 2
    ''' after two answers shows each level checks against the numeric sum.
    ''' </summary>
    <Fact>
    Public Sub EachLevelThatJoinedTheNumbersAsTextNowTakesTheirSum()
        Ui.Run(Sub()
                   For Each level As Form In {Ui.Forms.Addition6, Ui.Forms.Addition7, Ui.Forms.Addition10, Ui.Forms.Addition14}
                       level.Show()
                       Ui.Click(level.Controls("StartButton"))
                       AnswerRight(level)
                       AnswerRight(level)
                       Assert.Equal("2", level.Controls("IAmScore").Text)
                   Next
               End Sub)
    End Sub

    ''' <summary>
    ''' Label9 to Label12 stay hidden until the matching mistake. After four mistakes Label13 is
    ''' still hidden and the clock still runs, and the fifth mistake stops the clock, hides the
    ''' level and opens PracticeMakesPerfect.
    ''' </summary>
    <Fact>
    Public Sub EachMistakeShowsACrossAndTheFifthSendsThePupilToPractice()
        Ui.Run(Sub()
                   Dim level = Ui.Forms.Addition10
                   Dim crosses = {level.Label9, level.Label10, level.Label11, level.Label12}
                   level.Show()
                   Ui.Click(level.StartButton)
                   For i = 0 To 3
                       Assert.False(crosses(i).Visible)
                       level.UserAnswerTextBox.Text = "wrong"
                       Ui.Click(level.ButtonNext)
                       Assert.True(crosses(i).Visible)
                   Next
                   Assert.False(level.Label13.Visible)
                   Assert.True(level.Timer1.Enabled)
                   level.UserAnswerTextBox.Text = "wrong"
                   Ui.Click(level.ButtonNext)
                   Assert.Equal("5", level.IncorrectAnswers.Text)
                   Assert.False(level.Timer1.Enabled)
                   Assert.False(level.Visible)
                   Assert.True(Ui.Forms.PracticeMakesPerfect.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheCountdownEndsTheRoundAtZero()
        Ui.Run(Sub()
                   Dim level = Ui.Forms.Addition10
                   level.Show()
                   Ui.Click(level.StartButton)
                   Ui.Tick(level.Timer1, 89)
                   Assert.Equal("1", level.TimerTextBox1.Text)
                   Assert.Empty(Ui.Messages())
                   Ui.Tick(level.Timer1)
                   Assert.Equal("0", level.TimerTextBox1.Text)
                   Assert.Equal({"Sorry you run out of time"}, Ui.Messages())
                   Assert.False(level.Timer1.Enabled)
                   Assert.False(level.ButtonNext.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetPutsScoresClockAndCrossesBack()
        Ui.Run(Sub()
                   Dim level = Ui.Forms.Addition10
                   level.Show()
                   Ui.Click(level.StartButton)
                   AnswerRight(level)
                   level.UserAnswerTextBox.Text = "wrong"
                   Ui.Click(level.ButtonNext)
                   Ui.Tick(level.Timer1, 3)
                   Ui.Click(level.Button1)
                   Assert.Equal("0", level.IAmScore.Text)
                   Assert.Equal("0", level.IncorrectAnswers.Text)
                   Assert.Equal("90", level.TimerTextBox1.Text)
                   Assert.False(level.Label9.Visible)
                   Assert.False(level.Timer1.Enabled)
                   Assert.True(level.StartButton.Enabled)
                   Assert.False(level.ButtonNext.Enabled)
                   ' Addition24 is checked too: Reset after Start there also leaves Next disabled.
                   Ui.Forms.Addition24.Show()
                   Ui.Click(Ui.Forms.Addition24.StartButton)
                   Ui.Click(Ui.Forms.Addition24.Button1)
                   Assert.False(Ui.Forms.Addition24.ButtonNext.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub HavingHadEnoughHidesEveryAdditionFormAndTheMenu()
        Ui.Run(Sub()
                   Dim f = Ui.Forms
                   Dim others As Form() = {f.Addition3, f.Addition11, f.Addition34, f.Addition4000}
                   For Each level In others
                       level.Show()
                   Next
                   ' Addition10's Load hides the other levels, so they are shown again after it.
                   f.Addition10.Show()
                   For Each level In others
                       level.Show()
                   Next
                   ' Every form in both arrays is visible before Label16 is clicked, so each one
                   ' found hidden afterwards was hidden by that click.
                   Dim open As Form() = {f.Additionvb, f.AddingGame, f.MultipleChoiceAddition40, f.Addition10}
                   For Each form In open
                       form.Show()
                   Next
                   Ui.Click(f.Addition10.Label16)
                   For Each form In others.Concat(open)
                       ' The form's name is the assertion message, so a failure names the form
                       ' that stayed open.
                       Assert.False(form.Visible, form.Name)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub AdditionTablesChartOpensTheGridOfSums()
        Ui.Run(Sub()
                   Ui.Forms.Addition10.Show()
                   Ui.Click(Ui.Forms.Addition10.Label14)
                   Dim chart = Ui.Forms.AdditionTable
                   Assert.True(chart.Visible)
                   Assert.Equal(225, chart.Controls.OfType(Of Button)().Count())
                   Assert.Equal("11", chart.Button2.Text)
                   Assert.True(chart.PictureBox6.Visible)
               End Sub)
    End Sub
End Class
