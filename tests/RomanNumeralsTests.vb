''' <summary>
''' Checks the Roman numerals form: each number button writes its numeral into TextBox1 and speaks
''' the number, and the form greets the name typed into Login. Numeral computes the expected numeral
''' for any number, so every button can be checked against it.
''' </summary>
Public Class RomanNumeralsTests
    <Fact>
    Public Sub ANumberButtonShowsItsNumeralAndSpeaksTheNumber()
        Ui.Run(Sub()
                   Ui.Forms.MathsForAll.Show()
                   Ui.Click(Ui.Forms.MathsForAll.Label11)
                   Dim form = Ui.Forms.RomanNumerals
                   Assert.True(form.Visible)
                   Dim seen As New List(Of String)
                   ' Button names do not all match their numbers: Button115 shows CD for 400 and
                   ' Button109 shows M for 1000.
                   For Each button In {form.Button4, form.Button9, form.Button14, form.Button40, form.Button90,
                                       form.Button106, form.Button115, form.Button109}
                       Ui.Click(button)
                       seen.Add(form.TextBox1.Text)
                   Next
                   Assert.Equal({"IV", "IX", "XIV", "XL", "XC", "CVI", "CD", "M"}, seen)
                   Assert.Equal({"Roman Numerals", "4", "9", "14", "40", "90", "106", "400", "1000"}, Ui.Said())
               End Sub)
    End Sub

    <Fact>
    Public Sub TheTipSpeaksTheInstructions()
        Ui.Run(Sub()
                   ' Label5 is clicked without showing the form first.
                   Ui.Click(Ui.Forms.RomanNumerals.Label5)
                   Assert.Equal({"The idea is to guess what the roman numeral is then click on a number and see if you are right"}, Ui.Said())
               End Sub)
    End Sub

    <Fact>
    Public Sub TheFormGreetsThePupilByNameOnlyWhenOneWasTyped()
        Ui.Run(Sub()
                   Ui.Forms.RomanNumerals.Show()
                   ' With no name typed, the label keeps the text Label15. The name is read from
                   ' Login when the form is shown, so the form is closed and shown again after
                   ' typing.
                   Assert.Equal("Label15", Ui.Forms.RomanNumerals.UserNameLoggedInLabel.Text)
                   Ui.Forms.RomanNumerals.Close()
                   Ui.Forms.Login.txtUserName.Text = "Anna"
                   Ui.Forms.RomanNumerals.Show()
                   Assert.Equal("Anna", Ui.Forms.RomanNumerals.UserNameLoggedInLabel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub EveryNumberButtonShowsTheNumeralOfItsNumberAndSpeaksIt()
        Ui.Run(Sub()
                   Dim form = Ui.Forms.RomanNumerals
                   ' Each button's text is its number, which feeds both Numeral and the
                   ' spoken-line check.
                   Dim buttons = form.Controls.OfType(Of Button)().ToList()
                   For Each button In buttons
                       Ui.Click(button)
                       Assert.Equal(Numeral(CInt(button.Text)), form.TextBox1.Text)
                       Assert.Equal(button.Text, Ui.Said().Last())
                   Next
                   ' One spoken line per click, from 117 buttons in all.
                   Assert.Equal(117, buttons.Count)
                   Assert.Equal(117, Ui.Said().Count)
               End Sub)
    End Sub

    ''' <summary>
    ''' Builds the numeral greedily by taking the largest value that still fits and repeating it,
    ''' while the two-letter entries cover the subtractive forms. For 14, 10 gives X and leaves 4,
    ''' then 4 gives IV, so XIV. Zero or a negative number gives an empty string.
    ''' </summary>
    Private Shared Function Numeral(number As Integer) As String
        Dim values = {1000, 900, 500, 400, 100, 90, 50, 40, 10, 9, 5, 4, 1}
        Dim letters = {"M", "CM", "D", "CD", "C", "XC", "L", "XL", "X", "IX", "V", "IV", "I"}
        Numeral = ""
        For i = 0 To values.Length - 1
            While number >= values(i)
                Numeral &= letters(i)
                number -= values(i)
            End While
        Next
    End Function
End Class
