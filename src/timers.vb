' Runs a spoken countdown form: each check box speaks a minute count through the SAPI voice and
' loads TextBox1 with that count times 60, Start runs Timer1 to subtract one per tick, and Stop
' and the two clear buttons halt or reset it. When TextBox1 falls to zero or less, Timer1 hands
' off to Timer2 by setting TextBox2 to "1". Timer2 counts that down to "0", announces that time is
' up, plays a sound resource three times and disables Start until Reset enables it again. TextBox1
' and TextBox2 hold all the shared state as text, parsed with CDbl on every tick.
Imports System.Media
Public Class Timers

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Speech comes before Timer1.Start, so the timer starts only after Speak returns; each
        ' speaking handler here creates its own late-bound voice object in the same way.
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "Start"
        r.Speak(s)
        Timer1.Start()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Timer1 is stopped before speaking, so no tick lands during speech; Timer2 is not
        ' touched, so a hand-off already under way still finishes.
        Timer1.Stop()
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "Stop"
        r.Speak(s)
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on unchecking as well, so clearing a checked box also speaks and
    ''' rewrites TextBox1; whichever box changed last sets the count, e.g. this one loads 60 (1 ×
    ''' 60).
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "1 Minute timer"
        r.Speak(s)
        TextBox1.Text = "60"
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "2 Minute timer"
        r.Speak(s)
        TextBox1.Text = "120"
    End Sub

    Private Sub Timers_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.WindowState = FormWindowState.Maximized

    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Parses the text, subtracts one and writes the Double back through implicit string
        ' conversion, e.g. "60" becomes "59"; starting from the reset value "0000" gives -1 on the
        ' first tick.
        TextBox1.Text = CDbl(TextBox1.Text) - 1
        ' The test parses the text, so it matches when the subtraction gives 0 or less.
        If CDbl(TextBox1.Text) <= 0 Then
            ' Clamps the display to "0" and sets the hand-off value in TextBox2 that Timer2_Tick
            ' counts down.
            TextBox1.Text = "0"
            TextBox2.Text = "1"
            ' Stopping here keeps later ticks from pushing TextBox1 below zero again.
            Timer1.Stop()
        End If
        ' Checked outside the block above, so Timer2 starts whenever TextBox2 reads "1", which in
        ' this code only the block above sets.
        If TextBox2.Text = "1" Then
            Timer2.Start()
        End If
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "Reset"
        r.Speak(s)
        ' Stops Timer1 but not Timer2, so a time-up already handed off still fires.
        Timer1.Stop()
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        CheckBox5.Checked = False
        CheckBox6.Checked = False
        CheckBox7.Checked = False
        CheckBox8.Checked = False
        CheckBox9.Checked = False
        CheckBox10.Checked = False
        CheckBox11.Checked = False
        CheckBox12.Checked = False
        CheckBox13.Checked = False
        CheckBox14.Checked = False
        CheckBox15.Checked = False
        CheckBox16.Checked = False
        CheckBox17.Checked = False
        CheckBox18.Checked = False
        CheckBox19.Checked = False
        CheckBox20.Checked = False
        ' Setting "0000" parses as 0. It is set after the boxes are cleared, so their handlers
        ' cannot overwrite it.
        TextBox1.Text = "0000"
        ' Re-enables Start, which Timer2_Tick disables after announcing that time is up; Button4
        ' does not do this.
        Button1.Enabled = True
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "3 Minute timer"
        r.Speak(s)
        TextBox1.Text = "180"
    End Sub

    Private Sub CheckBox4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "4 Minute timer"
        r.Speak(s)
        TextBox1.Text = "240"
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox5.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "5 Minute timer"
        r.Speak(s)
        TextBox1.Text = "300"
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox6.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "6 Minute timer"
        r.Speak(s)
        TextBox1.Text = "360"
    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox7.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "7 Minute timer"
        r.Speak(s)
        TextBox1.Text = "420"
    End Sub

    Private Sub CheckBox8_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox8.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "8 Minute timer"
        r.Speak(s)
        TextBox1.Text = "480"
    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox9.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "9 Minute timer"
        r.Speak(s)
        TextBox1.Text = "540"
    End Sub

    Private Sub CheckBox10_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox10.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "10 Minute timer"
        r.Speak(s)
        TextBox1.Text = "600"
    End Sub

    ''' <summary>
    ''' Numbering runs backwards from here: CheckBox20 loads 11 minutes (660) and CheckBox11 loads
    ''' 20 minutes (1200).
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox20.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "11 Minute timer"
        r.Speak(s)
        TextBox1.Text = "660"
    End Sub

    Private Sub CheckBox19_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox19.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "12 Minute timer"
        r.Speak(s)
        TextBox1.Text = "720"
    End Sub

    Private Sub CheckBox18_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox18.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "13 Minute timer"
        r.Speak(s)
        TextBox1.Text = "780"
    End Sub

    Private Sub CheckBox17_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox17.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "14 Minute timer"
        r.Speak(s)
        TextBox1.Text = "840"
    End Sub

    Private Sub CheckBox16_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox16.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "15 Minute timer"
        r.Speak(s)
        TextBox1.Text = "900"
    End Sub

    Private Sub CheckBox15_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox15.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "16 Minute timer"
        r.Speak(s)
        TextBox1.Text = "960"
    End Sub

    Private Sub CheckBox14_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox14.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "17 Minute timer"
        r.Speak(s)
        TextBox1.Text = "1020"
    End Sub

    Private Sub CheckBox13_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox13.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "18 Minute timer"
        r.Speak(s)
        TextBox1.Text = "1080"
    End Sub

    Private Sub CheckBox12_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox12.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "19 Minute timer"
        r.Speak(s)
        TextBox1.Text = "1140"
    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox11.CheckedChanged
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "20 Minute timer"
        r.Speak(s)
        TextBox1.Text = "1200"
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim r = CreateObject("Sapi.Spvoice")
        Dim s = "All cleared"
        r.Speak(s)
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        CheckBox5.Checked = False
        CheckBox6.Checked = False
        CheckBox7.Checked = False
        CheckBox8.Checked = False
        CheckBox9.Checked = False
        CheckBox10.Checked = False
        CheckBox11.Checked = False
        CheckBox12.Checked = False
        CheckBox13.Checked = False
        CheckBox14.Checked = False
        CheckBox15.Checked = False
        CheckBox16.Checked = False
        CheckBox17.Checked = False
        CheckBox18.Checked = False
        CheckBox19.Checked = False
        CheckBox20.Checked = False
        ' Set after the boxes are cleared, since each unchecked box's handler rewrites TextBox1;
        ' Timer1 keeps running if started, so its next tick turns "0000" into -1 and then stops
        ' with the hand-off to Timer2.
        TextBox1.Text = "0000"
    End Sub

    Private Sub PictureBox6_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox6.Click
        ' Process.Start passes the address to the shell, which opens it in the default browser;
        ' LinkLabel2 opens the same address.
        System.Diagnostics.Process.Start("http://downloads.example/EducationalDownloads/?product=education-for-life")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://downloads.example/EducationalDownloads/?product=education-for-life")
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        ' Counts TextBox2 down from "1" to "0", so the announcement comes one Timer2 tick after
        ' Timer1 ends; the test compares text, matching the string "0" produced by the conversion.
        TextBox2.Text = CDbl(TextBox2.Text) - 1
        If TextBox2.Text = "0" Then
            Timer2.Stop()
            Dim r = CreateObject("Sapi.Spvoice")
            Dim s = "Time is up"
            r.Speak(s)
            ' WaitToComplete blocks until each play ends, so the three calls sound back to back
            ' and the form does not respond meanwhile.
            My.Computer.Audio.Play(My.Resources.Randomize24, AudioPlayMode.WaitToComplete)
            My.Computer.Audio.Play(My.Resources.Randomize24, AudioPlayMode.WaitToComplete)
            My.Computer.Audio.Play(My.Resources.Randomize24, AudioPlayMode.WaitToComplete)
            ' Start stays disabled until Button3, the reset button, enables it.
            Button1.Enabled = False
        End If
    End Sub

End Class
