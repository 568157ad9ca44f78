Partial Class Form70
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.NumericUpDown26.Location = New System.Drawing.Point(429, 151)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(72, 26)
        Me.NumericUpDown26.TabIndex = 38
        Me.NumericUpDown26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(346, 120)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(76, 20)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "Grupp 12"
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown27.Location = New System.Drawing.Point(505, 121)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(70, 26)
        Me.NumericUpDown27.TabIndex = 36
        Me.NumericUpDown27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown28.Location = New System.Drawing.Point(429, 121)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(72, 26)
        Me.NumericUpDown28.TabIndex = 35
        Me.NumericUpDown28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(346, 93)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 20)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "Grupp 11"
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown29.Location = New System.Drawing.Point(505, 91)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(70, 26)
        Me.NumericUpDown29.TabIndex = 33
        Me.NumericUpDown29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown30.Location = New System.Drawing.Point(429, 91)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(72, 26)
        Me.NumericUpDown30.TabIndex = 32
        Me.NumericUpDown30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(664, 364)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(76, 20)
        Me.Label18.TabIndex = 93
        Me.Label18.Text = "Grupp 30"
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown31.Location = New System.Drawing.Point(825, 363)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(72, 26)
        Me.NumericUpDown31.TabIndex = 92
        Me.NumericUpDown31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown32.Location = New System.Drawing.Point(746, 362)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(74, 26)
        Me.NumericUpDown32.TabIndex = 91
        Me.NumericUpDown32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(664, 334)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 20)
        Me.Label19.TabIndex = 90
        Me.Label19.Text = "Grupp 29"
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown33.Location = New System.Drawing.Point(825, 332)
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(72, 26)
        Me.NumericUpDown33.TabIndex = 89
        Me.NumericUpDown33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown34.Location = New System.Drawing.Point(746, 332)
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(74, 26)
        Me.NumericUpDown34.TabIndex = 88
        Me.NumericUpDown34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(664, 304)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(76, 20)
        Me.Label20.TabIndex = 87
        Me.Label20.Text = "Grupp 28"
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown35.Location = New System.Drawing.Point(825, 302)
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(72, 26)
        Me.NumericUpDown35.TabIndex = 86
        Me.NumericUpDown35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown36.Location = New System.Drawing.Point(746, 302)
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(74, 26)
        Me.NumericUpDown36.TabIndex = 85
        Me.NumericUpDown36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(664, 274)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(76, 20)
        Me.Label21.TabIndex = 84
        Me.Label21.Text = "Grupp 27"
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown37.Location = New System.Drawing.Point(825, 272)
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(72, 26)
        Me.NumericUpDown37.TabIndex = 83
        Me.NumericUpDown37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown38.Location = New System.Drawing.Point(746, 272)
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(74, 26)
        Me.NumericUpDown38.TabIndex = 82
        Me.NumericUpDown38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(664, 243)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(76, 20)
        Me.Label22.TabIndex = 81
        Me.Label22.Text = "Grupp 26"
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown39.Location = New System.Drawing.Point(825, 241)
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(72, 26)
        Me.NumericUpDown39.TabIndex = 80
        Me.NumericUpDown39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown40.Location = New System.Drawing.Point(746, 241)
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(74, 26)
        Me.NumericUpDown40.TabIndex = 79
        Me.NumericUpDown40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(664, 213)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(76, 20)
        Me.Label23.TabIndex = 78
        Me.Label23.Text = "Grupp 25"
        '
        'NumericUpDown41
        '
        Me.NumericUpDown41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown41.Location = New System.Drawing.Point(825, 211)
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(72, 26)
        Me.NumericUpDown41.TabIndex = 77
        Me.NumericUpDown41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown42
        '
        Me.NumericUpDown42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown42.Location = New System.Drawing.Point(746, 211)
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(74, 26)
        Me.NumericUpDown42.TabIndex = 76
        Me.NumericUpDown42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(664, 183)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(76, 20)
        Me.Label24.TabIndex = 75
        Me.Label24.Text = "Grupp 24"
        '
        'NumericUpDown43
        '
        Me.NumericUpDown43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown43.Location = New System.Drawing.Point(825, 181)
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(72, 26)
        Me.NumericUpDown43.TabIndex = 74
        Me.NumericUpDown43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown44.Location = New System.Drawing.Point(746, 181)
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(74, 26)
        Me.NumericUpDown44.TabIndex = 73
        Me.NumericUpDown44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(664, 153)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(76, 20)
        Me.Label25.TabIndex = 72
        Me.Label25.Text = "Grupp 23"
        '
        'NumericUpDown45
        '
        Me.NumericUpDown45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown45.Location = New System.Drawing.Point(825, 151)
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(72, 26)
        Me.NumericUpDown45.TabIndex = 71
        Me.NumericUpDown45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown46
        '
        Me.NumericUpDown46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown46.Location = New System.Drawing.Point(746, 151)
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.NumericUpDown46.Size = New System.Drawing.Size(74, 26)
        Me.NumericUpDown46.TabIndex = 70
        Me.NumericUpDown46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(664, 123)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(76, 20)
        Me.Label26.TabIndex = 69
        Me.Label26.Text = "Grupp 22"
        '
        'NumericUpDown47
        '
        Me.NumericUpDown47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown47.Location = New System.Drawing.Point(825, 121)
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.NumericUpDown47.Size = New System.Drawing.Size(72, 26)
        Me.NumericUpDown47.TabIndex = 68
        Me.NumericUpDown47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown48
        '
        Me.NumericUpDown48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown48.Location = New System.Drawing.Point(746, 121)
        Me.NumericUpDown48.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown48.Name = "NumericUpDown48"
        Me.NumericUpDown48.Size = New System.Drawing.Size(74, 26)
        Me.NumericUpDown48.TabIndex = 67
        Me.NumericUpDown48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(664, 93)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(76, 20)
        Me.Label27.TabIndex = 66
        Me.Label27.Text = "Grupp 21"
        '
        'NumericUpDown49
        '
        Me.NumericUpDown49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown49.Location = New System.Drawing.Point(825, 91)
        Me.NumericUpDown49.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown49.Name = "NumericUpDown49"
        Me.NumericUpDown49.Size = New System.Drawing.Size(72, 26)
        Me.NumericUpDown49.TabIndex = 65
        Me.NumericUpDown49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown50
        '
        Me.NumericUpDown50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown50.Location = New System.Drawing.Point(746, 91)
        Me.NumericUpDown50.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown50.Name = "NumericUpDown50"
        Me.NumericUpDown50.Size = New System.Drawing.Size(74, 26)
        Me.NumericUpDown50.TabIndex = 64
        Me.NumericUpDown50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(346, 364)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(76, 20)
        Me.Label28.TabIndex = 63
        Me.Label28.Text = "Grupp 20"
        '
        'NumericUpDown51
        '
        Me.NumericUpDown51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown51.Location = New System.Drawing.Point(506, 362)
        Me.NumericUpDown51.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown51.Name = "NumericUpDown51"
        Me.NumericUpDown51.Size = New System.Drawing.Size(69, 26)
        Me.NumericUpDown51.TabIndex = 62
        Me.NumericUpDown51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown52
        '
        Me.NumericUpDown52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown52.Location = New System.Drawing.Point(430, 362)
        Me.NumericUpDown52.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown52.Name = "NumericUpDown52"
        Me.NumericUpDown52.Size = New System.Drawing.Size(71, 26)
        Me.NumericUpDown52.TabIndex = 61
        Me.NumericUpDown52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(346, 334)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(76, 20)
        Me.Label29.TabIndex = 60
        Me.Label29.Text = "Grupp 19"
        '
        'NumericUpDown53
        '
        Me.NumericUpDown53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown53.Location = New System.Drawing.Point(506, 332)
        Me.NumericUpDown53.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown53.Name = "NumericUpDown53"
        Me.NumericUpDown53.Size = New System.Drawing.Size(69, 26)
        Me.NumericUpDown53.TabIndex = 59
        Me.NumericUpDown53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown54
        '
        Me.NumericUpDown54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown54.Location = New System.Drawing.Point(430, 332)
        Me.NumericUpDown54.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown54.Name = "NumericUpDown54"
        Me.NumericUpDown54.Size = New System.Drawing.Size(71, 26)
        Me.NumericUpDown54.TabIndex = 58
        Me.NumericUpDown54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(346, 304)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(76, 20)
        Me.Label30.TabIndex = 57
        Me.Label30.Text = "Grupp 18"
        '
        'NumericUpDown55
        '
        Me.NumericUpDown55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown55.Location = New System.Drawing.Point(505, 302)
        Me.NumericUpDown55.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown55.Name = "NumericUpDown55"
        Me.NumericUpDown55.Size = New System.Drawing.Size(69, 26)
        Me.NumericUpDown55.TabIndex = 56
        Me.NumericUpDown55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown56
        '
        Me.NumericUpDown56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown56.Location = New System.Drawing.Point(430, 302)
        Me.NumericUpDown56.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown56.Name = "NumericUpDown56"
        Me.NumericUpDown56.Size = New System.Drawing.Size(71, 26)
        Me.NumericUpDown56.TabIndex = 55
        Me.NumericUpDown56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(346, 274)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(76, 20)
        Me.Label31.TabIndex = 54
        Me.Label31.Text = "Grupp 17"
        '
        'NumericUpDown57
        '
        Me.NumericUpDown57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown57.Location = New System.Drawing.Point(506, 272)
        Me.NumericUpDown57.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown57.Name = "NumericUpDown57"
        Me.NumericUpDown57.Size = New System.Drawing.Size(69, 26)
        Me.NumericUpDown57.TabIndex = 53
        Me.NumericUpDown57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown58
        '
        Me.NumericUpDown58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown58.Location = New System.Drawing.Point(430, 272)
        Me.NumericUpDown58.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown58.Name = "NumericUpDown58"
        Me.NumericUpDown58.Size = New System.Drawing.Size(71, 26)
        Me.NumericUpDown58.TabIndex = 52
        Me.NumericUpDown58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(346, 243)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(76, 20)
        Me.Label32.TabIndex = 51
        Me.Label32.Text = "Grupp 16"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(505, 57)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(38, 20)
        Me.Label33.TabIndex = 50
        Me.Label33.Text = "Max"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(436, 57)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(34, 20)
        Me.Label34.TabIndex = 49
        Me.Label34.Text = "Min"
        '
        'NumericUpDown59
        '
        Me.NumericUpDown59.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown59.Location = New System.Drawing.Point(506, 241)
        Me.NumericUpDown59.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown59.Name = "NumericUpDown59"
        Me.NumericUpDown59.Size = New System.Drawing.Size(69, 26)
        Me.NumericUpDown59.TabIndex = 48
        Me.NumericUpDown59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown60
        '
        Me.NumericUpDown60.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown60.Location = New System.Drawing.Point(430, 241)
        Me.NumericUpDown60.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown60.Name = "NumericUpDown60"
        Me.NumericUpDown60.Size = New System.Drawing.Size(71, 26)
        Me.NumericUpDown60.TabIndex = 47
        Me.NumericUpDown60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Grupper)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-1, -5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(985, 519)
        Me.TabControl1.TabIndex = 94
        '
        'Grupper
        '
        Me.Grupper.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Grupper.Controls.Add(Me.Label69)
        Me.Grupper.Controls.Add(Me.Label68)
        Me.Grupper.Controls.Add(Me.Label67)
        Me.Grupper.Controls.Add(Me.Label66)
        Me.Grupper.Controls.Add(Me.Label65)
        Me.Grupper.Controls.Add(Me.Label64)
        Me.Grupper.Controls.Add(Me.Label63)
        Me.Grupper.Controls.Add(Me.Label62)
        Me.Grupper.Controls.Add(Me.Label61)
        Me.Grupper.Controls.Add(Me.Label60)
        Me.Grupper.Controls.Add(Me.Label59)
        Me.Grupper.Controls.Add(Me.Label58)
        Me.Grupper.Controls.Add(Me.Label57)
        Me.Grupper.Controls.Add(Me.Label56)
        Me.Grupper.Controls.Add(Me.Label55)
        Me.Grupper.Controls.Add(Me.Label54)
        Me.Grupper.Controls.Add(Me.Label53)
        Me.Grupper.Controls.Add(Me.Label52)
        Me.Grupper.Controls.Add(Me.Label51)
        Me.Grupper.Controls.Add(Me.Label50)
        Me.Grupper.Controls.Add(Me.Label49)
        Me.Grupper.Controls.Add(Me.Label48)
        Me.Grupper.Controls.Add(Me.Label47)
        Me.Grupper.Controls.Add(Me.Label46)
        Me.Grupper.Controls.Add(Me.Label45)
        Me.Grupper.Controls.Add(Me.Label44)
        Me.Grupper.Controls.Add(Me.Label43)
        Me.Grupper.Controls.Add(Me.Label42)
        Me.Grupper.Controls.Add(Me.Label41)
        Me.Grupper.Controls.Add(Me.Label40)
        Me.Grupper.Controls.Add(Me.Label39)
        Me.Grupper.Controls.Add(Me.Label38)
        Me.Grupper.Controls.Add(Me.Label37)
        Me.Grupper.Controls.Add(Me.Label35)
        Me.Grupper.Controls.Add(Me.Label36)
        Me.Grupper.Controls.Add(Me.Label1)
        Me.Grupper.Controls.Add(Me.Label18)
        Me.Grupper.Controls.Add(Me.NumericUpDown1)
        Me.Grupper.Controls.Add(Me.NumericUpDown31)
        Me.Grupper.Controls.Add(Me.NumericUpDown2)
        Me.Grupper.Controls.Add(Me.NumericUpDown32)
        Me.Grupper.Controls.Add(Me.Label2)
        Me.Grupper.Controls.Add(Me.Label19)
        Me.Grupper.Controls.Add(Me.Label3)
        Me.Grupper.Controls.Add(Me.NumericUpDown33)
        Me.Grupper.Controls.Add(Me.NumericUpDown4)
        Me.Grupper.Controls.Add(Me.NumericUpDown34)
        Me.Grupper.Controls.Add(Me.NumericUpDown3)
        Me.Grupper.Controls.Add(Me.Label20)
        Me.Grupper.Controls.Add(Me.Label4)
        Me.Grupper.Controls.Add(Me.NumericUpDown35)
        Me.Grupper.Controls.Add(Me.NumericUpDown6)
        Me.Grupper.Controls.Add(Me.NumericUpDown36)
        Me.Grupper.Controls.Add(Me.NumericUpDown5)
        Me.Grupper.Controls.Add(Me.Label21)
        Me.Grupper.Controls.Add(Me.Label5)
        Me.Grupper.Controls.Add(Me.NumericUpDown37)
        Me.Grupper.Controls.Add(Me.NumericUpDown8)
        Me.Grupper.Controls.Add(Me.NumericUpDown38)
        Me.Grupper.Controls.Add(Me.NumericUpDown7)
        Me.Grupper.Controls.Add(Me.Label22)
        Me.Grupper.Controls.Add(Me.Label6)
        Me.Grupper.Controls.Add(Me.NumericUpDown39)
        Me.Grupper.Controls.Add(Me.NumericUpDown10)
        Me.Grupper.Controls.Add(Me.NumericUpDown40)
        Me.Grupper.Controls.Add(Me.NumericUpDown9)
        Me.Grupper.Controls.Add(Me.Label23)
        Me.Grupper.Controls.Add(Me.Label7)
        Me.Grupper.Controls.Add(Me.NumericUpDown41)
        Me.Grupper.Controls.Add(Me.NumericUpDown20)
        Me.Grupper.Controls.Add(Me.NumericUpDown42)
        Me.Grupper.Controls.Add(Me.NumericUpDown19)
        Me.Grupper.Controls.Add(Me.Label24)
        Me.Grupper.Controls.Add(Me.Label12)
        Me.Grupper.Controls.Add(Me.NumericUpDown43)
        Me.Grupper.Controls.Add(Me.NumericUpDown18)
        Me.Grupper.Controls.Add(Me.NumericUpDown44)
        Me.Grupper.Controls.Add(Me.NumericUpDown17)
        Me.Grupper.Controls.Add(Me.Label25)
        Me.Grupper.Controls.Add(Me.Label11)
        Me.Grupper.Controls.Add(Me.NumericUpDown45)
        Me.Grupper.Controls.Add(Me.NumericUpDown16)
        Me.Grupper.Controls.Add(Me.NumericUpDown46)
        Me.Grupper.Controls.Add(Me.NumericUpDown15)
        Me.Grupper.Controls.Add(Me.Label26)
        Me.Grupper.Controls.Add(Me.Label10)
        Me.Grupper.Controls.Add(Me.NumericUpDown47)
        Me.Grupper.Controls.Add(Me.NumericUpDown14)
        Me.Grupper.Controls.Add(Me.NumericUpDown48)
        Me.Grupper.Controls.Add(Me.NumericUpDown13)
        Me.Grupper.Controls.Add(Me.Label27)
        Me.Grupper.Controls.Add(Me.Label9)
        Me.Grupper.Controls.Add(Me.NumericUpDown49)
        Me.Grupper.Controls.Add(Me.NumericUpDown12)
        Me.Grupper.Controls.Add(Me.NumericUpDown50)
        Me.Grupper.Controls.Add(Me.NumericUpDown11)
        Me.Grupper.Controls.Add(Me.Label28)
        Me.Grupper.Controls.Add(Me.Label8)
        Me.Grupper.Controls.Add(Me.NumericUpDown51)
        Me.Grupper.Controls.Add(Me.NumericUpDown30)
        Me.Grupper.Controls.Add(Me.NumericUpDown52)
        Me.Grupper.Controls.Add(Me.NumericUpDown29)
        Me.Grupper.Controls.Add(Me.Label29)
        Me.Grupper.Controls.Add(Me.Label17)
        Me.Grupper.Controls.Add(Me.NumericUpDown53)
        Me.Grupper.Controls.Add(Me.NumericUpDown28)
        Me.Grupper.Controls.Add(Me.NumericUpDown54)
        Me.Grupper.Controls.Add(Me.NumericUpDown27)
        Me.Grupper.Controls.Add(Me.Label30)
        Me.Grupper.Controls.Add(Me.Label16)
        Me.Grupper.Controls.Add(Me.NumericUpDown55)
        Me.Grupper.Controls.Add(Me.NumericUpDown26)
        Me.Grupper.Controls.Add(Me.NumericUpDown56)
        Me.Grupper.Controls.Add(Me.NumericUpDown25)
        Me.Grupper.Controls.Add(Me.Label31)
        Me.Grupper.Controls.Add(Me.Label15)
        Me.Grupper.Controls.Add(Me.NumericUpDown57)
        Me.Grupper.Controls.Add(Me.NumericUpDown24)
        Me.Grupper.Controls.Add(Me.NumericUpDown58)
        Me.Grupper.Controls.Add(Me.NumericUpDown23)
        Me.Grupper.Controls.Add(Me.Label32)
        Me.Grupper.Controls.Add(Me.Label14)
        Me.Grupper.Controls.Add(Me.Label33)
        Me.Grupper.Controls.Add(Me.NumericUpDown22)
        Me.Grupper.Controls.Add(Me.Label34)
        Me.Grupper.Controls.Add(Me.NumericUpDown21)
        Me.Grupper.Controls.Add(Me.NumericUpDown59)
        Me.Grupper.Controls.Add(Me.Label13)
        Me.Grupper.Controls.Add(Me.NumericUpDown60)
        Me.Grupper.Location = New System.Drawing.Point(4, 34)
        Me.Grupper.Name = "Grupper"
        Me.Grupper.Padding = New System.Windows.Forms.Padding(3)
        Me.Grupper.Size = New System.Drawing.Size(977, 481)
        Me.Grupper.TabIndex = 0
        Me.Grupper.Text = "Gruppfilter"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(899, 57)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(46, 20)
        Me.Label69.TabIndex = 128
        Me.Label69.Text = "Antal"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(577, 57)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(46, 20)
        Me.Label68.TabIndex = 127
        Me.Label68.Text = "Antal"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(265, 57)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(46, 20)
        Me.Label67.TabIndex = 126
        Me.Label67.Text = "Antal"
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Gainsboro
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(903, 363)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(39, 25)
        Me.Label66.TabIndex = 125
        Me.Label66.Text = "Label66"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Gainsboro
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(903, 332)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(39, 25)
        Me.Label65.TabIndex = 124
        Me.Label65.Text = "Label65"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Gainsboro
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(903, 302)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(39, 25)
        Me.Label64.TabIndex = 123
        Me.Label64.Text = "Label64"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Gainsboro
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(903, 272)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(39, 25)
        Me.Label63.TabIndex = 122
        Me.Label63.Text = "Label63"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Gainsboro
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(903, 241)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(39, 25)
        Me.Label62.TabIndex = 121
        Me.Label62.Text = "Label62"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Gainsboro
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(903, 211)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(39, 25)
        Me.Label61.TabIndex = 120
        Me.Label61.Text = "Label61"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Gainsboro
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(903, 181)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(39, 25)
        Me.Label60.TabIndex = 119
        Me.Label60.Text = "Label60"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Gainsboro
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(903, 152)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(39, 25)
        Me.Label59.TabIndex = 118
        Me.Label59.Text = "Label59"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Gainsboro
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(903, 121)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(39, 25)
        Me.Label58.TabIndex = 117
        Me.Label58.Text = "Label58"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Gainsboro
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(903, 91)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(39, 25)
        Me.Label57.TabIndex = 116
        Me.Label57.Text = "Label57"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Gainsboro
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(580, 362)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(39, 25)
        Me.Label56.TabIndex = 115
        Me.Label56.Text = "Label56"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Gainsboro
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(580, 332)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(39, 25)
        Me.Label55.TabIndex = 114
        Me.Label55.Text = "Label55"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Gainsboro
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(580, 302)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(39, 25)
        Me.Label54.TabIndex = 113
        Me.Label54.Text = "Label54"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Gainsboro
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(581, 272)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(39, 25)
        Me.Label53.TabIndex = 112
        Me.Label53.Text = "Label53"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Gainsboro
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(581, 241)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(39, 25)
        Me.Label52.TabIndex = 111
        Me.Label52.Text = "Label52"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Gainsboro
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(581, 211)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(39, 25)
        Me.Label51.TabIndex = 110
        Me.Label51.Text = "Label51"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Gainsboro
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(581, 180)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(39, 25)
        Me.Label50.TabIndex = 109
        Me.Label50.Text = "Label50"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Gainsboro
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(581, 151)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(39, 25)
        Me.Label49.TabIndex = 108
        Me.Label49.Text = "Label49"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Gainsboro
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(581, 121)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(39, 25)
        Me.Label48.TabIndex = 107
        Me.Label48.Text = "Label48"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Gainsboro
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(581, 91)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(39, 25)
        Me.Label47.TabIndex = 106
        Me.Label47.Text = "Label47"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Gainsboro
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(269, 363)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(39, 25)
        Me.Label46.TabIndex = 105
        Me.Label46.Text = "Label46"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Gainsboro
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(269, 332)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(39, 25)
        Me.Label45.TabIndex = 104
        Me.Label45.Text = "Label45"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Gainsboro
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(269, 302)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(39, 25)
        Me.Label44.TabIndex = 103
        Me.Label44.Text = "Label44"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Gainsboro
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(269, 272)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(39, 25)
        Me.Label43.TabIndex = 102
        Me.Label43.Text = "Label43"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Gainsboro
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(269, 242)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(39, 25)
        Me.Label42.TabIndex = 101
        Me.Label42.Text = "Label42"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Gainsboro
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(269, 211)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(39, 25)
        Me.Label41.TabIndex = 100
        Me.Label41.Text = "Label41"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Gainsboro
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(269, 182)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(39, 25)
        Me.Label40.TabIndex = 99
        Me.Label40.Text = "Label40"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Gainsboro
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(269, 152)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(39, 25)
        Me.Label39.TabIndex = 98
        Me.Label39.Text = "Label39"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Gainsboro
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(269, 121)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(39, 25)
        Me.Label38.TabIndex = 97
        Me.Label38.Text = "Label38"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Gainsboro
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(269, 91)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(39, 25)
        Me.Label37.TabIndex = 96
        Me.Label37.Text = "Label37"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(832, 57)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(38, 20)
        Me.Label35.TabIndex = 95
        Me.Label35.Text = "Max"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(757, 57)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(34, 20)
        Me.Label36.TabIndex = 94
        Me.Label36.Text = "Min"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage2.Controls.Add(Me.Panel8)
        Me.TabPage2.Controls.Add(Me.Panel7)
        Me.TabPage2.Controls.Add(Me.Panel6)
        Me.TabPage2.Controls.Add(Me.Panel5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 34)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(977, 481)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = " Flytande gruppfilter "
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel8.Controls.Add(Me.Label101)
        Me.Panel8.Controls.Add(Me.Label102)
        Me.Panel8.Controls.Add(Me.Label103)
        Me.Panel8.Controls.Add(Me.PictureBox4)
        Me.Panel8.Controls.Add(Me.CheckBox95)
        Me.Panel8.Controls.Add(Me.CheckBox96)
        Me.Panel8.Controls.Add(Me.CheckBox97)
        Me.Panel8.Controls.Add(Me.CheckBox98)
        Me.Panel8.Controls.Add(Me.CheckBox99)
        Me.Panel8.Controls.Add(Me.CheckBox100)
        Me.Panel8.Controls.Add(Me.CheckBox101)
        Me.Panel8.Controls.Add(Me.CheckBox102)
        Me.Panel8.Controls.Add(Me.CheckBox103)
        Me.Panel8.Controls.Add(Me.CheckBox104)
        Me.Panel8.Controls.Add(Me.CheckBox105)
        Me.Panel8.Controls.Add(Me.CheckBox106)
        Me.Panel8.Controls.Add(Me.CheckBox107)
        Me.Panel8.Controls.Add(Me.CheckBox108)
        Me.Panel8.Controls.Add(Me.CheckBox109)
        Me.Panel8.Controls.Add(Me.CheckBox110)
        Me.Panel8.Controls.Add(Me.CheckBox111)
        Me.Panel8.Controls.Add(Me.CheckBox112)
        Me.Panel8.Controls.Add(Me.CheckBox113)
        Me.Panel8.Controls.Add(Me.CheckBox114)
        Me.Panel8.Controls.Add(Me.CheckBox115)
        Me.Panel8.Controls.Add(Me.NumericUpDown87)
        Me.Panel8.Controls.Add(Me.NumericUpDown88)
        Me.Panel8.Controls.Add(Me.CheckBox116)
        Me.Panel8.Controls.Add(Me.CheckBox117)
        Me.Panel8.Controls.Add(Me.CheckBox118)
        Me.Panel8.Controls.Add(Me.CheckBox119)
        Me.Panel8.Controls.Add(Me.CheckBox120)
        Me.Panel8.Controls.Add(Me.CheckBox121)
        Me.Panel8.Controls.Add(Me.CheckBox122)
        Me.Panel8.Controls.Add(Me.CheckBox123)
        Me.Panel8.Controls.Add(Me.CheckBox124)
        Me.Panel8.Location = New System.Drawing.Point(9, 354)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(958, 110)
        Me.Panel8.TabIndex = 149
        '
        'Label101
        '
        Me.Label101.AutoSize = True
    End Sub
End Class
