Partial Public Class RomanNumerals
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler pairs a numeral with the number spoken, so change both together or the box and
    ''' the voice disagree. XCVI is XC (100 minus 10 = 90) plus VI (6) = 96.
    ''' </summary>
    Private Sub Button96_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button96.Click
        ' XCVI is the first of a run in which every handler sets the box first and speaks second,
        ' so the numeral is on screen while the voice is still talking.
        TextBox1.Text = "XCVI"
        ' The voice is a late-bound COM object typed As Object. The Speak call below compiles only
        ' with Option Strict Off and is resolved at run time. A new voice is created on every
        ' click.
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        ' The spoken value is written in digits, as in every handler here, and left to the speech
        ' engine to read aloud as a number.
        Dim text As String 
        text = "96"
        ' With default flags SAPI speaks synchronously, so the form stops responding until the
        ' number has been read out.
        speaker.Speak(text)
    End Sub

    ''' <summary>
    ''' XCVII = XC (90) + V (5) + II (2) = 97; letters that follow the subtractive XC only add.
    ''' </summary>
    Private Sub Button97_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button97.Click
        TextBox1.Text = "XCVII"
        ' Each handler from here repeats the steps of Button96, with only the numeral and the
        ' digits changed.
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "97"
        speaker.Speak(text)
    End Sub

    ''' <summary>
    ''' XCVIII = 90 + 5 + 3 = 98, which at six characters is the longest numeral in this file.
    ''' </summary>
    Private Sub Button98_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button98.Click
        TextBox1.Text = "XCVIII"
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "98"
        speaker.Speak(text)
    End Sub

    Private Sub Button99_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button99.Click
        TextBox1.Text = "XCIX"
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "99"
        speaker.Speak(text)
    End Sub

    ''' <summary>
    ''' C alone is 100; the handlers below for 101 to 108 build on it by adding a units numeral
    ''' after it.
    ''' </summary>
    Private Sub Button100_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button100.Click
        TextBox1.Text = "C"
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "100"
        speaker.Speak(text)
    End Sub

    ''' <summary>
    ''' Button117 shows 200, so a button's number is not its value; only the Handles clause ties
    ''' this control to its numeral and spoken number. CC = 100 + 100.
    ''' </summary>
    Private Sub Button117_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button117.Click
        TextBox1.Text = "CC"
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "200"
        speaker.Speak(text)
    End Sub

    ''' <summary>
    ''' CCC = 300 uses the most repeats of C; the next hundred switches to the subtractive CD in
    ''' Button115.
    ''' </summary>
    Private Sub Button116_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button116.Click
        TextBox1.Text = "CCC"
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "300"
        speaker.Speak(text)
    End Sub

    Private Sub Button115_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button115.Click
        ' Subtractive form: CD is 500 minus 100. CCCC is not used.
        TextBox1.Text = "CD"
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "400"
        speaker.Speak(text)
    End Sub

    ''' <summary>
    ''' DC = D (500) + C (100); a C after the larger D adds, while the C before D in CD subtracts.
    ''' </summary>
    Private Sub Button113_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button113.Click
        TextBox1.Text = "DC"
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "600"
        speaker.Speak(text)
    End Sub

    ''' <summary>
    ''' DCC = 500 + 100 + 100 = 700.
    ''' </summary>
    Private Sub Button112_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button112.Click
        TextBox1.Text = "DCC"
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "700"
        speaker.Speak(text)
    End Sub

    ''' <summary>
    ''' DCCC = 500 + 300 = 800, three C after D, which is the limit before 900 becomes CM.
    ''' </summary>
    Private Sub Button111_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button111.Click
        TextBox1.Text = "DCCC"
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "800"
        speaker.Speak(text)
    End Sub

    Private Sub Button110_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button110.Click
        ' CM is 1000 minus 100, the same pattern as CD for 400.
        TextBox1.Text = "CM"
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "900"
        speaker.Speak(text)
    End Sub

    ''' <summary>
    ''' CVIII = C (100) + V (5) + III (3) = 108.
    ''' </summary>
    Private Sub Button108_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button108.Click
        TextBox1.Text = "CVIII"
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "108"
        speaker.Speak(text)
    End Sub

    Private Sub Button107_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button107.Click
        TextBox1.Text = "CVII"
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "107"
        speaker.Speak(text)
    End Sub

    Private Sub Button106_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button106.Click
        TextBox1.Text = "CVI"
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "106"
        speaker.Speak(text)
    End Sub

    Private Sub Button105_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button105.Click
        ' CV = 100 + 5; nothing is subtracted, because the smaller V follows the larger C.
        TextBox1.Text = "CV"
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "105"
        speaker.Speak(text)
    End Sub

    Private Sub Button104_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button104.Click
        ' CIV is 100 plus IV (5 minus 1 = 4).
        TextBox1.Text = "CIV"
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "104"
        speaker.Speak(text)
    End Sub

    ''' <summary>
    ''' CIII = 100 + 3 = 103.
    ''' </summary>
    Private Sub Button103_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button103.Click
        TextBox1.Text = "CIII"
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "103"
        speaker.Speak(text)
    End Sub

    Private Sub Button102_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button102.Click
        TextBox1.Text = "CII"
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "102"
        speaker.Speak(text)
    End Sub

    ''' <summary>
    ''' CI = 100 + 1, the smallest value above 100 in this file.
    ''' </summary>
    Private Sub Button101_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button101.Click
        TextBox1.Text = "CI" 
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "101"
        speaker.Speak(text) 
    End Sub

    ''' <summary>
    ''' Clicking the label reads the game rules aloud through the same synchronous voice call.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label5.Click
        ' This click also makes its own new voice. The sentence is passed as a whole and TextBox1
        ' is not touched, so whatever numeral is shown stays in the box while the rules are read.
        Dim speaker As Object = CreateObject("Sapi.Spvoice")
        Dim text As String 
        text = "The idea is to guess what the roman numeral is then click on a number and see if you are right"
        speaker.Speak(text)
    End Sub
 End Class
