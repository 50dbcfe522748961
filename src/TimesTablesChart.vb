Partial Public Class TimesTablesChart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each button handler builds its own voice and speaks one fixed fact. Button numbers do not
    ''' follow the table order, so the message text is the only link between a button and its fact.
    ''' </summary>
    Private Sub Button76_Click(sender As System.Object, e As System.EventArgs) Handles Button76.Click
        ' message is declared empty and filled only after the voice exists. The literal assigned
        ' just before Speak is the whole output: no arithmetic is done, and nothing else in the
        ' form writes this local, so a typo in the text would be read aloud exactly as written.
        Dim message As String
        ' The voice is created late-bound through COM, so Speak is resolved at run time and a
        ' mistyped member name fails only when clicked.
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Button76 speaks the 11 row, column 8 fact: 11 × 8 = 88. The 8 times 11 handler
        ' (Button109) reads the same product with the factors swapped, so the chart keeps both
        ' orders of each pair rather than one.
        message = "11 times 8 = 88"
        ' Speak with default flags is synchronous, so the form does not respond until the sentence
        ' has been read.
        voice.Speak(message)
    End Sub

    ''' <summary>
    ''' Button76 to Button80 hold columns 8 to 12 of the 11 row, while columns 1 to 7 are in
    ''' Button137 to Button143. The row is split across two separate number ranges, so both must be
    ''' checked when its wording is edited.
    ''' </summary>
    Private Sub Button77_Click(sender As System.Object, e As System.EventArgs) Handles Button77.Click
        Dim message As String
        ' voice is inferred as Object, so the Speak call below is late-bound. Visual Basic accepts
        ' that only with Option Strict Off, and every handler in the form depends on that same
        ' setting.
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 11 × 9 = 99 is the same product that the 9 times 11 handler (Button122) reads out.
        message = "11 times 9 = 99"
        voice.Speak(message)
    End Sub

    Private Sub Button78_Click(sender As System.Object, e As System.EventArgs) Handles Button78.Click
        Dim message As String
        ' A fresh voice is made on each click, and no rate, volume or voice choice is set on it,
        ' so every fact is read with the engine's default settings.
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 11 × 10 = 110 is the first three-digit product in the 11 row. The digits reach Speak as
        ' plain text inside the sentence, not as a number.
        message = "11 times 10 = 110"
        voice.Speak(message)
    End Sub

    Private Sub Button79_Click(sender As System.Object, e As System.EventArgs) Handles Button79.Click
        Dim message As String
        ' If the COM class cannot be created, CreateObject raises an error before message is
        ' assigned. Nothing in this handler catches it, so no sentence is spoken for that click.
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 11 × 11 = 121 lies on the chart's diagonal, so unlike the other 11-row facts it has no
        ' swapped-factor twin among the handlers.
        message = "11 times 11 = 121"
        voice.Speak(message)
    End Sub

    Private Sub Button80_Click(sender As System.Object, e As System.EventArgs) Handles Button80.Click
        Dim message As String
        ' voice is a local, so this handler holds its only reference to the COM object, and only
        ' while it runs. No field carries a voice from one click to the next, so clicks share no
        ' state.
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "11 times 12 = 132"
        voice.Speak(message)
    End Sub

    ''' <summary>
    ''' The 12 row starts with 12 times 1 in Button144. Columns 2 to 12 then come from Button126,
    ''' Button120, Button107, Button92, Button91, Button90, Button89, Button88, Button96, Button95
    ''' and Button94, in that order, so along this row the button numbers mostly fall instead of
    ''' rising.
    ''' </summary>
    Private Sub Button126_Click(sender As System.Object, e As System.EventArgs) Handles Button126.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 24 is also spoken by the 2 times 12, 3 times 8, 4 times 6, 6 times 4 and 8 times 3
        ' handlers, so six buttons in all read this product.
        message = "12 times 2 = 24"
        voice.Speak(message)
    End Sub

    ''' <summary>
    ''' By number, Button120 falls between Button119 (9 times 9) and Button121 (9 times 10), but it
    ''' speaks a 12-row fact, which is why the 9 row steps over it.
    ''' </summary>
    Private Sub Button120_Click(sender As System.Object, e As System.EventArgs) Handles Button120.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "12 times 3 = 36"
        voice.Speak(message)
    End Sub

    Private Sub Button107_Click(sender As System.Object, e As System.EventArgs) Handles Button107.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 12 × 4 = 48 is shared with the 4 times 12, 6 times 8 and 8 times 6 handlers.
        message = "12 times 4 = 48"
        voice.Speak(message)
    End Sub

    Private Sub Button92_Click(sender As System.Object, e As System.EventArgs) Handles Button92.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 12 × 5 = 60 matches the 5 times 12, 6 times 10 and 10 times 6 handlers.
        message = "12 times 5 = 60"
        voice.Speak(message)
    End Sub

    Private Sub Button91_Click(sender As System.Object, e As System.EventArgs) Handles Button91.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 12 × 6 = 72 matches the 6 times 12, 8 times 9 and 9 times 8 handlers.
        message = "12 times 6 = 72"
        voice.Speak(message)
    End Sub

    Private Sub Button90_Click(sender As System.Object, e As System.EventArgs) Handles Button90.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 12 × 7 = 84 pairs only with the 7 times 12 handler (Button97); no other fact in the
        ' chart gives 84.
        message = "12 times 7 = 84"
        voice.Speak(message)
    End Sub

    Private Sub Button89_Click(sender As System.Object, e As System.EventArgs) Handles Button89.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 12 × 8 = 96 pairs only with the 8 times 12 handler (Button110).
        message = "12 times 8 = 96"
        voice.Speak(message)
    End Sub

    Private Sub Button88_Click(sender As System.Object, e As System.EventArgs) Handles Button88.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 12 × 9 = 108 pairs only with the 9 times 12 handler (Button123).
        message = "12 times 9 = 108"
        voice.Speak(message)
    End Sub

    ''' <summary>
    ''' Button96 speaks column 10 of the 12 row even though Button94 and Button95 come after it
    ''' along the row. The order for columns 10, 11 and 12 is Button96, Button95, Button94.
    ''' </summary>
    Private Sub Button96_Click(sender As System.Object, e As System.EventArgs) Handles Button96.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 12 × 10 = 120 pairs only with the 10 times 12 handler (Button136).
        message = "12 times 10 = 120"
        voice.Speak(message)
    End Sub

    Private Sub Button95_Click(sender As System.Object, e As System.EventArgs) Handles Button95.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Reads the same product as the 11 times 12 button (11 × 12 = 12 × 11 = 132).
        message = "12 times 11 = 132"
        voice.Speak(message)
    End Sub

    Private Sub Button94_Click(sender As System.Object, e As System.EventArgs) Handles Button94.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 12 × 12 = 144 is the largest product in the chart and the last fact of the 12 row.
        message = "12 times 12 = 144"
        voice.Speak(message)
    End Sub

    ''' <summary>
    ''' Buttons 1 to 75 follow one rule: Button n speaks row ((n − 1) \ 12) + 1 times column ((n −
    ''' 1) Mod 12) + 1. For Button1 that gives (0 \ 12) + 1 = 1 times (0 Mod 12) + 1 = 1.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' In the 1 row every product equals the column number, so 1 × 1 = 1 is the smallest fact
        ' in the chart.
        message = "1 times 1 = 1"
        voice.Speak(message)
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "1 times 2 = 2"
        voice.Speak(message)
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Each 1-row handler differs from its neighbours only in this literal. 1 × 3 = 3 is the
        ' same product that the 3 times 1 handler (Button25) reads.
        message = "1 times 3 = 3"
        voice.Speak(message)
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "1 times 4 = 4"
        voice.Speak(message)
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "1 times 5 = 5"
        voice.Speak(message)
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "1 times 6 = 6"
        voice.Speak(message)
    End Sub

    ''' <summary>
    ''' Button7 traced through the rule: (6 \ 12) + 1 = 1 and (6 Mod 12) + 1 = 7, giving 1 times 7.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "1 times 7 = 7"
        voice.Speak(message)
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "1 times 8 = 8"
        voice.Speak(message)
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "1 times 9 = 9"
        voice.Speak(message)
    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 1 × 10 = 10 is also read by the 2 times 5, 5 times 2 and 10 times 1 handlers.
        message = "1 times 10 = 10"
        voice.Speak(message)
    End Sub

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "1 times 11 = 11"
        voice.Speak(message)
    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Button12 closes the first row: (11 \ 12) + 1 = 1 and (11 Mod 12) + 1 = 12, so it reads 1
        ' × 12 = 12.
        message = "1 times 12 = 12"
        voice.Speak(message)
    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Button13 wraps to the next row: (12 \ 12) + 1 = 2 and (12 Mod 12) + 1 = 1, giving 2
        ' times 1.
        message = "2 times 1 = 2"
        voice.Speak(message)
    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "2 times 2 = 4"
        voice.Speak(message)
    End Sub

    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "2 times 3 = 6"
        voice.Speak(message)
    End Sub

    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "2 times 4 = 8"
        voice.Speak(message)
    End Sub

    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "2 times 5 = 10"
        voice.Speak(message)
    End Sub

    Private Sub Button18_Click(sender As System.Object, e As System.EventArgs) Handles Button18.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "2 times 6 = 12"
        voice.Speak(message)
    End Sub

    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "2 times 7 = 14"
        voice.Speak(message)
    End Sub

    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Three handlers read 16: 2 times 8 here, 4 times 4 (Button40) and 8 times 2 (Button99).
        message = "2 times 8 = 16"
        voice.Speak(message)
    End Sub

    Private Sub Button21_Click(sender As System.Object, e As System.EventArgs) Handles Button21.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "2 times 9 = 18"
        voice.Speak(message)
    End Sub

    Private Sub Button22_Click(sender As System.Object, e As System.EventArgs) Handles Button22.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "2 times 10 = 20"
        voice.Speak(message)
    End Sub

    Private Sub Button23_Click(sender As System.Object, e As System.EventArgs) Handles Button23.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "2 times 11 = 22"
        voice.Speak(message)
    End Sub

    Private Sub Button24_Click(sender As System.Object, e As System.EventArgs) Handles Button24.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 2 × 12 = 24 repeats the product of the 12 times 2 handler (Button126).
        message = "2 times 12 = 24"
        voice.Speak(message)
    End Sub

    Private Sub Button25_Click(sender As System.Object, e As System.EventArgs) Handles Button25.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Button25 starts the 3 row: (24 \ 12) + 1 = 3 and (24 Mod 12) + 1 = 1.
        message = "3 times 1 = 3"
        voice.Speak(message)
    End Sub

    Private Sub Button26_Click(sender As System.Object, e As System.EventArgs) Handles Button26.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "3 times 2 = 6"
        voice.Speak(message)
    End Sub

    Private Sub Button27_Click(sender As System.Object, e As System.EventArgs) Handles Button27.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "3 times 3 = 9"
        voice.Speak(message)
    End Sub

    Private Sub Button28_Click(sender As System.Object, e As System.EventArgs) Handles Button28.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Button28 traced: (27 \ 12) + 1 = 3 and (27 Mod 12) + 1 = 4, giving 3 × 4 = 12.
        message = "3 times 4 = 12"
        voice.Speak(message)
    End Sub

    Private Sub Button29_Click(sender As System.Object, e As System.EventArgs) Handles Button29.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "3 times 5 = 15"
        voice.Speak(message)
    End Sub

    Private Sub Button30_Click(sender As System.Object, e As System.EventArgs) Handles Button30.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Worked case for Button30: (29 \ 12) + 1 = 3 and (29 Mod 12) + 1 = 6, so it reads 3 × 6 =
        ' 18.
        message = "3 times 6 = 18"
        voice.Speak(message)
    End Sub

    Private Sub Button31_Click(sender As System.Object, e As System.EventArgs) Handles Button31.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "3 times 7 = 21"
        voice.Speak(message)
    End Sub

    Private Sub Button32_Click(sender As System.Object, e As System.EventArgs) Handles Button32.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "3 times 8 = 24"
        voice.Speak(message)
    End Sub

    Private Sub Button33_Click(sender As System.Object, e As System.EventArgs) Handles Button33.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "3 times 9 = 27"
        voice.Speak(message)
    End Sub

    Private Sub Button34_Click(sender As System.Object, e As System.EventArgs) Handles Button34.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "3 times 10 = 30"
        voice.Speak(message)
    End Sub

    Private Sub Button35_Click(sender As System.Object, e As System.EventArgs) Handles Button35.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "3 times 11 = 33"
        voice.Speak(message)
    End Sub

    Private Sub Button36_Click(sender As System.Object, e As System.EventArgs) Handles Button36.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Five handlers speak 36: 3 times 12, 12 times 3, 4 times 9, 9 times 4 and 6 times 6.
        message = "3 times 12 = 36"
        voice.Speak(message)
    End Sub

    Private Sub Button37_Click(sender As System.Object, e As System.EventArgs) Handles Button37.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Button37 starts the 4 row: (36 \ 12) + 1 = 4 and (36 Mod 12) + 1 = 1.
        message = "4 times 1 = 4"
        voice.Speak(message)
    End Sub

    Private Sub Button38_Click(sender As System.Object, e As System.EventArgs) Handles Button38.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "4 times 2 = 8"
        voice.Speak(message)
    End Sub

    Private Sub Button39_Click(sender As System.Object, e As System.EventArgs) Handles Button39.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "4 times 3 = 12"
        voice.Speak(message)
    End Sub

    Private Sub Button40_Click(sender As System.Object, e As System.EventArgs) Handles Button40.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 4 × 4 = 16 is the 4-row diagonal fact. Button40 gives (39 \ 12) + 1 = 4 and (39 Mod 12)
        ' + 1 = 4.
        message = "4 times 4 = 16"
        voice.Speak(message)
    End Sub

    Private Sub Button41_Click(sender As System.Object, e As System.EventArgs) Handles Button41.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "4 times 5 = 20"
        voice.Speak(message)
    End Sub

    Private Sub Button42_Click(sender As System.Object, e As System.EventArgs) Handles Button42.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "4 times 6 = 24"
        voice.Speak(message)
    End Sub

    Private Sub Button43_Click(sender As System.Object, e As System.EventArgs) Handles Button43.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "4 times 7 = 28"
        voice.Speak(message)
    End Sub

    Private Sub Button44_Click(sender As System.Object, e As System.EventArgs) Handles Button44.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Button44 traced: (43 \ 12) + 1 = 4 and (43 Mod 12) + 1 = 8, so it reads 4 × 8 = 32, the
        ' same product as the 8 times 4 handler (Button101).
        message = "4 times 8 = 32"
        voice.Speak(message)
    End Sub

    Private Sub Button45_Click(sender As System.Object, e As System.EventArgs) Handles Button45.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "4 times 9 = 36"
        voice.Speak(message)
    End Sub

    Private Sub Button46_Click(sender As System.Object, e As System.EventArgs) Handles Button46.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "4 times 10 = 40"
        voice.Speak(message)
    End Sub

    Private Sub Button47_Click(sender As System.Object, e As System.EventArgs) Handles Button47.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "4 times 11 = 44"
        voice.Speak(message)
    End Sub

    Private Sub Button48_Click(sender As System.Object, e As System.EventArgs) Handles Button48.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "4 times 12 = 48"
        voice.Speak(message)
    End Sub

    Private Sub Button49_Click(sender As System.Object, e As System.EventArgs) Handles Button49.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Button49 begins the 5 row, because (48 \ 12) + 1 = 5 and (48 Mod 12) + 1 = 1.
        message = "5 times 1 = 5"
        voice.Speak(message)
    End Sub

    Private Sub Button50_Click(sender As System.Object, e As System.EventArgs) Handles Button50.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "5 times 2 = 10"
        voice.Speak(message)
    End Sub

    Private Sub Button51_Click(sender As System.Object, e As System.EventArgs) Handles Button51.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "5 times 3 = 15"
        voice.Speak(message)
    End Sub

    Private Sub Button52_Click(sender As System.Object, e As System.EventArgs) Handles Button52.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "5 times 4 = 20"
        voice.Speak(message)
    End Sub

    Private Sub Button53_Click(sender As System.Object, e As System.EventArgs) Handles Button53.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 5 × 5 = 25 is on the diagonal, and no other handler reads 25.
        message = "5 times 5 = 25"
        voice.Speak(message)
    End Sub

    Private Sub Button54_Click(sender As System.Object, e As System.EventArgs) Handles Button54.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "5 times 6 = 30"
        voice.Speak(message)
    End Sub

    Private Sub Button55_Click(sender As System.Object, e As System.EventArgs) Handles Button55.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "5 times 7 = 35"
        voice.Speak(message)
    End Sub

    Private Sub Button56_Click(sender As System.Object, e As System.EventArgs) Handles Button56.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "5 times 8 = 40"
        voice.Speak(message)
    End Sub

    Private Sub Button57_Click(sender As System.Object, e As System.EventArgs) Handles Button57.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "5 times 9 = 45"
        voice.Speak(message)
    End Sub

    Private Sub Button58_Click(sender As System.Object, e As System.EventArgs) Handles Button58.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Button58 traced: (57 \ 12) + 1 = 5 and (57 Mod 12) + 1 = 10, giving 5 × 10 = 50, which
        ' the 10 times 5 handler (Button129) also reads.
        message = "5 times 10 = 50"
        voice.Speak(message)
    End Sub

    Private Sub Button59_Click(sender As System.Object, e As System.EventArgs) Handles Button59.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "5 times 11 = 55"
        voice.Speak(message)
    End Sub

    Private Sub Button60_Click(sender As System.Object, e As System.EventArgs) Handles Button60.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "5 times 12 = 60"
        voice.Speak(message)
    End Sub

    Private Sub Button61_Click(sender As System.Object, e As System.EventArgs) Handles Button61.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Button61 begins the 6 row, because (60 \ 12) + 1 = 6 and (60 Mod 12) + 1 = 1.
        message = "6 times 1 = 6"
        voice.Speak(message)
    End Sub

    Private Sub Button62_Click(sender As System.Object, e As System.EventArgs) Handles Button62.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "6 times 2 = 12"
        voice.Speak(message)
    End Sub

    Private Sub Button63_Click(sender As System.Object, e As System.EventArgs) Handles Button63.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "6 times 3 = 18"
        voice.Speak(message)
    End Sub

    Private Sub Button64_Click(sender As System.Object, e As System.EventArgs) Handles Button64.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Button64 traced: (63 \ 12) + 1 = 6 and (63 Mod 12) + 1 = 4, so it reads 6 × 4 = 24.
        message = "6 times 4 = 24"
        voice.Speak(message)
    End Sub

    Private Sub Button65_Click(sender As System.Object, e As System.EventArgs) Handles Button65.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "6 times 5 = 30"
        voice.Speak(message)
    End Sub

    Private Sub Button66_Click(sender As System.Object, e As System.EventArgs) Handles Button66.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Button66 lands on the diagonal: (65 \ 12) + 1 = 6 and (65 Mod 12) + 1 = 6, so 6 × 6 = 36
        ' has no swapped twin.
        message = "6 times 6 = 36"
        voice.Speak(message)
    End Sub

    Private Sub Button67_Click(sender As System.Object, e As System.EventArgs) Handles Button67.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "6 times 7 = 42"
        voice.Speak(message)
    End Sub

    Private Sub Button68_Click(sender As System.Object, e As System.EventArgs) Handles Button68.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "6 times 8 = 48"
        voice.Speak(message)
    End Sub

    Private Sub Button69_Click(sender As System.Object, e As System.EventArgs) Handles Button69.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "6 times 9 = 54"
        voice.Speak(message)
    End Sub

    Private Sub Button70_Click(sender As System.Object, e As System.EventArgs) Handles Button70.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "6 times 10 = 60"
        voice.Speak(message)
    End Sub

    Private Sub Button71_Click(sender As System.Object, e As System.EventArgs) Handles Button71.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "6 times 11 = 66"
        voice.Speak(message)
    End Sub

    Private Sub Button72_Click(sender As System.Object, e As System.EventArgs) Handles Button72.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Button72 gives (71 \ 12) + 1 = 6 and (71 Mod 12) + 1 = 12, which closes the last row
        ' that the rule covers in full.
        message = "6 times 12 = 72"
        voice.Speak(message)
    End Sub

    Private Sub Button73_Click(sender As System.Object, e As System.EventArgs) Handles Button73.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Button73 opens the 7 row with (72 \ 12) + 1 = 7. It is the first of only three 7-row
        ' buttons that still fit the rule.
        message = "7 times 1 = 7"
        voice.Speak(message)
    End Sub

    Private Sub Button74_Click(sender As System.Object, e As System.EventArgs) Handles Button74.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "7 times 2 = 14"
        voice.Speak(message)
    End Sub

    Private Sub Button75_Click(sender As System.Object, e As System.EventArgs) Handles Button75.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Button75 is the last handler that matches the rule, with (74 \ 12) + 1 = 7 and (74 Mod
        ' 12) + 1 = 3. The rule would make Button76 the 7 times 4 fact, but Button76 speaks 11
        ' times 8 instead.
        message = "7 times 3 = 21"
        voice.Speak(message)
    End Sub

    Private Sub Button81_Click(sender As System.Object, e As System.EventArgs) Handles Button81.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' The 7 row resumes at Button81 with 7 times 4. Button81 to Button87 cover columns 4 to
        ' 10, and Button93 and Button97 cover columns 11 and 12.
        message = "7 times 4 = 28"
        voice.Speak(message)
    End Sub

    Private Sub Button82_Click(sender As System.Object, e As System.EventArgs) Handles Button82.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "7 times 5 = 35"
        voice.Speak(message)
    End Sub

    Private Sub Button83_Click(sender As System.Object, e As System.EventArgs) Handles Button83.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "7 times 6 = 42"
        voice.Speak(message)
    End Sub

    Private Sub Button84_Click(sender As System.Object, e As System.EventArgs) Handles Button84.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' The rule would give Button84 (83 \ 12) + 1 = 7 and (83 Mod 12) + 1 = 12, yet it speaks 7
        ' times 7. Past Button75, the number no longer predicts the column.
        message = "7 times 7 = 49"
        voice.Speak(message)
    End Sub

    Private Sub Button85_Click(sender As System.Object, e As System.EventArgs) Handles Button85.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "7 times 8 = 56"
        voice.Speak(message)
    End Sub

    Private Sub Button86_Click(sender As System.Object, e As System.EventArgs) Handles Button86.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "7 times 9 = 63"
        voice.Speak(message)
    End Sub

    Private Sub Button87_Click(sender As System.Object, e As System.EventArgs) Handles Button87.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 7 × 10 = 70 repeats the product of the 10 times 7 handler (Button131).
        message = "7 times 10 = 70"
        voice.Speak(message)
    End Sub

    Private Sub Button93_Click(sender As System.Object, e As System.EventArgs) Handles Button93.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 7 × 11 = 77 pairs with the 11 times 7 handler (Button143).
        message = "7 times 11 = 77"
        voice.Speak(message)
    End Sub

    Private Sub Button97_Click(sender As System.Object, e As System.EventArgs) Handles Button97.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "7 times 12 = 84"
        voice.Speak(message)
    End Sub

    Private Sub Button98_Click(sender As System.Object, e As System.EventArgs) Handles Button98.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' The 8 row runs from Button98 to Button106 for columns 1 to 9, then from Button108 to
        ' Button110 for columns 10 to 12. Button107, in between, speaks 12 times 4.
        message = "8 times 1 = 8"
        voice.Speak(message)
    End Sub

    Private Sub Button99_Click(sender As System.Object, e As System.EventArgs) Handles Button99.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "8 times 2 = 16"
        voice.Speak(message)
    End Sub

    Private Sub Button100_Click(sender As System.Object, e As System.EventArgs) Handles Button100.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "8 times 3 = 24"
        voice.Speak(message)
    End Sub

    Private Sub Button101_Click(sender As System.Object, e As System.EventArgs) Handles Button101.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "8 times 4 = 32"
        voice.Speak(message)
    End Sub

    Private Sub Button102_Click(sender As System.Object, e As System.EventArgs) Handles Button102.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 8 × 5 = 40 is shared with the 4 times 10, 5 times 8 and 10 times 4 handlers.
        message = "8 times 5 = 40"
        voice.Speak(message)
    End Sub

    Private Sub Button103_Click(sender As System.Object, e As System.EventArgs) Handles Button103.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "8 times 6 = 48"
        voice.Speak(message)
    End Sub

    Private Sub Button104_Click(sender As System.Object, e As System.EventArgs) Handles Button104.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "8 times 7 = 56"
        voice.Speak(message)
    End Sub

    Private Sub Button105_Click(sender As System.Object, e As System.EventArgs) Handles Button105.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 8 × 8 = 64 sits on the diagonal, and this is the only handler that reads 64.
        message = "8 times 8 = 64"
        voice.Speak(message)
    End Sub

    Private Sub Button106_Click(sender As System.Object, e As System.EventArgs) Handles Button106.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "8 times 9 = 72"
        voice.Speak(message)
    End Sub

    Private Sub Button108_Click(sender As System.Object, e As System.EventArgs) Handles Button108.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "8 times 10 = 80"
        voice.Speak(message)
    End Sub

    Private Sub Button109_Click(sender As System.Object, e As System.EventArgs) Handles Button109.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 8 × 11 = 88 is the twin of the 11 times 8 handler (Button76).
        message = "8 times 11 = 88"
        voice.Speak(message)
    End Sub

    Private Sub Button110_Click(sender As System.Object, e As System.EventArgs) Handles Button110.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "8 times 12 = 96"
        voice.Speak(message)
    End Sub

    Private Sub Button111_Click(sender As System.Object, e As System.EventArgs) Handles Button111.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' The 9 row runs from Button111 to Button119 for columns 1 to 9 and from Button121 to
        ' Button123 for columns 10 to 12, stepping over Button120.
        message = "9 times 1 = 9"
        voice.Speak(message)
    End Sub

    Private Sub Button112_Click(sender As System.Object, e As System.EventArgs) Handles Button112.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "9 times 2 = 18"
        voice.Speak(message)
    End Sub

    Private Sub Button113_Click(sender As System.Object, e As System.EventArgs) Handles Button113.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "9 times 3 = 27"
        voice.Speak(message)
    End Sub

    Private Sub Button114_Click(sender As System.Object, e As System.EventArgs) Handles Button114.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 9 × 4 = 36 is one of the five handlers that speak 36.
        message = "9 times 4 = 36"
        voice.Speak(message)
    End Sub

    Private Sub Button115_Click(sender As System.Object, e As System.EventArgs) Handles Button115.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "9 times 5 = 45"
        voice.Speak(message)
    End Sub

    Private Sub Button116_Click(sender As System.Object, e As System.EventArgs) Handles Button116.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "9 times 6 = 54"
        voice.Speak(message)
    End Sub

    Private Sub Button117_Click(sender As System.Object, e As System.EventArgs) Handles Button117.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "9 times 7 = 63"
        voice.Speak(message)
    End Sub

    Private Sub Button118_Click(sender As System.Object, e As System.EventArgs) Handles Button118.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "9 times 8 = 72"
        voice.Speak(message)
    End Sub

    Private Sub Button119_Click(sender As System.Object, e As System.EventArgs) Handles Button119.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 9 × 9 = 81 is on the diagonal, and no other handler reads 81.
        message = "9 times 9 = 81"
        voice.Speak(message)
    End Sub

    Private Sub Button121_Click(sender As System.Object, e As System.EventArgs) Handles Button121.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "9 times 10 = 90"
        voice.Speak(message)
    End Sub

    Private Sub Button122_Click(sender As System.Object, e As System.EventArgs) Handles Button122.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "9 times 11 = 99"
        voice.Speak(message)
    End Sub

    Private Sub Button123_Click(sender As System.Object, e As System.EventArgs) Handles Button123.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "9 times 12 = 108"
        voice.Speak(message)
    End Sub

    Private Sub Button124_Click(sender As System.Object, e As System.EventArgs) Handles Button124.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' The 10 row uses Button124 and Button125 for columns 1 and 2, then Button127 to Button136
        ' for columns 3 to 12, stepping over Button126 (12 times 2).
        message = "10 times 1 = 10"
        voice.Speak(message)
    End Sub

    Private Sub Button125_Click(sender As System.Object, e As System.EventArgs) Handles Button125.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "10 times 2 = 20"
        voice.Speak(message)
    End Sub

    Private Sub Button127_Click(sender As System.Object, e As System.EventArgs) Handles Button127.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "10 times 3 = 30"
        voice.Speak(message)
    End Sub

    Private Sub Button128_Click(sender As System.Object, e As System.EventArgs) Handles Button128.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "10 times 4 = 40"
        voice.Speak(message)
    End Sub

    Private Sub Button129_Click(sender As System.Object, e As System.EventArgs) Handles Button129.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "10 times 5 = 50"
        voice.Speak(message)
    End Sub

    Private Sub Button130_Click(sender As System.Object, e As System.EventArgs) Handles Button130.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Four handlers read 60: 5 times 12, 12 times 5, 6 times 10 and 10 times 6.
        message = "10 times 6 = 60"
        voice.Speak(message)
    End Sub

    Private Sub Button131_Click(sender As System.Object, e As System.EventArgs) Handles Button131.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "10 times 7 = 70"
        voice.Speak(message)
    End Sub

    Private Sub Button132_Click(sender As System.Object, e As System.EventArgs) Handles Button132.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "10 times 8 = 80"
        voice.Speak(message)
    End Sub

    Private Sub Button133_Click(sender As System.Object, e As System.EventArgs) Handles Button133.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "10 times 9 = 90"
        voice.Speak(message)
    End Sub

    Private Sub Button134_Click(sender As System.Object, e As System.EventArgs) Handles Button134.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 10 × 10 = 100 is the first three-digit product in the 10 row; 110 and 120 follow.
        message = "10 times 10 = 100"
        voice.Speak(message)
    End Sub

    Private Sub Button135_Click(sender As System.Object, e As System.EventArgs) Handles Button135.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "10 times 11 = 110"
        voice.Speak(message)
    End Sub

    Private Sub Button136_Click(sender As System.Object, e As System.EventArgs) Handles Button136.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "10 times 12 = 120"
        voice.Speak(message)
    End Sub

    Private Sub Button137_Click(sender As System.Object, e As System.EventArgs) Handles Button137.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Button137 to Button143 give columns 1 to 7 of the 11 row; its columns 8 to 12 are in
        ' Button76 to Button80.
        message = "11 times 1 = 11"
        voice.Speak(message)
    End Sub

    Private Sub Button138_Click(sender As System.Object, e As System.EventArgs) Handles Button138.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "11 times 2 = 22"
        voice.Speak(message)
    End Sub

    Private Sub Button139_Click(sender As System.Object, e As System.EventArgs) Handles Button139.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "11 times 3 = 33"
        voice.Speak(message)
    End Sub

    Private Sub Button140_Click(sender As System.Object, e As System.EventArgs) Handles Button140.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 11 × 4 = 44 pairs only with the 4 times 11 handler (Button47).
        message = "11 times 4 = 44"
        voice.Speak(message)
    End Sub

    Private Sub Button141_Click(sender As System.Object, e As System.EventArgs) Handles Button141.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "11 times 5 = 55"
        voice.Speak(message)
    End Sub

    Private Sub Button142_Click(sender As System.Object, e As System.EventArgs) Handles Button142.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' 11 × 6 = 66 pairs only with the 6 times 11 handler (Button71).
        message = "11 times 6 = 66"
        voice.Speak(message)
    End Sub

    Private Sub Button143_Click(sender As System.Object, e As System.EventArgs) Handles Button143.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "11 times 7 = 77"
        voice.Speak(message)
    End Sub

    Private Sub Button144_Click(sender As System.Object, e As System.EventArgs) Handles Button144.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Button144 holds only the first 12-row fact. 12 is also read by the 1 times 12, 2 times
        ' 6, 3 times 4, 4 times 3 and 6 times 2 handlers.
        message = "12 times 1 = 12"
        voice.Speak(message)
    End Sub
    ''' <summary>
    ''' The announcement finishes before the next screen appears, because Speak blocks until it is
    ''' done.
    ''' </summary>
    Private Sub Label6_Click(sender As System.Object, e As System.EventArgs) Handles Label6.Click
        ' Each navigation label follows the button pattern, speaking a fixed phrase with a new
        ' voice of its own, then adds the switch to another form.
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "Practice addition"
        voice.Speak(message)
        ' Show is modeless, so it returns straight away, and this form is hidden while the new
        ' form is already on screen.
        Addition3.Show()
        ' Hide keeps this form loaded rather than closing it, so it can be shown again later.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' This handler has the same speak, show and hide order as the Label6 handler; only the phrase
    ''' and the target form differ.
    ''' </summary>
    Private Sub Label5_Click(sender As System.Object, e As System.EventArgs) Handles Label5.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "Practice Multiplication"
        voice.Speak(message)
        ' Showing the target before hiding this form keeps one of the two windows visible at every
        ' step of the switch.
        Multiplication.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' This third navigation label is built like the other two. The target form is named only in
    ''' the Show call, so the spoken phrase and the form shown must be kept in step by hand.
    ''' </summary>
    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "Practice Subtraction"
        voice.Speak(message)
        Subtraction.Show()
        Me.Hide()
    End Sub

    Private Sub Button161_Click(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
