''' <summary>
''' Opens maximized and, when the first picture is clicked, speaks a short description of a square
''' through the Windows speech engine.
''' </summary>
Public Class SquareDescription

    Private Sub SquareDescription_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim obj As Object, strMess As String
        ' Late binding by ProgID, so Speak is resolved at run time.
        obj = CreateObject("Sapi.Spvoice")
        strMess = "This is a square it has 4 equal sides " & _
           "  all angles of a square are 90 degrees" 'text to be spoken
        ' With default flags Speak is synchronous, so the click handler waits until the speech
        ' ends.
        obj.Speak(strMess)
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click

    End Sub
End Class
