<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TimesTablesChart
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.Button91 = New System.Windows.Forms.Button()
        Me.Button92 = New System.Windows.Forms.Button()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Button95 = New System.Windows.Forms.Button()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Button97 = New System.Windows.Forms.Button()
        Me.Button98 = New System.Windows.Forms.Button()
        Me.Button99 = New System.Windows.Forms.Button()
        Me.Button100 = New System.Windows.Forms.Button()
        Me.Button101 = New System.Windows.Forms.Button()
        Me.Button102 = New System.Windows.Forms.Button()
        Me.Button103 = New System.Windows.Forms.Button()
        Me.Button104 = New System.Windows.Forms.Button()
        Me.Button105 = New System.Windows.Forms.Button()
        Me.Button106 = New System.Windows.Forms.Button()
        Me.Button107 = New System.Windows.Forms.Button()
        Me.Button108 = New System.Windows.Forms.Button()
        Me.Button109 = New System.Windows.Forms.Button()
        Me.Button110 = New System.Windows.Forms.Button()
        Me.Button111 = New System.Windows.Forms.Button()
        Me.Button112 = New System.Windows.Forms.Button()
        Me.Button113 = New System.Windows.Forms.Button()
        Me.Button114 = New System.Windows.Forms.Button()
        Me.Button115 = New System.Windows.Forms.Button()
        Me.Button116 = New System.Windows.Forms.Button()
        Me.Button117 = New System.Windows.Forms.Button()
        Me.Button118 = New System.Windows.Forms.Button()
        Me.Button119 = New System.Windows.Forms.Button()
        Me.Button120 = New System.Windows.Forms.Button()
        Me.Button121 = New System.Windows.Forms.Button()
        Me.Button122 = New System.Windows.Forms.Button()
        Me.Button123 = New System.Windows.Forms.Button()
        Me.Button124 = New System.Windows.Forms.Button()
        Me.Button125 = New System.Windows.Forms.Button()
        Me.Button126 = New System.Windows.Forms.Button()
        Me.Button127 = New System.Windows.Forms.Button()
        Me.Button128 = New System.Windows.Forms.Button()
        Me.Button129 = New System.Windows.Forms.Button()
        Me.Button130 = New System.Windows.Forms.Button()
        Me.Button131 = New System.Windows.Forms.Button()
        Me.Button132 = New System.Windows.Forms.Button()
        Me.Button133 = New System.Windows.Forms.Button()
        Me.Button134 = New System.Windows.Forms.Button()
        Me.Button135 = New System.Windows.Forms.Button()
        Me.Button136 = New System.Windows.Forms.Button()
        Me.Button137 = New System.Windows.Forms.Button()
        Me.Button138 = New System.Windows.Forms.Button()
        Me.Button139 = New System.Windows.Forms.Button()
        Me.Button140 = New System.Windows.Forms.Button()
        Me.Button141 = New System.Windows.Forms.Button()
        Me.Button142 = New System.Windows.Forms.Button()
        Me.Button143 = New System.Windows.Forms.Button()
        Me.Button144 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 30)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "1 x 1 = 1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(94, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 30)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "1 x 2 = 2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(176, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 30)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "1 x 3 = 3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(258, 12)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 30)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "1 x 4 = 4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(340, 12)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 30)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "1 x 5 = 5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(422, 12)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(80, 30)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "1 x 6 = 6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(504, 12)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(80, 30)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "1 x 7 = 7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(586, 12)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(80, 30)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "1 x 8 = 8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(668, 12)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(80, 30)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "1 x 9 = 9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(750, 12)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(80, 30)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "1 x 10 = 10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(832, 12)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(80, 30)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "1 x 11 = 11"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(914, 12)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(80, 30)
        Me.Button12.TabIndex = 11
        Me.Button12.Text = "1 x 12 = 12"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(12, 46)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(80, 30)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "2 x 1 = 2"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(94, 46)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(80, 30)
        Me.Button14.TabIndex = 13
        Me.Button14.Text = "2 x 2 = 4"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(176, 46)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(80, 30)
        Me.Button15.TabIndex = 14
        Me.Button15.Text = "2 x 3 = 6"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(258, 46)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(80, 30)
        Me.Button16.TabIndex = 15
        Me.Button16.Text = "2 x 4 = 8"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(340, 46)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(80, 30)
        Me.Button17.TabIndex = 16
        Me.Button17.Text = "2 x 5 = 10"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(422, 46)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(80, 30)
        Me.Button18.TabIndex = 17
        Me.Button18.Text = "2 x 6 = 12"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(504, 46)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(80, 30)
        Me.Button19.TabIndex = 18
        Me.Button19.Text = "2 x 7 = 14"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(586, 46)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(80, 30)
        Me.Button20.TabIndex = 19
        Me.Button20.Text = "2 x 8 = 16"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(668, 46)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(80, 30)
        Me.Button21.TabIndex = 20
        Me.Button21.Text = "2 x 9 = 18"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(750, 46)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(80, 30)
        Me.Button22.TabIndex = 21
        Me.Button22.Text = "2 x 10 = 20"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(832, 46)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(80, 30)
        Me.Button23.TabIndex = 22
        Me.Button23.Text = "2 x 11 = 22"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(914, 46)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(80, 30)
        Me.Button24.TabIndex = 23
        Me.Button24.Text = "2 x 12 = 24"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(12, 80)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(80, 30)
        Me.Button25.TabIndex = 24
        Me.Button25.Text = "3 x 1 = 3"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(94, 80)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(80, 30)
        Me.Button26.TabIndex = 25
        Me.Button26.Text = "3 x 2 = 6"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(176, 80)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(80, 30)
        Me.Button27.TabIndex = 26
        Me.Button27.Text = "3 x 3 = 9"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(258, 80)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(80, 30)
        Me.Button28.TabIndex = 27
        Me.Button28.Text = "3 x 4 = 12"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(340, 80)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(80, 30)
        Me.Button29.TabIndex = 28
        Me.Button29.Text = "3 x 5 = 15"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(422, 80)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(80, 30)
        Me.Button30.TabIndex = 29
        Me.Button30.Text = "3 x 6 = 18"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(504, 80)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(80, 30)
        Me.Button31.TabIndex = 30
        Me.Button31.Text = "3 x 7 = 21"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(586, 80)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(80, 30)
        Me.Button32.TabIndex = 31
        Me.Button32.Text = "3 x 8 = 24"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(668, 80)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(80, 30)
        Me.Button33.TabIndex = 32
        Me.Button33.Text = "3 x 9 = 27"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(750, 80)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(80, 30)
        Me.Button34.TabIndex = 33
        Me.Button34.Text = "3 x 10 = 30"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(832, 80)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(80, 30)
        Me.Button35.TabIndex = 34
        Me.Button35.Text = "3 x 11 = 33"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(914, 80)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(80, 30)
        Me.Button36.TabIndex = 35
        Me.Button36.Text = "3 x 12 = 36"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(12, 114)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(80, 30)
        Me.Button37.TabIndex = 36
        Me.Button37.Text = "4 x 1 = 4"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(94, 114)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(80, 30)
        Me.Button38.TabIndex = 37
        Me.Button38.Text = "4 x 2 = 8"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(176, 114)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(80, 30)
        Me.Button39.TabIndex = 38
        Me.Button39.Text = "4 x 3 = 12"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(258, 114)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(80, 30)
        Me.Button40.TabIndex = 39
        Me.Button40.Text = "4 x 4 = 16"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(340, 114)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(80, 30)
        Me.Button41.TabIndex = 40
        Me.Button41.Text = "4 x 5 = 20"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(422, 114)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(80, 30)
        Me.Button42.TabIndex = 41
        Me.Button42.Text = "4 x 6 = 24"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(504, 114)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(80, 30)
        Me.Button43.TabIndex = 42
        Me.Button43.Text = "4 x 7 = 28"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(586, 114)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(80, 30)
        Me.Button44.TabIndex = 43
        Me.Button44.Text = "4 x 8 = 32"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(668, 114)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(80, 30)
        Me.Button45.TabIndex = 44
        Me.Button45.Text = "4 x 9 = 36"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(750, 114)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(80, 30)
        Me.Button46.TabIndex = 45
        Me.Button46.Text = "4 x 10 = 40"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(832, 114)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(80, 30)
        Me.Button47.TabIndex = 46
        Me.Button47.Text = "4 x 11 = 44"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(914, 114)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(80, 30)
        Me.Button48.TabIndex = 47
        Me.Button48.Text = "4 x 12 = 48"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(12, 148)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(80, 30)
        Me.Button49.TabIndex = 48
        Me.Button49.Text = "5 x 1 = 5"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(94, 148)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(80, 30)
        Me.Button50.TabIndex = 49
        Me.Button50.Text = "5 x 2 = 10"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(176, 148)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(80, 30)
        Me.Button51.TabIndex = 50
        Me.Button51.Text = "5 x 3 = 15"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(258, 148)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(80, 30)
        Me.Button52.TabIndex = 51
        Me.Button52.Text = "5 x 4 = 20"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(340, 148)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(80, 30)
        Me.Button53.TabIndex = 52
        Me.Button53.Text = "5 x 5 = 25"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(422, 148)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(80, 30)
        Me.Button54.TabIndex = 53
        Me.Button54.Text = "5 x 6 = 30"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(504, 148)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(80, 30)
        Me.Button55.TabIndex = 54
        Me.Button55.Text = "5 x 7 = 35"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(586, 148)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(80, 30)
        Me.Button56.TabIndex = 55
        Me.Button56.Text = "5 x 8 = 40"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(668, 148)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(80, 30)
        Me.Button57.TabIndex = 56
        Me.Button57.Text = "5 x 9 = 45"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(750, 148)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(80, 30)
        Me.Button58.TabIndex = 57
        Me.Button58.Text = "5 x 10 = 50"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(832, 148)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(80, 30)
        Me.Button59.TabIndex = 58
        Me.Button59.Text = "5 x 11 = 55"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(914, 148)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(80, 30)
        Me.Button60.TabIndex = 59
        Me.Button60.Text = "5 x 12 = 60"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(12, 182)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(80, 30)
        Me.Button61.TabIndex = 60
        Me.Button61.Text = "6 x 1 = 6"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(94, 182)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(80, 30)
        Me.Button62.TabIndex = 61
        Me.Button62.Text = "6 x 2 = 12"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(176, 182)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(80, 30)
        Me.Button63.TabIndex = 62
        Me.Button63.Text = "6 x 3 = 18"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(258, 182)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(80, 30)
        Me.Button64.TabIndex = 63
        Me.Button64.Text = "6 x 4 = 24"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(340, 182)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(80, 30)
        Me.Button65.TabIndex = 64
        Me.Button65.Text = "6 x 5 = 30"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(422, 182)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(80, 30)
        Me.Button66.TabIndex = 65
        Me.Button66.Text = "6 x 6 = 36"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(504, 182)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(80, 30)
        Me.Button67.TabIndex = 66
        Me.Button67.Text = "6 x 7 = 42"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(586, 182)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(80, 30)
        Me.Button68.TabIndex = 67
        Me.Button68.Text = "6 x 8 = 48"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(668, 182)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(80, 30)
        Me.Button69.TabIndex = 68
        Me.Button69.Text = "6 x 9 = 54"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.Location = New System.Drawing.Point(750, 182)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(80, 30)
        Me.Button70.TabIndex = 69
        Me.Button70.Text = "6 x 10 = 60"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Location = New System.Drawing.Point(832, 182)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(80, 30)
        Me.Button71.TabIndex = 70
        Me.Button71.Text = "6 x 11 = 66"
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Location = New System.Drawing.Point(914, 182)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(80, 30)
        Me.Button72.TabIndex = 71
        Me.Button72.Text = "6 x 12 = 72"
        Me.Button72.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.Location = New System.Drawing.Point(12, 216)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(80, 30)
        Me.Button73.TabIndex = 72
        Me.Button73.Text = "7 x 1 = 7"
        Me.Button73.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.Location = New System.Drawing.Point(94, 216)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(80, 30)
        Me.Button74.TabIndex = 73
        Me.Button74.Text = "7 x 2 = 14"
        Me.Button74.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.Location = New System.Drawing.Point(176, 216)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(80, 30)
        Me.Button75.TabIndex = 74
        Me.Button75.Text = "7 x 3 = 21"
        Me.Button75.UseVisualStyleBackColor = True
        '
        'Button76
        '
        Me.Button76.Location = New System.Drawing.Point(586, 352)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(80, 30)
        Me.Button76.TabIndex = 127
        Me.Button76.Text = "11 x 8 = 88"
        Me.Button76.UseVisualStyleBackColor = True
        '
        'Button77
        '
        Me.Button77.Location = New System.Drawing.Point(668, 352)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(80, 30)
        Me.Button77.TabIndex = 128
        Me.Button77.Text = "11 x 9 = 99"
        Me.Button77.UseVisualStyleBackColor = True
        '
        'Button78
        '
        Me.Button78.Location = New System.Drawing.Point(750, 352)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(80, 30)
        Me.Button78.TabIndex = 129
        Me.Button78.Text = "11 x 10 = 110"
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Button79
        '
        Me.Button79.Location = New System.Drawing.Point(832, 352)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(80, 30)
        Me.Button79.TabIndex = 130
        Me.Button79.Text = "11 x 11 = 121"
        Me.Button79.UseVisualStyleBackColor = True
        '
        'Button80
        '
        Me.Button80.Location = New System.Drawing.Point(914, 352)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(80, 30)
        Me.Button80.TabIndex = 131
        Me.Button80.Text = "11 x 12 = 132"
        Me.Button80.UseVisualStyleBackColor = True
        '
        'Button81
        '
        Me.Button81.Location = New System.Drawing.Point(258, 216)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(80, 30)
        Me.Button81.TabIndex = 75
        Me.Button81.Text = "7 x 4 = 28"
        Me.Button81.UseVisualStyleBackColor = True
        '
        'Button82
        '
        Me.Button82.Location = New System.Drawing.Point(340, 216)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(80, 30)
        Me.Button82.TabIndex = 76
        Me.Button82.Text = "7 x 5 = 35"
        Me.Button82.UseVisualStyleBackColor = True
        '
        'Button83
        '
        Me.Button83.Location = New System.Drawing.Point(422, 216)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(80, 30)
        Me.Button83.TabIndex = 77
        Me.Button83.Text = "7 x 6 = 42"
        Me.Button83.UseVisualStyleBackColor = True
        '
        'Button84
        '
        Me.Button84.Location = New System.Drawing.Point(504, 216)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(80, 30)
        Me.Button84.TabIndex = 78
        Me.Button84.Text = "7 x 7 = 49"
        Me.Button84.UseVisualStyleBackColor = True
        '
        'Button85
        '
        Me.Button85.Location = New System.Drawing.Point(586, 216)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(80, 30)
        Me.Button85.TabIndex = 79
        Me.Button85.Text = "7 x 8 = 56"
        Me.Button85.UseVisualStyleBackColor = True
        '
        'Button86
        '
        Me.Button86.Location = New System.Drawing.Point(668, 216)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(80, 30)
        Me.Button86.TabIndex = 80
        Me.Button86.Text = "7 x 9 = 63"
        Me.Button86.UseVisualStyleBackColor = True
        '
        'Button87
        '
        Me.Button87.Location = New System.Drawing.Point(750, 216)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(80, 30)
        Me.Button87.TabIndex = 81
        Me.Button87.Text = "7 x 10 = 70"
        Me.Button87.UseVisualStyleBackColor = True
        '
        'Button88
        '
        Me.Button88.Location = New System.Drawing.Point(668, 386)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(80, 30)
        Me.Button88.TabIndex = 140
        Me.Button88.Text = "12 x 9 = 108"
        Me.Button88.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.Location = New System.Drawing.Point(586, 386)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(80, 30)
        Me.Button89.TabIndex = 139
        Me.Button89.Text = "12 x 8 = 96"
        Me.Button89.UseVisualStyleBackColor = True
        '
        'Button90
        '
        Me.Button90.Location = New System.Drawing.Point(504, 386)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(80, 30)
        Me.Button90.TabIndex = 138
        Me.Button90.Text = "12 x 7 = 84"
        Me.Button90.UseVisualStyleBackColor = True
        '
        'Button91
        '
        Me.Button91.Location = New System.Drawing.Point(422, 386)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(80, 30)
        Me.Button91.TabIndex = 137
        Me.Button91.Text = "12 x 6 = 72"
        Me.Button91.UseVisualStyleBackColor = True
        '
        'Button92
        '
        Me.Button92.Location = New System.Drawing.Point(340, 386)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(80, 30)
        Me.Button92.TabIndex = 136
        Me.Button92.Text = "12 x 5 = 60"
        Me.Button92.UseVisualStyleBackColor = True
        '
        'Button93
        '
        Me.Button93.Location = New System.Drawing.Point(832, 216)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(80, 30)
        Me.Button93.TabIndex = 82
        Me.Button93.Text = "7 x 11 = 77"
        Me.Button93.UseVisualStyleBackColor = True
        '
        'Button94
        '
        Me.Button94.Location = New System.Drawing.Point(914, 386)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(80, 30)
        Me.Button94.TabIndex = 143
        Me.Button94.Text = "12 x 12 = 144"
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Button95
        '
        Me.Button95.Location = New System.Drawing.Point(832, 386)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(80, 30)
        Me.Button95.TabIndex = 142
        Me.Button95.Text = "12 x 11 = 132"
        Me.Button95.UseVisualStyleBackColor = True
        '
        'Button96
        '
        Me.Button96.Location = New System.Drawing.Point(750, 386)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(80, 30)
        Me.Button96.TabIndex = 141
        Me.Button96.Text = "12 x 10 = 120"
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Button97
        '
        Me.Button97.Location = New System.Drawing.Point(914, 216)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(80, 30)
        Me.Button97.TabIndex = 83
        Me.Button97.Text = "7 x 12 = 84"
        Me.Button97.UseVisualStyleBackColor = True
        '
        'Button98
        '
        Me.Button98.Location = New System.Drawing.Point(12, 250)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(80, 30)
        Me.Button98.TabIndex = 84
        Me.Button98.Text = "8 x 1 = 8"
        Me.Button98.UseVisualStyleBackColor = True
        '
        'Button99
        '
        Me.Button99.Location = New System.Drawing.Point(94, 250)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(80, 30)
        Me.Button99.TabIndex = 85
        Me.Button99.Text = "8 x 2 = 16"
        Me.Button99.UseVisualStyleBackColor = True
        '
        'Button100
        '
        Me.Button100.Location = New System.Drawing.Point(176, 250)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(80, 30)
        Me.Button100.TabIndex = 86
        Me.Button100.Text = "8 x 3 = 24"
        Me.Button100.UseVisualStyleBackColor = True
        '
        'Button101
        '
        Me.Button101.Location = New System.Drawing.Point(258, 250)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(80, 30)
        Me.Button101.TabIndex = 87
        Me.Button101.Text = "8 x 4 = 32"
        Me.Button101.UseVisualStyleBackColor = True
        '
        'Button102
        '
        Me.Button102.Location = New System.Drawing.Point(340, 250)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(80, 30)
        Me.Button102.TabIndex = 88
        Me.Button102.Text = "8 x 5 = 40"
        Me.Button102.UseVisualStyleBackColor = True
        '
        'Button103
        '
        Me.Button103.Location = New System.Drawing.Point(422, 250)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(80, 30)
        Me.Button103.TabIndex = 89
        Me.Button103.Text = "8 x 6 = 48"
        Me.Button103.UseVisualStyleBackColor = True
        '
        'Button104
        '
        Me.Button104.Location = New System.Drawing.Point(504, 250)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(80, 30)
        Me.Button104.TabIndex = 90
        Me.Button104.Text = "8 x 7 = 56"
        Me.Button104.UseVisualStyleBackColor = True
        '
        'Button105
        '
        Me.Button105.Location = New System.Drawing.Point(586, 250)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(80, 30)
        Me.Button105.TabIndex = 91
        Me.Button105.Text = "8 x 8 = 64"
        Me.Button105.UseVisualStyleBackColor = True
        '
        'Button106
        '
        Me.Button106.Location = New System.Drawing.Point(668, 250)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(80, 30)
        Me.Button106.TabIndex = 92
        Me.Button106.Text = "8 x 9 = 72"
        Me.Button106.UseVisualStyleBackColor = True
        '
        'Button107
        '
        Me.Button107.Location = New System.Drawing.Point(258, 386)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(80, 30)
        Me.Button107.TabIndex = 135
        Me.Button107.Text = "12 x 4 = 48"
        Me.Button107.UseVisualStyleBackColor = True
        '
        'Button108
        '
        Me.Button108.Location = New System.Drawing.Point(750, 250)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(80, 30)
        Me.Button108.TabIndex = 93
        Me.Button108.Text = "8 x 10 = 80"
        Me.Button108.UseVisualStyleBackColor = True
        '
        'Button109
        '
        Me.Button109.Location = New System.Drawing.Point(832, 250)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(80, 30)
        Me.Button109.TabIndex = 94
        Me.Button109.Text = "8 x 11 = 88"
        Me.Button109.UseVisualStyleBackColor = True
        '
        'Button110
        '
        Me.Button110.Location = New System.Drawing.Point(914, 250)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(80, 30)
        Me.Button110.TabIndex = 95
        Me.Button110.Text = "8 x 12 = 96"
        Me.Button110.UseVisualStyleBackColor = True
        '
        'Button111
        '
        Me.Button111.Location = New System.Drawing.Point(12, 284)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(80, 30)
        Me.Button111.TabIndex = 96
        Me.Button111.Text = "9 x 1 = 9"
        Me.Button111.UseVisualStyleBackColor = True
        '
        'Button112
        '
        Me.Button112.Location = New System.Drawing.Point(94, 284)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(80, 30)
        Me.Button112.TabIndex = 97
        Me.Button112.Text = "9 x 2 = 18"
        Me.Button112.UseVisualStyleBackColor = True
        '
        'Button113
        '
        Me.Button113.Location = New System.Drawing.Point(176, 284)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(80, 30)
        Me.Button113.TabIndex = 98
        Me.Button113.Text = "9 x 3 = 27"
        Me.Button113.UseVisualStyleBackColor = True
        '
        'Button114
        '
        Me.Button114.Location = New System.Drawing.Point(258, 284)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(80, 30)
        Me.Button114.TabIndex = 99
        Me.Button114.Text = "9 x 4 = 36"
        Me.Button114.UseVisualStyleBackColor = True
        '
        'Button115
        '
        Me.Button115.Location = New System.Drawing.Point(340, 284)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(80, 30)
        Me.Button115.TabIndex = 100
        Me.Button115.Text = "9 x 5 = 45"
        Me.Button115.UseVisualStyleBackColor = True
        '
        'Button116
        '
        Me.Button116.Location = New System.Drawing.Point(422, 284)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(80, 30)
        Me.Button116.TabIndex = 101
        Me.Button116.Text = "9 x 6 = 54"
        Me.Button116.UseVisualStyleBackColor = True
        '
        'Button117
        '
        Me.Button117.Location = New System.Drawing.Point(504, 284)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(80, 30)
        Me.Button117.TabIndex = 102
        Me.Button117.Text = "9 x 7 = 63"
        Me.Button117.UseVisualStyleBackColor = True
        '
        'Button118
        '
        Me.Button118.Location = New System.Drawing.Point(586, 284)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(80, 30)
        Me.Button118.TabIndex = 103
        Me.Button118.Text = "9 x 8 = 72"
        Me.Button118.UseVisualStyleBackColor = True
        '
        'Button119
        '
        Me.Button119.Location = New System.Drawing.Point(668, 284)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(80, 30)
        Me.Button119.TabIndex = 104
        Me.Button119.Text = "9 x 9 = 81"
        Me.Button119.UseVisualStyleBackColor = True
        '
        'Button120
        '
        Me.Button120.Location = New System.Drawing.Point(176, 386)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(80, 30)
        Me.Button120.TabIndex = 134
        Me.Button120.Text = "12 x 3 = 36"
        Me.Button120.UseVisualStyleBackColor = True
        '
        'Button121
        '
        Me.Button121.Location = New System.Drawing.Point(750, 284)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(80, 30)
        Me.Button121.TabIndex = 105
        Me.Button121.Text = "9 x 10 = 90"
        Me.Button121.UseVisualStyleBackColor = True
        '
        'Button122
        '
        Me.Button122.Location = New System.Drawing.Point(832, 284)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(80, 30)
        Me.Button122.TabIndex = 106
        Me.Button122.Text = "9 x 11 = 99"
        Me.Button122.UseVisualStyleBackColor = True
        '
        'Button123
        '
        Me.Button123.Location = New System.Drawing.Point(914, 284)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(80, 30)
        Me.Button123.TabIndex = 107
        Me.Button123.Text = "9 x 12 = 108"
        Me.Button123.UseVisualStyleBackColor = True
        '
        'Button124
        '
        Me.Button124.Location = New System.Drawing.Point(12, 318)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(80, 30)
        Me.Button124.TabIndex = 108
        Me.Button124.Text = "10 x 1 = 10"
        Me.Button124.UseVisualStyleBackColor = True
        '
        'Button125
        '
        Me.Button125.Location = New System.Drawing.Point(94, 318)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(80, 30)
        Me.Button125.TabIndex = 109
        Me.Button125.Text = "10 x 2 = 20"
        Me.Button125.UseVisualStyleBackColor = True
        '
        'Button126
        '
        Me.Button126.Location = New System.Drawing.Point(94, 386)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(80, 30)
        Me.Button126.TabIndex = 133
        Me.Button126.Text = "12 x 2 = 24"
        Me.Button126.UseVisualStyleBackColor = True
        '
        'Button127
        '
        Me.Button127.Location = New System.Drawing.Point(176, 318)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(80, 30)
        Me.Button127.TabIndex = 110
        Me.Button127.Text = "10 x 3 = 30"
        Me.Button127.UseVisualStyleBackColor = True
        '
        'Button128
        '
        Me.Button128.Location = New System.Drawing.Point(258, 318)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(80, 30)
        Me.Button128.TabIndex = 111
        Me.Button128.Text = "10 x 4 = 40"
        Me.Button128.UseVisualStyleBackColor = True
        '
        'Button129
        '
        Me.Button129.Location = New System.Drawing.Point(340, 318)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(80, 30)
        Me.Button129.TabIndex = 112
        Me.Button129.Text = "10 x 5 = 50"
        Me.Button129.UseVisualStyleBackColor = True
        '
        'Button130
        '
        Me.Button130.Location = New System.Drawing.Point(422, 318)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(80, 30)
        Me.Button130.TabIndex = 113
        Me.Button130.Text = "10 x 6 = 60"
        Me.Button130.UseVisualStyleBackColor = True
        '
        'Button131
        '
        Me.Button131.Location = New System.Drawing.Point(504, 318)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(80, 30)
        Me.Button131.TabIndex = 114
        Me.Button131.Text = "10 x 7 = 70"
        Me.Button131.UseVisualStyleBackColor = True
        '
        'Button132
        '
        Me.Button132.Location = New System.Drawing.Point(586, 318)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(80, 30)
        Me.Button132.TabIndex = 115
        Me.Button132.Text = "10 x 8 = 80"
        Me.Button132.UseVisualStyleBackColor = True
        '
        'Button133
        '
        Me.Button133.Location = New System.Drawing.Point(668, 318)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(80, 30)
        Me.Button133.TabIndex = 116
        Me.Button133.Text = "10 x 9 = 90"
        Me.Button133.UseVisualStyleBackColor = True
        '
        'Button134
        '
        Me.Button134.Location = New System.Drawing.Point(750, 318)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(80, 30)
        Me.Button134.TabIndex = 117
        Me.Button134.Text = "10 x 10 = 100"
        Me.Button134.UseVisualStyleBackColor = True
        '
        'Button135
        '
        Me.Button135.Location = New System.Drawing.Point(832, 318)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(80, 30)
        Me.Button135.TabIndex = 118
        Me.Button135.Text = "10 x 11 = 110"
        Me.Button135.UseVisualStyleBackColor = True
        '
        'Button136
        '
        Me.Button136.Location = New System.Drawing.Point(914, 318)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(80, 30)
        Me.Button136.TabIndex = 119
        Me.Button136.Text = "10 x 12 = 120"
        Me.Button136.UseVisualStyleBackColor = True
        '
        'Button137
        '
        Me.Button137.Location = New System.Drawing.Point(12, 352)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(80, 30)
        Me.Button137.TabIndex = 120
        Me.Button137.Text = "11 x 1 = 11"
        Me.Button137.UseVisualStyleBackColor = True
        '
        'Button138
        '
        Me.Button138.Location = New System.Drawing.Point(94, 352)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(80, 30)
        Me.Button138.TabIndex = 121
        Me.Button138.Text = "11 x 2 = 22"
        Me.Button138.UseVisualStyleBackColor = True
        '
        'Button139
        '
        Me.Button139.Location = New System.Drawing.Point(176, 352)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(80, 30)
        Me.Button139.TabIndex = 122
        Me.Button139.Text = "11 x 3 = 33"
        Me.Button139.UseVisualStyleBackColor = True
        '
        'Button140
        '
        Me.Button140.Location = New System.Drawing.Point(258, 352)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(80, 30)
        Me.Button140.TabIndex = 123
        Me.Button140.Text = "11 x 4 = 44"
        Me.Button140.UseVisualStyleBackColor = True
        '
        'Button141
        '
        Me.Button141.Location = New System.Drawing.Point(340, 352)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(80, 30)
        Me.Button141.TabIndex = 124
        Me.Button141.Text = "11 x 5 = 55"
        Me.Button141.UseVisualStyleBackColor = True
        '
        'Button142
        '
        Me.Button142.Location = New System.Drawing.Point(422, 352)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(80, 30)
        Me.Button142.TabIndex = 125
        Me.Button142.Text = "11 x 6 = 66"
        Me.Button142.UseVisualStyleBackColor = True
        '
        'Button143
        '
        Me.Button143.Location = New System.Drawing.Point(504, 352)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(80, 30)
        Me.Button143.TabIndex = 126
        Me.Button143.Text = "11 x 7 = 77"
        Me.Button143.UseVisualStyleBackColor = True
        '
        'Button144
        '
        Me.Button144.Location = New System.Drawing.Point(12, 386)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(80, 30)
        Me.Button144.TabIndex = 132
        Me.Button144.Text = "12 x 1 = 12"
        Me.Button144.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(658, 430)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(180, 24)
        Me.Label4.TabIndex = 144
        Me.Label4.Text = "Practice Subtraction"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(335, 430)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(205, 24)
        Me.Label5.TabIndex = 145
        Me.Label5.Text = "Practice Multiplication"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 430)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 24)
        Me.Label6.TabIndex = 146
        Me.Label6.Text = "Practice addition"
        '
        'TimesTablesChart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(996, 470)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button144)
        Me.Controls.Add(Me.Button143)
        Me.Controls.Add(Me.Button142)
        Me.Controls.Add(Me.Button141)
        Me.Controls.Add(Me.Button140)
        Me.Controls.Add(Me.Button139)
        Me.Controls.Add(Me.Button138)
        Me.Controls.Add(Me.Button137)
        Me.Controls.Add(Me.Button136)
        Me.Controls.Add(Me.Button135)
        Me.Controls.Add(Me.Button134)
        Me.Controls.Add(Me.Button133)
        Me.Controls.Add(Me.Button132)
        Me.Controls.Add(Me.Button131)
        Me.Controls.Add(Me.Button130)
        Me.Controls.Add(Me.Button129)
        Me.Controls.Add(Me.Button128)
        Me.Controls.Add(Me.Button127)
        Me.Controls.Add(Me.Button126)
        Me.Controls.Add(Me.Button125)
        Me.Controls.Add(Me.Button124)
        Me.Controls.Add(Me.Button123)
        Me.Controls.Add(Me.Button122)
        Me.Controls.Add(Me.Button121)
        Me.Controls.Add(Me.Button120)
        Me.Controls.Add(Me.Button119)
        Me.Controls.Add(Me.Button118)
        Me.Controls.Add(Me.Button117)
        Me.Controls.Add(Me.Button116)
        Me.Controls.Add(Me.Button115)
        Me.Controls.Add(Me.Button114)
        Me.Controls.Add(Me.Button113)
        Me.Controls.Add(Me.Button112)
        Me.Controls.Add(Me.Button111)
        Me.Controls.Add(Me.Button110)
        Me.Controls.Add(Me.Button109)
        Me.Controls.Add(Me.Button108)
        Me.Controls.Add(Me.Button107)
        Me.Controls.Add(Me.Button106)
        Me.Controls.Add(Me.Button105)
        Me.Controls.Add(Me.Button104)
        Me.Controls.Add(Me.Button103)
        Me.Controls.Add(Me.Button102)
        Me.Controls.Add(Me.Button101)
        Me.Controls.Add(Me.Button100)
        Me.Controls.Add(Me.Button99)
        Me.Controls.Add(Me.Button98)
        Me.Controls.Add(Me.Button97)
        Me.Controls.Add(Me.Button96)
        Me.Controls.Add(Me.Button95)
        Me.Controls.Add(Me.Button94)
        Me.Controls.Add(Me.Button93)
        Me.Controls.Add(Me.Button92)
        Me.Controls.Add(Me.Button91)
        Me.Controls.Add(Me.Button90)
        Me.Controls.Add(Me.Button89)
        Me.Controls.Add(Me.Button88)
        Me.Controls.Add(Me.Button87)
        Me.Controls.Add(Me.Button86)
        Me.Controls.Add(Me.Button85)
        Me.Controls.Add(Me.Button84)
        Me.Controls.Add(Me.Button83)
        Me.Controls.Add(Me.Button82)
        Me.Controls.Add(Me.Button81)
        Me.Controls.Add(Me.Button80)
        Me.Controls.Add(Me.Button79)
        Me.Controls.Add(Me.Button78)
        Me.Controls.Add(Me.Button77)
        Me.Controls.Add(Me.Button76)
        Me.Controls.Add(Me.Button75)
        Me.Controls.Add(Me.Button74)
        Me.Controls.Add(Me.Button73)
        Me.Controls.Add(Me.Button72)
        Me.Controls.Add(Me.Button71)
        Me.Controls.Add(Me.Button70)
        Me.Controls.Add(Me.Button69)
        Me.Controls.Add(Me.Button68)
        Me.Controls.Add(Me.Button67)
        Me.Controls.Add(Me.Button66)
        Me.Controls.Add(Me.Button65)
        Me.Controls.Add(Me.Button64)
        Me.Controls.Add(Me.Button63)
        Me.Controls.Add(Me.Button62)
        Me.Controls.Add(Me.Button61)
        Me.Controls.Add(Me.Button60)
        Me.Controls.Add(Me.Button59)
        Me.Controls.Add(Me.Button58)
        Me.Controls.Add(Me.Button57)
        Me.Controls.Add(Me.Button56)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button54)
        Me.Controls.Add(Me.Button53)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.Button43)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "TimesTablesChart"
        Me.Text = "Times Tables Chart"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Button99 As System.Windows.Forms.Button
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents Button105 As System.Windows.Forms.Button
    Friend WithEvents Button106 As System.Windows.Forms.Button
    Friend WithEvents Button107 As System.Windows.Forms.Button
    Friend WithEvents Button108 As System.Windows.Forms.Button
    Friend WithEvents Button109 As System.Windows.Forms.Button
    Friend WithEvents Button110 As System.Windows.Forms.Button
    Friend WithEvents Button111 As System.Windows.Forms.Button
    Friend WithEvents Button112 As System.Windows.Forms.Button
    Friend WithEvents Button113 As System.Windows.Forms.Button
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents Button115 As System.Windows.Forms.Button
    Friend WithEvents Button116 As System.Windows.Forms.Button
    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents Button118 As System.Windows.Forms.Button
    Friend WithEvents Button119 As System.Windows.Forms.Button
    Friend WithEvents Button120 As System.Windows.Forms.Button
    Friend WithEvents Button121 As System.Windows.Forms.Button
    Friend WithEvents Button122 As System.Windows.Forms.Button
    Friend WithEvents Button123 As System.Windows.Forms.Button
    Friend WithEvents Button124 As System.Windows.Forms.Button
    Friend WithEvents Button125 As System.Windows.Forms.Button
    Friend WithEvents Button126 As System.Windows.Forms.Button
    Friend WithEvents Button127 As System.Windows.Forms.Button
    Friend WithEvents Button128 As System.Windows.Forms.Button
    Friend WithEvents Button129 As System.Windows.Forms.Button
    Friend WithEvents Button130 As System.Windows.Forms.Button
    Friend WithEvents Button131 As System.Windows.Forms.Button
    Friend WithEvents Button132 As System.Windows.Forms.Button
    Friend WithEvents Button133 As System.Windows.Forms.Button
    Friend WithEvents Button134 As System.Windows.Forms.Button
    Friend WithEvents Button135 As System.Windows.Forms.Button
    Friend WithEvents Button136 As System.Windows.Forms.Button
    Friend WithEvents Button137 As System.Windows.Forms.Button
    Friend WithEvents Button138 As System.Windows.Forms.Button
    Friend WithEvents Button139 As System.Windows.Forms.Button
    Friend WithEvents Button140 As System.Windows.Forms.Button
    Friend WithEvents Button141 As System.Windows.Forms.Button
    Friend WithEvents Button142 As System.Windows.Forms.Button
    Friend WithEvents Button143 As System.Windows.Forms.Button
    Friend WithEvents Button144 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
