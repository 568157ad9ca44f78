Imports Newtonsoft.Json

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base class is disposed even if disposing the component
        ' container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.DataView1 = New System.Data.DataView()
        Me.DataView2 = New System.Data.DataView()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 1012)
        Me.ProgressBar1.Maximum = 14
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(1912, 10)
        Me.ProgressBar1.TabIndex = 7
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-13, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1940, 1023)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1924, 1021)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.PictureBox1)
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.IsMdiContainer = True
        Me.Name = "Form1"
        Me.Text = "Helgardering Nextgen version 2.0.5.0015"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize

    End Sub


    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Dim Result As DialogResult
        Dim r As Integer
        ' Closing happens in two steps: an OK/Cancel confirmation, then a Yes/No offer to save.
        Result = MessageBox.Show("Är du säker på att du vill avsluta programmet?", "Bekräfta avslut", MessageBoxButtons.OKCancel)
        If Result = DialogResult.OK Then
            r = MsgBox("Du tänker stänga programmet. Vill du spara ditt spel.", vbQuestion + vbYesNo, "Avsluta")
            If r = vbYes Then
                ' The game is saved only when the user answers Yes; answering No still exits.
                Form2.Sparaspelfilen()
            End If

            ' End then terminates the whole application immediately after this line.
            e.Cancel = False

            End
        Else
            ' Choosing Cancel in the first dialog keeps the form and the program open.
            e.Cancel = True

        End If


    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs)

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs)

    End Sub

    ''' <summary>
    ''' Counts Timer2 ticks for the splash screen and keeps its value between ticks.
    ''' </summary>
    Dim g As Byte

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        g = g + 1
        ' The bar's Maximum is 14, so at one step per tick it shows at most 6 of 14 steps before
        ' it is hidden.
        ProgressBar1.Value = g

        ' With a 1000 ms interval, the sixth tick comes about six seconds after start, and then
        ' the splash image and bar are hidden.
        If g >= 6 Then
            PictureBox1.Visible = False
            ProgressBar1.Visible = False
            ' Stopping the timer and resetting the counter make the splash run only once.
            Timer2.Enabled = False
            g = 0

        End If

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Form1_Activated(sender As Object, e As EventArgs) Handles Me.Activated

    End Sub


    Private Sub PictureBox1_ContextMenuChanged(sender As Object, e As EventArgs) Handles PictureBox1.ContextMenuChanged

    End Sub
End Class
