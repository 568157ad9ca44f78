Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Lists every way to split the spelobjekt matches into three counts (a, b, c) with a + b + c =
    ''' spelobjekt. It stores each triple in kombination_grundram and shows it in one of two Form25
    ''' lists, then has Form25 check the result; for 13 matches that is 105 triples, for 12 it is 91
    ''' and for 8 it is 45.
    ''' </summary>
    Public Sub Laddaform25()

        Form25.Hide()
        Form25.Top = 347
        Form25.Left = 140
        Form25.CheckedListBox1.Items.Clear()
        Form25.ListBox1.Items.Clear()
        Form25.ListBox2.Items.Clear()
        ' The counter is increased before each store, so the triples sit at indexes 1 to
        ' antal_kombinationer_grundram and index 0 is never written; resetting it makes a reload
        ' overwrite from index 1 instead of appending.
        antal_kombinationer_grundram = 0


        ' Byte loop variables are enough because spelobjekt is at most 13 here, and each digit
        ' runs from 0 to spelobjekt.
        Dim siff1 As Byte
        Dim siff2a As Byte
        Dim siff3a As Byte

        For siff1 = 0 To spelobjekt
            For siff2a = 0 To spelobjekt
                For siff3a = 0 To spelobjekt
                    ' Jumping to klart works as a continue, so triples whose sum is not spelobjekt
                    ' are neither counted nor listed; e.g. with 8 matches (3, 3, 2) is kept and
                    ' (3, 3, 3) is skipped.
                    If (siff1 + siff2a + siff3a) <> spelobjekt Then GoTo klart
                    antal_kombinationer_grundram = antal_kombinationer_grundram + 1
                    Dim siff1b As String = siff1
                    Dim siff2b As String = siff2a
                    Dim siff3b As String = siff3a

                    ' The numeric values are stored before the zero padding below changes the
                    ' strings, so kombination_grundram holds plain numbers such as 5, not "05".
                    kombination_grundram(antal_kombinationer_grundram, 1) = Val(siff1b)
                    kombination_grundram(antal_kombinationer_grundram, 2) = Val(siff2b)
                    kombination_grundram(antal_kombinationer_grundram, 3) = Val(siff3b)


                    ' Pads single digits to two characters so the list columns line up, e.g. 5
                    ' becomes "05" while 13 stays "13".
                    If siff1 < 10 Then siff1b = "0" & siff1
                    If siff2a < 10 Then siff2b = "0" & siff2a
                    If siff3a < 10 Then siff3b = "0" & siff3a

                    ' The flag is looked up by the triple itself, so each split goes to ListBox2
                    ' when marked in sorterade_kombinationer_grundram and to ListBox1 otherwise.
                    If sorterade_kombinationer_grundram(siff1, siff2a, siff3a) = False Then
                        Form25.ListBox1.Items.Add("  " + siff1b + "  -  " + siff2b + "  -  " + siff3b)
                    Else
                        Form25.ListBox2.Items.Add("  " + siff1b + "  -  " + siff2b + "  -  " + siff3b)
                    End If
