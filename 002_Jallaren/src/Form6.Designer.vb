<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.Button17)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.Button38)
        Me.Panel1.Controls.Add(Me.Button34)
        Me.Panel1.Controls.Add(Me.Button39)
        Me.Panel1.Controls.Add(Me.Button40)
        Me.Panel1.Controls.Add(Me.Button28)
        Me.Panel1.Controls.Add(Me.Button37)
        Me.Panel1.Controls.Add(Me.Button32)
        Me.Panel1.Controls.Add(Me.Button33)
        Me.Panel1.Controls.Add(Me.Button29)
        Me.Panel1.Controls.Add(Me.Button26)
        Me.Panel1.Controls.Add(Me.Button19)
        Me.Panel1.Controls.Add(Me.Button30)
        Me.Panel1.Controls.Add(Me.Button20)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Button27)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.Button16)
        Me.Panel1.Controls.Add(Me.Button18)
        Me.Panel1.Controls.Add(Me.Button21)
        Me.Panel1.Controls.Add(Me.Button22)
        Me.Panel1.Controls.Add(Me.Button23)
        Me.Panel1.Controls.Add(Me.Button24)
        Me.Panel1.Controls.Add(Me.Button25)
        Me.Panel1.Controls.Add(Me.Button31)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(777, 114)
        Me.Panel1.TabIndex = 0
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(57, 35)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Antal 1-X-2"
        Me.Button1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(62, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(57, 35)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "I följd"
        Me.Button2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(121, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(57, 35)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Teckenlucka"
        Me.Button3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(180, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(57, 35)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Singlar"
        Me.Button4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(239, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(57, 35)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Dubbletter"
        Me.Button5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(298, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(57, 35)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Tripplar"
        Me.Button6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(357, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(57, 35)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Sekvenser"
        Me.Button7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(416, 3)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(57, 35)
        Me.Button14.TabIndex = 7
        Me.Button14.Text = "Sekvenstyper"
        Me.Button14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(475, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(57, 35)
        Me.Button8.TabIndex = 8
        Me.Button8.Text = "Uppkomster"
        Me.Button8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(534, 3)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(57, 35)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "Teckenkomb."
        Me.Button9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(593, 3)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(57, 35)
        Me.Button12.TabIndex = 10
        Me.Button12.Text = "Samla band"
        Me.Button12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(652, 3)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(57, 35)
        Me.Button17.TabIndex = 11
        Me.Button17.Text = "Inverstyper"
        Me.Button17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(711, 3)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(57, 35)
        Me.Button10.TabIndex = 12
        Me.Button10.Text = "Inverssekv."
        Me.Button10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(3, 40)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(57, 35)
        Me.Button38.TabIndex = 13
        Me.Button38.Text = "SFT-tabell"
        Me.Button38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(62, 40)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(57, 35)
        Me.Button34.TabIndex = 14
        Me.Button34.Text = "Graf"
        Me.Button34.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(121, 40)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(57, 35)
        Me.Button39.TabIndex = 15
        Me.Button39.Text = "E-i följd"
        Me.Button39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(180, 40)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(57, 35)
        Me.Button40.TabIndex = 16
        Me.Button40.Text = "E-tecken"
        Me.Button40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(239, 40)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(57, 35)
        Me.Button28.TabIndex = 17
        Me.Button28.Text = "E-uppkomst"
        Me.Button28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(298, 40)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(57, 35)
        Me.Button37.TabIndex = 18
        Me.Button37.Text = "E-avstånd"
        Me.Button37.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(357, 40)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(57, 35)
        Me.Button32.TabIndex = 19
        Me.Button32.Text = "E-sekv.typer"
        Me.Button32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(416, 40)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(57, 35)
        Me.Button33.TabIndex = 20
        Me.Button33.Text = "E-sekvenser"
        Me.Button33.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(475, 40)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(57, 35)
        Me.Button29.TabIndex = 21
        Me.Button29.Text = "E-inverstyper"
        Me.Button29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(534, 40)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(57, 35)
        Me.Button26.TabIndex = 22
        Me.Button26.Text = "E-inverser"
        Me.Button26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(593, 40)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(57, 35)
        Me.Button19.TabIndex = 23
        Me.Button19.Text = "Omsättning utdelning"
        Me.Button19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(652, 40)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(57, 35)
        Me.Button30.TabIndex = 24
        Me.Button30.Text = "Produktdiff"
        Me.Button30.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(711, 40)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(57, 35)
        Me.Button20.TabIndex = 25
        Me.Button20.Text = "Poängsumma"
        Me.Button20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(3, 77)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(57, 35)
        Me.Button13.TabIndex = 26
        Me.Button13.Text = "Poängdiff"
        Me.Button13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(62, 77)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(57, 35)
        Me.Button27.TabIndex = 27
        Me.Button27.Text = "AI-Matrix"
        Me.Button27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(121, 77)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(57, 35)
        Me.Button11.TabIndex = 28
        Me.Button11.Text = "Grund- system"
        Me.Button11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(180, 77)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(57, 35)
        Me.Button15.TabIndex = 29
        Me.Button15.Text = ""
        Me.Button15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(239, 77)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(57, 35)
        Me.Button16.TabIndex = 30
        Me.Button16.Text = ""
        Me.Button16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(298, 77)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(57, 35)
        Me.Button18.TabIndex = 31
        Me.Button18.Text = ""
        Me.Button18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(357, 77)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(57, 35)
        Me.Button21.TabIndex = 32
        Me.Button21.Text = ""
        Me.Button21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(416, 77)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(57, 35)
        Me.Button22.TabIndex = 33
        Me.Button22.Text = ""
        Me.Button22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(475, 77)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(57, 35)
        Me.Button23.TabIndex = 34
        Me.Button23.Text = ""
        Me.Button23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(534, 77)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(57, 35)
        Me.Button24.TabIndex = 35
        Me.Button24.Text = ""
        Me.Button24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(593, 77)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(57, 35)
        Me.Button25.TabIndex = 36
        Me.Button25.Text = ""
        Me.Button25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(652, 77)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(57, 35)
        Me.Button31.TabIndex = 37
        Me.Button31.Text = ""
        Me.Button31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(777, 114)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Text = "Form6"
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form6"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
End Class
