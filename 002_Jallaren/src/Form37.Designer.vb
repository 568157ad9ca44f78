<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form37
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
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button117 = New System.Windows.Forms.Button()
        Me.Button118 = New System.Windows.Forms.Button()
        Me.Button119 = New System.Windows.Forms.Button()
        Me.Button120 = New System.Windows.Forms.Button()
        Me.Button121 = New System.Windows.Forms.Button()
        Me.Button122 = New System.Windows.Forms.Button()
        Me.Button123 = New System.Windows.Forms.Button()
        Me.Button124 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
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
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.Button91 = New System.Windows.Forms.Button()
        Me.Button92 = New System.Windows.Forms.Button()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Button95 = New System.Windows.Forms.Button()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Button97 = New System.Windows.Forms.Button()
        Me.Button98 = New System.Windows.Forms.Button()
        Me.Button99 = New System.Windows.Forms.Button()
        Me.Button100 = New System.Windows.Forms.Button()
        Me.Button101 = New System.Windows.Forms.Button()
        Me.Button102 = New System.Windows.Forms.Button()
        Me.Button103 = New System.Windows.Forms.Button()
        Me.Button104 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(10, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "E-tabell - antal inverser"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(10, 34)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 16)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Tabell A"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(75, 30)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(215, 21)
        Me.ComboBox1.TabIndex = 2
        '
        'Button117
        '
        Me.Button117.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button117.Location = New System.Drawing.Point(300, 29)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(28, 23)
        Me.Button117.TabIndex = 3
        Me.Button117.Text = "A"
        Me.Button117.UseVisualStyleBackColor = False
        '
        'Button118
        '
        Me.Button118.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button118.Location = New System.Drawing.Point(330, 29)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(28, 23)
        Me.Button118.TabIndex = 4
        Me.Button118.Text = "B"
        Me.Button118.UseVisualStyleBackColor = False
        '
        'Button119
        '
        Me.Button119.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button119.Location = New System.Drawing.Point(360, 29)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(28, 23)
        Me.Button119.TabIndex = 5
        Me.Button119.Text = "C"
        Me.Button119.UseVisualStyleBackColor = False
        '
        'Button120
        '
        Me.Button120.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button120.Location = New System.Drawing.Point(390, 29)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(28, 23)
        Me.Button120.TabIndex = 6
        Me.Button120.Text = "D"
        Me.Button120.UseVisualStyleBackColor = False
        '
        'Button121
        '
        Me.Button121.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button121.Location = New System.Drawing.Point(420, 29)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(28, 23)
        Me.Button121.TabIndex = 7
        Me.Button121.Text = "E"
        Me.Button121.UseVisualStyleBackColor = False
        '
        'Button122
        '
        Me.Button122.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button122.Location = New System.Drawing.Point(450, 29)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(28, 23)
        Me.Button122.TabIndex = 8
        Me.Button122.Text = "F"
        Me.Button122.UseVisualStyleBackColor = False
        '
        'Button123
        '
        Me.Button123.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button123.Location = New System.Drawing.Point(480, 29)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(28, 23)
        Me.Button123.TabIndex = 9
        Me.Button123.Text = "G"
        Me.Button123.UseVisualStyleBackColor = False
        '
        'Button124
        '
        Me.Button124.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button124.Location = New System.Drawing.Point(510, 29)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(28, 23)
        Me.Button124.TabIndex = 10
        Me.Button124.Text = "H"
        Me.Button124.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.RowHeadersWidth = 45
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.Location = New System.Drawing.Point(10, 62)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(185, 370)
        Me.DataGridView1.TabIndex = 11
        '
        'Column1
        '
        Me.Column1.HeaderText = "1"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 40
        '
        'Column2
        '
        Me.Column2.HeaderText = "X"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 40
        '
        'Column3
        '
        Me.Column3.HeaderText = "2"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 40
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(205, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 16)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Sekvenser (t.ex. -0-1-)"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(205, 82)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(150, 290)
        Me.ListBox1.TabIndex = 13
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(205, 380)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 14
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(308, 378)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(47, 23)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(205, 406)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(72, 23)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "Radera"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(280, 406)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 17
        Me.Button2.Text = "Radera alla"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(365, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 16)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Tillåtet antal träffar"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(365, 82)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(34, 23)
        Me.Button4.TabIndex = 19
        Me.Button4.Text = "0"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(401, 82)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(34, 23)
        Me.Button5.TabIndex = 20
        Me.Button5.Text = "1"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(437, 82)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(34, 23)
        Me.Button6.TabIndex = 21
        Me.Button6.Text = "2"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(473, 82)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(34, 23)
        Me.Button7.TabIndex = 22
        Me.Button7.Text = "3"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(509, 82)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(34, 23)
        Me.Button8.TabIndex = 23
        Me.Button8.Text = "4"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(545, 82)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(34, 23)
        Me.Button9.TabIndex = 24
        Me.Button9.Text = "5"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(581, 82)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(34, 23)
        Me.Button10.TabIndex = 25
        Me.Button10.Text = "6"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(617, 82)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(34, 23)
        Me.Button11.TabIndex = 26
        Me.Button11.Text = "7"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(653, 82)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(34, 23)
        Me.Button12.TabIndex = 27
        Me.Button12.Text = "8"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(689, 82)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(34, 23)
        Me.Button13.TabIndex = 28
        Me.Button13.Text = "9"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(365, 108)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(34, 23)
        Me.Button14.TabIndex = 29
        Me.Button14.Text = "10"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(401, 108)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(34, 23)
        Me.Button15.TabIndex = 30
        Me.Button15.Text = "11"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(437, 108)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(34, 23)
        Me.Button16.TabIndex = 31
        Me.Button16.Text = "12"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(473, 108)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(34, 23)
        Me.Button17.TabIndex = 32
        Me.Button17.Text = "13"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(509, 108)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(34, 23)
        Me.Button18.TabIndex = 33
        Me.Button18.Text = "14"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(545, 108)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(34, 23)
        Me.Button19.TabIndex = 34
        Me.Button19.Text = "15"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(581, 108)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(34, 23)
        Me.Button20.TabIndex = 35
        Me.Button20.Text = "16"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(617, 108)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(34, 23)
        Me.Button21.TabIndex = 36
        Me.Button21.Text = "17"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(653, 108)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(34, 23)
        Me.Button22.TabIndex = 37
        Me.Button22.Text = "18"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(689, 108)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(34, 23)
        Me.Button23.TabIndex = 38
        Me.Button23.Text = "19"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(365, 134)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(34, 23)
        Me.Button24.TabIndex = 39
        Me.Button24.Text = "20"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(401, 134)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(34, 23)
        Me.Button25.TabIndex = 40
        Me.Button25.Text = "21"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(437, 134)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(34, 23)
        Me.Button26.TabIndex = 41
        Me.Button26.Text = "22"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(473, 134)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(34, 23)
        Me.Button27.TabIndex = 42
        Me.Button27.Text = "23"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.White
        Me.Button28.Location = New System.Drawing.Point(509, 134)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(34, 23)
        Me.Button28.TabIndex = 43
        Me.Button28.Text = "24"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(545, 134)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(34, 23)
        Me.Button29.TabIndex = 44
        Me.Button29.Text = "25"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(581, 134)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(34, 23)
        Me.Button30.TabIndex = 45
        Me.Button30.Text = "26"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.White
        Me.Button31.Location = New System.Drawing.Point(617, 134)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(34, 23)
        Me.Button31.TabIndex = 46
        Me.Button31.Text = "27"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.White
        Me.Button32.Location = New System.Drawing.Point(653, 134)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(34, 23)
        Me.Button32.TabIndex = 47
        Me.Button32.Text = "28"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.White
        Me.Button33.Location = New System.Drawing.Point(689, 134)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(34, 23)
        Me.Button33.TabIndex = 48
        Me.Button33.Text = "29"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.White
        Me.Button34.Location = New System.Drawing.Point(365, 160)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(34, 23)
        Me.Button34.TabIndex = 49
        Me.Button34.Text = "30"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(401, 160)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(34, 23)
        Me.Button35.TabIndex = 50
        Me.Button35.Text = "31"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.White
        Me.Button36.Location = New System.Drawing.Point(437, 160)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(34, 23)
        Me.Button36.TabIndex = 51
        Me.Button36.Text = "32"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.White
        Me.Button37.Location = New System.Drawing.Point(473, 160)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(34, 23)
        Me.Button37.TabIndex = 52
        Me.Button37.Text = "33"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.White
        Me.Button38.Location = New System.Drawing.Point(509, 160)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(34, 23)
        Me.Button38.TabIndex = 53
        Me.Button38.Text = "34"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.White
        Me.Button39.Location = New System.Drawing.Point(545, 160)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(34, 23)
        Me.Button39.TabIndex = 54
        Me.Button39.Text = "35"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.White
        Me.Button40.Location = New System.Drawing.Point(581, 160)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(34, 23)
        Me.Button40.TabIndex = 55
        Me.Button40.Text = "36"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.White
        Me.Button41.Location = New System.Drawing.Point(617, 160)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(34, 23)
        Me.Button41.TabIndex = 56
        Me.Button41.Text = "37"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.White
        Me.Button42.Location = New System.Drawing.Point(653, 160)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(34, 23)
        Me.Button42.TabIndex = 57
        Me.Button42.Text = "38"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.White
        Me.Button43.Location = New System.Drawing.Point(689, 160)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(34, 23)
        Me.Button43.TabIndex = 58
        Me.Button43.Text = "39"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.White
        Me.Button44.Location = New System.Drawing.Point(365, 186)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(34, 23)
        Me.Button44.TabIndex = 59
        Me.Button44.Text = "40"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.White
        Me.Button45.Location = New System.Drawing.Point(401, 186)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(34, 23)
        Me.Button45.TabIndex = 60
        Me.Button45.Text = "41"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.White
        Me.Button46.Location = New System.Drawing.Point(437, 186)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(34, 23)
        Me.Button46.TabIndex = 61
        Me.Button46.Text = "42"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.White
        Me.Button47.Location = New System.Drawing.Point(473, 186)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(34, 23)
        Me.Button47.TabIndex = 62
        Me.Button47.Text = "43"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.White
        Me.Button48.Location = New System.Drawing.Point(509, 186)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(34, 23)
        Me.Button48.TabIndex = 63
        Me.Button48.Text = "44"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.White
        Me.Button49.Location = New System.Drawing.Point(545, 186)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(34, 23)
        Me.Button49.TabIndex = 64
        Me.Button49.Text = "45"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.White
        Me.Button50.Location = New System.Drawing.Point(581, 186)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(34, 23)
        Me.Button50.TabIndex = 65
        Me.Button50.Text = "46"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.White
        Me.Button51.Location = New System.Drawing.Point(617, 186)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(34, 23)
        Me.Button51.TabIndex = 66
        Me.Button51.Text = "47"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.White
        Me.Button52.Location = New System.Drawing.Point(653, 186)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(34, 23)
        Me.Button52.TabIndex = 67
        Me.Button52.Text = "48"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.White
        Me.Button53.Location = New System.Drawing.Point(689, 186)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(34, 23)
        Me.Button53.TabIndex = 68
        Me.Button53.Text = "49"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.White
        Me.Button54.Location = New System.Drawing.Point(365, 212)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(34, 23)
        Me.Button54.TabIndex = 69
        Me.Button54.Text = "50"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.White
        Me.Button55.Location = New System.Drawing.Point(401, 212)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(34, 23)
        Me.Button55.TabIndex = 70
        Me.Button55.Text = "51"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.White
        Me.Button56.Location = New System.Drawing.Point(437, 212)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(34, 23)
        Me.Button56.TabIndex = 71
        Me.Button56.Text = "52"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.White
        Me.Button57.Location = New System.Drawing.Point(473, 212)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(34, 23)
        Me.Button57.TabIndex = 72
        Me.Button57.Text = "53"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.White
        Me.Button58.Location = New System.Drawing.Point(509, 212)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(34, 23)
        Me.Button58.TabIndex = 73
        Me.Button58.Text = "54"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.White
        Me.Button59.Location = New System.Drawing.Point(545, 212)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(34, 23)
        Me.Button59.TabIndex = 74
        Me.Button59.Text = "55"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.White
        Me.Button60.Location = New System.Drawing.Point(581, 212)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(34, 23)
        Me.Button60.TabIndex = 75
        Me.Button60.Text = "56"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.White
        Me.Button61.Location = New System.Drawing.Point(617, 212)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(34, 23)
        Me.Button61.TabIndex = 76
        Me.Button61.Text = "57"
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.White
        Me.Button62.Location = New System.Drawing.Point(653, 212)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(34, 23)
        Me.Button62.TabIndex = 77
        Me.Button62.Text = "58"
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.White
        Me.Button63.Location = New System.Drawing.Point(689, 212)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(34, 23)
        Me.Button63.TabIndex = 78
        Me.Button63.Text = "59"
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.White
        Me.Button64.Location = New System.Drawing.Point(365, 238)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(34, 23)
        Me.Button64.TabIndex = 79
        Me.Button64.Text = "60"
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.White
        Me.Button65.Location = New System.Drawing.Point(401, 238)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(34, 23)
        Me.Button65.TabIndex = 80
        Me.Button65.Text = "61"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.White
        Me.Button66.Location = New System.Drawing.Point(437, 238)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(34, 23)
        Me.Button66.TabIndex = 81
        Me.Button66.Text = "62"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.White
        Me.Button67.Location = New System.Drawing.Point(473, 238)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(34, 23)
        Me.Button67.TabIndex = 82
        Me.Button67.Text = "63"
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.White
        Me.Button68.Location = New System.Drawing.Point(509, 238)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(34, 23)
        Me.Button68.TabIndex = 83
        Me.Button68.Text = "64"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.White
        Me.Button69.Location = New System.Drawing.Point(545, 238)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(34, 23)
        Me.Button69.TabIndex = 84
        Me.Button69.Text = "65"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.White
        Me.Button70.Location = New System.Drawing.Point(581, 238)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(34, 23)
        Me.Button70.TabIndex = 85
        Me.Button70.Text = "66"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.White
        Me.Button71.Location = New System.Drawing.Point(617, 238)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(34, 23)
        Me.Button71.TabIndex = 86
        Me.Button71.Text = "67"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.White
        Me.Button72.Location = New System.Drawing.Point(653, 238)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(34, 23)
        Me.Button72.TabIndex = 87
        Me.Button72.Text = "68"
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.White
        Me.Button73.Location = New System.Drawing.Point(689, 238)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(34, 23)
        Me.Button73.TabIndex = 88
        Me.Button73.Text = "69"
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.White
        Me.Button74.Location = New System.Drawing.Point(365, 264)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(34, 23)
        Me.Button74.TabIndex = 89
        Me.Button74.Text = "70"
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.White
        Me.Button75.Location = New System.Drawing.Point(401, 264)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(34, 23)
        Me.Button75.TabIndex = 90
        Me.Button75.Text = "71"
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.White
        Me.Button76.Location = New System.Drawing.Point(437, 264)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(34, 23)
        Me.Button76.TabIndex = 91
        Me.Button76.Text = "72"
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.White
        Me.Button77.Location = New System.Drawing.Point(473, 264)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(34, 23)
        Me.Button77.TabIndex = 92
        Me.Button77.Text = "73"
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.White
        Me.Button78.Location = New System.Drawing.Point(509, 264)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(34, 23)
        Me.Button78.TabIndex = 93
        Me.Button78.Text = "74"
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.White
        Me.Button79.Location = New System.Drawing.Point(545, 264)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(34, 23)
        Me.Button79.TabIndex = 94
        Me.Button79.Text = "75"
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.White
        Me.Button80.Location = New System.Drawing.Point(581, 264)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(34, 23)
        Me.Button80.TabIndex = 95
        Me.Button80.Text = "76"
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.White
        Me.Button81.Location = New System.Drawing.Point(617, 264)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(34, 23)
        Me.Button81.TabIndex = 96
        Me.Button81.Text = "77"
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.White
        Me.Button82.Location = New System.Drawing.Point(653, 264)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(34, 23)
        Me.Button82.TabIndex = 97
        Me.Button82.Text = "78"
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.Color.White
        Me.Button83.Location = New System.Drawing.Point(689, 264)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(34, 23)
        Me.Button83.TabIndex = 98
        Me.Button83.Text = "79"
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.White
        Me.Button84.Location = New System.Drawing.Point(365, 290)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(34, 23)
        Me.Button84.TabIndex = 99
        Me.Button84.Text = "80"
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.White
        Me.Button85.Location = New System.Drawing.Point(401, 290)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(34, 23)
        Me.Button85.TabIndex = 100
        Me.Button85.Text = "81"
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.White
        Me.Button86.Location = New System.Drawing.Point(437, 290)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(34, 23)
        Me.Button86.TabIndex = 101
        Me.Button86.Text = "82"
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.White
        Me.Button87.Location = New System.Drawing.Point(473, 290)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(34, 23)
        Me.Button87.TabIndex = 102
        Me.Button87.Text = "83"
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.White
        Me.Button88.Location = New System.Drawing.Point(509, 290)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(34, 23)
        Me.Button88.TabIndex = 103
        Me.Button88.Text = "84"
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.White
        Me.Button89.Location = New System.Drawing.Point(545, 290)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(34, 23)
        Me.Button89.TabIndex = 104
        Me.Button89.Text = "85"
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.White
        Me.Button90.Location = New System.Drawing.Point(581, 290)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(34, 23)
        Me.Button90.TabIndex = 105
        Me.Button90.Text = "86"
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.White
        Me.Button91.Location = New System.Drawing.Point(617, 290)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(34, 23)
        Me.Button91.TabIndex = 106
        Me.Button91.Text = "87"
        Me.Button91.UseVisualStyleBackColor = False
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.Color.White
        Me.Button92.Location = New System.Drawing.Point(653, 290)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(34, 23)
        Me.Button92.TabIndex = 107
        Me.Button92.Text = "88"
        Me.Button92.UseVisualStyleBackColor = False
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.White
        Me.Button93.Location = New System.Drawing.Point(689, 290)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(34, 23)
        Me.Button93.TabIndex = 108
        Me.Button93.Text = "89"
        Me.Button93.UseVisualStyleBackColor = False
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.White
        Me.Button94.Location = New System.Drawing.Point(365, 316)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(34, 23)
        Me.Button94.TabIndex = 109
        Me.Button94.Text = "90"
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.White
        Me.Button95.Location = New System.Drawing.Point(401, 316)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(34, 23)
        Me.Button95.TabIndex = 110
        Me.Button95.Text = "91"
        Me.Button95.UseVisualStyleBackColor = False
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.White
        Me.Button96.Location = New System.Drawing.Point(437, 316)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(34, 23)
        Me.Button96.TabIndex = 111
        Me.Button96.Text = "92"
        Me.Button96.UseVisualStyleBackColor = False
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.White
        Me.Button97.Location = New System.Drawing.Point(473, 316)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(34, 23)
        Me.Button97.TabIndex = 112
        Me.Button97.Text = "93"
        Me.Button97.UseVisualStyleBackColor = False
        '
        'Button98
        '
        Me.Button98.BackColor = System.Drawing.Color.White
        Me.Button98.Location = New System.Drawing.Point(509, 316)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(34, 23)
        Me.Button98.TabIndex = 113
        Me.Button98.Text = "94"
        Me.Button98.UseVisualStyleBackColor = False
        '
        'Button99
        '
        Me.Button99.BackColor = System.Drawing.Color.White
        Me.Button99.Location = New System.Drawing.Point(545, 316)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(34, 23)
        Me.Button99.TabIndex = 114
        Me.Button99.Text = "95"
        Me.Button99.UseVisualStyleBackColor = False
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.White
        Me.Button100.Location = New System.Drawing.Point(581, 316)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(34, 23)
        Me.Button100.TabIndex = 115
        Me.Button100.Text = "96"
        Me.Button100.UseVisualStyleBackColor = False
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.White
        Me.Button101.Location = New System.Drawing.Point(617, 316)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(34, 23)
        Me.Button101.TabIndex = 116
        Me.Button101.Text = "97"
        Me.Button101.UseVisualStyleBackColor = False
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.White
        Me.Button102.Location = New System.Drawing.Point(653, 316)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(34, 23)
        Me.Button102.TabIndex = 117
        Me.Button102.Text = "98"
        Me.Button102.UseVisualStyleBackColor = False
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.White
        Me.Button103.Location = New System.Drawing.Point(689, 316)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(34, 23)
        Me.Button103.TabIndex = 118
        Me.Button103.Text = "99"
        Me.Button103.UseVisualStyleBackColor = False
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.White
        Me.Button104.Location = New System.Drawing.Point(365, 342)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(34, 23)
        Me.Button104.TabIndex = 119
        Me.Button104.Text = "100"
        Me.Button104.UseVisualStyleBackColor = False
        '
        'Form37
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(740, 440)
        Me.Controls.Add(Me.Button104)
        Me.Controls.Add(Me.Button103)
        Me.Controls.Add(Me.Button102)
        Me.Controls.Add(Me.Button101)
        Me.Controls.Add(Me.Button100)
        Me.Controls.Add(Me.Button99)
        Me.Controls.Add(Me.Button98)
        Me.Controls.Add(Me.Button97)
        Me.Controls.Add(Me.Button96)
        Me.Controls.Add(Me.Button95)
        Me.Controls.Add(Me.Button94)
        Me.Controls.Add(Me.Button93)
        Me.Controls.Add(Me.Button92)
        Me.Controls.Add(Me.Button91)
        Me.Controls.Add(Me.Button90)
        Me.Controls.Add(Me.Button89)
        Me.Controls.Add(Me.Button88)
        Me.Controls.Add(Me.Button87)
        Me.Controls.Add(Me.Button86)
        Me.Controls.Add(Me.Button85)
        Me.Controls.Add(Me.Button84)
        Me.Controls.Add(Me.Button83)
        Me.Controls.Add(Me.Button82)
        Me.Controls.Add(Me.Button81)
        Me.Controls.Add(Me.Button80)
        Me.Controls.Add(Me.Button79)
        Me.Controls.Add(Me.Button78)
        Me.Controls.Add(Me.Button77)
        Me.Controls.Add(Me.Button76)
        Me.Controls.Add(Me.Button75)
        Me.Controls.Add(Me.Button74)
        Me.Controls.Add(Me.Button73)
        Me.Controls.Add(Me.Button72)
        Me.Controls.Add(Me.Button71)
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
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button124)
        Me.Controls.Add(Me.Button123)
        Me.Controls.Add(Me.Button122)
        Me.Controls.Add(Me.Button121)
        Me.Controls.Add(Me.Button120)
        Me.Controls.Add(Me.Button119)
        Me.Controls.Add(Me.Button118)
        Me.Controls.Add(Me.Button117)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form37"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "E-tabell inverser"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents Button118 As System.Windows.Forms.Button
    Friend WithEvents Button119 As System.Windows.Forms.Button
    Friend WithEvents Button120 As System.Windows.Forms.Button
    Friend WithEvents Button121 As System.Windows.Forms.Button
    Friend WithEvents Button122 As System.Windows.Forms.Button
    Friend WithEvents Button123 As System.Windows.Forms.Button
    Friend WithEvents Button124 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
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
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Button99 As System.Windows.Forms.Button
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Button104 As System.Windows.Forms.Button
End Class
