<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Addition31
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Addition31))
        Me.Label7 = New System.Windows.Forms.Label()
        Me.IncorrectAnswers = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TimerTextBox1 = New System.Windows.Forms.TextBox()
        Me.ButtonNext = New System.Windows.Forms.Button()
        Me.StartButton = New System.Windows.Forms.Button()
        Me.CorrectAnswerTextBox = New System.Windows.Forms.TextBox()
        Me.UserAnswerTextBox = New System.Windows.Forms.TextBox()
        Me.IAmScore = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.UserNameLoggedInLabel = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(834, 177)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(129, 33)
        Me.Label7.TabIndex = 64
        Me.Label7.Text = "Incorrect"
        '
        'IncorrectAnswers
        '
        Me.IncorrectAnswers.AutoSize = True
        Me.IncorrectAnswers.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncorrectAnswers.Location = New System.Drawing.Point(875, 233)
        Me.IncorrectAnswers.Name = "IncorrectAnswers"
        Me.IncorrectAnswers.Size = New System.Drawing.Size(51, 55)
        Me.IncorrectAnswers.TabIndex = 63
        Me.IncorrectAnswers.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(853, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 33)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "Score"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(380, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 25)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = "="
        '
        'TimerTextBox1
        '
        Me.TimerTextBox1.Enabled = False
        Me.TimerTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimerTextBox1.Location = New System.Drawing.Point(13, 11)
        Me.TimerTextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TimerTextBox1.Name = "TimerTextBox1"
        Me.TimerTextBox1.Size = New System.Drawing.Size(148, 40)
        Me.TimerTextBox1.TabIndex = 59
        Me.TimerTextBox1.Text = "90"
        Me.TimerTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonNext
        '
        Me.ButtonNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNext.Location = New System.Drawing.Point(657, 177)
        Me.ButtonNext.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonNext.Name = "ButtonNext"
        Me.ButtonNext.Size = New System.Drawing.Size(122, 49)
        Me.ButtonNext.TabIndex = 58
        Me.ButtonNext.Text = "Next"
        Me.ButtonNext.UseVisualStyleBackColor = True
        '
        'StartButton
        '
        Me.StartButton.Location = New System.Drawing.Point(22, 186)
        Me.StartButton.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.Size = New System.Drawing.Size(112, 35)
        Me.StartButton.TabIndex = 57
        Me.StartButton.Text = "StartButton"
        Me.StartButton.UseVisualStyleBackColor = True
        '
        'CorrectAnswerTextBox
        '
        Me.CorrectAnswerTextBox.Location = New System.Drawing.Point(22, 245)
        Me.CorrectAnswerTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CorrectAnswerTextBox.Name = "CorrectAnswerTextBox"
        Me.CorrectAnswerTextBox.Size = New System.Drawing.Size(112, 20)
        Me.CorrectAnswerTextBox.TabIndex = 56
        Me.CorrectAnswerTextBox.Visible = False
        '
        'UserAnswerTextBox
        '
        Me.UserAnswerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserAnswerTextBox.Location = New System.Drawing.Point(457, 177)
        Me.UserAnswerTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UserAnswerTextBox.Name = "UserAnswerTextBox"
        Me.UserAnswerTextBox.Size = New System.Drawing.Size(105, 49)
        Me.UserAnswerTextBox.TabIndex = 55
        '
        'IAmScore
        '
        Me.IAmScore.AutoSize = True
        Me.IAmScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IAmScore.Location = New System.Drawing.Point(876, 80)
        Me.IAmScore.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.IAmScore.Name = "IAmScore"
        Me.IAmScore.Size = New System.Drawing.Size(51, 55)
        Me.IAmScore.TabIndex = 54
        Me.IAmScore.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(292, 177)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 42)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(232, 177)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 42)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "+"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(182, 177)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 42)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "0"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(626, 365)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 55)
        Me.Label13.TabIndex = 93
        Me.Label13.Text = "X"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(550, 365)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 55)
        Me.Label12.TabIndex = 92
        Me.Label12.Text = "X"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(477, 365)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 55)
        Me.Label11.TabIndex = 91
        Me.Label11.Text = "X"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(402, 365)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 55)
        Me.Label10.TabIndex = 90
        Me.Label10.Text = "X"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label9.Location = New System.Drawing.Point(326, 365)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 55)
        Me.Label9.TabIndex = 89
        Me.Label9.Text = "X"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(22, 143)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 35)
        Me.Button1.TabIndex = 94
        Me.Button1.Text = "Reset"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'UserNameLoggedInLabel
        '
        Me.UserNameLoggedInLabel.AutoSize = True
        Me.UserNameLoggedInLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameLoggedInLabel.Location = New System.Drawing.Point(68, 56)
        Me.UserNameLoggedInLabel.Name = "UserNameLoggedInLabel"
        Me.UserNameLoggedInLabel.Size = New System.Drawing.Size(66, 20)
        Me.UserNameLoggedInLabel.TabIndex = 96
        Me.UserNameLoggedInLabel.Text = "Label15"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(38, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 20)
        Me.Label16.TabIndex = 95
        Me.Label16.Text = "Hi"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(434, 59)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(182, 13)
        Me.Label8.TabIndex = 98
        Me.Label8.Text = "Score 20 correct answers to proceed"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(430, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(194, 37)
        Me.Label5.TabIndex = 97
        Me.Label5.Text = "Addition test"
        '
        'Addition31
        '
        Me.AcceptButton = Me.ButtonNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkOrange
        Me.ClientSize = New System.Drawing.Size(1036, 510)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.UserNameLoggedInLabel)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.IncorrectAnswers)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TimerTextBox1)
        Me.Controls.Add(Me.ButtonNext)
        Me.Controls.Add(Me.StartButton)
        Me.Controls.Add(Me.CorrectAnswerTextBox)
        Me.Controls.Add(Me.UserAnswerTextBox)
        Me.Controls.Add(Me.IAmScore)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Addition31"
        Me.Text = "The maximum of any one number is 31"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents IncorrectAnswers As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TimerTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonNext As System.Windows.Forms.Button
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents CorrectAnswerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserAnswerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IAmScore As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents UserNameLoggedInLabel As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
