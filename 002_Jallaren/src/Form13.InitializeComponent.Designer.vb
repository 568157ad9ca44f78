Partial Class Form13
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button105 = New System.Windows.Forms.Button()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Button106 = New System.Windows.Forms.Button()
        Me.Button104 = New System.Windows.Forms.Button()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button103 = New System.Windows.Forms.Button()
        Me.Button102 = New System.Windows.Forms.Button()
        Me.Button101 = New System.Windows.Forms.Button()
        Me.Button100 = New System.Windows.Forms.Button()
        Me.Button99 = New System.Windows.Forms.Button()
        Me.Button98 = New System.Windows.Forms.Button()
        Me.Button97 = New System.Windows.Forms.Button()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Button95 = New System.Windows.Forms.Button()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.Button92 = New System.Windows.Forms.Button()
        Me.Button91 = New System.Windows.Forms.Button()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel2.Controls.Add(Me.Button105)
        Me.Panel2.Controls.Add(Me.RadioButton2)
        Me.Panel2.Controls.Add(Me.Button106)
        Me.Panel2.Controls.Add(Me.Button104)
        Me.Panel2.Controls.Add(Me.RadioButton1)
        Me.Panel2.Controls.Add(Me.Button103)
        Me.Panel2.Controls.Add(Me.Button102)
        Me.Panel2.Controls.Add(Me.Button101)
        Me.Panel2.Controls.Add(Me.Button100)
        Me.Panel2.Controls.Add(Me.Button99)
        Me.Panel2.Controls.Add(Me.Button98)
        Me.Panel2.Controls.Add(Me.Button97)
        Me.Panel2.Controls.Add(Me.Button96)
        Me.Panel2.Controls.Add(Me.Button95)
        Me.Panel2.Controls.Add(Me.Button94)
        Me.Panel2.Controls.Add(Me.Button93)
        Me.Panel2.Controls.Add(Me.Button92)
        Me.Panel2.Controls.Add(Me.Button91)
        Me.Panel2.Controls.Add(Me.Button90)
        Me.Panel2.Controls.Add(Me.Button89)
        Me.Panel2.Controls.Add(Me.Button88)
        Me.Panel2.Controls.Add(Me.Button87)
        Me.Panel2.Controls.Add(Me.Button86)
        Me.Panel2.Controls.Add(Me.Button85)
        Me.Panel2.Controls.Add(Me.Button84)
        Me.Panel2.Controls.Add(Me.Button83)
        Me.Panel2.Controls.Add(Me.Button82)
        Me.Panel2.Controls.Add(Me.Button81)
        Me.Panel2.Controls.Add(Me.Button80)
        Me.Panel2.Controls.Add(Me.Button79)
        Me.Panel2.Controls.Add(Me.Button78)
        Me.Panel2.Controls.Add(Me.Button77)
        Me.Panel2.Controls.Add(Me.Button76)
        Me.Panel2.Controls.Add(Me.Button75)
        Me.Panel2.Controls.Add(Me.Button74)
        Me.Panel2.Controls.Add(Me.Button73)
        Me.Panel2.Controls.Add(Me.Button72)
        Me.Panel2.Controls.Add(Me.Button71)
        Me.Panel2.Controls.Add(Me.Button70)
        Me.Panel2.Controls.Add(Me.Button69)
        Me.Panel2.Controls.Add(Me.Button68)
        Me.Panel2.Controls.Add(Me.Button67)
        Me.Panel2.Controls.Add(Me.Button66)
        Me.Panel2.Controls.Add(Me.Button65)
        Me.Panel2.Controls.Add(Me.Button64)
        Me.Panel2.Controls.Add(Me.Button63)
        Me.Panel2.Controls.Add(Me.Button62)
        Me.Panel2.Controls.Add(Me.Button61)
        Me.Panel2.Controls.Add(Me.Button60)
        Me.Panel2.Controls.Add(Me.Button59)
        Me.Panel2.Controls.Add(Me.Button58)
        Me.Panel2.Controls.Add(Me.Button57)
        Me.Panel2.Controls.Add(Me.Button56)
        Me.Panel2.Controls.Add(Me.Button55)
        Me.Panel2.Controls.Add(Me.Button54)
        Me.Panel2.Controls.Add(Me.Button53)
        Me.Panel2.Controls.Add(Me.Button52)
        Me.Panel2.Controls.Add(Me.Button51)
        Me.Panel2.Controls.Add(Me.Button50)
        Me.Panel2.Controls.Add(Me.Button49)
        Me.Panel2.Controls.Add(Me.Button48)
        Me.Panel2.Controls.Add(Me.Button47)
        Me.Panel2.Controls.Add(Me.Button46)
        Me.Panel2.Controls.Add(Me.Button45)
        Me.Panel2.Controls.Add(Me.Button44)
        Me.Panel2.Controls.Add(Me.Button43)
        Me.Panel2.Controls.Add(Me.Button42)
        Me.Panel2.Controls.Add(Me.Button41)
        Me.Panel2.Controls.Add(Me.Button40)
        Me.Panel2.Controls.Add(Me.Button39)
        Me.Panel2.Controls.Add(Me.Button38)
        Me.Panel2.Controls.Add(Me.Button37)
        Me.Panel2.Controls.Add(Me.Button36)
        Me.Panel2.Controls.Add(Me.Button35)
        Me.Panel2.Controls.Add(Me.Button34)
        Me.Panel2.Controls.Add(Me.Button33)
        Me.Panel2.Controls.Add(Me.Button32)
        Me.Panel2.Controls.Add(Me.Button31)
        Me.Panel2.Controls.Add(Me.Button30)
        Me.Panel2.Controls.Add(Me.Button29)
        Me.Panel2.Controls.Add(Me.Button28)
        Me.Panel2.Controls.Add(Me.Button27)
        Me.Panel2.Controls.Add(Me.Button26)
        Me.Panel2.Controls.Add(Me.Button25)
        Me.Panel2.Controls.Add(Me.Button24)
        Me.Panel2.Controls.Add(Me.Button23)
        Me.Panel2.Controls.Add(Me.Button22)
        Me.Panel2.Controls.Add(Me.Button21)
        Me.Panel2.Controls.Add(Me.Button20)
        Me.Panel2.Controls.Add(Me.Button19)
        Me.Panel2.Controls.Add(Me.Button18)
        Me.Panel2.Controls.Add(Me.Button17)
        Me.Panel2.Controls.Add(Me.Button16)
        Me.Panel2.Controls.Add(Me.Button15)
        Me.Panel2.Controls.Add(Me.Button14)
        Me.Panel2.Controls.Add(Me.Button13)
        Me.Panel2.Controls.Add(Me.Button12)
        Me.Panel2.Controls.Add(Me.Button11)
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Controls.Add(Me.Button9)
        Me.Panel2.Controls.Add(Me.Button8)
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Location = New System.Drawing.Point(240, 55)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(454, 458)
        Me.Panel2.TabIndex = 26
        '
        'Button105
        '
        Me.Button105.Location = New System.Drawing.Point(213, 427)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(139, 21)
        Me.Button105.TabIndex = 8
        Me.Button105.Text = "Spara sekvensfil"
        Me.Button105.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(130, 335)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(200, 17)
        Me.RadioButton2.TabIndex = 10
        Me.RadioButton2.Text = "Sekvens-släckning av egen sekvens"
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton2.Visible = False
        '
        'Button106
        '
        Me.Button106.Location = New System.Drawing.Point(68, 427)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(139, 21)
        Me.Button106.TabIndex = 7
        Me.Button106.Text = "Ladda upp sekvensfil"
        Me.Button106.UseVisualStyleBackColor = True
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.White
        Me.Button104.Location = New System.Drawing.Point(374, 285)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(34, 24)
        Me.Button104.TabIndex = 105
        Me.Button104.Text = "100"
        Me.Button104.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(143, 358)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(107, 17)
        Me.RadioButton1.TabIndex = 9
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Totala sekvenser"
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton1.Visible = False
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.White
        Me.Button103.Location = New System.Drawing.Point(340, 285)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(34, 24)
        Me.Button103.TabIndex = 104
        Me.Button103.Text = "99"
        Me.Button103.UseVisualStyleBackColor = False
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.White
        Me.Button102.Location = New System.Drawing.Point(306, 285)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(34, 24)
        Me.Button102.TabIndex = 103
        Me.Button102.Text = "98"
        Me.Button102.UseVisualStyleBackColor = False
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.White
        Me.Button101.Location = New System.Drawing.Point(272, 285)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(34, 24)
        Me.Button101.TabIndex = 102
        Me.Button101.Text = "97"
        Me.Button101.UseVisualStyleBackColor = False
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.White
        Me.Button100.Location = New System.Drawing.Point(238, 285)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(34, 24)
        Me.Button100.TabIndex = 101
        Me.Button100.Text = "96"
        Me.Button100.UseVisualStyleBackColor = False
        '
        'Button99
        '
        Me.Button99.BackColor = System.Drawing.Color.White
        Me.Button99.Location = New System.Drawing.Point(204, 285)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(34, 24)
        Me.Button99.TabIndex = 100
        Me.Button99.Text = "95"
        Me.Button99.UseVisualStyleBackColor = False
        '
        'Button98
        '
        Me.Button98.BackColor = System.Drawing.Color.White
        Me.Button98.Location = New System.Drawing.Point(170, 285)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(34, 24)
        Me.Button98.TabIndex = 99
        Me.Button98.Text = "94"
        Me.Button98.UseVisualStyleBackColor = False
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.White
        Me.Button97.Location = New System.Drawing.Point(136, 285)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(34, 24)
        Me.Button97.TabIndex = 98
        Me.Button97.Text = "93"
        Me.Button97.UseVisualStyleBackColor = False
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.White
        Me.Button96.Location = New System.Drawing.Point(102, 285)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(34, 24)
        Me.Button96.TabIndex = 97
        Me.Button96.Text = "92"
        Me.Button96.UseVisualStyleBackColor = False
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.White
        Me.Button95.Location = New System.Drawing.Point(68, 285)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(34, 24)
        Me.Button95.TabIndex = 96
        Me.Button95.Text = "91"
        Me.Button95.UseVisualStyleBackColor = False
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.White
        Me.Button94.Location = New System.Drawing.Point(374, 255)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(34, 24)
        Me.Button94.TabIndex = 95
        Me.Button94.Text = "90"
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.White
        Me.Button93.Location = New System.Drawing.Point(340, 255)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(34, 24)
        Me.Button93.TabIndex = 94
        Me.Button93.Text = "89"
        Me.Button93.UseVisualStyleBackColor = False
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.Color.White
        Me.Button92.Location = New System.Drawing.Point(306, 255)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(34, 24)
        Me.Button92.TabIndex = 93
        Me.Button92.Text = "88"
        Me.Button92.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.White
        Me.Button91.Location = New System.Drawing.Point(272, 255)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(34, 24)
        Me.Button91.TabIndex = 92
        Me.Button91.Text = "87"
        Me.Button91.UseVisualStyleBackColor = False
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.White
        Me.Button90.Location = New System.Drawing.Point(238, 255)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(34, 24)
        Me.Button90.TabIndex = 91
        Me.Button90.Text = "86"
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.White
        Me.Button89.Location = New System.Drawing.Point(204, 255)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(34, 24)
        Me.Button89.TabIndex = 90
        Me.Button89.Text = "85"
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.White
        Me.Button88.Location = New System.Drawing.Point(170, 255)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(34, 24)
        Me.Button88.TabIndex = 89
        Me.Button88.Text = "84"
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.White
        Me.Button87.Location = New System.Drawing.Point(136, 255)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(34, 24)
        Me.Button87.TabIndex = 88
        Me.Button87.Text = "83"
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.White
        Me.Button86.Location = New System.Drawing.Point(102, 255)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(34, 24)
        Me.Button86.TabIndex = 87
        Me.Button86.Text = "82"
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.White
        Me.Button85.Location = New System.Drawing.Point(68, 255)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(34, 24)
        Me.Button85.TabIndex = 86
        Me.Button85.Text = "81"
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.White
        Me.Button84.Location = New System.Drawing.Point(374, 225)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(34, 24)
        Me.Button84.TabIndex = 85
        Me.Button84.Text = "80"
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.Color.White
        Me.Button83.Location = New System.Drawing.Point(340, 225)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(34, 24)
        Me.Button83.TabIndex = 84
        Me.Button83.Text = "79"
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.White
        Me.Button82.Location = New System.Drawing.Point(306, 225)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(34, 24)
        Me.Button82.TabIndex = 83
        Me.Button82.Text = "78"
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.White
        Me.Button81.Location = New System.Drawing.Point(272, 225)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(34, 24)
        Me.Button81.TabIndex = 82
        Me.Button81.Text = "77"
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.White
        Me.Button80.Location = New System.Drawing.Point(238, 225)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(34, 24)
        Me.Button80.TabIndex = 81
        Me.Button80.Text = "76"
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.White
        Me.Button79.Location = New System.Drawing.Point(204, 225)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(34, 24)
        Me.Button79.TabIndex = 80
        Me.Button79.Text = "75"
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.White
        Me.Button78.Location = New System.Drawing.Point(170, 225)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(34, 24)
        Me.Button78.TabIndex = 79
        Me.Button78.Text = "74"
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.White
        Me.Button77.Location = New System.Drawing.Point(136, 225)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(34, 24)
        Me.Button77.TabIndex = 78
        Me.Button77.Text = "73"
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.White
        Me.Button76.Location = New System.Drawing.Point(102, 225)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(34, 24)
        Me.Button76.TabIndex = 77
        Me.Button76.Text = "72"
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.White
        Me.Button75.Location = New System.Drawing.Point(68, 225)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(34, 24)
        Me.Button75.TabIndex = 76
        Me.Button75.Text = "71"
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.White
        Me.Button74.Location = New System.Drawing.Point(374, 195)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(34, 24)
        Me.Button74.TabIndex = 75
        Me.Button74.Text = "70"
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.White
        Me.Button73.Location = New System.Drawing.Point(340, 195)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(34, 24)
        Me.Button73.TabIndex = 74
        Me.Button73.Text = "69"
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.White
        Me.Button72.Location = New System.Drawing.Point(306, 195)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(34, 24)
        Me.Button72.TabIndex = 73
        Me.Button72.Text = "68"
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.White
        Me.Button71.Location = New System.Drawing.Point(272, 195)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(34, 24)
        Me.Button71.TabIndex = 72
        Me.Button71.Text = "67"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.White
        Me.Button70.Location = New System.Drawing.Point(238, 195)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(34, 24)
        Me.Button70.TabIndex = 71
        Me.Button70.Text = "66"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.White
        Me.Button69.Location = New System.Drawing.Point(204, 195)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(34, 24)
        Me.Button69.TabIndex = 70
        Me.Button69.Text = "65"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.White
        Me.Button68.Location = New System.Drawing.Point(170, 195)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(34, 24)
        Me.Button68.TabIndex = 69
        Me.Button68.Text = "64"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.White
        Me.Button67.Location = New System.Drawing.Point(136, 195)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(34, 24)
        Me.Button67.TabIndex = 68
        Me.Button67.Text = "63"
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.White
        Me.Button66.Location = New System.Drawing.Point(102, 195)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(34, 24)
        Me.Button66.TabIndex = 67
        Me.Button66.Text = "62"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.White
        Me.Button65.Location = New System.Drawing.Point(68, 195)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(34, 24)
        Me.Button65.TabIndex = 66
        Me.Button65.Text = "61"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.White
        Me.Button64.Location = New System.Drawing.Point(374, 165)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(34, 24)
        Me.Button64.TabIndex = 65
        Me.Button64.Text = "60"
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.White
        Me.Button63.Location = New System.Drawing.Point(340, 165)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(34, 24)
        Me.Button63.TabIndex = 64
        Me.Button63.Text = "59"
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.White
        Me.Button62.Location = New System.Drawing.Point(306, 165)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(34, 24)
        Me.Button62.TabIndex = 63
        Me.Button62.Text = "58"
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.White
        Me.Button61.Location = New System.Drawing.Point(272, 165)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(34, 24)
        Me.Button61.TabIndex = 62
        Me.Button61.Text = "57"
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.White
        Me.Button60.Location = New System.Drawing.Point(238, 165)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(34, 24)
        Me.Button60.TabIndex = 61
        Me.Button60.Text = "56"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.White
        Me.Button59.Location = New System.Drawing.Point(204, 165)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(34, 24)
        Me.Button59.TabIndex = 60
        Me.Button59.Text = "55"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.White
        Me.Button58.Location = New System.Drawing.Point(170, 165)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(34, 24)
        Me.Button58.TabIndex = 59
        Me.Button58.Text = "54"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.White
        Me.Button57.Location = New System.Drawing.Point(136, 165)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(34, 24)
        Me.Button57.TabIndex = 58
        Me.Button57.Text = "53"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.White
        Me.Button56.Location = New System.Drawing.Point(102, 165)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(34, 24)
        Me.Button56.TabIndex = 57
        Me.Button56.Text = "52"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.White
        Me.Button55.Location = New System.Drawing.Point(68, 165)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(34, 24)
        Me.Button55.TabIndex = 56
        Me.Button55.Text = "51"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.White
        Me.Button54.Location = New System.Drawing.Point(374, 135)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(34, 24)
        Me.Button54.TabIndex = 55
        Me.Button54.Text = "50"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.White
        Me.Button53.Location = New System.Drawing.Point(340, 135)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(34, 24)
        Me.Button53.TabIndex = 54
        Me.Button53.Text = "49"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.White
        Me.Button52.Location = New System.Drawing.Point(306, 135)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(34, 24)
        Me.Button52.TabIndex = 53
        Me.Button52.Text = "48"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.White
        Me.Button51.Location = New System.Drawing.Point(272, 135)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(34, 24)
        Me.Button51.TabIndex = 52
        Me.Button51.Text = "47"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.White
        Me.Button50.Location = New System.Drawing.Point(238, 135)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(34, 24)
        Me.Button50.TabIndex = 51
        Me.Button50.Text = "46"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.White
        Me.Button49.Location = New System.Drawing.Point(204, 135)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(34, 24)
        Me.Button49.TabIndex = 50
        Me.Button49.Text = "45"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.White
        Me.Button48.Location = New System.Drawing.Point(170, 135)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(34, 24)
        Me.Button48.TabIndex = 49
        Me.Button48.Text = "44"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.White
        Me.Button47.Location = New System.Drawing.Point(136, 135)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(34, 24)
        Me.Button47.TabIndex = 48
        Me.Button47.Text = "43"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.White
        Me.Button46.Location = New System.Drawing.Point(102, 135)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(34, 24)
        Me.Button46.TabIndex = 47
        Me.Button46.Text = "42"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.White
        Me.Button45.Location = New System.Drawing.Point(68, 135)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(34, 24)
        Me.Button45.TabIndex = 46
        Me.Button45.Text = "41"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.White
        Me.Button44.Location = New System.Drawing.Point(374, 105)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(34, 24)
        Me.Button44.TabIndex = 45
        Me.Button44.Text = "40"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.White
        Me.Button43.Location = New System.Drawing.Point(340, 105)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(34, 24)
        Me.Button43.TabIndex = 44
        Me.Button43.Text = "39"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.White
        Me.Button42.Location = New System.Drawing.Point(306, 105)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(34, 24)
        Me.Button42.TabIndex = 43
        Me.Button42.Text = "38"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.White
        Me.Button41.Location = New System.Drawing.Point(272, 105)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(34, 24)
        Me.Button41.TabIndex = 42
        Me.Button41.Text = "37"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.White
        Me.Button40.Location = New System.Drawing.Point(238, 105)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(34, 24)
        Me.Button40.TabIndex = 41
        Me.Button40.Text = "36"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.White
        Me.Button39.Location = New System.Drawing.Point(204, 105)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(34, 24)
        Me.Button39.TabIndex = 40
        Me.Button39.Text = "35"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.White
        Me.Button38.Location = New System.Drawing.Point(170, 105)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(34, 24)
        Me.Button38.TabIndex = 39
        Me.Button38.Text = "34"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.White
        Me.Button37.Location = New System.Drawing.Point(136, 105)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(34, 24)
        Me.Button37.TabIndex = 38
        Me.Button37.Text = "33"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.White
        Me.Button36.Location = New System.Drawing.Point(102, 105)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(34, 24)
        Me.Button36.TabIndex = 37
        Me.Button36.Text = "32"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(68, 105)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(34, 24)
        Me.Button35.TabIndex = 36
        Me.Button35.Text = "31"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.White
        Me.Button34.Location = New System.Drawing.Point(374, 75)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(34, 24)
        Me.Button34.TabIndex = 35
        Me.Button34.Text = "30"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.White
        Me.Button33.Location = New System.Drawing.Point(340, 75)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(34, 24)
        Me.Button33.TabIndex = 34
        Me.Button33.Text = "29"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.White
        Me.Button32.Location = New System.Drawing.Point(306, 75)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(34, 24)
        Me.Button32.TabIndex = 33
        Me.Button32.Text = "28"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.White
        Me.Button31.Location = New System.Drawing.Point(272, 75)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(34, 24)
        Me.Button31.TabIndex = 32
        Me.Button31.Text = "27"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(238, 75)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(34, 24)
        Me.Button30.TabIndex = 31
        Me.Button30.Text = "26"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(204, 75)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(34, 24)
        Me.Button29.TabIndex = 30
        Me.Button29.Text = "25"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.White
        Me.Button28.Location = New System.Drawing.Point(170, 75)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(34, 24)
        Me.Button28.TabIndex = 29
        Me.Button28.Text = "24"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(136, 75)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(34, 24)
        Me.Button27.TabIndex = 28
        Me.Button27.Text = "23"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(102, 75)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(34, 24)
        Me.Button26.TabIndex = 27
        Me.Button26.Text = "22"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(68, 75)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(34, 24)
        Me.Button25.TabIndex = 26
        Me.Button25.Text = "21"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(374, 45)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(34, 24)
        Me.Button24.TabIndex = 25
        Me.Button24.Text = "20"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(340, 45)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(34, 24)
        Me.Button23.TabIndex = 24
        Me.Button23.Text = "19"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(306, 45)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(34, 24)
        Me.Button22.TabIndex = 23
        Me.Button22.Text = "18"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(272, 45)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(34, 24)
        Me.Button21.TabIndex = 22
        Me.Button21.Text = "17"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(238, 45)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(34, 24)
        Me.Button20.TabIndex = 21
        Me.Button20.Text = "16"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(204, 45)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(34, 24)
        Me.Button19.TabIndex = 20
        Me.Button19.Text = "15"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(170, 45)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(34, 24)
        Me.Button18.TabIndex = 19
        Me.Button18.Text = "14"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(136, 45)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(34, 24)
        Me.Button17.TabIndex = 18
        Me.Button17.Text = "13"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(102, 45)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(34, 24)
        Me.Button16.TabIndex = 17
        Me.Button16.Text = "12"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(68, 45)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(34, 24)
        Me.Button15.TabIndex = 16
        Me.Button15.Text = "11"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(374, 15)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(34, 24)
        Me.Button14.TabIndex = 15
        Me.Button14.Text = "10"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(340, 15)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(34, 24)
        Me.Button13.TabIndex = 14
        Me.Button13.Text = "9"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(306, 15)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(34, 24)
        Me.Button12.TabIndex = 13
        Me.Button12.Text = "8"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(272, 15)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(34, 24)
        Me.Button11.TabIndex = 12
        Me.Button11.Text = "7"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(238, 15)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(34, 24)
        Me.Button10.TabIndex = 11
        Me.Button10.Text = "6"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(204, 15)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(34, 24)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "5"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(170, 15)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(34, 24)
        Me.Button8.TabIndex = 9
        Me.Button8.Text = "4"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(136, 15)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(34, 24)
        Me.Button7.TabIndex = 8
        Me.Button7.Text = "3"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(102, 15)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(34, 24)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "2"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(68, 15)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(34, 24)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "1"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(34, 15)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(34, 24)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "0"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Trash_Recyclebin_Empty_Closed
        Me.PictureBox1.Location = New System.Drawing.Point(11, 75)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(37, 34)
        Me.PictureBox1.TabIndex = 106
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Location = New System.Drawing.Point(12, 55)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(216, 458)
        Me.Panel1.TabIndex = 25
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(14, 41)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(184, 381)
        Me.ListBox1.TabIndex = 6
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(102, 426)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(99, 22)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Radera markerad"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(14, 426)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 22)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Radera alla"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(165, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(37, 20)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(14, 15)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(136, 20)
        Me.TextBox1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(244, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(510, 32)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Grundramsfilter Antal sekvenser"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(215, 32)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Sekvenser"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Panel3.Controls.Add(Me.PictureBox2)
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Location = New System.Drawing.Point(700, 55)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(51, 459)
        Me.Panel3.TabIndex = 212
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.th__1_
        Me.PictureBox2.Location = New System.Drawing.Point(11, 16)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(31, 31)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 107
        Me.PictureBox2.TabStop = False
        '
        'Form13
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(773, 526)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form13"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form13"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
