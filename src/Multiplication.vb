''' <summary>
''' Serves as a menu form: clicking a label reads a times-table range aloud through the Windows SAPI
''' voice, then opens the matching times-table form. Every range handler follows the same three
''' steps. It creates a new SpVoice COM object, speaks a fixed phrase, then shows a form through its
''' default instance. The load handler copies the signed-in name from the Login form, maximizes the
''' window and closes the chart form, which the picture box click can reopen. The speed-test label
''' opens its login form with no speech.
''' </summary>
Public Class Multiplication


    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Dim speechText As String
        ' CreateObject binds by ProgID at run time, so speech is typed Object and Speak is
        ' resolved late; each click creates a fresh voice rather than sharing one.
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Times tables up to four"
        ' Speak with no flags returns only after the phrase has been spoken, so the form on the
        ' next line appears after the voice finishes.
        speech.Speak(speechText)
        ' Show on the default instance brings up the single shared copy of the form, and a new
        ' copy is created on access if the old one was closed.
        TimesTable4.Show()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Times tables up to three"
        speech.Speak(speechText)
        TimesTables3.Show()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Times tables up to five"
        speech.Speak(speechText)
        TimesTables5.Show()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Times tables up to six"
        speech.Speak(speechText)
        TimesTables6.Show()
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Times tables up to eleven"
        speech.Speak(speechText)
        TimesTables11.Show()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Times tables up to seven"
        speech.Speak(speechText)
        TimesTables7.Show()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Times tables up to eight"
        speech.Speak(speechText)
        TimesTables8.Show()
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Times tables up to nine"
        speech.Speak(speechText)
        TimesTables9.Show()
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Times tables up to ten"
        speech.Speak(speechText)
        TimesTables10.Show()
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Times tables up to twelve"
        speech.Speak(speechText)
        TimesTables12.Show()
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Times tables up to thirteen"
        speech.Speak(speechText)
        TimesTables13.Show()
    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Times tables up to fourteen"
        speech.Speak(speechText)
        TimesTables14.Show()
    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Times tables up to fifteen"
        speech.Speak(speechText)
        TimesTables15.Show()
    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Times tables up to sixteen"
        speech.Speak(speechText)
        TimesTables16.Show()
    End Sub

    ''' <summary>
    ''' Label numbers do not follow the table order: this Label8 handler announces seventeen and
    ''' opens TimesTables17.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Times tables up to seventeen"
        speech.Speak(speechText)
        TimesTables17.Show()
    End Sub

    Private Sub Multiplication_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty user name leaves the label with its designer text; Login is read through its
        ' default instance.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        Me.WindowState = FormWindowState.Maximized

        ' Closing the chart here keeps it from staying open while this menu is in use;
        ' PictureBox1_Click shows it again.
        TimesTablesChart.Close()

    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        ' Unlike the range labels, this opens the speed-test login without speaking first.
        SpeedTestLogin.Show()
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Reopens the chart form that the load handler closed.
        TimesTablesChart.Show()
    End Sub
End Class
