<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form41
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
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
        Me.DomainUpDown1 = New System.Windows.Forms.DomainUpDown()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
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
        Me.DomainUpDown2 = New System.Windows.Forms.DomainUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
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
        Me.DomainUpDown3 = New System.Windows.Forms.DomainUpDown()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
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
        Me.DomainUpDown4 = New System.Windows.Forms.DomainUpDown()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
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
        Me.DomainUpDown5 = New System.Windows.Forms.DomainUpDown()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(10, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Följder i utgångssystemet"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Längsta följd"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(10, 50)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(28, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "0"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(40, 50)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(28, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "1"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(70, 50)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(28, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "2"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(100, 50)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(28, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "3"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(130, 50)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(28, 23)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "4"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(160, 50)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(28, 23)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "5"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(190, 50)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(28, 23)
        Me.Button7.TabIndex = 8
        Me.Button7.Text = "6"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(220, 50)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(28, 23)
        Me.Button8.TabIndex = 9
        Me.Button8.Text = "7"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(250, 50)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(28, 23)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "8"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(280, 50)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(28, 23)
        Me.Button10.TabIndex = 11
        Me.Button10.Text = "9"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(310, 50)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(28, 23)
        Me.Button11.TabIndex = 12
        Me.Button11.Text = "10"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(340, 50)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(28, 23)
        Me.Button12.TabIndex = 13
        Me.Button12.Text = "11"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(370, 50)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(28, 23)
        Me.Button13.TabIndex = 14
        Me.Button13.Text = "12"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(400, 50)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(28, 23)
        Me.Button14.TabIndex = 15
        Me.Button14.Text = "13"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'DomainUpDown1
        '
        Me.DomainUpDown1.Items.Add("Grupp")
        Me.DomainUpDown1.Items.Add("Aktiv")
        Me.DomainUpDown1.Items.Add("Inaktiv")
        Me.DomainUpDown1.BackColor = System.Drawing.Color.Tomato
        Me.DomainUpDown1.Enabled = False
        Me.DomainUpDown1.Location = New System.Drawing.Point(440, 50)
        Me.DomainUpDown1.Name = "DomainUpDown1"
        Me.DomainUpDown1.Size = New System.Drawing.Size(80, 20)
        Me.DomainUpDown1.TabIndex = 16
        Me.DomainUpDown1.Text = "Inaktiv"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown1.Visible = False
        Me.NumericUpDown1.Location = New System.Drawing.Point(525, 50)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(45, 20)
        Me.NumericUpDown1.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 16)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Längsta följd ettor"
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(10, 110)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(28, 23)
        Me.Button15.TabIndex = 19
        Me.Button15.Text = "0"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(40, 110)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(28, 23)
        Me.Button16.TabIndex = 20
        Me.Button16.Text = "1"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(70, 110)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(28, 23)
        Me.Button17.TabIndex = 21
        Me.Button17.Text = "2"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(100, 110)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(28, 23)
        Me.Button18.TabIndex = 22
        Me.Button18.Text = "3"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(130, 110)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(28, 23)
        Me.Button19.TabIndex = 23
        Me.Button19.Text = "4"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(160, 110)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(28, 23)
        Me.Button20.TabIndex = 24
        Me.Button20.Text = "5"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(190, 110)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(28, 23)
        Me.Button21.TabIndex = 25
        Me.Button21.Text = "6"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(220, 110)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(28, 23)
        Me.Button22.TabIndex = 26
        Me.Button22.Text = "7"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(250, 110)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(28, 23)
        Me.Button23.TabIndex = 27
        Me.Button23.Text = "8"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(280, 110)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(28, 23)
        Me.Button24.TabIndex = 28
        Me.Button24.Text = "9"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(310, 110)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(28, 23)
        Me.Button25.TabIndex = 29
        Me.Button25.Text = "10"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(340, 110)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(28, 23)
        Me.Button26.TabIndex = 30
        Me.Button26.Text = "11"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(370, 110)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(28, 23)
        Me.Button27.TabIndex = 31
        Me.Button27.Text = "12"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.White
        Me.Button28.Location = New System.Drawing.Point(400, 110)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(28, 23)
        Me.Button28.TabIndex = 32
        Me.Button28.Text = "13"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'DomainUpDown2
        '
        Me.DomainUpDown2.Items.Add("Grupp")
        Me.DomainUpDown2.Items.Add("Aktiv")
        Me.DomainUpDown2.Items.Add("Inaktiv")
        Me.DomainUpDown2.BackColor = System.Drawing.Color.Tomato
        Me.DomainUpDown2.Enabled = False
        Me.DomainUpDown2.Location = New System.Drawing.Point(440, 110)
        Me.DomainUpDown2.Name = "DomainUpDown2"
        Me.DomainUpDown2.Size = New System.Drawing.Size(80, 20)
        Me.DomainUpDown2.TabIndex = 33
        Me.DomainUpDown2.Text = "Inaktiv"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown2.Visible = False
        Me.NumericUpDown2.Location = New System.Drawing.Point(525, 110)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(45, 20)
        Me.NumericUpDown2.TabIndex = 34
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 150)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 16)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Längsta följd kryss"
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(10, 170)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(28, 23)
        Me.Button29.TabIndex = 36
        Me.Button29.Text = "0"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(40, 170)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(28, 23)
        Me.Button30.TabIndex = 37
        Me.Button30.Text = "1"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.White
        Me.Button31.Location = New System.Drawing.Point(70, 170)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(28, 23)
        Me.Button31.TabIndex = 38
        Me.Button31.Text = "2"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.White
        Me.Button32.Location = New System.Drawing.Point(100, 170)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(28, 23)
        Me.Button32.TabIndex = 39
        Me.Button32.Text = "3"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.White
        Me.Button33.Location = New System.Drawing.Point(130, 170)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(28, 23)
        Me.Button33.TabIndex = 40
        Me.Button33.Text = "4"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.White
        Me.Button34.Location = New System.Drawing.Point(160, 170)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(28, 23)
        Me.Button34.TabIndex = 41
        Me.Button34.Text = "5"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(190, 170)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(28, 23)
        Me.Button35.TabIndex = 42
        Me.Button35.Text = "6"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.White
        Me.Button36.Location = New System.Drawing.Point(220, 170)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(28, 23)
        Me.Button36.TabIndex = 43
        Me.Button36.Text = "7"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.White
        Me.Button37.Location = New System.Drawing.Point(250, 170)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(28, 23)
        Me.Button37.TabIndex = 44
        Me.Button37.Text = "8"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.White
        Me.Button38.Location = New System.Drawing.Point(280, 170)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(28, 23)
        Me.Button38.TabIndex = 45
        Me.Button38.Text = "9"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.White
        Me.Button39.Location = New System.Drawing.Point(310, 170)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(28, 23)
        Me.Button39.TabIndex = 46
        Me.Button39.Text = "10"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.White
        Me.Button40.Location = New System.Drawing.Point(340, 170)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(28, 23)
        Me.Button40.TabIndex = 47
        Me.Button40.Text = "11"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.White
        Me.Button41.Location = New System.Drawing.Point(370, 170)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(28, 23)
        Me.Button41.TabIndex = 48
        Me.Button41.Text = "12"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.White
        Me.Button42.Location = New System.Drawing.Point(400, 170)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(28, 23)
        Me.Button42.TabIndex = 49
        Me.Button42.Text = "13"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'DomainUpDown3
        '
        Me.DomainUpDown3.Items.Add("Grupp")
        Me.DomainUpDown3.Items.Add("Aktiv")
        Me.DomainUpDown3.Items.Add("Inaktiv")
        Me.DomainUpDown3.BackColor = System.Drawing.Color.Tomato
        Me.DomainUpDown3.Enabled = False
        Me.DomainUpDown3.Location = New System.Drawing.Point(440, 170)
        Me.DomainUpDown3.Name = "DomainUpDown3"
        Me.DomainUpDown3.Size = New System.Drawing.Size(80, 20)
        Me.DomainUpDown3.TabIndex = 50
        Me.DomainUpDown3.Text = "Inaktiv"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown3.Visible = False
        Me.NumericUpDown3.Location = New System.Drawing.Point(525, 170)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(45, 20)
        Me.NumericUpDown3.TabIndex = 51
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 210)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 16)
        Me.Label4.TabIndex = 52
        Me.Label4.Text = "Längsta följd tvåor"
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.White
        Me.Button43.Location = New System.Drawing.Point(10, 230)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(28, 23)
        Me.Button43.TabIndex = 53
        Me.Button43.Text = "0"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.White
        Me.Button44.Location = New System.Drawing.Point(40, 230)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(28, 23)
        Me.Button44.TabIndex = 54
        Me.Button44.Text = "1"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.White
        Me.Button45.Location = New System.Drawing.Point(70, 230)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(28, 23)
        Me.Button45.TabIndex = 55
        Me.Button45.Text = "2"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.White
        Me.Button46.Location = New System.Drawing.Point(100, 230)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(28, 23)
        Me.Button46.TabIndex = 56
        Me.Button46.Text = "3"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.White
        Me.Button47.Location = New System.Drawing.Point(130, 230)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(28, 23)
        Me.Button47.TabIndex = 57
        Me.Button47.Text = "4"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.White
        Me.Button48.Location = New System.Drawing.Point(160, 230)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(28, 23)
        Me.Button48.TabIndex = 58
        Me.Button48.Text = "5"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.White
        Me.Button49.Location = New System.Drawing.Point(190, 230)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(28, 23)
        Me.Button49.TabIndex = 59
        Me.Button49.Text = "6"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.White
        Me.Button50.Location = New System.Drawing.Point(220, 230)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(28, 23)
        Me.Button50.TabIndex = 60
        Me.Button50.Text = "7"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.White
        Me.Button51.Location = New System.Drawing.Point(250, 230)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(28, 23)
        Me.Button51.TabIndex = 61
        Me.Button51.Text = "8"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.White
        Me.Button52.Location = New System.Drawing.Point(280, 230)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(28, 23)
        Me.Button52.TabIndex = 62
        Me.Button52.Text = "9"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.White
        Me.Button53.Location = New System.Drawing.Point(310, 230)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(28, 23)
        Me.Button53.TabIndex = 63
        Me.Button53.Text = "10"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.White
        Me.Button54.Location = New System.Drawing.Point(340, 230)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(28, 23)
        Me.Button54.TabIndex = 64
        Me.Button54.Text = "11"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.White
        Me.Button55.Location = New System.Drawing.Point(370, 230)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(28, 23)
        Me.Button55.TabIndex = 65
        Me.Button55.Text = "12"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.White
        Me.Button56.Location = New System.Drawing.Point(400, 230)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(28, 23)
        Me.Button56.TabIndex = 66
        Me.Button56.Text = "13"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'DomainUpDown4
        '
        Me.DomainUpDown4.Items.Add("Grupp")
        Me.DomainUpDown4.Items.Add("Aktiv")
        Me.DomainUpDown4.Items.Add("Inaktiv")
        Me.DomainUpDown4.BackColor = System.Drawing.Color.Tomato
        Me.DomainUpDown4.Enabled = False
        Me.DomainUpDown4.Location = New System.Drawing.Point(440, 230)
        Me.DomainUpDown4.Name = "DomainUpDown4"
        Me.DomainUpDown4.Size = New System.Drawing.Size(80, 20)
        Me.DomainUpDown4.TabIndex = 67
        Me.DomainUpDown4.Text = "Inaktiv"
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown4.Visible = False
        Me.NumericUpDown4.Location = New System.Drawing.Point(525, 230)
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(45, 20)
        Me.NumericUpDown4.TabIndex = 68
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 270)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 16)
        Me.Label5.TabIndex = 69
        Me.Label5.Text = "Längsta följd 1X2"
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.White
        Me.Button57.Location = New System.Drawing.Point(10, 290)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(28, 23)
        Me.Button57.TabIndex = 70
        Me.Button57.Text = "0"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.White
        Me.Button58.Location = New System.Drawing.Point(40, 290)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(28, 23)
        Me.Button58.TabIndex = 71
        Me.Button58.Text = "1"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.White
        Me.Button59.Location = New System.Drawing.Point(70, 290)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(28, 23)
        Me.Button59.TabIndex = 72
        Me.Button59.Text = "2"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.White
        Me.Button60.Location = New System.Drawing.Point(100, 290)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(28, 23)
        Me.Button60.TabIndex = 73
        Me.Button60.Text = "3"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.White
        Me.Button61.Location = New System.Drawing.Point(130, 290)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(28, 23)
        Me.Button61.TabIndex = 74
        Me.Button61.Text = "4"
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.White
        Me.Button62.Location = New System.Drawing.Point(160, 290)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(28, 23)
        Me.Button62.TabIndex = 75
        Me.Button62.Text = "5"
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.White
        Me.Button63.Location = New System.Drawing.Point(190, 290)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(28, 23)
        Me.Button63.TabIndex = 76
        Me.Button63.Text = "6"
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.White
        Me.Button64.Location = New System.Drawing.Point(220, 290)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(28, 23)
        Me.Button64.TabIndex = 77
        Me.Button64.Text = "7"
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.White
        Me.Button65.Location = New System.Drawing.Point(250, 290)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(28, 23)
        Me.Button65.TabIndex = 78
        Me.Button65.Text = "8"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.White
        Me.Button66.Location = New System.Drawing.Point(280, 290)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(28, 23)
        Me.Button66.TabIndex = 79
        Me.Button66.Text = "9"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.White
        Me.Button67.Location = New System.Drawing.Point(310, 290)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(28, 23)
        Me.Button67.TabIndex = 80
        Me.Button67.Text = "10"
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.White
        Me.Button68.Location = New System.Drawing.Point(340, 290)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(28, 23)
        Me.Button68.TabIndex = 81
        Me.Button68.Text = "11"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.White
        Me.Button69.Location = New System.Drawing.Point(370, 290)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(28, 23)
        Me.Button69.TabIndex = 82
        Me.Button69.Text = "12"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.White
        Me.Button70.Location = New System.Drawing.Point(400, 290)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(28, 23)
        Me.Button70.TabIndex = 83
        Me.Button70.Text = "13"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'DomainUpDown5
        '
        Me.DomainUpDown5.Items.Add("Grupp")
        Me.DomainUpDown5.Items.Add("Aktiv")
        Me.DomainUpDown5.Items.Add("Inaktiv")
        Me.DomainUpDown5.BackColor = System.Drawing.Color.Tomato
        Me.DomainUpDown5.Enabled = False
        Me.DomainUpDown5.Location = New System.Drawing.Point(440, 290)
        Me.DomainUpDown5.Name = "DomainUpDown5"
        Me.DomainUpDown5.Size = New System.Drawing.Size(80, 20)
        Me.DomainUpDown5.TabIndex = 84
        Me.DomainUpDown5.Text = "Inaktiv"
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown5.Visible = False
        Me.NumericUpDown5.Location = New System.Drawing.Point(525, 290)
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(45, 20)
        Me.NumericUpDown5.TabIndex = 85
        '
        'Form41
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(580, 330)
        Me.Controls.Add(Me.NumericUpDown5)
        Me.Controls.Add(Me.DomainUpDown5)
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
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.NumericUpDown4)
        Me.Controls.Add(Me.DomainUpDown4)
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
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Controls.Add(Me.DomainUpDown3)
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
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.DomainUpDown2)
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
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.DomainUpDown1)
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
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form41"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Följder utgångssystem"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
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
    Friend WithEvents DomainUpDown1 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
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
    Friend WithEvents DomainUpDown2 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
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
    Friend WithEvents DomainUpDown3 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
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
    Friend WithEvents DomainUpDown4 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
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
    Friend WithEvents DomainUpDown5 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
End Class
