Partial Class Form70
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        CheckBox15.Name = "CheckBox15"
        CheckBox15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CheckBox15.Size = New System.Drawing.Size(55, 29)
        CheckBox15.TabIndex = 119
        CheckBox15.Text = "11"
        CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        CheckBox14.AutoSize = True
        CheckBox14.Location = New System.Drawing.Point(641, 15)
        CheckBox14.Name = "CheckBox14"
        CheckBox14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CheckBox14.Size = New System.Drawing.Size(55, 29)
        CheckBox14.TabIndex = 118
        CheckBox14.Text = "10"
        CheckBox14.UseVisualStyleBackColor = True
        '
        'NumericUpDown81
        '
        NumericUpDown81.CausesValidation = False
        NumericUpDown81.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown81.Location = New System.Drawing.Point(774, 46)
        NumericUpDown81.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown81.Name = "NumericUpDown81"
        NumericUpDown81.Size = New System.Drawing.Size(50, 26)
        NumericUpDown81.TabIndex = 106
        NumericUpDown81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown82
        '
        NumericUpDown82.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown82.Location = New System.Drawing.Point(873, 46)
        NumericUpDown82.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown82.Name = "NumericUpDown82"
        NumericUpDown82.Size = New System.Drawing.Size(50, 26)
        NumericUpDown82.TabIndex = 107
        NumericUpDown82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox13
        '
        CheckBox13.AutoSize = True
        CheckBox13.Location = New System.Drawing.Point(583, 15)
        CheckBox13.Name = "CheckBox13"
        CheckBox13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CheckBox13.Size = New System.Drawing.Size(43, 29)
        CheckBox13.TabIndex = 117
        CheckBox13.Text = "9"
        CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        CheckBox12.AutoSize = True
        CheckBox12.Location = New System.Drawing.Point(513, 15)
        CheckBox12.Name = "CheckBox12"
        CheckBox12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CheckBox12.Size = New System.Drawing.Size(43, 29)
        CheckBox12.TabIndex = 116
        CheckBox12.Text = "8"
        CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        CheckBox11.AutoSize = True
        CheckBox11.Location = New System.Drawing.Point(443, 15)
        CheckBox11.Name = "CheckBox11"
        CheckBox11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CheckBox11.Size = New System.Drawing.Size(43, 29)
        CheckBox11.TabIndex = 115
        CheckBox11.Text = "7"
        CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        CheckBox10.AutoSize = True
        CheckBox10.Location = New System.Drawing.Point(382, 15)
        CheckBox10.Name = "CheckBox10"
        CheckBox10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CheckBox10.Size = New System.Drawing.Size(43, 29)
        CheckBox10.TabIndex = 114
        CheckBox10.Text = "6"
        CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        CheckBox9.AutoSize = True
        CheckBox9.Location = New System.Drawing.Point(313, 15)
        CheckBox9.Name = "CheckBox9"
        CheckBox9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CheckBox9.Size = New System.Drawing.Size(43, 29)
        CheckBox9.TabIndex = 113
        CheckBox9.Text = "5"
        CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        CheckBox8.AutoSize = True
        CheckBox8.Location = New System.Drawing.Point(243, 15)
        CheckBox8.Name = "CheckBox8"
        CheckBox8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CheckBox8.Size = New System.Drawing.Size(43, 29)
        CheckBox8.TabIndex = 112
        CheckBox8.Text = "4"
        CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        CheckBox7.AutoSize = True
        CheckBox7.Location = New System.Drawing.Point(173, 15)
        CheckBox7.Name = "CheckBox7"
        CheckBox7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CheckBox7.Size = New System.Drawing.Size(43, 29)
        CheckBox7.TabIndex = 111
        CheckBox7.Text = "3"
        CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        CheckBox6.AutoSize = True
        CheckBox6.Location = New System.Drawing.Point(103, 15)
        CheckBox6.Name = "CheckBox6"
        CheckBox6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CheckBox6.Size = New System.Drawing.Size(43, 29)
        CheckBox6.TabIndex = 110
        CheckBox6.Text = "2"
        CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        CheckBox5.Location = New System.Drawing.Point(21, 15)
        CheckBox5.Name = "CheckBox5"
        CheckBox5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CheckBox5.Size = New System.Drawing.Size(55, 29)
        CheckBox5.TabIndex = 109
        CheckBox5.Text = "1"
        CheckBox5.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        TabPage3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        TabPage3.Controls.Add(PictureBox11)
        TabPage3.Controls.Add(Label111)
        TabPage3.Controls.Add(Panel4)
        TabPage3.Controls.Add(CheckBox172)
        TabPage3.Controls.Add(CheckBox173)
        TabPage3.Controls.Add(CheckBox174)
        TabPage3.Controls.Add(CheckBox175)
        TabPage3.Controls.Add(CheckBox176)
        TabPage3.Controls.Add(CheckBox167)
        TabPage3.Controls.Add(CheckBox168)
        TabPage3.Controls.Add(CheckBox169)
        TabPage3.Controls.Add(CheckBox170)
        TabPage3.Controls.Add(CheckBox171)
        TabPage3.Controls.Add(CheckBox162)
        TabPage3.Controls.Add(CheckBox163)
        TabPage3.Controls.Add(CheckBox164)
        TabPage3.Controls.Add(CheckBox165)
        TabPage3.Controls.Add(CheckBox166)
        TabPage3.Controls.Add(CheckBox157)
        TabPage3.Controls.Add(CheckBox158)
        TabPage3.Controls.Add(CheckBox159)
        TabPage3.Controls.Add(CheckBox160)
        TabPage3.Controls.Add(CheckBox161)
        TabPage3.Controls.Add(CheckBox152)
        TabPage3.Controls.Add(CheckBox153)
        TabPage3.Controls.Add(CheckBox154)
        TabPage3.Controls.Add(CheckBox155)
        TabPage3.Controls.Add(CheckBox156)
        TabPage3.Controls.Add(CheckBox147)
        TabPage3.Controls.Add(CheckBox148)
        TabPage3.Controls.Add(CheckBox149)
        TabPage3.Controls.Add(CheckBox150)
        TabPage3.Controls.Add(CheckBox151)
        TabPage3.Controls.Add(CheckBox142)
        TabPage3.Controls.Add(CheckBox143)
        TabPage3.Controls.Add(CheckBox144)
        TabPage3.Controls.Add(CheckBox145)
        TabPage3.Controls.Add(CheckBox146)
        TabPage3.Controls.Add(CheckBox137)
        TabPage3.Controls.Add(CheckBox138)
        TabPage3.Controls.Add(CheckBox139)
        TabPage3.Controls.Add(CheckBox140)
        TabPage3.Controls.Add(CheckBox141)
        TabPage3.Controls.Add(CheckBox132)
        TabPage3.Controls.Add(CheckBox133)
        TabPage3.Controls.Add(CheckBox134)
        TabPage3.Controls.Add(CheckBox135)
        TabPage3.Controls.Add(CheckBox136)
        TabPage3.Controls.Add(CheckBox131)
        TabPage3.Controls.Add(CheckBox130)
        TabPage3.Controls.Add(CheckBox129)
        TabPage3.Controls.Add(CheckBox128)
        TabPage3.Controls.Add(Label118)
        TabPage3.Controls.Add(CheckBox127)
        TabPage3.Controls.Add(NumericUpDown126)
        TabPage3.Controls.Add(NumericUpDown127)
        TabPage3.Controls.Add(NumericUpDown128)
        TabPage3.Controls.Add(NumericUpDown129)
        TabPage3.Controls.Add(NumericUpDown130)
        TabPage3.Controls.Add(NumericUpDown121)
        TabPage3.Controls.Add(NumericUpDown122)
        TabPage3.Controls.Add(NumericUpDown123)
        TabPage3.Controls.Add(NumericUpDown124)
        TabPage3.Controls.Add(NumericUpDown125)
        TabPage3.Controls.Add(NumericUpDown116)
        TabPage3.Controls.Add(NumericUpDown117)
        TabPage3.Controls.Add(NumericUpDown118)
        TabPage3.Controls.Add(NumericUpDown119)
        TabPage3.Controls.Add(NumericUpDown120)
        TabPage3.Controls.Add(NumericUpDown111)
        TabPage3.Controls.Add(NumericUpDown112)
        TabPage3.Controls.Add(NumericUpDown113)
        TabPage3.Controls.Add(NumericUpDown114)
        TabPage3.Controls.Add(NumericUpDown115)
        TabPage3.Controls.Add(NumericUpDown106)
        TabPage3.Controls.Add(NumericUpDown107)
        TabPage3.Controls.Add(NumericUpDown108)
        TabPage3.Controls.Add(NumericUpDown109)
        TabPage3.Controls.Add(NumericUpDown110)
        TabPage3.Controls.Add(NumericUpDown101)
        TabPage3.Controls.Add(NumericUpDown102)
        TabPage3.Controls.Add(NumericUpDown103)
        TabPage3.Controls.Add(NumericUpDown104)
        TabPage3.Controls.Add(NumericUpDown105)
        TabPage3.Controls.Add(NumericUpDown96)
        TabPage3.Controls.Add(NumericUpDown97)
        TabPage3.Controls.Add(NumericUpDown98)
        TabPage3.Controls.Add(NumericUpDown99)
        TabPage3.Controls.Add(NumericUpDown100)
        TabPage3.Controls.Add(NumericUpDown91)
        TabPage3.Controls.Add(NumericUpDown92)
        TabPage3.Controls.Add(NumericUpDown93)
        TabPage3.Controls.Add(NumericUpDown94)
        TabPage3.Controls.Add(NumericUpDown95)
        TabPage3.Controls.Add(NumericUpDown78)
        TabPage3.Controls.Add(NumericUpDown79)
        TabPage3.Controls.Add(NumericUpDown80)
        TabPage3.Controls.Add(NumericUpDown89)
        TabPage3.Controls.Add(NumericUpDown90)
        TabPage3.Controls.Add(NumericUpDown76)
        TabPage3.Controls.Add(NumericUpDown77)
        TabPage3.Controls.Add(NumericUpDown75)
        TabPage3.Controls.Add(NumericUpDown74)
        TabPage3.Controls.Add(NumericUpDown73)
        TabPage3.Controls.Add(Label89)
        TabPage3.Controls.Add(Label90)
        TabPage3.Controls.Add(Label91)
        TabPage3.Controls.Add(Label92)
        TabPage3.Controls.Add(Label93)
        TabPage3.Controls.Add(Label104)
        TabPage3.Controls.Add(Label107)
        TabPage3.Controls.Add(Label108)
        TabPage3.Controls.Add(Label109)
        TabPage3.Controls.Add(Label110)
        TabPage3.Location = New System.Drawing.Point(4, 34)
        TabPage3.Name = "TabPage3"
        TabPage3.Size = New System.Drawing.Size(977, 481)
        TabPage3.TabIndex = 4
        TabPage3.Text = "Mängder"
        '
        'Label111
        '
        Label111.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Label111.Location = New System.Drawing.Point(136, 27)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(285, 31)
        Label111.TabIndex = 150
        Label111.Text = "Grupper"
        Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Panel4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Panel4.Controls.Add(NumericUpDown131)
        Panel4.Controls.Add(NumericUpDown132)
        Panel4.Controls.Add(NumericUpDown133)
        Panel4.Controls.Add(NumericUpDown134)
        Panel4.Controls.Add(NumericUpDown135)
        Panel4.Controls.Add(NumericUpDown136)
        Panel4.Controls.Add(NumericUpDown137)
        Panel4.Controls.Add(NumericUpDown138)
        Panel4.Controls.Add(NumericUpDown139)
        Panel4.Controls.Add(NumericUpDown140)
        Panel4.Controls.Add(Label122)
        Panel4.Controls.Add(Label123)
        Panel4.Controls.Add(Label124)
        Panel4.Controls.Add(Label125)
        Panel4.Controls.Add(Label126)
        Panel4.Location = New System.Drawing.Point(713, -1)
        Panel4.Name = "Panel4"
        Panel4.Size = New System.Drawing.Size(284, 486)
        Panel4.TabIndex = 149
        '
        'NumericUpDown131
        '
        NumericUpDown131.Location = New System.Drawing.Point(180, 210)
        NumericUpDown131.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        NumericUpDown131.Name = "NumericUpDown131"
        NumericUpDown131.Size = New System.Drawing.Size(53, 31)
        NumericUpDown131.TabIndex = 83
        NumericUpDown131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown132
        '
        NumericUpDown132.Location = New System.Drawing.Point(121, 209)
        NumericUpDown132.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        NumericUpDown132.Name = "NumericUpDown132"
        NumericUpDown132.Size = New System.Drawing.Size(53, 31)
        NumericUpDown132.TabIndex = 82
        NumericUpDown132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown133
        '
        NumericUpDown133.Location = New System.Drawing.Point(180, 172)
        NumericUpDown133.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        NumericUpDown133.Name = "NumericUpDown133"
        NumericUpDown133.Size = New System.Drawing.Size(53, 31)
        NumericUpDown133.TabIndex = 81
        NumericUpDown133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown134
        '
        NumericUpDown134.Location = New System.Drawing.Point(121, 171)
        NumericUpDown134.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        NumericUpDown134.Name = "NumericUpDown134"
        NumericUpDown134.Size = New System.Drawing.Size(53, 31)
        NumericUpDown134.TabIndex = 80
        NumericUpDown134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown135
        '
        NumericUpDown135.Location = New System.Drawing.Point(180, 135)
        NumericUpDown135.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        NumericUpDown135.Name = "NumericUpDown135"
        NumericUpDown135.Size = New System.Drawing.Size(53, 31)
        NumericUpDown135.TabIndex = 79
        NumericUpDown135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown136
        '
        NumericUpDown136.Location = New System.Drawing.Point(121, 134)
        NumericUpDown136.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        NumericUpDown136.Name = "NumericUpDown136"
        NumericUpDown136.Size = New System.Drawing.Size(53, 31)
        NumericUpDown136.TabIndex = 78
        NumericUpDown136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown137
        '
        NumericUpDown137.Location = New System.Drawing.Point(180, 98)
        NumericUpDown137.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        NumericUpDown137.Name = "NumericUpDown137"
        NumericUpDown137.Size = New System.Drawing.Size(53, 31)
        NumericUpDown137.TabIndex = 77
        NumericUpDown137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown138
        '
        NumericUpDown138.Location = New System.Drawing.Point(121, 97)
        NumericUpDown138.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        NumericUpDown138.Name = "NumericUpDown138"
        NumericUpDown138.Size = New System.Drawing.Size(53, 31)
        NumericUpDown138.TabIndex = 76
        NumericUpDown138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown139
        '
        NumericUpDown139.Location = New System.Drawing.Point(180, 61)
        NumericUpDown139.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        NumericUpDown139.Name = "NumericUpDown139"
        NumericUpDown139.Size = New System.Drawing.Size(53, 31)
        NumericUpDown139.TabIndex = 75
        NumericUpDown139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown140
        '
        NumericUpDown140.Location = New System.Drawing.Point(121, 60)
        NumericUpDown140.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        NumericUpDown140.Name = "NumericUpDown140"
        NumericUpDown140.Size = New System.Drawing.Size(53, 31)
        NumericUpDown140.TabIndex = 74
        NumericUpDown140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label122
        '
        Label122.AutoSize = True
        Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label122.Location = New System.Drawing.Point(32, 66)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(73, 24)
        Label122.TabIndex = 69
        Label122.Text = "Lådor 1"
        '
        'Label123
        '
        Label123.AutoSize = True
        Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label123.Location = New System.Drawing.Point(32, 105)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(73, 24)
        Label123.TabIndex = 70
        Label123.Text = "Lådor 2"
        '
        'Label124
        '
        Label124.AutoSize = True
        Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label124.Location = New System.Drawing.Point(32, 142)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(73, 24)
        Label124.TabIndex = 71
        Label124.Text = "Lådor 3"
        '
        'Label125
        '
        Label125.AutoSize = True
        Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label125.Location = New System.Drawing.Point(33, 178)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(73, 24)
        Label125.TabIndex = 72
        Label125.Text = "Lådor 4"
        '
        'Label126
        '
        Label126.AutoSize = True
        Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label126.Location = New System.Drawing.Point(32, 216)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(73, 24)
        Label126.TabIndex = 73
        Label126.Text = "Lådor 5"
        '
        'CheckBox172
        '
        CheckBox172.AutoSize = True
        CheckBox172.Location = New System.Drawing.Point(644, 414)
        CheckBox172.Name = "CheckBox172"
        CheckBox172.Size = New System.Drawing.Size(43, 29)
        CheckBox172.TabIndex = 147
        CheckBox172.Text = "5"
        CheckBox172.UseVisualStyleBackColor = True
        '
        'CheckBox173
        '
        CheckBox173.AutoSize = True
        CheckBox173.Location = New System.Drawing.Point(595, 414)
        CheckBox173.Name = "CheckBox173"
        CheckBox173.Size = New System.Drawing.Size(43, 29)
        CheckBox173.TabIndex = 146
        CheckBox173.Text = "4"
        CheckBox173.UseVisualStyleBackColor = True
        '
        'CheckBox174
        '
        CheckBox174.AutoSize = True
        CheckBox174.Location = New System.Drawing.Point(546, 414)
        CheckBox174.Name = "CheckBox174"
        CheckBox174.Size = New System.Drawing.Size(43, 29)
        CheckBox174.TabIndex = 145
        CheckBox174.Text = "3"
        CheckBox174.UseVisualStyleBackColor = True
        '
        'CheckBox175
        '
        CheckBox175.AutoSize = True
        CheckBox175.Location = New System.Drawing.Point(497, 414)
        CheckBox175.Name = "CheckBox175"
        CheckBox175.Size = New System.Drawing.Size(43, 29)
        CheckBox175.TabIndex = 144
        CheckBox175.Text = "2"
        CheckBox175.UseVisualStyleBackColor = True
        '
        'CheckBox176
        '
        CheckBox176.AutoSize = True
        CheckBox176.Location = New System.Drawing.Point(457, 414)
        CheckBox176.Name = "CheckBox176"
        CheckBox176.Size = New System.Drawing.Size(43, 29)
        CheckBox176.TabIndex = 143
        CheckBox176.Text = "1"
        CheckBox176.UseVisualStyleBackColor = True
        '
        'CheckBox167
        '
        CheckBox167.AutoSize = True
        CheckBox167.Location = New System.Drawing.Point(644, 370)
        CheckBox167.Name = "CheckBox167"
        CheckBox167.Size = New System.Drawing.Size(43, 29)
        CheckBox167.TabIndex = 142
        CheckBox167.Text = "5"
        CheckBox167.UseVisualStyleBackColor = True
        '
        'CheckBox168
        '
        CheckBox168.AutoSize = True
        CheckBox168.Location = New System.Drawing.Point(595, 370)
        CheckBox168.Name = "CheckBox168"
        CheckBox168.Size = New System.Drawing.Size(43, 29)
        CheckBox168.TabIndex = 141
        CheckBox168.Text = "4"
        CheckBox168.UseVisualStyleBackColor = True
        '
        'CheckBox169
        '
        CheckBox169.AutoSize = True
        CheckBox169.Location = New System.Drawing.Point(546, 370)
        CheckBox169.Name = "CheckBox169"
        CheckBox169.Size = New System.Drawing.Size(43, 29)
        CheckBox169.TabIndex = 140
        CheckBox169.Text = "3"
        CheckBox169.UseVisualStyleBackColor = True
        '
        'CheckBox170
        '
        CheckBox170.AutoSize = True
        CheckBox170.Location = New System.Drawing.Point(497, 370)
        CheckBox170.Name = "CheckBox170"
        CheckBox170.Size = New System.Drawing.Size(43, 29)
        CheckBox170.TabIndex = 139
        CheckBox170.Text = "2"
        CheckBox170.UseVisualStyleBackColor = True
        '
        'CheckBox171
        '
        CheckBox171.AutoSize = True
        CheckBox171.Location = New System.Drawing.Point(457, 370)
        CheckBox171.Name = "CheckBox171"
        CheckBox171.Size = New System.Drawing.Size(43, 29)
        CheckBox171.TabIndex = 138
        CheckBox171.Text = "1"
        CheckBox171.UseVisualStyleBackColor = True
        '
        'CheckBox162
        '
        CheckBox162.AutoSize = True
        CheckBox162.Location = New System.Drawing.Point(644, 328)
        CheckBox162.Name = "CheckBox162"
        CheckBox162.Size = New System.Drawing.Size(43, 29)
        CheckBox162.TabIndex = 137
        CheckBox162.Text = "5"
        CheckBox162.UseVisualStyleBackColor = True
        '
        'CheckBox163
        '
        CheckBox163.AutoSize = True
        CheckBox163.Location = New System.Drawing.Point(595, 328)
        CheckBox163.Name = "CheckBox163"
        CheckBox163.Size = New System.Drawing.Size(43, 29)
        CheckBox163.TabIndex = 136
        CheckBox163.Text = "4"
        CheckBox163.UseVisualStyleBackColor = True
        '
        'CheckBox164
        '
        CheckBox164.AutoSize = True
        CheckBox164.Location = New System.Drawing.Point(546, 328)
        CheckBox164.Name = "CheckBox164"
        CheckBox164.Size = New System.Drawing.Size(43, 29)
        CheckBox164.TabIndex = 135
        CheckBox164.Text = "3"
        CheckBox164.UseVisualStyleBackColor = True
        '
        'CheckBox165
        '
        CheckBox165.AutoSize = True
        CheckBox165.Location = New System.Drawing.Point(497, 328)
        CheckBox165.Name = "CheckBox165"
        CheckBox165.Size = New System.Drawing.Size(43, 29)
        CheckBox165.TabIndex = 134
        CheckBox165.Text = "2"
        CheckBox165.UseVisualStyleBackColor = True
        '
        'CheckBox166
        '
        CheckBox166.AutoSize = True
        CheckBox166.Location = New System.Drawing.Point(457, 328)
        CheckBox166.Name = "CheckBox166"
        CheckBox166.Size = New System.Drawing.Size(43, 29)
        CheckBox166.TabIndex = 133
        CheckBox166.Text = "1"
        CheckBox166.UseVisualStyleBackColor = True
        '
        'CheckBox157
        '
        CheckBox157.AutoSize = True
        CheckBox157.Location = New System.Drawing.Point(644, 289)
        CheckBox157.Name = "CheckBox157"
        CheckBox157.Size = New System.Drawing.Size(43, 29)
        CheckBox157.TabIndex = 132
        CheckBox157.Text = "5"
        CheckBox157.UseVisualStyleBackColor = True
        '
        'CheckBox158
        '
        CheckBox158.AutoSize = True
        CheckBox158.Location = New System.Drawing.Point(595, 289)
        CheckBox158.Name = "CheckBox158"
        CheckBox158.Size = New System.Drawing.Size(43, 29)
        CheckBox158.TabIndex = 131
        CheckBox158.Text = "4"
        CheckBox158.UseVisualStyleBackColor = True
        '
        'CheckBox159
        '
        CheckBox159.AutoSize = True
        CheckBox159.Location = New System.Drawing.Point(546, 289)
        CheckBox159.Name = "CheckBox159"
        CheckBox159.Size = New System.Drawing.Size(43, 29)
        CheckBox159.TabIndex = 130
        CheckBox159.Text = "3"
        CheckBox159.UseVisualStyleBackColor = True
        '
        'CheckBox160
        '
        CheckBox160.AutoSize = True
        CheckBox160.Location = New System.Drawing.Point(497, 289)
        CheckBox160.Name = "CheckBox160"
        CheckBox160.Size = New System.Drawing.Size(43, 29)
        CheckBox160.TabIndex = 129
        CheckBox160.Text = "2"
        CheckBox160.UseVisualStyleBackColor = True
        '
        'CheckBox161
        '
        CheckBox161.AutoSize = True
        CheckBox161.Location = New System.Drawing.Point(457, 289)
        CheckBox161.Name = "CheckBox161"
        CheckBox161.Size = New System.Drawing.Size(43, 29)
        CheckBox161.TabIndex = 128
        CheckBox161.Text = "1"
        CheckBox161.UseVisualStyleBackColor = True
        '
        'CheckBox152
        '
        CheckBox152.AutoSize = True
        CheckBox152.Location = New System.Drawing.Point(644, 250)
        CheckBox152.Name = "CheckBox152"
        CheckBox152.Size = New System.Drawing.Size(43, 29)
        CheckBox152.TabIndex = 127
        CheckBox152.Text = "5"
        CheckBox152.UseVisualStyleBackColor = True
        '
        'CheckBox153
        '
        CheckBox153.AutoSize = True
        CheckBox153.Location = New System.Drawing.Point(595, 250)
        CheckBox153.Name = "CheckBox153"
        CheckBox153.Size = New System.Drawing.Size(43, 29)
        CheckBox153.TabIndex = 126
        CheckBox153.Text = "4"
        CheckBox153.UseVisualStyleBackColor = True
        '
        'CheckBox154
        '
        CheckBox154.AutoSize = True
        CheckBox154.Location = New System.Drawing.Point(546, 250)
        CheckBox154.Name = "CheckBox154"
        CheckBox154.Size = New System.Drawing.Size(43, 29)
        CheckBox154.TabIndex = 125
        CheckBox154.Text = "3"
        CheckBox154.UseVisualStyleBackColor = True
        '
        'CheckBox155
        '
        CheckBox155.AutoSize = True
        CheckBox155.Location = New System.Drawing.Point(497, 250)
        CheckBox155.Name = "CheckBox155"
        CheckBox155.Size = New System.Drawing.Size(43, 29)
        CheckBox155.TabIndex = 124
        CheckBox155.Text = "2"
        CheckBox155.UseVisualStyleBackColor = True
        '
        'CheckBox156
        '
        CheckBox156.AutoSize = True
        CheckBox156.Location = New System.Drawing.Point(457, 250)
        CheckBox156.Name = "CheckBox156"
        CheckBox156.Size = New System.Drawing.Size(43, 29)
        CheckBox156.TabIndex = 123
        CheckBox156.Text = "1"
        CheckBox156.UseVisualStyleBackColor = True
        '
        'CheckBox147
        '
        CheckBox147.AutoSize = True
        CheckBox147.Location = New System.Drawing.Point(644, 213)
        CheckBox147.Name = "CheckBox147"
        CheckBox147.Size = New System.Drawing.Size(43, 29)
        CheckBox147.TabIndex = 122
        CheckBox147.Text = "5"
        CheckBox147.UseVisualStyleBackColor = True
        '
        'CheckBox148
        '
        CheckBox148.AutoSize = True
        CheckBox148.Location = New System.Drawing.Point(595, 213)
        CheckBox148.Name = "CheckBox148"
        CheckBox148.Size = New System.Drawing.Size(43, 29)
        CheckBox148.TabIndex = 121
        CheckBox148.Text = "4"
        CheckBox148.UseVisualStyleBackColor = True
        '
        'CheckBox149
        '
        CheckBox149.AutoSize = True
        CheckBox149.Location = New System.Drawing.Point(546, 213)
        CheckBox149.Name = "CheckBox149"
        CheckBox149.Size = New System.Drawing.Size(43, 29)
        CheckBox149.TabIndex = 120
        CheckBox149.Text = "3"
        CheckBox149.UseVisualStyleBackColor = True
        '
        'CheckBox150
        '
        CheckBox150.AutoSize = True
        CheckBox150.Location = New System.Drawing.Point(497, 213)
        CheckBox150.Name = "CheckBox150"
        CheckBox150.Size = New System.Drawing.Size(43, 29)
        CheckBox150.TabIndex = 119
        CheckBox150.Text = "2"
        CheckBox150.UseVisualStyleBackColor = True
        '
        'CheckBox151
        '
        CheckBox151.AutoSize = True
        CheckBox151.Location = New System.Drawing.Point(457, 213)
        CheckBox151.Name = "CheckBox151"
        CheckBox151.Size = New System.Drawing.Size(43, 29)
        CheckBox151.TabIndex = 118
        CheckBox151.Text = "1"
        CheckBox151.UseVisualStyleBackColor = True
        '
        'CheckBox142
        '
        CheckBox142.AutoSize = True
        CheckBox142.Location = New System.Drawing.Point(644, 174)
        CheckBox142.Name = "CheckBox142"
        CheckBox142.Size = New System.Drawing.Size(43, 29)
        CheckBox142.TabIndex = 117
        CheckBox142.Text = "5"
        CheckBox142.UseVisualStyleBackColor = True
        '
        'CheckBox143
        '
        CheckBox143.AutoSize = True
        CheckBox143.Location = New System.Drawing.Point(595, 174)
        CheckBox143.Name = "CheckBox143"
        CheckBox143.Size = New System.Drawing.Size(43, 29)
        CheckBox143.TabIndex = 116
        CheckBox143.Text = "4"
        CheckBox143.UseVisualStyleBackColor = True
        '
        'CheckBox144
        '
        CheckBox144.AutoSize = True
        CheckBox144.Location = New System.Drawing.Point(546, 174)
        CheckBox144.Name = "CheckBox144"
        CheckBox144.Size = New System.Drawing.Size(43, 29)
        CheckBox144.TabIndex = 115
        CheckBox144.Text = "3"
        CheckBox144.UseVisualStyleBackColor = True
        '
        'CheckBox145
        '
        CheckBox145.AutoSize = True
        CheckBox145.Location = New System.Drawing.Point(497, 174)
        CheckBox145.Name = "CheckBox145"
        CheckBox145.Size = New System.Drawing.Size(43, 29)
        CheckBox145.TabIndex = 114
        CheckBox145.Text = "2"
        CheckBox145.UseVisualStyleBackColor = True
        '
        'CheckBox146
        '
        CheckBox146.AutoSize = True
        CheckBox146.Location = New System.Drawing.Point(457, 174)
        CheckBox146.Name = "CheckBox146"
        CheckBox146.Size = New System.Drawing.Size(43, 29)
        CheckBox146.TabIndex = 113
        CheckBox146.Text = "1"
        CheckBox146.UseVisualStyleBackColor = True
        '
        'CheckBox137
        '
        CheckBox137.AutoSize = True
        CheckBox137.Location = New System.Drawing.Point(644, 138)
        CheckBox137.Name = "CheckBox137"
        CheckBox137.Size = New System.Drawing.Size(43, 29)
        CheckBox137.TabIndex = 112
        CheckBox137.Text = "5"
        CheckBox137.UseVisualStyleBackColor = True
        '
        'CheckBox138
        '
        CheckBox138.AutoSize = True
        CheckBox138.Location = New System.Drawing.Point(595, 138)
        CheckBox138.Name = "CheckBox138"
        CheckBox138.Size = New System.Drawing.Size(43, 29)
        CheckBox138.TabIndex = 111
        CheckBox138.Text = "4"
        CheckBox138.UseVisualStyleBackColor = True
        '
        'CheckBox139
        '
        CheckBox139.AutoSize = True
        CheckBox139.Location = New System.Drawing.Point(546, 138)
        CheckBox139.Name = "CheckBox139"
        CheckBox139.Size = New System.Drawing.Size(43, 29)
        CheckBox139.TabIndex = 110
        CheckBox139.Text = "3"
        CheckBox139.UseVisualStyleBackColor = True
        '
        'CheckBox140
        '
        CheckBox140.AutoSize = True
        CheckBox140.Location = New System.Drawing.Point(497, 138)
        CheckBox140.Name = "CheckBox140"
        CheckBox140.Size = New System.Drawing.Size(43, 29)
        CheckBox140.TabIndex = 109
        CheckBox140.Text = "2"
        CheckBox140.UseVisualStyleBackColor = True
        '
        'CheckBox141
        '
        CheckBox141.AutoSize = True
        CheckBox141.Location = New System.Drawing.Point(457, 138)
        CheckBox141.Name = "CheckBox141"
        CheckBox141.Size = New System.Drawing.Size(43, 29)
        CheckBox141.TabIndex = 108
        CheckBox141.Text = "1"
        CheckBox141.UseVisualStyleBackColor = True
        '
        'CheckBox132
        '
        CheckBox132.AutoSize = True
        CheckBox132.Location = New System.Drawing.Point(644, 103)
        CheckBox132.Name = "CheckBox132"
        CheckBox132.Size = New System.Drawing.Size(43, 29)
        CheckBox132.TabIndex = 107
        CheckBox132.Text = "5"
        CheckBox132.UseVisualStyleBackColor = True
        '
        'CheckBox133
        '
        CheckBox133.AutoSize = True
        CheckBox133.Location = New System.Drawing.Point(595, 103)
        CheckBox133.Name = "CheckBox133"
        CheckBox133.Size = New System.Drawing.Size(43, 29)
        CheckBox133.TabIndex = 106
        CheckBox133.Text = "4"
        CheckBox133.UseVisualStyleBackColor = True
        '
        'CheckBox134
        '
        CheckBox134.AutoSize = True
        CheckBox134.Location = New System.Drawing.Point(546, 103)
        CheckBox134.Name = "CheckBox134"
        CheckBox134.Size = New System.Drawing.Size(43, 29)
        CheckBox134.TabIndex = 105
        CheckBox134.Text = "3"
        CheckBox134.UseVisualStyleBackColor = True
        '
        'CheckBox135
        '
        CheckBox135.AutoSize = True
        CheckBox135.Location = New System.Drawing.Point(497, 103)
        CheckBox135.Name = "CheckBox135"
        CheckBox135.Size = New System.Drawing.Size(43, 29)
        CheckBox135.TabIndex = 104
        CheckBox135.Text = "2"
        CheckBox135.UseVisualStyleBackColor = True
        '
        'CheckBox136
        '
        CheckBox136.AutoSize = True
        CheckBox136.Location = New System.Drawing.Point(457, 103)
        CheckBox136.Name = "CheckBox136"
        CheckBox136.Size = New System.Drawing.Size(43, 29)
        CheckBox136.TabIndex = 103
        CheckBox136.Text = "1"
        CheckBox136.UseVisualStyleBackColor = True
        '
        'CheckBox131
        '
        CheckBox131.AutoSize = True
        CheckBox131.Location = New System.Drawing.Point(644, 63)
        CheckBox131.Name = "CheckBox131"
        CheckBox131.Size = New System.Drawing.Size(43, 29)
        CheckBox131.TabIndex = 102
        CheckBox131.Text = "5"
        CheckBox131.UseVisualStyleBackColor = True
        '
        'CheckBox130
        '
        CheckBox130.AutoSize = True
        CheckBox130.Location = New System.Drawing.Point(595, 63)
        CheckBox130.Name = "CheckBox130"
        CheckBox130.Size = New System.Drawing.Size(43, 29)
        CheckBox130.TabIndex = 101
        CheckBox130.Text = "4"
        CheckBox130.UseVisualStyleBackColor = True
        '
        'CheckBox129
        '
        CheckBox129.AutoSize = True
        CheckBox129.Location = New System.Drawing.Point(546, 63)
        CheckBox129.Name = "CheckBox129"
        CheckBox129.Size = New System.Drawing.Size(43, 29)
        CheckBox129.TabIndex = 100
        CheckBox129.Text = "3"
        CheckBox129.UseVisualStyleBackColor = True
        '
        'CheckBox128
        '
        CheckBox128.AutoSize = True
        CheckBox128.Location = New System.Drawing.Point(497, 63)
        CheckBox128.Name = "CheckBox128"
        CheckBox128.Size = New System.Drawing.Size(43, 29)
        CheckBox128.TabIndex = 99
        CheckBox128.Text = "2"
        CheckBox128.UseVisualStyleBackColor = True
        '
        'Label118
        '
        Label118.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label118.Location = New System.Drawing.Point(453, 27)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(234, 33)
        Label118.TabIndex = 98
        Label118.Text = "Låda"
        Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox127
        '
        CheckBox127.AutoSize = True
        CheckBox127.Location = New System.Drawing.Point(457, 63)
        CheckBox127.Name = "CheckBox127"
        CheckBox127.Size = New System.Drawing.Size(43, 29)
        CheckBox127.TabIndex = 97
        CheckBox127.Text = "1"
        CheckBox127.UseVisualStyleBackColor = True
        '
        'NumericUpDown126
        '
        NumericUpDown126.Location = New System.Drawing.Point(368, 413)
        NumericUpDown126.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown126.Name = "NumericUpDown126"
        NumericUpDown126.Size = New System.Drawing.Size(53, 31)
        NumericUpDown126.TabIndex = 96
        NumericUpDown126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown127
        '
        NumericUpDown127.Location = New System.Drawing.Point(309, 414)
        NumericUpDown127.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown127.Name = "NumericUpDown127"
        NumericUpDown127.Size = New System.Drawing.Size(53, 31)
        NumericUpDown127.TabIndex = 95
        NumericUpDown127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown128
        '
        NumericUpDown128.Location = New System.Drawing.Point(250, 413)
        NumericUpDown128.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown128.Name = "NumericUpDown128"
        NumericUpDown128.Size = New System.Drawing.Size(53, 31)
        NumericUpDown128.TabIndex = 94
        NumericUpDown128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown129
        '
        NumericUpDown129.Location = New System.Drawing.Point(191, 414)
        NumericUpDown129.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown129.Name = "NumericUpDown129"
        NumericUpDown129.Size = New System.Drawing.Size(53, 31)
        NumericUpDown129.TabIndex = 93
        NumericUpDown129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown130
        '
        NumericUpDown130.Location = New System.Drawing.Point(132, 413)
        NumericUpDown130.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown130.Name = "NumericUpDown130"
        NumericUpDown130.Size = New System.Drawing.Size(53, 31)
        NumericUpDown130.TabIndex = 92
        NumericUpDown130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown121
        '
        NumericUpDown121.Location = New System.Drawing.Point(368, 370)
        NumericUpDown121.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown121.Name = "NumericUpDown121"
        NumericUpDown121.Size = New System.Drawing.Size(53, 31)
        NumericUpDown121.TabIndex = 91
        NumericUpDown121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown122
        '
        NumericUpDown122.Location = New System.Drawing.Point(309, 371)
        NumericUpDown122.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown122.Name = "NumericUpDown122"
        NumericUpDown122.Size = New System.Drawing.Size(53, 31)
        NumericUpDown122.TabIndex = 90
        NumericUpDown122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown123
        '
        NumericUpDown123.Location = New System.Drawing.Point(250, 370)
        NumericUpDown123.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown123.Name = "NumericUpDown123"
        NumericUpDown123.Size = New System.Drawing.Size(53, 31)
        NumericUpDown123.TabIndex = 89
        NumericUpDown123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown124
        '
        NumericUpDown124.Location = New System.Drawing.Point(191, 371)
        NumericUpDown124.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown124.Name = "NumericUpDown124"
        NumericUpDown124.Size = New System.Drawing.Size(53, 31)
        NumericUpDown124.TabIndex = 88
        NumericUpDown124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown125
        '
        NumericUpDown125.Location = New System.Drawing.Point(132, 370)
        NumericUpDown125.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown125.Name = "NumericUpDown125"
        NumericUpDown125.Size = New System.Drawing.Size(53, 31)
        NumericUpDown125.TabIndex = 87
        NumericUpDown125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown116
        '
        NumericUpDown116.Location = New System.Drawing.Point(367, 328)
        NumericUpDown116.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown116.Name = "NumericUpDown116"
        NumericUpDown116.Size = New System.Drawing.Size(53, 31)
        NumericUpDown116.TabIndex = 86
        NumericUpDown116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown117
        '
        NumericUpDown117.Location = New System.Drawing.Point(308, 329)
        NumericUpDown117.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown117.Name = "NumericUpDown117"
        NumericUpDown117.Size = New System.Drawing.Size(53, 31)
        NumericUpDown117.TabIndex = 85
        NumericUpDown117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown118
        '
        NumericUpDown118.Location = New System.Drawing.Point(249, 328)
        NumericUpDown118.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown118.Name = "NumericUpDown118"
        NumericUpDown118.Size = New System.Drawing.Size(53, 31)
        NumericUpDown118.TabIndex = 84
        NumericUpDown118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown119
        '
        NumericUpDown119.Location = New System.Drawing.Point(190, 329)
        NumericUpDown119.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown119.Name = "NumericUpDown119"
        NumericUpDown119.Size = New System.Drawing.Size(53, 31)
        NumericUpDown119.TabIndex = 83
        NumericUpDown119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown120
        '
        NumericUpDown120.Location = New System.Drawing.Point(131, 328)
        NumericUpDown120.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown120.Name = "NumericUpDown120"
        NumericUpDown120.Size = New System.Drawing.Size(53, 31)
        NumericUpDown120.TabIndex = 82
        NumericUpDown120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown111
        '
        NumericUpDown111.Location = New System.Drawing.Point(368, 289)
        NumericUpDown111.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown111.Name = "NumericUpDown111"
        NumericUpDown111.Size = New System.Drawing.Size(53, 31)
        NumericUpDown111.TabIndex = 81
        NumericUpDown111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown112
        '
        NumericUpDown112.Location = New System.Drawing.Point(309, 290)
        NumericUpDown112.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown112.Name = "NumericUpDown112"
        NumericUpDown112.Size = New System.Drawing.Size(53, 31)
        NumericUpDown112.TabIndex = 80
        NumericUpDown112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown113
        '
        NumericUpDown113.Location = New System.Drawing.Point(250, 289)
        NumericUpDown113.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown113.Name = "NumericUpDown113"
        NumericUpDown113.Size = New System.Drawing.Size(53, 31)
        NumericUpDown113.TabIndex = 79
        NumericUpDown113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown114
        '
        NumericUpDown114.Location = New System.Drawing.Point(191, 290)
        NumericUpDown114.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown114.Name = "NumericUpDown114"
        NumericUpDown114.Size = New System.Drawing.Size(53, 31)
        NumericUpDown114.TabIndex = 78
        NumericUpDown114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown115
        '
        NumericUpDown115.Location = New System.Drawing.Point(132, 289)
        NumericUpDown115.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown115.Name = "NumericUpDown115"
        NumericUpDown115.Size = New System.Drawing.Size(53, 31)
        NumericUpDown115.TabIndex = 77
        NumericUpDown115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown106
        '
        NumericUpDown106.Location = New System.Drawing.Point(368, 250)
        NumericUpDown106.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown106.Name = "NumericUpDown106"
        NumericUpDown106.Size = New System.Drawing.Size(53, 31)
        NumericUpDown106.TabIndex = 76
        NumericUpDown106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown107
        '
        NumericUpDown107.Location = New System.Drawing.Point(309, 251)
        NumericUpDown107.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown107.Name = "NumericUpDown107"
        NumericUpDown107.Size = New System.Drawing.Size(53, 31)
        NumericUpDown107.TabIndex = 75
        NumericUpDown107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown108
        '
        NumericUpDown108.Location = New System.Drawing.Point(250, 250)
        NumericUpDown108.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown108.Name = "NumericUpDown108"
        NumericUpDown108.Size = New System.Drawing.Size(53, 31)
        NumericUpDown108.TabIndex = 74
        NumericUpDown108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown109
        '
        NumericUpDown109.Location = New System.Drawing.Point(191, 251)
        NumericUpDown109.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown109.Name = "NumericUpDown109"
        NumericUpDown109.Size = New System.Drawing.Size(53, 31)
        NumericUpDown109.TabIndex = 73
        NumericUpDown109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown110
        '
        NumericUpDown110.Location = New System.Drawing.Point(132, 250)
        NumericUpDown110.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown110.Name = "NumericUpDown110"
        NumericUpDown110.Size = New System.Drawing.Size(53, 31)
        NumericUpDown110.TabIndex = 72
        NumericUpDown110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown101
        '
        NumericUpDown101.Location = New System.Drawing.Point(368, 212)
        NumericUpDown101.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown101.Name = "NumericUpDown101"
        NumericUpDown101.Size = New System.Drawing.Size(53, 31)
        NumericUpDown101.TabIndex = 71
        NumericUpDown101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown102
        '
        NumericUpDown102.Location = New System.Drawing.Point(309, 213)
        NumericUpDown102.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown102.Name = "NumericUpDown102"
        NumericUpDown102.Size = New System.Drawing.Size(53, 31)
        NumericUpDown102.TabIndex = 70
        NumericUpDown102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown103
        '
        NumericUpDown103.Location = New System.Drawing.Point(250, 212)
        NumericUpDown103.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown103.Name = "NumericUpDown103"
        NumericUpDown103.Size = New System.Drawing.Size(53, 31)
        NumericUpDown103.TabIndex = 69
        NumericUpDown103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown104
        '
        NumericUpDown104.Location = New System.Drawing.Point(191, 213)
        NumericUpDown104.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown104.Name = "NumericUpDown104"
        NumericUpDown104.Size = New System.Drawing.Size(53, 31)
        NumericUpDown104.TabIndex = 68
        NumericUpDown104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown105
        '
        NumericUpDown105.Location = New System.Drawing.Point(132, 212)
        NumericUpDown105.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown105.Name = "NumericUpDown105"
        NumericUpDown105.Size = New System.Drawing.Size(53, 31)
        NumericUpDown105.TabIndex = 67
        NumericUpDown105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown96
        '
        NumericUpDown96.Location = New System.Drawing.Point(368, 174)
        NumericUpDown96.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown96.Name = "NumericUpDown96"
        NumericUpDown96.Size = New System.Drawing.Size(53, 31)
        NumericUpDown96.TabIndex = 66
        NumericUpDown96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown97
        '
        NumericUpDown97.Location = New System.Drawing.Point(309, 175)
        NumericUpDown97.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown97.Name = "NumericUpDown97"
        NumericUpDown97.Size = New System.Drawing.Size(53, 31)
        NumericUpDown97.TabIndex = 65
        NumericUpDown97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown98
        '
        NumericUpDown98.Location = New System.Drawing.Point(250, 174)
        NumericUpDown98.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown98.Name = "NumericUpDown98"
        NumericUpDown98.Size = New System.Drawing.Size(53, 31)
        NumericUpDown98.TabIndex = 64
        NumericUpDown98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown99
        '
        NumericUpDown99.Location = New System.Drawing.Point(191, 175)
        NumericUpDown99.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown99.Name = "NumericUpDown99"
        NumericUpDown99.Size = New System.Drawing.Size(53, 31)
        NumericUpDown99.TabIndex = 63
        NumericUpDown99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown100
        '
        NumericUpDown100.Location = New System.Drawing.Point(132, 174)
        NumericUpDown100.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown100.Name = "NumericUpDown100"
        NumericUpDown100.Size = New System.Drawing.Size(53, 31)
        NumericUpDown100.TabIndex = 62
        NumericUpDown100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown91
        '
        NumericUpDown91.Location = New System.Drawing.Point(368, 137)
        NumericUpDown91.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown91.Name = "NumericUpDown91"
        NumericUpDown91.Size = New System.Drawing.Size(53, 31)
        NumericUpDown91.TabIndex = 61
        NumericUpDown91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown92
        '
        NumericUpDown92.Location = New System.Drawing.Point(309, 138)
        NumericUpDown92.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown92.Name = "NumericUpDown92"
        NumericUpDown92.Size = New System.Drawing.Size(53, 31)
        NumericUpDown92.TabIndex = 60
        NumericUpDown92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown93
        '
        NumericUpDown93.Location = New System.Drawing.Point(250, 137)
        NumericUpDown93.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown93.Name = "NumericUpDown93"
        NumericUpDown93.Size = New System.Drawing.Size(53, 31)
        NumericUpDown93.TabIndex = 59
        NumericUpDown93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown94
        '
        NumericUpDown94.Location = New System.Drawing.Point(191, 138)
        NumericUpDown94.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown94.Name = "NumericUpDown94"
        NumericUpDown94.Size = New System.Drawing.Size(53, 31)
        NumericUpDown94.TabIndex = 58
        NumericUpDown94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown95
        '
        NumericUpDown95.Location = New System.Drawing.Point(132, 137)
        NumericUpDown95.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown95.Name = "NumericUpDown95"
        NumericUpDown95.Size = New System.Drawing.Size(53, 31)
        NumericUpDown95.TabIndex = 57
        NumericUpDown95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown78
        '
        NumericUpDown78.Location = New System.Drawing.Point(368, 100)
        NumericUpDown78.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown78.Name = "NumericUpDown78"
        NumericUpDown78.Size = New System.Drawing.Size(53, 31)
        NumericUpDown78.TabIndex = 56
        NumericUpDown78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown79
        '
        NumericUpDown79.Location = New System.Drawing.Point(309, 101)
        NumericUpDown79.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown79.Name = "NumericUpDown79"
        NumericUpDown79.Size = New System.Drawing.Size(53, 31)
        NumericUpDown79.TabIndex = 55
        NumericUpDown79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown80
        '
        NumericUpDown80.Location = New System.Drawing.Point(250, 100)
        NumericUpDown80.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown80.Name = "NumericUpDown80"
        NumericUpDown80.Size = New System.Drawing.Size(53, 31)
        NumericUpDown80.TabIndex = 54
        NumericUpDown80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown89
        '
        NumericUpDown89.Location = New System.Drawing.Point(191, 101)
        NumericUpDown89.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown89.Name = "NumericUpDown89"
        NumericUpDown89.Size = New System.Drawing.Size(53, 31)
        NumericUpDown89.TabIndex = 53
        NumericUpDown89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown90
        '
        NumericUpDown90.Location = New System.Drawing.Point(132, 100)
        NumericUpDown90.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown90.Name = "NumericUpDown90"
        NumericUpDown90.Size = New System.Drawing.Size(53, 31)
        NumericUpDown90.TabIndex = 52
        NumericUpDown90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown76
        '
        NumericUpDown76.Location = New System.Drawing.Point(368, 63)
        NumericUpDown76.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown76.Name = "NumericUpDown76"
        NumericUpDown76.Size = New System.Drawing.Size(53, 31)
        NumericUpDown76.TabIndex = 50
        NumericUpDown76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown77
        '
        NumericUpDown77.Location = New System.Drawing.Point(309, 64)
        NumericUpDown77.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown77.Name = "NumericUpDown77"
        NumericUpDown77.Size = New System.Drawing.Size(53, 31)
        NumericUpDown77.TabIndex = 48
        NumericUpDown77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown75
        '
        NumericUpDown75.Location = New System.Drawing.Point(250, 63)
        NumericUpDown75.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown75.Name = "NumericUpDown75"
        NumericUpDown75.Size = New System.Drawing.Size(53, 31)
        NumericUpDown75.TabIndex = 46
        NumericUpDown75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown74
        '
        NumericUpDown74.Location = New System.Drawing.Point(191, 64)
        NumericUpDown74.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown74.Name = "NumericUpDown74"
        NumericUpDown74.Size = New System.Drawing.Size(53, 31)
        NumericUpDown74.TabIndex = 43
        NumericUpDown74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown73
        '
        NumericUpDown73.Location = New System.Drawing.Point(132, 63)
        NumericUpDown73.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown73.Name = "NumericUpDown73"
        NumericUpDown73.Size = New System.Drawing.Size(53, 31)
        NumericUpDown73.TabIndex = 42
        NumericUpDown73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label89
        '
        Label89.AutoSize = True
        Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label89.Location = New System.Drawing.Point(34, 69)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(84, 24)
        Label89.TabIndex = 32
        Label89.Text = "Mängd 1"
        '
        'Label90
        '
        Label90.AutoSize = True
        Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label90.Location = New System.Drawing.Point(34, 108)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(84, 24)
        Label90.TabIndex = 33
        Label90.Text = "Mängd 2"
        '
        'Label91
        '
        Label91.AutoSize = True
        Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label91.Location = New System.Drawing.Point(34, 145)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(84, 24)
        Label91.TabIndex = 34
        Label91.Text = "Mängd 3"
        '
        'Label92
        '
        Label92.AutoSize = True
        Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label92.Location = New System.Drawing.Point(35, 181)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(84, 24)
        Label92.TabIndex = 35
        Label92.Text = "Mängd 4"
        '
        'Label93
        '
        Label93.AutoSize = True
    End Sub

End Class
