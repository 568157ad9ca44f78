Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents DataGridView7 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents DataGridView6 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Sub Button78_Click(sender As Object, e As EventArgs) Handles Button78.Click
        ' Each run starts with filtreraturader False and both reduction flags
        ' (grundramsreduceringklar, utgangsramsreduceringklar) set to False further down, so
        ' results from an earlier run never carry over.
        filtreraturader = False
        Form90.DataGridView6.Rows.Clear()
        Form90.DataGridView1.Rows.Clear()
        Form90.DataGridView2.Rows.Clear()
        Form90.DataGridView3.Rows.Clear()
        Form90.DataGridView4.Rows.Clear()
        Form90.DataGridView5.Rows.Clear()
        Form90.DataGridView6.Rows.Clear()
        ' Passing the match count to Rows.Add appends that many rows, one per match, so every grid
        ' has rows 0 to spelobjekt - 1 for the loop below to fill.
        Form90.DataGridView1.Rows.Add(spelobjekt)
        Form90.DataGridView2.Rows.Add(spelobjekt)
        Form90.DataGridView3.Rows.Add(spelobjekt)
        Form90.DataGridView4.Rows.Add(spelobjekt)
        Form90.DataGridView5.Rows.Add(spelobjekt)
        Form90.DataGridView6.Rows.Add(spelobjekt)

        ' hemmalag and bortalag are read from index 1 upward while grid rows start at 0, hence i -
        ' 1; with spelobjekt = 13, teams 1 to 13 land in rows 0 to 12 of all six grids.
        For i = 1 To spelobjekt
            Form90.DataGridView1.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form90.DataGridView1.Rows(i - 1).Cells(1).Value = bortalag(i)
            Form90.DataGridView2.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form90.DataGridView2.Rows(i - 1).Cells(1).Value = bortalag(i)
            Form90.DataGridView3.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form90.DataGridView3.Rows(i - 1).Cells(1).Value = bortalag(i)
            Form90.DataGridView4.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form90.DataGridView4.Rows(i - 1).Cells(1).Value = bortalag(i)
            Form90.DataGridView5.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form90.DataGridView5.Rows(i - 1).Cells(1).Value = bortalag(i)
            Form90.DataGridView6.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form90.DataGridView6.Rows(i - 1).Cells(1).Value = bortalag(i)
        Next
        ' Buttons, group boxes and status labels go back to their idle look before filtering, so a
        ' cancelled or failed run never shows the previous run's finished state.
        Button78.BackColor = Color.White
        Button79.BackColor = Color.White
        Button80.BackColor = Color.White
        Form2.GroupBox2.BackColor = Color.AliceBlue
        Form2.GroupBox4.BackColor = Color.AliceBlue
        Form2.GroupBox5.BackColor = Color.AliceBlue
        Form2.GroupBox3.BackColor = Color.AliceBlue
        Form2.GroupBox6.BackColor = Color.AliceBlue
        Panel1.BackColor = Color.SteelBlue
        Form2.Label22.Text = ""
        Form2.Label15.Text = ""
        Form2.Label13.Text = ""
        Form2.Label20.Text = ""
        Form2.Label17.Text = ""
        Form2.Button6.BackColor = Color.White
        grundramsreduceringklar = False
        utgangsramsreduceringklar = False
        ' Grundramsstart runs on this same thread, so the form is given one chance to repaint the
        ' cleared labels and colours before the work begins.
        My.Application.DoEvents()
        ' avbryt is cleared here so that only a cancellation raised during this run triggers the
        ' message afterwards.
        avbryt = False
        Form2.ProgressBar1.Value = 0
        Form2.ProgressBar2.Value = 0
        Form2.ProgressBar3.Value = 0
        Form2.ProgressBar4.Value = 0
        filtrera_statistiska_rader = 0
        ' PictureBox1 is shown at a fixed top position only for the duration of Grundramsstart and
        ' hidden again once it returns.
        PictureBox1.Visible = True
        PictureBox1.Top = 13
        Grundramsstart()
        ' avbryt is read only after Grundramsstart has returned; if it was set to True during the
        ' run, the user is told the filtering was cancelled.
        If avbryt = True Then
            MsgBox("Filtreringen är avbruten", MsgBoxStyle.Exclamation, "Avbruten filtrering")
        End If
        ' Clearing avbryt again leaves no cancellation pending for the next run or for other code
        ' that checks it.
        avbryt = False
        ' GroupBox2 turns green whether the run finished or was cancelled; only Button78's colour
        ' below reflects success.
        Form2.GroupBox2.BackColor = Color.LightGreen
        PictureBox1.Visible = False
        ' Button78 turns GreenYellow only when the run has set grundramsreduceringklar to True;
        ' otherwise all three buttons stay white.
        If grundramsreduceringklar = True Then
            Button78.BackColor = Color.GreenYellow
            Button79.BackColor = Color.White
            Button80.BackColor = Color.White
        Else
            Button78.BackColor = Color.White
            Button79.BackColor = Color.White
            Button80.BackColor = Color.White
        End If
        Form2.Button6.BackColor = Color.White
        Form90.DataGridView2.BackgroundColor = Color.Salmon
        Form90.BackColor = Color.Salmon

    End Sub
    ''' <summary>
    ''' Counts the base-system filters that are switched on, walking flags filter(1) through
    ''' filter(250) and leaving index 0 out; the count goes to the shared
    ''' totalt_antal_grundramsfilter, which is reset first, so it is 0 when no flag is set, and with
    ''' only filter(3) and filter(17) True it ends at 2.
    ''' </summary>
    Public Sub Beraknaantalgrundramsfilter()
        totalt_antal_grundramsfilter = 0
        For i = 1 To 250
            If filter(i) = True Then
                totalt_antal_grundramsfilter = totalt_antal_grundramsfilter + 1
            End If
        Next


    End Sub
End Class
