<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PeriodicTable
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(316, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(330, 55)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Periodic Table"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(12, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(370, 25)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Choose an element to hear its name"
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"1 H Hydrogen", "2 He Helium", "3 Li Lithium", "4 Be Beryllium", "5 B Boron", "6 C Carbon", "7 N Nitrogen", "8 O Oxygen", "9 F Fluorine", "10 Ne Neon", "11 Na Sodium", "12 Mg Magnesium", "13 Al Aluminium", "14 Si Silicon", "15 P Phosphorus", "16 S Sulfur", "17 Cl Chlorine", "18 Ar Argon", "19 K Potassium", "20 Ca Calcium", "21 Sc Scandium", "22 Ti Titanium", "23 V Vanadium", "24 Cr Chromium", "25 Mn Manganese", "26 Fe Iron", "27 Co Cobalt", "28 Ni Nickel", "29 Cu Copper", "30 Zn Zinc", "31 Ga Gallium", "32 Ge Germanium", "33 As Arsenic", "34 Se Selenium", "35 Br Bromine", "36 Kr Krypton", "37 Rb Rubidium", "38 Sr Strontium", "39 Y Yttrium", "40 Zr Zirconium", "41 Nb Niobium", "42 Mo Molybdenum", "43 Tc Technetium", "44 Ru Ruthenium", "45 Rh Rhodium", "46 Pd Palladium", "47 Ag Silver", "48 Cd Cadmium", "49 In Indium", "50 Sn Tin", "51 Sb Antimony", "52 Te Tellurium", "53 I Iodine", "54 Xe Xenon", "55 Cs Caesium", "56 Ba Barium", "57 La Lanthanum", "58 Ce Cerium", "59 Pr Praseodymium", "60 Nd Neodymium", "61 Pm Promethium", "62 Sm Samarium", "63 Eu Europium", "64 Gd Gadolinium", "65 Tb Terbium", "66 Dy Dysprosium", "67 Ho Holmium", "68 Er Erbium", "69 Tm Thulium", "70 Yb Ytterbium", "71 Lu Lutetium", "72 Hf Hafnium", "73 Ta Tantalum", "74 W Tungsten", "75 Re Rhenium", "76 Os Osmium", "77 Ir Iridium", "78 Pt Platinum", "79 Au Gold", "80 Hg Mercury", "81 Tl Thallium", "82 Pb Lead", "83 Bi Bismuth", "84 Po Polonium", "85 At Astatine", "86 Rn Radon", "87 Fr Francium", "88 Ra Radium", "89 Ac Actinium", "90 Th Thorium", "91 Pa Protactinium", "92 U Uranium", "93 Np Neptunium", "94 Pu Plutonium", "95 Am Americium", "96 Cm Curium", "97 Bk Berkelium", "98 Cf Californium", "99 Es Einsteinium", "100 Fm Fermium", "101 Md Mendelevium", "102 No Nobelium", "103 Lr Lawrencium", "104 Rf Rutherfordium", "105 Db Dubnium", "106 Sg Seaborgium", "107 Bh Bohrium", "108 Hs Hassium", "109 Mt Meitnerium", "110 Ds Darmstadtium", "111 Rg Roentgenium", "112 Cn Copernicium", "113 Nh Nihonium", "114 Fl Flerovium", "115 Mc Moscovium", "116 Lv Livermorium", "117 Ts Tennessine", "118 Og Oganesson"})
        Me.ListBox1.Location = New System.Drawing.Point(17, 130)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(400, 430)
        Me.ListBox1.TabIndex = 2
        '
        'PeriodicTable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumBlue
        Me.ClientSize = New System.Drawing.Size(1058, 584)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "PeriodicTable"
        Me.Text = "Periodic Table"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
End Class
