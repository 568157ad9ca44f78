Partial Class Form70
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'Label93
        '
        Label93.Font = New Font("Microsoft Sans Serif", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label93.Location = New Point(34, 219)
        Label93.Name = "Label93"
        Label93.Size = New Size(84, 24)
        Label93.TabIndex = 36
        Label93.Text = "Mängd 5"
        '
        'Label104
        '
        Label104.AutoSize = True
        Label104.Font = New Font("Microsoft Sans Serif", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label104.Location = New Point(34, 258)
        Label104.Name = "Label104"
        Label104.Size = New Size(84, 24)
        Label104.TabIndex = 37
        Label104.Text = "Mängd 6"
        '
        'Label107
        '
        Label107.AutoSize = True
        Label107.Font = New Font("Microsoft Sans Serif", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label107.Location = New Point(34, 297)
        Label107.Name = "Label107"
        Label107.Size = New Size(84, 24)
        Label107.TabIndex = 38
        Label107.Text = "Mängd 7"
        '
        'Label108
        '
        Label108.AutoSize = True
        Label108.Font = New Font("Microsoft Sans Serif", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label108.Location = New Point(34, 335)
        Label108.Name = "Label108"
        Label108.Size = New Size(84, 24)
        Label108.TabIndex = 39
        Label108.Text = "Mängd 8"
        '
        'Label109
        '
        Label109.AutoSize = True
        Label109.Font = New Font("Microsoft Sans Serif", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label109.Location = New Point(34, 377)
        Label109.Name = "Label109"
        Label109.Size = New Size(84, 24)
        Label109.TabIndex = 40
        Label109.Text = "Mängd 9"
        '
        'Label110
        '
        Label110.AutoSize = True
        Label110.Font = New Font("Microsoft Sans Serif", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label110.Location = New Point(34, 420)
        Label110.Name = "Label110"
        Label110.Size = New Size(94, 24)
        Label110.TabIndex = 41
        Label110.Text = "Mängd 10"
        '
        'TabPage1
        '
        TabPage1.BackColor = Color.Azure
        TabPage1.Controls.Add(Panel3)
        TabPage1.Controls.Add(Panel2)
        TabPage1.Controls.Add(Panel1)
        TabPage1.Location = New Point(4, 34)
        TabPage1.Name = "TabPage1"
        TabPage1.Size = New Size(977, 481)
        TabPage1.TabIndex = 3
        TabPage1.Text = "Summationer"
        '
        'Panel3
        '
        Panel3.BorderStyle = BorderStyle.FixedSingle
        Panel3.Controls.Add(CheckBox126)
        Panel3.Controls.Add(PictureBox10)
        Panel3.Controls.Add(NumericUpDown71)
        Panel3.Controls.Add(Label82)
        Panel3.Controls.Add(Label83)
        Panel3.Controls.Add(NumericUpDown72)
        Panel3.Controls.Add(Label84)
        Panel3.Controls.Add(Label85)
        Panel3.Controls.Add(Label86)
        Panel3.Location = New Point(395, 317)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(562, 149)
        Panel3.TabIndex = 277
        Panel3.Visible = False
        '
        'CheckBox126
        '
        CheckBox126.AutoSize = True
        CheckBox126.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        CheckBox126.Location = New Point(434, 60)
        CheckBox126.Name = "CheckBox126"
        CheckBox126.Size = New Size(85, 24)
        CheckBox126.TabIndex = 288
        CheckBox126.Text = "Aktivera"
        CheckBox126.UseVisualStyleBackColor = True
        '
        'PictureBox10
        '
        PictureBox10.Image = My.Resources.Resources.Trash_Recyclebin_Empty_Closed
        PictureBox10.Location = New Point(526, 51)
        PictureBox10.Name = "PictureBox10"
        PictureBox10.Size = New Size(34, 34)
        PictureBox10.TabIndex = 287
        PictureBox10.TabStop = False
        '
        'NumericUpDown71
        '
        NumericUpDown71.CausesValidation = False
        NumericUpDown71.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown71.Location = New Point(185, 60)
        NumericUpDown71.Maximum = New Decimal(New Integer() {7500, 0, 0, 0})
        NumericUpDown71.Name = "NumericUpDown71"
        NumericUpDown71.Size = New Size(65, 26)
        NumericUpDown71.TabIndex = 280
        NumericUpDown71.TextAlign = HorizontalAlignment.Center
        '
        'Label82
        '
        Label82.AutoSize = True
        Label82.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label82.Location = New Point(3, 65)
        Label82.Name = "Label82"
        Label82.Size = New Size(174, 20)
        Label82.TabIndex = 284
        Label82.Text = "Flytande Grupper nr1-4"
        '
        'Label83
        '
        Label83.AutoSize = True
        Label83.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label83.Location = New Point(266, 26)
        Label83.Name = "Label83"
        Label83.Size = New Size(38, 20)
        Label83.TabIndex = 283
        Label83.Text = "Max"
        '
        'NumericUpDown72
        '
        NumericUpDown72.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown72.Location = New Point(261, 60)
        NumericUpDown72.Maximum = New Decimal(New Integer() {7500, 0, 0, 0})
        NumericUpDown72.Name = "NumericUpDown72"
        NumericUpDown72.Size = New Size(63, 26)
        NumericUpDown72.TabIndex = 281
        NumericUpDown72.TextAlign = HorizontalAlignment.Center
        '
        'Label84
        '
        Label84.AutoSize = True
        Label84.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label84.Location = New Point(198, 26)
        Label84.Name = "Label84"
        Label84.Size = New Size(34, 20)
        Label84.TabIndex = 282
        Label84.Text = "Min"
        '
        'Label85
        '
        Label85.BackColor = Color.Gainsboro
        Label85.BorderStyle = BorderStyle.FixedSingle
        Label85.Font = New Font("Microsoft Sans Serif", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label85.Location = New Point(338, 60)
        Label85.Name = "Label85"
        Label85.Size = New Size(84, 25)
        Label85.TabIndex = 285
        Label85.Text = "0"
        Label85.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Label86.AutoSize = True
        Label86.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label86.Location = New Point(334, 26)
        Label86.Name = "Label86"
        Label86.Size = New Size(46, 20)
        Label86.TabIndex = 286
        Label86.Text = "Antal"
        '
        'Panel2
        '
        Panel2.BorderStyle = BorderStyle.FixedSingle
        Panel2.Controls.Add(Label88)
        Panel2.Controls.Add(CheckBox125)
        Panel2.Controls.Add(CheckBox4)
        Panel2.Controls.Add(CheckBox3)
        Panel2.Controls.Add(CheckBox2)
        Panel2.Controls.Add(PictureBox9)
        Panel2.Controls.Add(PictureBox8)
        Panel2.Controls.Add(PictureBox7)
        Panel2.Controls.Add(PictureBox6)
        Panel2.Controls.Add(NumericUpDown62)
        Panel2.Controls.Add(Label75)
        Panel2.Controls.Add(Label80)
        Panel2.Controls.Add(Label74)
        Panel2.Controls.Add(NumericUpDown69)
        Panel2.Controls.Add(NumericUpDown64)
        Panel2.Controls.Add(NumericUpDown70)
        Panel2.Controls.Add(Label73)
        Panel2.Controls.Add(Label81)
        Panel2.Controls.Add(Label71)
        Panel2.Controls.Add(Label78)
        Panel2.Controls.Add(Label70)
        Panel2.Controls.Add(NumericUpDown67)
        Panel2.Controls.Add(Label77)
        Panel2.Controls.Add(NumericUpDown68)
        Panel2.Controls.Add(NumericUpDown66)
        Panel2.Controls.Add(Label79)
        Panel2.Controls.Add(NumericUpDown65)
        Panel2.Controls.Add(Label76)
        Panel2.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Panel2.Location = New Point(393, 32)
        Panel2.Name = "Panel2"
        Panel2.Size = New Size(574, 279)
        Panel2.TabIndex = 276
        '
        'Label88
        '
        Label88.AutoSize = True
        Label88.Font = New Font("Microsoft Sans Serif", 15.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label88.Location = New Point(8, 11)
        Label88.Name = "Label88"
        Label88.Size = New Size(262, 25)
        Label88.TabIndex = 283
        Label88.Text = "Antal filter i flytande grupp"
        '
        'CheckBox125
        '
        CheckBox125.AutoSize = True
        CheckBox125.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        CheckBox125.Location = New Point(437, 224)
        CheckBox125.Name = "CheckBox125"
        CheckBox125.Size = New Size(85, 24)
        CheckBox125.TabIndex = 282
        CheckBox125.Text = "Aktivera"
        CheckBox125.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        CheckBox4.AutoSize = True
        CheckBox4.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        CheckBox4.Location = New Point(437, 183)
        CheckBox4.Name = "CheckBox4"
        CheckBox4.Size = New Size(85, 24)
        CheckBox4.TabIndex = 281
        CheckBox4.Text = "Aktivera"
        CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        CheckBox3.AutoSize = True
        CheckBox3.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        CheckBox3.Location = New Point(437, 141)
        CheckBox3.Name = "CheckBox3"
        CheckBox3.Size = New Size(85, 24)
        CheckBox3.TabIndex = 280
        CheckBox3.Text = "Aktivera"
        CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        CheckBox2.AutoSize = True
        CheckBox2.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        CheckBox2.Location = New Point(437, 98)
        CheckBox2.Name = "CheckBox2"
        CheckBox2.Size = New Size(85, 24)
        CheckBox2.TabIndex = 279
        CheckBox2.Text = "Aktivera"
        CheckBox2.UseVisualStyleBackColor = True
        '
        'PictureBox9
        '
        PictureBox9.Image = My.Resources.Resources.Trash_Recyclebin_Empty_Closed
        PictureBox9.Location = New Point(529, 216)
        PictureBox9.Name = "PictureBox9"
        PictureBox9.Size = New Size(34, 34)
        PictureBox9.TabIndex = 278
        PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        PictureBox8.Image = My.Resources.Resources.Trash_Recyclebin_Empty_Closed
        PictureBox8.Location = New Point(529, 176)
        PictureBox8.Name = "PictureBox8"
        PictureBox8.Size = New Size(34, 34)
        PictureBox8.TabIndex = 277
        PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        PictureBox7.Image = My.Resources.Resources.Trash_Recyclebin_Empty_Closed
        PictureBox7.Location = New Point(529, 132)
        PictureBox7.Name = "PictureBox7"
        PictureBox7.Size = New Size(34, 34)
        PictureBox7.TabIndex = 276
        PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        PictureBox6.Image = My.Resources.Resources.Trash_Recyclebin_Empty_Closed
        PictureBox6.Location = New Point(529, 89)
        PictureBox6.Name = "PictureBox6"
        PictureBox6.Size = New Size(34, 34)
        PictureBox6.TabIndex = 275
        PictureBox6.TabStop = False
        '
        'NumericUpDown62
        '
        NumericUpDown62.CausesValidation = False
        NumericUpDown62.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown62.Location = New Point(188, 98)
        NumericUpDown62.Maximum = New Decimal(New Integer() {7500, 0, 0, 0})
        NumericUpDown62.Name = "NumericUpDown62"
        NumericUpDown62.Size = New Size(65, 26)
        NumericUpDown62.TabIndex = 256
        NumericUpDown62.TextAlign = HorizontalAlignment.Center
        '
        'Label75
        '
        Label75.AutoSize = True
        Label75.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label75.Location = New Point(6, 103)
        Label75.Name = "Label75"
        Label75.Size = New Size(160, 20)
        Label75.TabIndex = 260
        Label75.Text = "Flytande Grupper nr1"
        '
        'Label80
        '
        Label80.BackColor = Color.Gainsboro
        Label80.BorderStyle = BorderStyle.FixedSingle
        Label80.Font = New Font("Microsoft Sans Serif", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label80.Location = New Point(341, 224)
        Label80.Name = "Label80"
        Label80.Size = New Size(84, 25)
        Label80.TabIndex = 274
        Label80.Text = "0"
        Label80.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Label74.AutoSize = True
        Label74.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label74.Location = New Point(269, 64)
        Label74.Name = "Label74"
        Label74.Size = New Size(38, 20)
        Label74.TabIndex = 259
        Label74.Text = "Max"
        '
        'NumericUpDown69
        '
        NumericUpDown69.CausesValidation = False
        NumericUpDown69.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown69.Location = New Point(188, 224)
        NumericUpDown69.Maximum = New Decimal(New Integer() {7500, 0, 0, 0})
        NumericUpDown69.Name = "NumericUpDown69"
        NumericUpDown69.Size = New Size(65, 26)
        NumericUpDown69.TabIndex = 271
        NumericUpDown69.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown64
        '
        NumericUpDown64.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown64.Location = New Point(264, 98)
        NumericUpDown64.Maximum = New Decimal(New Integer() {7500, 0, 0, 0})
        NumericUpDown64.Name = "NumericUpDown64"
        NumericUpDown64.Size = New Size(63, 26)
        NumericUpDown64.TabIndex = 257
        NumericUpDown64.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown70
        '
        NumericUpDown70.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown70.Location = New Point(264, 224)
        NumericUpDown70.Maximum = New Decimal(New Integer() {7500, 0, 0, 0})
        NumericUpDown70.Name = "NumericUpDown70"
        NumericUpDown70.Size = New Size(63, 26)
        NumericUpDown70.TabIndex = 272
        NumericUpDown70.TextAlign = HorizontalAlignment.Center
        '
        'Label73
        '
        Label73.AutoSize = True
        Label73.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label73.Location = New Point(201, 64)
        Label73.Name = "Label73"
        Label73.Size = New Size(34, 20)
        Label73.TabIndex = 258
        Label73.Text = "Min"
        '
        'Label81
        '
        Label81.AutoSize = True
        Label81.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label81.Location = New Point(6, 229)
        Label81.Name = "Label81"
        Label81.Size = New Size(160, 20)
        Label81.TabIndex = 273
        Label81.Text = "Flytande Grupper nr4"
        '
        'Label71
        '
        Label71.BackColor = Color.Gainsboro
        Label71.BorderStyle = BorderStyle.FixedSingle
        Label71.Font = New Font("Microsoft Sans Serif", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label71.Location = New Point(341, 98)
        Label71.Name = "Label71"
        Label71.Size = New Size(84, 25)
        Label71.TabIndex = 261
        Label71.Text = "0"
        Label71.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Label78.BackColor = Color.Gainsboro
        Label78.BorderStyle = BorderStyle.FixedSingle
        Label78.Font = New Font("Microsoft Sans Serif", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label78.Location = New Point(341, 183)
        Label78.Name = "Label78"
        Label78.Size = New Size(84, 25)
        Label78.TabIndex = 270
        Label78.Text = "0"
        Label78.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label70.Location = New Point(337, 64)
        Label70.Name = "Label70"
        Label70.Size = New Size(46, 20)
        Label70.TabIndex = 262
        Label70.Text = "Antal"
        '
        'NumericUpDown67
        '
        NumericUpDown67.CausesValidation = False
        NumericUpDown67.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown67.Location = New Point(188, 183)
        NumericUpDown67.Maximum = New Decimal(New Integer() {7500, 0, 0, 0})
        NumericUpDown67.Name = "NumericUpDown67"
        NumericUpDown67.Size = New Size(65, 26)
        NumericUpDown67.TabIndex = 267
        NumericUpDown67.TextAlign = HorizontalAlignment.Center
        '
        'Label77
        '
        Label77.AutoSize = True
        Label77.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label77.Location = New Point(6, 146)
        Label77.Name = "Label77"
        Label77.Size = New Size(160, 20)
        Label77.TabIndex = 265
        Label77.Text = "Flytande Grupper nr2"
        '
        'NumericUpDown68
        '
        NumericUpDown68.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown68.Location = New Point(264, 183)
        NumericUpDown68.Maximum = New Decimal(New Integer() {7500, 0, 0, 0})
        NumericUpDown68.Name = "NumericUpDown68"
        NumericUpDown68.Size = New Size(63, 26)
        NumericUpDown68.TabIndex = 268
        NumericUpDown68.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown66
        '
        NumericUpDown66.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown66.Location = New Point(264, 141)
        NumericUpDown66.Maximum = New Decimal(New Integer() {7500, 0, 0, 0})
        NumericUpDown66.Name = "NumericUpDown66"
        NumericUpDown66.Size = New Size(63, 26)
        NumericUpDown66.TabIndex = 264
        NumericUpDown66.TextAlign = HorizontalAlignment.Center
        '
        'Label79
        '
        Label79.AutoSize = True
        Label79.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label79.Location = New Point(6, 188)
        Label79.Name = "Label79"
        Label79.Size = New Size(160, 20)
        Label79.TabIndex = 269
        Label79.Text = "Flytande Grupper nr3"
        '
        'NumericUpDown65
        '
        NumericUpDown65.CausesValidation = False
        NumericUpDown65.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown65.Location = New Point(188, 141)
        NumericUpDown65.Maximum = New Decimal(New Integer() {7500, 0, 0, 0})
        NumericUpDown65.Name = "NumericUpDown65"
        NumericUpDown65.Size = New Size(65, 26)
        NumericUpDown65.TabIndex = 263
        NumericUpDown65.TextAlign = HorizontalAlignment.Center
        '
        'Label76
        '
        Label76.BackColor = Color.Gainsboro
        Label76.BorderStyle = BorderStyle.FixedSingle
        Label76.Font = New Font("Microsoft Sans Serif", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label76.Location = New Point(341, 141)
        Label76.Name = "Label76"
        Label76.Size = New Size(84, 25)
        Label76.TabIndex = 266
        Label76.Text = "0"
        Label76.TextAlign = ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Panel1.BorderStyle = BorderStyle.FixedSingle
        Panel1.Controls.Add(Label87)
        Panel1.Controls.Add(CheckBox1)
        Panel1.Controls.Add(PictureBox5)
        Panel1.Controls.Add(Label119)
        Panel1.Controls.Add(Label121)
        Panel1.Controls.Add(NumericUpDown63)
        Panel1.Controls.Add(NumericUpDown61)
        Panel1.Controls.Add(Label117)
        Panel1.Controls.Add(Label114)
        Panel1.Controls.Add(Label72)
        Panel1.Location = New Point(9, 32)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(371, 203)
        Panel1.TabIndex = 275
        '
        'Label87
        '
        Label87.AutoSize = True
        Label87.Location = New Point(6, 10)
        Label87.Name = "Label87"
        Label87.Size = New Size(336, 25)
        Label87.TabIndex = 278
        Label87.Text = "Antal filter i grupper(Exkl flytande)"
        '
        'CheckBox1
        '
        CheckBox1.AutoSize = True
        CheckBox1.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        CheckBox1.Location = New Point(10, 142)
        CheckBox1.Name = "CheckBox1"
        CheckBox1.Size = New Size(85, 24)
        CheckBox1.TabIndex = 257
        CheckBox1.Text = "Aktivera"
        CheckBox1.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        PictureBox5.Image = My.Resources.Resources.Trash_Recyclebin_Empty_Closed
        PictureBox5.Location = New Point(324, 96)
        PictureBox5.Name = "PictureBox5"
        PictureBox5.Size = New Size(32, 33)
        PictureBox5.TabIndex = 256
        PictureBox5.TabStop = False
        '
        'Label119
        '
        Label119.AutoSize = True
        Label119.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label119.Location = New Point(170, 70)
        Label119.Name = "Label119"
        Label119.Size = New Size(38, 20)
        Label119.TabIndex = 132
        Label119.Text = "Max"
        '
        'Label121
        '
        Label121.AutoSize = True
        Label121.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label121.Location = New Point(6, 106)
        Label121.Name = "Label121"
        Label121.Size = New Size(79, 20)
        Label121.TabIndex = 133
        Label121.Text = "Filterantal"
        '
        'NumericUpDown63
        '
        NumericUpDown63.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown63.Location = New Point(165, 104)
        NumericUpDown63.Maximum = New Decimal(New Integer() {7500, 0, 0, 0})
        NumericUpDown63.Name = "NumericUpDown63"
        NumericUpDown63.Size = New Size(63, 26)
        NumericUpDown63.TabIndex = 130
        NumericUpDown63.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown61
        '
        NumericUpDown61.CausesValidation = False
        NumericUpDown61.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown61.Location = New Point(89, 104)
        NumericUpDown61.Maximum = New Decimal(New Integer() {7500, 0, 0, 0})
        NumericUpDown61.Name = "NumericUpDown61"
        NumericUpDown61.Size = New Size(65, 26)
        NumericUpDown61.TabIndex = 129
        NumericUpDown61.TextAlign = HorizontalAlignment.Center
        '
        'Label117
        '
        Label117.AutoSize = True
        Label117.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label117.Location = New Point(102, 70)
        Label117.Name = "Label117"
        Label117.Size = New Size(34, 20)
        Label117.TabIndex = 131
        Label117.Text = "Min"
        '
        'Label114
        '
        Label114.BackColor = Color.Gainsboro
        Label114.BorderStyle = BorderStyle.FixedSingle
        Label114.Font = New Font("Microsoft Sans Serif", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label114.Location = New Point(234, 104)
        Label114.Name = "Label114"
        Label114.Size = New Size(74, 25)
        Label114.TabIndex = 225
        Label114.Text = "0"
        Label114.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Label72.AutoSize = True
        Label72.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label72.Location = New Point(230, 70)
        Label72.Name = "Label72"
        Label72.Size = New Size(46, 20)
        Label72.TabIndex = 255
        Label72.Text = "Antal"
        '
        'OpenFileDialog1
        '
        OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PictureBox11
        '
        PictureBox11.Image = My.Resources.Resources.arbete
        PictureBox11.Location = New Point(4, 3)
        PictureBox11.Name = "PictureBox11"
        PictureBox11.Size = New Size(972, 477)
        PictureBox11.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox11.TabIndex = 151
        PictureBox11.TabStop = False
        '
        'Form70
        '
        AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.PowderBlue
        ClientSize = New Size(996, 523)
        Controls.Add(TabControl1)
        FormBorderStyle = FormBorderStyle.None
        Name = "Form70"
        StartPosition = FormStartPosition.Manual
        Text = "Form70"
        CType(NumericUpDown1, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown2, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown3, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown4, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown5, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown6, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown7, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown8, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown9, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown10, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown11, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown12, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown13, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown14, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown15, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown16, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown17, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown18, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown19, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown20, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown21, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown22, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown23, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown24, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown25, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown26, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown27, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown28, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown29, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown30, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown31, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown32, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown33, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown34, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown35, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown36, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown37, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown38, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown39, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown40, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown41, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown42, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown43, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown44, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown45, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown46, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown47, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown48, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown49, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown50, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown51, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown52, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown53, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown54, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown55, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown56, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown57, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown58, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown59, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown60, ComponentModel.ISupportInitialize).EndInit()
        TabControl1.ResumeLayout(False)
        Grupper.ResumeLayout(False)
        Grupper.PerformLayout()
        TabPage2.ResumeLayout(False)
        Panel8.ResumeLayout(False)
        Panel8.PerformLayout()
        CType(PictureBox4, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown87, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown88, ComponentModel.ISupportInitialize).EndInit()
        Panel7.ResumeLayout(False)
        Panel7.PerformLayout()
        CType(PictureBox3, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown85, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown86, ComponentModel.ISupportInitialize).EndInit()
        Panel6.ResumeLayout(False)
        Panel6.PerformLayout()
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown83, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown84, ComponentModel.ISupportInitialize).EndInit()
        Panel5.ResumeLayout(False)
        Panel5.PerformLayout()
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown81, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown82, ComponentModel.ISupportInitialize).EndInit()
        TabPage3.ResumeLayout(False)
        TabPage3.PerformLayout()
        Panel4.ResumeLayout(False)
        Panel4.PerformLayout()
        CType(NumericUpDown131, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown132, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown133, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown134, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown135, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown136, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown137, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown138, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown139, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown140, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown126, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown127, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown128, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown129, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown130, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown121, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown122, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown123, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown124, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown125, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown116, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown117, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown118, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown119, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown120, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown111, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown112, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown113, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown114, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown115, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown106, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown107, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown108, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown109, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown110, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown101, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown102, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown103, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown104, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown105, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown96, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown97, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown98, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown99, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown100, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown91, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown92, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown93, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown94, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown95, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown78, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown79, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown80, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown89, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown90, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown76, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown77, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown75, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown74, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown73, ComponentModel.ISupportInitialize).EndInit()
        TabPage1.ResumeLayout(False)
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        CType(PictureBox10, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown71, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown72, ComponentModel.ISupportInitialize).EndInit()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        CType(PictureBox9, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox8, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox7, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox6, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown62, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown69, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown64, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown70, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown67, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown68, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown66, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown65, ComponentModel.ISupportInitialize).EndInit()
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        CType(PictureBox5, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown63, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown61, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox11, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

End Class
