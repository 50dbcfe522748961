' Shows and speaks the numbers 62 to 95, plus 500 and 1000, through the form's click handlers:
' each button writes one Roman numeral into TextBox1 and then reads the matching decimal number
' aloud. The handlers share no state besides TextBox1, whose text every click replaces, so clicks
' can come in any order. Each handler late-binds a new SAPI SpVoice COM object through
' CreateObject and keeps it only in a local Object variable. It passes the voice the decimal
' string rather than the numeral, so what is heard is the value, not the letters. The Handles
' clauses tie each method to one button, which must therefore be a WithEvents member of this
' partial form.
Partial Public Class RomanNumerals
    Inherits System.Windows.Forms.Form

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        TextBox1.Text = "LXII"
        Dim a62 As String
        Dim Say62 As Object
        ' CreateObject builds the voice from its registered COM name at run time, so the object is
        ' late bound as Object and this compiles only with Option Strict Off. If the speech
        ' component is not registered the call throws and the click ends without sound, although
        ' the text box was already updated.
        Say62 = CreateObject("Sapi.Spvoice")
        a62 = "62"
        ' Speak is given no flags, so by SAPI's default it runs synchronously: the click handler,
        ' and with it the UI thread, waits until the number has been spoken.
        Say62.Speak(a62)
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        TextBox1.Text = "LXIII"
        Dim a63 As String
        Dim Say63 As Object
        Say63 = CreateObject("Sapi.Spvoice")
        a63 = "63"
        Say63.Speak(a63)
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        TextBox1.Text = "LXIV"
        Dim a64 As String
        Dim Say64 As Object
        Say64 = CreateObject("Sapi.Spvoice")
        a64 = "64"
        Say64.Speak(a64)
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        TextBox1.Text = "LXV"
        Dim a65 As String
        Dim Say65 As Object
        Say65 = CreateObject("Sapi.Spvoice")
        a65 = "65"
        Say65.Speak(a65)
    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        TextBox1.Text = "LXVI"
        Dim a66 As String
        Dim Say66 As Object
        Say66 = CreateObject("Sapi.Spvoice")
        a66 = "66"
        Say66.Speak(a66)
    End Sub

    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        TextBox1.Text = "LXVII"
        Dim a67 As String
        Dim Say67 As Object
        Say67 = CreateObject("Sapi.Spvoice")
        a67 = "67"
        Say67.Speak(a67)
    End Sub

    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        TextBox1.Text = "LXVIII"
        Dim a68 As String
        Dim Say68 As Object
        Say68 = CreateObject("Sapi.Spvoice")
        a68 = "68"
        Say68.Speak(a68)
    End Sub

    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        ' IX after LX gives 50 + 10 + 9 = 69; writing it LXVIIII would need four I's in a row.
        TextBox1.Text = "LXIX"
        Dim a69 As String
        Dim Say69 As Object
        Say69 = CreateObject("Sapi.Spvoice")
        a69 = "69"
        Say69.Speak(a69)
    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        ' LXX is 50 + 10 + 10; from here to 89 each further ten adds one more X after L.
        TextBox1.Text = "LXX"
        Dim a70 As String
        Dim Say70 As Object
        Say70 = CreateObject("Sapi.Spvoice")
        a70 = "70"
        Say70.Speak(a70)
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        TextBox1.Text = "LXXII"
        Dim a72 As String
        Dim Say72 As Object
        Say72 = CreateObject("Sapi.Spvoice")
        a72 = "72"
        Say72.Speak(a72)
    End Sub

    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        TextBox1.Text = "LXXIII"
        Dim a73 As String
        Dim Say73 As Object
        Say73 = CreateObject("Sapi.Spvoice")
        a73 = "73"
        Say73.Speak(a73)
    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        TextBox1.Text = "LXXIV"
        Dim a74 As String
        Dim Say74 As Object
        Say74 = CreateObject("Sapi.Spvoice")
        a74 = "74"
        Say74.Speak(a74)
    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        TextBox1.Text = "LXXV"
        Dim a75 As String
        Dim Say75 As Object
        Say75 = CreateObject("Sapi.Spvoice")
        a75 = "75"
        Say75.Speak(a75)
    End Sub

    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        TextBox1.Text = "LXXVI"
        Dim a76 As String
        Dim Say76 As Object
        Say76 = CreateObject("Sapi.Spvoice")
        a76 = "76"
        Say76.Speak(a76)
    End Sub

    Private Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        TextBox1.Text = "LXXVII"
        Dim a77 As String
        Dim Say77 As Object
        Say77 = CreateObject("Sapi.Spvoice")
        a77 = "77"
        ' The spoken string is the decimal text "77" and does not depend on the numeral shown, so
        ' the two literals must be kept in step by hand when either is edited.
        Say77.Speak(a77)

    End Sub

    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        TextBox1.Text = "LXXVIII"
        Dim a78 As String
        Dim Say78 As Object
        Say78 = CreateObject("Sapi.Spvoice")
        a78 = "78"
        Say78.Speak(a78)
    End Sub

    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        TextBox1.Text = "LXXIX"
        Dim a79 As String
        Dim Say79 As Object
        Say79 = CreateObject("Sapi.Spvoice")
        a79 = "79"
        Say79.Speak(a79)
    End Sub
    Private Sub Button114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button114.Click
        ' Button114 shows D, the single letter for 500, so the number in the button's name does
        ' not give the value; the spoken string "500" does.
        TextBox1.Text = "D"
        Dim a500 As String
        Dim Say500 As Object
        Say500 = CreateObject("Sapi.Spvoice")
        a500 = "500"
        Say500.Speak(a500)
    End Sub

    Private Sub Button109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button109.Click
        ' Button109 maps to M, 1000; like D it is one letter and needs no combining.
        TextBox1.Text = "M"
        Dim a1000 As String
        Dim Say1000 As Object
        Say1000 = CreateObject("Sapi.Spvoice")
        a1000 = "1000"
        Say1000.Speak(a1000)
    End Sub

    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        ' LXXI sits after the 500 and 1000 handlers, not between 70 and 72; position in the file
        ' has no effect, because each method is wired to its button by its Handles clause alone.
        TextBox1.Text = "LXXI"
        Dim a71 As String
        Dim Say71 As Object
        Say71 = CreateObject("Sapi.Spvoice")
        a71 = "71"
        Say71.Speak(a71)
    End Sub


    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        TextBox1.Text = "LXXX"
        Dim a80 As String
        Dim Say80 As Object
        Say80 = CreateObject("Sapi.Spvoice")
        a80 = "80"
        Say80.Speak(a80)
    End Sub

    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        TextBox1.Text = "LXXXI"
        Dim a81 As String
        Dim Say81 As Object
        Say81 = CreateObject("Sapi.Spvoice")
        a81 = "81"
        Say81.Speak(a81)
    End Sub

    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        TextBox1.Text = "LXXXII"
        Dim a82 As String
        Dim Say82 As Object
        Say82 = CreateObject("Sapi.Spvoice")
        a82 = "82"
        Say82.Speak(a82)
    End Sub

    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        ' LXXXIII, 50 + 30 + 3, uses the full three X's after L; since a fourth X is not allowed,
        ' 90 switches to a different form.
        TextBox1.Text = "LXXXIII"
        Dim a83 As String
        Dim Say83 As Object
        Say83 = CreateObject("Sapi.Spvoice")
        a83 = "83"
        Say83.Speak(a83)
    End Sub

    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        TextBox1.Text = "LXXXIV"
        Dim a84 As String
        Dim Say84 As Object
        Say84 = CreateObject("Sapi.Spvoice")
        a84 = "84"
        Say84.Speak(a84)
    End Sub

    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        TextBox1.Text = "LXXXV"
        Dim a85 As String
        Dim Say85 As Object
        Say85 = CreateObject("Sapi.Spvoice")
        a85 = "85"
        Say85.Speak(a85)
    End Sub

    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        TextBox1.Text = "LXXXVI"
        Dim a86 As String
        Dim Say86 As Object
        Say86 = CreateObject("Sapi.Spvoice")
        a86 = "86"
        Say86.Speak(a86)
    End Sub

    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        TextBox1.Text = "LXXXVII"
        Dim a87 As String
        Dim Say87 As Object
        Say87 = CreateObject("Sapi.Spvoice")
        a87 = "87"
        Say87.Speak(a87)
    End Sub

    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        ' LXXXVIII = 50 + 10 + 10 + 10 + 5 + 1 + 1 + 1 is the longest numeral shown here, at eight
        ' letters.
        TextBox1.Text = "LXXXVIII"
        Dim a88 As String
        Dim Say88 As Object
        Say88 = CreateObject("Sapi.Spvoice")
        a88 = "88"
        Say88.Speak(a88)
    End Sub

    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        TextBox1.Text = "LXXXIX"
        Dim a89 As String
        Dim Say89 As Object
        Say89 = CreateObject("Sapi.Spvoice")
        a89 = "89"
        Say89.Speak(a89)
    End Sub

    Private Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click
        ' 90 is written XC, 100 - 10, rather than LXXXX, so from here on the numerals drop the
        ' leading L.
        TextBox1.Text = "XC"
        Dim a90 As String
        Dim Say90 As Object
        Say90 = CreateObject("Sapi.Spvoice")
        a90 = "90"
        Say90.Speak(a90)
    End Sub

    Private Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button91.Click
        TextBox1.Text = "XCI"
        Dim a91 As String
        Dim Say91 As Object
        Say91 = CreateObject("Sapi.Spvoice")
        a91 = "91"
        Say91.Speak(a91)
    End Sub

    Private Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button92.Click
        TextBox1.Text = "XCII"
        Dim a92 As String
        Dim Say92 As Object
        Say92 = CreateObject("Sapi.Spvoice")
        a92 = "92"
        Say92.Speak(a92)
    End Sub

    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        TextBox1.Text = "XCIII"
        Dim a93 As String
        Dim Say93 As Object
        Say93 = CreateObject("Sapi.Spvoice")
        a93 = "93"
        Say93.Speak(a93)
    End Sub

    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        ' XCIV combines two subtractive pairs: (100 - 10) + (5 - 1) = 94.
        TextBox1.Text = "XCIV"
        Dim a94 As String
        Dim Say94 As Object
        Say94 = CreateObject("Sapi.Spvoice")
        a94 = "94"
        Say94.Speak(a94)
    End Sub

    Private Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        ' XCV is 90 + 5. As in every handler, the voice object is not kept in any field, so the
        ' next click creates another one.
        TextBox1.Text = "XCV"
        Dim a95 As String
        Dim Say95 As Object
        Say95 = CreateObject("Sapi.Spvoice")
        a95 = "95"
        Say95.Speak(a95)
    End Sub

End Class
