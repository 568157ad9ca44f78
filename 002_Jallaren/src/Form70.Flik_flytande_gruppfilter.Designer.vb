Partial Class Form70
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Label101.Location = New System.Drawing.Point(732, 15)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(58, 25)
        Me.Label101.TabIndex = 150
        Me.Label101.Text = "Nr :4"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(830, 75)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(44, 20)
        Me.Label102.TabIndex = 149
        Me.Label102.Text = "MAX"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(733, 75)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(38, 20)
        Me.Label103.TabIndex = 148
        Me.Label103.Text = "MIN"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.Trash_Recyclebin_Empty_Closed
        Me.PictureBox4.Location = New System.Drawing.Point(908, 10)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(37, 34)
        Me.PictureBox4.TabIndex = 147
        Me.PictureBox4.TabStop = False
        '
        'CheckBox95
        '
        Me.CheckBox95.AutoSize = True
        Me.CheckBox95.Location = New System.Drawing.Point(641, 75)
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox95.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox95.TabIndex = 138
        Me.CheckBox95.Text = "30"
        Me.CheckBox95.UseVisualStyleBackColor = True
        '
        'CheckBox96
        '
        Me.CheckBox96.AutoSize = True
        Me.CheckBox96.Location = New System.Drawing.Point(571, 75)
        Me.CheckBox96.Name = "CheckBox96"
        Me.CheckBox96.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox96.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox96.TabIndex = 137
        Me.CheckBox96.Text = "29"
        Me.CheckBox96.UseVisualStyleBackColor = True
        '
        'CheckBox97
        '
        Me.CheckBox97.AutoSize = True
        Me.CheckBox97.Location = New System.Drawing.Point(501, 75)
        Me.CheckBox97.Name = "CheckBox97"
        Me.CheckBox97.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox97.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox97.TabIndex = 136
        Me.CheckBox97.Text = "28"
        Me.CheckBox97.UseVisualStyleBackColor = True
        '
        'CheckBox98
        '
        Me.CheckBox98.AutoSize = True
        Me.CheckBox98.Location = New System.Drawing.Point(431, 75)
        Me.CheckBox98.Name = "CheckBox98"
        Me.CheckBox98.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox98.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox98.TabIndex = 135
        Me.CheckBox98.Text = "27"
        Me.CheckBox98.UseVisualStyleBackColor = True
        '
        'CheckBox99
        '
        Me.CheckBox99.AutoSize = True
        Me.CheckBox99.Location = New System.Drawing.Point(371, 75)
        Me.CheckBox99.Name = "CheckBox99"
        Me.CheckBox99.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox99.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox99.TabIndex = 134
        Me.CheckBox99.Text = "26"
        Me.CheckBox99.UseVisualStyleBackColor = True
        '
        'CheckBox100
        '
        Me.CheckBox100.AutoSize = True
        Me.CheckBox100.Location = New System.Drawing.Point(301, 75)
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox100.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox100.TabIndex = 133
        Me.CheckBox100.Text = "25"
        Me.CheckBox100.UseVisualStyleBackColor = True
        '
        'CheckBox101
        '
        Me.CheckBox101.AutoSize = True
        Me.CheckBox101.Location = New System.Drawing.Point(231, 75)
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox101.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox101.TabIndex = 132
        Me.CheckBox101.Text = "24"
        Me.CheckBox101.UseVisualStyleBackColor = True
        '
        'CheckBox102
        '
        Me.CheckBox102.AutoSize = True
        Me.CheckBox102.Location = New System.Drawing.Point(161, 75)
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox102.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox102.TabIndex = 131
        Me.CheckBox102.Text = "23"
        Me.CheckBox102.UseVisualStyleBackColor = True
        '
        'CheckBox103
        '
        Me.CheckBox103.AutoSize = True
        Me.CheckBox103.Location = New System.Drawing.Point(91, 75)
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox103.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox103.TabIndex = 130
        Me.CheckBox103.Text = "22"
        Me.CheckBox103.UseVisualStyleBackColor = True
        '
        'CheckBox104
        '
        Me.CheckBox104.AutoSize = True
        Me.CheckBox104.Location = New System.Drawing.Point(21, 75)
        Me.CheckBox104.Name = "CheckBox104"
        Me.CheckBox104.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox104.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox104.TabIndex = 129
        Me.CheckBox104.Text = "21"
        Me.CheckBox104.UseVisualStyleBackColor = True
        '
        'CheckBox105
        '
        Me.CheckBox105.AutoSize = True
        Me.CheckBox105.Location = New System.Drawing.Point(641, 45)
        Me.CheckBox105.Name = "CheckBox105"
        Me.CheckBox105.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox105.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox105.TabIndex = 128
        Me.CheckBox105.Text = "20"
        Me.CheckBox105.UseVisualStyleBackColor = True
        '
        'CheckBox106
        '
        Me.CheckBox106.AutoSize = True
        Me.CheckBox106.Location = New System.Drawing.Point(571, 45)
        Me.CheckBox106.Name = "CheckBox106"
        Me.CheckBox106.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox106.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox106.TabIndex = 127
        Me.CheckBox106.Text = "19"
        Me.CheckBox106.UseVisualStyleBackColor = True
        '
        'CheckBox107
        '
        Me.CheckBox107.AutoSize = True
        Me.CheckBox107.Location = New System.Drawing.Point(501, 45)
        Me.CheckBox107.Name = "CheckBox107"
        Me.CheckBox107.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox107.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox107.TabIndex = 126
        Me.CheckBox107.Text = "18"
        Me.CheckBox107.UseVisualStyleBackColor = True
        '
        'CheckBox108
        '
        Me.CheckBox108.AutoSize = True
        Me.CheckBox108.Location = New System.Drawing.Point(431, 45)
        Me.CheckBox108.Name = "CheckBox108"
        Me.CheckBox108.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox108.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox108.TabIndex = 125
        Me.CheckBox108.Text = "17"
        Me.CheckBox108.UseVisualStyleBackColor = True
        '
        'CheckBox109
        '
        Me.CheckBox109.AutoSize = True
        Me.CheckBox109.Location = New System.Drawing.Point(371, 45)
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox109.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox109.TabIndex = 124
        Me.CheckBox109.Text = "16"
        Me.CheckBox109.UseVisualStyleBackColor = True
        '
        'CheckBox110
        '
        Me.CheckBox110.AutoSize = True
        Me.CheckBox110.Location = New System.Drawing.Point(301, 45)
        Me.CheckBox110.Name = "CheckBox110"
        Me.CheckBox110.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox110.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox110.TabIndex = 123
        Me.CheckBox110.Text = "15"
        Me.CheckBox110.UseVisualStyleBackColor = True
        '
        'CheckBox111
        '
        Me.CheckBox111.AutoSize = True
        Me.CheckBox111.Location = New System.Drawing.Point(231, 45)
        Me.CheckBox111.Name = "CheckBox111"
        Me.CheckBox111.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox111.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox111.TabIndex = 122
        Me.CheckBox111.Text = "14"
        Me.CheckBox111.UseVisualStyleBackColor = True
        '
        'CheckBox112
        '
        Me.CheckBox112.AutoSize = True
        Me.CheckBox112.Location = New System.Drawing.Point(161, 45)
        Me.CheckBox112.Name = "CheckBox112"
        Me.CheckBox112.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox112.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox112.TabIndex = 121
        Me.CheckBox112.Text = "13"
        Me.CheckBox112.UseVisualStyleBackColor = True
        '
        'CheckBox113
        '
        Me.CheckBox113.AutoSize = True
        Me.CheckBox113.Location = New System.Drawing.Point(91, 45)
        Me.CheckBox113.Name = "CheckBox113"
        Me.CheckBox113.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox113.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox113.TabIndex = 120
        Me.CheckBox113.Text = "12"
        Me.CheckBox113.UseVisualStyleBackColor = True
        '
        'CheckBox114
        '
        Me.CheckBox114.AutoSize = True
        Me.CheckBox114.Location = New System.Drawing.Point(21, 45)
        Me.CheckBox114.Name = "CheckBox114"
        Me.CheckBox114.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox114.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox114.TabIndex = 119
        Me.CheckBox114.Text = "11"
        Me.CheckBox114.UseVisualStyleBackColor = True
        '
        'CheckBox115
        '
        Me.CheckBox115.AutoSize = True
        Me.CheckBox115.Location = New System.Drawing.Point(641, 15)
        Me.CheckBox115.Name = "CheckBox115"
        Me.CheckBox115.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox115.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox115.TabIndex = 118
        Me.CheckBox115.Text = "10"
        Me.CheckBox115.UseVisualStyleBackColor = True
        '
        'NumericUpDown87
        '
        Me.NumericUpDown87.CausesValidation = False
        Me.NumericUpDown87.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown87.Location = New System.Drawing.Point(774, 73)
        Me.NumericUpDown87.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown87.Name = "NumericUpDown87"
        Me.NumericUpDown87.Size = New System.Drawing.Size(50, 26)
        Me.NumericUpDown87.TabIndex = 106
        Me.NumericUpDown87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown88
        '
        Me.NumericUpDown88.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown88.Location = New System.Drawing.Point(873, 73)
        Me.NumericUpDown88.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown88.Name = "NumericUpDown88"
        Me.NumericUpDown88.Size = New System.Drawing.Size(50, 26)
        Me.NumericUpDown88.TabIndex = 107
        Me.NumericUpDown88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox116
        '
        Me.CheckBox116.Location = New System.Drawing.Point(571, 15)
        Me.CheckBox116.Name = "CheckBox116"
        Me.CheckBox116.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox116.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox116.TabIndex = 117
        Me.CheckBox116.Text = "9"
        Me.CheckBox116.UseVisualStyleBackColor = True
        '
        'CheckBox117
        '
        Me.CheckBox117.Location = New System.Drawing.Point(501, 15)
        Me.CheckBox117.Name = "CheckBox117"
        Me.CheckBox117.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox117.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox117.TabIndex = 116
        Me.CheckBox117.Text = "8"
        Me.CheckBox117.UseVisualStyleBackColor = True
        '
        'CheckBox118
        '
        Me.CheckBox118.Location = New System.Drawing.Point(431, 15)
        Me.CheckBox118.Name = "CheckBox118"
        Me.CheckBox118.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox118.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox118.TabIndex = 115
        Me.CheckBox118.Text = "7"
        Me.CheckBox118.UseVisualStyleBackColor = True
        '
        'CheckBox119
        '
        Me.CheckBox119.Location = New System.Drawing.Point(370, 15)
        Me.CheckBox119.Name = "CheckBox119"
        Me.CheckBox119.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox119.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox119.TabIndex = 114
        Me.CheckBox119.Text = "6"
        Me.CheckBox119.UseVisualStyleBackColor = True
        '
        'CheckBox120
        '
        Me.CheckBox120.Location = New System.Drawing.Point(301, 15)
        Me.CheckBox120.Name = "CheckBox120"
        Me.CheckBox120.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox120.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox120.TabIndex = 113
        Me.CheckBox120.Text = "5"
        Me.CheckBox120.UseVisualStyleBackColor = True
        '
        'CheckBox121
        '
        Me.CheckBox121.Location = New System.Drawing.Point(231, 15)
        Me.CheckBox121.Name = "CheckBox121"
        Me.CheckBox121.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox121.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox121.TabIndex = 112
        Me.CheckBox121.Text = "4"
        Me.CheckBox121.UseVisualStyleBackColor = True
        '
        'CheckBox122
        '
        Me.CheckBox122.Location = New System.Drawing.Point(161, 15)
        Me.CheckBox122.Name = "CheckBox122"
        Me.CheckBox122.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox122.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox122.TabIndex = 111
        Me.CheckBox122.Text = "3"
        Me.CheckBox122.UseVisualStyleBackColor = True
        '
        'CheckBox123
        '
        Me.CheckBox123.Location = New System.Drawing.Point(91, 15)
        Me.CheckBox123.Name = "CheckBox123"
        Me.CheckBox123.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox123.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox123.TabIndex = 110
        Me.CheckBox123.Text = "2"
        Me.CheckBox123.UseVisualStyleBackColor = True
        '
        'CheckBox124
        '
        Me.CheckBox124.Location = New System.Drawing.Point(21, 15)
        Me.CheckBox124.Name = "CheckBox124"
        Me.CheckBox124.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox124.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox124.TabIndex = 109
        Me.CheckBox124.Text = "1"
        Me.CheckBox124.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Lavender
        Me.Panel7.Controls.Add(Me.Label98)
        Me.Panel7.Controls.Add(Me.Label99)
        Me.Panel7.Controls.Add(Me.Label100)
        Me.Panel7.Controls.Add(Me.PictureBox3)
        Me.Panel7.Controls.Add(Me.CheckBox65)
        Me.Panel7.Controls.Add(Me.CheckBox66)
        Me.Panel7.Controls.Add(Me.CheckBox67)
        Me.Panel7.Controls.Add(Me.CheckBox68)
        Me.Panel7.Controls.Add(Me.CheckBox69)
        Me.Panel7.Controls.Add(Me.CheckBox70)
        Me.Panel7.Controls.Add(Me.CheckBox71)
        Me.Panel7.Controls.Add(Me.CheckBox72)
        Me.Panel7.Controls.Add(Me.CheckBox73)
        Me.Panel7.Controls.Add(Me.CheckBox74)
        Me.Panel7.Controls.Add(Me.CheckBox75)
        Me.Panel7.Controls.Add(Me.CheckBox76)
        Me.Panel7.Controls.Add(Me.CheckBox77)
        Me.Panel7.Controls.Add(Me.CheckBox78)
        Me.Panel7.Controls.Add(Me.CheckBox79)
        Me.Panel7.Controls.Add(Me.CheckBox80)
        Me.Panel7.Controls.Add(Me.CheckBox81)
        Me.Panel7.Controls.Add(Me.CheckBox82)
        Me.Panel7.Controls.Add(Me.CheckBox83)
        Me.Panel7.Controls.Add(Me.CheckBox84)
        Me.Panel7.Controls.Add(Me.CheckBox85)
        Me.Panel7.Controls.Add(Me.NumericUpDown85)
        Me.Panel7.Controls.Add(Me.NumericUpDown86)
        Me.Panel7.Controls.Add(Me.CheckBox86)
        Me.Panel7.Controls.Add(Me.CheckBox87)
        Me.Panel7.Controls.Add(Me.CheckBox88)
        Me.Panel7.Controls.Add(Me.CheckBox89)
        Me.Panel7.Controls.Add(Me.CheckBox90)
        Me.Panel7.Controls.Add(Me.CheckBox91)
        Me.Panel7.Controls.Add(Me.CheckBox92)
        Me.Panel7.Controls.Add(Me.CheckBox93)
        Me.Panel7.Controls.Add(Me.CheckBox94)
        Me.Panel7.Location = New System.Drawing.Point(9, 238)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(958, 110)
        Me.Panel7.TabIndex = 148
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(732, 15)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(58, 25)
        Me.Label98.TabIndex = 150
        Me.Label98.Text = "Nr: 3"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(830, 75)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(44, 20)
        Me.Label99.TabIndex = 149
        Me.Label99.Text = "MAX"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(733, 75)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(38, 20)
        Me.Label100.TabIndex = 148
        Me.Label100.Text = "MIN"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Trash_Recyclebin_Empty_Closed
        Me.PictureBox3.Location = New System.Drawing.Point(908, 10)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(37, 34)
        Me.PictureBox3.TabIndex = 147
        Me.PictureBox3.TabStop = False
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Location = New System.Drawing.Point(641, 75)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox65.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox65.TabIndex = 138
        Me.CheckBox65.Text = "30"
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'CheckBox66
        '
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Location = New System.Drawing.Point(571, 75)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox66.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox66.TabIndex = 137
        Me.CheckBox66.Text = "29"
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Location = New System.Drawing.Point(501, 75)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox67.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox67.TabIndex = 136
        Me.CheckBox67.Text = "28"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'CheckBox68
        '
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Location = New System.Drawing.Point(431, 75)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox68.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox68.TabIndex = 135
        Me.CheckBox68.Text = "27"
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Location = New System.Drawing.Point(371, 75)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox69.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox69.TabIndex = 134
        Me.CheckBox69.Text = "26"
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Location = New System.Drawing.Point(301, 75)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox70.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox70.TabIndex = 133
        Me.CheckBox70.Text = "25"
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'CheckBox71
        '
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Location = New System.Drawing.Point(231, 75)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox71.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox71.TabIndex = 132
        Me.CheckBox71.Text = "24"
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Location = New System.Drawing.Point(161, 75)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox72.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox72.TabIndex = 131
        Me.CheckBox72.Text = "23"
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'CheckBox73
        '
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Location = New System.Drawing.Point(91, 75)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox73.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox73.TabIndex = 130
        Me.CheckBox73.Text = "22"
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Location = New System.Drawing.Point(21, 75)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox74.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox74.TabIndex = 129
        Me.CheckBox74.Text = "21"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Location = New System.Drawing.Point(641, 45)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox75.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox75.TabIndex = 128
        Me.CheckBox75.Text = "20"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Location = New System.Drawing.Point(571, 45)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox76.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox76.TabIndex = 127
        Me.CheckBox76.Text = "19"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Location = New System.Drawing.Point(501, 45)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox77.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox77.TabIndex = 126
        Me.CheckBox77.Text = "18"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Location = New System.Drawing.Point(431, 45)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox78.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox78.TabIndex = 125
        Me.CheckBox78.Text = "17"
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Location = New System.Drawing.Point(371, 45)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox79.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox79.TabIndex = 124
        Me.CheckBox79.Text = "16"
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'CheckBox80
        '
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Location = New System.Drawing.Point(301, 45)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox80.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox80.TabIndex = 123
        Me.CheckBox80.Text = "15"
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Location = New System.Drawing.Point(231, 45)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox81.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox81.TabIndex = 122
        Me.CheckBox81.Text = "14"
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckBox82
        '
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.Location = New System.Drawing.Point(161, 45)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox82.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox82.TabIndex = 121
        Me.CheckBox82.Text = "13"
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'CheckBox83
        '
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Location = New System.Drawing.Point(91, 45)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox83.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox83.TabIndex = 120
        Me.CheckBox83.Text = "12"
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'CheckBox84
        '
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.Location = New System.Drawing.Point(21, 45)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox84.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox84.TabIndex = 119
        Me.CheckBox84.Text = "11"
        Me.CheckBox84.UseVisualStyleBackColor = True
        '
        'CheckBox85
        '
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Location = New System.Drawing.Point(641, 15)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox85.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox85.TabIndex = 118
        Me.CheckBox85.Text = "10"
        Me.CheckBox85.UseVisualStyleBackColor = True
        '
        'NumericUpDown85
        '
        Me.NumericUpDown85.CausesValidation = False
        Me.NumericUpDown85.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown85.Location = New System.Drawing.Point(774, 73)
        Me.NumericUpDown85.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown85.Name = "NumericUpDown85"
        Me.NumericUpDown85.Size = New System.Drawing.Size(50, 26)
        Me.NumericUpDown85.TabIndex = 106
        Me.NumericUpDown85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown86
        '
        Me.NumericUpDown86.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown86.Location = New System.Drawing.Point(873, 73)
        Me.NumericUpDown86.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown86.Name = "NumericUpDown86"
        Me.NumericUpDown86.Size = New System.Drawing.Size(50, 26)
        Me.NumericUpDown86.TabIndex = 107
        Me.NumericUpDown86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox86
        '
        Me.CheckBox86.Location = New System.Drawing.Point(572, 15)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox86.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox86.TabIndex = 117
        Me.CheckBox86.Text = "9"
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'CheckBox87
        '
        Me.CheckBox87.Location = New System.Drawing.Point(502, 15)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox87.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox87.TabIndex = 116
        Me.CheckBox87.Text = "8"
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'CheckBox88
        '
        Me.CheckBox88.Location = New System.Drawing.Point(432, 15)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox88.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox88.TabIndex = 115
        Me.CheckBox88.Text = "7"
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'CheckBox89
        '
        Me.CheckBox89.Location = New System.Drawing.Point(371, 15)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox89.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox89.TabIndex = 114
        Me.CheckBox89.Text = "6"
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'CheckBox90
        '
        Me.CheckBox90.Location = New System.Drawing.Point(302, 15)
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox90.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox90.TabIndex = 113
        Me.CheckBox90.Text = "5"
        Me.CheckBox90.UseVisualStyleBackColor = True
        '
        'CheckBox91
        '
        Me.CheckBox91.Location = New System.Drawing.Point(232, 15)
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox91.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox91.TabIndex = 112
        Me.CheckBox91.Text = "4"
        Me.CheckBox91.UseVisualStyleBackColor = True
        '
        'CheckBox92
        '
        Me.CheckBox92.Location = New System.Drawing.Point(162, 15)
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox92.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox92.TabIndex = 111
        Me.CheckBox92.Text = "3"
        Me.CheckBox92.UseVisualStyleBackColor = True
        '
        'CheckBox93
        '
        Me.CheckBox93.Location = New System.Drawing.Point(92, 15)
        Me.CheckBox93.Name = "CheckBox93"
        Me.CheckBox93.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox93.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox93.TabIndex = 110
        Me.CheckBox93.Text = "2"
        Me.CheckBox93.UseVisualStyleBackColor = True
        '
        'CheckBox94
        '
        Me.CheckBox94.Location = New System.Drawing.Point(21, 15)
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox94.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox94.TabIndex = 109
        Me.CheckBox94.Text = "1"
        Me.CheckBox94.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel6.Controls.Add(Me.Label95)
        Me.Panel6.Controls.Add(Me.Label96)
        Me.Panel6.Controls.Add(Me.Label97)
        Me.Panel6.Controls.Add(Me.PictureBox2)
        Me.Panel6.Controls.Add(Me.CheckBox35)
        Me.Panel6.Controls.Add(Me.CheckBox36)
        Me.Panel6.Controls.Add(Me.CheckBox37)
        Me.Panel6.Controls.Add(Me.CheckBox38)
        Me.Panel6.Controls.Add(Me.CheckBox39)
        Me.Panel6.Controls.Add(Me.CheckBox40)
        Me.Panel6.Controls.Add(Me.CheckBox41)
        Me.Panel6.Controls.Add(Me.CheckBox42)
        Me.Panel6.Controls.Add(Me.CheckBox43)
        Me.Panel6.Controls.Add(Me.CheckBox44)
        Me.Panel6.Controls.Add(Me.CheckBox45)
        Me.Panel6.Controls.Add(Me.CheckBox46)
        Me.Panel6.Controls.Add(Me.CheckBox47)
        Me.Panel6.Controls.Add(Me.CheckBox48)
        Me.Panel6.Controls.Add(Me.CheckBox49)
        Me.Panel6.Controls.Add(Me.CheckBox50)
        Me.Panel6.Controls.Add(Me.CheckBox51)
        Me.Panel6.Controls.Add(Me.CheckBox52)
        Me.Panel6.Controls.Add(Me.CheckBox53)
        Me.Panel6.Controls.Add(Me.CheckBox54)
        Me.Panel6.Controls.Add(Me.CheckBox55)
        Me.Panel6.Controls.Add(Me.NumericUpDown83)
        Me.Panel6.Controls.Add(Me.NumericUpDown84)
        Me.Panel6.Controls.Add(Me.CheckBox56)
        Me.Panel6.Controls.Add(Me.CheckBox57)
        Me.Panel6.Controls.Add(Me.CheckBox58)
        Me.Panel6.Controls.Add(Me.CheckBox59)
        Me.Panel6.Controls.Add(Me.CheckBox60)
        Me.Panel6.Controls.Add(Me.CheckBox61)
        Me.Panel6.Controls.Add(Me.CheckBox62)
        Me.Panel6.Controls.Add(Me.CheckBox63)
        Me.Panel6.Controls.Add(Me.CheckBox64)
        Me.Panel6.Location = New System.Drawing.Point(9, 122)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(958, 110)
        Me.Panel6.TabIndex = 147
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(732, 15)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(58, 25)
        Me.Label95.TabIndex = 150
        Me.Label95.Text = "Nr: 2"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(830, 75)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(44, 20)
        Me.Label96.TabIndex = 149
        Me.Label96.Text = "MAX"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(733, 75)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(38, 20)
        Me.Label97.TabIndex = 148
        Me.Label97.Text = "MIN"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Trash_Recyclebin_Empty_Closed
        Me.PictureBox2.Location = New System.Drawing.Point(908, 10)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(37, 34)
        Me.PictureBox2.TabIndex = 147
        Me.PictureBox2.TabStop = False
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(641, 75)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox35.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox35.TabIndex = 138
        Me.CheckBox35.Text = "30"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(571, 75)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox36.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox36.TabIndex = 137
        Me.CheckBox36.Text = "29"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Location = New System.Drawing.Point(501, 75)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox37.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox37.TabIndex = 136
        Me.CheckBox37.Text = "28"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Location = New System.Drawing.Point(431, 75)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox38.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox38.TabIndex = 135
        Me.CheckBox38.Text = "27"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(371, 75)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox39.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox39.TabIndex = 134
        Me.CheckBox39.Text = "26"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Location = New System.Drawing.Point(301, 75)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox40.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox40.TabIndex = 133
        Me.CheckBox40.Text = "25"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Location = New System.Drawing.Point(231, 75)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox41.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox41.TabIndex = 132
        Me.CheckBox41.Text = "24"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Location = New System.Drawing.Point(161, 75)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox42.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox42.TabIndex = 131
        Me.CheckBox42.Text = "23"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Location = New System.Drawing.Point(91, 75)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox43.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox43.TabIndex = 130
        Me.CheckBox43.Text = "22"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Location = New System.Drawing.Point(21, 75)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox44.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox44.TabIndex = 129
        Me.CheckBox44.Text = "21"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Location = New System.Drawing.Point(641, 45)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox45.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox45.TabIndex = 128
        Me.CheckBox45.Text = "20"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Location = New System.Drawing.Point(571, 45)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox46.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox46.TabIndex = 127
        Me.CheckBox46.Text = "19"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(501, 45)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox47.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox47.TabIndex = 126
        Me.CheckBox47.Text = "18"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Location = New System.Drawing.Point(431, 45)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox48.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox48.TabIndex = 125
        Me.CheckBox48.Text = "17"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Location = New System.Drawing.Point(371, 45)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox49.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox49.TabIndex = 124
        Me.CheckBox49.Text = "16"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Location = New System.Drawing.Point(301, 45)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox50.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox50.TabIndex = 123
        Me.CheckBox50.Text = "15"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Location = New System.Drawing.Point(231, 45)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox51.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox51.TabIndex = 122
        Me.CheckBox51.Text = "14"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Location = New System.Drawing.Point(161, 45)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox52.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox52.TabIndex = 121
        Me.CheckBox52.Text = "13"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Location = New System.Drawing.Point(91, 45)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox53.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox53.TabIndex = 120
        Me.CheckBox53.Text = "12"
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Location = New System.Drawing.Point(21, 45)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox54.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox54.TabIndex = 119
        Me.CheckBox54.Text = "11"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Location = New System.Drawing.Point(641, 15)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox55.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox55.TabIndex = 118
        Me.CheckBox55.Text = "10"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'NumericUpDown83
        '
        Me.NumericUpDown83.CausesValidation = False
        Me.NumericUpDown83.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown83.Location = New System.Drawing.Point(774, 73)
        Me.NumericUpDown83.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown83.Name = "NumericUpDown83"
        Me.NumericUpDown83.Size = New System.Drawing.Size(50, 26)
        Me.NumericUpDown83.TabIndex = 106
        Me.NumericUpDown83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown84
        '
        Me.NumericUpDown84.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown84.Location = New System.Drawing.Point(873, 73)
        Me.NumericUpDown84.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown84.Name = "NumericUpDown84"
        Me.NumericUpDown84.Size = New System.Drawing.Size(50, 26)
        Me.NumericUpDown84.TabIndex = 107
        Me.NumericUpDown84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox56
        '
        Me.CheckBox56.Location = New System.Drawing.Point(571, 15)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox56.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox56.TabIndex = 117
        Me.CheckBox56.Text = "9"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'CheckBox57
        '
        Me.CheckBox57.Location = New System.Drawing.Point(501, 15)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox57.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox57.TabIndex = 116
        Me.CheckBox57.Text = "8"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'CheckBox58
        '
        Me.CheckBox58.Location = New System.Drawing.Point(431, 15)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox58.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox58.TabIndex = 115
        Me.CheckBox58.Text = "7"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'CheckBox59
        '
        Me.CheckBox59.Location = New System.Drawing.Point(370, 15)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox59.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox59.TabIndex = 114
        Me.CheckBox59.Text = "6"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        Me.CheckBox60.Location = New System.Drawing.Point(301, 15)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox60.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox60.TabIndex = 113
        Me.CheckBox60.Text = "5"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'CheckBox61
        '
        Me.CheckBox61.Location = New System.Drawing.Point(231, 15)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox61.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox61.TabIndex = 112
        Me.CheckBox61.Text = "4"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'CheckBox62
        '
        Me.CheckBox62.Location = New System.Drawing.Point(161, 15)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox62.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox62.TabIndex = 111
        Me.CheckBox62.Text = "3"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'CheckBox63
        '
        Me.CheckBox63.Location = New System.Drawing.Point(91, 15)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox63.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox63.TabIndex = 110
        Me.CheckBox63.Text = "2"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'CheckBox64
        '
        Me.CheckBox64.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CheckBox64.Location = New System.Drawing.Point(21, 15)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox64.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox64.TabIndex = 109
        Me.CheckBox64.Text = "1"
        Me.CheckBox64.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Lavender
        Me.Panel5.Controls.Add(Me.Label94)
        Me.Panel5.Controls.Add(Me.Label106)
        Me.Panel5.Controls.Add(Me.Label105)
        Me.Panel5.Controls.Add(Me.PictureBox1)
        Me.Panel5.Controls.Add(Me.CheckBox34)
        Me.Panel5.Controls.Add(Me.CheckBox33)
        Me.Panel5.Controls.Add(Me.CheckBox32)
        Me.Panel5.Controls.Add(Me.CheckBox31)
        Me.Panel5.Controls.Add(Me.CheckBox30)
        Me.Panel5.Controls.Add(Me.CheckBox29)
        Me.Panel5.Controls.Add(Me.CheckBox28)
        Me.Panel5.Controls.Add(Me.CheckBox27)
        Me.Panel5.Controls.Add(Me.CheckBox26)
        Me.Panel5.Controls.Add(Me.CheckBox25)
        Me.Panel5.Controls.Add(Me.CheckBox24)
        Me.Panel5.Controls.Add(Me.CheckBox23)
        Me.Panel5.Controls.Add(Me.CheckBox22)
        Me.Panel5.Controls.Add(Me.CheckBox21)
        Me.Panel5.Controls.Add(Me.CheckBox20)
        Me.Panel5.Controls.Add(Me.CheckBox19)
        Me.Panel5.Controls.Add(Me.CheckBox18)
        Me.Panel5.Controls.Add(Me.CheckBox17)
        Me.Panel5.Controls.Add(Me.CheckBox16)
        Me.Panel5.Controls.Add(Me.CheckBox15)
        Me.Panel5.Controls.Add(Me.CheckBox14)
        Me.Panel5.Controls.Add(Me.NumericUpDown81)
        Me.Panel5.Controls.Add(Me.NumericUpDown82)
        Me.Panel5.Controls.Add(Me.CheckBox13)
        Me.Panel5.Controls.Add(Me.CheckBox12)
        Me.Panel5.Controls.Add(Me.CheckBox11)
        Me.Panel5.Controls.Add(Me.CheckBox10)
        Me.Panel5.Controls.Add(Me.CheckBox9)
        Me.Panel5.Controls.Add(Me.CheckBox8)
        Me.Panel5.Controls.Add(Me.CheckBox7)
        Me.Panel5.Controls.Add(Me.CheckBox6)
        Me.Panel5.Controls.Add(Me.CheckBox5)
        Me.Panel5.Location = New System.Drawing.Point(9, 6)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(958, 110)
        Me.Panel5.TabIndex = 146
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(732, 15)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(58, 25)
        Me.Label94.TabIndex = 150
        Me.Label94.Text = "Nr: 1"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(830, 48)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(44, 20)
        Me.Label106.TabIndex = 149
        Me.Label106.Text = "MAX"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(733, 48)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(38, 20)
        Me.Label105.TabIndex = 148
        Me.Label105.Text = "MIN"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Trash_Recyclebin_Empty_Closed
        Me.PictureBox1.Location = New System.Drawing.Point(908, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(37, 34)
        Me.PictureBox1.TabIndex = 147
        Me.PictureBox1.TabStop = False
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(641, 75)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox34.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox34.TabIndex = 138
        Me.CheckBox34.Text = "30"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(571, 75)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox33.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox33.TabIndex = 137
        Me.CheckBox33.Text = "29"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Location = New System.Drawing.Point(501, 75)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox32.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox32.TabIndex = 136
        Me.CheckBox32.Text = "28"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(431, 75)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox31.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox31.TabIndex = 135
        Me.CheckBox31.Text = "27"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Location = New System.Drawing.Point(371, 75)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox30.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox30.TabIndex = 134
        Me.CheckBox30.Text = "26"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(301, 75)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox29.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox29.TabIndex = 133
        Me.CheckBox29.Text = "25"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(231, 75)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox28.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox28.TabIndex = 132
        Me.CheckBox28.Text = "24"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(161, 75)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox27.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox27.TabIndex = 131
        Me.CheckBox27.Text = "23"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Location = New System.Drawing.Point(91, 75)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox26.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox26.TabIndex = 130
        Me.CheckBox26.Text = "22"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(21, 75)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox25.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox25.TabIndex = 129
        Me.CheckBox25.Text = "21"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(641, 45)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox24.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox24.TabIndex = 128
        Me.CheckBox24.Text = "20"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(571, 45)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox23.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox23.TabIndex = 127
        Me.CheckBox23.Text = "19"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(501, 45)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox22.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox22.TabIndex = 126
        Me.CheckBox22.Text = "18"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(431, 45)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox21.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox21.TabIndex = 125
        Me.CheckBox21.Text = "17"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(371, 45)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox20.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox20.TabIndex = 124
        Me.CheckBox20.Text = "16"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(301, 45)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox19.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox19.TabIndex = 123
        Me.CheckBox19.Text = "15"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(231, 45)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox18.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox18.TabIndex = 122
        Me.CheckBox18.Text = "14"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(161, 45)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox17.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox17.TabIndex = 121
        Me.CheckBox17.Text = "13"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(91, 45)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox16.Size = New System.Drawing.Size(55, 29)
        Me.CheckBox16.TabIndex = 120
        Me.CheckBox16.Text = "12"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(21, 45)
    End Sub


End Class
