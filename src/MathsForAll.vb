Public Class MathsForAll
    Dim MyRand As New Random
    Dim Random As Integer
    ''' <summary>
    ''' Runs once when the menu first loads. It fills the whole screen, hides the Start form, shows
    ''' the pupil's name, and prepares the picture countdown.
    ''' </summary>
    Private Sub MathsForAll_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        WindowState = FormWindowState.Maximized
        ' Start and Login are referenced as default form instances, so this reads the same
        ' Login form the pupil typed into.
        Start.Hide()
        ' The typed user name is copied only when it is non-empty, so an empty login box leaves
        ' the label's designer text in place.
        If Not (Login.txtUserName.Text = "") Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        ' These three pictures start hidden so that Timer1_Tick can reveal them one at a time as
        ' the countdown in TextBox1 falls.
        PictureBox4.Hide()
        PictureBox5.Hide()
        PictureBox6.Hide()

        ' Starting the timer hands control to Timer1_Tick, which then runs on every tick for as
        ' long as this form is open.
        Timer1.Start()


    End Sub

    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click
        ' The same pattern is repeated in each talking menu item. The handler creates a new SAPI
        ' SpVoice through late binding, speaks a caption and then opens the matching form.
        Dim fs As Object
        Dim txtToSpeak As String

        fs = CreateObject("Sapi.Spvoice")

        txtToSpeak = "Multiplication"
        ' With no flags, SpVoice.Speak waits until the speech has finished. The next form
        ' therefore appears only after the caption has been read aloud.
        fs.Speak(txtToSpeak)

        ' Show opens the form without blocking, so the menu stays usable. The default instance is
        ' reused while that form is still open.
        Multiplication.Show()

    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        Dim fs As Object
        Dim txtToSpeak As String

        fs = CreateObject("Sapi.Spvoice")

        txtToSpeak = "Practice addition"
        fs.Speak(txtToSpeak)

        Additionvb.Show()

    End Sub

    Private Sub Label3_Click(sender As System.Object, e As System.EventArgs)
        Dim fs As Object
        Dim txtToSpeak As String

        fs = CreateObject("Sapi.Spvoice")

        txtToSpeak = "PeriodicTable"
        fs.Speak(txtToSpeak)

        Subtraction.Show()
    End Sub

    Private Sub Label7_Click(sender As System.Object, e As System.EventArgs) Handles Label7.Click
        TimesTablesChart.Show()
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Process.Start is given an address instead of a program, so the shell opens it with the
        ' default browser.
        Process.Start("www.learning-downloads.example")
    End Sub

    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs)
        DivisionLevel1.Show()
    End Sub

    Private Sub Credits_Click(sender As System.Object, e As System.EventArgs)
        Credits.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Credits.Show()
    End Sub

    Private Sub Label2_Click_1(sender As System.Object, e As System.EventArgs) Handles Label2.Click
        Dim fs As Object
        Dim txtToSpeak As String

        fs = CreateObject("Sapi.Spvoice")

        txtToSpeak = "Learning Basic Shapes"
        fs.Speak(txtToSpeak)

        LearningShapes.Show()


    End Sub

    Private Sub Label8_Click(sender As System.Object, e As System.EventArgs) Handles Label8.Click
        Dim fs As Object
        Dim txtToSpeak As String

        fs = CreateObject("Sapi.Spvoice")

        txtToSpeak = "Conversion Software "
        fs.Speak(txtToSpeak)

        ConversionTheEasyWay.Show()
    End Sub

    Private Sub Label9_Click(sender As System.Object, e As System.EventArgs) Handles Label9.Click
        Dim fs As Object
        Dim txtToSpeak As String

        fs = CreateObject("Sapi.Spvoice")

        txtToSpeak = "PeriodicTable"
        fs.Speak(txtToSpeak)

        PeriodicTable.Show()
    End Sub

    Private Sub Label10_Click(sender As System.Object, e As System.EventArgs) Handles Label10.Click
        Dim fs As Object
        Dim txtToSpeak As String

        fs = CreateObject("Sapi.Spvoice")

        txtToSpeak = "Fractions"
        fs.Speak(txtToSpeak)

        Fractions.Show()
    End Sub

    ''' <summary>
    ''' This picture speaks a longer greeting than the times tables label, but it opens the same
    ''' TimesTablesChart form.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        Dim fs As Object
        Dim txtToSpeak As String

        fs = CreateObject("Sapi.Spvoice")

        txtToSpeak = "Welcome to my talking times table chart"
        fs.Speak(txtToSpeak)

        TimesTablesChart.Show()
    End Sub

    Private Sub PictureBox3_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox3.Click
        ' The address opens in the default browser, the same way as the other links.
        Process.Start("http://www.rspca.org.uk/getinvolved/donate/online")
    End Sub

    Private Sub Label11_Click(sender As System.Object, e As System.EventArgs) Handles Label11.Click
        Dim fs As Object
        Dim txtToSpeak As String

        fs = CreateObject("Sapi.Spvoice")

        txtToSpeak = "Roman Numerals"
        fs.Speak(txtToSpeak)

        RomanNumerals.Show()
    End Sub

    Private Sub Label12_Click(sender As System.Object, e As System.EventArgs) Handles Label12.Click
        Dim fs As Object
        Dim txtToSpeak As String

        fs = CreateObject("Sapi.Spvoice")

        txtToSpeak = "Addition table"
        fs.Speak(txtToSpeak)

        AdditionTable.Show()

    End Sub

    Private Sub Label13_Click(sender As System.Object, e As System.EventArgs)
        test.Show()

    End Sub

    Private Sub LinkLabel3_LinkClicked_1(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Process.Start("http://learning-downloads.example/downloads/MathsTestForKids/Update/publish.htm")
    End Sub

    Private Sub LinkLabel3_LinkClicked_2(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        HigherThan.Show()
    End Sub

    Private Sub Label13_Click_1(sender As System.Object, e As System.EventArgs) Handles Label13.Click
        Dim fs As Object
        Dim txtToSpeak As String

        fs = CreateObject("Sapi.Spvoice")

        txtToSpeak = "Subtraction"
        fs.Speak(txtToSpeak)

        Subtraction.Show()
    End Sub

    Private Sub Label3_Click_1(sender As System.Object, e As System.EventArgs) Handles Label3.Click
        PrintingText.Show()
    End Sub

    Private Sub LinkLabel3_LinkClicked_3(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        PrintingText.Show()
    End Sub

    Private Sub Label14_Click(sender As System.Object, e As System.EventArgs)
        PrintingText.Show()
    End Sub

    Private Sub Label14_Click_1(sender As System.Object, e As System.EventArgs)
        Upgrades.Show()
    End Sub

    Private Sub PictureBox4_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Label15_Click(sender As System.Object, e As System.EventArgs) Handles Label15.Click
        Dim fs As Object
        Dim txtToSpeak As String

        fs = CreateObject("Sapi.Spvoice")

        txtToSpeak = "Solar System"
        fs.Speak(txtToSpeak)

        Planets.Show()
    End Sub

    Private Sub Label6_Click(sender As System.Object, e As System.EventArgs)
        Form1.Show()
    End Sub

    Private Sub Label6_Click_1(sender As System.Object, e As System.EventArgs)
        Alphabet.Show()
    End Sub

    ''' <summary>
    ''' Each tick lowers the number in TextBox1 by one and uses the new value to decide which
    ''' picture to show or raise. The tick rate is the form's Timer1 interval.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' With late binding, both strings are converted to numbers, subtracted, and the result is
        ' converted back to text. For example, "6" becomes "5". Text that is not numeric makes the
        ' conversion throw on that tick.
        TextBox1.Text = TextBox1.Text - "1"
        ' The comparisons are made on the text, not on a number. If TextBox1 starts at "6", the
        ' first tick gives "5" and shows PictureBox4, the next gives "4" and shows PictureBox5,
        ' and the one after gives "3" and shows PictureBox6.
        If TextBox1.Text = "5" Then
            PictureBox4.Show()
        End If

        If TextBox1.Text = "4" Then
            PictureBox5.Show()
        End If

        If TextBox1.Text = "3" Then
            PictureBox6.Show()
        End If

        ' From "3" onward all three pictures are visible and overlap. BringToFront decides which
        ' one is on top, cycling 4, 5, 6, then 4, then 6.
        If TextBox1.Text = "2" Then
            PictureBox4.Show()
            PictureBox4.BringToFront()
        End If

        If TextBox1.Text = "1" Then
            PictureBox5.Show()
            PictureBox5.BringToFront()
        End If
        If TextBox1.Text = "0" Then
            PictureBox6.Show()
            PictureBox6.BringToFront()
        End If
        If TextBox1.Text = "-1" Then
            PictureBox4.Show()
            PictureBox4.BringToFront()
        End If
        ' Below "-2" no case matches. The countdown keeps going negative and PictureBox6 stays on
        ' top.
        If TextBox1.Text = "-2" Then
            PictureBox6.Show()
            PictureBox6.BringToFront()
        End If


    End Sub

    ''' <summary>
    ''' Clicking this picture opens the same page as LinkLabel2.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox6.Click
        Process.Start("http://learning-downloads.example/EducationalDownloads/?product=education-for-life")
    End Sub

    Private Sub Label6_Click_2(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("http://learning-downloads.example/EducationalDownloads/?product=education-for-life")
    End Sub

    ''' <summary>
    ''' This Label6 handler is the one wired to the label's Click event, and it opens the Timers
    ''' form.
    ''' </summary>
    Private Sub Label6_Click_3(sender As System.Object, e As System.EventArgs) Handles Label6.Click
        Timers.Show()
    End Sub

    Private Sub Label19_Click(sender As System.Object, e As System.EventArgs) Handles Label19.Click
        CapitalsOfTheWorld.Show()
    End Sub
End Class
