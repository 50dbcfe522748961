Partial Public Class RomanNumerals
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler below overwrites this box with the numeral for its button, so it only ever
    ''' holds the last numeral chosen.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The handlers for 26 through 61 all follow one pattern: show the numeral, then speak the same
    ''' value as decimal digits. When either string is edited, the numeral and the digit string must
    ''' still stand for the same number.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ' XXVI reads as X + X + V + I = 10 + 10 + 5 + 1 = 26.
        TextBox1.Text = "XXVI"

        ' A local named text hides the form's Text property within this sub, so text here is the
        ' spoken string, not the window caption.
        Dim text As String

        ' The speech engine gets the digits rather than the numeral. SAPI normalises a digit
        ' string such as "26" into the spoken number "twenty-six".
        text = "26"


        ' Declaring this As Object makes the SpVoice calls late bound, which compiles only with
        ' Option Strict Off.
        Dim obj As Object
        ' A new voice object is created on every click. If SAPI is not registered on the machine,
        ' CreateObject throws. There is no handler here, so the exception leaves the click event.
        obj = CreateObject("Sapi.Spvoice")
        ' Speak with no flags runs synchronously, so the UI thread waits until the whole number
        ' has been spoken.
        obj.Speak(text)
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        ' XXVII = 10 + 10 + 5 + 1 + 1 = 27.
        TextBox1.Text = "XXVII"

        Dim text As String

        text = "27"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        TextBox1.Text = "XXVIII"

        Dim text As String

        text = "28"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ' XXIX uses subtraction in the units place: 20 + (10 - 1) = 29.
        TextBox1.Text = "XXIX"

        Dim text As String

        text = "29"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        ' XXX is three tens with no units part, so nothing follows the last X.
        TextBox1.Text = "XXX"

        Dim text As String

        text = "30"


        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        ' XXXI = 30 + 1; from here to XXXIX the numeral starts with three X.
        TextBox1.Text = "XXXI"

        Dim text As String

        text = "31"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        ' XXXII = 30 + 1 + 1 = 32.
        TextBox1.Text = "XXXII"

        Dim text As String

        text = "32"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        TextBox1.Text = "XXXIII"

        Dim text As String

        text = "33"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        TextBox1.Text = "XXXIV"

        Dim text As String

        text = "34"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ' XXXV = 30 + 5; V never appears twice, since two fives are written as X.
        TextBox1.Text = "XXXV"

        Dim text As String

        text = "35"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        ' XXXVI = 30 + 5 + 1 = 36.
        TextBox1.Text = "XXXVI"

        Dim text As String

        text = "36"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        ' XXXVII = 30 + 5 + 2 = 37.
        TextBox1.Text = "XXXVII"

        Dim text As String

        text = "37"


        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        ' XXXVIII = 30 + 5 + 3 = 38; at seven letters it is the longest numeral these handlers
        ' show.
        TextBox1.Text = "XXXVIII"

        Dim text As String

        text = "38"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        ' XXXIX = 30 + (10 - 1) = 39; at the next step the three X give way to XL.
        TextBox1.Text = "XXXIX"

        Dim text As String

        text = "39"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        ' XL is the first subtractive tens value: 50 - 10 = 40. The units are then appended, as in
        ' XLI = 41.
        TextBox1.Text = "XL"

        Dim text As String

        text = "40"


        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        ' XLI = (50 - 10) + 1 = 41; the units follow the subtractive tens pair unchanged.
        TextBox1.Text = "XLI"

        Dim text As String

        text = "41"
        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        ' XLII = 40 + 2 = 42.
        TextBox1.Text = "XLII"

        Dim text As String

        text = "42"


        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        ' XLIII = 40 + 3 = 43.
        TextBox1.Text = "XLIII"

        Dim text As String

        text = "43"


        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        ' XLIV has two subtractive pairs, one per place: (50 - 10) + (5 - 1) = 44.
        TextBox1.Text = "XLIV"

        Dim text As String

        text = "44"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        ' XLV = 40 + 5 = 45.
        TextBox1.Text = "XLV"

        Dim text As String

        text = "45"


        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        ' XLVI = 40 + 5 + 1 = 46.
        TextBox1.Text = "XLVI"

        Dim text As String

        text = "46"


        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        ' XLVII = 40 + 5 + 2 = 47.
        TextBox1.Text = "XLVII"

        Dim text As String

        text = "47"


        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        ' XLVIII = 40 + 5 + 3 = 48.
        TextBox1.Text = "XLVIII"

        Dim text As String

        text = "48"


        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        ' XLIX writes each place on its own, tens then units: (50 - 10) + (10 - 1) = 49.
        TextBox1.Text = "XLIX"

        Dim text As String

        text = "49"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        ' L = 50 on its own. From here on the tens part is additive again, as in LX = 50 + 10 =
        ' 60.
        TextBox1.Text = "L"

        Dim text As String

        text = "50"


        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        ' LI = 50 + 1; units after L follow the same pattern as after XX or XXX, so LI mirrors
        ' XXI.
        TextBox1.Text = "LI"

        Dim text As String

        text = "51"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        ' LII = 50 + 2 = 52.
        TextBox1.Text = "LII"
        Dim text As String

        text = "52"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        ' LIII = 50 + 3 = 53.
        TextBox1.Text = "LIII"
        Dim text As String
        text = "53"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        ' LIV = 50 + (5 - 1) = 54.
        TextBox1.Text = "LIV"
        Dim text As String
        text = "54"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        ' LV = 50 + 5 = 55; L and V each appear at most once, since two of either are written as C
        ' or X.
        TextBox1.Text = "LV"
        Dim text As String
        text = "55"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        ' LVI = 50 + 5 + 1 = 56.
        TextBox1.Text = "LVI"
        Dim text As String
        text = "56"


        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        ' LVII = 50 + 5 + 2 = 57.
        TextBox1.Text = "LVII"

        Dim text As String
        text = "57"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        ' LVIII = 50 + 5 + 3 = 58.
        TextBox1.Text = "LVIII"

        Dim text As String
        text = "58"


        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        ' LIX = 50 + (10 - 1) = 59.
        TextBox1.Text = "LIX"

        Dim text As String
        text = "59"


        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        ' LX = 50 + 10 = 60; X after L adds, where X before L would subtract.
        TextBox1.Text = "LX"

        Dim text As String
        text = "60"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        ' LXI = 50 + 10 + 1 = 61, the highest value among these buttons.
        TextBox1.Text = "LXI"

        Dim text As String
        text = "61"

        Dim obj As Object
        obj = CreateObject("Sapi.Spvoice")
        obj.Speak(text)
    End Sub

End Class
