''' <summary>
''' Form that opens maximized; clicking its picture or its link label hands one shared web address
''' to Process.Start, which opens it with the system's default handler.
''' </summary>
Public Class SeptagonDescription
    Private Sub SeptagonDescription_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub


    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Process.Start("http://www.edushop.example/EducationalDownloads/?product=education-for-life")
    End Sub
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Same address as the picture's handler, so edit both together or the two controls will
        ' open different pages.
        Process.Start("http://www.edushop.example/EducationalDownloads/?product=education-for-life")
    End Sub
End Class
