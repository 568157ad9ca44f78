<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form13
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel2 As Panel
    Friend WithEvents Button54 As Button
    Friend WithEvents Button53 As Button
    Friend WithEvents Button52 As Button
    Friend WithEvents Button51 As Button
    Friend WithEvents Button50 As Button
    Friend WithEvents Button49 As Button
    Friend WithEvents Button48 As Button
    Friend WithEvents Button47 As Button
    Friend WithEvents Button46 As Button
    Friend WithEvents Button45 As Button
    Friend WithEvents Button44 As Button
    Friend WithEvents Button43 As Button
    Friend WithEvents Button42 As Button
    Friend WithEvents Button41 As Button
    Friend WithEvents Button40 As Button
    Friend WithEvents Button39 As Button
    Friend WithEvents Button38 As Button
    Friend WithEvents Button37 As Button
    Friend WithEvents Button36 As Button
    Friend WithEvents Button35 As Button
    Friend WithEvents Button34 As Button
    Friend WithEvents Button33 As Button
    Friend WithEvents Button32 As Button
    Friend WithEvents Button31 As Button
    Friend WithEvents Button30 As Button
    Friend WithEvents Button29 As Button
    Friend WithEvents Button28 As Button
    Friend WithEvents Button27 As Button
    Friend WithEvents Button26 As Button
    Friend WithEvents Button25 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button16 As Button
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
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button104 As Button
    Friend WithEvents Button103 As Button
    Friend WithEvents Button102 As Button
    Friend WithEvents Button101 As Button
    Friend WithEvents Button100 As Button
    Friend WithEvents Button99 As Button
    Friend WithEvents Button98 As Button
    Friend WithEvents Button97 As Button
    Friend WithEvents Button96 As Button
    Friend WithEvents Button95 As Button
    Friend WithEvents Button94 As Button
    Friend WithEvents Button93 As Button
    Friend WithEvents Button92 As Button
    Friend WithEvents Button91 As Button
    Friend WithEvents Button90 As Button
    Friend WithEvents Button89 As Button
    Friend WithEvents Button88 As Button
    Friend WithEvents Button87 As Button
    Friend WithEvents Button86 As Button
    Friend WithEvents Button85 As Button
    Friend WithEvents Button84 As Button
    Friend WithEvents Button83 As Button
    Friend WithEvents Button82 As Button
    Friend WithEvents Button81 As Button
    Friend WithEvents Button80 As Button
    Friend WithEvents Button79 As Button
    Friend WithEvents Button78 As Button
    Friend WithEvents Button77 As Button
    Friend WithEvents Button76 As Button
    Friend WithEvents Button75 As Button
    Friend WithEvents Button74 As Button
    Friend WithEvents Button73 As Button
    Friend WithEvents Button72 As Button
    Friend WithEvents Button71 As Button
    Friend WithEvents Button70 As Button
    Friend WithEvents Button69 As Button
    Friend WithEvents Button68 As Button
    Friend WithEvents Button67 As Button
    Friend WithEvents Button66 As Button
    Friend WithEvents Button65 As Button
    Friend WithEvents Button64 As Button
    Friend WithEvents Button63 As Button
    Friend WithEvents Button62 As Button
    Friend WithEvents Button61 As Button
    Friend WithEvents Button60 As Button
    Friend WithEvents Button59 As Button
    Friend WithEvents Button58 As Button
    Friend WithEvents Button57 As Button
    Friend WithEvents Button56 As Button
    Friend WithEvents Button55 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents Button105 As Button
    Friend WithEvents Button106 As Button
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents Panel3 As Panel
    Friend WithEvents PictureBox2 As PictureBox
End Class
