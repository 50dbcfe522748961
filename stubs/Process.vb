' Stand-in for the web browser, which this machine does not have. The program opens its web pages
' with Process.Start(address); only that member is here, and it writes the address that would have
' been opened on standard output, so a run shows which page was asked for.
Namespace Global.System.Diagnostics
    Public Class Process
        Public Shared Sub Start(ByVal fileName As String)
            Console.WriteLine("Open: " & fileName)
        End Sub
    End Class
End Namespace
