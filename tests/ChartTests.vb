''' <summary>
''' Opens the talking times-table chart from the main menu and from Multiplication, clicks its fact
''' buttons and practice links, and checks what is spoken and which forms stay showing. Each
''' button's text reads "a x b = c", and a click speaks the same text with " x " read as " times ".
''' The practice links speak their own label text, open the matching practice form and hide the
''' chart.
''' </summary>
Public Class ChartTests
    <Fact>
    Public Sub AFactIsSpokenFromTheChartOpenedFromTheMainMenu()
        Ui.Run(Sub()
                   Ui.Forms.MathsForAll.Show()
                   Ui.Click(Ui.Forms.MathsForAll.Label7)
                   Dim chart = Ui.Forms.TimesTablesChart
                   Assert.True(chart.Visible)
                   ' Button names do not follow the order of the facts, so each button is checked
                   ' by its text before it is clicked.
                   Assert.Equal("12 x 4 = 48", chart.Button107.Text)
                   Ui.Click(chart.Button107)
                   Assert.Equal("3 x 7 = 21", chart.Button31.Text)
                   Ui.Click(chart.Button31)
                   Assert.Equal({"12 times 4 = 48", "3 times 7 = 21"}, Ui.Said())
               End Sub)
    End Sub

    <Fact>
    Public Sub ThePracticeLinksSpeakOpenTheirFormAndHideTheChart()
        Ui.Run(Sub()
                   Dim chart = Ui.Forms.TimesTablesChart
                   chart.Show()
                   ' Each link is clicked with the chart freshly shown, so the chart being hidden
                   ' afterwards comes from that click.
                   Ui.Click(chart.Label6)
                   Assert.True(Ui.Forms.Addition3.Visible)
                   Assert.False(chart.Visible)
                   chart.Show()
                   Ui.Click(chart.Label5)
                   Assert.True(Ui.Forms.Multiplication.Visible)
                   Assert.False(chart.Visible)
                   ' Multiplication's Load closes the chart, so the next one is a new default instance.
                   chart = Ui.Forms.TimesTablesChart
                   chart.Show()
                   Ui.Click(chart.Label4)
                   Assert.True(Ui.Forms.Subtraction.Visible)
                   Assert.False(chart.Visible)
                   ' The spoken phrases are exactly the link labels, so changing a label's text
                   ' changes what is said.
                   Assert.Equal({"Practice addition", "Practice Multiplication", "Practice Subtraction"}, Ui.Said())
                   Assert.Equal({"Practice addition", "Practice Multiplication", "Practice Subtraction"},
                                {chart.Label6.Text, chart.Label5.Text, chart.Label4.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub ThePictureOnTheMenuAndOnMultiplicationOpenTheChartAgain()
        Ui.Run(Sub()
                   Ui.Forms.MathsForAll.Show()
                   Ui.Click(Ui.Forms.MathsForAll.PictureBox2)
                   Assert.True(Ui.Forms.TimesTablesChart.Visible)
                   Ui.Forms.Multiplication.Show()
                   ' Showing Multiplication leaves the chart hidden, so the later Visible comes
                   ' from the picture click.
                   Assert.False(Ui.Forms.TimesTablesChart.Visible)
                   Ui.Click(Ui.Forms.Multiplication.PictureBox1)
                   Assert.True(Ui.Forms.TimesTablesChart.Visible)
                   ' Two openings of the chart record only one welcome line.
                   Assert.Equal({"Welcome to my talking times table chart"}, Ui.Said())
               End Sub)
    End Sub

    ''' <summary>
    ''' Each click must add exactly one spoken line equal to the button text with " x " read as "
    ''' times ", e.g. "3 x 7 = 21" becomes "3 times 7 = 21".
    ''' </summary>
    <Fact>
    Public Sub EveryFactFromOneTimesOneToTwelveTimesTwelveHasAButtonThatSpeaksIt()
        Ui.Run(Sub()
                   Dim chart = Ui.Forms.TimesTablesChart
                   Dim shown As New List(Of String)
                   For Each button In chart.Controls.OfType(Of Button)()
                       Ui.Click(button)
                       shown.Add(button.Text)
                       Assert.Equal(button.Text.Replace(" x ", " times "), Ui.Said().Last())
                   Next
                   ' Equal counts show that no click spoke twice or stayed silent.
                   Assert.Equal(shown.Count, Ui.Said().Count)
                   For a = 1 To 12
                       For b = 1 To 12
                           Assert.Contains(a & " x " & b & " = " & a * b, shown)
                       Next
                   Next
                   ' All 144 products from 1 x 1 to 12 x 12 are present and there are 144 buttons,
                   ' so no fact is missing or repeated.
                   Assert.Equal(144, shown.Count)
               End Sub)
    End Sub
End Class