klart:

                Next
            Next
        Next


        ' Called only after both lists are filled, so the check sees the complete set for the
        ' current spelobjekt.
        Form25.Check_kombinationer()
    End Sub

    ''' <summary>
    ''' Fills Form31's grids with teams, tips, odds, start times and correct results, ranks the
    ''' three outcomes of each match into FAT, and counts how many matches are fully or half covered
    ''' in the base system. It also sets the score-count labels for 8, 12 or 13 matches and finally
    ''' calls Form31.Laddarattrad.
    ''' </summary>
    Public Sub Laddaform31()

        Form31.ProgressBar1.Maximum = 0

        ' From here on a failing statement is skipped and execution goes on with the next one, so
        ' a failure in one step does not stop the rest of the setup.
        On Error Resume Next

        ' Row adding stays on while the grids are filled and is switched off again once all values
        ' are in place.
        Form31.DataGridView1.AllowUserToAddRows = True
        Form31.DataGridView2.AllowUserToAddRows = True

        Form31.DataGridView1.Rows.Clear()
        ' DataGridView1 layout: 0-1 teams, 2-4 base-system signs, 6-8 SFT, 10-12 TTT, 14-16 Odds,
        ' 18-20 rank, 22-23 correct result, 28 match start; 5, 9, 13, 17, 21 and 24 are 3-pixel
        ' spacers.
        Form31.DataGridView1.ColumnCount = 30
        Form31.DataGridView1.Rows.Add(spelobjekt)

        Form31.DataGridView2.Rows.Clear()
        ' DataGridView2 has the two team columns followed by 30 narrow 22-pixel columns.
        Form31.DataGridView2.ColumnCount = 32
        Form31.DataGridView2.Rows.Add(spelobjekt)


        Form31.DataGridView2.Columns(0).Width = 110
        Form31.DataGridView2.Columns(1).Width = 110


        For k As Integer = 2 To 31
            Form31.DataGridView2.Columns(k).Width = 22
        Next


        ' DataGridView6 is emptied and gets 13 rows, whatever spelobjekt is.
        Form31.DataGridView6.Rows.Clear()
        Form31.DataGridView6.Rows.Add(13)


        ' The one Byte counter is reused by every match loop below.
        Dim i As Byte

        For i = 1 To spelobjekt
            ' The TTT columns (10-12) and the rank columns (18-20) are drawn in red.
            Form31.DataGridView1.Rows(i - 1).Cells(10).Style.ForeColor = Color.Red
            Form31.DataGridView1.Rows(i - 1).Cells(11).Style.ForeColor = Color.Red
            Form31.DataGridView1.Rows(i - 1).Cells(12).Style.ForeColor = Color.Red

            Form31.DataGridView1.Rows(i - 1).Cells(18).Style.ForeColor = Color.Red
            Form31.DataGridView1.Rows(i - 1).Cells(19).Style.ForeColor = Color.Red
            Form31.DataGridView1.Rows(i - 1).Cells(20).Style.ForeColor = Color.Red


            ' The match arrays are indexed from 1 while grid rows start at 0, hence i - 1
            ' everywhere.
            Form31.DataGridView1.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form31.DataGridView1.Rows(i - 1).Cells(1).Value = bortalag(i)

            Form31.DataGridView2.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form31.DataGridView2.Rows(i - 1).Cells(1).Value = bortalag(i)

            Form31.DataGridView1.Rows(i - 1).Cells(6).Value = SFT(i, 1)
            Form31.DataGridView1.Rows(i - 1).Cells(7).Value = SFT(i, 2)
            Form31.DataGridView1.Rows(i - 1).Cells(8).Value = SFT(i, 3)

            Form31.DataGridView1.Rows(i - 1).Cells(10).Value = TTT(i, 1)
            Form31.DataGridView1.Rows(i - 1).Cells(11).Value = TTT(i, 2)
            Form31.DataGridView1.Rows(i - 1).Cells(12).Value = TTT(i, 3)

          Form31.DataGridView1.Rows(i - 1).Cells(14).Value = Odds(i, 1)
          Form31.DataGridView1.Rows(i - 1).Cells(15).Value = Odds(i, 2)
          Form31.DataGridView1.Rows(i - 1).Cells(16).Value = Odds(i, 3)


      Form31.DataGridView1.Rows(i - 1).Cells(28).Value = matchstart(i)

Next

Form31.DataGridView1.Columns(0).Width = 100
Form31.DataGridView1.Columns(1).Width = 100

Form31.DataGridView1.Columns(2).Width = 24
Form31.DataGridView1.Columns(3).Width = 24
Form31.DataGridView1.Columns(4).Width = 24
Form31.DataGridView1.Columns(5).Width = 3

Form31.DataGridView1.Columns(6).Width = 24
Form31.DataGridView1.Columns(7).Width = 24
Form31.DataGridView1.Columns(8).Width = 24
Form31.DataGridView1.Columns(9).Width = 3


Form31.DataGridView1.Columns(10).Width = 31
Form31.DataGridView1.Columns(11).Width = 31
Form31.DataGridView1.Columns(12).Width = 31
Form31.DataGridView1.Columns(13).Width = 3


Form31.DataGridView1.Columns(14).Width = 32
Form31.DataGridView1.Columns(15).Width = 32
Form31.DataGridView1.Columns(16).Width = 32
Form31.DataGridView1.Columns(17).Width = 3

Form31.DataGridView1.Columns(18).Width = 28
Form31.DataGridView1.Columns(19).Width = 28
Form31.DataGridView1.Columns(20).Width = 28
Form31.DataGridView1.Columns(21).Width = 3

Form31.DataGridView1.Columns(22).Width = 30
Form31.DataGridView1.Columns(23).Width = 30
Form31.DataGridView1.Columns(24).Width = 3

Form31.DataGridView1.Columns(25).Width = 25
Form31.DataGridView1.Columns(26).Width = 25
Form31.DataGridView1.Columns(27).Width = 25


