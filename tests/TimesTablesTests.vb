''' <summary>
''' Drives the times tables forms the same way as the subtraction tests. It covers the menu path and
''' its spoken lines, completing a level after twenty right answers, the picture shown for each
''' mistake, the countdown and the reset button. It also checks the number range that each tables
''' form from 3 to 17 draws from. The Answer helper types either the form's own correct answer or a
''' wrong one, then presses Next.
''' </summary>
Public Class TimesTablesTests
    Private Shared Sub Answer(level As Form, right As Boolean)
        ' Unlike the subtraction helper, this copies CorrectAnswerTextBox without checking it, so
        ' the range test checks the product separately; "x" serves as an answer that no product
        ' equals.
        level.Controls("UserAnswerTextBox").Text = If(right, level.Controls("CorrectAnswerTextBox").Text, "x")
        Ui.Click(level.Controls("ButtonNext"))
    End Sub

    <Fact>
    Public Sub MenuOpensALevelThatSpeaksAndTheBackLabelClosesIt()
        Ui.Run(Sub()
                   Ui.Forms.MathsForAll.Show()
                   ' Label4 on the main menu opens Multiplication, and Label3 there opens
                   ' TimesTable4, each speaking its title.
                   Ui.Click(Ui.Forms.MathsForAll.Label4)
                   Assert.True(Ui.Forms.Multiplication.Visible)
                   Ui.Click(Ui.Forms.Multiplication.Label3)
                   Assert.True(Ui.Forms.TimesTable4.Visible)
                   Assert.Equal({"Multiplication", "Times tables up to four"}, Ui.Said())
                   Ui.Click(Ui.Forms.TimesTable4.Label8)
                   Assert.False(Ui.Forms.TimesTable4.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub TwentyRightAnswersCompleteTheLevelTickItsBoxAndOpenTheNext()
        Ui.Run(Sub()
                   Dim level = Ui.Forms.TimesTable4
                   level.Show()
                   Ui.Click(level.StartButton)
                   For i = 1 To 20
                       Answer(level, True)
                   Next
                   Assert.Equal({"Level complete please go to next level"}, Ui.Messages())
                   ' Completing the level ticks CheckBox2 on it, and the next form, TimesTables5,
                   ' opens with CheckBox2 ticked as well.
                   Assert.True(level.CheckBox2.Checked)
                   Assert.False(level.Visible)
                   Assert.True(Ui.Forms.TimesTables5.Visible)
                   Assert.True(Ui.Forms.TimesTables5.CheckBox2.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachMistakeShowsAPictureAndTheFifthShowsPracticeMakesPerfect()
        Ui.Run(Sub()
                   Dim level = Ui.Forms.TimesTable4
                   level.Show()
                   Ui.Click(level.StartButton)
                   Answer(level, True)
                   ' PictureBox1 to PictureBox4 appear one per mistake, while PictureBox5 stays
                   ' hidden through the first four mistakes.
                   Dim pictures = {level.PictureBox1, level.PictureBox2, level.PictureBox3, level.PictureBox4}
                   For i = 0 To 3
                       Answer(level, False)
                       Assert.True(pictures(i).Visible)
                       Assert.False(level.PictureBox5.Visible)
                   Next
                   ' The right answer given before the mistakes is still counted, so mistakes do
                   ' not lower the score.
                   Assert.Equal("1", level.IAmScore.Text)
                   Answer(level, False)
                   Assert.Equal("5", level.IncorrectAnswers.Text)
                   Assert.False(level.Timer1.Enabled)
                   Assert.False(level.Visible)
                   Assert.True(Ui.Forms.PracticeMakesPerfect.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub CountdownReachingZeroDisablesNext()
        Ui.Run(Sub()
                   Dim level = Ui.Forms.TimesTable4
                   level.Show()
                   Ui.Click(level.StartButton)
                   Assert.True(level.Timer1.Enabled)
                   ' The countdown matches the subtraction levels: from 90, Next stays enabled
                   ' after 89 ticks, and the 90th tick disables it and stops Timer1.
                   Ui.Tick(level.Timer1, 89)
                   Assert.True(level.ButtonNext.Enabled)
                   Ui.Tick(level.Timer1)
                   Assert.Equal("0", level.TimerTextBox1.Text)
                   Assert.False(level.ButtonNext.Enabled)
                   Assert.False(level.Timer1.Enabled)
                   Assert.Equal({"Sorry you run out of time"}, Ui.Messages())
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetPutsTheCountersClockAndPicturesBack()
        Ui.Run(Sub()
                   Dim level = Ui.Forms.TimesTable4
                   level.Show()
                   Ui.Click(level.StartButton)
                   Answer(level, True)
                   Answer(level, False)
                   ' Three ticks after a right and a wrong answer mean that score, mistakes and
                   ' clock all differ from their start before Button1 is clicked.
                   Ui.Tick(level.Timer1, 3)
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
    Public Sub LevelsThreeToSeventeenDrawWithinTheirStatedRange()
        Ui.Run(Sub()
                   Dim f = Ui.Forms
                   Dim levels As Form() = {f.TimesTables3, f.TimesTable4, f.TimesTables5, f.TimesTables6, f.TimesTables7,
                       f.TimesTables8, f.TimesTables9, f.TimesTables10, f.TimesTables11, f.TimesTables12, f.TimesTables13,
                       f.TimesTables14, f.TimesTables15, f.TimesTables16, f.TimesTables17}
                   For n = 3 To 17
                       Dim level = levels(n - 3)
                       ' Each form's title names its upper bound, tying levels(n - 3) to n; for
                       ' example, n = 5 is TimesTables5.
                       Assert.Equal("Times Tables Any 1 Number Up To " & n, level.Text)
                       level.Show()
                       Ui.Click(level.Controls("StartButton"))
                       ' Only 19 answers are given, because a twentieth right answer would
                       ' complete the level and open the next form.
                       For i = 1 To 19
                           For Each name In {"Label1", "Label3"}
                               Dim drawn = CInt(level.Controls(name).Text)
                               ' Both factors must lie from 0 to n inclusive; for n = 3, only 0,
                               ' 1, 2 or 3 pass.
                               Assert.True(drawn >= 0 AndAlso drawn <= n, level.Name & " drew " & drawn)
                           Next
                           Assert.Equal(CStr(CInt(level.Controls("Label1").Text) * CInt(level.Controls("Label3").Text)),
                                        level.Controls("CorrectAnswerTextBox").Text)
                           Answer(level, True)
                       Next
                       level.Hide()
                   Next
               End Sub)
    End Sub
End Class
