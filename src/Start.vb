''' <summary>
''' Plays a tune to completion, maximizes the form and runs a countdown kept in TextBox1. Each tick
''' lowers the count by one and shows one picture at set values from 80 to 68, then at 62 stops the
''' timer and switches to the MathsForAll form.
''' </summary>
Public Class Start
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The text is converted to a number for the subtraction and back to text, so a non-numeric
        ' value makes this line throw.
        TextBox1.Text = TextBox1.Text - "1"
        If TextBox1.Text = "80" Then
            PictureBox2.Show()
        End If
        If TextBox1.Text = "78" Then
            PictureBox1.Show()
        End If
        If TextBox1.Text = "77" Then
            PictureBox6.Show()
        End If
        If TextBox1.Text = "76" Then
            PictureBox5.Show()
        End If
        If TextBox1.Text = "75" Then
            PictureBox4.Show()
        End If
        If TextBox1.Text = "74" Then
            PictureBox3.Show()
        End If
        If TextBox1.Text = "73" Then
            PictureBox8.Show()
        End If
        If TextBox1.Text = "72" Then
            PictureBox7.Show()
        End If
        If TextBox1.Text = "71" Then
            PictureBox9.Show()
        End If
        If TextBox1.Text = "70" Then
            PictureBox11.Show()
        End If
        If TextBox1.Text = "69" Then
            PictureBox10.Show()
        End If
        If TextBox1.Text = "68" Then
            PictureBox12.Show()
        End If
        ' This fires six ticks after the last picture appears at 68.
        If TextBox1.Text = "62" Then
            Timer1.Stop()
            MathsForAll.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub Start_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' WaitToComplete blocks until the tune ends, so maximizing and the countdown begin only
        ' afterward.
        My.Computer.Audio.Play(My.Resources.Resources.tunes, AudioPlayMode.WaitToComplete)
        Me.WindowState = FormWindowState.Maximized
        Timer1.Start()

        ' Ticks run on the UI thread, so none can fire before these pictures are hidden.
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
        PictureBox6.Hide()
        PictureBox7.Hide()
        PictureBox8.Hide()
        PictureBox9.Hide()
        PictureBox10.Hide()
        PictureBox11.Hide()
        PictureBox12.Hide()
    End Sub
End Class