' Rows 0-2 and 6-8 are tinted beige, so the matches appear in alternating bands of three; rows 6,
' 7, 8 and 12 are tinted only when that many matches exist.
For k As Integer = 0 To 29
    Form31.DataGridView1.Rows(0).Cells(k).Style.BackColor = Color.Beige
    Form31.DataGridView1.Rows(1).Cells(k).Style.BackColor = Color.Beige
    Form31.DataGridView1.Rows(2).Cells(k).Style.BackColor = Color.Beige
    If spelobjekt > 6 Then Form31.DataGridView1.Rows(6).Cells(k).Style.BackColor = Color.Beige
    If spelobjekt > 7 Then Form31.DataGridView1.Rows(7).Cells(k).Style.BackColor = Color.Beige
    If spelobjekt > 8 Then Form31.DataGridView1.Rows(8).Cells(k).Style.BackColor = Color.Beige
    If spelobjekt > 12 Then Form31.DataGridView1.Rows(12).Cells(k).Style.BackColor = Color.Beige
Next

' On DataGridView2 the tint covers columns 0 to 30, leaving the last column untinted.
For k As Integer = 0 To 30
    Form31.DataGridView2.Rows(0).Cells(k).Style.BackColor = Color.Beige
    Form31.DataGridView2.Rows(1).Cells(k).Style.BackColor = Color.Beige
    Form31.DataGridView2.Rows(2).Cells(k).Style.BackColor = Color.Beige
    If spelobjekt > 6 Then Form31.DataGridView2.Rows(6).Cells(k).Style.BackColor = Color.Beige
    If spelobjekt > 7 Then Form31.DataGridView2.Rows(7).Cells(k).Style.BackColor = Color.Beige
    If spelobjekt > 8 Then Form31.DataGridView2.Rows(8).Cells(k).Style.BackColor = Color.Beige
    If spelobjekt > 12 Then Form31.DataGridView2.Rows(12).Cells(k).Style.BackColor = Color.Beige
Next


' Ranks the three SFT values of each match, writing 1-3 into columns 18-20 and into FAT(i,
' outcome). Exactly one block runs: ties go to the first outcome over the others and to the second
' over the third. E.g. SFT 30, 40, 30 skips the first block, and the second gives FAT = 2, 1, 3.
For i = 1 To spelobjekt

    If SFT(i, 1) >= SFT(i, 2) And SFT(i, 1) >= SFT(i, 3) Then
        Form31.DataGridView1.Rows(i - 1).Cells(18).Value = "1"
        If SFT(i, 2) >= SFT(i, 3) Then
            Form31.DataGridView1.Rows(i - 1).Cells(19).Value = "2"
            Form31.DataGridView1.Rows(i - 1).Cells(20).Value = "3"
            FAT(i, 1) = 1
            FAT(i, 2) = 2
            FAT(i, 3) = 3
        Else
            Form31.DataGridView1.Rows(i - 1).Cells(19).Value = "3"
            Form31.DataGridView1.Rows(i - 1).Cells(20).Value = "2"
            FAT(i, 1) = 1
            FAT(i, 2) = 3
            FAT(i, 3) = 2
        End If
    End If

    If SFT(i, 2) >= SFT(i, 3) And SFT(i, 2) > SFT(i, 1) Then
        Form31.DataGridView1.Rows(i - 1).Cells(19).Value = "1"
        If SFT(i, 1) >= SFT(i, 3) Then
            Form31.DataGridView1.Rows(i - 1).Cells(18).Value = "2"
            Form31.DataGridView1.Rows(i - 1).Cells(20).Value = "3"
            FAT(i, 1) = 2
            FAT(i, 2) = 1
            FAT(i, 3) = 3
        Else
            Form31.DataGridView1.Rows(i - 1).Cells(18).Value = "3"
            Form31.DataGridView1.Rows(i - 1).Cells(20).Value = "2"
            FAT(i, 1) = 3
            FAT(i, 2) = 1
            FAT(i, 3) = 2
        End If
    End If

    If SFT(i, 3) > SFT(i, 1) And SFT(i, 3) > SFT(i, 2) Then
        Form31.DataGridView1.Rows(i - 1).Cells(20).Value = "1"
        If SFT(i, 2) >= SFT(i, 1) Then
            Form31.DataGridView1.Rows(i - 1).Cells(19).Value = "2"
            Form31.DataGridView1.Rows(i - 1).Cells(18).Value = "3"
            FAT(i, 1) = 3
            FAT(i, 2) = 2
            FAT(i, 3) = 1
        Else
            Form31.DataGridView1.Rows(i - 1).Cells(19).Value = "3"
            Form31.DataGridView1.Rows(i - 1).Cells(18).Value = "2"
            FAT(i, 1) = 2
            FAT(i, 2) = 3
            FAT(i, 3) = 1
        End If
    End If


