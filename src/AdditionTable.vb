' Partial Windows Forms window for an addition table that declares forty-nine buttons, two labels
' and a picture box as WithEvents fields, so Handles clauses anywhere in the class can bind to
' their events. When it loads, the window fills the screen. Clicking the picture box passes a
' fixed web address to the operating system to open. Neither handler reads or changes the declared
' buttons or labels.
Partial Public Class AdditionTable
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The button fields run in unbroken sequence from Button178 to Button226. WithEvents lets a
    ''' Handles clause attach to each one, and assigning a new control to a field moves those
    ''' handlers onto it.
    ''' </summary>
    Friend WithEvents Button178 As System.Windows.Forms.Button
    Friend WithEvents Button179 As System.Windows.Forms.Button
    Friend WithEvents Button180 As System.Windows.Forms.Button
    Friend WithEvents Button181 As System.Windows.Forms.Button
    Friend WithEvents Button182 As System.Windows.Forms.Button
    Friend WithEvents Button183 As System.Windows.Forms.Button
    Friend WithEvents Button184 As System.Windows.Forms.Button
    Friend WithEvents Button185 As System.Windows.Forms.Button
    Friend WithEvents Button186 As System.Windows.Forms.Button
    Friend WithEvents Button187 As System.Windows.Forms.Button
    Friend WithEvents Button188 As System.Windows.Forms.Button
    Friend WithEvents Button189 As System.Windows.Forms.Button
    Friend WithEvents Button190 As System.Windows.Forms.Button
    Friend WithEvents Button191 As System.Windows.Forms.Button
    Friend WithEvents Button192 As System.Windows.Forms.Button
    Friend WithEvents Button193 As System.Windows.Forms.Button
    Friend WithEvents Button194 As System.Windows.Forms.Button
    Friend WithEvents Button195 As System.Windows.Forms.Button
    Friend WithEvents Button196 As System.Windows.Forms.Button
    Friend WithEvents Button197 As System.Windows.Forms.Button
    Friend WithEvents Button198 As System.Windows.Forms.Button
    Friend WithEvents Button199 As System.Windows.Forms.Button
    Friend WithEvents Button200 As System.Windows.Forms.Button
    Friend WithEvents Button201 As System.Windows.Forms.Button
    Friend WithEvents Button202 As System.Windows.Forms.Button
    Friend WithEvents Button203 As System.Windows.Forms.Button
    Friend WithEvents Button204 As System.Windows.Forms.Button
    Friend WithEvents Button205 As System.Windows.Forms.Button
    Friend WithEvents Button206 As System.Windows.Forms.Button
    Friend WithEvents Button207 As System.Windows.Forms.Button
    Friend WithEvents Button208 As System.Windows.Forms.Button
    Friend WithEvents Button209 As System.Windows.Forms.Button
    Friend WithEvents Button210 As System.Windows.Forms.Button
    Friend WithEvents Button211 As System.Windows.Forms.Button
    Friend WithEvents Button212 As System.Windows.Forms.Button
    Friend WithEvents Button213 As System.Windows.Forms.Button
    Friend WithEvents Button214 As System.Windows.Forms.Button
    Friend WithEvents Button215 As System.Windows.Forms.Button
    Friend WithEvents Button216 As System.Windows.Forms.Button
    Friend WithEvents Button217 As System.Windows.Forms.Button
    Friend WithEvents Button218 As System.Windows.Forms.Button
    Friend WithEvents Button219 As System.Windows.Forms.Button
    Friend WithEvents Button220 As System.Windows.Forms.Button
    Friend WithEvents Button221 As System.Windows.Forms.Button
    Friend WithEvents Button222 As System.Windows.Forms.Button
    Friend WithEvents Button223 As System.Windows.Forms.Button
    Friend WithEvents Button224 As System.Windows.Forms.Button
    Friend WithEvents Button225 As System.Windows.Forms.Button
    Friend WithEvents Button226 As System.Windows.Forms.Button
    ''' <summary>
    ''' These two labels are only declared here; nothing in this part of the class sets their text.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The picture box works as a clickable link, and its Click is the only control event this part
    ''' of the class handles.
    ''' </summary>
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' The Handles clause runs this on the form's Load event.
    ''' </summary>
    Private Sub AdditionTable_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Maximizing during Load, before the form is first shown, makes it open full-screen rather
        ' than resizing after it appears.
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        ' Process.Start with a bare address relies on shell execution to open it in the default
        ' browser. Nothing catches a launch failure, so any exception passes out of the click
        ' handler.
        Process.Start("http://www.learningpublisher.example/EducationalDownloads/?product=education-for-life")
    End Sub
End Class
