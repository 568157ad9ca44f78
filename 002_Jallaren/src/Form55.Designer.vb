<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form55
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
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.DomainUpDown1 = New System.Windows.Forms.DomainUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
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
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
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
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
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
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel9.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel9.Controls.Add(Me.NumericUpDown1)
        Me.Panel9.Controls.Add(Me.DomainUpDown1)
        Me.Panel9.Location = New System.Drawing.Point(711, 56)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(207, 458)
        Me.Panel9.TabIndex = 73
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(112, 12)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(83, 29)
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
        Me.DomainUpDown1.Location = New System.Drawing.Point(13, 12)
        Me.DomainUpDown1.Name = "DomainUpDown1"
        Me.DomainUpDown1.ReadOnly = True
        Me.DomainUpDown1.Size = New System.Drawing.Size(93, 29)
        Me.DomainUpDown1.TabIndex = 0
        Me.DomainUpDown1.Text = "Inaktiv"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(925, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 32)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "-"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(711, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(207, 32)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "System nr:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Button16)
        Me.Panel1.Controls.Add(Me.Button17)
        Me.Panel1.Controls.Add(Me.Button18)
        Me.Panel1.Controls.Add(Me.Button19)
        Me.Panel1.Controls.Add(Me.Button20)
        Me.Panel1.Controls.Add(Me.Button21)
        Me.Panel1.Controls.Add(Me.Button22)
        Me.Panel1.Controls.Add(Me.Button23)
        Me.Panel1.Controls.Add(Me.Button24)
        Me.Panel1.Controls.Add(Me.Button25)
        Me.Panel1.Controls.Add(Me.Button26)
        Me.Panel1.Controls.Add(Me.Button27)
        Me.Panel1.Controls.Add(Me.Button28)
        Me.Panel1.Controls.Add(Me.Button29)
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Location = New System.Drawing.Point(207, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(498, 458)
        Me.Panel1.TabIndex = 69
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(444, 16)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Differens av antalet utips mellan Diffsystem och Utgångssystem"
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(493, 78)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(32, 24)
        Me.Button16.TabIndex = 35
        Me.Button16.Text = "-14"
        Me.Button16.UseVisualStyleBackColor = False
        Me.Button16.Visible = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(455, 78)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(32, 24)
        Me.Button17.TabIndex = 34
        Me.Button17.Text = "-13"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(421, 78)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(32, 24)
        Me.Button18.TabIndex = 33
        Me.Button18.Text = "-12"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(387, 78)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(32, 24)
        Me.Button19.TabIndex = 32
        Me.Button19.Text = "-11"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(353, 78)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(32, 24)
        Me.Button20.TabIndex = 31
        Me.Button20.Text = "-10"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(319, 78)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(32, 24)
        Me.Button21.TabIndex = 30
        Me.Button21.Text = "-9"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(285, 78)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(32, 24)
        Me.Button22.TabIndex = 29
        Me.Button22.Text = "-8"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(251, 78)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(32, 24)
        Me.Button23.TabIndex = 28
        Me.Button23.Text = "-7"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(217, 78)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(32, 24)
        Me.Button24.TabIndex = 27
        Me.Button24.Text = "-6"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(183, 78)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(32, 24)
        Me.Button25.TabIndex = 26
        Me.Button25.Text = "-5"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(149, 78)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(32, 24)
        Me.Button26.TabIndex = 25
        Me.Button26.Text = "-4"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(115, 78)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(32, 24)
        Me.Button27.TabIndex = 24
        Me.Button27.Text = "-3"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.White
        Me.Button28.Location = New System.Drawing.Point(81, 78)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(32, 24)
        Me.Button28.TabIndex = 23
        Me.Button28.Text = "-2"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(47, 78)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(32, 24)
        Me.Button29.TabIndex = 22
        Me.Button29.Text = "-1"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(494, 48)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(31, 24)
        Me.Button15.TabIndex = 18
        Me.Button15.Text = "14"
        Me.Button15.UseVisualStyleBackColor = False
        Me.Button15.Visible = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(456, 48)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(31, 24)
        Me.Button14.TabIndex = 17
        Me.Button14.Text = "13"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(422, 48)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(31, 24)
        Me.Button13.TabIndex = 16
        Me.Button13.Text = "12"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(388, 48)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(31, 24)
        Me.Button12.TabIndex = 15
        Me.Button12.Text = "11"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(354, 48)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(31, 24)
        Me.Button11.TabIndex = 14
        Me.Button11.Text = "10"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(320, 48)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(31, 24)
        Me.Button10.TabIndex = 13
        Me.Button10.Text = "9"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(286, 48)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(31, 24)
        Me.Button9.TabIndex = 12
        Me.Button9.Text = "8"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(252, 48)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(31, 24)
        Me.Button8.TabIndex = 11
        Me.Button8.Text = "7"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(218, 48)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(31, 24)
        Me.Button7.TabIndex = 10
        Me.Button7.Text = "6"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(184, 48)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(31, 24)
        Me.Button6.TabIndex = 9
        Me.Button6.Text = "5"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(150, 48)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(31, 24)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "4"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(116, 48)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(31, 24)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "3"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(82, 48)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(31, 24)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "2"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(48, 48)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(31, 24)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "1"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(13, 48)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(31, 24)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "0"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(693, 32)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "Utgångssystem - Teckendifferens"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Button106)
        Me.Panel2.Controls.Add(Me.Button107)
        Me.Panel2.Controls.Add(Me.Button108)
        Me.Panel2.Controls.Add(Me.Button109)
        Me.Panel2.Controls.Add(Me.Button110)
        Me.Panel2.Controls.Add(Me.Button111)
        Me.Panel2.Controls.Add(Me.Button112)
        Me.Panel2.Controls.Add(Me.Button113)
        Me.Panel2.Controls.Add(Me.Button114)
        Me.Panel2.Controls.Add(Me.Button115)
        Me.Panel2.Controls.Add(Me.Button116)
        Me.Panel2.Controls.Add(Me.Button117)
        Me.Panel2.Controls.Add(Me.Button118)
        Me.Panel2.Controls.Add(Me.Button119)
        Me.Panel2.Controls.Add(Me.Button87)
        Me.Panel2.Controls.Add(Me.Button86)
        Me.Panel2.Controls.Add(Me.Button85)
        Me.Panel2.Controls.Add(Me.Button30)
        Me.Panel2.Controls.Add(Me.Button31)
        Me.Panel2.Controls.Add(Me.Button32)
        Me.Panel2.Controls.Add(Me.Button33)
        Me.Panel2.Controls.Add(Me.Button34)
        Me.Panel2.Controls.Add(Me.Button35)
        Me.Panel2.Controls.Add(Me.Button36)
        Me.Panel2.Controls.Add(Me.Button37)
        Me.Panel2.Controls.Add(Me.Button38)
        Me.Panel2.Controls.Add(Me.Button39)
        Me.Panel2.Controls.Add(Me.Button40)
        Me.Panel2.Controls.Add(Me.Button41)
        Me.Panel2.Controls.Add(Me.Button42)
        Me.Panel2.Controls.Add(Me.Button43)
        Me.Panel2.Controls.Add(Me.Button44)
        Me.Panel2.Controls.Add(Me.Button45)
        Me.Panel2.Controls.Add(Me.Button46)
        Me.Panel2.Controls.Add(Me.Button47)
        Me.Panel2.Controls.Add(Me.Button48)
        Me.Panel2.Controls.Add(Me.Button49)
        Me.Panel2.Controls.Add(Me.Button50)
        Me.Panel2.Controls.Add(Me.Button51)
        Me.Panel2.Controls.Add(Me.Button52)
        Me.Panel2.Controls.Add(Me.Button53)
        Me.Panel2.Controls.Add(Me.Button54)
        Me.Panel2.Controls.Add(Me.Button55)
        Me.Panel2.Controls.Add(Me.Button56)
        Me.Panel2.Controls.Add(Me.Button57)
        Me.Panel2.Controls.Add(Me.Button58)
        Me.Panel2.Controls.Add(Me.Button59)
        Me.Panel2.Controls.Add(Me.Button60)
        Me.Panel2.Controls.Add(Me.Button61)
        Me.Panel2.Controls.Add(Me.Button62)
        Me.Panel2.Controls.Add(Me.Button63)
        Me.Panel2.Controls.Add(Me.Button64)
        Me.Panel2.Controls.Add(Me.Button65)
        Me.Panel2.Controls.Add(Me.Button66)
        Me.Panel2.Controls.Add(Me.Button67)
        Me.Panel2.Controls.Add(Me.Button68)
        Me.Panel2.Controls.Add(Me.Button69)
        Me.Panel2.Controls.Add(Me.Button70)
        Me.Panel2.Controls.Add(Me.Button71)
        Me.Panel2.Location = New System.Drawing.Point(12, 56)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(189, 458)
        Me.Panel2.TabIndex = 72
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(15, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(156, 32)
        Me.Label2.TabIndex = 166
        Me.Label2.Text = "Diffsystem"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button106
        '
        Me.Button106.BackColor = System.Drawing.Color.White
        Me.Button106.Location = New System.Drawing.Point(20, 411)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(31, 24)
        Me.Button106.TabIndex = 165
        Me.Button106.Text = "14"
        Me.Button106.UseVisualStyleBackColor = False
        Me.Button106.Visible = False
        '
        'Button107
        '
        Me.Button107.BackColor = System.Drawing.Color.White
        Me.Button107.Location = New System.Drawing.Point(20, 386)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(31, 24)
        Me.Button107.TabIndex = 164
        Me.Button107.Text = "13"
        Me.Button107.UseVisualStyleBackColor = False
        '
        'Button108
        '
        Me.Button108.BackColor = System.Drawing.Color.White
        Me.Button108.Location = New System.Drawing.Point(20, 361)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(31, 24)
        Me.Button108.TabIndex = 163
        Me.Button108.Text = "12"
        Me.Button108.UseVisualStyleBackColor = False
        '
        'Button109
        '
        Me.Button109.BackColor = System.Drawing.Color.White
        Me.Button109.Location = New System.Drawing.Point(20, 336)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(31, 24)
        Me.Button109.TabIndex = 162
        Me.Button109.Text = "11"
        Me.Button109.UseVisualStyleBackColor = False
        '
        'Button110
        '
        Me.Button110.BackColor = System.Drawing.Color.White
        Me.Button110.Location = New System.Drawing.Point(20, 311)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(31, 24)
        Me.Button110.TabIndex = 161
        Me.Button110.Text = "10"
        Me.Button110.UseVisualStyleBackColor = False
        '
        'Button111
        '
        Me.Button111.BackColor = System.Drawing.Color.White
        Me.Button111.Location = New System.Drawing.Point(20, 286)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(31, 24)
        Me.Button111.TabIndex = 160
        Me.Button111.Text = "9"
        Me.Button111.UseVisualStyleBackColor = False
        '
        'Button112
        '
        Me.Button112.BackColor = System.Drawing.Color.White
        Me.Button112.Location = New System.Drawing.Point(20, 261)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(31, 24)
        Me.Button112.TabIndex = 159
        Me.Button112.Text = "8"
        Me.Button112.UseVisualStyleBackColor = False
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.White
        Me.Button113.Location = New System.Drawing.Point(20, 236)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(31, 24)
        Me.Button113.TabIndex = 158
        Me.Button113.Text = "7"
        Me.Button113.UseVisualStyleBackColor = False
        '
        'Button114
        '
        Me.Button114.BackColor = System.Drawing.Color.White
        Me.Button114.Location = New System.Drawing.Point(20, 211)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(31, 24)
        Me.Button114.TabIndex = 157
        Me.Button114.Text = "6"
        Me.Button114.UseVisualStyleBackColor = False
        '
        'Button115
        '
        Me.Button115.BackColor = System.Drawing.Color.White
        Me.Button115.Location = New System.Drawing.Point(20, 186)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(31, 24)
        Me.Button115.TabIndex = 156
        Me.Button115.Text = "5"
        Me.Button115.UseVisualStyleBackColor = False
        '
        'Button116
        '
        Me.Button116.BackColor = System.Drawing.Color.White
        Me.Button116.Location = New System.Drawing.Point(20, 161)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(31, 24)
        Me.Button116.TabIndex = 155
        Me.Button116.Text = "4"
        Me.Button116.UseVisualStyleBackColor = False
        '
        'Button117
        '
        Me.Button117.BackColor = System.Drawing.Color.White
        Me.Button117.Location = New System.Drawing.Point(20, 136)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(31, 24)
        Me.Button117.TabIndex = 154
        Me.Button117.Text = "3"
        Me.Button117.UseVisualStyleBackColor = False
        '
        'Button118
        '
        Me.Button118.BackColor = System.Drawing.Color.White
        Me.Button118.Location = New System.Drawing.Point(20, 111)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(31, 24)
        Me.Button118.TabIndex = 153
        Me.Button118.Text = "2"
        Me.Button118.UseVisualStyleBackColor = False
        '
        'Button119
        '
        Me.Button119.BackColor = System.Drawing.Color.White
        Me.Button119.Location = New System.Drawing.Point(20, 86)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(31, 24)
        Me.Button119.TabIndex = 152
        Me.Button119.Text = "1"
        Me.Button119.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.White
        Me.Button87.Location = New System.Drawing.Point(140, 56)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(31, 24)
        Me.Button87.TabIndex = 151
        Me.Button87.Text = "2"
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.White
        Me.Button86.Location = New System.Drawing.Point(103, 56)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(31, 24)
        Me.Button86.TabIndex = 150
        Me.Button86.Text = "X"
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.White
        Me.Button85.Location = New System.Drawing.Point(66, 56)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(31, 24)
        Me.Button85.TabIndex = 149
        Me.Button85.Text = "1"
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(140, 411)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(31, 24)
        Me.Button30.TabIndex = 148
        Me.Button30.Text = "2"
        Me.Button30.UseVisualStyleBackColor = False
        Me.Button30.Visible = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.White
        Me.Button31.Location = New System.Drawing.Point(140, 386)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(31, 24)
        Me.Button31.TabIndex = 147
        Me.Button31.Text = "2"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.White
        Me.Button32.Location = New System.Drawing.Point(140, 361)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(31, 24)
        Me.Button32.TabIndex = 146
        Me.Button32.Text = "2"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.White
        Me.Button33.Location = New System.Drawing.Point(140, 336)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(31, 24)
        Me.Button33.TabIndex = 145
        Me.Button33.Text = "2"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.White
        Me.Button34.Location = New System.Drawing.Point(140, 311)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(31, 24)
        Me.Button34.TabIndex = 144
        Me.Button34.Text = "2"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(140, 286)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(31, 24)
        Me.Button35.TabIndex = 143
        Me.Button35.Text = "2"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.White
        Me.Button36.Location = New System.Drawing.Point(140, 261)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(31, 24)
        Me.Button36.TabIndex = 142
        Me.Button36.Text = "2"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.White
        Me.Button37.Location = New System.Drawing.Point(140, 236)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(31, 24)
        Me.Button37.TabIndex = 141
        Me.Button37.Text = "2"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.White
        Me.Button38.Location = New System.Drawing.Point(140, 211)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(31, 24)
        Me.Button38.TabIndex = 140
        Me.Button38.Text = "2"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.White
        Me.Button39.Location = New System.Drawing.Point(140, 186)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(31, 24)
        Me.Button39.TabIndex = 139
        Me.Button39.Text = "2"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.White
        Me.Button40.Location = New System.Drawing.Point(140, 161)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(31, 24)
        Me.Button40.TabIndex = 138
        Me.Button40.Text = "2"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.White
        Me.Button41.Location = New System.Drawing.Point(140, 136)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(31, 24)
        Me.Button41.TabIndex = 137
        Me.Button41.Text = "2"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.White
        Me.Button42.Location = New System.Drawing.Point(140, 111)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(31, 24)
        Me.Button42.TabIndex = 136
        Me.Button42.Text = "2"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.White
        Me.Button43.Location = New System.Drawing.Point(140, 86)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(31, 24)
        Me.Button43.TabIndex = 135
        Me.Button43.Text = "2"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.White
        Me.Button44.Location = New System.Drawing.Point(103, 411)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(31, 24)
        Me.Button44.TabIndex = 134
        Me.Button44.Text = "X"
        Me.Button44.UseVisualStyleBackColor = False
        Me.Button44.Visible = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.White
        Me.Button45.Location = New System.Drawing.Point(103, 386)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(31, 24)
        Me.Button45.TabIndex = 133
        Me.Button45.Text = "X"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.White
        Me.Button46.Location = New System.Drawing.Point(103, 361)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(31, 24)
        Me.Button46.TabIndex = 132
        Me.Button46.Text = "X"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.White
        Me.Button47.Location = New System.Drawing.Point(103, 336)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(31, 24)
        Me.Button47.TabIndex = 131
        Me.Button47.Text = "X"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.White
        Me.Button48.Location = New System.Drawing.Point(103, 311)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(31, 24)
        Me.Button48.TabIndex = 130
        Me.Button48.Text = "X"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.White
        Me.Button49.Location = New System.Drawing.Point(103, 286)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(31, 24)
        Me.Button49.TabIndex = 129
        Me.Button49.Text = "X"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.White
        Me.Button50.Location = New System.Drawing.Point(103, 261)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(31, 24)
        Me.Button50.TabIndex = 128
        Me.Button50.Text = "X"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.White
        Me.Button51.Location = New System.Drawing.Point(103, 236)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(31, 24)
        Me.Button51.TabIndex = 127
        Me.Button51.Text = "X"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.White
        Me.Button52.Location = New System.Drawing.Point(103, 211)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(31, 24)
        Me.Button52.TabIndex = 126
        Me.Button52.Text = "X"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.White
        Me.Button53.Location = New System.Drawing.Point(103, 186)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(31, 24)
        Me.Button53.TabIndex = 125
        Me.Button53.Text = "X"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.White
        Me.Button54.Location = New System.Drawing.Point(103, 161)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(31, 24)
        Me.Button54.TabIndex = 124
        Me.Button54.Text = "X"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.White
        Me.Button55.Location = New System.Drawing.Point(103, 136)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(31, 24)
        Me.Button55.TabIndex = 123
        Me.Button55.Text = "X"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.White
        Me.Button56.Location = New System.Drawing.Point(103, 111)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(31, 24)
        Me.Button56.TabIndex = 122
        Me.Button56.Text = "X"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.White
        Me.Button57.Location = New System.Drawing.Point(103, 86)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(31, 24)
        Me.Button57.TabIndex = 121
        Me.Button57.Text = "X"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.White
        Me.Button58.Location = New System.Drawing.Point(66, 411)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(31, 24)
        Me.Button58.TabIndex = 120
        Me.Button58.Text = "1"
        Me.Button58.UseVisualStyleBackColor = False
        Me.Button58.Visible = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.White
        Me.Button59.Location = New System.Drawing.Point(66, 386)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(31, 24)
        Me.Button59.TabIndex = 119
        Me.Button59.Text = "1"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.White
        Me.Button60.Location = New System.Drawing.Point(66, 361)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(31, 24)
        Me.Button60.TabIndex = 118
        Me.Button60.Text = "1"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.White
        Me.Button61.Location = New System.Drawing.Point(66, 336)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(31, 24)
        Me.Button61.TabIndex = 117
        Me.Button61.Text = "1"
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.White
        Me.Button62.Location = New System.Drawing.Point(66, 311)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(31, 24)
        Me.Button62.TabIndex = 116
        Me.Button62.Text = "1"
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.White
        Me.Button63.Location = New System.Drawing.Point(66, 286)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(31, 24)
        Me.Button63.TabIndex = 115
        Me.Button63.Text = "1"
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.White
        Me.Button64.Location = New System.Drawing.Point(66, 261)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(31, 24)
        Me.Button64.TabIndex = 114
        Me.Button64.Text = "1"
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.White
        Me.Button65.Location = New System.Drawing.Point(66, 236)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(31, 24)
        Me.Button65.TabIndex = 113
        Me.Button65.Text = "1"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.White
        Me.Button66.Location = New System.Drawing.Point(66, 211)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(31, 24)
        Me.Button66.TabIndex = 112
        Me.Button66.Text = "1"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.White
        Me.Button67.Location = New System.Drawing.Point(66, 186)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(31, 24)
        Me.Button67.TabIndex = 111
        Me.Button67.Text = "1"
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.White
        Me.Button68.Location = New System.Drawing.Point(66, 161)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(31, 24)
        Me.Button68.TabIndex = 110
        Me.Button68.Text = "1"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.White
        Me.Button69.Location = New System.Drawing.Point(66, 136)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(31, 24)
        Me.Button69.TabIndex = 109
        Me.Button69.Text = "1"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.White
        Me.Button70.Location = New System.Drawing.Point(66, 111)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(31, 24)
        Me.Button70.TabIndex = 108
        Me.Button70.Text = "1"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.White
        Me.Button71.Location = New System.Drawing.Point(66, 86)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(31, 24)
        Me.Button71.TabIndex = 107
        Me.Button71.Text = "1"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Panel3.Controls.Add(Me.PictureBox2)
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Location = New System.Drawing.Point(925, 56)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(59, 459)
        Me.Panel3.TabIndex = 216
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Trash_Recyclebin_Empty_Closed
        Me.PictureBox2.Location = New System.Drawing.Point(16, 45)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(31, 31)
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.th__1_
        Me.PictureBox1.Location = New System.Drawing.Point(8, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(43, 27)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Form55
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SkyBlue
        Me.ClientSize = New System.Drawing.Size(996, 526)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form55"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form55"
        Me.Panel9.ResumeLayout(False)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel9 As Panel
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents DomainUpDown1 As DomainUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button16 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents Button25 As Button
    Friend WithEvents Button26 As Button
    Friend WithEvents Button27 As Button
    Friend WithEvents Button28 As Button
    Friend WithEvents Button29 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Button106 As Button
    Friend WithEvents Button107 As Button
    Friend WithEvents Button108 As Button
    Friend WithEvents Button109 As Button
    Friend WithEvents Button110 As Button
    Friend WithEvents Button111 As Button
    Friend WithEvents Button112 As Button
    Friend WithEvents Button113 As Button
    Friend WithEvents Button114 As Button
    Friend WithEvents Button115 As Button
    Friend WithEvents Button116 As Button
    Friend WithEvents Button117 As Button
    Friend WithEvents Button118 As Button
    Friend WithEvents Button119 As Button
    Friend WithEvents Button87 As Button
    Friend WithEvents Button86 As Button
    Friend WithEvents Button85 As Button
    Friend WithEvents Button30 As Button
    Friend WithEvents Button31 As Button
    Friend WithEvents Button32 As Button
    Friend WithEvents Button33 As Button
    Friend WithEvents Button34 As Button
    Friend WithEvents Button35 As Button
    Friend WithEvents Button36 As Button
    Friend WithEvents Button37 As Button
    Friend WithEvents Button38 As Button
    Friend WithEvents Button39 As Button
    Friend WithEvents Button40 As Button
    Friend WithEvents Button41 As Button
    Friend WithEvents Button42 As Button
    Friend WithEvents Button43 As Button
    Friend WithEvents Button44 As Button
    Friend WithEvents Button45 As Button
    Friend WithEvents Button46 As Button
    Friend WithEvents Button47 As Button
    Friend WithEvents Button48 As Button
    Friend WithEvents Button49 As Button
    Friend WithEvents Button50 As Button
    Friend WithEvents Button51 As Button
    Friend WithEvents Button52 As Button
    Friend WithEvents Button53 As Button
    Friend WithEvents Button54 As Button
    Friend WithEvents Button55 As Button
    Friend WithEvents Button56 As Button
    Friend WithEvents Button57 As Button
    Friend WithEvents Button58 As Button
    Friend WithEvents Button59 As Button
    Friend WithEvents Button60 As Button
    Friend WithEvents Button61 As Button
    Friend WithEvents Button62 As Button
    Friend WithEvents Button63 As Button
    Friend WithEvents Button64 As Button
    Friend WithEvents Button65 As Button
    Friend WithEvents Button66 As Button
    Friend WithEvents Button67 As Button
    Friend WithEvents Button68 As Button
    Friend WithEvents Button69 As Button
    Friend WithEvents Button70 As Button
    Friend WithEvents Button71 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
End Class
