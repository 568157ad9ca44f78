<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form16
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.NumericUpDown_7_1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_7_x = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_7_2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_8_1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_8_x = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_8_2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_9_1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_9_x = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_9_2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_10_1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_10_x = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_10_2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_11_1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_11_x = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_11_2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_12_1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_12_x = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_12_2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_13_1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_13_x = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_13_2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_14_1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_14_x = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_14_2 = New System.Windows.Forms.NumericUpDown()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericUpDown_7_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_7_x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_7_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_8_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_8_x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_8_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_9_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_9_x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_9_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_10_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_10_x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_10_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_11_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_11_x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_11_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_12_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_12_x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_12_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_13_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_13_x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_13_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_14_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_14_x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_14_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnCount = 21
        Me.DataGridView1.Columns(5).MinimumWidth = 2
        Me.DataGridView1.Columns(9).MinimumWidth = 2
        Me.DataGridView1.Columns(13).MinimumWidth = 2
        Me.DataGridView1.Columns(17).MinimumWidth = 2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 44)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 55
        Me.DataGridView1.Size = New System.Drawing.Size(749, 250)
        Me.DataGridView1.TabIndex = 1
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView2.ColumnCount = 5
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(12, 302)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersWidth = 55
        Me.DataGridView2.Size = New System.Drawing.Size(370, 250)
        Me.DataGridView2.TabIndex = 2
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView3.ColumnCount = 5
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(391, 302)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowHeadersWidth = 55
        Me.DataGridView3.Size = New System.Drawing.Size(370, 250)
        Me.DataGridView3.TabIndex = 3
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView4.ColumnCount = 5
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Location = New System.Drawing.Point(12, 560)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.RowHeadersWidth = 55
        Me.DataGridView4.Size = New System.Drawing.Size(370, 250)
        Me.DataGridView4.TabIndex = 4
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(561, 14)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(200, 20)
        Me.TextBox1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(540, 32)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Grundsystem"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.Label61)
        Me.Panel1.Controls.Add(Me.NumericUpDown_7_1)
        Me.Panel1.Controls.Add(Me.NumericUpDown_7_x)
        Me.Panel1.Controls.Add(Me.NumericUpDown_7_2)
        Me.Panel1.Controls.Add(Me.NumericUpDown_8_1)
        Me.Panel1.Controls.Add(Me.NumericUpDown_8_x)
        Me.Panel1.Controls.Add(Me.NumericUpDown_8_2)
        Me.Panel1.Controls.Add(Me.NumericUpDown_9_1)
        Me.Panel1.Controls.Add(Me.NumericUpDown_9_x)
        Me.Panel1.Controls.Add(Me.NumericUpDown_9_2)
        Me.Panel1.Controls.Add(Me.NumericUpDown_10_1)
        Me.Panel1.Controls.Add(Me.NumericUpDown_10_x)
        Me.Panel1.Controls.Add(Me.NumericUpDown_10_2)
        Me.Panel1.Controls.Add(Me.NumericUpDown_11_1)
        Me.Panel1.Controls.Add(Me.NumericUpDown_11_x)
        Me.Panel1.Controls.Add(Me.NumericUpDown_11_2)
        Me.Panel1.Controls.Add(Me.NumericUpDown_12_1)
        Me.Panel1.Controls.Add(Me.NumericUpDown_12_x)
        Me.Panel1.Controls.Add(Me.NumericUpDown_12_2)
        Me.Panel1.Controls.Add(Me.NumericUpDown_13_1)
        Me.Panel1.Controls.Add(Me.NumericUpDown_13_x)
        Me.Panel1.Controls.Add(Me.NumericUpDown_13_2)
        Me.Panel1.Controls.Add(Me.NumericUpDown_14_1)
        Me.Panel1.Controls.Add(Me.NumericUpDown_14_x)
        Me.Panel1.Controls.Add(Me.NumericUpDown_14_2)
        Me.Panel1.Location = New System.Drawing.Point(391, 560)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(370, 250)
        Me.Panel1.TabIndex = 6
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(10, 13)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(46, 13)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "Match 7"
        '
        'NumericUpDown_7_1
        '
        Me.NumericUpDown_7_1.Location = New System.Drawing.Point(90, 10)
        Me.NumericUpDown_7_1.Name = "NumericUpDown_7_1"
        Me.NumericUpDown_7_1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_7_1.TabIndex = 1
        '
        'NumericUpDown_7_x
        '
        Me.NumericUpDown_7_x.Location = New System.Drawing.Point(170, 10)
        Me.NumericUpDown_7_x.Name = "NumericUpDown_7_x"
        Me.NumericUpDown_7_x.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_7_x.TabIndex = 2
        '
        'NumericUpDown_7_2
        '
        Me.NumericUpDown_7_2.Location = New System.Drawing.Point(250, 10)
        Me.NumericUpDown_7_2.Name = "NumericUpDown_7_2"
        Me.NumericUpDown_7_2.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_7_2.TabIndex = 3
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(10, 42)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(46, 13)
        Me.Label49.TabIndex = 4
        Me.Label49.Text = "Match 8"
        '
        'NumericUpDown_8_1
        '
        Me.NumericUpDown_8_1.Location = New System.Drawing.Point(90, 39)
        Me.NumericUpDown_8_1.Name = "NumericUpDown_8_1"
        Me.NumericUpDown_8_1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_8_1.TabIndex = 5
        '
        'NumericUpDown_8_x
        '
        Me.NumericUpDown_8_x.Location = New System.Drawing.Point(170, 39)
        Me.NumericUpDown_8_x.Name = "NumericUpDown_8_x"
        Me.NumericUpDown_8_x.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_8_x.TabIndex = 6
        '
        'NumericUpDown_8_2
        '
        Me.NumericUpDown_8_2.Location = New System.Drawing.Point(250, 39)
        Me.NumericUpDown_8_2.Name = "NumericUpDown_8_2"
        Me.NumericUpDown_8_2.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_8_2.TabIndex = 7
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(10, 71)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(46, 13)
        Me.Label44.TabIndex = 8
        Me.Label44.Text = "Match 9"
        '
        'NumericUpDown_9_1
        '
        Me.NumericUpDown_9_1.Location = New System.Drawing.Point(90, 68)
        Me.NumericUpDown_9_1.Name = "NumericUpDown_9_1"
        Me.NumericUpDown_9_1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_9_1.TabIndex = 9
        '
        'NumericUpDown_9_x
        '
        Me.NumericUpDown_9_x.Location = New System.Drawing.Point(170, 68)
        Me.NumericUpDown_9_x.Name = "NumericUpDown_9_x"
        Me.NumericUpDown_9_x.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_9_x.TabIndex = 10
        '
        'NumericUpDown_9_2
        '
        Me.NumericUpDown_9_2.Location = New System.Drawing.Point(250, 68)
        Me.NumericUpDown_9_2.Name = "NumericUpDown_9_2"
        Me.NumericUpDown_9_2.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_9_2.TabIndex = 11
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(10, 100)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(46, 13)
        Me.Label45.TabIndex = 12
        Me.Label45.Text = "Match 10"
        '
        'NumericUpDown_10_1
        '
        Me.NumericUpDown_10_1.Location = New System.Drawing.Point(90, 97)
        Me.NumericUpDown_10_1.Name = "NumericUpDown_10_1"
        Me.NumericUpDown_10_1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_10_1.TabIndex = 13
        '
        'NumericUpDown_10_x
        '
        Me.NumericUpDown_10_x.Location = New System.Drawing.Point(170, 97)
        Me.NumericUpDown_10_x.Name = "NumericUpDown_10_x"
        Me.NumericUpDown_10_x.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_10_x.TabIndex = 14
        '
        'NumericUpDown_10_2
        '
        Me.NumericUpDown_10_2.Location = New System.Drawing.Point(250, 97)
        Me.NumericUpDown_10_2.Name = "NumericUpDown_10_2"
        Me.NumericUpDown_10_2.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_10_2.TabIndex = 15
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(10, 129)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(46, 13)
        Me.Label50.TabIndex = 16
        Me.Label50.Text = "Match 11"
        '
        'NumericUpDown_11_1
        '
        Me.NumericUpDown_11_1.Location = New System.Drawing.Point(90, 126)
        Me.NumericUpDown_11_1.Name = "NumericUpDown_11_1"
        Me.NumericUpDown_11_1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_11_1.TabIndex = 17
        '
        'NumericUpDown_11_x
        '
        Me.NumericUpDown_11_x.Location = New System.Drawing.Point(170, 126)
        Me.NumericUpDown_11_x.Name = "NumericUpDown_11_x"
        Me.NumericUpDown_11_x.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_11_x.TabIndex = 18
        '
        'NumericUpDown_11_2
        '
        Me.NumericUpDown_11_2.Location = New System.Drawing.Point(250, 126)
        Me.NumericUpDown_11_2.Name = "NumericUpDown_11_2"
        Me.NumericUpDown_11_2.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_11_2.TabIndex = 19
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(10, 158)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(46, 13)
        Me.Label51.TabIndex = 20
        Me.Label51.Text = "Match 12"
        '
        'NumericUpDown_12_1
        '
        Me.NumericUpDown_12_1.Location = New System.Drawing.Point(90, 155)
        Me.NumericUpDown_12_1.Name = "NumericUpDown_12_1"
        Me.NumericUpDown_12_1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_12_1.TabIndex = 21
        '
        'NumericUpDown_12_x
        '
        Me.NumericUpDown_12_x.Location = New System.Drawing.Point(170, 155)
        Me.NumericUpDown_12_x.Name = "NumericUpDown_12_x"
        Me.NumericUpDown_12_x.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_12_x.TabIndex = 22
        '
        'NumericUpDown_12_2
        '
        Me.NumericUpDown_12_2.Location = New System.Drawing.Point(250, 155)
        Me.NumericUpDown_12_2.Name = "NumericUpDown_12_2"
        Me.NumericUpDown_12_2.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_12_2.TabIndex = 23
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 187)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(46, 13)
        Me.Label47.TabIndex = 24
        Me.Label47.Text = "Match 13"
        '
        'NumericUpDown_13_1
        '
        Me.NumericUpDown_13_1.Location = New System.Drawing.Point(90, 184)
        Me.NumericUpDown_13_1.Name = "NumericUpDown_13_1"
        Me.NumericUpDown_13_1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_13_1.TabIndex = 25
        '
        'NumericUpDown_13_x
        '
        Me.NumericUpDown_13_x.Location = New System.Drawing.Point(170, 184)
        Me.NumericUpDown_13_x.Name = "NumericUpDown_13_x"
        Me.NumericUpDown_13_x.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_13_x.TabIndex = 26
        '
        'NumericUpDown_13_2
        '
        Me.NumericUpDown_13_2.Location = New System.Drawing.Point(250, 184)
        Me.NumericUpDown_13_2.Name = "NumericUpDown_13_2"
        Me.NumericUpDown_13_2.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_13_2.TabIndex = 27
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(10, 216)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(46, 13)
        Me.Label61.TabIndex = 28
        Me.Label61.Text = "Match 14"
        '
        'NumericUpDown_14_1
        '
        Me.NumericUpDown_14_1.Location = New System.Drawing.Point(90, 213)
        Me.NumericUpDown_14_1.Name = "NumericUpDown_14_1"
        Me.NumericUpDown_14_1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_14_1.TabIndex = 29
        '
        'NumericUpDown_14_x
        '
        Me.NumericUpDown_14_x.Location = New System.Drawing.Point(170, 213)
        Me.NumericUpDown_14_x.Name = "NumericUpDown_14_x"
        Me.NumericUpDown_14_x.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_14_x.TabIndex = 30
        '
        'NumericUpDown_14_2
        '
        Me.NumericUpDown_14_2.Location = New System.Drawing.Point(250, 213)
        Me.NumericUpDown_14_2.Name = "NumericUpDown_14_2"
        Me.NumericUpDown_14_2.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_14_2.TabIndex = 31
        '
        'Form16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(773, 822)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DataGridView4)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form16"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form16"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumericUpDown_7_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_7_x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_7_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_8_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_8_x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_8_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_9_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_9_x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_9_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_10_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_10_x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_10_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_11_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_11_x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_11_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_12_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_12_x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_12_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_13_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_13_x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_13_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_14_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_14_x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_14_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_7_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_7_x As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_7_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_8_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_8_x As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_8_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_9_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_9_x As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_9_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_10_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_10_x As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_10_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_11_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_11_x As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_11_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_12_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_12_x As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_12_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_13_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_13_x As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_13_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_14_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_14_x As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_14_2 As System.Windows.Forms.NumericUpDown
End Class
