Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs a test's steps on a thread of its own, which then has its own default form instances, and
''' drives the forms through their own events: clicks, timer ticks and message boxes.
''' </summary>
Friend Module Ui
    Private output As IO.StringWriter
    Private ReadOnly shown As New List(Of String)
    ''' <summary>The button that the next message boxes are closed with.</summary>
    Public Answer As DialogResult = DialogResult.OK

    ''' <summary>The program's default form instances on the calling thread.</summary>
    Public ReadOnly Property Forms As Global.MathsTestForKids.My.MyProject.MyForms
        Get
            Return Global.MathsTestForKids.My.MyProject.Forms
        End Get
    End Property

    Public Sub Run(steps As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(
            Sub()
                Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler closer.Tick, AddressOf CloseMessageBoxes
                closer.Start()
                Try
                    steps()
                Catch ex As Exception
                    failure = ex
                Finally
                    closer.Stop()
                End Try
            End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        output = New IO.StringWriter()
        shown.Clear()
        Answer = DialogResult.OK
        Dim console = System.Console.Out
        System.Console.SetOut(output)
        Try
            worker.Start()
            worker.Join()
        Finally
            System.Console.SetOut(console)
        End Try
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>What the speech stand-in was asked to say, in order.</summary>
    Public Function Said() As List(Of String)
        Return Printed("Speak: ")
    End Function

    ''' <summary>The addresses that the browser stand-in was asked to open, in order.</summary>
    Public Function Opened() As List(Of String)
        Return Printed("Open: ")
    End Function

    Private Function Printed(prefix As String) As List(Of String)
        Dim lines As New List(Of String)
        For Each line In output.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
            If line.StartsWith(prefix) Then lines.Add(line.Substring(prefix.Length))
        Next
        Return lines
    End Function

    ''' <summary>The texts of the message boxes shown so far.</summary>
    Public Function Messages() As List(Of String)
        Return New List(Of String)(shown)
    End Function

    Public Sub Click(control As Control)
        If TypeOf control Is LinkLabel Then
            Dim link = DirectCast(control, LinkLabel)
            Invoke(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
        Else
            Invoke(control, "OnClick", EventArgs.Empty)
        End If
    End Sub

    Public Sub Tick(timer As System.Windows.Forms.Timer, Optional times As Integer = 1)
        For i = 1 To times
            Invoke(timer, "OnTick", EventArgs.Empty)
        Next
    End Sub

    Private Sub Invoke(target As Object, method As String, e As EventArgs)
        Dim found = target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing)
        Try
            found.Invoke(target, {e})
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Sub

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If form.Modal AndAlso form.GetType().Name = "MessageBoxForm" Then
                Dim text = form.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                shown.Add(If(text Is Nothing, form.Text, CStr(text.GetValue(form))))
                form.DialogResult = Answer
            End If
        Next
    End Sub
End Module
