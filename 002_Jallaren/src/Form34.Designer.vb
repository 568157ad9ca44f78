<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form34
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
        Me.Label35 = New System.Windows.Forms.Label()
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
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(10, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "E-tabell poängsumma"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(10, 34)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(60, 16)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Tabell A"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(75, 30)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 2
        '
        'Button117
        '
        Me.Button117.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button117.Location = New System.Drawing.Point(410, 29)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(28, 23)
        Me.Button117.TabIndex = 3
        Me.Button117.Text = "A"
        Me.Button117.UseVisualStyleBackColor = False
        '
        'Button118
        '
        Me.Button118.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button118.Location = New System.Drawing.Point(440, 29)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(28, 23)
        Me.Button118.TabIndex = 4
        Me.Button118.Text = "B"
        Me.Button118.UseVisualStyleBackColor = False
        '
        'Button119
        '
        Me.Button119.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button119.Location = New System.Drawing.Point(470, 29)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(28, 23)
        Me.Button119.TabIndex = 5
        Me.Button119.Text = "C"
        Me.Button119.UseVisualStyleBackColor = False
        '
        'Button120
        '
        Me.Button120.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button120.Location = New System.Drawing.Point(500, 29)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(28, 23)
        Me.Button120.TabIndex = 6
        Me.Button120.Text = "D"
        Me.Button120.UseVisualStyleBackColor = False
        '
        'Button121
        '
        Me.Button121.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button121.Location = New System.Drawing.Point(530, 29)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(28, 23)
        Me.Button121.TabIndex = 7
        Me.Button121.Text = "E"
        Me.Button121.UseVisualStyleBackColor = False
        '
        'Button122
        '
        Me.Button122.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button122.Location = New System.Drawing.Point(560, 29)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(28, 23)
        Me.Button122.TabIndex = 8
        Me.Button122.Text = "F"
        Me.Button122.UseVisualStyleBackColor = False
        '
        'Button123
        '
        Me.Button123.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button123.Location = New System.Drawing.Point(590, 29)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(28, 23)
        Me.Button123.TabIndex = 9
        Me.Button123.Text = "G"
        Me.Button123.UseVisualStyleBackColor = False
        '
        'Button124
        '
        Me.Button124.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button124.Location = New System.Drawing.Point(620, 29)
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
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(205, 62)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(40, 16)
        Me.Label36.TabIndex = 12
        Me.Label36.Text = "Min"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(250, 60)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(60, 20)
        Me.TextBox48.TabIndex = 13
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(205, 88)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(40, 16)
        Me.Label37.TabIndex = 14
        Me.Label37.Text = "Max"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(250, 86)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(60, 20)
        Me.TextBox49.TabIndex = 15
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(205, 114)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(300, 16)
        Me.Label38.TabIndex = 16
        Me.Label38.Text = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(205, 136)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 120)
        Me.PictureBox1.TabIndex = 17
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(205, 266)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(200, 16)
        Me.Label39.TabIndex = 18
        Me.Label39.Text = "Aktiva tabeller"
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label62.Location = New System.Drawing.Point(205, 286)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(26, 20)
        Me.Label62.TabIndex = 19
        Me.Label62.Text = "A"
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label61.Location = New System.Drawing.Point(235, 286)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(26, 20)
        Me.Label61.TabIndex = 20
        Me.Label61.Text = "B"
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label60.Location = New System.Drawing.Point(265, 286)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(26, 20)
        Me.Label60.TabIndex = 21
        Me.Label60.Text = "C"
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label59.Location = New System.Drawing.Point(295, 286)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(26, 20)
        Me.Label59.TabIndex = 22
        Me.Label59.Text = "D"
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label58.Location = New System.Drawing.Point(325, 286)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(26, 20)
        Me.Label58.TabIndex = 23
        Me.Label58.Text = "E"
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label57.Location = New System.Drawing.Point(355, 286)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(26, 20)
        Me.Label57.TabIndex = 24
        Me.Label57.Text = "F"
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label56.Location = New System.Drawing.Point(385, 286)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(26, 20)
        Me.Label56.TabIndex = 25
        Me.Label56.Text = "G"
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label55.Location = New System.Drawing.Point(415, 286)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(26, 20)
        Me.Label55.TabIndex = 26
        Me.Label55.Text = "H"
        '
        'Form34
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(525, 440)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.Label36)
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
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form34"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "E-tabell poängsumma"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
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
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
End Class
