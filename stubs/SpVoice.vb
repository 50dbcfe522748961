' Stand-in for the Windows speech voice (SAPI SpVoice), which this machine does not have.
' CreateObject("Sapi.Spvoice") makes this class through its ProgId; Speak writes the text that
' would have been spoken on standard output, so a run shows what was said.
<System.Runtime.InteropServices.ProgId("Sapi.Spvoice")> _
Public Class SpVoice
    Public Function Speak(ByVal Text As String) As Integer
        Console.WriteLine("Speak: " & Text)
        Return 0
    End Function
End Class
