''' <summary>
''' Turns a non-negative whole number typed in TextBox1 into binary digits in TextBox2; the window
''' opens maximized.
''' </summary>
Public Class ConversionTheEasyWay

    Private Sub ConversionTheEasyWay_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim number As Long
        ' TryParse rejects blanks, decimals and values beyond Long, so 5 shows 101, while -3 or
        ' 2.5 gets the prompt.
        If Long.TryParse(TextBox1.Text, number) AndAlso number >= 0 Then
            TextBox2.Text = Convert.ToString(number, 2)
        Else
            MsgBox("Please type a whole number")
        End If
    End Sub
End Class
