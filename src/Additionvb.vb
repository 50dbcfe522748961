''' <summary>
''' Serves as a menu of addition levels: a click on a numbered label speaks the level aloud through
''' a SAPI voice, then shows the Addition form with the same number. The handlers share no fields.
''' Each one builds its own voice, speaks, and shows one form, and because Speak is called without
''' flags the phrase finishes before the form appears. Handlers cover labels 3 to 34, each ten from
''' 40 to 120, and 1000 to 4000 in thousands. The Load handler only opens the menu maximized.
''' </summary>
Public Class Additionvb


    ''' <summary>
    ''' Every level label follows the same pattern: speak the level, then show that level's form.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        ' Every local here is fresh on each click, so nothing carries over from an earlier click
        ' or from another handler.
        Dim speechText As String
        ' Dim with no As clause gives speech the type Object, the return type of CreateObject, so
        ' Speak below is resolved only at run time and a misspelt member fails only when the label
        ' is clicked. A new voice object is built on each click rather than kept on the form.
        Dim speech = CreateObject("Sapi.Spvoice")
        ' The phrase spells the level in words and must name the same number as the label in the
        ' Handles clause and the form shown below, here 3.
        speechText = "Addition up to three"
        ' Speak returns only when the whole phrase has been spoken, so the click holds the UI
        ' thread for that time and the form opens afterwards.
        speech.Speak(speechText)
        ' If CreateObject throws because SAPI is not registered, there is no handler here, so the
        ' exception leaves the event before this line and no form opens.
        Addition3.Show()
    End Sub

    ''' <summary>
    ''' Label4_Click and each handler after it repeat the steps above. Only three things change, and
    ''' they must agree: the label in Handles, the spoken phrase and the form shown, here all 4.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to four"
        speech.Speak(speechText)
        Addition4.Show()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to five"
        speech.Speak(speechText)
        Addition5.Show()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to six"
        speech.Speak(speechText)
        Addition6.Show()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to seven"
        speech.Speak(speechText)
        Addition7.Show()
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to eight"
        speech.Speak(speechText)
        Addition8.Show()
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to nine"
        speech.Speak(speechText)
        Addition9.Show()
    End Sub

    ''' <summary>
    ''' The Handles clause, not the sub's name, ties this code to Label10's Click event; a sub with
    ''' the right name but no Handles clause would never run.
    ''' </summary>
    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to ten"
        speech.Speak(speechText)
        Addition10.Show()
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to eleven"
        speech.Speak(speechText)
        Addition11.Show()
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to twelve"
        speech.Speak(speechText)
        Addition12.Show()
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to thirteen"
        speech.Speak(speechText)
        Addition13.Show()
    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to fourteen"
        speech.Speak(speechText)
        Addition14.Show()
    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to fifteen"
        speech.Speak(speechText)
        Addition15.Show()
    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to sixteen"
        speech.Speak(speechText)
        Addition16.Show()
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to seventeen"
        speech.Speak(speechText)
        Addition17.Show()
    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to eighteen"
        speech.Speak(speechText)
        Addition18.Show()
    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to nineteen"
        speech.Speak(speechText)
        Addition19.Show()
    End Sub

    ''' <summary>
    ''' Twenty is the last level here spoken as a single word. From Label21 on, tens and units are
    ''' two words with no hyphen, as in "twenty one".
    ''' </summary>
    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to twenty"
        speech.Speak(speechText)
        Addition20.Show()
    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to twenty one"
        speech.Speak(speechText)
        Addition21.Show()
    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to twenty two"
        speech.Speak(speechText)
        Addition22.Show()
    End Sub

    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label23.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to twenty three"
        speech.Speak(speechText)
        Addition23.Show()
    End Sub

    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to twenty four"
        speech.Speak(speechText)
        Addition24.Show()
    End Sub

    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to twenty five"
        speech.Speak(speechText)
        Addition25.Show()
    End Sub

    Private Sub Label26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label26.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to twenty six"
        speech.Speak(speechText)
        Addition26.Show()
    End Sub

    Private Sub Label27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label27.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to twenty seven"
        speech.Speak(speechText)
        Addition27.Show()
    End Sub

    Private Sub Label28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label28.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to twenty eight"
        speech.Speak(speechText)
        Addition28.Show()
    End Sub

    Private Sub Label29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label29.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to twenty nine"
        speech.Speak(speechText)
        Addition29.Show()
    End Sub

    Private Sub Label30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label30.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        ' Thirty, like twenty, is one word; the phrases for 31 to 34 that follow go back to two
        ' words.
        speechText = "Addition up to thirty"
        speech.Speak(speechText)
        Addition30.Show()
    End Sub

    Private Sub Label31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label31.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to thirty one"
        speech.Speak(speechText)
        Addition31.Show()
    End Sub

    Private Sub Label32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label32.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to thirty two"
        speech.Speak(speechText)
        Addition32.Show()
    End Sub

    Private Sub Label33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label33.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to thirty three"
        speech.Speak(speechText)
        Addition33.Show()
    End Sub

    ''' <summary>
    ''' Label34 is the last level one above the level before it. The next handler is Label40, and
    ''' from there the levels rise by ten up to 120.
    ''' </summary>
    Private Sub Label34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label34.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to thirty four"
        speech.Speak(speechText)
        Addition34.Show()
    End Sub

    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        ' Forty and the tens after it each keep the same three-way match; the number in label,
        ' phrase and form now steps by ten.
        speechText = "Addition up to forty"
        speech.Speak(speechText)
        Addition40.Show()
    End Sub

    Private Sub Label50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label50.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to fifty"
        speech.Speak(speechText)
        Addition50.Show()
    End Sub

    Private Sub Label60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label60.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to sixty"
        speech.Speak(speechText)
        Addition60.Show()
    End Sub

    Private Sub Label70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label70.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to seventy"
        speech.Speak(speechText)
        Addition70.Show()
    End Sub

    Private Sub Label80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label80.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to eighty"
        speech.Speak(speechText)
        Addition80.Show()
    End Sub

    Private Sub Label90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label90.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to ninety"
        speech.Speak(speechText)
        Addition90.Show()
    End Sub

    Private Sub Label100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label100.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to one hundred"
        speech.Speak(speechText)
        Addition100.Show()
    End Sub

    Private Sub Label110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label110.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        ' From 110 the phrase puts "and" before the tens, as in "one hundred and ten", while 100
        ' on its own is "one hundred".
        speechText = "Addition up to one hundred and ten"
        speech.Speak(speechText)
        Addition110.Show()
    End Sub

    Private Sub Label120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label120.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to one hundred and twenty"
        speech.Speak(speechText)
        Addition120.Show()
    End Sub

    ''' <summary>
    ''' After 120 the levels jump to thousands: 1000, 2000, 3000 and 4000, each spoken as a whole
    ''' phrase such as "one thousand".
    ''' </summary>
    Private Sub Label1000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1000.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to one thousand"
        speech.Speak(speechText)
        Addition1000.Show()
    End Sub

    Private Sub Label2000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2000.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to two thousand"
        speech.Speak(speechText)
        Addition2000.Show()
    End Sub

    Private Sub Label3000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3000.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to three thousand"
        speech.Speak(speechText)
        Addition3000.Show()
    End Sub

    ''' <summary>
    ''' Label4000 is the highest level here. A further level would need its own label, a sub whose
    ''' Handles clause names it, a phrase and a form, all with the same number.
    ''' </summary>
    Private Sub Label4000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4000.Click
        Dim speechText As String
        Dim speech = CreateObject("Sapi.Spvoice")
        speechText = "Addition up to four thousand"
        speech.Speak(speechText)
        Addition4000.Show()
    End Sub

    Private Sub Additionvb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs once per form instance, before the form is first shown, so the menu opens
        ' maximized; hiding and showing it again does not run this line again.
        Me.WindowState = FormWindowState.Maximized
    End Sub
End Class
