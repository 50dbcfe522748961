''' <summary>
''' Drives the subtraction menu and its level forms by clicks, timer ticks and typed answers. It
''' then checks form state, the spoken lines that Ui.Said collects, and the message box texts that
''' Ui.Messages records. Each test runs in its own Ui.Run, so it starts from new default form
''' instances. The Answer helper is the shared way to play a level, and it checks each question
''' before typing. The tests trace the chain of levels from Level1 to Level10, the forty-question
''' levels into Level6, and Level10 through Master1 to Master2, along with mistakes, the countdown,
''' reset and the closing link.
''' </summary>
Public Class SubtractionTests
    ''' <summary>Answers the question on screen, after checking it is a true, positive difference.</summary>
    Private Sub Answer(level As Form, times As Integer, right As Boolean)
        For i = 1 To times
            ' Label1 minus Label3 is the question; for 9 and 4 the difference is 5, and the form's
            ' CorrectAnswerTextBox must already hold "5".
            Dim difference = CInt(level.Controls("Label1").Text) - CInt(level.Controls("Label3").Text)
            Assert.True(difference > 0, level.Name & " asks for a difference below one")
            Assert.Equal(CStr(difference), level.Controls("CorrectAnswerTextBox").Text)
            ' A wrong answer is typed as -1, which can never match because the difference was just
            ' checked to be positive.
            level.Controls("UserAnswerTextBox").Text = If(right, CStr(difference), "-1")
            Ui.Click(level.Controls("ButtonNext"))
        Next
    End Sub

    <Fact>
    Public Sub MenuSpeaksEachLevelAndOpensIt()
        Ui.Run(Sub()
                   Ui.Forms.MathsForAll.Show()
                   Ui.Click(Ui.Forms.MathsForAll.Label13)
                   ' Opening the menu speaks only the topic name, so exactly one spoken line is
                   ' expected.
                   Assert.Equal({"Subtraction"}, Ui.Said())
                   Assert.True(Ui.Forms.Subtraction.Visible)
                   Dim names = {"Level1", "Level2", "Level3", "Level4", "Level5", "Level6", "Level7", "Level8", "Level9",
                                "Level10", "Master1", "Master2", "Level1_40", "Level2_40", "Level3_40", "Level4_40", "Level5_40"}
                   For i = 0 To names.Length - 1
                       ' Level labels start at Label2, so names(i) sits on Label(i + 2); every
                       ' click speaks one more line, giving the topic plus i + 1 level names.
                       Ui.Click(Ui.Forms.Subtraction.Controls("Label" & (i + 2)))
                       Assert.Equal(i + 2, Ui.Said().Count)
                       ' Reads the default instance by its property name, because the level names
                       ' exist here only as strings.
                       Dim level = DirectCast(Ui.Forms.GetType().GetProperty(names(i)).GetValue(Ui.Forms), Form)
                       Assert.True(level.Visible, names(i))
                   Next
                   ' Said(0) is the topic, so Said(6) belongs to names(5), Level6, and Said(15)
                   ' belongs to names(14), Level3_40.
                   Assert.Equal("Level six", Ui.Said()(6))
                   Assert.Equal("Level three with forty questions", Ui.Said()(15))
               End Sub)
    End Sub

    <Fact>
    Public Sub TwentyRightPassesEachLevelOnAndStartClosesTheLevelTwoBelow()
        Ui.Run(Sub()
                   ' Each entry is a function, so the default instance is read when it is needed
                   ' rather than captured before the chain starts.
                   Dim levels As Func(Of Form)() = {Function() Ui.Forms.Level1, Function() Ui.Forms.Level2, Function() Ui.Forms.Level3,
                       Function() Ui.Forms.Level4, Function() Ui.Forms.Level5, Function() Ui.Forms.Level6, Function() Ui.Forms.Level7,
                       Function() Ui.Forms.Level8, Function() Ui.Forms.Level9, Function() Ui.Forms.Level10}
                   levels(0)().Show()
                   For i = 0 To 8
                       ' From Level3 on, pressing Start is expected to dispose the form two levels
                       ' below; for example, Level3 disposes Level1.
                       Dim level = levels(i)(), below = If(i >= 2, levels(i - 2)(), Nothing)
                       Ui.Click(level.Controls("StartButton"))
                       If below IsNot Nothing Then Assert.True(below.IsDisposed, level.Name & " keeps " & below.Name)
                       ' Nineteen right answers must leave the next level hidden; the twentieth
                       ' opens it.
                       Answer(level, 19, True)
                       Assert.False(levels(i + 1)().Visible)
                       Answer(level, 1, True)
                       Assert.True(levels(i + 1)().Visible, level.Name & " does not open the next level")
                       Assert.False(level.Visible)
                       ' Each pass speaks one line, so after i + 1 passes the count is i + 1.
                       Assert.Equal(i + 1, Ui.Said().Count)
                   Next
                   Assert.All(Ui.Said(), Sub(line) Assert.Equal("u have passed", line))
                   Assert.All(Ui.Messages(), Sub(text) Assert.Equal("Level complete please go to next level", text))
               End Sub)
    End Sub

    <Fact>
    Public Sub FortyRightPassesEach40QuestionLevelOnUpToLevel6()
        Ui.Run(Sub()
                   Dim levels As Func(Of Form)() = {Function() Ui.Forms.Level1_40, Function() Ui.Forms.Level2_40,
                       Function() Ui.Forms.Level3_40, Function() Ui.Forms.Level4_40, Function() Ui.Forms.Level5_40, Function() Ui.Forms.Level6}
                   levels(0)().Show()
                   ' Forty-question levels start their countdown at 170 rather than the 90 seen on
                   ' Level6.
                   Assert.Equal("170", levels(0)().Controls("TimerTextBox1").Text)
                   ' Stops at 4, so the last step checked is Level5_40 opening Level6.
                   For i = 0 To 4
                       Dim level = levels(i)()
                       Ui.Click(level.Controls("StartButton"))
                       Answer(level, 39, True)
                       Assert.False(levels(i + 1)().Visible, level.Name & " passes before 40")
                       Answer(level, 1, True)
                       Assert.True(levels(i + 1)().Visible, level.Name & " does not open the next level")
                       Assert.False(level.Visible)
                   Next
                   Assert.Equal(5, Ui.Said().Count)
                   Assert.Equal(5, Ui.Messages().Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub MastersFollowLevel10AndMaster2EndsTheChain()
        Ui.Run(Sub()
                   Ui.Forms.Level10.Show()
                   Ui.Click(Ui.Forms.Level10.StartButton)
                   Answer(Ui.Forms.Level10, 20, True)
                   Assert.True(Ui.Forms.Master1.Visible)
                   Ui.Click(Ui.Forms.Master1.StartButton)
                   Answer(Ui.Forms.Master1, 20, True)
                   Assert.False(Ui.Forms.Master1.Visible)
                   Assert.True(Ui.Forms.Master2.Visible)
                   Ui.Click(Ui.Forms.Master2.StartButton)
                   Answer(Ui.Forms.Master2, 20, True)
                   ' Master2 opens no further form; finishing it disables Next, stops Timer1,
                   ' shows a third message and adds no spoken line.
                   Assert.False(Ui.Forms.Master2.ButtonNext.Enabled)
                   Assert.False(Ui.Forms.Master2.Timer1.Enabled)
                   Assert.Equal({"u have passed", "u have passed"}, Ui.Said())
                   Assert.Equal(3, Ui.Messages().Count)
                   Assert.StartsWith("Level complete you have beaten the system", Ui.Messages()(2))
               End Sub)
    End Sub

    <Fact>
    Public Sub EachMistakeShowsAPictureAndTheFifthSendsThePupilToPractise()
        Ui.Run(Sub()
                   For Each level As Form In {Ui.Forms.Level6, Ui.Forms.Level10}
                       ' Hidden first, so the check for Level10 cannot pass on the window that
                       ' Level6 opened.
                       Ui.Forms.PracticeMakesPerfect.Hide()
                       level.Show()
                       Ui.Click(level.Controls("StartButton"))
                       ' One right answer before the mistakes shows that the score of 1 survives
                       ' all five mistakes.
                       Answer(level, 1, True)
                       For mistakes = 1 To 4
                           Answer(level, 1, False)
                           Assert.Equal(CStr(mistakes), level.Controls("IncorrectAnswers").Text)
                           Assert.True(level.Controls("PictureBox" & mistakes).Visible)
                           ' Mistake n shows PictureBox n, while PictureBox n + 1 stays hidden.
                           Assert.False(level.Controls("PictureBox" & (mistakes + 1)).Visible)
                       Next
                       Answer(level, 1, False)
                       Assert.True(Ui.Forms.PracticeMakesPerfect.Visible, level.Name)
                       Assert.False(level.Visible)
                       Assert.Equal("1", level.Controls("IAmScore").Text)
                   Next
                   Assert.False(Ui.Forms.Level6.Timer1.Enabled)
                   Assert.False(Ui.Forms.Level10.Timer1.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub CountdownEndsTheLevelAtZero()
        Ui.Run(Sub()
                   Dim level = Ui.Forms.Level6
                   level.Show()
                   Ui.Click(level.StartButton)
                   ' From 90, 89 ticks leave 1, and the next tick reaches 0, which ends the level.
                   Ui.Tick(level.Timer1, 89)
                   Assert.Equal("1", level.TimerTextBox1.Text)
                   Assert.True(level.ButtonNext.Enabled)
                   Assert.Empty(Ui.Messages())
                   Ui.Tick(level.Timer1)
                   Assert.Equal("0", level.TimerTextBox1.Text)
                   Assert.False(level.ButtonNext.Enabled)
                   Assert.False(level.Timer1.Enabled)
                   Assert.Equal({"Sorry you run out of time"}, Ui.Messages())
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetPutsTheLevelBackToItsStart()
        Ui.Run(Sub()
                   Dim level = Ui.Forms.Level6
                   level.Show()
                   Ui.Click(level.StartButton)
                   Answer(level, 1, True)
                   Answer(level, 1, False)
                   ' A right answer, a mistake and five ticks move every counter before Button1
                   ' resets them.
                   Ui.Tick(level.Timer1, 5)
                   Ui.Click(level.Button1)
                   Assert.Equal("0", level.IAmScore.Text)
                   Assert.Equal("0", level.IncorrectAnswers.Text)
                   Assert.Equal("90", level.TimerTextBox1.Text)
                   Assert.False(level.PictureBox1.Visible)
                   Assert.False(level.Timer1.Enabled)
                   Assert.True(level.StartButton.Enabled)
                   Assert.False(level.ButtonNext.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub LinkClosesTheLevels()
        Ui.Run(Sub()
                   Dim open As Form() = {Ui.Forms.Level5, Ui.Forms.Level6, Ui.Forms.Level7, Ui.Forms.Master2}
                   For Each level In open
                       level.Show()
                   Next
                   ' The link on Level6 disposes every open level form here, not only its own.
                   Ui.Click(Ui.Forms.Level6.LinkLabel1)
                   Assert.All(open, Sub(level) Assert.True(level.IsDisposed, level.Name))
               End Sub)
    End Sub
End Class
