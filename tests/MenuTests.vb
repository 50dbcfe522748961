''' <summary>
''' Covers the smaller tools reached from the main menu: the minute timer, binary conversion, the
''' periodic table, the solar system, flags and capitals, credits, the rotating banner and the
''' outside links. Each test opens a tool through its menu link and drives it with clicks, list
''' selections or timer ticks. It then checks the tool's text, what it says, the messages it shows
''' and the pages it opens.
''' </summary>
Public Class MenuTests
    <Fact>
    Public Sub TimersCountsDownFromOneMinuteThenSoundsTheAlarm()
        Ui.Run(Sub()
                   Ui.Forms.MathsForAll.Show()
                   Ui.Click(Ui.Forms.MathsForAll.Label6)
                   Dim t = Ui.Forms.Timers
                   Assert.True(t.Visible)
                   ' Checking CheckBox1 loads the one-minute count of 60 into TextBox1.
                   t.CheckBox1.Checked = True
                   Assert.Equal("60", t.TextBox1.Text)
                   Ui.Click(t.Button1)
                   Assert.True(t.Timer1.Enabled)
                   ' Thirty ticks bring 60 down to 30. Stop freezes it there and Start resumes
                   ' from 30, so 29 more ticks leave 1 with the alarm off. One more tick reaches
                   ' 0, stops Timer1 and starts Timer2.
                   Ui.Tick(t.Timer1, 30)
                   Assert.Equal("30", t.TextBox1.Text)
                   Ui.Click(t.Button2)
                   Assert.False(t.Timer1.Enabled)
                   Ui.Click(t.Button1)
                   Ui.Tick(t.Timer1, 29)
                   Assert.False(t.Timer2.Enabled)
                   Ui.Tick(t.Timer1)
                   Assert.Equal("0", t.TextBox1.Text)
                   Assert.False(t.Timer1.Enabled)
                   Assert.True(t.Timer2.Enabled)
                   ' One alarm tick disables Start until Reset, and Reset also clears CheckBox1.
                   Ui.Tick(t.Timer2)
                   Assert.False(t.Button1.Enabled)
                   Ui.Click(t.Button3)
                   Assert.False(t.CheckBox1.Checked)
                   Assert.True(t.Button1.Enabled)
                   ' Only the first six spoken lines are checked, in the order of the clicks and
                   ' the alarm.
                   Assert.Equal({"1 Minute timer", "Start", "Stop", "Start", "Time is up", "Reset"}, Ui.Said().GetRange(0, 6))
                   ' With CheckBox2 checked, Reset sets the display to 0000 and stops the clock.
                   ' After Start, one tick reaches 0 and starts the alarm.
                   t.CheckBox2.Checked = True
                   Ui.Click(t.Button1)
                   Ui.Tick(t.Timer1, 5)
                   Ui.Click(t.Button3)
                   Assert.Equal("0000", t.TextBox1.Text)
                   Assert.False(t.Timer1.Enabled)
                   Ui.Click(t.Button1)
                   Ui.Tick(t.Timer1)
                   Assert.Equal("0", t.TextBox1.Text)
                   Assert.True(t.Timer2.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub ConversionWritesWholeNumbersInBinaryAndRefusesOtherText()
        Ui.Run(Sub()
                   Ui.Forms.MathsForAll.Show()
                   Ui.Click(Ui.Forms.MathsForAll.Label8)
                   Dim c = Ui.Forms.ConversionTheEasyWay
                   ' 13 is 8 + 4 + 1, so it is written 1101, and zero is written as a single 0.
                   For Each pair In {({"13", "1101"}), ({"0", "0"})}
                       c.TextBox1.Text = pair(0)
                       Ui.Click(c.Button1)
                       Assert.Equal(pair(1), c.TextBox2.Text)
                   Next
                   c.TextBox1.Text = "abc"
                   Ui.Click(c.Button1)
                   c.TextBox1.Text = "-3"
                   Ui.Click(c.Button1)
                   ' Non-numeric text and negative numbers each show the same message. TextBox2
                   ' still reads 0, as it did after the last accepted input.
                   Assert.Equal("0", c.TextBox2.Text)
                   Assert.Equal({"Please type a whole number", "Please type a whole number"}, Ui.Messages())
                   Assert.Equal({"Conversion Software "}, Ui.Said())
               End Sub)
    End Sub

    <Fact>
    Public Sub PeriodicTableListsTheElementsInOrderAndSpeaksTheChosenName()
        Ui.Run(Sub()
                   Ui.Forms.MathsForAll.Show()
                   Ui.Click(Ui.Forms.MathsForAll.Label9)
                   Dim list = Ui.Forms.PeriodicTable.ListBox1
                   Assert.Equal(118, list.Items.Count)
                   ' Each item begins with its atomic number and a space, so index i holds number
                   ' i + 1 and the last, at index 117, is element 118.
                   For i = 0 To 117
                       Assert.StartsWith((i + 1) & " ", list.Items(i).ToString())
                   Next
                   Assert.Equal("118 Og Oganesson", list.Items(117))
                   ' Setting SelectedItem raises the selection change, which speaks only the name
                   ' part of the item.
                   list.SelectedItem = "8 O Oxygen"
                   Assert.Equal({"PeriodicTable", "Oxygen"}, Ui.Said())
               End Sub)
    End Sub

    <Fact>
    Public Sub SolarSystemSpeaksThePlanetsPlaceFromTheSun()
        Ui.Run(Sub()
                   Ui.Forms.MathsForAll.Show()
                   Ui.Click(Ui.Forms.MathsForAll.Label15)
                   Dim list = Ui.Forms.Planets.ListBox1
                   ' Each selection speaks one sentence naming the planet's ordinal place from the
                   ' Sun.
                   list.SelectedItem = "Mars"
                   list.SelectedItem = "Neptune"
                   Assert.Equal({"Solar System", "Mars is the fourth planet from the Sun", "Neptune is the eighth planet from the Sun"}, Ui.Said())
               End Sub)
    End Sub

    <Fact>
    Public Sub FlagsOfTheWorldShowsEachCountrysFlagAndCapital()
        Ui.Run(Sub()
                   Ui.Forms.MathsForAll.Show()
                   Ui.Click(Ui.Forms.MathsForAll.Label19)
                   Dim f = Ui.Forms.CapitalsOfTheWorld
                   f.ListBox1.SelectedItem = "France"
                   Assert.NotNull(f.PictureBox1.Image)
                   Assert.Equal("The capital city of France is Paris", f.Label3.Text)
                   ' Every country's flag is found under its resource name.
                   For i = 0 To f.ListBox1.Items.Count - 1
                       ' The image is cleared before each selection, so a non-null image shows
                       ' that this selection loaded a flag. The country is the failure message.
                       f.PictureBox1.Image = Nothing
                       f.ListBox1.SelectedIndex = i
                       Assert.True(f.PictureBox1.Image IsNot Nothing, f.ListBox1.Items(i).ToString())
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub CreditsLinkOpensCredits()
        Ui.Run(Sub()
                   Ui.Forms.MathsForAll.Show()
                   Ui.Click(Ui.Forms.MathsForAll.LinkLabel1)
                   Assert.True(Ui.Forms.Credits.Visible)
                   ' Credits shows the same text that the main menu's Label5 carries.
                   Assert.Equal(Ui.Forms.MathsForAll.Label5.Text, Ui.Forms.Credits.Label2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub BannerShowsItsPicturesInTurn()
        Ui.Run(Sub()
                   Dim m = Ui.Forms.MathsForAll
                   m.Show()
                   Dim shown = Function() {m.PictureBox4.Visible, m.PictureBox5.Visible, m.PictureBox6.Visible}
                   ' All three pictures start hidden, and each tick reveals one more: PictureBox5
                   ' first, then PictureBox6, then PictureBox4.
                   Assert.Equal({False, False, False}, shown())
                   Ui.Tick(m.Timer1)
                   Assert.Equal({False, True, False}, shown())
                   Ui.Tick(m.Timer1)
                   Assert.Equal({False, True, True}, shown())
                   Ui.Tick(m.Timer1)
                   Assert.Equal({True, True, True}, shown())
                   ' Child index 0 is the front of the z-order. After the third tick PictureBox4
                   ' is in front, and the fourth tick brings PictureBox5 forward.
                   Assert.Equal(0, m.Controls.GetChildIndex(m.PictureBox4))
                   Ui.Tick(m.Timer1)
                   Assert.Equal(0, m.Controls.GetChildIndex(m.PictureBox5))
               End Sub)
    End Sub

    <Fact>
    Public Sub BuyNowOpensTheProductPageAndTheMenuStaysOpen()
        Ui.Run(Sub()
                   Dim m = Ui.Forms.MathsForAll
                   m.Show()
                   ' Ui.Opened lists the opened pages in click order. Neither link hides the menu.
                   Ui.Click(m.LinkLabel2)
                   Ui.Click(m.PictureBox3)
                   Assert.Equal({"http://learning-downloads.example/EducationalDownloads/?product=education-for-life",
                                 "http://www.rspca.org.uk/getinvolved/donate/online"}, Ui.Opened())
                   Assert.True(m.Visible)
               End Sub)
    End Sub
End Class
