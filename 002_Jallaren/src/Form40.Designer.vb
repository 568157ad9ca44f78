<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form40
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.DomainUpDown1 = New System.Windows.Forms.DomainUpDown()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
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
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.DomainUpDown2 = New System.Windows.Forms.DomainUpDown()
        Me.Panel2 = New System.Windows.Forms.Panel()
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
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.DomainUpDown3 = New System.Windows.Forms.DomainUpDown()
        Me.Panel4 = New System.Windows.Forms.Panel()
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
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.DomainUpDown4 = New System.Windows.Forms.DomainUpDown()
        Me.Panel6 = New System.Windows.Forms.Panel()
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
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.DomainUpDown5 = New System.Windows.Forms.DomainUpDown()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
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
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(690, 32)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Utgångssystem - Antal tecken"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(708, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 32)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "System nr:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(850, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 32)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "-"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel9.Controls.Add(Me.PictureBox1)
        Me.Panel9.Controls.Add(Me.NumericUpDown1)
        Me.Panel9.Controls.Add(Me.DomainUpDown1)
        Me.Panel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel9.Location = New System.Drawing.Point(708, 50)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(276, 74)
        Me.Panel9.TabIndex = 49
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Trash_Recyclebin_Empty_Closed
        Me.PictureBox1.Location = New System.Drawing.Point(222, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(37, 34)
        Me.PictureBox1.TabIndex = 107
        Me.PictureBox1.TabStop = False
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(147, 12)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(69, 29)
        Me.NumericUpDown1.TabIndex = 1
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Visible = False
        '
        'DomainUpDown1
        '
        Me.DomainUpDown1.BackColor = System.Drawing.Color.Tomato
        Me.DomainUpDown1.Enabled = False
        Me.DomainUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown1.Items.Add("Inaktiv")
        Me.DomainUpDown1.Items.Add("Aktiv")
        Me.DomainUpDown1.Items.Add("Grupp")
        Me.DomainUpDown1.Location = New System.Drawing.Point(12, 10)
        Me.DomainUpDown1.Name = "DomainUpDown1"
        Me.DomainUpDown1.ReadOnly = True
        Me.DomainUpDown1.Size = New System.Drawing.Size(128, 29)
        Me.DomainUpDown1.TabIndex = 0
        Me.DomainUpDown1.Text = "Inaktiv"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel10.Controls.Add(Me.Label6)
        Me.Panel10.Controls.Add(Me.Label4)
        Me.Panel10.Controls.Add(Me.Label2)
        Me.Panel10.Controls.Add(Me.CheckBox3)
        Me.Panel10.Controls.Add(Me.CheckBox2)
        Me.Panel10.Controls.Add(Me.CheckBox1)
        Me.Panel10.Controls.Add(Me.Button61)
        Me.Panel10.Controls.Add(Me.Button62)
        Me.Panel10.Controls.Add(Me.Button63)
        Me.Panel10.Controls.Add(Me.Button64)
        Me.Panel10.Controls.Add(Me.Button65)
        Me.Panel10.Controls.Add(Me.Button66)
        Me.Panel10.Controls.Add(Me.Button67)
        Me.Panel10.Controls.Add(Me.Button68)
        Me.Panel10.Controls.Add(Me.Button69)
        Me.Panel10.Controls.Add(Me.Button70)
        Me.Panel10.Controls.Add(Me.Button71)
        Me.Panel10.Controls.Add(Me.Button72)
        Me.Panel10.Controls.Add(Me.Button73)
        Me.Panel10.Controls.Add(Me.Button74)
        Me.Panel10.Controls.Add(Me.Button75)
        Me.Panel10.Controls.Add(Me.Label7)
        Me.Panel10.Enabled = False
        Me.Panel10.Location = New System.Drawing.Point(12, 50)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(690, 74)
        Me.Panel10.TabIndex = 47
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(274, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 16)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "2"
        Me.Label6.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(226, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 16)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "X"
        Me.Label4.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(185, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 16)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "1"
        Me.Label2.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(256, 49)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(16, 21)
        Me.CheckBox3.TabIndex = 26
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.CheckBox3.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(212, 49)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 21)
        Me.CheckBox2.TabIndex = 25
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(171, 49)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(5)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 21)
        Me.CheckBox1.TabIndex = 24
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.White
        Me.Button61.Location = New System.Drawing.Point(648, 10)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(28, 24)
        Me.Button61.TabIndex = 18
        Me.Button61.Text = "14"
        Me.Button61.UseVisualStyleBackColor = False
        Me.Button61.Visible = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.White
        Me.Button62.Location = New System.Drawing.Point(614, 10)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(28, 24)
        Me.Button62.TabIndex = 17
        Me.Button62.Text = "13"
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.White
        Me.Button63.Location = New System.Drawing.Point(580, 10)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(28, 24)
        Me.Button63.TabIndex = 16
        Me.Button63.Text = "12"
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.White
        Me.Button64.Location = New System.Drawing.Point(546, 10)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(28, 24)
        Me.Button64.TabIndex = 15
        Me.Button64.Text = "11"
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.White
        Me.Button65.Location = New System.Drawing.Point(512, 10)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(28, 24)
        Me.Button65.TabIndex = 14
        Me.Button65.Text = "10"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.White
        Me.Button66.Location = New System.Drawing.Point(478, 10)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(28, 24)
        Me.Button66.TabIndex = 13
        Me.Button66.Text = "9"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.White
        Me.Button67.Location = New System.Drawing.Point(444, 10)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(28, 24)
        Me.Button67.TabIndex = 12
        Me.Button67.Text = "8"
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.White
        Me.Button68.Location = New System.Drawing.Point(410, 10)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(28, 24)
        Me.Button68.TabIndex = 11
        Me.Button68.Text = "7"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.White
        Me.Button69.Location = New System.Drawing.Point(376, 10)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(28, 24)
        Me.Button69.TabIndex = 10
        Me.Button69.Text = "6"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.White
        Me.Button70.Location = New System.Drawing.Point(342, 10)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(28, 24)
        Me.Button70.TabIndex = 9
        Me.Button70.Text = "5"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.White
        Me.Button71.Location = New System.Drawing.Point(308, 10)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(28, 24)
        Me.Button71.TabIndex = 8
        Me.Button71.Text = "4"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.White
        Me.Button72.Location = New System.Drawing.Point(274, 10)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(28, 24)
        Me.Button72.TabIndex = 7
        Me.Button72.Text = "3"
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.White
        Me.Button73.Location = New System.Drawing.Point(240, 10)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(28, 24)
        Me.Button73.TabIndex = 6
        Me.Button73.Text = "2"
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.White
        Me.Button74.Location = New System.Drawing.Point(206, 10)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(28, 24)
        Me.Button74.TabIndex = 5
        Me.Button74.Text = "1"
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.White
        Me.Button75.Location = New System.Drawing.Point(172, 10)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(28, 24)
        Me.Button75.TabIndex = 4
        Me.Button75.Text = "0"
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(116, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Antalet utgångstips"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.NumericUpDown2)
        Me.Panel1.Controls.Add(Me.DomainUpDown2)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(708, 130)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(276, 74)
        Me.Panel1.TabIndex = 51
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Trash_Recyclebin_Empty_Closed
        Me.PictureBox2.Location = New System.Drawing.Point(222, 14)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(37, 34)
        Me.PictureBox2.TabIndex = 107
        Me.PictureBox2.TabStop = False
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(147, 14)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(69, 29)
        Me.NumericUpDown2.TabIndex = 1
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Visible = False
        '
        'DomainUpDown2
        '
        Me.DomainUpDown2.BackColor = System.Drawing.Color.Tomato
        Me.DomainUpDown2.Enabled = False
        Me.DomainUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown2.Items.Add("Inaktiv")
        Me.DomainUpDown2.Items.Add("Aktiv")
        Me.DomainUpDown2.Items.Add("Grupp")
        Me.DomainUpDown2.Location = New System.Drawing.Point(12, 12)
        Me.DomainUpDown2.Name = "DomainUpDown2"
        Me.DomainUpDown2.ReadOnly = True
        Me.DomainUpDown2.Size = New System.Drawing.Size(128, 29)
        Me.DomainUpDown2.TabIndex = 0
        Me.DomainUpDown2.Text = "Inaktiv"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.Button8)
        Me.Panel2.Controls.Add(Me.Button9)
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Controls.Add(Me.Button11)
        Me.Panel2.Controls.Add(Me.Button12)
        Me.Panel2.Controls.Add(Me.Button13)
        Me.Panel2.Controls.Add(Me.Button14)
        Me.Panel2.Controls.Add(Me.Button15)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Location = New System.Drawing.Point(12, 130)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(690, 74)
        Me.Panel2.TabIndex = 50
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(648, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(28, 24)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "14"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(614, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(28, 24)
        Me.Button2.TabIndex = 17
        Me.Button2.Text = "13"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(580, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(28, 24)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "12"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(546, 10)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(28, 24)
        Me.Button4.TabIndex = 15
        Me.Button4.Text = "11"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(512, 10)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(28, 24)
        Me.Button5.TabIndex = 14
        Me.Button5.Text = "10"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(478, 10)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(28, 24)
        Me.Button6.TabIndex = 13
        Me.Button6.Text = "9"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(444, 10)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(28, 24)
        Me.Button7.TabIndex = 12
        Me.Button7.Text = "8"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(410, 10)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(28, 24)
        Me.Button8.TabIndex = 11
        Me.Button8.Text = "7"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(376, 10)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(28, 24)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "6"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(342, 10)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(28, 24)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "5"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(308, 10)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(28, 24)
        Me.Button11.TabIndex = 8
        Me.Button11.Text = "4"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(274, 10)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(28, 24)
        Me.Button12.TabIndex = 7
        Me.Button12.Text = "3"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(240, 10)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(28, 24)
        Me.Button13.TabIndex = 6
        Me.Button13.Text = "2"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(206, 10)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(28, 24)
        Me.Button14.TabIndex = 5
        Me.Button14.Text = "1"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(172, 10)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(28, 24)
        Me.Button15.TabIndex = 4
        Me.Button15.Text = "0"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(8, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Antalet ettor"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Controls.Add(Me.NumericUpDown3)
        Me.Panel3.Controls.Add(Me.DomainUpDown3)
        Me.Panel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(708, 210)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(276, 74)
        Me.Panel3.TabIndex = 53
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Trash_Recyclebin_Empty_Closed
        Me.PictureBox3.Location = New System.Drawing.Point(222, 14)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(37, 34)
        Me.PictureBox3.TabIndex = 107
        Me.PictureBox3.TabStop = False
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3.Location = New System.Drawing.Point(147, 14)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(69, 29)
        Me.NumericUpDown3.TabIndex = 1
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown3.Visible = False
        '
        'DomainUpDown3
        '
        Me.DomainUpDown3.BackColor = System.Drawing.Color.Tomato
        Me.DomainUpDown3.Enabled = False
        Me.DomainUpDown3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown3.Items.Add("Inaktiv")
        Me.DomainUpDown3.Items.Add("Aktiv")
        Me.DomainUpDown3.Items.Add("Grupp")
        Me.DomainUpDown3.Location = New System.Drawing.Point(12, 12)
        Me.DomainUpDown3.Name = "DomainUpDown3"
        Me.DomainUpDown3.ReadOnly = True
        Me.DomainUpDown3.Size = New System.Drawing.Size(128, 29)
        Me.DomainUpDown3.TabIndex = 0
        Me.DomainUpDown3.Text = "Inaktiv"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel4.Controls.Add(Me.Button16)
        Me.Panel4.Controls.Add(Me.Button17)
        Me.Panel4.Controls.Add(Me.Button18)
        Me.Panel4.Controls.Add(Me.Button19)
        Me.Panel4.Controls.Add(Me.Button20)
        Me.Panel4.Controls.Add(Me.Button21)
        Me.Panel4.Controls.Add(Me.Button22)
        Me.Panel4.Controls.Add(Me.Button23)
        Me.Panel4.Controls.Add(Me.Button24)
        Me.Panel4.Controls.Add(Me.Button25)
        Me.Panel4.Controls.Add(Me.Button26)
        Me.Panel4.Controls.Add(Me.Button27)
        Me.Panel4.Controls.Add(Me.Button28)
        Me.Panel4.Controls.Add(Me.Button29)
        Me.Panel4.Controls.Add(Me.Button30)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Location = New System.Drawing.Point(12, 210)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(690, 74)
        Me.Panel4.TabIndex = 52
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(648, 10)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(28, 24)
        Me.Button16.TabIndex = 18
        Me.Button16.Text = "14"
        Me.Button16.UseVisualStyleBackColor = False
        Me.Button16.Visible = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(614, 10)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(28, 24)
        Me.Button17.TabIndex = 17
        Me.Button17.Text = "13"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(580, 10)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(28, 24)
        Me.Button18.TabIndex = 16
        Me.Button18.Text = "12"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(546, 10)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(28, 24)
        Me.Button19.TabIndex = 15
        Me.Button19.Text = "11"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(512, 10)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(28, 24)
        Me.Button20.TabIndex = 14
        Me.Button20.Text = "10"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(478, 10)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(28, 24)
        Me.Button21.TabIndex = 13
        Me.Button21.Text = "9"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(444, 10)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(28, 24)
        Me.Button22.TabIndex = 12
        Me.Button22.Text = "8"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(410, 10)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(28, 24)
        Me.Button23.TabIndex = 11
        Me.Button23.Text = "7"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(376, 10)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(28, 24)
        Me.Button24.TabIndex = 10
        Me.Button24.Text = "6"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(342, 10)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(28, 24)
        Me.Button25.TabIndex = 9
        Me.Button25.Text = "5"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(308, 10)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(28, 24)
        Me.Button26.TabIndex = 8
        Me.Button26.Text = "4"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(274, 10)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(28, 24)
        Me.Button27.TabIndex = 7
        Me.Button27.Text = "3"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.White
        Me.Button28.Location = New System.Drawing.Point(240, 10)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(28, 24)
        Me.Button28.TabIndex = 6
        Me.Button28.Text = "2"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(206, 10)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(28, 24)
        Me.Button29.TabIndex = 5
        Me.Button29.Text = "1"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(172, 10)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(28, 24)
        Me.Button30.TabIndex = 4
        Me.Button30.Text = "0"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(8, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Antalet kryss"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel5.Controls.Add(Me.PictureBox4)
        Me.Panel5.Controls.Add(Me.NumericUpDown4)
        Me.Panel5.Controls.Add(Me.DomainUpDown4)
        Me.Panel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5.Location = New System.Drawing.Point(708, 290)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(276, 74)
        Me.Panel5.TabIndex = 55
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.Trash_Recyclebin_Empty_Closed
        Me.PictureBox4.Location = New System.Drawing.Point(222, 14)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(37, 34)
        Me.PictureBox4.TabIndex = 107
        Me.PictureBox4.TabStop = False
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown4.Location = New System.Drawing.Point(147, 14)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(69, 29)
        Me.NumericUpDown4.TabIndex = 1
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown4.Visible = False
        '
        'DomainUpDown4
        '
        Me.DomainUpDown4.BackColor = System.Drawing.Color.Tomato
        Me.DomainUpDown4.Enabled = False
        Me.DomainUpDown4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown4.Items.Add("Inaktiv")
        Me.DomainUpDown4.Items.Add("Aktiv")
        Me.DomainUpDown4.Items.Add("Grupp")
        Me.DomainUpDown4.Location = New System.Drawing.Point(12, 12)
        Me.DomainUpDown4.Name = "DomainUpDown4"
        Me.DomainUpDown4.ReadOnly = True
        Me.DomainUpDown4.Size = New System.Drawing.Size(128, 29)
        Me.DomainUpDown4.TabIndex = 0
        Me.DomainUpDown4.Text = "Inaktiv"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel6.Controls.Add(Me.Button31)
        Me.Panel6.Controls.Add(Me.Button32)
        Me.Panel6.Controls.Add(Me.Button33)
        Me.Panel6.Controls.Add(Me.Button34)
        Me.Panel6.Controls.Add(Me.Button35)
        Me.Panel6.Controls.Add(Me.Button36)
        Me.Panel6.Controls.Add(Me.Button37)
        Me.Panel6.Controls.Add(Me.Button38)
        Me.Panel6.Controls.Add(Me.Button39)
        Me.Panel6.Controls.Add(Me.Button40)
        Me.Panel6.Controls.Add(Me.Button41)
        Me.Panel6.Controls.Add(Me.Button42)
        Me.Panel6.Controls.Add(Me.Button43)
        Me.Panel6.Controls.Add(Me.Button44)
        Me.Panel6.Controls.Add(Me.Button45)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Location = New System.Drawing.Point(12, 290)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(690, 74)
        Me.Panel6.TabIndex = 54
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.White
        Me.Button31.Location = New System.Drawing.Point(648, 10)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(28, 24)
        Me.Button31.TabIndex = 18
        Me.Button31.Text = "14"
        Me.Button31.UseVisualStyleBackColor = False
        Me.Button31.Visible = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.White
        Me.Button32.Location = New System.Drawing.Point(614, 10)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(28, 24)
        Me.Button32.TabIndex = 17
        Me.Button32.Text = "13"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.White
        Me.Button33.Location = New System.Drawing.Point(580, 10)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(28, 24)
        Me.Button33.TabIndex = 16
        Me.Button33.Text = "12"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.White
        Me.Button34.Location = New System.Drawing.Point(546, 10)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(28, 24)
        Me.Button34.TabIndex = 15
        Me.Button34.Text = "11"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(512, 10)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(28, 24)
        Me.Button35.TabIndex = 14
        Me.Button35.Text = "10"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.White
        Me.Button36.Location = New System.Drawing.Point(478, 10)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(28, 24)
        Me.Button36.TabIndex = 13
        Me.Button36.Text = "9"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.White
        Me.Button37.Location = New System.Drawing.Point(444, 10)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(28, 24)
        Me.Button37.TabIndex = 12
        Me.Button37.Text = "8"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.White
        Me.Button38.Location = New System.Drawing.Point(410, 10)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(28, 24)
        Me.Button38.TabIndex = 11
        Me.Button38.Text = "7"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.White
        Me.Button39.Location = New System.Drawing.Point(376, 10)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(28, 24)
        Me.Button39.TabIndex = 10
        Me.Button39.Text = "6"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.White
        Me.Button40.Location = New System.Drawing.Point(342, 10)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(28, 24)
        Me.Button40.TabIndex = 9
        Me.Button40.Text = "5"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.White
        Me.Button41.Location = New System.Drawing.Point(308, 10)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(28, 24)
        Me.Button41.TabIndex = 8
        Me.Button41.Text = "4"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.White
        Me.Button42.Location = New System.Drawing.Point(274, 10)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(28, 24)
        Me.Button42.TabIndex = 7
        Me.Button42.Text = "3"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.White
        Me.Button43.Location = New System.Drawing.Point(240, 10)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(28, 24)
        Me.Button43.TabIndex = 6
        Me.Button43.Text = "2"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.White
        Me.Button44.Location = New System.Drawing.Point(206, 10)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(28, 24)
        Me.Button44.TabIndex = 5
        Me.Button44.Text = "1"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.White
        Me.Button45.Location = New System.Drawing.Point(172, 10)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(28, 24)
        Me.Button45.TabIndex = 4
        Me.Button45.Text = "0"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(8, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Antalet tvåor"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel7.Controls.Add(Me.PictureBox5)
        Me.Panel7.Controls.Add(Me.NumericUpDown5)
        Me.Panel7.Controls.Add(Me.DomainUpDown5)
        Me.Panel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel7.Location = New System.Drawing.Point(708, 370)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(276, 74)
        Me.Panel7.TabIndex = 57
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.Trash_Recyclebin_Empty_Closed
        Me.PictureBox5.Location = New System.Drawing.Point(222, 14)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(37, 34)
        Me.PictureBox5.TabIndex = 107
        Me.PictureBox5.TabStop = False
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown5.Location = New System.Drawing.Point(147, 14)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(69, 29)
        Me.NumericUpDown5.TabIndex = 1
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown5.Visible = False
        '
        'DomainUpDown5
        '
        Me.DomainUpDown5.BackColor = System.Drawing.Color.Tomato
        Me.DomainUpDown5.Enabled = False
        Me.DomainUpDown5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown5.Items.Add("Inaktiv")
        Me.DomainUpDown5.Items.Add("Aktiv")
        Me.DomainUpDown5.Items.Add("Grupp")
        Me.DomainUpDown5.Location = New System.Drawing.Point(12, 12)
        Me.DomainUpDown5.Name = "DomainUpDown5"
        Me.DomainUpDown5.ReadOnly = True
        Me.DomainUpDown5.Size = New System.Drawing.Size(128, 29)
        Me.DomainUpDown5.TabIndex = 0
        Me.DomainUpDown5.Text = "Inaktiv"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel8.Controls.Add(Me.Label20)
        Me.Panel8.Controls.Add(Me.Label21)
        Me.Panel8.Controls.Add(Me.Label22)
        Me.Panel8.Controls.Add(Me.CheckBox13)
        Me.Panel8.Controls.Add(Me.CheckBox14)
        Me.Panel8.Controls.Add(Me.CheckBox15)
        Me.Panel8.Controls.Add(Me.Button46)
        Me.Panel8.Controls.Add(Me.Button47)
        Me.Panel8.Controls.Add(Me.Button48)
        Me.Panel8.Controls.Add(Me.Button49)
        Me.Panel8.Controls.Add(Me.Button50)
        Me.Panel8.Controls.Add(Me.Button51)
        Me.Panel8.Controls.Add(Me.Button52)
        Me.Panel8.Controls.Add(Me.Button53)
        Me.Panel8.Controls.Add(Me.Button54)
        Me.Panel8.Controls.Add(Me.Button55)
        Me.Panel8.Controls.Add(Me.Button56)
        Me.Panel8.Controls.Add(Me.Button57)
        Me.Panel8.Controls.Add(Me.Button58)
        Me.Panel8.Controls.Add(Me.Button59)
        Me.Panel8.Controls.Add(Me.Button60)
        Me.Panel8.Controls.Add(Me.Label23)
        Me.Panel8.Location = New System.Drawing.Point(12, 370)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(690, 74)
        Me.Panel8.TabIndex = 56
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(274, 50)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(15, 16)
        Me.Label20.TabIndex = 29
        Me.Label20.Text = "2"
        Me.Label20.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(226, 50)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 16)
        Me.Label21.TabIndex = 28
        Me.Label21.Text = "X"
        Me.Label21.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(185, 50)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(15, 16)
        Me.Label22.TabIndex = 27
        Me.Label22.Text = "1"
        Me.Label22.Visible = False
        '
        'CheckBox13
        '
        Me.CheckBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox13.Location = New System.Drawing.Point(256, 49)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(16, 21)
        Me.CheckBox13.TabIndex = 26
        Me.CheckBox13.UseVisualStyleBackColor = True
        Me.CheckBox13.Visible = False
        '
        'CheckBox14
        '
        Me.CheckBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox14.Location = New System.Drawing.Point(212, 49)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(15, 21)
        Me.CheckBox14.TabIndex = 25
        Me.CheckBox14.UseVisualStyleBackColor = True
        Me.CheckBox14.Visible = False
        '
        'CheckBox15
        '
        Me.CheckBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox15.Location = New System.Drawing.Point(171, 49)
        Me.CheckBox15.Margin = New System.Windows.Forms.Padding(5)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(15, 21)
        Me.CheckBox15.TabIndex = 24
        Me.CheckBox15.UseVisualStyleBackColor = True
        Me.CheckBox15.Visible = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.White
        Me.Button46.Location = New System.Drawing.Point(648, 10)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(28, 24)
        Me.Button46.TabIndex = 18
        Me.Button46.Text = "14"
        Me.Button46.UseVisualStyleBackColor = False
        Me.Button46.Visible = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.White
        Me.Button47.Location = New System.Drawing.Point(614, 10)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(28, 24)
        Me.Button47.TabIndex = 17
        Me.Button47.Text = "13"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.White
        Me.Button48.Location = New System.Drawing.Point(580, 10)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(28, 24)
        Me.Button48.TabIndex = 16
        Me.Button48.Text = "12"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.White
        Me.Button49.Location = New System.Drawing.Point(546, 10)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(28, 24)
        Me.Button49.TabIndex = 15
        Me.Button49.Text = "11"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.White
        Me.Button50.Location = New System.Drawing.Point(512, 10)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(28, 24)
        Me.Button50.TabIndex = 14
        Me.Button50.Text = "10"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.White
        Me.Button51.Location = New System.Drawing.Point(478, 10)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(28, 24)
        Me.Button51.TabIndex = 13
        Me.Button51.Text = "9"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.White
        Me.Button52.Location = New System.Drawing.Point(444, 10)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(28, 24)
        Me.Button52.TabIndex = 12
        Me.Button52.Text = "8"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.White
        Me.Button53.Location = New System.Drawing.Point(410, 10)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(28, 24)
        Me.Button53.TabIndex = 11
        Me.Button53.Text = "7"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.White
        Me.Button54.Location = New System.Drawing.Point(376, 10)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(28, 24)
        Me.Button54.TabIndex = 10
        Me.Button54.Text = "6"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.White
        Me.Button55.Location = New System.Drawing.Point(342, 10)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(28, 24)
        Me.Button55.TabIndex = 9
        Me.Button55.Text = "5"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.White
        Me.Button56.Location = New System.Drawing.Point(308, 10)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(28, 24)
        Me.Button56.TabIndex = 8
        Me.Button56.Text = "4"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.White
        Me.Button57.Location = New System.Drawing.Point(274, 10)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(28, 24)
        Me.Button57.TabIndex = 7
        Me.Button57.Text = "3"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.White
        Me.Button58.Location = New System.Drawing.Point(240, 10)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(28, 24)
        Me.Button58.TabIndex = 6
        Me.Button58.Text = "2"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.White
        Me.Button59.Location = New System.Drawing.Point(206, 10)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(28, 24)
        Me.Button59.TabIndex = 5
        Me.Button59.Text = "1"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.White
        Me.Button60.Location = New System.Drawing.Point(172, 10)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(28, 24)
        Me.Button60.TabIndex = 4
        Me.Button60.Text = "0"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(8, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(81, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Antalet1/X/2"
        '
        'Form40
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SkyBlue
        Me.ClientSize = New System.Drawing.Size(996, 526)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form40"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form40"
        Me.Panel9.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label11 As Label
End Class