Next

Form31.Top = 0
Form31.Left = 140


For i = 1 To spelobjekt
    ' grundram(i, k) marks outcome k as part of the base system and is shown as " 1", " X" or "
    ' 2".
    If grundram(i, 1) = True Then Form31.DataGridView1.Rows(i - 1).Cells(2).Value = " 1"
    If grundram(i, 2) = True Then Form31.DataGridView1.Rows(i - 1).Cells(3).Value = " X"
    If grundram(i, 3) = True Then Form31.DataGridView1.Rows(i - 1).Cells(4).Value = " 2"

' Unselected signs are set to an empty string, so no sign from an earlier load can remain.
If grundram(i, 1) = False Then Form31.DataGridView1.Rows(i - 1).Cells(2).Value = ""
If grundram(i, 2) = False Then Form31.DataGridView1.Rows(i - 1).Cells(3).Value = ""
If grundram(i, 3) = False Then Form31.DataGridView1.Rows(i - 1).Cells(4).Value = ""

Next


'============================================================================================
'===========Lägger in info om grundramsgardering======================================
grundramgardering(1) = 0
' grundramgardering(n) counts the matches with exactly n outcomes selected: 1 is a single, 2 half
' cover, 3 full cover; a match with none selected is counted nowhere.
grundramgardering(2) = 0
grundramgardering(3) = 0

For i = 1 To spelobjekt
    Dim siffra1 As Byte
    siffra1 = 0
    If grundram(i, 1) = True Then siffra1 = siffra1 + 1
    If grundram(i, 2) = True Then siffra1 = siffra1 + 1
    If grundram(i, 3) = True Then siffra1 = siffra1 + 1
    If siffra1 = 1 Then grundramgardering(1) = grundramgardering(1) + 1
    If siffra1 = 2 Then grundramgardering(2) = grundramgardering(2) + 1
    If siffra1 = 3 Then grundramgardering(3) = grundramgardering(3) + 1
Next


' Full and half cover counts go to Form2's labels.
Form2.Label6.Text = grundramgardering(3)
Form2.Label5.Text = grundramgardering(2)
' Number of base-system rows is 3 per full cover times 2 per half cover; e.g. 2 full and 3 half
' give 9 * 8 = 72.
Form2.Label4.Text = (3 ^ grundramgardering(3)) * (2 ^ grundramgardering(2))
Form2.Button1.BackColor = Color.GreenYellow


'============================================================================================

Form31.DataGridView1.AllowUserToAddRows = False
' Adding rows is switched off once the grids are filled, so no user row is left after the match
' rows.
Form31.DataGridView2.AllowUserToAddRows = False

For i = 1 To spelobjekt
  ' Columns 22 and 23 take the two parts of the correct result for each match.
  Form31.DataGridView1.Rows(i - 1).Cells(22).Value = rattresultat(i, 1)
  Form31.DataGridView1.Rows(i - 1).Cells(23).Value = rattresultat(i, 2)
Next


' Labels 18 to 31 show how many matches are correct, from spelobjekt down to 0; only the labels
' that spelobjekt needs are shown, and for other values the labels keep their previous state.
If spelobjekt = 13 Then
    Form31.Label18.Visible = True
    Form31.Label19.Visible = True
    Form31.Label20.Visible = True
    Form31.Label21.Visible = True
    Form31.Label22.Visible = True
    Form31.Label23.Visible = True
    Form31.Label24.Visible = True
    Form31.Label25.Visible = True
    Form31.Label26.Visible = True
    Form31.Label27.Visible = True
    Form31.Label28.Visible = True
    Form31.Label29.Visible = True
    Form31.Label30.Visible = True
    Form31.Label31.Visible = True

    Form31.Label6.Visible = True
    Form31.Label5.Visible = True
    Form31.Label4.Visible = True
    Form31.Label3.Visible = True
    Form31.Label2.Visible = True
    Form31.Label1.Visible = True

    Form31.Label18.Text = "13 Rätt"
    Form31.Label19.Text = "12 Rätt"
    Form31.Label20.Text = "11 Rätt"
    Form31.Label21.Text = "10 Rätt"
    Form31.Label22.Text = "9 Rätt"
    Form31.Label23.Text = "8 Rätt"
    Form31.Label24.Text = "7 Rätt"
    Form31.Label25.Text = "6 Rätt"
    Form31.Label26.Text = "5 Rätt"
    Form31.Label27.Text = "4 Rätt"
    Form31.Label28.Text = "3 Rätt"
    Form31.Label29.Text = "2 Rätt"
    Form31.Label30.Text = "1 Rätt"
    Form31.Label31.Text = "0 Rätt"


