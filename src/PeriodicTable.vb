Public Class PeriodicTable

    Private Sub PeriodicTable_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Each item reads "number symbol name", so the name is the third word.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim speech = CreateObject("Sapi.Spvoice")
        speech.Speak(ListBox1.SelectedItem.ToString().Split(" ")(2))
    End Sub
End Class
