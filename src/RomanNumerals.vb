Partial Public Class RomanNumerals
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. Assigning a new control to one of
    ''' these fields moves its Handles-bound handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents Button107 As System.Windows.Forms.Button
    Friend WithEvents Button108 As System.Windows.Forms.Button
    Friend WithEvents Button109 As System.Windows.Forms.Button
    Friend WithEvents Button110 As System.Windows.Forms.Button
    Friend WithEvents Button111 As System.Windows.Forms.Button
    Friend WithEvents Button112 As System.Windows.Forms.Button
    Friend WithEvents Button113 As System.Windows.Forms.Button
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents Button115 As System.Windows.Forms.Button
    Friend WithEvents Button116 As System.Windows.Forms.Button
    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents UserNameLoggedInLabel As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label

    'On the form load event, show logged in user name
    Private Sub RomanNumerals_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' In Visual Basic, Nothing compares equal to "", so a Nothing name also skips the block
        ' below.
        Dim logInUserNm As String
        logInUserNm = Login.txtUserName.Text
        ' With no name, the label keeps its design-time text and the window keeps its design-time
        ' state. Only a named pupil gets the maximized window.
        If logInUserNm <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub
    ''' <summary>
    ''' Each number handler is attached to its button with a Handles clause. Handlers exist for
    ''' Button1 to Button25, and each pairs one numeral with the same number written in digits.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox1.Text = "I"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        ' Calling Speak on an Object needs late binding, which works only with Option Strict Off.
        ' CreateObject throws if the "Sapi.Spvoice" class is not registered. Each click makes a
        ' fresh voice, so no voice settings carry over from one press to the next.
        SAPI = CreateObject("Sapi.Spvoice")
        ' The number is spoken from digits, not words, and the speech engine reads "1" aloud as
        ' the number one.
        SayText = "1"

        ' With no flags, Speak runs synchronously, so the form takes no further clicks until the
        ' number has been spoken.
        SAPI.Speak(SayText)
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Text = "II"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "2"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TextBox1.Text = "III"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "3"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBox1.Text = "IV"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "4"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        TextBox1.Text = "V"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "5"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        TextBox1.Text = "VI"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "6"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        TextBox1.Text = "VII"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "7"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        TextBox1.Text = "VIII"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "8"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' IX is 10 - 1 = 9.
        TextBox1.Text = "IX"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "9"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        TextBox1.Text = "X"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "10"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        TextBox1.Text = "XI"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "11"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        TextBox1.Text = "XII"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "12"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        TextBox1.Text = "XIII"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "13"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' XIV is 10 + (5 - 1) = 14.
        TextBox1.Text = "XIV"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "14"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        TextBox1.Text = "XV"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "15"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        TextBox1.Text = "XVII"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "17"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        TextBox1.Text = "XVIII"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "18"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' XIX is 10 + (10 - 1) = 19.
        TextBox1.Text = "XIX"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "19"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        TextBox1.Text = "XX"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "20"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        TextBox1.Text = "XXI"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "21"

        SAPI.Speak(SayText)
    End Sub
    ''' <summary>
    ''' This handler sits after Button21 in the file, but handlers are matched by how they are
    ''' attached, not by their order in the file, so this placement changes nothing.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        TextBox1.Text = "XVI"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "16"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        TextBox1.Text = "XXII"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "22"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        TextBox1.Text = "XXIII"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "23"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' XXIV is 10 + 10 + (5 - 1) = 24.
        TextBox1.Text = "XXIV"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "24"

        SAPI.Speak(SayText)
    End Sub
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        TextBox1.Text = "XXV"

        ' Say after Entering the text in Roman Numerals.. do not convert to Words for debugging..
        Dim SayText As String
        Dim SAPI As Object
        SAPI = CreateObject("Sapi.Spvoice")
        SayText = "25"

        SAPI.Speak(SayText)
    End Sub
End Class
