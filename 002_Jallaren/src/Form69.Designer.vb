<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form69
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.Panel63 = New System.Windows.Forms.Panel()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button404 = New System.Windows.Forms.Button()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.rad_mall_13_2 = New System.Windows.Forms.Button()
        Me.rad_mall_13_X = New System.Windows.Forms.Button()
        Me.rad_mall_13_1 = New System.Windows.Forms.Button()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.rad_mall_12_2 = New System.Windows.Forms.Button()
        Me.rad_mall_12_X = New System.Windows.Forms.Button()
        Me.rad_mall_12_1 = New System.Windows.Forms.Button()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.rad_mall_11_2 = New System.Windows.Forms.Button()
        Me.rad_mall_11_X = New System.Windows.Forms.Button()
        Me.rad_mall_11_1 = New System.Windows.Forms.Button()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.rad_mall_10_2 = New System.Windows.Forms.Button()
        Me.rad_mall_10_X = New System.Windows.Forms.Button()
        Me.rad_mall_10_1 = New System.Windows.Forms.Button()
        Me.Label281 = New System.Windows.Forms.Label()
        Me.rad_mall_9_2 = New System.Windows.Forms.Button()
        Me.rad_mall_9_X = New System.Windows.Forms.Button()
        Me.rad_mall_9_1 = New System.Windows.Forms.Button()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.rad_mall_8_2 = New System.Windows.Forms.Button()
        Me.rad_mall_8_X = New System.Windows.Forms.Button()
        Me.rad_mall_8_1 = New System.Windows.Forms.Button()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.rad_mall_7_2 = New System.Windows.Forms.Button()
        Me.rad_mall_7_X = New System.Windows.Forms.Button()
        Me.rad_mall_7_1 = New System.Windows.Forms.Button()
        Me.Label284 = New System.Windows.Forms.Label()
        Me.rad_mall_6_2 = New System.Windows.Forms.Button()
        Me.rad_mall_6_X = New System.Windows.Forms.Button()
        Me.rad_mall_6_1 = New System.Windows.Forms.Button()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.rad_mall_5_2 = New System.Windows.Forms.Button()
        Me.rad_mall_5_X = New System.Windows.Forms.Button()
        Me.rad_mall_5_1 = New System.Windows.Forms.Button()
        Me.Label286 = New System.Windows.Forms.Label()
        Me.rad_mall_4_2 = New System.Windows.Forms.Button()
        Me.rad_mall_4_X = New System.Windows.Forms.Button()
        Me.rad_mall_4_1 = New System.Windows.Forms.Button()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.rad_mall_3_2 = New System.Windows.Forms.Button()
        Me.rad_mall_3_X = New System.Windows.Forms.Button()
        Me.rad_mall_3_1 = New System.Windows.Forms.Button()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.rad_mall_2_2 = New System.Windows.Forms.Button()
        Me.rad_mall_2_X = New System.Windows.Forms.Button()
        Me.rad_mall_2_1 = New System.Windows.Forms.Button()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.Label290 = New System.Windows.Forms.Label()
        Me.rad_mall_1_2 = New System.Windows.Forms.Button()
        Me.rad_mall_1_X = New System.Windows.Forms.Button()
        Me.rad_mall_1_1 = New System.Windows.Forms.Button()
        Me.Label291 = New System.Windows.Forms.Label()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.Label293 = New System.Windows.Forms.Label()
        Me.Label294 = New System.Windows.Forms.Label()
        Me.Label295 = New System.Windows.Forms.Label()
        Me.Label296 = New System.Windows.Forms.Label()
        Me.Label297 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.U_RAD_0 = New System.Windows.Forms.Button()
        Me.U_RAD_13 = New System.Windows.Forms.Button()
        Me.U_RAD_12 = New System.Windows.Forms.Button()
        Me.U_RAD_11 = New System.Windows.Forms.Button()
        Me.U_RAD_10 = New System.Windows.Forms.Button()
        Me.U_RAD_9 = New System.Windows.Forms.Button()
        Me.U_RAD_8 = New System.Windows.Forms.Button()
        Me.U_RAD_7 = New System.Windows.Forms.Button()
        Me.U_RAD_6 = New System.Windows.Forms.Button()
        Me.U_RAD_5 = New System.Windows.Forms.Button()
        Me.U_RAD_4 = New System.Windows.Forms.Button()
        Me.U_RAD_3 = New System.Windows.Forms.Button()
        Me.U_RAD_2 = New System.Windows.Forms.Button()
        Me.U_RAD_1 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ComboBox43 = New System.Windows.Forms.ComboBox()
        Me.ComboBox44 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ComboBox45 = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.ComboBox46 = New System.Windows.Forms.ComboBox()
        Me.ComboBox47 = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ComboBox48 = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ComboBox49 = New System.Windows.Forms.ComboBox()
        Me.ComboBox50 = New System.Windows.Forms.ComboBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.ComboBox51 = New System.Windows.Forms.ComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ComboBox52 = New System.Windows.Forms.ComboBox()
        Me.ComboBox53 = New System.Windows.Forms.ComboBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.ComboBox54 = New System.Windows.Forms.ComboBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.ComboBox55 = New System.Windows.Forms.ComboBox()
        Me.ComboBox56 = New System.Windows.Forms.ComboBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.ComboBox57 = New System.Windows.Forms.ComboBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.ComboBox58 = New System.Windows.Forms.ComboBox()
        Me.ComboBox59 = New System.Windows.Forms.ComboBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.ComboBox60 = New System.Windows.Forms.ComboBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.ComboBox61 = New System.Windows.Forms.ComboBox()
        Me.ComboBox62 = New System.Windows.Forms.ComboBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.ComboBox63 = New System.Windows.Forms.ComboBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.ComboBox64 = New System.Windows.Forms.ComboBox()
        Me.ComboBox65 = New System.Windows.Forms.ComboBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.ComboBox66 = New System.Windows.Forms.ComboBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.ComboBox67 = New System.Windows.Forms.ComboBox()
        Me.ComboBox68 = New System.Windows.Forms.ComboBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.ComboBox69 = New System.Windows.Forms.ComboBox()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.ComboBox70 = New System.Windows.Forms.ComboBox()
        Me.ComboBox71 = New System.Windows.Forms.ComboBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.ComboBox72 = New System.Windows.Forms.ComboBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.ComboBox73 = New System.Windows.Forms.ComboBox()
        Me.ComboBox74 = New System.Windows.Forms.ComboBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.ComboBox75 = New System.Windows.Forms.ComboBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.ComboBox76 = New System.Windows.Forms.ComboBox()
        Me.ComboBox77 = New System.Windows.Forms.ComboBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.ComboBox78 = New System.Windows.Forms.ComboBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.ComboBox79 = New System.Windows.Forms.ComboBox()
        Me.ComboBox80 = New System.Windows.Forms.ComboBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.ComboBox40 = New System.Windows.Forms.ComboBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.ComboBox41 = New System.Windows.Forms.ComboBox()
        Me.ComboBox42 = New System.Windows.Forms.ComboBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.ComboBox37 = New System.Windows.Forms.ComboBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.ComboBox38 = New System.Windows.Forms.ComboBox()
        Me.ComboBox39 = New System.Windows.Forms.ComboBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.ComboBox34 = New System.Windows.Forms.ComboBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.ComboBox35 = New System.Windows.Forms.ComboBox()
        Me.ComboBox36 = New System.Windows.Forms.ComboBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.ComboBox31 = New System.Windows.Forms.ComboBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.ComboBox32 = New System.Windows.Forms.ComboBox()
        Me.ComboBox33 = New System.Windows.Forms.ComboBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.ComboBox28 = New System.Windows.Forms.ComboBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.ComboBox29 = New System.Windows.Forms.ComboBox()
        Me.ComboBox30 = New System.Windows.Forms.ComboBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.ComboBox25 = New System.Windows.Forms.ComboBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.ComboBox26 = New System.Windows.Forms.ComboBox()
        Me.ComboBox27 = New System.Windows.Forms.ComboBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.ComboBox22 = New System.Windows.Forms.ComboBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.ComboBox23 = New System.Windows.Forms.ComboBox()
        Me.ComboBox24 = New System.Windows.Forms.ComboBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.ComboBox21 = New System.Windows.Forms.ComboBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Button120 = New System.Windows.Forms.Button()
        Me.Button121 = New System.Windows.Forms.Button()
        Me.Button122 = New System.Windows.Forms.Button()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Button123 = New System.Windows.Forms.Button()
        Me.Button124 = New System.Windows.Forms.Button()
        Me.Button125 = New System.Windows.Forms.Button()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Button126 = New System.Windows.Forms.Button()
        Me.Button127 = New System.Windows.Forms.Button()
        Me.Button128 = New System.Windows.Forms.Button()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Button129 = New System.Windows.Forms.Button()
        Me.Button130 = New System.Windows.Forms.Button()
        Me.Button131 = New System.Windows.Forms.Button()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Button132 = New System.Windows.Forms.Button()
        Me.Button133 = New System.Windows.Forms.Button()
        Me.Button134 = New System.Windows.Forms.Button()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Button135 = New System.Windows.Forms.Button()
        Me.Button136 = New System.Windows.Forms.Button()
        Me.Button137 = New System.Windows.Forms.Button()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Button138 = New System.Windows.Forms.Button()
        Me.Button139 = New System.Windows.Forms.Button()
        Me.Button140 = New System.Windows.Forms.Button()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Button141 = New System.Windows.Forms.Button()
        Me.Button142 = New System.Windows.Forms.Button()
        Me.Button143 = New System.Windows.Forms.Button()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Button144 = New System.Windows.Forms.Button()
        Me.Button145 = New System.Windows.Forms.Button()
        Me.Button146 = New System.Windows.Forms.Button()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Button147 = New System.Windows.Forms.Button()
        Me.Button148 = New System.Windows.Forms.Button()
        Me.Button149 = New System.Windows.Forms.Button()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Button150 = New System.Windows.Forms.Button()
        Me.Button151 = New System.Windows.Forms.Button()
        Me.Button152 = New System.Windows.Forms.Button()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Button153 = New System.Windows.Forms.Button()
        Me.Button154 = New System.Windows.Forms.Button()
        Me.Button155 = New System.Windows.Forms.Button()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.byt_1_2 = New System.Windows.Forms.Button()
        Me.byt_1_X = New System.Windows.Forms.Button()
        Me.byt_1_1 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.Button98 = New System.Windows.Forms.Button()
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
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Button99 = New System.Windows.Forms.Button()
        Me.Button100 = New System.Windows.Forms.Button()
        Me.Button101 = New System.Windows.Forms.Button()
        Me.Button102 = New System.Windows.Forms.Button()
        Me.Button103 = New System.Windows.Forms.Button()
        Me.Button104 = New System.Windows.Forms.Button()
        Me.Button105 = New System.Windows.Forms.Button()
        Me.Button106 = New System.Windows.Forms.Button()
        Me.Button107 = New System.Windows.Forms.Button()
        Me.Button108 = New System.Windows.Forms.Button()
        Me.Button109 = New System.Windows.Forms.Button()
        Me.Button110 = New System.Windows.Forms.Button()
        Me.Button111 = New System.Windows.Forms.Button()
        Me.Button112 = New System.Windows.Forms.Button()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Button113 = New System.Windows.Forms.Button()
        Me.Button114 = New System.Windows.Forms.Button()
        Me.Button115 = New System.Windows.Forms.Button()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Button116 = New System.Windows.Forms.Button()
        Me.Button117 = New System.Windows.Forms.Button()
        Me.Button118 = New System.Windows.Forms.Button()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Button119 = New System.Windows.Forms.Button()
        Me.Button156 = New System.Windows.Forms.Button()
        Me.Button157 = New System.Windows.Forms.Button()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Button158 = New System.Windows.Forms.Button()
        Me.Button159 = New System.Windows.Forms.Button()
        Me.Button160 = New System.Windows.Forms.Button()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Button161 = New System.Windows.Forms.Button()
        Me.Button162 = New System.Windows.Forms.Button()
        Me.Button163 = New System.Windows.Forms.Button()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Button164 = New System.Windows.Forms.Button()
        Me.Button165 = New System.Windows.Forms.Button()
        Me.Button166 = New System.Windows.Forms.Button()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Button167 = New System.Windows.Forms.Button()
        Me.Button168 = New System.Windows.Forms.Button()
        Me.Button169 = New System.Windows.Forms.Button()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Button170 = New System.Windows.Forms.Button()
        Me.Button171 = New System.Windows.Forms.Button()
        Me.Button172 = New System.Windows.Forms.Button()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Button173 = New System.Windows.Forms.Button()
        Me.Button174 = New System.Windows.Forms.Button()
        Me.Button175 = New System.Windows.Forms.Button()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Button176 = New System.Windows.Forms.Button()
        Me.Button177 = New System.Windows.Forms.Button()
        Me.Button178 = New System.Windows.Forms.Button()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Button179 = New System.Windows.Forms.Button()
        Me.Button180 = New System.Windows.Forms.Button()
        Me.Button181 = New System.Windows.Forms.Button()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Button182 = New System.Windows.Forms.Button()
        Me.Button183 = New System.Windows.Forms.Button()
        Me.Button184 = New System.Windows.Forms.Button()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Button185 = New System.Windows.Forms.Button()
        Me.Button186 = New System.Windows.Forms.Button()
        Me.Button187 = New System.Windows.Forms.Button()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Button188 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.DataGridView1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel63.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(1188, 786)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.Panel44)
        Me.TabPage1.Controls.Add(Me.Panel8)
        Me.TabPage1.Controls.Add(Me.HScrollBar1)
        Me.TabPage1.Controls.Add(Me.Panel63)
        Me.TabPage1.Controls.Add(Me.Panel18)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.Panel4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1180, 760)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Mallar"
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11})
        Me.DataGridView1.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1168, 320)
        Me.DataGridView1.TabIndex = 0
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = ""
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = ""
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = ""
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = ""
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = ""
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.HeaderText = ""
        Me.Column7.Name = "Column7"
        '
        'Column8
        '
        Me.Column8.HeaderText = ""
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        Me.Column9.HeaderText = ""
        Me.Column9.Name = "Column9"
        '
        'Column10
        '
        Me.Column10.HeaderText = ""
        Me.Column10.Name = "Column10"
        '
        'Column11
        '
        Me.Column11.HeaderText = ""
        Me.Column11.Name = "Column11"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.NumericUpDown2)
        Me.Panel1.Controls.Add(Me.NumericUpDown1)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label87)
        Me.Panel1.Location = New System.Drawing.Point(6, 330)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1168, 33)
        Me.Panel1.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 18)
        Me.Label3.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(74, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 18)
        Me.Label2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(142, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 18)
        Me.Label1.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(210, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 18)
        Me.Label6.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(278, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 18)
        Me.Label5.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(346, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 18)
        Me.Label4.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(414, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 18)
        Me.Label7.TabIndex = 6
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(482, 6)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown2.TabIndex = 7
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(536, 6)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown1.TabIndex = 8
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(590, 6)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox1.TabIndex = 9
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"--", "  10", "  11", "  12"})
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(646, 6)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(64, 18)
        Me.Label87.TabIndex = 10
        '
        'Panel44
        '
        Me.Panel44.Location = New System.Drawing.Point(6, 367)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(1168, 12)
        Me.Panel44.TabIndex = 2
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label35)
        Me.Panel8.Controls.Add(Me.Button43)
        Me.Panel8.Controls.Add(Me.Button44)
        Me.Panel8.Controls.Add(Me.Button45)
        Me.Panel8.Controls.Add(Me.Label32)
        Me.Panel8.Controls.Add(Me.Button34)
        Me.Panel8.Controls.Add(Me.Button35)
        Me.Panel8.Controls.Add(Me.Button36)
        Me.Panel8.Controls.Add(Me.Label33)
        Me.Panel8.Controls.Add(Me.Button37)
        Me.Panel8.Controls.Add(Me.Button38)
        Me.Panel8.Controls.Add(Me.Button39)
        Me.Panel8.Controls.Add(Me.Label34)
        Me.Panel8.Controls.Add(Me.Button40)
        Me.Panel8.Controls.Add(Me.Button41)
        Me.Panel8.Controls.Add(Me.Button42)
        Me.Panel8.Controls.Add(Me.Label29)
        Me.Panel8.Controls.Add(Me.Button25)
        Me.Panel8.Controls.Add(Me.Button26)
        Me.Panel8.Controls.Add(Me.Button27)
        Me.Panel8.Controls.Add(Me.Label30)
        Me.Panel8.Controls.Add(Me.Button28)
        Me.Panel8.Controls.Add(Me.Button29)
        Me.Panel8.Controls.Add(Me.Button30)
        Me.Panel8.Controls.Add(Me.Label31)
        Me.Panel8.Controls.Add(Me.Button31)
        Me.Panel8.Controls.Add(Me.Button32)
        Me.Panel8.Controls.Add(Me.Button33)
        Me.Panel8.Controls.Add(Me.Label26)
        Me.Panel8.Controls.Add(Me.Button16)
        Me.Panel8.Controls.Add(Me.Button17)
        Me.Panel8.Controls.Add(Me.Button18)
        Me.Panel8.Controls.Add(Me.Label27)
        Me.Panel8.Controls.Add(Me.Button19)
        Me.Panel8.Controls.Add(Me.Button20)
        Me.Panel8.Controls.Add(Me.Button21)
        Me.Panel8.Controls.Add(Me.Label28)
        Me.Panel8.Controls.Add(Me.Button22)
        Me.Panel8.Controls.Add(Me.Button23)
        Me.Panel8.Controls.Add(Me.Button24)
        Me.Panel8.Controls.Add(Me.Label25)
        Me.Panel8.Controls.Add(Me.Button13)
        Me.Panel8.Controls.Add(Me.Button14)
        Me.Panel8.Controls.Add(Me.Button15)
        Me.Panel8.Controls.Add(Me.Label24)
        Me.Panel8.Controls.Add(Me.Button10)
        Me.Panel8.Controls.Add(Me.Button11)
        Me.Panel8.Controls.Add(Me.Button12)
        Me.Panel8.Controls.Add(Me.Label16)
        Me.Panel8.Controls.Add(Me.Label15)
        Me.Panel8.Controls.Add(Me.Button9)
        Me.Panel8.Controls.Add(Me.Button8)
        Me.Panel8.Controls.Add(Me.Button7)
        Me.Panel8.Location = New System.Drawing.Point(6, 383)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1168, 89)
        Me.Panel8.TabIndex = 3
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(6, 6)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(64, 18)
        Me.Label35.TabIndex = 0
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(74, 6)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(44, 23)
        Me.Button43.TabIndex = 1
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(122, 6)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(44, 23)
        Me.Button44.TabIndex = 2
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(170, 6)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(44, 23)
        Me.Button45.TabIndex = 3
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(218, 6)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 18)
        Me.Label32.TabIndex = 4
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(286, 6)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(44, 23)
        Me.Button34.TabIndex = 5
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(334, 6)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(44, 23)
        Me.Button35.TabIndex = 6
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(382, 6)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(44, 23)
        Me.Button36.TabIndex = 7
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(430, 6)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(64, 18)
        Me.Label33.TabIndex = 8
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(498, 6)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(44, 23)
        Me.Button37.TabIndex = 9
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(546, 6)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(44, 23)
        Me.Button38.TabIndex = 10
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(594, 6)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(44, 23)
        Me.Button39.TabIndex = 11
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(642, 6)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(64, 18)
        Me.Label34.TabIndex = 12
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(710, 6)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(44, 23)
        Me.Button40.TabIndex = 13
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(758, 6)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(44, 23)
        Me.Button41.TabIndex = 14
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(806, 6)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(44, 23)
        Me.Button42.TabIndex = 15
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(854, 6)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(64, 18)
        Me.Label29.TabIndex = 16
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(922, 6)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(44, 23)
        Me.Button25.TabIndex = 17
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(970, 6)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(44, 23)
        Me.Button26.TabIndex = 18
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(1018, 6)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(44, 23)
        Me.Button27.TabIndex = 19
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(1066, 6)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(64, 18)
        Me.Label30.TabIndex = 20
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(6, 33)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(44, 23)
        Me.Button28.TabIndex = 21
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(54, 33)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(44, 23)
        Me.Button29.TabIndex = 22
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(102, 33)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(44, 23)
        Me.Button30.TabIndex = 23
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(150, 33)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(64, 18)
        Me.Label31.TabIndex = 24
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(218, 33)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(44, 23)
        Me.Button31.TabIndex = 25
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(266, 33)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(44, 23)
        Me.Button32.TabIndex = 26
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(314, 33)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(44, 23)
        Me.Button33.TabIndex = 27
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(362, 33)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 18)
        Me.Label26.TabIndex = 28
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(430, 33)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(44, 23)
        Me.Button16.TabIndex = 29
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(478, 33)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(44, 23)
        Me.Button17.TabIndex = 30
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(526, 33)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(44, 23)
        Me.Button18.TabIndex = 31
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(574, 33)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(64, 18)
        Me.Label27.TabIndex = 32
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(642, 33)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(44, 23)
        Me.Button19.TabIndex = 33
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(690, 33)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(44, 23)
        Me.Button20.TabIndex = 34
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(738, 33)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(44, 23)
        Me.Button21.TabIndex = 35
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(786, 33)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(64, 18)
        Me.Label28.TabIndex = 36
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(854, 33)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(44, 23)
        Me.Button22.TabIndex = 37
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(902, 33)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(44, 23)
        Me.Button23.TabIndex = 38
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(950, 33)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(44, 23)
        Me.Button24.TabIndex = 39
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(998, 33)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(64, 18)
        Me.Label25.TabIndex = 40
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(1066, 33)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(44, 23)
        Me.Button13.TabIndex = 41
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(1114, 33)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(44, 23)
        Me.Button14.TabIndex = 42
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(6, 60)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(44, 23)
        Me.Button15.TabIndex = 43
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(54, 60)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(64, 18)
        Me.Label24.TabIndex = 44
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(122, 60)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(44, 23)
        Me.Button10.TabIndex = 45
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(170, 60)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(44, 23)
        Me.Button11.TabIndex = 46
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(218, 60)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(44, 23)
        Me.Button12.TabIndex = 47
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(266, 60)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 18)
        Me.Label16.TabIndex = 48
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(334, 60)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 18)
        Me.Label15.TabIndex = 49
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(402, 60)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(44, 23)
        Me.Button9.TabIndex = 50
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(450, 60)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(44, 23)
        Me.Button8.TabIndex = 51
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(498, 60)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(44, 23)
        Me.Button7.TabIndex = 52
        Me.Button7.UseVisualStyleBackColor = True
        '
        'HScrollBar1
        '
        Me.HScrollBar1.LargeChange = 1
        Me.HScrollBar1.Location = New System.Drawing.Point(6, 476)
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(1168, 17)
        Me.HScrollBar1.TabIndex = 4
        '
        'Panel63
        '
        Me.Panel63.Controls.Add(Me.Label254)
        Me.Panel63.Controls.Add(Me.Label253)
        Me.Panel63.Controls.Add(Me.Label252)
        Me.Panel63.Controls.Add(Me.Button404)
        Me.Panel63.Location = New System.Drawing.Point(6, 497)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(1168, 35)
        Me.Panel63.TabIndex = 5
        '
        'Label254
        '
        Me.Label254.Location = New System.Drawing.Point(6, 6)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(64, 18)
        Me.Label254.TabIndex = 0
        Me.Label254.Text = "40"
        '
        'Label253
        '
        Me.Label253.Location = New System.Drawing.Point(74, 6)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(64, 18)
        Me.Label253.TabIndex = 1
        Me.Label253.Text = "1"
        '
        'Label252
        '
        Me.Label252.Location = New System.Drawing.Point(142, 6)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(64, 18)
        Me.Label252.TabIndex = 2
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button404
        '
        Me.Button404.Location = New System.Drawing.Point(210, 6)
        Me.Button404.Name = "Button404"
        Me.Button404.Size = New System.Drawing.Size(92, 23)
        Me.Button404.TabIndex = 3
        Me.Button404.Text = "Öppna mallfil"
        Me.Button404.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.Label277)
        Me.Panel18.Controls.Add(Me.rad_mall_13_2)
        Me.Panel18.Controls.Add(Me.rad_mall_13_X)
        Me.Panel18.Controls.Add(Me.rad_mall_13_1)
        Me.Panel18.Controls.Add(Me.Label278)
        Me.Panel18.Controls.Add(Me.rad_mall_12_2)
        Me.Panel18.Controls.Add(Me.rad_mall_12_X)
        Me.Panel18.Controls.Add(Me.rad_mall_12_1)
        Me.Panel18.Controls.Add(Me.Label279)
        Me.Panel18.Controls.Add(Me.rad_mall_11_2)
        Me.Panel18.Controls.Add(Me.rad_mall_11_X)
        Me.Panel18.Controls.Add(Me.rad_mall_11_1)
        Me.Panel18.Controls.Add(Me.Label280)
        Me.Panel18.Controls.Add(Me.rad_mall_10_2)
        Me.Panel18.Controls.Add(Me.rad_mall_10_X)
        Me.Panel18.Controls.Add(Me.rad_mall_10_1)
        Me.Panel18.Controls.Add(Me.Label281)
        Me.Panel18.Controls.Add(Me.rad_mall_9_2)
        Me.Panel18.Controls.Add(Me.rad_mall_9_X)
        Me.Panel18.Controls.Add(Me.rad_mall_9_1)
        Me.Panel18.Controls.Add(Me.Label282)
        Me.Panel18.Controls.Add(Me.rad_mall_8_2)
        Me.Panel18.Controls.Add(Me.rad_mall_8_X)
        Me.Panel18.Controls.Add(Me.rad_mall_8_1)
        Me.Panel18.Controls.Add(Me.Label283)
        Me.Panel18.Controls.Add(Me.rad_mall_7_2)
        Me.Panel18.Controls.Add(Me.rad_mall_7_X)
        Me.Panel18.Controls.Add(Me.rad_mall_7_1)
        Me.Panel18.Controls.Add(Me.Label284)
        Me.Panel18.Controls.Add(Me.rad_mall_6_2)
        Me.Panel18.Controls.Add(Me.rad_mall_6_X)
        Me.Panel18.Controls.Add(Me.rad_mall_6_1)
        Me.Panel18.Controls.Add(Me.Label285)
        Me.Panel18.Controls.Add(Me.rad_mall_5_2)
        Me.Panel18.Controls.Add(Me.rad_mall_5_X)
        Me.Panel18.Controls.Add(Me.rad_mall_5_1)
        Me.Panel18.Controls.Add(Me.Label286)
        Me.Panel18.Controls.Add(Me.rad_mall_4_2)
        Me.Panel18.Controls.Add(Me.rad_mall_4_X)
        Me.Panel18.Controls.Add(Me.rad_mall_4_1)
        Me.Panel18.Controls.Add(Me.Label287)
        Me.Panel18.Controls.Add(Me.rad_mall_3_2)
        Me.Panel18.Controls.Add(Me.rad_mall_3_X)
        Me.Panel18.Controls.Add(Me.rad_mall_3_1)
        Me.Panel18.Controls.Add(Me.Label288)
        Me.Panel18.Controls.Add(Me.rad_mall_2_2)
        Me.Panel18.Controls.Add(Me.rad_mall_2_X)
        Me.Panel18.Controls.Add(Me.rad_mall_2_1)
        Me.Panel18.Controls.Add(Me.Label289)
        Me.Panel18.Controls.Add(Me.Label290)
        Me.Panel18.Controls.Add(Me.rad_mall_1_2)
        Me.Panel18.Controls.Add(Me.rad_mall_1_X)
        Me.Panel18.Controls.Add(Me.rad_mall_1_1)
        Me.Panel18.Controls.Add(Me.Label291)
        Me.Panel18.Controls.Add(Me.Label292)
        Me.Panel18.Controls.Add(Me.Label293)
        Me.Panel18.Controls.Add(Me.Label294)
        Me.Panel18.Controls.Add(Me.Label295)
        Me.Panel18.Controls.Add(Me.Label296)
        Me.Panel18.Controls.Add(Me.Label297)
        Me.Panel18.Controls.Add(Me.Label9)
        Me.Panel18.Location = New System.Drawing.Point(6, 536)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(1168, 89)
        Me.Panel18.TabIndex = 6
        '
        'Label277
        '
        Me.Label277.Location = New System.Drawing.Point(6, 6)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(64, 18)
        Me.Label277.TabIndex = 0
        '
        'rad_mall_13_2
        '
        Me.rad_mall_13_2.Location = New System.Drawing.Point(74, 6)
        Me.rad_mall_13_2.Name = "rad_mall_13_2"
        Me.rad_mall_13_2.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_13_2.TabIndex = 1
        Me.rad_mall_13_2.UseVisualStyleBackColor = True
        '
        'rad_mall_13_X
        '
        Me.rad_mall_13_X.Location = New System.Drawing.Point(122, 6)
        Me.rad_mall_13_X.Name = "rad_mall_13_X"
        Me.rad_mall_13_X.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_13_X.TabIndex = 2
        Me.rad_mall_13_X.UseVisualStyleBackColor = True
        '
        'rad_mall_13_1
        '
        Me.rad_mall_13_1.Location = New System.Drawing.Point(170, 6)
        Me.rad_mall_13_1.Name = "rad_mall_13_1"
        Me.rad_mall_13_1.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_13_1.TabIndex = 3
        Me.rad_mall_13_1.UseVisualStyleBackColor = True
        '
        'Label278
        '
        Me.Label278.Location = New System.Drawing.Point(218, 6)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(64, 18)
        Me.Label278.TabIndex = 4
        '
        'rad_mall_12_2
        '
        Me.rad_mall_12_2.Location = New System.Drawing.Point(286, 6)
        Me.rad_mall_12_2.Name = "rad_mall_12_2"
        Me.rad_mall_12_2.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_12_2.TabIndex = 5
        Me.rad_mall_12_2.UseVisualStyleBackColor = True
        '
        'rad_mall_12_X
        '
        Me.rad_mall_12_X.Location = New System.Drawing.Point(334, 6)
        Me.rad_mall_12_X.Name = "rad_mall_12_X"
        Me.rad_mall_12_X.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_12_X.TabIndex = 6
        Me.rad_mall_12_X.UseVisualStyleBackColor = True
        '
        'rad_mall_12_1
        '
        Me.rad_mall_12_1.Location = New System.Drawing.Point(382, 6)
        Me.rad_mall_12_1.Name = "rad_mall_12_1"
        Me.rad_mall_12_1.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_12_1.TabIndex = 7
        Me.rad_mall_12_1.UseVisualStyleBackColor = True
        '
        'Label279
        '
        Me.Label279.Location = New System.Drawing.Point(430, 6)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(64, 18)
        Me.Label279.TabIndex = 8
        '
        'rad_mall_11_2
        '
        Me.rad_mall_11_2.Location = New System.Drawing.Point(498, 6)
        Me.rad_mall_11_2.Name = "rad_mall_11_2"
        Me.rad_mall_11_2.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_11_2.TabIndex = 9
        Me.rad_mall_11_2.UseVisualStyleBackColor = True
        '
        'rad_mall_11_X
        '
        Me.rad_mall_11_X.Location = New System.Drawing.Point(546, 6)
        Me.rad_mall_11_X.Name = "rad_mall_11_X"
        Me.rad_mall_11_X.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_11_X.TabIndex = 10
        Me.rad_mall_11_X.UseVisualStyleBackColor = True
        '
        'rad_mall_11_1
        '
        Me.rad_mall_11_1.Location = New System.Drawing.Point(594, 6)
        Me.rad_mall_11_1.Name = "rad_mall_11_1"
        Me.rad_mall_11_1.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_11_1.TabIndex = 11
        Me.rad_mall_11_1.UseVisualStyleBackColor = True
        '
        'Label280
        '
        Me.Label280.Location = New System.Drawing.Point(642, 6)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(64, 18)
        Me.Label280.TabIndex = 12
        '
        'rad_mall_10_2
        '
        Me.rad_mall_10_2.Location = New System.Drawing.Point(710, 6)
        Me.rad_mall_10_2.Name = "rad_mall_10_2"
        Me.rad_mall_10_2.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_10_2.TabIndex = 13
        Me.rad_mall_10_2.UseVisualStyleBackColor = True
        '
        'rad_mall_10_X
        '
        Me.rad_mall_10_X.Location = New System.Drawing.Point(758, 6)
        Me.rad_mall_10_X.Name = "rad_mall_10_X"
        Me.rad_mall_10_X.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_10_X.TabIndex = 14
        Me.rad_mall_10_X.UseVisualStyleBackColor = True
        '
        'rad_mall_10_1
        '
        Me.rad_mall_10_1.Location = New System.Drawing.Point(806, 6)
        Me.rad_mall_10_1.Name = "rad_mall_10_1"
        Me.rad_mall_10_1.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_10_1.TabIndex = 15
        Me.rad_mall_10_1.UseVisualStyleBackColor = True
        '
        'Label281
        '
        Me.Label281.Location = New System.Drawing.Point(854, 6)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(64, 18)
        Me.Label281.TabIndex = 16
        '
        'rad_mall_9_2
        '
        Me.rad_mall_9_2.Location = New System.Drawing.Point(922, 6)
        Me.rad_mall_9_2.Name = "rad_mall_9_2"
        Me.rad_mall_9_2.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_9_2.TabIndex = 17
        Me.rad_mall_9_2.UseVisualStyleBackColor = True
        '
        'rad_mall_9_X
        '
        Me.rad_mall_9_X.Location = New System.Drawing.Point(970, 6)
        Me.rad_mall_9_X.Name = "rad_mall_9_X"
        Me.rad_mall_9_X.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_9_X.TabIndex = 18
        Me.rad_mall_9_X.UseVisualStyleBackColor = True
        '
        'rad_mall_9_1
        '
        Me.rad_mall_9_1.Location = New System.Drawing.Point(1018, 6)
        Me.rad_mall_9_1.Name = "rad_mall_9_1"
        Me.rad_mall_9_1.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_9_1.TabIndex = 19
        Me.rad_mall_9_1.UseVisualStyleBackColor = True
        '
        'Label282
        '
        Me.Label282.Location = New System.Drawing.Point(1066, 6)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(64, 18)
        Me.Label282.TabIndex = 20
        '
        'rad_mall_8_2
        '
        Me.rad_mall_8_2.Location = New System.Drawing.Point(6, 33)
        Me.rad_mall_8_2.Name = "rad_mall_8_2"
        Me.rad_mall_8_2.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_8_2.TabIndex = 21
        Me.rad_mall_8_2.UseVisualStyleBackColor = True
        '
        'rad_mall_8_X
        '
        Me.rad_mall_8_X.Location = New System.Drawing.Point(54, 33)
        Me.rad_mall_8_X.Name = "rad_mall_8_X"
        Me.rad_mall_8_X.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_8_X.TabIndex = 22
        Me.rad_mall_8_X.UseVisualStyleBackColor = True
        '
        'rad_mall_8_1
        '
        Me.rad_mall_8_1.Location = New System.Drawing.Point(102, 33)
        Me.rad_mall_8_1.Name = "rad_mall_8_1"
        Me.rad_mall_8_1.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_8_1.TabIndex = 23
        Me.rad_mall_8_1.UseVisualStyleBackColor = True
        '
        'Label283
        '
        Me.Label283.Location = New System.Drawing.Point(150, 33)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(64, 18)
        Me.Label283.TabIndex = 24
        '
        'rad_mall_7_2
        '
        Me.rad_mall_7_2.Location = New System.Drawing.Point(218, 33)
        Me.rad_mall_7_2.Name = "rad_mall_7_2"
        Me.rad_mall_7_2.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_7_2.TabIndex = 25
        Me.rad_mall_7_2.UseVisualStyleBackColor = True
        '
        'rad_mall_7_X
        '
        Me.rad_mall_7_X.Location = New System.Drawing.Point(266, 33)
        Me.rad_mall_7_X.Name = "rad_mall_7_X"
        Me.rad_mall_7_X.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_7_X.TabIndex = 26
        Me.rad_mall_7_X.UseVisualStyleBackColor = True
        '
        'rad_mall_7_1
        '
        Me.rad_mall_7_1.Location = New System.Drawing.Point(314, 33)
        Me.rad_mall_7_1.Name = "rad_mall_7_1"
        Me.rad_mall_7_1.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_7_1.TabIndex = 27
        Me.rad_mall_7_1.UseVisualStyleBackColor = True
        '
        'Label284
        '
        Me.Label284.Location = New System.Drawing.Point(362, 33)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(64, 18)
        Me.Label284.TabIndex = 28
        '
        'rad_mall_6_2
        '
        Me.rad_mall_6_2.Location = New System.Drawing.Point(430, 33)
        Me.rad_mall_6_2.Name = "rad_mall_6_2"
        Me.rad_mall_6_2.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_6_2.TabIndex = 29
        Me.rad_mall_6_2.UseVisualStyleBackColor = True
        '
        'rad_mall_6_X
        '
        Me.rad_mall_6_X.Location = New System.Drawing.Point(478, 33)
        Me.rad_mall_6_X.Name = "rad_mall_6_X"
        Me.rad_mall_6_X.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_6_X.TabIndex = 30
        Me.rad_mall_6_X.UseVisualStyleBackColor = True
        '
        'rad_mall_6_1
        '
        Me.rad_mall_6_1.Location = New System.Drawing.Point(526, 33)
        Me.rad_mall_6_1.Name = "rad_mall_6_1"
        Me.rad_mall_6_1.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_6_1.TabIndex = 31
        Me.rad_mall_6_1.UseVisualStyleBackColor = True
        '
        'Label285
        '
        Me.Label285.Location = New System.Drawing.Point(574, 33)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(64, 18)
        Me.Label285.TabIndex = 32
        '
        'rad_mall_5_2
        '
        Me.rad_mall_5_2.Location = New System.Drawing.Point(642, 33)
        Me.rad_mall_5_2.Name = "rad_mall_5_2"
        Me.rad_mall_5_2.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_5_2.TabIndex = 33
        Me.rad_mall_5_2.UseVisualStyleBackColor = True
        '
        'rad_mall_5_X
        '
        Me.rad_mall_5_X.Location = New System.Drawing.Point(690, 33)
        Me.rad_mall_5_X.Name = "rad_mall_5_X"
        Me.rad_mall_5_X.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_5_X.TabIndex = 34
        Me.rad_mall_5_X.UseVisualStyleBackColor = True
        '
        'rad_mall_5_1
        '
        Me.rad_mall_5_1.Location = New System.Drawing.Point(738, 33)
        Me.rad_mall_5_1.Name = "rad_mall_5_1"
        Me.rad_mall_5_1.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_5_1.TabIndex = 35
        Me.rad_mall_5_1.UseVisualStyleBackColor = True
        '
        'Label286
        '
        Me.Label286.Location = New System.Drawing.Point(786, 33)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(64, 18)
        Me.Label286.TabIndex = 36
        '
        'rad_mall_4_2
        '
        Me.rad_mall_4_2.Location = New System.Drawing.Point(854, 33)
        Me.rad_mall_4_2.Name = "rad_mall_4_2"
        Me.rad_mall_4_2.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_4_2.TabIndex = 37
        Me.rad_mall_4_2.UseVisualStyleBackColor = True
        '
        'rad_mall_4_X
        '
        Me.rad_mall_4_X.Location = New System.Drawing.Point(902, 33)
        Me.rad_mall_4_X.Name = "rad_mall_4_X"
        Me.rad_mall_4_X.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_4_X.TabIndex = 38
        Me.rad_mall_4_X.UseVisualStyleBackColor = True
        '
        'rad_mall_4_1
        '
        Me.rad_mall_4_1.Location = New System.Drawing.Point(950, 33)
        Me.rad_mall_4_1.Name = "rad_mall_4_1"
        Me.rad_mall_4_1.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_4_1.TabIndex = 39
        Me.rad_mall_4_1.UseVisualStyleBackColor = True
        '
        'Label287
        '
        Me.Label287.Location = New System.Drawing.Point(998, 33)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(64, 18)
        Me.Label287.TabIndex = 40
        '
        'rad_mall_3_2
        '
        Me.rad_mall_3_2.Location = New System.Drawing.Point(1066, 33)
        Me.rad_mall_3_2.Name = "rad_mall_3_2"
        Me.rad_mall_3_2.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_3_2.TabIndex = 41
        Me.rad_mall_3_2.UseVisualStyleBackColor = True
        '
        'rad_mall_3_X
        '
        Me.rad_mall_3_X.Location = New System.Drawing.Point(1114, 33)
        Me.rad_mall_3_X.Name = "rad_mall_3_X"
        Me.rad_mall_3_X.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_3_X.TabIndex = 42
        Me.rad_mall_3_X.UseVisualStyleBackColor = True
        '
        'rad_mall_3_1
        '
        Me.rad_mall_3_1.Location = New System.Drawing.Point(6, 60)
        Me.rad_mall_3_1.Name = "rad_mall_3_1"
        Me.rad_mall_3_1.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_3_1.TabIndex = 43
        Me.rad_mall_3_1.UseVisualStyleBackColor = True
        '
        'Label288
        '
        Me.Label288.Location = New System.Drawing.Point(54, 60)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(64, 18)
        Me.Label288.TabIndex = 44
        '
        'rad_mall_2_2
        '
        Me.rad_mall_2_2.Location = New System.Drawing.Point(122, 60)
        Me.rad_mall_2_2.Name = "rad_mall_2_2"
        Me.rad_mall_2_2.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_2_2.TabIndex = 45
        Me.rad_mall_2_2.UseVisualStyleBackColor = True
        '
        'rad_mall_2_X
        '
        Me.rad_mall_2_X.Location = New System.Drawing.Point(170, 60)
        Me.rad_mall_2_X.Name = "rad_mall_2_X"
        Me.rad_mall_2_X.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_2_X.TabIndex = 46
        Me.rad_mall_2_X.UseVisualStyleBackColor = True
        '
        'rad_mall_2_1
        '
        Me.rad_mall_2_1.Location = New System.Drawing.Point(218, 60)
        Me.rad_mall_2_1.Name = "rad_mall_2_1"
        Me.rad_mall_2_1.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_2_1.TabIndex = 47
        Me.rad_mall_2_1.UseVisualStyleBackColor = True
        '
        'Label289
        '
        Me.Label289.Location = New System.Drawing.Point(266, 60)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(64, 18)
        Me.Label289.TabIndex = 48
        '
        'Label290
        '
        Me.Label290.Location = New System.Drawing.Point(334, 60)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(64, 18)
        Me.Label290.TabIndex = 49
        '
        'rad_mall_1_2
        '
        Me.rad_mall_1_2.Location = New System.Drawing.Point(402, 60)
        Me.rad_mall_1_2.Name = "rad_mall_1_2"
        Me.rad_mall_1_2.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_1_2.TabIndex = 50
        Me.rad_mall_1_2.UseVisualStyleBackColor = True
        '
        'rad_mall_1_X
        '
        Me.rad_mall_1_X.Location = New System.Drawing.Point(450, 60)
        Me.rad_mall_1_X.Name = "rad_mall_1_X"
        Me.rad_mall_1_X.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_1_X.TabIndex = 51
        Me.rad_mall_1_X.UseVisualStyleBackColor = True
        '
        'rad_mall_1_1
        '
        Me.rad_mall_1_1.Location = New System.Drawing.Point(498, 60)
        Me.rad_mall_1_1.Name = "rad_mall_1_1"
        Me.rad_mall_1_1.Size = New System.Drawing.Size(44, 23)
        Me.rad_mall_1_1.TabIndex = 52
        Me.rad_mall_1_1.UseVisualStyleBackColor = True
        '
        'Label291
        '
        Me.Label291.Location = New System.Drawing.Point(546, 60)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(64, 18)
        Me.Label291.TabIndex = 53
        '
        'Label292
        '
        Me.Label292.Location = New System.Drawing.Point(614, 60)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(64, 18)
        Me.Label292.TabIndex = 54
        '
        'Label293
        '
        Me.Label293.Location = New System.Drawing.Point(682, 60)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(64, 18)
        Me.Label293.TabIndex = 55
        '
        'Label294
        '
        Me.Label294.Location = New System.Drawing.Point(750, 60)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(64, 18)
        Me.Label294.TabIndex = 56
        '
        'Label295
        '
        Me.Label295.Location = New System.Drawing.Point(818, 60)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(64, 18)
        Me.Label295.TabIndex = 57
        '
        'Label296
        '
        Me.Label296.Location = New System.Drawing.Point(886, 60)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(64, 18)
        Me.Label296.TabIndex = 58
        '
        'Label297
        '
        Me.Label297.Location = New System.Drawing.Point(954, 60)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(64, 18)
        Me.Label297.TabIndex = 59
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(1022, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 18)
        Me.Label9.TabIndex = 60
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(6, 629)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1168, 12)
        Me.Panel2.TabIndex = 7
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.NumericUpDown4)
        Me.Panel3.Controls.Add(Me.NumericUpDown3)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.U_RAD_0)
        Me.Panel3.Controls.Add(Me.U_RAD_13)
        Me.Panel3.Controls.Add(Me.U_RAD_12)
        Me.Panel3.Controls.Add(Me.U_RAD_11)
        Me.Panel3.Controls.Add(Me.U_RAD_10)
        Me.Panel3.Controls.Add(Me.U_RAD_9)
        Me.Panel3.Controls.Add(Me.U_RAD_8)
        Me.Panel3.Controls.Add(Me.U_RAD_7)
        Me.Panel3.Controls.Add(Me.U_RAD_6)
        Me.Panel3.Controls.Add(Me.U_RAD_5)
        Me.Panel3.Controls.Add(Me.U_RAD_4)
        Me.Panel3.Controls.Add(Me.U_RAD_3)
        Me.Panel3.Controls.Add(Me.U_RAD_2)
        Me.Panel3.Controls.Add(Me.U_RAD_1)
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Controls.Add(Me.PictureBox2)
        Me.Panel3.Location = New System.Drawing.Point(6, 645)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1168, 63)
        Me.Panel3.TabIndex = 8
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(6, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 18)
        Me.Label12.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(74, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 18)
        Me.Label13.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(142, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 18)
        Me.Label10.TabIndex = 2
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(210, 6)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 18)
        Me.Label20.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(278, 6)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 18)
        Me.Label19.TabIndex = 4
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(346, 6)
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown4.TabIndex = 5
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(400, 6)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown3.TabIndex = 6
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(454, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 18)
        Me.Label18.TabIndex = 7
        '
        'U_RAD_0
        '
        Me.U_RAD_0.Location = New System.Drawing.Point(522, 6)
        Me.U_RAD_0.Name = "U_RAD_0"
        Me.U_RAD_0.Size = New System.Drawing.Size(44, 23)
        Me.U_RAD_0.TabIndex = 8
        Me.U_RAD_0.UseVisualStyleBackColor = True
        '
        'U_RAD_13
        '
        Me.U_RAD_13.Location = New System.Drawing.Point(570, 6)
        Me.U_RAD_13.Name = "U_RAD_13"
        Me.U_RAD_13.Size = New System.Drawing.Size(44, 23)
        Me.U_RAD_13.TabIndex = 9
        Me.U_RAD_13.UseVisualStyleBackColor = True
        '
        'U_RAD_12
        '
        Me.U_RAD_12.Location = New System.Drawing.Point(618, 6)
        Me.U_RAD_12.Name = "U_RAD_12"
        Me.U_RAD_12.Size = New System.Drawing.Size(44, 23)
        Me.U_RAD_12.TabIndex = 10
        Me.U_RAD_12.UseVisualStyleBackColor = True
        '
        'U_RAD_11
        '
        Me.U_RAD_11.Location = New System.Drawing.Point(666, 6)
        Me.U_RAD_11.Name = "U_RAD_11"
        Me.U_RAD_11.Size = New System.Drawing.Size(44, 23)
        Me.U_RAD_11.TabIndex = 11
        Me.U_RAD_11.UseVisualStyleBackColor = True
        '
        'U_RAD_10
        '
        Me.U_RAD_10.Location = New System.Drawing.Point(714, 6)
        Me.U_RAD_10.Name = "U_RAD_10"
        Me.U_RAD_10.Size = New System.Drawing.Size(44, 23)
        Me.U_RAD_10.TabIndex = 12
        Me.U_RAD_10.UseVisualStyleBackColor = True
        '
        'U_RAD_9
        '
        Me.U_RAD_9.Location = New System.Drawing.Point(762, 6)
        Me.U_RAD_9.Name = "U_RAD_9"
        Me.U_RAD_9.Size = New System.Drawing.Size(44, 23)
        Me.U_RAD_9.TabIndex = 13
        Me.U_RAD_9.UseVisualStyleBackColor = True
        '
        'U_RAD_8
        '
        Me.U_RAD_8.Location = New System.Drawing.Point(810, 6)
        Me.U_RAD_8.Name = "U_RAD_8"
        Me.U_RAD_8.Size = New System.Drawing.Size(44, 23)
        Me.U_RAD_8.TabIndex = 14
        Me.U_RAD_8.UseVisualStyleBackColor = True
        '
        'U_RAD_7
        '
        Me.U_RAD_7.Location = New System.Drawing.Point(858, 6)
        Me.U_RAD_7.Name = "U_RAD_7"
        Me.U_RAD_7.Size = New System.Drawing.Size(44, 23)
        Me.U_RAD_7.TabIndex = 15
        Me.U_RAD_7.UseVisualStyleBackColor = True
        '
        'U_RAD_6
        '
        Me.U_RAD_6.Location = New System.Drawing.Point(906, 6)
        Me.U_RAD_6.Name = "U_RAD_6"
        Me.U_RAD_6.Size = New System.Drawing.Size(44, 23)
        Me.U_RAD_6.TabIndex = 16
        Me.U_RAD_6.UseVisualStyleBackColor = True
        '
        'U_RAD_5
        '
        Me.U_RAD_5.Location = New System.Drawing.Point(954, 6)
        Me.U_RAD_5.Name = "U_RAD_5"
        Me.U_RAD_5.Size = New System.Drawing.Size(44, 23)
        Me.U_RAD_5.TabIndex = 17
        Me.U_RAD_5.UseVisualStyleBackColor = True
        '
        'U_RAD_4
        '
        Me.U_RAD_4.Location = New System.Drawing.Point(1002, 6)
        Me.U_RAD_4.Name = "U_RAD_4"
        Me.U_RAD_4.Size = New System.Drawing.Size(44, 23)
        Me.U_RAD_4.TabIndex = 18
        Me.U_RAD_4.UseVisualStyleBackColor = True
        '
        'U_RAD_3
        '
        Me.U_RAD_3.Location = New System.Drawing.Point(1050, 6)
        Me.U_RAD_3.Name = "U_RAD_3"
        Me.U_RAD_3.Size = New System.Drawing.Size(44, 23)
        Me.U_RAD_3.TabIndex = 19
        Me.U_RAD_3.UseVisualStyleBackColor = True
        '
        'U_RAD_2
        '
        Me.U_RAD_2.Location = New System.Drawing.Point(1098, 6)
        Me.U_RAD_2.Name = "U_RAD_2"
        Me.U_RAD_2.Size = New System.Drawing.Size(44, 23)
        Me.U_RAD_2.TabIndex = 20
        Me.U_RAD_2.UseVisualStyleBackColor = True
        '
        'U_RAD_1
        '
        Me.U_RAD_1.Location = New System.Drawing.Point(6, 33)
        Me.U_RAD_1.Name = "U_RAD_1"
        Me.U_RAD_1.Size = New System.Drawing.Size(44, 23)
        Me.U_RAD_1.TabIndex = 21
        Me.U_RAD_1.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(54, 33)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox3.TabIndex = 22
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(82, 33)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.TabIndex = 23
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.Label56)
        Me.Panel4.Controls.Add(Me.Label55)
        Me.Panel4.Controls.Add(Me.Label54)
        Me.Panel4.Controls.Add(Me.Label53)
        Me.Panel4.Controls.Add(Me.Label52)
        Me.Panel4.Controls.Add(Me.Label51)
        Me.Panel4.Controls.Add(Me.Label49)
        Me.Panel4.Controls.Add(Me.Label48)
        Me.Panel4.Controls.Add(Me.Label47)
        Me.Panel4.Controls.Add(Me.Label46)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Location = New System.Drawing.Point(6, 712)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1168, 35)
        Me.Panel4.TabIndex = 9
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(6, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(44, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Byt tecken"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(54, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(44, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = ""
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(102, 6)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(64, 18)
        Me.Label56.TabIndex = 2
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(170, 6)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(64, 18)
        Me.Label55.TabIndex = 3
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(238, 6)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(64, 18)
        Me.Label54.TabIndex = 4
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(306, 6)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(64, 18)
        Me.Label53.TabIndex = 5
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(374, 6)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(64, 18)
        Me.Label52.TabIndex = 6
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(442, 6)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(64, 18)
        Me.Label51.TabIndex = 7
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(510, 6)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(64, 18)
        Me.Label49.TabIndex = 8
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(578, 6)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(64, 18)
        Me.Label48.TabIndex = 9
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(646, 6)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(64, 18)
        Me.Label47.TabIndex = 10
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(714, 6)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(64, 18)
        Me.Label46.TabIndex = 11
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(782, 6)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 18)
        Me.Label17.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(850, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 18)
        Me.Label14.TabIndex = 13
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(918, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 18)
        Me.Label11.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(986, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 18)
        Me.Label8.TabIndex = 15
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(1054, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(44, 23)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "Bygg"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel5)
        Me.TabPage2.Controls.Add(Me.Panel7)
        Me.TabPage2.Controls.Add(Me.Panel6)
        Me.TabPage2.Controls.Add(Me.Panel9)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1180, 760)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Byt tecken"
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.DataGridView2)
        Me.Panel5.Controls.Add(Me.PictureBox5)
        Me.Panel5.Controls.Add(Me.PictureBox19)
        Me.Panel5.Controls.Add(Me.PictureBox20)
        Me.Panel5.Controls.Add(Me.PictureBox21)
        Me.Panel5.Controls.Add(Me.PictureBox22)
        Me.Panel5.Controls.Add(Me.PictureBox23)
        Me.Panel5.Controls.Add(Me.PictureBox24)
        Me.Panel5.Controls.Add(Me.PictureBox25)
        Me.Panel5.Controls.Add(Me.PictureBox26)
        Me.Panel5.Controls.Add(Me.PictureBox27)
        Me.Panel5.Controls.Add(Me.PictureBox28)
        Me.Panel5.Controls.Add(Me.PictureBox29)
        Me.Panel5.Controls.Add(Me.PictureBox30)
        Me.Panel5.Controls.Add(Me.PictureBox31)
        Me.Panel5.Controls.Add(Me.PictureBox18)
        Me.Panel5.Controls.Add(Me.PictureBox17)
        Me.Panel5.Controls.Add(Me.PictureBox16)
        Me.Panel5.Controls.Add(Me.PictureBox15)
        Me.Panel5.Controls.Add(Me.PictureBox14)
        Me.Panel5.Controls.Add(Me.PictureBox13)
        Me.Panel5.Controls.Add(Me.PictureBox12)
        Me.Panel5.Controls.Add(Me.PictureBox11)
        Me.Panel5.Controls.Add(Me.PictureBox10)
        Me.Panel5.Controls.Add(Me.PictureBox9)
        Me.Panel5.Controls.Add(Me.PictureBox8)
        Me.Panel5.Controls.Add(Me.PictureBox7)
        Me.Panel5.Controls.Add(Me.PictureBox6)
        Me.Panel5.Controls.Add(Me.PictureBox4)
        Me.Panel5.Controls.Add(Me.Button5)
        Me.Panel5.Controls.Add(Me.Button4)
        Me.Panel5.Controls.Add(Me.NumericUpDown6)
        Me.Panel5.Controls.Add(Me.NumericUpDown5)
        Me.Panel5.Controls.Add(Me.Label57)
        Me.Panel5.Controls.Add(Me.Label50)
        Me.Panel5.Controls.Add(Me.Label21)
        Me.Panel5.Controls.Add(Me.ComboBox2)
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Controls.Add(Me.ComboBox43)
        Me.Panel5.Controls.Add(Me.ComboBox44)
        Me.Panel5.Controls.Add(Me.Label36)
        Me.Panel5.Controls.Add(Me.ComboBox45)
        Me.Panel5.Controls.Add(Me.Label37)
        Me.Panel5.Controls.Add(Me.Label38)
        Me.Panel5.Controls.Add(Me.ComboBox46)
        Me.Panel5.Controls.Add(Me.ComboBox47)
        Me.Panel5.Controls.Add(Me.Label39)
        Me.Panel5.Controls.Add(Me.ComboBox48)
        Me.Panel5.Controls.Add(Me.Label40)
        Me.Panel5.Controls.Add(Me.Label41)
        Me.Panel5.Controls.Add(Me.ComboBox49)
        Me.Panel5.Controls.Add(Me.ComboBox50)
        Me.Panel5.Controls.Add(Me.Label42)
        Me.Panel5.Controls.Add(Me.ComboBox51)
        Me.Panel5.Controls.Add(Me.Label43)
        Me.Panel5.Controls.Add(Me.Label44)
        Me.Panel5.Controls.Add(Me.ComboBox52)
        Me.Panel5.Controls.Add(Me.ComboBox53)
        Me.Panel5.Controls.Add(Me.Label127)
        Me.Panel5.Controls.Add(Me.ComboBox54)
        Me.Panel5.Controls.Add(Me.Label128)
        Me.Panel5.Controls.Add(Me.Label129)
        Me.Panel5.Controls.Add(Me.ComboBox55)
        Me.Panel5.Controls.Add(Me.ComboBox56)
        Me.Panel5.Controls.Add(Me.Label130)
        Me.Panel5.Controls.Add(Me.ComboBox57)
        Me.Panel5.Controls.Add(Me.Label131)
        Me.Panel5.Controls.Add(Me.Label132)
        Me.Panel5.Controls.Add(Me.ComboBox58)
        Me.Panel5.Controls.Add(Me.ComboBox59)
        Me.Panel5.Controls.Add(Me.Label133)
        Me.Panel5.Controls.Add(Me.ComboBox60)
        Me.Panel5.Controls.Add(Me.Label134)
        Me.Panel5.Controls.Add(Me.Label135)
        Me.Panel5.Controls.Add(Me.ComboBox61)
        Me.Panel5.Controls.Add(Me.ComboBox62)
        Me.Panel5.Controls.Add(Me.Label136)
        Me.Panel5.Controls.Add(Me.ComboBox63)
        Me.Panel5.Controls.Add(Me.Label137)
        Me.Panel5.Controls.Add(Me.Label138)
        Me.Panel5.Controls.Add(Me.ComboBox64)
        Me.Panel5.Controls.Add(Me.ComboBox65)
        Me.Panel5.Controls.Add(Me.Label139)
        Me.Panel5.Controls.Add(Me.ComboBox66)
        Me.Panel5.Controls.Add(Me.Label140)
        Me.Panel5.Controls.Add(Me.Label141)
        Me.Panel5.Controls.Add(Me.ComboBox67)
        Me.Panel5.Controls.Add(Me.ComboBox68)
        Me.Panel5.Controls.Add(Me.Label142)
        Me.Panel5.Controls.Add(Me.ComboBox69)
        Me.Panel5.Controls.Add(Me.Label143)
        Me.Panel5.Controls.Add(Me.Label144)
        Me.Panel5.Controls.Add(Me.ComboBox70)
        Me.Panel5.Controls.Add(Me.ComboBox71)
        Me.Panel5.Controls.Add(Me.Label145)
        Me.Panel5.Controls.Add(Me.ComboBox72)
        Me.Panel5.Controls.Add(Me.Label146)
        Me.Panel5.Controls.Add(Me.Label147)
        Me.Panel5.Controls.Add(Me.ComboBox73)
        Me.Panel5.Controls.Add(Me.ComboBox74)
        Me.Panel5.Controls.Add(Me.Label148)
        Me.Panel5.Controls.Add(Me.ComboBox75)
        Me.Panel5.Controls.Add(Me.Label149)
        Me.Panel5.Controls.Add(Me.Label150)
        Me.Panel5.Controls.Add(Me.ComboBox76)
        Me.Panel5.Controls.Add(Me.ComboBox77)
        Me.Panel5.Controls.Add(Me.Label151)
        Me.Panel5.Controls.Add(Me.ComboBox78)
        Me.Panel5.Controls.Add(Me.Label152)
        Me.Panel5.Controls.Add(Me.Label153)
        Me.Panel5.Controls.Add(Me.ComboBox79)
        Me.Panel5.Controls.Add(Me.ComboBox80)
        Me.Panel5.Controls.Add(Me.Label124)
        Me.Panel5.Controls.Add(Me.ComboBox40)
        Me.Panel5.Controls.Add(Me.Label125)
        Me.Panel5.Controls.Add(Me.Label126)
        Me.Panel5.Controls.Add(Me.ComboBox41)
        Me.Panel5.Controls.Add(Me.ComboBox42)
        Me.Panel5.Controls.Add(Me.Label121)
        Me.Panel5.Controls.Add(Me.ComboBox37)
        Me.Panel5.Controls.Add(Me.Label122)
        Me.Panel5.Controls.Add(Me.Label123)
        Me.Panel5.Controls.Add(Me.ComboBox38)
        Me.Panel5.Controls.Add(Me.ComboBox39)
        Me.Panel5.Controls.Add(Me.Label118)
        Me.Panel5.Controls.Add(Me.ComboBox34)
        Me.Panel5.Controls.Add(Me.Label119)
        Me.Panel5.Controls.Add(Me.Label120)
        Me.Panel5.Controls.Add(Me.ComboBox35)
        Me.Panel5.Controls.Add(Me.ComboBox36)
        Me.Panel5.Controls.Add(Me.Label115)
        Me.Panel5.Controls.Add(Me.ComboBox31)
        Me.Panel5.Controls.Add(Me.Label116)
        Me.Panel5.Controls.Add(Me.Label117)
        Me.Panel5.Controls.Add(Me.ComboBox32)
        Me.Panel5.Controls.Add(Me.ComboBox33)
        Me.Panel5.Controls.Add(Me.Label112)
        Me.Panel5.Controls.Add(Me.ComboBox28)
        Me.Panel5.Controls.Add(Me.Label113)
        Me.Panel5.Controls.Add(Me.Label114)
        Me.Panel5.Controls.Add(Me.ComboBox29)
        Me.Panel5.Controls.Add(Me.ComboBox30)
        Me.Panel5.Controls.Add(Me.Label109)
        Me.Panel5.Controls.Add(Me.ComboBox25)
        Me.Panel5.Controls.Add(Me.Label110)
        Me.Panel5.Controls.Add(Me.Label111)
        Me.Panel5.Controls.Add(Me.ComboBox26)
        Me.Panel5.Controls.Add(Me.ComboBox27)
        Me.Panel5.Controls.Add(Me.Label106)
        Me.Panel5.Controls.Add(Me.ComboBox22)
        Me.Panel5.Controls.Add(Me.Label107)
        Me.Panel5.Controls.Add(Me.Label108)
        Me.Panel5.Controls.Add(Me.ComboBox23)
        Me.Panel5.Controls.Add(Me.ComboBox24)
        Me.Panel5.Controls.Add(Me.Label103)
        Me.Panel5.Controls.Add(Me.ComboBox19)
        Me.Panel5.Controls.Add(Me.Label104)
        Me.Panel5.Controls.Add(Me.Label105)
        Me.Panel5.Controls.Add(Me.ComboBox20)
        Me.Panel5.Controls.Add(Me.ComboBox21)
        Me.Panel5.Controls.Add(Me.Label100)
        Me.Panel5.Controls.Add(Me.ComboBox16)
        Me.Panel5.Controls.Add(Me.Label101)
        Me.Panel5.Controls.Add(Me.Label102)
        Me.Panel5.Controls.Add(Me.ComboBox17)
        Me.Panel5.Controls.Add(Me.ComboBox18)
        Me.Panel5.Controls.Add(Me.Label97)
        Me.Panel5.Controls.Add(Me.ComboBox13)
        Me.Panel5.Controls.Add(Me.Label98)
        Me.Panel5.Controls.Add(Me.Label99)
        Me.Panel5.Controls.Add(Me.ComboBox14)
        Me.Panel5.Controls.Add(Me.ComboBox15)
        Me.Panel5.Controls.Add(Me.Label94)
        Me.Panel5.Controls.Add(Me.ComboBox10)
        Me.Panel5.Controls.Add(Me.Label95)
        Me.Panel5.Controls.Add(Me.Label96)
        Me.Panel5.Controls.Add(Me.ComboBox11)
        Me.Panel5.Controls.Add(Me.ComboBox12)
        Me.Panel5.Controls.Add(Me.Label91)
        Me.Panel5.Controls.Add(Me.ComboBox7)
        Me.Panel5.Controls.Add(Me.Label92)
        Me.Panel5.Controls.Add(Me.Label93)
        Me.Panel5.Controls.Add(Me.ComboBox8)
        Me.Panel5.Controls.Add(Me.ComboBox9)
        Me.Panel5.Controls.Add(Me.Label90)
        Me.Panel5.Controls.Add(Me.ComboBox6)
        Me.Panel5.Controls.Add(Me.Label89)
        Me.Panel5.Controls.Add(Me.Label88)
        Me.Panel5.Controls.Add(Me.Label67)
        Me.Panel5.Controls.Add(Me.ComboBox5)
        Me.Panel5.Controls.Add(Me.Button120)
        Me.Panel5.Controls.Add(Me.Button121)
        Me.Panel5.Controls.Add(Me.Button122)
        Me.Panel5.Controls.Add(Me.ComboBox4)
        Me.Panel5.Controls.Add(Me.Label68)
        Me.Panel5.Controls.Add(Me.Button123)
        Me.Panel5.Controls.Add(Me.Button124)
        Me.Panel5.Controls.Add(Me.Button125)
        Me.Panel5.Controls.Add(Me.Label69)
        Me.Panel5.Controls.Add(Me.Button126)
        Me.Panel5.Controls.Add(Me.Button127)
        Me.Panel5.Controls.Add(Me.Button128)
        Me.Panel5.Controls.Add(Me.Label70)
        Me.Panel5.Controls.Add(Me.Button129)
        Me.Panel5.Controls.Add(Me.Button130)
        Me.Panel5.Controls.Add(Me.Button131)
        Me.Panel5.Controls.Add(Me.Label71)
        Me.Panel5.Controls.Add(Me.Button132)
        Me.Panel5.Controls.Add(Me.Button133)
        Me.Panel5.Controls.Add(Me.Button134)
        Me.Panel5.Controls.Add(Me.Label72)
        Me.Panel5.Controls.Add(Me.Button135)
        Me.Panel5.Controls.Add(Me.Button136)
        Me.Panel5.Controls.Add(Me.Button137)
        Me.Panel5.Controls.Add(Me.Label73)
        Me.Panel5.Controls.Add(Me.Button138)
        Me.Panel5.Controls.Add(Me.Button139)
        Me.Panel5.Controls.Add(Me.Button140)
        Me.Panel5.Controls.Add(Me.Label74)
        Me.Panel5.Controls.Add(Me.Button141)
        Me.Panel5.Controls.Add(Me.Button142)
        Me.Panel5.Controls.Add(Me.Button143)
        Me.Panel5.Controls.Add(Me.Label75)
        Me.Panel5.Controls.Add(Me.Button144)
        Me.Panel5.Controls.Add(Me.Button145)
        Me.Panel5.Controls.Add(Me.Button146)
        Me.Panel5.Controls.Add(Me.Label76)
        Me.Panel5.Controls.Add(Me.Button147)
        Me.Panel5.Controls.Add(Me.Button148)
        Me.Panel5.Controls.Add(Me.Button149)
        Me.Panel5.Controls.Add(Me.Label77)
        Me.Panel5.Controls.Add(Me.Button150)
        Me.Panel5.Controls.Add(Me.Button151)
        Me.Panel5.Controls.Add(Me.Button152)
        Me.Panel5.Controls.Add(Me.Label78)
        Me.Panel5.Controls.Add(Me.Button153)
        Me.Panel5.Controls.Add(Me.Button154)
        Me.Panel5.Controls.Add(Me.Button155)
        Me.Panel5.Controls.Add(Me.Label79)
        Me.Panel5.Controls.Add(Me.Label80)
        Me.Panel5.Controls.Add(Me.byt_1_2)
        Me.Panel5.Controls.Add(Me.byt_1_X)
        Me.Panel5.Controls.Add(Me.byt_1_1)
        Me.Panel5.Controls.Add(Me.Button6)
        Me.Panel5.Location = New System.Drawing.Point(6, 6)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1168, 568)
        Me.Panel5.TabIndex = 0
        '
        'DataGridView2
        '
        Me.DataGridView2.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(1156, 220)
        Me.DataGridView2.TabIndex = 0
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(6, 230)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox5.TabIndex = 1
        '
        'PictureBox19
        '
        Me.PictureBox19.Location = New System.Drawing.Point(34, 230)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox19.TabIndex = 2
        '
        'PictureBox20
        '
        Me.PictureBox20.Location = New System.Drawing.Point(62, 230)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox20.TabIndex = 3
        '
        'PictureBox21
        '
        Me.PictureBox21.Location = New System.Drawing.Point(90, 230)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox21.TabIndex = 4
        '
        'PictureBox22
        '
        Me.PictureBox22.Location = New System.Drawing.Point(118, 230)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox22.TabIndex = 5
        '
        'PictureBox23
        '
        Me.PictureBox23.Location = New System.Drawing.Point(146, 230)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox23.TabIndex = 6
        '
        'PictureBox24
        '
        Me.PictureBox24.Location = New System.Drawing.Point(174, 230)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox24.TabIndex = 7
        '
        'PictureBox25
        '
        Me.PictureBox25.Location = New System.Drawing.Point(202, 230)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox25.TabIndex = 8
        '
        'PictureBox26
        '
        Me.PictureBox26.Location = New System.Drawing.Point(230, 230)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox26.TabIndex = 9
        '
        'PictureBox27
        '
        Me.PictureBox27.Location = New System.Drawing.Point(258, 230)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox27.TabIndex = 10
        '
        'PictureBox28
        '
        Me.PictureBox28.Location = New System.Drawing.Point(286, 230)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox28.TabIndex = 11
        '
        'PictureBox29
        '
        Me.PictureBox29.Location = New System.Drawing.Point(314, 230)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox29.TabIndex = 12
        '
        'PictureBox30
        '
        Me.PictureBox30.Location = New System.Drawing.Point(342, 230)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox30.TabIndex = 13
        '
        'PictureBox31
        '
        Me.PictureBox31.Location = New System.Drawing.Point(370, 230)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox31.TabIndex = 14
        '
        'PictureBox18
        '
        Me.PictureBox18.Location = New System.Drawing.Point(398, 230)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox18.TabIndex = 15
        '
        'PictureBox17
        '
        Me.PictureBox17.Location = New System.Drawing.Point(426, 230)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox17.TabIndex = 16
        '
        'PictureBox16
        '
        Me.PictureBox16.Location = New System.Drawing.Point(454, 230)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox16.TabIndex = 17
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(482, 230)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox15.TabIndex = 18
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(510, 230)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox14.TabIndex = 19
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(538, 230)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox13.TabIndex = 20
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(566, 230)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox12.TabIndex = 21
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(594, 230)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox11.TabIndex = 22
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(622, 230)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox10.TabIndex = 23
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(650, 230)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox9.TabIndex = 24
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(678, 230)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox8.TabIndex = 25
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(706, 230)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox7.TabIndex = 26
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(734, 230)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox6.TabIndex = 27
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(762, 230)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox4.TabIndex = 28
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(790, 230)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(44, 23)
        Me.Button5.TabIndex = 29
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(838, 230)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(44, 23)
        Me.Button4.TabIndex = 30
        Me.Button4.UseVisualStyleBackColor = True
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Location = New System.Drawing.Point(886, 230)
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown6.TabIndex = 31
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Location = New System.Drawing.Point(940, 230)
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown5.TabIndex = 32
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(994, 230)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(64, 18)
        Me.Label57.TabIndex = 33
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(1062, 230)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(64, 18)
        Me.Label50.TabIndex = 34
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(6, 258)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 18)
        Me.Label21.TabIndex = 35
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(74, 258)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox2.TabIndex = 36
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(130, 258)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 18)
        Me.Label22.TabIndex = 37
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(198, 258)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 18)
        Me.Label23.TabIndex = 38
        '
        'ComboBox43
        '
        Me.ComboBox43.Location = New System.Drawing.Point(266, 258)
        Me.ComboBox43.Name = "ComboBox43"
        Me.ComboBox43.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox43.TabIndex = 39
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox44
        '
        Me.ComboBox44.Location = New System.Drawing.Point(322, 258)
        Me.ComboBox44.Name = "ComboBox44"
        Me.ComboBox44.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox44.TabIndex = 40
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(378, 258)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(64, 18)
        Me.Label36.TabIndex = 41
        '
        'ComboBox45
        '
        Me.ComboBox45.Location = New System.Drawing.Point(446, 258)
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox45.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox45.TabIndex = 42
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(502, 258)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(64, 18)
        Me.Label37.TabIndex = 43
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(570, 258)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(64, 18)
        Me.Label38.TabIndex = 44
        '
        'ComboBox46
        '
        Me.ComboBox46.Location = New System.Drawing.Point(638, 258)
        Me.ComboBox46.Name = "ComboBox46"
        Me.ComboBox46.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox46.TabIndex = 45
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox47
        '
        Me.ComboBox47.Location = New System.Drawing.Point(694, 258)
        Me.ComboBox47.Name = "ComboBox47"
        Me.ComboBox47.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox47.TabIndex = 46
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(750, 258)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(64, 18)
        Me.Label39.TabIndex = 47
        '
        'ComboBox48
        '
        Me.ComboBox48.Location = New System.Drawing.Point(818, 258)
        Me.ComboBox48.Name = "ComboBox48"
        Me.ComboBox48.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox48.TabIndex = 48
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(874, 258)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(64, 18)
        Me.Label40.TabIndex = 49
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(942, 258)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(64, 18)
        Me.Label41.TabIndex = 50
        '
        'ComboBox49
        '
        Me.ComboBox49.Location = New System.Drawing.Point(1010, 258)
        Me.ComboBox49.Name = "ComboBox49"
        Me.ComboBox49.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox49.TabIndex = 51
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox50
        '
        Me.ComboBox50.Location = New System.Drawing.Point(1066, 258)
        Me.ComboBox50.Name = "ComboBox50"
        Me.ComboBox50.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox50.TabIndex = 52
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(6, 283)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(64, 18)
        Me.Label42.TabIndex = 53
        '
        'ComboBox51
        '
        Me.ComboBox51.Location = New System.Drawing.Point(74, 283)
        Me.ComboBox51.Name = "ComboBox51"
        Me.ComboBox51.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox51.TabIndex = 54
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(130, 283)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(64, 18)
        Me.Label43.TabIndex = 55
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(198, 283)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(64, 18)
        Me.Label44.TabIndex = 56
        '
        'ComboBox52
        '
        Me.ComboBox52.Location = New System.Drawing.Point(266, 283)
        Me.ComboBox52.Name = "ComboBox52"
        Me.ComboBox52.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox52.TabIndex = 57
        Me.ComboBox52.FormattingEnabled = True
        Me.ComboBox52.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox53
        '
        Me.ComboBox53.Location = New System.Drawing.Point(322, 283)
        Me.ComboBox53.Name = "ComboBox53"
        Me.ComboBox53.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox53.TabIndex = 58
        Me.ComboBox53.FormattingEnabled = True
        Me.ComboBox53.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(378, 283)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(64, 18)
        Me.Label127.TabIndex = 59
        '
        'ComboBox54
        '
        Me.ComboBox54.Location = New System.Drawing.Point(446, 283)
        Me.ComboBox54.Name = "ComboBox54"
        Me.ComboBox54.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox54.TabIndex = 60
        Me.ComboBox54.FormattingEnabled = True
        Me.ComboBox54.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(502, 283)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(64, 18)
        Me.Label128.TabIndex = 61
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(570, 283)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(64, 18)
        Me.Label129.TabIndex = 62
        '
        'ComboBox55
        '
        Me.ComboBox55.Location = New System.Drawing.Point(638, 283)
        Me.ComboBox55.Name = "ComboBox55"
        Me.ComboBox55.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox55.TabIndex = 63
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox56
        '
        Me.ComboBox56.Location = New System.Drawing.Point(694, 283)
        Me.ComboBox56.Name = "ComboBox56"
        Me.ComboBox56.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox56.TabIndex = 64
        Me.ComboBox56.FormattingEnabled = True
        Me.ComboBox56.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(750, 283)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(64, 18)
        Me.Label130.TabIndex = 65
        '
        'ComboBox57
        '
        Me.ComboBox57.Location = New System.Drawing.Point(818, 283)
        Me.ComboBox57.Name = "ComboBox57"
        Me.ComboBox57.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox57.TabIndex = 66
        Me.ComboBox57.FormattingEnabled = True
        Me.ComboBox57.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(874, 283)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(64, 18)
        Me.Label131.TabIndex = 67
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(942, 283)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(64, 18)
        Me.Label132.TabIndex = 68
        '
        'ComboBox58
        '
        Me.ComboBox58.Location = New System.Drawing.Point(1010, 283)
        Me.ComboBox58.Name = "ComboBox58"
        Me.ComboBox58.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox58.TabIndex = 69
        Me.ComboBox58.FormattingEnabled = True
        Me.ComboBox58.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox59
        '
        Me.ComboBox59.Location = New System.Drawing.Point(1066, 283)
        Me.ComboBox59.Name = "ComboBox59"
        Me.ComboBox59.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox59.TabIndex = 70
        Me.ComboBox59.FormattingEnabled = True
        Me.ComboBox59.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(6, 308)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(64, 18)
        Me.Label133.TabIndex = 71
        '
        'ComboBox60
        '
        Me.ComboBox60.Location = New System.Drawing.Point(74, 308)
        Me.ComboBox60.Name = "ComboBox60"
        Me.ComboBox60.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox60.TabIndex = 72
        Me.ComboBox60.FormattingEnabled = True
        Me.ComboBox60.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(130, 308)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(64, 18)
        Me.Label134.TabIndex = 73
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(198, 308)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(64, 18)
        Me.Label135.TabIndex = 74
        '
        'ComboBox61
        '
        Me.ComboBox61.Location = New System.Drawing.Point(266, 308)
        Me.ComboBox61.Name = "ComboBox61"
        Me.ComboBox61.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox61.TabIndex = 75
        Me.ComboBox61.FormattingEnabled = True
        Me.ComboBox61.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox62
        '
        Me.ComboBox62.Location = New System.Drawing.Point(322, 308)
        Me.ComboBox62.Name = "ComboBox62"
        Me.ComboBox62.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox62.TabIndex = 76
        Me.ComboBox62.FormattingEnabled = True
        Me.ComboBox62.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(378, 308)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(64, 18)
        Me.Label136.TabIndex = 77
        '
        'ComboBox63
        '
        Me.ComboBox63.Location = New System.Drawing.Point(446, 308)
        Me.ComboBox63.Name = "ComboBox63"
        Me.ComboBox63.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox63.TabIndex = 78
        Me.ComboBox63.FormattingEnabled = True
        Me.ComboBox63.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label137
        '
        Me.Label137.Location = New System.Drawing.Point(502, 308)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(64, 18)
        Me.Label137.TabIndex = 79
        '
        'Label138
        '
        Me.Label138.Location = New System.Drawing.Point(570, 308)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(64, 18)
        Me.Label138.TabIndex = 80
        '
        'ComboBox64
        '
        Me.ComboBox64.Location = New System.Drawing.Point(638, 308)
        Me.ComboBox64.Name = "ComboBox64"
        Me.ComboBox64.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox64.TabIndex = 81
        Me.ComboBox64.FormattingEnabled = True
        Me.ComboBox64.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox65
        '
        Me.ComboBox65.Location = New System.Drawing.Point(694, 308)
        Me.ComboBox65.Name = "ComboBox65"
        Me.ComboBox65.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox65.TabIndex = 82
        Me.ComboBox65.FormattingEnabled = True
        Me.ComboBox65.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(750, 308)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(64, 18)
        Me.Label139.TabIndex = 83
        '
        'ComboBox66
        '
        Me.ComboBox66.Location = New System.Drawing.Point(818, 308)
        Me.ComboBox66.Name = "ComboBox66"
        Me.ComboBox66.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox66.TabIndex = 84
        Me.ComboBox66.FormattingEnabled = True
        Me.ComboBox66.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(874, 308)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(64, 18)
        Me.Label140.TabIndex = 85
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(942, 308)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(64, 18)
        Me.Label141.TabIndex = 86
        '
        'ComboBox67
        '
        Me.ComboBox67.Location = New System.Drawing.Point(1010, 308)
        Me.ComboBox67.Name = "ComboBox67"
        Me.ComboBox67.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox67.TabIndex = 87
        Me.ComboBox67.FormattingEnabled = True
        Me.ComboBox67.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox68
        '
        Me.ComboBox68.Location = New System.Drawing.Point(1066, 308)
        Me.ComboBox68.Name = "ComboBox68"
        Me.ComboBox68.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox68.TabIndex = 88
        Me.ComboBox68.FormattingEnabled = True
        Me.ComboBox68.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(6, 333)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(64, 18)
        Me.Label142.TabIndex = 89
        '
        'ComboBox69
        '
        Me.ComboBox69.Location = New System.Drawing.Point(74, 333)
        Me.ComboBox69.Name = "ComboBox69"
        Me.ComboBox69.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox69.TabIndex = 90
        Me.ComboBox69.FormattingEnabled = True
        Me.ComboBox69.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label143
        '
        Me.Label143.Location = New System.Drawing.Point(130, 333)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(64, 18)
        Me.Label143.TabIndex = 91
        '
        'Label144
        '
        Me.Label144.Location = New System.Drawing.Point(198, 333)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(64, 18)
        Me.Label144.TabIndex = 92
        '
        'ComboBox70
        '
        Me.ComboBox70.Location = New System.Drawing.Point(266, 333)
        Me.ComboBox70.Name = "ComboBox70"
        Me.ComboBox70.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox70.TabIndex = 93
        Me.ComboBox70.FormattingEnabled = True
        Me.ComboBox70.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox71
        '
        Me.ComboBox71.Location = New System.Drawing.Point(322, 333)
        Me.ComboBox71.Name = "ComboBox71"
        Me.ComboBox71.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox71.TabIndex = 94
        Me.ComboBox71.FormattingEnabled = True
        Me.ComboBox71.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label145
        '
        Me.Label145.Location = New System.Drawing.Point(378, 333)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(64, 18)
        Me.Label145.TabIndex = 95
        '
        'ComboBox72
        '
        Me.ComboBox72.Location = New System.Drawing.Point(446, 333)
        Me.ComboBox72.Name = "ComboBox72"
        Me.ComboBox72.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox72.TabIndex = 96
        Me.ComboBox72.FormattingEnabled = True
        Me.ComboBox72.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label146
        '
        Me.Label146.Location = New System.Drawing.Point(502, 333)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(64, 18)
        Me.Label146.TabIndex = 97
        '
        'Label147
        '
        Me.Label147.Location = New System.Drawing.Point(570, 333)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(64, 18)
        Me.Label147.TabIndex = 98
        '
        'ComboBox73
        '
        Me.ComboBox73.Location = New System.Drawing.Point(638, 333)
        Me.ComboBox73.Name = "ComboBox73"
        Me.ComboBox73.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox73.TabIndex = 99
        Me.ComboBox73.FormattingEnabled = True
        Me.ComboBox73.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox74
        '
        Me.ComboBox74.Location = New System.Drawing.Point(694, 333)
        Me.ComboBox74.Name = "ComboBox74"
        Me.ComboBox74.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox74.TabIndex = 100
        Me.ComboBox74.FormattingEnabled = True
        Me.ComboBox74.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label148
        '
        Me.Label148.Location = New System.Drawing.Point(750, 333)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(64, 18)
        Me.Label148.TabIndex = 101
        '
        'ComboBox75
        '
        Me.ComboBox75.Location = New System.Drawing.Point(818, 333)
        Me.ComboBox75.Name = "ComboBox75"
        Me.ComboBox75.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox75.TabIndex = 102
        Me.ComboBox75.FormattingEnabled = True
        Me.ComboBox75.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label149
        '
        Me.Label149.Location = New System.Drawing.Point(874, 333)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(64, 18)
        Me.Label149.TabIndex = 103
        '
        'Label150
        '
        Me.Label150.Location = New System.Drawing.Point(942, 333)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(64, 18)
        Me.Label150.TabIndex = 104
        '
        'ComboBox76
        '
        Me.ComboBox76.Location = New System.Drawing.Point(1010, 333)
        Me.ComboBox76.Name = "ComboBox76"
        Me.ComboBox76.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox76.TabIndex = 105
        Me.ComboBox76.FormattingEnabled = True
        Me.ComboBox76.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox77
        '
        Me.ComboBox77.Location = New System.Drawing.Point(1066, 333)
        Me.ComboBox77.Name = "ComboBox77"
        Me.ComboBox77.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox77.TabIndex = 106
        Me.ComboBox77.FormattingEnabled = True
        Me.ComboBox77.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(6, 358)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(64, 18)
        Me.Label151.TabIndex = 107
        '
        'ComboBox78
        '
        Me.ComboBox78.Location = New System.Drawing.Point(74, 358)
        Me.ComboBox78.Name = "ComboBox78"
        Me.ComboBox78.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox78.TabIndex = 108
        Me.ComboBox78.FormattingEnabled = True
        Me.ComboBox78.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label152
        '
        Me.Label152.Location = New System.Drawing.Point(130, 358)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(64, 18)
        Me.Label152.TabIndex = 109
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(198, 358)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(64, 18)
        Me.Label153.TabIndex = 110
        '
        'ComboBox79
        '
        Me.ComboBox79.Location = New System.Drawing.Point(266, 358)
        Me.ComboBox79.Name = "ComboBox79"
        Me.ComboBox79.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox79.TabIndex = 111
        Me.ComboBox79.FormattingEnabled = True
        Me.ComboBox79.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox80
        '
        Me.ComboBox80.Location = New System.Drawing.Point(322, 358)
        Me.ComboBox80.Name = "ComboBox80"
        Me.ComboBox80.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox80.TabIndex = 112
        Me.ComboBox80.FormattingEnabled = True
        Me.ComboBox80.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(378, 358)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(64, 18)
        Me.Label124.TabIndex = 113
        '
        'ComboBox40
        '
        Me.ComboBox40.Location = New System.Drawing.Point(446, 358)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox40.TabIndex = 114
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(502, 358)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(64, 18)
        Me.Label125.TabIndex = 115
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(570, 358)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(64, 18)
        Me.Label126.TabIndex = 116
        '
        'ComboBox41
        '
        Me.ComboBox41.Location = New System.Drawing.Point(638, 358)
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox41.TabIndex = 117
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox42
        '
        Me.ComboBox42.Location = New System.Drawing.Point(694, 358)
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox42.TabIndex = 118
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(750, 358)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(64, 18)
        Me.Label121.TabIndex = 119
        '
        'ComboBox37
        '
        Me.ComboBox37.Location = New System.Drawing.Point(818, 358)
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox37.TabIndex = 120
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(874, 358)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(64, 18)
        Me.Label122.TabIndex = 121
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(942, 358)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(64, 18)
        Me.Label123.TabIndex = 122
        '
        'ComboBox38
        '
        Me.ComboBox38.Location = New System.Drawing.Point(1010, 358)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox38.TabIndex = 123
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox39
        '
        Me.ComboBox39.Location = New System.Drawing.Point(1066, 358)
        Me.ComboBox39.Name = "ComboBox39"
        Me.ComboBox39.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox39.TabIndex = 124
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(6, 383)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(64, 18)
        Me.Label118.TabIndex = 125
        '
        'ComboBox34
        '
        Me.ComboBox34.Location = New System.Drawing.Point(74, 383)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox34.TabIndex = 126
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(130, 383)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(64, 18)
        Me.Label119.TabIndex = 127
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(198, 383)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(64, 18)
        Me.Label120.TabIndex = 128
        '
        'ComboBox35
        '
        Me.ComboBox35.Location = New System.Drawing.Point(266, 383)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox35.TabIndex = 129
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox36
        '
        Me.ComboBox36.Location = New System.Drawing.Point(322, 383)
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox36.TabIndex = 130
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(378, 383)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(64, 18)
        Me.Label115.TabIndex = 131
        '
        'ComboBox31
        '
        Me.ComboBox31.Location = New System.Drawing.Point(446, 383)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox31.TabIndex = 132
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(502, 383)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(64, 18)
        Me.Label116.TabIndex = 133
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(570, 383)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(64, 18)
        Me.Label117.TabIndex = 134
        '
        'ComboBox32
        '
        Me.ComboBox32.Location = New System.Drawing.Point(638, 383)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox32.TabIndex = 135
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox33
        '
        Me.ComboBox33.Location = New System.Drawing.Point(694, 383)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox33.TabIndex = 136
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(750, 383)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(64, 18)
        Me.Label112.TabIndex = 137
        '
        'ComboBox28
        '
        Me.ComboBox28.Location = New System.Drawing.Point(818, 383)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox28.TabIndex = 138
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(874, 383)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(64, 18)
        Me.Label113.TabIndex = 139
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(942, 383)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(64, 18)
        Me.Label114.TabIndex = 140
        '
        'ComboBox29
        '
        Me.ComboBox29.Location = New System.Drawing.Point(1010, 383)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox29.TabIndex = 141
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox30
        '
        Me.ComboBox30.Location = New System.Drawing.Point(1066, 383)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox30.TabIndex = 142
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(6, 408)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(64, 18)
        Me.Label109.TabIndex = 143
        '
        'ComboBox25
        '
        Me.ComboBox25.Location = New System.Drawing.Point(74, 408)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox25.TabIndex = 144
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(130, 408)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(64, 18)
        Me.Label110.TabIndex = 145
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(198, 408)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(64, 18)
        Me.Label111.TabIndex = 146
        '
        'ComboBox26
        '
        Me.ComboBox26.Location = New System.Drawing.Point(266, 408)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox26.TabIndex = 147
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox27
        '
        Me.ComboBox27.Location = New System.Drawing.Point(322, 408)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox27.TabIndex = 148
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(378, 408)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(64, 18)
        Me.Label106.TabIndex = 149
        '
        'ComboBox22
        '
        Me.ComboBox22.Location = New System.Drawing.Point(446, 408)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox22.TabIndex = 150
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(502, 408)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(64, 18)
        Me.Label107.TabIndex = 151
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(570, 408)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(64, 18)
        Me.Label108.TabIndex = 152
        '
        'ComboBox23
        '
        Me.ComboBox23.Location = New System.Drawing.Point(638, 408)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox23.TabIndex = 153
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox24
        '
        Me.ComboBox24.Location = New System.Drawing.Point(694, 408)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox24.TabIndex = 154
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(750, 408)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(64, 18)
        Me.Label103.TabIndex = 155
        '
        'ComboBox19
        '
        Me.ComboBox19.Location = New System.Drawing.Point(818, 408)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox19.TabIndex = 156
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(874, 408)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(64, 18)
        Me.Label104.TabIndex = 157
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(942, 408)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(64, 18)
        Me.Label105.TabIndex = 158
        '
        'ComboBox20
        '
        Me.ComboBox20.Location = New System.Drawing.Point(1010, 408)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox20.TabIndex = 159
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox21
        '
        Me.ComboBox21.Location = New System.Drawing.Point(1066, 408)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox21.TabIndex = 160
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(6, 433)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(64, 18)
        Me.Label100.TabIndex = 161
        '
        'ComboBox16
        '
        Me.ComboBox16.Location = New System.Drawing.Point(74, 433)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox16.TabIndex = 162
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(130, 433)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(64, 18)
        Me.Label101.TabIndex = 163
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(198, 433)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(64, 18)
        Me.Label102.TabIndex = 164
        '
        'ComboBox17
        '
        Me.ComboBox17.Location = New System.Drawing.Point(266, 433)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox17.TabIndex = 165
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox18
        '
        Me.ComboBox18.Location = New System.Drawing.Point(322, 433)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox18.TabIndex = 166
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(378, 433)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(64, 18)
        Me.Label97.TabIndex = 167
        '
        'ComboBox13
        '
        Me.ComboBox13.Location = New System.Drawing.Point(446, 433)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox13.TabIndex = 168
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(502, 433)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(64, 18)
        Me.Label98.TabIndex = 169
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(570, 433)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(64, 18)
        Me.Label99.TabIndex = 170
        '
        'ComboBox14
        '
        Me.ComboBox14.Location = New System.Drawing.Point(638, 433)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox14.TabIndex = 171
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox15
        '
        Me.ComboBox15.Location = New System.Drawing.Point(694, 433)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox15.TabIndex = 172
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(750, 433)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(64, 18)
        Me.Label94.TabIndex = 173
        '
        'ComboBox10
        '
        Me.ComboBox10.Location = New System.Drawing.Point(818, 433)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox10.TabIndex = 174
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(874, 433)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(64, 18)
        Me.Label95.TabIndex = 175
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(942, 433)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(64, 18)
        Me.Label96.TabIndex = 176
        '
        'ComboBox11
        '
        Me.ComboBox11.Location = New System.Drawing.Point(1010, 433)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox11.TabIndex = 177
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox12
        '
        Me.ComboBox12.Location = New System.Drawing.Point(1066, 433)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox12.TabIndex = 178
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(6, 458)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(64, 18)
        Me.Label91.TabIndex = 179
        '
        'ComboBox7
        '
        Me.ComboBox7.Location = New System.Drawing.Point(74, 458)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox7.TabIndex = 180
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(130, 458)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(64, 18)
        Me.Label92.TabIndex = 181
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(198, 458)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(64, 18)
        Me.Label93.TabIndex = 182
        '
        'ComboBox8
        '
        Me.ComboBox8.Location = New System.Drawing.Point(266, 458)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox8.TabIndex = 183
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'ComboBox9
        '
        Me.ComboBox9.Location = New System.Drawing.Point(322, 458)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox9.TabIndex = 184
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(378, 458)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(64, 18)
        Me.Label90.TabIndex = 185
        '
        'ComboBox6
        '
        Me.ComboBox6.Location = New System.Drawing.Point(446, 458)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox6.TabIndex = 186
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(502, 458)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(64, 18)
        Me.Label89.TabIndex = 187
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(570, 458)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(64, 18)
        Me.Label88.TabIndex = 188
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(638, 458)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(64, 18)
        Me.Label67.TabIndex = 189
        '
        'ComboBox5
        '
        Me.ComboBox5.Location = New System.Drawing.Point(706, 458)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox5.TabIndex = 190
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Button120
        '
        Me.Button120.Location = New System.Drawing.Point(762, 458)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(44, 23)
        Me.Button120.TabIndex = 191
        Me.Button120.UseVisualStyleBackColor = True
        '
        'Button121
        '
        Me.Button121.Location = New System.Drawing.Point(810, 458)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(44, 23)
        Me.Button121.TabIndex = 192
        Me.Button121.UseVisualStyleBackColor = True
        '
        'Button122
        '
        Me.Button122.Location = New System.Drawing.Point(858, 458)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(44, 23)
        Me.Button122.TabIndex = 193
        Me.Button122.UseVisualStyleBackColor = True
        '
        'ComboBox4
        '
        Me.ComboBox4.Location = New System.Drawing.Point(906, 458)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox4.TabIndex = 194
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"1", "X", "2", "1X", "12", "X2", "1X2"})
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(962, 458)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(64, 18)
        Me.Label68.TabIndex = 195
        '
        'Button123
        '
        Me.Button123.Location = New System.Drawing.Point(1030, 458)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(44, 23)
        Me.Button123.TabIndex = 196
        Me.Button123.UseVisualStyleBackColor = True
        '
        'Button124
        '
        Me.Button124.Location = New System.Drawing.Point(1078, 458)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(44, 23)
        Me.Button124.TabIndex = 197
        Me.Button124.UseVisualStyleBackColor = True
        '
        'Button125
        '
        Me.Button125.Location = New System.Drawing.Point(6, 485)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(44, 23)
        Me.Button125.TabIndex = 198
        Me.Button125.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(54, 485)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(64, 18)
        Me.Label69.TabIndex = 199
        '
        'Button126
        '
        Me.Button126.Location = New System.Drawing.Point(122, 485)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(44, 23)
        Me.Button126.TabIndex = 200
        Me.Button126.UseVisualStyleBackColor = True
        '
        'Button127
        '
        Me.Button127.Location = New System.Drawing.Point(170, 485)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(44, 23)
        Me.Button127.TabIndex = 201
        Me.Button127.UseVisualStyleBackColor = True
        '
        'Button128
        '
        Me.Button128.Location = New System.Drawing.Point(218, 485)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(44, 23)
        Me.Button128.TabIndex = 202
        Me.Button128.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(266, 485)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(64, 18)
        Me.Label70.TabIndex = 203
        '
        'Button129
        '
        Me.Button129.Location = New System.Drawing.Point(334, 485)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(44, 23)
        Me.Button129.TabIndex = 204
        Me.Button129.UseVisualStyleBackColor = True
        '
        'Button130
        '
        Me.Button130.Location = New System.Drawing.Point(382, 485)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(44, 23)
        Me.Button130.TabIndex = 205
        Me.Button130.UseVisualStyleBackColor = True
        '
        'Button131
        '
        Me.Button131.Location = New System.Drawing.Point(430, 485)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(44, 23)
        Me.Button131.TabIndex = 206
        Me.Button131.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(478, 485)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(64, 18)
        Me.Label71.TabIndex = 207
        '
        'Button132
        '
        Me.Button132.Location = New System.Drawing.Point(546, 485)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(44, 23)
        Me.Button132.TabIndex = 208
        Me.Button132.UseVisualStyleBackColor = True
        '
        'Button133
        '
        Me.Button133.Location = New System.Drawing.Point(594, 485)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(44, 23)
        Me.Button133.TabIndex = 209
        Me.Button133.UseVisualStyleBackColor = True
        '
        'Button134
        '
        Me.Button134.Location = New System.Drawing.Point(642, 485)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(44, 23)
        Me.Button134.TabIndex = 210
        Me.Button134.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(690, 485)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(64, 18)
        Me.Label72.TabIndex = 211
        '
        'Button135
        '
        Me.Button135.Location = New System.Drawing.Point(758, 485)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(44, 23)
        Me.Button135.TabIndex = 212
        Me.Button135.UseVisualStyleBackColor = True
        '
        'Button136
        '
        Me.Button136.Location = New System.Drawing.Point(806, 485)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(44, 23)
        Me.Button136.TabIndex = 213
        Me.Button136.UseVisualStyleBackColor = True
        '
        'Button137
        '
        Me.Button137.Location = New System.Drawing.Point(854, 485)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(44, 23)
        Me.Button137.TabIndex = 214
        Me.Button137.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(902, 485)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(64, 18)
        Me.Label73.TabIndex = 215
        '
        'Button138
        '
        Me.Button138.Location = New System.Drawing.Point(970, 485)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(44, 23)
        Me.Button138.TabIndex = 216
        Me.Button138.UseVisualStyleBackColor = True
        '
        'Button139
        '
        Me.Button139.Location = New System.Drawing.Point(1018, 485)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(44, 23)
        Me.Button139.TabIndex = 217
        Me.Button139.UseVisualStyleBackColor = True
        '
        'Button140
        '
        Me.Button140.Location = New System.Drawing.Point(1066, 485)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(44, 23)
        Me.Button140.TabIndex = 218
        Me.Button140.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(6, 512)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(64, 18)
        Me.Label74.TabIndex = 219
        '
        'Button141
        '
        Me.Button141.Location = New System.Drawing.Point(74, 512)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(44, 23)
        Me.Button141.TabIndex = 220
        Me.Button141.UseVisualStyleBackColor = True
        '
        'Button142
        '
        Me.Button142.Location = New System.Drawing.Point(122, 512)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(44, 23)
        Me.Button142.TabIndex = 221
        Me.Button142.UseVisualStyleBackColor = True
        '
        'Button143
        '
        Me.Button143.Location = New System.Drawing.Point(170, 512)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(44, 23)
        Me.Button143.TabIndex = 222
        Me.Button143.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(218, 512)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(64, 18)
        Me.Label75.TabIndex = 223
        '
        'Button144
        '
        Me.Button144.Location = New System.Drawing.Point(286, 512)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(44, 23)
        Me.Button144.TabIndex = 224
        Me.Button144.UseVisualStyleBackColor = True
        '
        'Button145
        '
        Me.Button145.Location = New System.Drawing.Point(334, 512)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(44, 23)
        Me.Button145.TabIndex = 225
        Me.Button145.UseVisualStyleBackColor = True
        '
        'Button146
        '
        Me.Button146.Location = New System.Drawing.Point(382, 512)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(44, 23)
        Me.Button146.TabIndex = 226
        Me.Button146.UseVisualStyleBackColor = True
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(430, 512)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(64, 18)
        Me.Label76.TabIndex = 227
        '
        'Button147
        '
        Me.Button147.Location = New System.Drawing.Point(498, 512)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(44, 23)
        Me.Button147.TabIndex = 228
        Me.Button147.UseVisualStyleBackColor = True
        '
        'Button148
        '
        Me.Button148.Location = New System.Drawing.Point(546, 512)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(44, 23)
        Me.Button148.TabIndex = 229
        Me.Button148.UseVisualStyleBackColor = True
        '
        'Button149
        '
        Me.Button149.Location = New System.Drawing.Point(594, 512)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(44, 23)
        Me.Button149.TabIndex = 230
        Me.Button149.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(642, 512)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(64, 18)
        Me.Label77.TabIndex = 231
        '
        'Button150
        '
        Me.Button150.Location = New System.Drawing.Point(710, 512)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(44, 23)
        Me.Button150.TabIndex = 232
        Me.Button150.UseVisualStyleBackColor = True
        '
        'Button151
        '
        Me.Button151.Location = New System.Drawing.Point(758, 512)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(44, 23)
        Me.Button151.TabIndex = 233
        Me.Button151.UseVisualStyleBackColor = True
        '
        'Button152
        '
        Me.Button152.Location = New System.Drawing.Point(806, 512)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(44, 23)
        Me.Button152.TabIndex = 234
        Me.Button152.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(854, 512)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(64, 18)
        Me.Label78.TabIndex = 235
        '
        'Button153
        '
        Me.Button153.Location = New System.Drawing.Point(922, 512)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(44, 23)
        Me.Button153.TabIndex = 236
        Me.Button153.UseVisualStyleBackColor = True
        '
        'Button154
        '
        Me.Button154.Location = New System.Drawing.Point(970, 512)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(44, 23)
        Me.Button154.TabIndex = 237
        Me.Button154.UseVisualStyleBackColor = True
        '
        'Button155
        '
        Me.Button155.Location = New System.Drawing.Point(1018, 512)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(44, 23)
        Me.Button155.TabIndex = 238
        Me.Button155.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(1066, 512)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(64, 18)
        Me.Label79.TabIndex = 239
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(6, 539)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(64, 18)
        Me.Label80.TabIndex = 240
        '
        'byt_1_2
        '
        Me.byt_1_2.Location = New System.Drawing.Point(74, 539)
        Me.byt_1_2.Name = "byt_1_2"
        Me.byt_1_2.Size = New System.Drawing.Size(44, 23)
        Me.byt_1_2.TabIndex = 241
        Me.byt_1_2.UseVisualStyleBackColor = True
        '
        'byt_1_X
        '
        Me.byt_1_X.Location = New System.Drawing.Point(122, 539)
        Me.byt_1_X.Name = "byt_1_X"
        Me.byt_1_X.Size = New System.Drawing.Size(44, 23)
        Me.byt_1_X.TabIndex = 242
        Me.byt_1_X.UseVisualStyleBackColor = True
        '
        'byt_1_1
        '
        Me.byt_1_1.Location = New System.Drawing.Point(170, 539)
        Me.byt_1_1.Name = "byt_1_1"
        Me.byt_1_1.Size = New System.Drawing.Size(44, 23)
        Me.byt_1_1.TabIndex = 243
        Me.byt_1_1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(218, 539)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(44, 23)
        Me.Button6.TabIndex = 244
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label85)
        Me.Panel7.Location = New System.Drawing.Point(6, 578)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1168, 30)
        Me.Panel7.TabIndex = 1
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(6, 6)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(64, 18)
        Me.Label85.TabIndex = 0
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.PictureBox1)
        Me.Panel6.Controls.Add(Me.Label45)
        Me.Panel6.Controls.Add(Me.Button46)
        Me.Panel6.Controls.Add(Me.Button47)
        Me.Panel6.Controls.Add(Me.Button48)
        Me.Panel6.Controls.Add(Me.Label58)
        Me.Panel6.Controls.Add(Me.Button49)
        Me.Panel6.Controls.Add(Me.Button50)
        Me.Panel6.Controls.Add(Me.Button51)
        Me.Panel6.Controls.Add(Me.Label59)
        Me.Panel6.Controls.Add(Me.Button52)
        Me.Panel6.Controls.Add(Me.Button53)
        Me.Panel6.Controls.Add(Me.Button54)
        Me.Panel6.Controls.Add(Me.Label60)
        Me.Panel6.Controls.Add(Me.Button55)
        Me.Panel6.Controls.Add(Me.Button56)
        Me.Panel6.Controls.Add(Me.Button57)
        Me.Panel6.Controls.Add(Me.Label61)
        Me.Panel6.Controls.Add(Me.Button58)
        Me.Panel6.Controls.Add(Me.Button59)
        Me.Panel6.Controls.Add(Me.Button60)
        Me.Panel6.Controls.Add(Me.Label62)
        Me.Panel6.Controls.Add(Me.Button61)
        Me.Panel6.Controls.Add(Me.Button62)
        Me.Panel6.Controls.Add(Me.Button63)
        Me.Panel6.Controls.Add(Me.Label63)
        Me.Panel6.Controls.Add(Me.Button64)
        Me.Panel6.Controls.Add(Me.Button65)
        Me.Panel6.Controls.Add(Me.Button66)
        Me.Panel6.Controls.Add(Me.Label64)
        Me.Panel6.Controls.Add(Me.Button67)
        Me.Panel6.Controls.Add(Me.Button68)
        Me.Panel6.Controls.Add(Me.Button69)
        Me.Panel6.Controls.Add(Me.Label65)
        Me.Panel6.Controls.Add(Me.Button70)
        Me.Panel6.Controls.Add(Me.Button71)
        Me.Panel6.Controls.Add(Me.Button72)
        Me.Panel6.Controls.Add(Me.Label66)
        Me.Panel6.Controls.Add(Me.Button73)
        Me.Panel6.Controls.Add(Me.Button74)
        Me.Panel6.Controls.Add(Me.Button75)
        Me.Panel6.Controls.Add(Me.Label81)
        Me.Panel6.Controls.Add(Me.Button76)
        Me.Panel6.Controls.Add(Me.Button77)
        Me.Panel6.Controls.Add(Me.Button78)
        Me.Panel6.Controls.Add(Me.Label82)
        Me.Panel6.Controls.Add(Me.Button79)
        Me.Panel6.Controls.Add(Me.Button80)
        Me.Panel6.Controls.Add(Me.Button81)
        Me.Panel6.Controls.Add(Me.Label83)
        Me.Panel6.Controls.Add(Me.Label84)
        Me.Panel6.Controls.Add(Me.Button82)
        Me.Panel6.Controls.Add(Me.Button83)
        Me.Panel6.Controls.Add(Me.Button84)
        Me.Panel6.Controls.Add(Me.Label154)
        Me.Panel6.Controls.Add(Me.NumericUpDown8)
        Me.Panel6.Controls.Add(Me.Label86)
        Me.Panel6.Controls.Add(Me.NumericUpDown7)
        Me.Panel6.Controls.Add(Me.Button98)
        Me.Panel6.Controls.Add(Me.Button85)
        Me.Panel6.Controls.Add(Me.Button86)
        Me.Panel6.Controls.Add(Me.Button87)
        Me.Panel6.Controls.Add(Me.Button88)
        Me.Panel6.Controls.Add(Me.Button89)
        Me.Panel6.Controls.Add(Me.Button90)
        Me.Panel6.Controls.Add(Me.Button91)
        Me.Panel6.Controls.Add(Me.Button92)
        Me.Panel6.Controls.Add(Me.Button93)
        Me.Panel6.Controls.Add(Me.Button94)
        Me.Panel6.Controls.Add(Me.Button95)
        Me.Panel6.Controls.Add(Me.Button96)
        Me.Panel6.Controls.Add(Me.Button97)
        Me.Panel6.Location = New System.Drawing.Point(6, 612)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1168, 117)
        Me.Panel6.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.TabIndex = 0
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(34, 6)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(64, 18)
        Me.Label45.TabIndex = 1
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(102, 6)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(44, 23)
        Me.Button46.TabIndex = 2
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(150, 6)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(44, 23)
        Me.Button47.TabIndex = 3
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(198, 6)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(44, 23)
        Me.Button48.TabIndex = 4
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(246, 6)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(64, 18)
        Me.Label58.TabIndex = 5
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(314, 6)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(44, 23)
        Me.Button49.TabIndex = 6
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(362, 6)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(44, 23)
        Me.Button50.TabIndex = 7
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(410, 6)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(44, 23)
        Me.Button51.TabIndex = 8
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(458, 6)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(64, 18)
        Me.Label59.TabIndex = 9
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(526, 6)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(44, 23)
        Me.Button52.TabIndex = 10
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(574, 6)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(44, 23)
        Me.Button53.TabIndex = 11
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(622, 6)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(44, 23)
        Me.Button54.TabIndex = 12
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(670, 6)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(64, 18)
        Me.Label60.TabIndex = 13
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(738, 6)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(44, 23)
        Me.Button55.TabIndex = 14
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(786, 6)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(44, 23)
        Me.Button56.TabIndex = 15
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(834, 6)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(44, 23)
        Me.Button57.TabIndex = 16
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(882, 6)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(64, 18)
        Me.Label61.TabIndex = 17
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(950, 6)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(44, 23)
        Me.Button58.TabIndex = 18
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(998, 6)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(44, 23)
        Me.Button59.TabIndex = 19
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(1046, 6)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(44, 23)
        Me.Button60.TabIndex = 20
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(1094, 6)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(64, 18)
        Me.Label62.TabIndex = 21
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(6, 34)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(44, 23)
        Me.Button61.TabIndex = 22
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(54, 34)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(44, 23)
        Me.Button62.TabIndex = 23
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(102, 34)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(44, 23)
        Me.Button63.TabIndex = 24
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(150, 34)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(64, 18)
        Me.Label63.TabIndex = 25
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(218, 34)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(44, 23)
        Me.Button64.TabIndex = 26
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(266, 34)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(44, 23)
        Me.Button65.TabIndex = 27
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(314, 34)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(44, 23)
        Me.Button66.TabIndex = 28
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(362, 34)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(64, 18)
        Me.Label64.TabIndex = 29
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(430, 34)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(44, 23)
        Me.Button67.TabIndex = 30
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(478, 34)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(44, 23)
        Me.Button68.TabIndex = 31
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(526, 34)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(44, 23)
        Me.Button69.TabIndex = 32
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(574, 34)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(64, 18)
        Me.Label65.TabIndex = 33
        '
        'Button70
        '
        Me.Button70.Location = New System.Drawing.Point(642, 34)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(44, 23)
        Me.Button70.TabIndex = 34
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Location = New System.Drawing.Point(690, 34)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(44, 23)
        Me.Button71.TabIndex = 35
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Location = New System.Drawing.Point(738, 34)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(44, 23)
        Me.Button72.TabIndex = 36
        Me.Button72.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(786, 34)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(64, 18)
        Me.Label66.TabIndex = 37
        '
        'Button73
        '
        Me.Button73.Location = New System.Drawing.Point(854, 34)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(44, 23)
        Me.Button73.TabIndex = 38
        Me.Button73.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.Location = New System.Drawing.Point(902, 34)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(44, 23)
        Me.Button74.TabIndex = 39
        Me.Button74.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.Location = New System.Drawing.Point(950, 34)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(44, 23)
        Me.Button75.TabIndex = 40
        Me.Button75.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(998, 34)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(64, 18)
        Me.Label81.TabIndex = 41
        '
        'Button76
        '
        Me.Button76.Location = New System.Drawing.Point(1066, 34)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(44, 23)
        Me.Button76.TabIndex = 42
        Me.Button76.UseVisualStyleBackColor = True
        '
        'Button77
        '
        Me.Button77.Location = New System.Drawing.Point(1114, 34)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(44, 23)
        Me.Button77.TabIndex = 43
        Me.Button77.UseVisualStyleBackColor = True
        '
        'Button78
        '
        Me.Button78.Location = New System.Drawing.Point(6, 61)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(44, 23)
        Me.Button78.TabIndex = 44
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(54, 61)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(64, 18)
        Me.Label82.TabIndex = 45
        '
        'Button79
        '
        Me.Button79.Location = New System.Drawing.Point(122, 61)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(44, 23)
        Me.Button79.TabIndex = 46
        Me.Button79.UseVisualStyleBackColor = True
        '
        'Button80
        '
        Me.Button80.Location = New System.Drawing.Point(170, 61)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(44, 23)
        Me.Button80.TabIndex = 47
        Me.Button80.UseVisualStyleBackColor = True
        '
        'Button81
        '
        Me.Button81.Location = New System.Drawing.Point(218, 61)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(44, 23)
        Me.Button81.TabIndex = 48
        Me.Button81.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(266, 61)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(64, 18)
        Me.Label83.TabIndex = 49
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(334, 61)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(64, 18)
        Me.Label84.TabIndex = 50
        '
        'Button82
        '
        Me.Button82.Location = New System.Drawing.Point(402, 61)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(44, 23)
        Me.Button82.TabIndex = 51
        Me.Button82.UseVisualStyleBackColor = True
        '
        'Button83
        '
        Me.Button83.Location = New System.Drawing.Point(450, 61)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(44, 23)
        Me.Button83.TabIndex = 52
        Me.Button83.UseVisualStyleBackColor = True
        '
        'Button84
        '
        Me.Button84.Location = New System.Drawing.Point(498, 61)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(44, 23)
        Me.Button84.TabIndex = 53
        Me.Button84.UseVisualStyleBackColor = True
        '
        'Label154
        '
        Me.Label154.Location = New System.Drawing.Point(546, 61)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(64, 18)
        Me.Label154.TabIndex = 54
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Location = New System.Drawing.Point(614, 61)
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown8.TabIndex = 55
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(668, 61)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(64, 18)
        Me.Label86.TabIndex = 56
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Location = New System.Drawing.Point(736, 61)
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown7.TabIndex = 57
        '
        'Button98
        '
        Me.Button98.Location = New System.Drawing.Point(790, 61)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(44, 23)
        Me.Button98.TabIndex = 58
        Me.Button98.UseVisualStyleBackColor = True
        '
        'Button85
        '
        Me.Button85.Location = New System.Drawing.Point(838, 61)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(44, 23)
        Me.Button85.TabIndex = 59
        Me.Button85.UseVisualStyleBackColor = True
        '
        'Button86
        '
        Me.Button86.Location = New System.Drawing.Point(886, 61)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(44, 23)
        Me.Button86.TabIndex = 60
        Me.Button86.UseVisualStyleBackColor = True
        '
        'Button87
        '
        Me.Button87.Location = New System.Drawing.Point(934, 61)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(44, 23)
        Me.Button87.TabIndex = 61
        Me.Button87.UseVisualStyleBackColor = True
        '
        'Button88
        '
        Me.Button88.Location = New System.Drawing.Point(982, 61)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(44, 23)
        Me.Button88.TabIndex = 62
        Me.Button88.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.Location = New System.Drawing.Point(1030, 61)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(44, 23)
        Me.Button89.TabIndex = 63
        Me.Button89.UseVisualStyleBackColor = True
        '
        'Button90
        '
        Me.Button90.Location = New System.Drawing.Point(1078, 61)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(44, 23)
        Me.Button90.TabIndex = 64
        Me.Button90.UseVisualStyleBackColor = True
        '
        'Button91
        '
        Me.Button91.Location = New System.Drawing.Point(6, 88)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(44, 23)
        Me.Button91.TabIndex = 65
        Me.Button91.UseVisualStyleBackColor = True
        '
        'Button92
        '
        Me.Button92.Location = New System.Drawing.Point(54, 88)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(44, 23)
        Me.Button92.TabIndex = 66
        Me.Button92.UseVisualStyleBackColor = True
        '
        'Button93
        '
        Me.Button93.Location = New System.Drawing.Point(102, 88)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(44, 23)
        Me.Button93.TabIndex = 67
        Me.Button93.UseVisualStyleBackColor = True
        '
        'Button94
        '
        Me.Button94.Location = New System.Drawing.Point(150, 88)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(44, 23)
        Me.Button94.TabIndex = 68
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Button95
        '
        Me.Button95.Location = New System.Drawing.Point(198, 88)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(44, 23)
        Me.Button95.TabIndex = 69
        Me.Button95.UseVisualStyleBackColor = True
        '
        'Button96
        '
        Me.Button96.Location = New System.Drawing.Point(246, 88)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(44, 23)
        Me.Button96.TabIndex = 70
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Button97
        '
        Me.Button97.Location = New System.Drawing.Point(294, 88)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(44, 23)
        Me.Button97.TabIndex = 71
        Me.Button97.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Button99)
        Me.Panel9.Controls.Add(Me.Button100)
        Me.Panel9.Controls.Add(Me.Button101)
        Me.Panel9.Controls.Add(Me.Button102)
        Me.Panel9.Controls.Add(Me.Button103)
        Me.Panel9.Controls.Add(Me.Button104)
        Me.Panel9.Controls.Add(Me.Button105)
        Me.Panel9.Controls.Add(Me.Button106)
        Me.Panel9.Controls.Add(Me.Button107)
        Me.Panel9.Controls.Add(Me.Button108)
        Me.Panel9.Controls.Add(Me.Button109)
        Me.Panel9.Controls.Add(Me.Button110)
        Me.Panel9.Controls.Add(Me.Button111)
        Me.Panel9.Controls.Add(Me.Button112)
        Me.Panel9.Controls.Add(Me.PictureBox32)
        Me.Panel9.Controls.Add(Me.Label156)
        Me.Panel9.Controls.Add(Me.Button113)
        Me.Panel9.Controls.Add(Me.Button114)
        Me.Panel9.Controls.Add(Me.Button115)
        Me.Panel9.Controls.Add(Me.Label157)
        Me.Panel9.Controls.Add(Me.Button116)
        Me.Panel9.Controls.Add(Me.Button117)
        Me.Panel9.Controls.Add(Me.Button118)
        Me.Panel9.Controls.Add(Me.Label158)
        Me.Panel9.Controls.Add(Me.Button119)
        Me.Panel9.Controls.Add(Me.Button156)
        Me.Panel9.Controls.Add(Me.Button157)
        Me.Panel9.Controls.Add(Me.Label159)
        Me.Panel9.Controls.Add(Me.Button158)
        Me.Panel9.Controls.Add(Me.Button159)
        Me.Panel9.Controls.Add(Me.Button160)
        Me.Panel9.Controls.Add(Me.Label160)
        Me.Panel9.Controls.Add(Me.Button161)
        Me.Panel9.Controls.Add(Me.Button162)
        Me.Panel9.Controls.Add(Me.Button163)
        Me.Panel9.Controls.Add(Me.Label161)
        Me.Panel9.Controls.Add(Me.Button164)
        Me.Panel9.Controls.Add(Me.Button165)
        Me.Panel9.Controls.Add(Me.Button166)
        Me.Panel9.Controls.Add(Me.Label162)
        Me.Panel9.Controls.Add(Me.Button167)
        Me.Panel9.Controls.Add(Me.Button168)
        Me.Panel9.Controls.Add(Me.Button169)
        Me.Panel9.Controls.Add(Me.Label163)
        Me.Panel9.Controls.Add(Me.Button170)
        Me.Panel9.Controls.Add(Me.Button171)
        Me.Panel9.Controls.Add(Me.Button172)
        Me.Panel9.Controls.Add(Me.Label164)
        Me.Panel9.Controls.Add(Me.Button173)
        Me.Panel9.Controls.Add(Me.Button174)
        Me.Panel9.Controls.Add(Me.Button175)
        Me.Panel9.Controls.Add(Me.Label165)
        Me.Panel9.Controls.Add(Me.Button176)
        Me.Panel9.Controls.Add(Me.Button177)
        Me.Panel9.Controls.Add(Me.Button178)
        Me.Panel9.Controls.Add(Me.Label166)
        Me.Panel9.Controls.Add(Me.Button179)
        Me.Panel9.Controls.Add(Me.Button180)
        Me.Panel9.Controls.Add(Me.Button181)
        Me.Panel9.Controls.Add(Me.Label167)
        Me.Panel9.Controls.Add(Me.Button182)
        Me.Panel9.Controls.Add(Me.Button183)
        Me.Panel9.Controls.Add(Me.Button184)
        Me.Panel9.Controls.Add(Me.Label168)
        Me.Panel9.Controls.Add(Me.Label169)
        Me.Panel9.Controls.Add(Me.Button185)
        Me.Panel9.Controls.Add(Me.Button186)
        Me.Panel9.Controls.Add(Me.Button187)
        Me.Panel9.Controls.Add(Me.NumericUpDown10)
        Me.Panel9.Controls.Add(Me.Label170)
        Me.Panel9.Controls.Add(Me.NumericUpDown9)
        Me.Panel9.Controls.Add(Me.Label155)
        Me.Panel9.Controls.Add(Me.Label172)
        Me.Panel9.Controls.Add(Me.Label171)
        Me.Panel9.Controls.Add(Me.Button188)
        Me.Panel9.Location = New System.Drawing.Point(6, 733)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1168, 117)
        Me.Panel9.TabIndex = 3
        '
        'Button99
        '
        Me.Button99.Location = New System.Drawing.Point(6, 6)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(44, 23)
        Me.Button99.TabIndex = 0
        Me.Button99.UseVisualStyleBackColor = True
        '
        'Button100
        '
        Me.Button100.Location = New System.Drawing.Point(54, 6)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(44, 23)
        Me.Button100.TabIndex = 1
        Me.Button100.UseVisualStyleBackColor = True
        '
        'Button101
        '
        Me.Button101.Location = New System.Drawing.Point(102, 6)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(44, 23)
        Me.Button101.TabIndex = 2
        Me.Button101.UseVisualStyleBackColor = True
        '
        'Button102
        '
        Me.Button102.Location = New System.Drawing.Point(150, 6)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(44, 23)
        Me.Button102.TabIndex = 3
        Me.Button102.UseVisualStyleBackColor = True
        '
        'Button103
        '
        Me.Button103.Location = New System.Drawing.Point(198, 6)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(44, 23)
        Me.Button103.TabIndex = 4
        Me.Button103.UseVisualStyleBackColor = True
        '
        'Button104
        '
        Me.Button104.Location = New System.Drawing.Point(246, 6)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(44, 23)
        Me.Button104.TabIndex = 5
        Me.Button104.UseVisualStyleBackColor = True
        '
        'Button105
        '
        Me.Button105.Location = New System.Drawing.Point(294, 6)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(44, 23)
        Me.Button105.TabIndex = 6
        Me.Button105.UseVisualStyleBackColor = True
        '
        'Button106
        '
        Me.Button106.Location = New System.Drawing.Point(342, 6)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(44, 23)
        Me.Button106.TabIndex = 7
        Me.Button106.UseVisualStyleBackColor = True
        '
        'Button107
        '
        Me.Button107.Location = New System.Drawing.Point(390, 6)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(44, 23)
        Me.Button107.TabIndex = 8
        Me.Button107.UseVisualStyleBackColor = True
        '
        'Button108
        '
        Me.Button108.Location = New System.Drawing.Point(438, 6)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(44, 23)
        Me.Button108.TabIndex = 9
        Me.Button108.UseVisualStyleBackColor = True
        '
        'Button109
        '
        Me.Button109.Location = New System.Drawing.Point(486, 6)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(44, 23)
        Me.Button109.TabIndex = 10
        Me.Button109.UseVisualStyleBackColor = True
        '
        'Button110
        '
        Me.Button110.Location = New System.Drawing.Point(534, 6)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(44, 23)
        Me.Button110.TabIndex = 11
        Me.Button110.UseVisualStyleBackColor = True
        '
        'Button111
        '
        Me.Button111.Location = New System.Drawing.Point(582, 6)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(44, 23)
        Me.Button111.TabIndex = 12
        Me.Button111.UseVisualStyleBackColor = True
        '
        'Button112
        '
        Me.Button112.Location = New System.Drawing.Point(630, 6)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(44, 23)
        Me.Button112.TabIndex = 13
        Me.Button112.UseVisualStyleBackColor = True
        '
        'PictureBox32
        '
        Me.PictureBox32.Location = New System.Drawing.Point(678, 6)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox32.TabIndex = 14
        '
        'Label156
        '
        Me.Label156.Location = New System.Drawing.Point(706, 6)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(64, 18)
        Me.Label156.TabIndex = 15
        '
        'Button113
        '
        Me.Button113.Location = New System.Drawing.Point(774, 6)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(44, 23)
        Me.Button113.TabIndex = 16
        Me.Button113.UseVisualStyleBackColor = True
        '
        'Button114
        '
        Me.Button114.Location = New System.Drawing.Point(822, 6)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(44, 23)
        Me.Button114.TabIndex = 17
        Me.Button114.UseVisualStyleBackColor = True
        '
        'Button115
        '
        Me.Button115.Location = New System.Drawing.Point(870, 6)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(44, 23)
        Me.Button115.TabIndex = 18
        Me.Button115.UseVisualStyleBackColor = True
        '
        'Label157
        '
        Me.Label157.Location = New System.Drawing.Point(918, 6)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(64, 18)
        Me.Label157.TabIndex = 19
        '
        'Button116
        '
        Me.Button116.Location = New System.Drawing.Point(986, 6)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(44, 23)
        Me.Button116.TabIndex = 20
        Me.Button116.UseVisualStyleBackColor = True
        '
        'Button117
        '
        Me.Button117.Location = New System.Drawing.Point(1034, 6)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(44, 23)
        Me.Button117.TabIndex = 21
        Me.Button117.UseVisualStyleBackColor = True
        '
        'Button118
        '
        Me.Button118.Location = New System.Drawing.Point(1082, 6)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(44, 23)
        Me.Button118.TabIndex = 22
        Me.Button118.UseVisualStyleBackColor = True
        '
        'Label158
        '
        Me.Label158.Location = New System.Drawing.Point(6, 34)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(64, 18)
        Me.Label158.TabIndex = 23
        '
        'Button119
        '
        Me.Button119.Location = New System.Drawing.Point(74, 34)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(44, 23)
        Me.Button119.TabIndex = 24
        Me.Button119.UseVisualStyleBackColor = True
        '
        'Button156
        '
        Me.Button156.Location = New System.Drawing.Point(122, 34)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(44, 23)
        Me.Button156.TabIndex = 25
        Me.Button156.UseVisualStyleBackColor = True
        '
        'Button157
        '
        Me.Button157.Location = New System.Drawing.Point(170, 34)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(44, 23)
        Me.Button157.TabIndex = 26
        Me.Button157.UseVisualStyleBackColor = True
        '
        'Label159
        '
        Me.Label159.Location = New System.Drawing.Point(218, 34)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(64, 18)
        Me.Label159.TabIndex = 27
        '
        'Button158
        '
        Me.Button158.Location = New System.Drawing.Point(286, 34)
        Me.Button158.Name = "Button158"
        Me.Button158.Size = New System.Drawing.Size(44, 23)
        Me.Button158.TabIndex = 28
        Me.Button158.UseVisualStyleBackColor = True
        '
        'Button159
        '
        Me.Button159.Location = New System.Drawing.Point(334, 34)
        Me.Button159.Name = "Button159"
        Me.Button159.Size = New System.Drawing.Size(44, 23)
        Me.Button159.TabIndex = 29
        Me.Button159.UseVisualStyleBackColor = True
        '
        'Button160
        '
        Me.Button160.Location = New System.Drawing.Point(382, 34)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(44, 23)
        Me.Button160.TabIndex = 30
        Me.Button160.UseVisualStyleBackColor = True
        '
        'Label160
        '
        Me.Label160.Location = New System.Drawing.Point(430, 34)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(64, 18)
        Me.Label160.TabIndex = 31
        '
        'Button161
        '
        Me.Button161.Location = New System.Drawing.Point(498, 34)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(44, 23)
        Me.Button161.TabIndex = 32
        Me.Button161.UseVisualStyleBackColor = True
        '
        'Button162
        '
        Me.Button162.Location = New System.Drawing.Point(546, 34)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(44, 23)
        Me.Button162.TabIndex = 33
        Me.Button162.UseVisualStyleBackColor = True
        '
        'Button163
        '
        Me.Button163.Location = New System.Drawing.Point(594, 34)
        Me.Button163.Name = "Button163"
        Me.Button163.Size = New System.Drawing.Size(44, 23)
        Me.Button163.TabIndex = 34
        Me.Button163.UseVisualStyleBackColor = True
        '
        'Label161
        '
        Me.Label161.Location = New System.Drawing.Point(642, 34)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(64, 18)
        Me.Label161.TabIndex = 35
        '
        'Button164
        '
        Me.Button164.Location = New System.Drawing.Point(710, 34)
        Me.Button164.Name = "Button164"
        Me.Button164.Size = New System.Drawing.Size(44, 23)
        Me.Button164.TabIndex = 36
        Me.Button164.UseVisualStyleBackColor = True
        '
        'Button165
        '
        Me.Button165.Location = New System.Drawing.Point(758, 34)
        Me.Button165.Name = "Button165"
        Me.Button165.Size = New System.Drawing.Size(44, 23)
        Me.Button165.TabIndex = 37
        Me.Button165.UseVisualStyleBackColor = True
        '
        'Button166
        '
        Me.Button166.Location = New System.Drawing.Point(806, 34)
        Me.Button166.Name = "Button166"
        Me.Button166.Size = New System.Drawing.Size(44, 23)
        Me.Button166.TabIndex = 38
        Me.Button166.UseVisualStyleBackColor = True
        '
        'Label162
        '
        Me.Label162.Location = New System.Drawing.Point(854, 34)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(64, 18)
        Me.Label162.TabIndex = 39
        '
        'Button167
        '
        Me.Button167.Location = New System.Drawing.Point(922, 34)
        Me.Button167.Name = "Button167"
        Me.Button167.Size = New System.Drawing.Size(44, 23)
        Me.Button167.TabIndex = 40
        Me.Button167.UseVisualStyleBackColor = True
        '
        'Button168
        '
        Me.Button168.Location = New System.Drawing.Point(970, 34)
        Me.Button168.Name = "Button168"
        Me.Button168.Size = New System.Drawing.Size(44, 23)
        Me.Button168.TabIndex = 41
        Me.Button168.UseVisualStyleBackColor = True
        '
        'Button169
        '
        Me.Button169.Location = New System.Drawing.Point(1018, 34)
        Me.Button169.Name = "Button169"
        Me.Button169.Size = New System.Drawing.Size(44, 23)
        Me.Button169.TabIndex = 42
        Me.Button169.UseVisualStyleBackColor = True
        '
        'Label163
        '
        Me.Label163.Location = New System.Drawing.Point(1066, 34)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(64, 18)
        Me.Label163.TabIndex = 43
        '
        'Button170
        '
        Me.Button170.Location = New System.Drawing.Point(6, 61)
        Me.Button170.Name = "Button170"
        Me.Button170.Size = New System.Drawing.Size(44, 23)
        Me.Button170.TabIndex = 44
        Me.Button170.UseVisualStyleBackColor = True
        '
        'Button171
        '
        Me.Button171.Location = New System.Drawing.Point(54, 61)
        Me.Button171.Name = "Button171"
        Me.Button171.Size = New System.Drawing.Size(44, 23)
        Me.Button171.TabIndex = 45
        Me.Button171.UseVisualStyleBackColor = True
        '
        'Button172
        '
        Me.Button172.Location = New System.Drawing.Point(102, 61)
        Me.Button172.Name = "Button172"
        Me.Button172.Size = New System.Drawing.Size(44, 23)
        Me.Button172.TabIndex = 46
        Me.Button172.UseVisualStyleBackColor = True
        '
        'Label164
        '
        Me.Label164.Location = New System.Drawing.Point(150, 61)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(64, 18)
        Me.Label164.TabIndex = 47
        '
        'Button173
        '
        Me.Button173.Location = New System.Drawing.Point(218, 61)
        Me.Button173.Name = "Button173"
        Me.Button173.Size = New System.Drawing.Size(44, 23)
        Me.Button173.TabIndex = 48
        Me.Button173.UseVisualStyleBackColor = True
        '
        'Button174
        '
        Me.Button174.Location = New System.Drawing.Point(266, 61)
        Me.Button174.Name = "Button174"
        Me.Button174.Size = New System.Drawing.Size(44, 23)
        Me.Button174.TabIndex = 49
        Me.Button174.UseVisualStyleBackColor = True
        '
        'Button175
        '
        Me.Button175.Location = New System.Drawing.Point(314, 61)
        Me.Button175.Name = "Button175"
        Me.Button175.Size = New System.Drawing.Size(44, 23)
        Me.Button175.TabIndex = 50
        Me.Button175.UseVisualStyleBackColor = True
        '
        'Label165
        '
        Me.Label165.Location = New System.Drawing.Point(362, 61)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(64, 18)
        Me.Label165.TabIndex = 51
        '
        'Button176
        '
        Me.Button176.Location = New System.Drawing.Point(430, 61)
        Me.Button176.Name = "Button176"
        Me.Button176.Size = New System.Drawing.Size(44, 23)
        Me.Button176.TabIndex = 52
        Me.Button176.UseVisualStyleBackColor = True
        '
        'Button177
        '
        Me.Button177.Location = New System.Drawing.Point(478, 61)
        Me.Button177.Name = "Button177"
        Me.Button177.Size = New System.Drawing.Size(44, 23)
        Me.Button177.TabIndex = 53
        Me.Button177.UseVisualStyleBackColor = True
        '
        'Button178
        '
        Me.Button178.Location = New System.Drawing.Point(526, 61)
        Me.Button178.Name = "Button178"
        Me.Button178.Size = New System.Drawing.Size(44, 23)
        Me.Button178.TabIndex = 54
        Me.Button178.UseVisualStyleBackColor = True
        '
        'Label166
        '
        Me.Label166.Location = New System.Drawing.Point(574, 61)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(64, 18)
        Me.Label166.TabIndex = 55
        '
        'Button179
        '
        Me.Button179.Location = New System.Drawing.Point(642, 61)
        Me.Button179.Name = "Button179"
        Me.Button179.Size = New System.Drawing.Size(44, 23)
        Me.Button179.TabIndex = 56
        Me.Button179.UseVisualStyleBackColor = True
        '
        'Button180
        '
        Me.Button180.Location = New System.Drawing.Point(690, 61)
        Me.Button180.Name = "Button180"
        Me.Button180.Size = New System.Drawing.Size(44, 23)
        Me.Button180.TabIndex = 57
        Me.Button180.UseVisualStyleBackColor = True
        '
        'Button181
        '
        Me.Button181.Location = New System.Drawing.Point(738, 61)
        Me.Button181.Name = "Button181"
        Me.Button181.Size = New System.Drawing.Size(44, 23)
        Me.Button181.TabIndex = 58
        Me.Button181.UseVisualStyleBackColor = True
        '
        'Label167
        '
        Me.Label167.Location = New System.Drawing.Point(786, 61)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(64, 18)
        Me.Label167.TabIndex = 59
        '
        'Button182
        '
        Me.Button182.Location = New System.Drawing.Point(854, 61)
        Me.Button182.Name = "Button182"
        Me.Button182.Size = New System.Drawing.Size(44, 23)
        Me.Button182.TabIndex = 60
        Me.Button182.UseVisualStyleBackColor = True
        '
        'Button183
        '
        Me.Button183.Location = New System.Drawing.Point(902, 61)
        Me.Button183.Name = "Button183"
        Me.Button183.Size = New System.Drawing.Size(44, 23)
        Me.Button183.TabIndex = 61
        Me.Button183.UseVisualStyleBackColor = True
        '
        'Button184
        '
        Me.Button184.Location = New System.Drawing.Point(950, 61)
        Me.Button184.Name = "Button184"
        Me.Button184.Size = New System.Drawing.Size(44, 23)
        Me.Button184.TabIndex = 62
        Me.Button184.UseVisualStyleBackColor = True
        '
        'Label168
        '
        Me.Label168.Location = New System.Drawing.Point(998, 61)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(64, 18)
        Me.Label168.TabIndex = 63
        '
        'Label169
        '
        Me.Label169.Location = New System.Drawing.Point(1066, 61)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(64, 18)
        Me.Label169.TabIndex = 64
        '
        'Button185
        '
        Me.Button185.Location = New System.Drawing.Point(6, 88)
        Me.Button185.Name = "Button185"
        Me.Button185.Size = New System.Drawing.Size(44, 23)
        Me.Button185.TabIndex = 65
        Me.Button185.UseVisualStyleBackColor = True
        '
        'Button186
        '
        Me.Button186.Location = New System.Drawing.Point(54, 88)
        Me.Button186.Name = "Button186"
        Me.Button186.Size = New System.Drawing.Size(44, 23)
        Me.Button186.TabIndex = 66
        Me.Button186.UseVisualStyleBackColor = True
        '
        'Button187
        '
        Me.Button187.Location = New System.Drawing.Point(102, 88)
        Me.Button187.Name = "Button187"
        Me.Button187.Size = New System.Drawing.Size(44, 23)
        Me.Button187.TabIndex = 67
        Me.Button187.UseVisualStyleBackColor = True
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Location = New System.Drawing.Point(150, 88)
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown10.TabIndex = 68
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        '
        'Label170
        '
        Me.Label170.Location = New System.Drawing.Point(204, 88)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(64, 18)
        Me.Label170.TabIndex = 69
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Location = New System.Drawing.Point(272, 88)
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown9.TabIndex = 70
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        '
        'Label155
        '
        Me.Label155.Location = New System.Drawing.Point(326, 88)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(64, 18)
        Me.Label155.TabIndex = 71
        '
        'Label172
        '
        Me.Label172.Location = New System.Drawing.Point(394, 88)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(64, 18)
        Me.Label172.TabIndex = 72
        '
        'Label171
        '
        Me.Label171.Location = New System.Drawing.Point(462, 88)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(64, 18)
        Me.Label171.TabIndex = 73
        '
        'Button188
        '
        Me.Button188.Location = New System.Drawing.Point(530, 88)
        Me.Button188.Name = "Button188"
        Me.Button188.Size = New System.Drawing.Size(44, 23)
        Me.Button188.TabIndex = 74
        Me.Button188.Text = "Beräkna"
        Me.Button188.UseVisualStyleBackColor = True
        '
        'Form69
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1188, 786)
        Me.Text = "Mallar"
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form69"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.DataGridView1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel63.ResumeLayout(False)
        Me.Panel63.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label87 As Label
    Friend WithEvents Panel44 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Label35 As Label
    Friend WithEvents Button43 As Button
    Friend WithEvents Button44 As Button
    Friend WithEvents Button45 As Button
    Friend WithEvents Label32 As Label
    Friend WithEvents Button34 As Button
    Friend WithEvents Button35 As Button
    Friend WithEvents Button36 As Button
    Friend WithEvents Label33 As Label
    Friend WithEvents Button37 As Button
    Friend WithEvents Button38 As Button
    Friend WithEvents Button39 As Button
    Friend WithEvents Label34 As Label
    Friend WithEvents Button40 As Button
    Friend WithEvents Button41 As Button
    Friend WithEvents Button42 As Button
    Friend WithEvents Label29 As Label
    Friend WithEvents Button25 As Button
    Friend WithEvents Button26 As Button
    Friend WithEvents Button27 As Button
    Friend WithEvents Label30 As Label
    Friend WithEvents Button28 As Button
    Friend WithEvents Button29 As Button
    Friend WithEvents Button30 As Button
    Friend WithEvents Label31 As Label
    Friend WithEvents Button31 As Button
    Friend WithEvents Button32 As Button
    Friend WithEvents Button33 As Button
    Friend WithEvents Label26 As Label
    Friend WithEvents Button16 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Label27 As Label
    Friend WithEvents Button19 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Label28 As Label
    Friend WithEvents Button22 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents Label25 As Label
    Friend WithEvents Button13 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Label24 As Label
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Button9 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents HScrollBar1 As HScrollBar
    Friend WithEvents Panel63 As Panel
    Friend WithEvents Label254 As Label
    Friend WithEvents Label253 As Label
    Friend WithEvents Label252 As Label
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents Button404 As Button
    Friend WithEvents Panel18 As Panel
    Friend WithEvents Label277 As Label
    Friend WithEvents rad_mall_13_2 As Button
    Friend WithEvents rad_mall_13_X As Button
    Friend WithEvents rad_mall_13_1 As Button
    Friend WithEvents Label278 As Label
    Friend WithEvents rad_mall_12_2 As Button
    Friend WithEvents rad_mall_12_X As Button
    Friend WithEvents rad_mall_12_1 As Button
    Friend WithEvents Label279 As Label
    Friend WithEvents rad_mall_11_2 As Button
    Friend WithEvents rad_mall_11_X As Button
    Friend WithEvents rad_mall_11_1 As Button
    Friend WithEvents Label280 As Label
    Friend WithEvents rad_mall_10_2 As Button
    Friend WithEvents rad_mall_10_X As Button
    Friend WithEvents rad_mall_10_1 As Button
    Friend WithEvents Label281 As Label
    Friend WithEvents rad_mall_9_2 As Button
    Friend WithEvents rad_mall_9_X As Button
    Friend WithEvents rad_mall_9_1 As Button
    Friend WithEvents Label282 As Label
    Friend WithEvents rad_mall_8_2 As Button
    Friend WithEvents rad_mall_8_X As Button
    Friend WithEvents rad_mall_8_1 As Button
    Friend WithEvents Label283 As Label
    Friend WithEvents rad_mall_7_2 As Button
    Friend WithEvents rad_mall_7_X As Button
    Friend WithEvents rad_mall_7_1 As Button
    Friend WithEvents Label284 As Label
    Friend WithEvents rad_mall_6_2 As Button
    Friend WithEvents rad_mall_6_X As Button
    Friend WithEvents rad_mall_6_1 As Button
    Friend WithEvents Label285 As Label
    Friend WithEvents rad_mall_5_2 As Button
    Friend WithEvents rad_mall_5_X As Button
    Friend WithEvents rad_mall_5_1 As Button
    Friend WithEvents Label286 As Label
    Friend WithEvents rad_mall_4_2 As Button
    Friend WithEvents rad_mall_4_X As Button
    Friend WithEvents rad_mall_4_1 As Button
    Friend WithEvents Label287 As Label
    Friend WithEvents rad_mall_3_2 As Button
    Friend WithEvents rad_mall_3_X As Button
    Friend WithEvents rad_mall_3_1 As Button
    Friend WithEvents Label288 As Label
    Friend WithEvents rad_mall_2_2 As Button
    Friend WithEvents rad_mall_2_X As Button
    Friend WithEvents rad_mall_2_1 As Button
    Friend WithEvents Label289 As Label
    Friend WithEvents Label290 As Label
    Friend WithEvents rad_mall_1_2 As Button
    Friend WithEvents rad_mall_1_X As Button
    Friend WithEvents rad_mall_1_1 As Button
    Friend WithEvents Label291 As Label
    Friend WithEvents Label292 As Label
    Friend WithEvents Label293 As Label
    Friend WithEvents Label294 As Label
    Friend WithEvents Label295 As Label
    Friend WithEvents Label296 As Label
    Friend WithEvents Label297 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents NumericUpDown4 As NumericUpDown
    Friend WithEvents NumericUpDown3 As NumericUpDown
    Friend WithEvents Label18 As Label
    Friend WithEvents U_RAD_0 As Button
    Friend WithEvents U_RAD_13 As Button
    Friend WithEvents U_RAD_12 As Button
    Friend WithEvents U_RAD_11 As Button
    Friend WithEvents U_RAD_10 As Button
    Friend WithEvents U_RAD_9 As Button
    Friend WithEvents U_RAD_8 As Button
    Friend WithEvents U_RAD_7 As Button
    Friend WithEvents U_RAD_6 As Button
    Friend WithEvents U_RAD_5 As Button
    Friend WithEvents U_RAD_4 As Button
    Friend WithEvents U_RAD_3 As Button
    Friend WithEvents U_RAD_2 As Button
    Friend WithEvents U_RAD_1 As Button
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label56 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Panel5 As Panel
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox19 As PictureBox
    Friend WithEvents PictureBox20 As PictureBox
    Friend WithEvents PictureBox21 As PictureBox
    Friend WithEvents PictureBox22 As PictureBox
    Friend WithEvents PictureBox23 As PictureBox
    Friend WithEvents PictureBox24 As PictureBox
    Friend WithEvents PictureBox25 As PictureBox
    Friend WithEvents PictureBox26 As PictureBox
    Friend WithEvents PictureBox27 As PictureBox
    Friend WithEvents PictureBox28 As PictureBox
    Friend WithEvents PictureBox29 As PictureBox
    Friend WithEvents PictureBox30 As PictureBox
    Friend WithEvents PictureBox31 As PictureBox
    Friend WithEvents PictureBox18 As PictureBox
    Friend WithEvents PictureBox17 As PictureBox
    Friend WithEvents PictureBox16 As PictureBox
    Friend WithEvents PictureBox15 As PictureBox
    Friend WithEvents PictureBox14 As PictureBox
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents NumericUpDown6 As NumericUpDown
    Friend WithEvents NumericUpDown5 As NumericUpDown
    Friend WithEvents Label57 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents ComboBox43 As ComboBox
    Friend WithEvents ComboBox44 As ComboBox
    Friend WithEvents Label36 As Label
    Friend WithEvents ComboBox45 As ComboBox
    Friend WithEvents Label37 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents ComboBox46 As ComboBox
    Friend WithEvents ComboBox47 As ComboBox
    Friend WithEvents Label39 As Label
    Friend WithEvents ComboBox48 As ComboBox
    Friend WithEvents Label40 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents ComboBox49 As ComboBox
    Friend WithEvents ComboBox50 As ComboBox
    Friend WithEvents Label42 As Label
    Friend WithEvents ComboBox51 As ComboBox
    Friend WithEvents Label43 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents ComboBox52 As ComboBox
    Friend WithEvents ComboBox53 As ComboBox
    Friend WithEvents Label127 As Label
    Friend WithEvents ComboBox54 As ComboBox
    Friend WithEvents Label128 As Label
    Friend WithEvents Label129 As Label
    Friend WithEvents ComboBox55 As ComboBox
    Friend WithEvents ComboBox56 As ComboBox
    Friend WithEvents Label130 As Label
    Friend WithEvents ComboBox57 As ComboBox
    Friend WithEvents Label131 As Label
    Friend WithEvents Label132 As Label
    Friend WithEvents ComboBox58 As ComboBox
    Friend WithEvents ComboBox59 As ComboBox
    Friend WithEvents Label133 As Label
    Friend WithEvents ComboBox60 As ComboBox
    Friend WithEvents Label134 As Label
    Friend WithEvents Label135 As Label
    Friend WithEvents ComboBox61 As ComboBox
    Friend WithEvents ComboBox62 As ComboBox
    Friend WithEvents Label136 As Label
    Friend WithEvents ComboBox63 As ComboBox
    Friend WithEvents Label137 As Label
    Friend WithEvents Label138 As Label
    Friend WithEvents ComboBox64 As ComboBox
    Friend WithEvents ComboBox65 As ComboBox
    Friend WithEvents Label139 As Label
    Friend WithEvents ComboBox66 As ComboBox
    Friend WithEvents Label140 As Label
    Friend WithEvents Label141 As Label
    Friend WithEvents ComboBox67 As ComboBox
    Friend WithEvents ComboBox68 As ComboBox
    Friend WithEvents Label142 As Label
    Friend WithEvents ComboBox69 As ComboBox
    Friend WithEvents Label143 As Label
    Friend WithEvents Label144 As Label
    Friend WithEvents ComboBox70 As ComboBox
    Friend WithEvents ComboBox71 As ComboBox
    Friend WithEvents Label145 As Label
    Friend WithEvents ComboBox72 As ComboBox
    Friend WithEvents Label146 As Label
    Friend WithEvents Label147 As Label
    Friend WithEvents ComboBox73 As ComboBox
    Friend WithEvents ComboBox74 As ComboBox
    Friend WithEvents Label148 As Label
    Friend WithEvents ComboBox75 As ComboBox
    Friend WithEvents Label149 As Label
    Friend WithEvents Label150 As Label
    Friend WithEvents ComboBox76 As ComboBox
    Friend WithEvents ComboBox77 As ComboBox
    Friend WithEvents Label151 As Label
    Friend WithEvents ComboBox78 As ComboBox
    Friend WithEvents Label152 As Label
    Friend WithEvents Label153 As Label
    Friend WithEvents ComboBox79 As ComboBox
    Friend WithEvents ComboBox80 As ComboBox
    Friend WithEvents Label124 As Label
    Friend WithEvents ComboBox40 As ComboBox
    Friend WithEvents Label125 As Label
    Friend WithEvents Label126 As Label
    Friend WithEvents ComboBox41 As ComboBox
    Friend WithEvents ComboBox42 As ComboBox
    Friend WithEvents Label121 As Label
    Friend WithEvents ComboBox37 As ComboBox
    Friend WithEvents Label122 As Label
    Friend WithEvents Label123 As Label
    Friend WithEvents ComboBox38 As ComboBox
    Friend WithEvents ComboBox39 As ComboBox
    Friend WithEvents Label118 As Label
    Friend WithEvents ComboBox34 As ComboBox
    Friend WithEvents Label119 As Label
    Friend WithEvents Label120 As Label
    Friend WithEvents ComboBox35 As ComboBox
    Friend WithEvents ComboBox36 As ComboBox
    Friend WithEvents Label115 As Label
    Friend WithEvents ComboBox31 As ComboBox
    Friend WithEvents Label116 As Label
    Friend WithEvents Label117 As Label
    Friend WithEvents ComboBox32 As ComboBox
    Friend WithEvents ComboBox33 As ComboBox
    Friend WithEvents Label112 As Label
    Friend WithEvents ComboBox28 As ComboBox
    Friend WithEvents Label113 As Label
    Friend WithEvents Label114 As Label
    Friend WithEvents ComboBox29 As ComboBox
    Friend WithEvents ComboBox30 As ComboBox
    Friend WithEvents Label109 As Label
    Friend WithEvents ComboBox25 As ComboBox
    Friend WithEvents Label110 As Label
    Friend WithEvents Label111 As Label
    Friend WithEvents ComboBox26 As ComboBox
    Friend WithEvents ComboBox27 As ComboBox
    Friend WithEvents Label106 As Label
    Friend WithEvents ComboBox22 As ComboBox
    Friend WithEvents Label107 As Label
    Friend WithEvents Label108 As Label
    Friend WithEvents ComboBox23 As ComboBox
    Friend WithEvents ComboBox24 As ComboBox
    Friend WithEvents Label103 As Label
    Friend WithEvents ComboBox19 As ComboBox
    Friend WithEvents Label104 As Label
    Friend WithEvents Label105 As Label
    Friend WithEvents ComboBox20 As ComboBox
    Friend WithEvents ComboBox21 As ComboBox
    Friend WithEvents Label100 As Label
    Friend WithEvents ComboBox16 As ComboBox
    Friend WithEvents Label101 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents ComboBox17 As ComboBox
    Friend WithEvents ComboBox18 As ComboBox
    Friend WithEvents Label97 As Label
    Friend WithEvents ComboBox13 As ComboBox
    Friend WithEvents Label98 As Label
    Friend WithEvents Label99 As Label
    Friend WithEvents ComboBox14 As ComboBox
    Friend WithEvents ComboBox15 As ComboBox
    Friend WithEvents Label94 As Label
    Friend WithEvents ComboBox10 As ComboBox
    Friend WithEvents Label95 As Label
    Friend WithEvents Label96 As Label
    Friend WithEvents ComboBox11 As ComboBox
    Friend WithEvents ComboBox12 As ComboBox
    Friend WithEvents Label91 As Label
    Friend WithEvents ComboBox7 As ComboBox
    Friend WithEvents Label92 As Label
    Friend WithEvents Label93 As Label
    Friend WithEvents ComboBox8 As ComboBox
    Friend WithEvents ComboBox9 As ComboBox
    Friend WithEvents Label90 As Label
    Friend WithEvents ComboBox6 As ComboBox
    Friend WithEvents Label89 As Label
    Friend WithEvents Label88 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents Button120 As Button
    Friend WithEvents Button121 As Button
    Friend WithEvents Button122 As Button
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents Label68 As Label
    Friend WithEvents Button123 As Button
    Friend WithEvents Button124 As Button
    Friend WithEvents Button125 As Button
    Friend WithEvents Label69 As Label
    Friend WithEvents Button126 As Button
    Friend WithEvents Button127 As Button
    Friend WithEvents Button128 As Button
    Friend WithEvents Label70 As Label
    Friend WithEvents Button129 As Button
    Friend WithEvents Button130 As Button
    Friend WithEvents Button131 As Button
    Friend WithEvents Label71 As Label
    Friend WithEvents Button132 As Button
    Friend WithEvents Button133 As Button
    Friend WithEvents Button134 As Button
    Friend WithEvents Label72 As Label
    Friend WithEvents Button135 As Button
    Friend WithEvents Button136 As Button
    Friend WithEvents Button137 As Button
    Friend WithEvents Label73 As Label
    Friend WithEvents Button138 As Button
    Friend WithEvents Button139 As Button
    Friend WithEvents Button140 As Button
    Friend WithEvents Label74 As Label
    Friend WithEvents Button141 As Button
    Friend WithEvents Button142 As Button
    Friend WithEvents Button143 As Button
    Friend WithEvents Label75 As Label
    Friend WithEvents Button144 As Button
    Friend WithEvents Button145 As Button
    Friend WithEvents Button146 As Button
    Friend WithEvents Label76 As Label
    Friend WithEvents Button147 As Button
    Friend WithEvents Button148 As Button
    Friend WithEvents Button149 As Button
    Friend WithEvents Label77 As Label
    Friend WithEvents Button150 As Button
    Friend WithEvents Button151 As Button
    Friend WithEvents Button152 As Button
    Friend WithEvents Label78 As Label
    Friend WithEvents Button153 As Button
    Friend WithEvents Button154 As Button
    Friend WithEvents Button155 As Button
    Friend WithEvents Label79 As Label
    Friend WithEvents Label80 As Label
    Friend WithEvents byt_1_2 As Button
    Friend WithEvents byt_1_X As Button
    Friend WithEvents byt_1_1 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Label85 As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label45 As Label
    Friend WithEvents Button46 As Button
    Friend WithEvents Button47 As Button
    Friend WithEvents Button48 As Button
    Friend WithEvents Label58 As Label
    Friend WithEvents Button49 As Button
    Friend WithEvents Button50 As Button
    Friend WithEvents Button51 As Button
    Friend WithEvents Label59 As Label
    Friend WithEvents Button52 As Button
    Friend WithEvents Button53 As Button
    Friend WithEvents Button54 As Button
    Friend WithEvents Label60 As Label
    Friend WithEvents Button55 As Button
    Friend WithEvents Button56 As Button
    Friend WithEvents Button57 As Button
    Friend WithEvents Label61 As Label
    Friend WithEvents Button58 As Button
    Friend WithEvents Button59 As Button
    Friend WithEvents Button60 As Button
    Friend WithEvents Label62 As Label
    Friend WithEvents Button61 As Button
    Friend WithEvents Button62 As Button
    Friend WithEvents Button63 As Button
    Friend WithEvents Label63 As Label
    Friend WithEvents Button64 As Button
    Friend WithEvents Button65 As Button
    Friend WithEvents Button66 As Button
    Friend WithEvents Label64 As Label
    Friend WithEvents Button67 As Button
    Friend WithEvents Button68 As Button
    Friend WithEvents Button69 As Button
    Friend WithEvents Label65 As Label
    Friend WithEvents Button70 As Button
    Friend WithEvents Button71 As Button
    Friend WithEvents Button72 As Button
    Friend WithEvents Label66 As Label
    Friend WithEvents Button73 As Button
    Friend WithEvents Button74 As Button
    Friend WithEvents Button75 As Button
    Friend WithEvents Label81 As Label
    Friend WithEvents Button76 As Button
    Friend WithEvents Button77 As Button
    Friend WithEvents Button78 As Button
    Friend WithEvents Label82 As Label
    Friend WithEvents Button79 As Button
    Friend WithEvents Button80 As Button
    Friend WithEvents Button81 As Button
    Friend WithEvents Label83 As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents Button82 As Button
    Friend WithEvents Button83 As Button
    Friend WithEvents Button84 As Button
    Friend WithEvents Label154 As Label
    Friend WithEvents NumericUpDown8 As NumericUpDown
    Friend WithEvents Label86 As Label
    Friend WithEvents NumericUpDown7 As NumericUpDown
    Friend WithEvents Button98 As Button
    Friend WithEvents Button85 As Button
    Friend WithEvents Button86 As Button
    Friend WithEvents Button87 As Button
    Friend WithEvents Button88 As Button
    Friend WithEvents Button89 As Button
    Friend WithEvents Button90 As Button
    Friend WithEvents Button91 As Button
    Friend WithEvents Button92 As Button
    Friend WithEvents Button93 As Button
    Friend WithEvents Button94 As Button
    Friend WithEvents Button95 As Button
    Friend WithEvents Button96 As Button
    Friend WithEvents Button97 As Button
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Button99 As Button
    Friend WithEvents Button100 As Button
    Friend WithEvents Button101 As Button
    Friend WithEvents Button102 As Button
    Friend WithEvents Button103 As Button
    Friend WithEvents Button104 As Button
    Friend WithEvents Button105 As Button
    Friend WithEvents Button106 As Button
    Friend WithEvents Button107 As Button
    Friend WithEvents Button108 As Button
    Friend WithEvents Button109 As Button
    Friend WithEvents Button110 As Button
    Friend WithEvents Button111 As Button
    Friend WithEvents Button112 As Button
    Friend WithEvents PictureBox32 As PictureBox
    Friend WithEvents Label156 As Label
    Friend WithEvents Button113 As Button
    Friend WithEvents Button114 As Button
    Friend WithEvents Button115 As Button
    Friend WithEvents Label157 As Label
    Friend WithEvents Button116 As Button
    Friend WithEvents Button117 As Button
    Friend WithEvents Button118 As Button
    Friend WithEvents Label158 As Label
    Friend WithEvents Button119 As Button
    Friend WithEvents Button156 As Button
    Friend WithEvents Button157 As Button
    Friend WithEvents Label159 As Label
    Friend WithEvents Button158 As Button
    Friend WithEvents Button159 As Button
    Friend WithEvents Button160 As Button
    Friend WithEvents Label160 As Label
    Friend WithEvents Button161 As Button
    Friend WithEvents Button162 As Button
    Friend WithEvents Button163 As Button
    Friend WithEvents Label161 As Label
    Friend WithEvents Button164 As Button
    Friend WithEvents Button165 As Button
    Friend WithEvents Button166 As Button
    Friend WithEvents Label162 As Label
    Friend WithEvents Button167 As Button
    Friend WithEvents Button168 As Button
    Friend WithEvents Button169 As Button
    Friend WithEvents Label163 As Label
    Friend WithEvents Button170 As Button
    Friend WithEvents Button171 As Button
    Friend WithEvents Button172 As Button
    Friend WithEvents Label164 As Label
    Friend WithEvents Button173 As Button
    Friend WithEvents Button174 As Button
    Friend WithEvents Button175 As Button
    Friend WithEvents Label165 As Label
    Friend WithEvents Button176 As Button
    Friend WithEvents Button177 As Button
    Friend WithEvents Button178 As Button
    Friend WithEvents Label166 As Label
    Friend WithEvents Button179 As Button
    Friend WithEvents Button180 As Button
    Friend WithEvents Button181 As Button
    Friend WithEvents Label167 As Label
    Friend WithEvents Button182 As Button
    Friend WithEvents Button183 As Button
    Friend WithEvents Button184 As Button
    Friend WithEvents Label168 As Label
    Friend WithEvents Label169 As Label
    Friend WithEvents Button185 As Button
    Friend WithEvents Button186 As Button
    Friend WithEvents Button187 As Button
    Friend WithEvents NumericUpDown10 As NumericUpDown
    Friend WithEvents Label170 As Label
    Friend WithEvents NumericUpDown9 As NumericUpDown
    Friend WithEvents Label155 As Label
    Friend WithEvents Label172 As Label
    Friend WithEvents Label171 As Label
    Friend WithEvents Button188 As Button
End Class
