''' <summary>
''' Serves as a menu of subtraction exercises: each label handler announces a level name through a
''' new late-bound SAPI voice and then shows the matching form, for ten levels, two master forms and
''' five forty-question levels. Because Speak runs synchronously, the form opens only after the name
''' has been spoken. The forms are reached through Visual Basic default instances, so repeated
''' clicks reuse the same instance until it is closed. On load, the menu copies the user name from
''' the Login form's text box and maximizes itself.
''' </summary>
Public Class Subtraction

    ''' <summary>
    ''' Every label handler here keeps this order: announce the level, wait for the voice to finish,
    ''' then show its form.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Dim speechText As String
        ' With no As clause, speech is inferred as Object, so Speak is bound at run time; if SAPI
        ' is not registered, CreateObject throws before any form is shown.
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Level one"
        speech.Speak(speechText)
        ' Show is modeless, so this menu stays open and usable behind the level; clicking again
        ' while the level is open does not create a second copy of it.
        Level1.Show()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Level two"
        speech.Speak(speechText)
        Level2.Show()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Level three"
        speech.Speak(speechText)
        Level3.Show()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Level four"
        speech.Speak(speechText)
        Level4.Show()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Level five"
        speech.Speak(speechText)
        Level5.Show()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Level six"
        speech.Speak(speechText)
        Level6.Show()
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Level seven"
        speech.Speak(speechText)
        Level7.Show()
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Level eight"
        speech.Speak(speechText)
        Level8.Show()
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Level nine"
        speech.Speak(speechText)
        Level9.Show()
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Level ten"
        speech.Speak(speechText)
        Level10.Show()
    End Sub

    ''' <summary>
    ''' Label12 and Label13 lead to the master forms instead of a numbered level, but they keep the
    ''' same announce-then-show order.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Master one"
        speech.Speak(speechText)
        Master1.Show()
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Master two"
        speech.Speak(speechText)
        Master2.Show()
    End Sub

    ''' <summary>
    ''' Labels 14 to 18 open separate forms for the forty-question runs of levels one to five; each
    ''' is a different default instance from the matching plain level.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Level one with forty questions"
        speech.Speak(speechText)
        Level1_40.Show()
    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Level two with forty questions"
        speech.Speak(speechText)
        Level2_40.Show()
    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Level three with forty questions"
        speech.Speak(speechText)
        Level3_40.Show()
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Level four with forty questions"
        speech.Speak(speechText)
        Level4_40.Show()
    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Level five with forty questions"
        speech.Speak(speechText)
        Level5_40.Show()
    End Sub

    Private Sub Subtraction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The name is copied only when it is not empty, so with no name typed the label keeps its
        ' previous text; reading Login here creates Login's default instance if none exists yet.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        ' The menu always opens maximized, whatever size the designer gave it.
        Me.WindowState = FormWindowState.Maximized
    End Sub
End Class
