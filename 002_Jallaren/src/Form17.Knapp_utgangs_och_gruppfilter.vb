Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills Form90's result grids with one row per match, then runs the filtering stages in a
    ''' fixed order only when grundramsreduceringklar is set: utgangsstart, a cancel check,
    ''' gruppstart, a second cancel check, then Spelfilstart. While a stage runs, its labels read
    ''' "Testade 0 %" on red. PictureBox1 marks the stage by its Top position. On success every
    ''' stage label turns green at "100%".
    ''' </summary>
    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        ' The grids are cleared before rows are added so that a repeated click does not pile new
        ' rows onto the rows of the previous run.
        Form90.DataGridView6.Rows.Clear()
        Form90.DataGridView1.Rows.Clear()
        Form90.DataGridView3.Rows.Clear()
        Form90.DataGridView4.Rows.Clear()
        Form90.DataGridView5.Rows.Clear()
        Form90.DataGridView6.Rows.Clear()
        ' Rows.Add with a count adds that many empty rows. For example, spelobjekt = 13 gives rows
        ' 0 to 12 in each grid, ready for the loop below.
        Form90.DataGridView1.Rows.Add(spelobjekt)
        Form90.DataGridView3.Rows.Add(spelobjekt)
        Form90.DataGridView4.Rows.Add(spelobjekt)
        Form90.DataGridView5.Rows.Add(spelobjekt)
        Form90.DataGridView6.Rows.Add(spelobjekt)

        ' Hemmalag and borTalag are indexed from 1 while grid rows start at 0, hence r - 1. For
        ' example, r = 1 writes row 0 and r = 13 writes row 12. Form90.DataGridView2 is neither
        ' cleared nor given rows here, so it must already hold at least spelobjekt rows or Rows(r
        ' - 1) throws.
        For r = 1 To spelobjekt
            Form90.DataGridView1.Rows(r - 1).Cells(0).Value = Hemmalag(r)
            Form90.DataGridView1.Rows(r - 1).Cells(1).Value = borTalag(r)
            Form90.DataGridView2.Rows(r - 1).Cells(0).Value = Hemmalag(r)
            Form90.DataGridView2.Rows(r - 1).Cells(1).Value = borTalag(r)
            Form90.DataGridView3.Rows(r - 1).Cells(0).Value = Hemmalag(r)
            Form90.DataGridView3.Rows(r - 1).Cells(1).Value = borTalag(r)
            Form90.DataGridView4.Rows(r - 1).Cells(0).Value = Hemmalag(r)
            Form90.DataGridView4.Rows(r - 1).Cells(1).Value = borTalag(r)
            Form90.DataGridView5.Rows(r - 1).Cells(0).Value = Hemmalag(r)
            Form90.DataGridView5.Rows(r - 1).Cells(1).Value = borTalag(r)
            Form90.DataGridView6.Rows(r - 1).Cells(0).Value = Hemmalag(r)
            Form90.DataGridView6.Rows(r - 1).Cells(1).Value = borTalag(r)
        Next

        ' The buttons start white for every run and only turn GreenYellow at the end if
        ' combinations survive.
        Button79.BackColor = Color.White
        Button80.BackColor = Color.White
        ' avbryt is cleared first so that a cancel left over from an earlier run does not stop
        ' this one at the first check.
        avbryt = False
        Form2.Button6.BackColor = Color.White
        utgangsramsreduceringklar = False
        ' When grundramsreduceringklar is False, the handler stops after filling the grids and
        ' resetting the colours and flags above, and no stage runs.
        If grundramsreduceringklar Then

            filtrera_statistiska_rader = 0

            Panel1.BackColor = Color.SteelBlue
            Form2.GroupBox6.BackColor = Color.AliceBlue
            If grundramsreduceringklar = False Then
                Panel1.BackColor = Color.Red
                MsgBox("Grundramen är inte reducerad." + Chr(13) + "klicka på en av de markerade knapparna", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Reducera grundramen")
            Else

                Form2.GroupBox3.BackColor = Color.AliceBlue

                ' Clears the previous run's result texts on Form2 so that old counts are not shown
                ' while the new run is in progress.
                Form2.Label29.Text = ""
                Form2.Label22.Text = ""
                Form2.Label15.Text = ""
                Form2.Label13.Text = ""
                Form2.Label20.Text = ""
                Form2.Label17.Text = ""
                Form2.Label11.Text = ""

                Form2.GroupBox4.BackColor = Color.AliceBlue
                Form2.GroupBox5.BackColor = Color.AliceBlue
                Form2.GroupBox2.BackColor = Color.AliceBlue
                Form2.GroupBox3.BackColor = Color.AliceBlue
                Form2.GroupBox6.BackColor = Color.AliceBlue
                ' All four bars start at zero. Bars 3 and 5 are set to Maximum after the output
                ' stage, and bars 4 and 5 after the group stage.
                Form2.ProgressBar2.Value = 0
                Form2.ProgressBar3.Value = 0
                Form2.ProgressBar4.Value = 0
                Form2.ProgressBar5.Value = 0
                filtrera_statistiska_rader = 0

                ' FÖRSÖKSVÄRDEN
                PictureBox1.Visible = True
                ' Top = 74 puts the indicator beside the first stage. It moves to 133 before
                ' gruppstart.
                PictureBox1.Top = 74
                Label6.Text = "Testade 0 %"
                Label6.BackColor = Color.Red

                Label9.Text = "Testade 0 %"
                Label9.BackColor = Color.Red

                Label11.Text = "Testade 0 %"
                Label11.BackColor = Color.Red

                Label12.Text = "Testade 0 %"
                Label12.BackColor = Color.Red

                Label14.Text = "Testade 0 %"
                Label14.BackColor = Color.Red

                Label16.Text = "Testade 0 %"
                Label16.BackColor = Color.Red

                Label18.Text = "Testade 0 %"
                Label18.BackColor = Color.Red

                Label20.Text = "Testade 0 %"
                Label20.BackColor = Color.Red

                Label29.Text = "Testade 0 %"
                Label29.BackColor = Color.Red

                Label31.Text = "Testade 0 %"
                Label31.BackColor = Color.Red

                Label33.Text = "Testade 0 %"
                Label33.BackColor = Color.Red

                Label20.Text = "Testade 0 %"
                Label20.BackColor = Color.Red

                ' SLUT FÖRSÖKSVÄRDEN

                PictureBox1.Visible = True
                PictureBox1.Top = 74
                ' avbryt is only checked after this call returns, so a cancel requested during the
                ' stage takes effect at the check below.
                utgangsstart()

                'UTGÅNGSRAM
                filtreraturader = True
                Form2.ProgressBar3.Value = Form2.ProgressBar3.Maximum
                Form2.ProgressBar5.Value = Form2.ProgressBar5.Maximum

                ' On cancel, the message is shown and avbryt is reset for the next run. Exit Sub
                ' then leaves the stage labels red, the buttons white and PictureBox1 visible.
                If avbryt = True Then
                    If avbryt Then
                        MsgBox("Filtreringen är avbruten", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Avbruten filtrering")
                        avbryt = False
                        Exit Sub
                    End If

                End If
                PictureBox1.Visible = True
                PictureBox1.Top = 133
                ' The group stage runs only after the output stage has finished without a cancel,
                ' and it gets the same cancel check afterwards.
                gruppstart()
                If avbryt = True Then
                    MsgBox("Filtreringen är avbruten", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Avbruten filtrering")
                    avbryt = False
                    Exit Sub
                End If
                'GRUPPRAM

                Spelfilstart()

                Form2.GroupBox2.BackColor = Color.LightGreen
                Form2.GroupBox4.BackColor = Color.LightGreen
                Form2.GroupBox5.BackColor = Color.LightGreen
                Form2.GroupBox6.BackColor = Color.LightGreen
                Form2.GroupBox3.BackColor = Color.AliceBlue
                Form2.ProgressBar4.Value = Form2.ProgressBar4.Maximum
                Form2.ProgressBar5.Value = Form2.ProgressBar5.Maximum
                ' Both labels show antalet_kombinationer_utgangsram, the count left after both
                ' stages, converted to text implicitly.
                Form2.Label31.Text = antalet_kombinationer_utgangsram
                Form2.Label17.Text = antalet_kombinationer_utgangsram
                Label11.Text = "100%"
                Label11.BackColor = Color.LightGreen

                Label12.Text = "100%"
                Label12.BackColor = Color.LightGreen

                Label14.Text = "100%"
                Label14.BackColor = Color.LightGreen

                Label16.Text = "100%"
                Label16.BackColor = Color.LightGreen

                Button79.BackColor = Color.LightGreen
                PictureBox1.Visible = False
                ' A result of zero combinations leaves the buttons white, the same as before any
                ' run. One or more surviving combinations marks them GreenYellow.
                If antalet_kombinationer_utgangsram > 0 Then
                    Button78.BackColor = Color.GreenYellow
                    Button79.BackColor = Color.GreenYellow
                    Button80.BackColor = Color.GreenYellow
                    Form2.Button6.BackColor = Color.GreenYellow
                Else
                    Button78.BackColor = Color.White
                    Button79.BackColor = Color.White
                    Button80.BackColor = Color.White
                    Form2.Button6.BackColor = Color.White
                End If

                Form90.DataGridView2.BackgroundColor = Color.Salmon
                Form90.BackColor = Color.Salmon
                filtreraturader = True

                ' From here every stage label is set to "100%" on green, so no label is left red
                ' after a completed run.
                Label4.Text = "100%"
                Label4.BackColor = Color.LightGreen
                Label6.Text = "100%"
                Label6.BackColor = Color.LightGreen
                Label18.Text = "100%"
                Label18.BackColor = Color.LightGreen
                Label9.Text = "100%"
                Label9.BackColor = Color.LightGreen
                Label11.Text = "100%"
                Label11.BackColor = Color.LightGreen

                Form2.GroupBox3.BackColor = Color.LightGreen

                Label12.Text = "100%"
                Label12.BackColor = Color.LightGreen

                Label14.Text = "100%"
                Label14.BackColor = Color.LightGreen

                Label16.Text = "100%"
                Label16.BackColor = Color.LightGreen

                Label20.Text = "100%"
                Label20.BackColor = Color.LightGreen

                Label29.Text = "100%"
                Label29.BackColor = Color.LightGreen

                Label31.Text = "100%"
                Label31.BackColor = Color.LightGreen

                Label33.Text = "100%"
                Label33.BackColor = Color.LightGreen

            End If
        End If
    End Sub
    ''' <summary>
    ''' Copies entries 1 through antalet_kombinationer_utgangsram from filtreradenkelrad_usystem
    ''' into filtreraderader_kopia, and into reduceradenkelrad, the rows the exports (Form30) and
    ''' the result grid read. For example, a count of 250 copies indices 1 to 250, and index 0
    ''' is never touched. A count of zero copies nothing and records zero.
    ''' </summary>
    Sub Spelfilstart()
        On Error Resume Next



        For x = 1 To antalet_kombinationer_utgangsram
            filtreraderader_kopia(x) = filtreradenkelrad_usystem(x)
            reduceradenkelrad(x) = filtreradenkelrad_usystem(x)
        Next

        ' The count is stored after the loop, so antalfiltreraderader_kopia always matches the
        ' range just copied, starting at index 1.
        antalfiltreraderader_kopia = antalet_kombinationer_utgangsram
        antalreduceraderader = antalet_kombinationer_utgangsram
    End Sub


End Class
