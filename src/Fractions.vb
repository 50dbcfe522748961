''' <summary>
''' Menu form, maximized on load, that opens a fraction topic when a label is clicked. Label2 and
''' Label4 each create a late-bound SAPI SpVoice object, speak the topic name, then show the
''' MultiplyingFractions or DividingFractions default form once Speak returns. Label3's click does
''' nothing.
''' </summary>
Public Class Fractions

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click


        Dim mySpeech
        mySpeech = CreateObject("Sapi.Spvoice")
        mySpeech.Speak("Multiplying Fractions")


        MultiplyingFractions.Show()
    End Sub

    Private Sub Fractions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

        Dim mySpeech
        mySpeech = CreateObject("Sapi.Spvoice")
        mySpeech.Speak("Dividing Fractions")

        DividingFractions.Show()
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub
End Class
