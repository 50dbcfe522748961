''' <summary>
''' Picking a planet in the list writes and speaks a sentence that joins the entry with the ordinal
''' at the same index.
''' </summary>
Public Class Planets
    ''' <summary>
    ''' Index 0 is "first", so the list entries must run outward from the Sun.
    ''' </summary>
    Dim Places() As String = {"first", "second", "third", "fourth", "fifth", "sixth", "seventh", "eighth"}

    Private Sub Planets_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim speech = CreateObject("Sapi.Spvoice")
        Label3.Text = ListBox1.SelectedItem & " is the " & Places(ListBox1.SelectedIndex) & " planet from the Sun"
        speech.Speak(Label3.Text)
    End Sub
End Class