End If

    ' With 12 matches Label31 is hidden, so its duplicate "0 Rätt" text is never shown; of
    ' Label1-Label6 only Label1 is hidden.
    If spelobjekt = 12 Then
        Form31.Label18.Visible = True
        Form31.Label19.Visible = True
        Form31.Label20.Visible = True
        Form31.Label21.Visible = True
        Form31.Label22.Visible = True
        Form31.Label23.Visible = True
        Form31.Label24.Visible = True
        Form31.Label25.Visible = True
        Form31.Label26.Visible = True
        Form31.Label27.Visible = True
        Form31.Label28.Visible = True
        Form31.Label29.Visible = True
        Form31.Label30.Visible = True
        Form31.Label31.Visible = False

        Form31.Label6.Visible = True
        Form31.Label5.Visible = True
        Form31.Label4.Visible = True
        Form31.Label3.Visible = True
        Form31.Label2.Visible = True
        Form31.Label1.Visible = False


        Form31.Label18.Text = "12 Rätt"
        Form31.Label19.Text = "11 Rätt"
        Form31.Label20.Text = "10 Rätt"
        Form31.Label21.Text = "9 Rätt"
        Form31.Label22.Text = "8 Rätt"
        Form31.Label23.Text = "7 Rätt"
        Form31.Label24.Text = "6 Rätt"
        Form31.Label25.Text = "5 Rätt"
        Form31.Label26.Text = "4 Rätt"
        Form31.Label27.Text = "3 Rätt"
        Form31.Label28.Text = "2 Rätt"
        Form31.Label29.Text = "1 Rätt"
        Form31.Label30.Text = "0 Rätt"
        Form31.Label31.Text = "0 Rätt"

    End If


    ' With 8 matches only Label18 to Label26 are used, and Label1 to Label6 are all hidden.
    If spelobjekt = 8 Then
        Form31.Label18.Visible = True
        Form31.Label19.Visible = True
        Form31.Label20.Visible = True
        Form31.Label21.Visible = True
        Form31.Label22.Visible = True
        Form31.Label23.Visible = True
        Form31.Label24.Visible = True
        Form31.Label25.Visible = True
        Form31.Label26.Visible = True

        Form31.Label27.Visible = False
        Form31.Label28.Visible = False
        Form31.Label29.Visible = False
        Form31.Label30.Visible = False
        Form31.Label31.Visible = False

        Form31.Label6.Visible = False
        Form31.Label5.Visible = False
        Form31.Label4.Visible = False
        Form31.Label3.Visible = False
        Form31.Label2.Visible = False
        Form31.Label1.Visible = False


        Form31.Label18.Text = "8 Rätt"
        Form31.Label19.Text = "7 Rätt"
        Form31.Label20.Text = "6 Rätt"
        Form31.Label21.Text = "5 Rätt"
        Form31.Label22.Text = "4 Rätt"
        Form31.Label23.Text = "3 Rätt"
        Form31.Label24.Text = "2 Rätt"
        Form31.Label25.Text = "1 Rätt"
        Form31.Label26.Text = "0 Rätt"


    End If


    ' Called last, after the grids, rankings and labels are set.
    Form31.Laddarattrad()

End Sub

''' <summary>
''' Only places Form30 on the screen; it loads no data.
''' </summary>
Public Sub Laddaform30()

    Form30.Top = 317
    Form30.Left = 140

End Sub

Public Sub Laddaform29()

    ' Sets the counter to 1 before Form29 is placed.
    antal_Etecken_avstand_aktiv_tabell_grundram = 1
    Form29.Top = 347
    Form29.Left = 140


End Sub

Public Sub Laddaform28()

    ' Sets the counter to 1 before Form28 is placed, in the same way as Laddaform29.
    antal_Etecken_aktiv_tabell_grundram = 1
    Form28.Top = 347
    Form28.Left = 140

End Sub

End Class
