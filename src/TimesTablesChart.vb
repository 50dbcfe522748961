Partial Public Class TimesTablesChart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each button handler builds its own voice and speaks one fixed fact. Button numbers do not
    ''' follow the table order, so the message text is the only link between a button and its fact.
    ''' </summary>
    Private Sub Button76_Click(sender As System.Object, e As System.EventArgs)
        Dim message As String
        ' The voice is created late-bound through COM, so Speak is resolved at run time and a
        ' mistyped member name fails only when clicked.
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "11 times 8 = 88"
        ' Speak with default flags is synchronous, so the form does not respond until the sentence
        ' has been read.
        voice.Speak(message)
    End Sub

    Private Sub Button77_Click(sender As System.Object, e As System.EventArgs)
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "11 times 9 = 99"
        voice.Speak(message)
    End Sub

    Private Sub Button78_Click(sender As System.Object, e As System.EventArgs)
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "11 times 10 = 110"
        voice.Speak(message)
    End Sub

    Private Sub Button79_Click(sender As System.Object, e As System.EventArgs)
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "11 times 11 = 121"
        voice.Speak(message)
    End Sub

    Private Sub Button80_Click(sender As System.Object, e As System.EventArgs)
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "11 times 12 = 132"
        voice.Speak(message)
    End Sub

    Private Sub Button126_Click(sender As System.Object, e As System.EventArgs)
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "12 times 2 = 24"
        voice.Speak(message)
    End Sub

    Private Sub Button120_Click(sender As System.Object, e As System.EventArgs)
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "12 times 3 = 36"
        voice.Speak(message)
    End Sub

    Private Sub Button107_Click(sender As System.Object, e As System.EventArgs)
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "12 times 4 = 48"
        voice.Speak(message)
    End Sub

    Private Sub Button92_Click(sender As System.Object, e As System.EventArgs)
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "12 times 5 = 60"
        voice.Speak(message)
    End Sub

    Private Sub Button91_Click(sender As System.Object, e As System.EventArgs)
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "12 times 6 = 72"
        voice.Speak(message)
    End Sub

    Private Sub Button90_Click(sender As System.Object, e As System.EventArgs)
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "12 times 7 = 84"
        voice.Speak(message)
    End Sub

    Private Sub Button89_Click(sender As System.Object, e As System.EventArgs)
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "12 times 8 = 96"
        voice.Speak(message)
    End Sub

    Private Sub Button88_Click(sender As System.Object, e As System.EventArgs)
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "12 times 9 = 108"
        voice.Speak(message)
    End Sub

    Private Sub Button96_Click(sender As System.Object, e As System.EventArgs)
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "12 times 10 = 120"
        voice.Speak(message)
    End Sub

    Private Sub Button95_Click(sender As System.Object, e As System.EventArgs)
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        ' Reads the same product as the 11 times 12 button (11 × 12 = 12 × 11 = 132).
        message = "12 times 11 = 132"
        voice.Speak(message)
    End Sub

    Private Sub Button94_Click(sender As System.Object, e As System.EventArgs)
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "12 times 12 = 144"
        voice.Speak(message)
    End Sub
    ''' <summary>
    ''' The announcement finishes before the next screen appears, because Speak blocks until it is
    ''' done.
    ''' </summary>
    Private Sub Label6_Click(sender As System.Object, e As System.EventArgs)
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "Practice addition"
        voice.Speak(message)
        Addition3.Show()
        ' Hide keeps this form loaded rather than closing it, so it can be shown again later.
        Me.Hide()
    End Sub

    Private Sub Label5_Click(sender As System.Object, e As System.EventArgs)
        Dim message As String
        Dim voice = CreateObject("Sapi.Spvoice")
        message = "Practice Multiplication"
        voice.Speak(message)
        Multiplication.Show()
        Me.Hide()

    End Sub

    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs)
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
