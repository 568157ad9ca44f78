<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form12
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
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
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DataView1 = New System.Data.DataView()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Location = New System.Drawing.Point(12, 55)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(216, 458)
        Me.Panel1.TabIndex = 0
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(15, 46)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(186, 368)
        Me.ListBox1.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(164, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(37, 20)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(15, 15)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(143, 20)
        Me.TextBox1.TabIndex = 0
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(102, 429)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(99, 21)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Radera markerad"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(14, 429)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 22)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Radera alla"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel2.Controls.Add(Me.Button56)
        Me.Panel2.Controls.Add(Me.Button54)
        Me.Panel2.Controls.Add(Me.Button55)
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
        Me.Panel2.Size = New System.Drawing.Size(451, 459)
        Me.Panel2.TabIndex = 1
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(210, 429)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(139, 21)
        Me.Button56.TabIndex = 6
        Me.Button56.Text = "Spara sekvensfil"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.White
        Me.Button54.Location = New System.Drawing.Point(371, 134)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(34, 24)
        Me.Button54.TabIndex = 55
        Me.Button54.Text = "50"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(65, 429)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(139, 21)
        Me.Button55.TabIndex = 5
        Me.Button55.Text = "Ladda upp sekvensfil"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.White
        Me.Button53.Location = New System.Drawing.Point(337, 134)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(34, 24)
        Me.Button53.TabIndex = 54
        Me.Button53.Text = "49"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.White
        Me.Button52.Location = New System.Drawing.Point(303, 135)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(34, 24)
        Me.Button52.TabIndex = 53
        Me.Button52.Text = "48"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.White
        Me.Button51.Location = New System.Drawing.Point(269, 135)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(34, 24)
        Me.Button51.TabIndex = 52
        Me.Button51.Text = "47"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.White
        Me.Button50.Location = New System.Drawing.Point(235, 135)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(34, 24)
        Me.Button50.TabIndex = 51
        Me.Button50.Text = "46"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.White
        Me.Button49.Location = New System.Drawing.Point(201, 135)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(34, 24)
        Me.Button49.TabIndex = 50
        Me.Button49.Text = "45"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.White
        Me.Button48.Location = New System.Drawing.Point(167, 135)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(34, 24)
        Me.Button48.TabIndex = 49
        Me.Button48.Text = "44"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.White
        Me.Button47.Location = New System.Drawing.Point(133, 135)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(34, 24)
        Me.Button47.TabIndex = 48
        Me.Button47.Text = "43"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.White
        Me.Button46.Location = New System.Drawing.Point(99, 135)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(34, 24)
        Me.Button46.TabIndex = 47
        Me.Button46.Text = "42"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.White
        Me.Button45.Location = New System.Drawing.Point(65, 135)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(34, 24)
        Me.Button45.TabIndex = 46
        Me.Button45.Text = "41"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.White
        Me.Button44.Location = New System.Drawing.Point(371, 105)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(34, 24)
        Me.Button44.TabIndex = 45
        Me.Button44.Text = "40"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.White
        Me.Button43.Location = New System.Drawing.Point(337, 105)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(34, 24)
        Me.Button43.TabIndex = 44
        Me.Button43.Text = "39"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.White
        Me.Button42.Location = New System.Drawing.Point(303, 105)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(34, 24)
        Me.Button42.TabIndex = 43
        Me.Button42.Text = "38"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.White
        Me.Button41.Location = New System.Drawing.Point(269, 105)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(34, 24)
        Me.Button41.TabIndex = 42
        Me.Button41.Text = "37"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.White
        Me.Button40.Location = New System.Drawing.Point(235, 105)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(34, 24)
        Me.Button40.TabIndex = 41
        Me.Button40.Text = "36"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.White
        Me.Button39.Location = New System.Drawing.Point(201, 105)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(34, 24)
        Me.Button39.TabIndex = 40
        Me.Button39.Text = "35"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.White
        Me.Button38.Location = New System.Drawing.Point(167, 105)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(34, 24)
        Me.Button38.TabIndex = 39
        Me.Button38.Text = "34"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.White
        Me.Button37.Location = New System.Drawing.Point(133, 105)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(34, 24)
        Me.Button37.TabIndex = 38
        Me.Button37.Text = "33"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.White
        Me.Button36.Location = New System.Drawing.Point(99, 105)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(34, 24)
        Me.Button36.TabIndex = 37
        Me.Button36.Text = "32"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(65, 105)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(34, 24)
        Me.Button35.TabIndex = 36
        Me.Button35.Text = "31"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.White
        Me.Button34.Location = New System.Drawing.Point(371, 75)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(34, 24)
        Me.Button34.TabIndex = 35
        Me.Button34.Text = "30"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.White
        Me.Button33.Location = New System.Drawing.Point(337, 75)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(34, 24)
        Me.Button33.TabIndex = 34
        Me.Button33.Text = "29"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.White
        Me.Button32.Location = New System.Drawing.Point(303, 75)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(34, 24)
        Me.Button32.TabIndex = 33
        Me.Button32.Text = "28"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.White
        Me.Button31.Location = New System.Drawing.Point(269, 75)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(34, 24)
        Me.Button31.TabIndex = 32
        Me.Button31.Text = "27"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(235, 75)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(34, 24)
        Me.Button30.TabIndex = 31
        Me.Button30.Text = "26"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(201, 75)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(34, 24)
        Me.Button29.TabIndex = 30
        Me.Button29.Text = "25"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.White
        Me.Button28.Location = New System.Drawing.Point(167, 75)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(34, 24)
        Me.Button28.TabIndex = 29
        Me.Button28.Text = "24"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(133, 75)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(34, 24)
        Me.Button27.TabIndex = 28
        Me.Button27.Text = "23"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(99, 75)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(34, 24)
        Me.Button26.TabIndex = 27
        Me.Button26.Text = "22"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(65, 75)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(34, 24)
        Me.Button25.TabIndex = 26
        Me.Button25.Text = "21"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(371, 45)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(34, 24)
        Me.Button24.TabIndex = 25
        Me.Button24.Text = "20"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(337, 45)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(34, 24)
        Me.Button23.TabIndex = 24
        Me.Button23.Text = "19"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(303, 45)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(34, 24)
        Me.Button22.TabIndex = 23
        Me.Button22.Text = "18"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(269, 45)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(34, 24)
        Me.Button21.TabIndex = 22
        Me.Button21.Text = "17"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(235, 45)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(34, 24)
        Me.Button20.TabIndex = 21
        Me.Button20.Text = "16"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(201, 45)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(34, 24)
        Me.Button19.TabIndex = 20
        Me.Button19.Text = "15"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(167, 45)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(34, 24)
        Me.Button18.TabIndex = 19
        Me.Button18.Text = "14"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(133, 45)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(34, 24)
        Me.Button17.TabIndex = 18
        Me.Button17.Text = "13"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(99, 45)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(34, 24)
        Me.Button16.TabIndex = 17
        Me.Button16.Text = "12"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(65, 45)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(34, 24)
        Me.Button15.TabIndex = 16
        Me.Button15.Text = "11"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(371, 15)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(34, 24)
        Me.Button14.TabIndex = 15
        Me.Button14.Text = "10"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(337, 15)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(34, 24)
        Me.Button13.TabIndex = 14
        Me.Button13.Text = "9"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(303, 15)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(34, 24)
        Me.Button12.TabIndex = 13
        Me.Button12.Text = "8"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(269, 15)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(34, 24)
        Me.Button11.TabIndex = 12
        Me.Button11.Text = "7"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(235, 15)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(34, 24)
        Me.Button10.TabIndex = 11
        Me.Button10.Text = "6"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(201, 15)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(34, 24)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "5"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(167, 15)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(34, 24)
        Me.Button8.TabIndex = 9
        Me.Button8.Text = "4"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(133, 15)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(34, 24)
        Me.Button7.TabIndex = 8
        Me.Button7.Text = "3"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(99, 15)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(34, 24)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "2"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(65, 15)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(34, 24)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "1"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(31, 15)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(34, 24)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "0"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.th__1_
        Me.PictureBox2.Location = New System.Drawing.Point(8, 15)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(37, 34)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 57
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Trash_Recyclebin_Empty_Closed
        Me.PictureBox1.Location = New System.Drawing.Point(8, 75)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(37, 34)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 56
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(244, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(510, 32)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Grundramsfilter Antal sekvenstyper *"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(215, 32)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Sekvenser"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Panel4.Controls.Add(Me.PictureBox2)
        Me.Panel4.Controls.Add(Me.PictureBox1)
        Me.Panel4.Location = New System.Drawing.Point(703, 55)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(51, 459)
        Me.Panel4.TabIndex = 211
        '
        'Form12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(773, 526)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form12"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form12"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
End Class
