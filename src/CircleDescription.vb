''' <summary>
''' Reads a fixed sentence about a circle's diameter, radius or circumference aloud through the SAPI
''' voice when the matching picture box is clicked, on a form that opens maximized.
''' </summary>
Public Class CircleDescription
    Private Sub CircleDescription_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set on Load so the form fills the screen each time it is shown.
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

        ' Declared with no type, so it is Object and Speak is late-bound, resolved at run time.
        Dim tts
        Dim text As String
        ' A new voice object is created on every click rather than shared between handlers.
        tts = CreateObject("Sapi.Spvoice") ' Create Voice Type
        text = "The diameter of a circle is measured from one edge of the circle to the outer edge of the circle at the widest point" ' Set text in string
        ' With no flags Speak runs synchronously, so the click handler blocks until the whole
        ' sentence has been spoken.
        tts.Speak(text) ' Speak
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click

        Dim tts
        Dim text As String
        tts = CreateObject("Sapi.Spvoice") ' Create Voice Type
        text = "The radius of a circle is measured from the center of the circle to the edge of the circle" ' Set text in string
        tts.Speak(text) ' Speak
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click

        Dim tts
        Dim text As String
        tts = CreateObject("Sapi.Spvoice") ' Create Voice Type
        text = "The circumference of a circle is the length of the perimeter around the outside edge" ' Set text in string
        tts.Speak(text) ' Speak
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
End Class
