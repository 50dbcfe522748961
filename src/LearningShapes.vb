''' <summary>
''' Lets the pupil pick one of five shapes: each label's click speaks the shape's name through a
''' newly created SAPI voice, then shows that shape's description form. The handlers share no state,
''' and the window opens maximized on load.
''' </summary>
Public Class LearningShapes

    Private Sub LearningShapes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Dim speech = CreateObject("Sapi.Spvoice")
        ' Speak blocks until the word ends, so CircleDescription appears only after it; the same
        ' order holds in each of the five handlers.
        speech.Speak("Circle")
        CircleDescription.Show()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Dim speech = CreateObject("Sapi.Spvoice")
        speech.Speak("Square")
        SquareDescription.Show()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Dim speech = CreateObject("Sapi.Spvoice")
        speech.Speak("Triangle")
        TriangleDescription.Show()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Dim speech = CreateObject("Sapi.Spvoice")
        speech.Speak("Rectangle")
        RectangleDescription.Show()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        Dim speech = CreateObject("Sapi.Spvoice")
        speech.Speak("Septagon")
        SeptagonDescription.Show()
    End Sub
End Class
