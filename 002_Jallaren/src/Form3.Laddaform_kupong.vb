Partial Public Class Form3
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills Form4's 25-column grid with one row per match, ranks each match's three outcomes into
    ''' FAT, counts single, half and full hedges of the base system for Form2's labels, and then
    ''' applies the colour marks. It reads the shared 1-based match arrays, and grid row rad - 1
    ''' belongs to match rad.
    ''' </summary>
    Public Sub LADDAFORM4()

        Form4.Left = 140
        ' From here on, any statement that throws is skipped and the next one runs. For example,
        ' with fewer than three matches the unguarded Rows(0..2) styling simply has no effect.
        On Error Resume Next
        ' Rows are added while the new-row line is allowed, and it is switched off again only
        ' after every cell has been filled.
        Form4.DataGridView1.AllowUserToAddRows = True
        Form4.DataGridView1.Rows.Clear()
        ' Layout: 0-1 teams, 2-4 base signs, 6-8 SFT, 10-12 TTT, 14-16 Odds, 18-20 outcome ranks,
        ' 22-24 drawn values. Columns 5, 9, 13, 17 and 21 are only 2-3 pixels wide and act as
        ' separators.
        Form4.DataGridView1.ColumnCount = 25
        ' Adds spelobjekt empty rows at once, which is why every later loop runs rad from 1 to
        ' spelobjekt.
        Form4.DataGridView1.Rows.Add(spelobjekt)

        Dim kolumn As Byte
        Dim rad As Integer
        Dim j As Byte

        ' Resets the background of columns 1-24 in the first 13 grid rows to white. Column 0 is
        ' not reset, and rows past 13 keep their style.
        For kolumn = 1 To 24
            For rad = 1 To 13
                Form4.DataGridView1.Rows(rad - 1).Cells(kolumn).Style.BackColor = Color.White
            Next
        Next

        ' Red text marks the TTT columns and the rank columns of every match.
        For rad = 1 To spelobjekt
            Form4.DataGridView1.Rows(rad - 1).Cells(10).Style.ForeColor = Color.Red
            Form4.DataGridView1.Rows(rad - 1).Cells(11).Style.ForeColor = Color.Red
            Form4.DataGridView1.Rows(rad - 1).Cells(12).Style.ForeColor = Color.Red
            Form4.DataGridView1.Rows(rad - 1).Cells(18).Style.ForeColor = Color.Red
            Form4.DataGridView1.Rows(rad - 1).Cells(19).Style.ForeColor = Color.Red
            Form4.DataGridView1.Rows(rad - 1).Cells(20).Style.ForeColor = Color.Red
            Form4.DataGridView1.Rows(rad - 1).Cells(0).Value = hemmalag(rad)
            Form4.DataGridView1.Rows(rad - 1).Cells(1).Value = bortalag(rad)
            Form4.DataGridView1.Rows(rad - 1).Cells(6).Value = SFT(rad, 1)
            Form4.DataGridView1.Rows(rad - 1).Cells(7).Value = SFT(rad, 2)
            Form4.DataGridView1.Rows(rad - 1).Cells(8).Value = SFT(rad, 3)
            Form4.DataGridView1.Rows(rad - 1).Cells(10).Value = TTT(rad, 1)
            Form4.DataGridView1.Rows(rad - 1).Cells(11).Value = TTT(rad, 2)
            Form4.DataGridView1.Rows(rad - 1).Cells(12).Value = TTT(rad, 3)
            Form4.DataGridView1.Rows(rad - 1).Cells(14).Value = Odds(rad, 1)
            Form4.DataGridView1.Rows(rad - 1).Cells(15).Value = Odds(rad, 2)
            Form4.DataGridView1.Rows(rad - 1).Cells(16).Value = Odds(rad, 3)
        Next

        Form4.DataGridView1.Columns(0).Width = 92
        Form4.DataGridView1.Columns(1).Width = 92
        Form4.DataGridView1.Columns(2).Width = 25
        Form4.DataGridView1.Columns(3).Width = 25
        Form4.DataGridView1.Columns(4).Width = 25
        Form4.DataGridView1.Columns(5).Width = 2
        Form4.DataGridView1.Columns(6).Width = 25
        Form4.DataGridView1.Columns(7).Width = 25
        Form4.DataGridView1.Columns(8).Width = 25
        Form4.DataGridView1.Columns(9).Width = 2
        Form4.DataGridView1.Columns(10).Width = 35
        Form4.DataGridView1.Columns(11).Width = 35
        Form4.DataGridView1.Columns(12).Width = 35
        Form4.DataGridView1.Columns(13).Width = 2
        Form4.DataGridView1.Columns(14).Width = 35
        Form4.DataGridView1.Columns(15).Width = 35
        Form4.DataGridView1.Columns(16).Width = 35
        Form4.DataGridView1.Columns(17).Width = 2
        Form4.DataGridView1.Columns(18).Width = 24
        Form4.DataGridView1.Columns(19).Width = 24
        Form4.DataGridView1.Columns(20).Width = 24
        Form4.DataGridView1.Columns(21).Width = 3
        Form4.DataGridView1.Columns(22).Width = 24
        Form4.DataGridView1.Columns(23).Width = 24
        Form4.DataGridView1.Columns(24).Width = 24

        ' Str gives a leading space for positive numbers, so row 1 is headed " 1". The header
        ' width is set to 55 on every pass.
        For rad = 1 To spelobjekt
            Form4.DataGridView1.Rows(rad - 1).HeaderCell.Value = Str(rad)
            Form4.DataGridView1.RowHeadersWidth = 55
        Next

        ' Beige bands cover matches 1-3, 7-9 and 13. Each later band is only painted when
        ' spelobjekt is large enough for its row to exist.
        For kolumn = 0 To 24
            Form4.DataGridView1.Rows(0).Cells(kolumn).Style.BackColor = Color.Beige
            Form4.DataGridView1.Rows(1).Cells(kolumn).Style.BackColor = Color.Beige
            Form4.DataGridView1.Rows(2).Cells(kolumn).Style.BackColor = Color.Beige
            If spelobjekt > 6 Then
                Form4.DataGridView1.Rows(6).Cells(kolumn).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 7 Then
                Form4.DataGridView1.Rows(7).Cells(kolumn).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 8 Then
                Form4.DataGridView1.Rows(8).Cells(kolumn).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 12 Then
                Form4.DataGridView1.Rows(12).Cells(kolumn).Style.BackColor = Color.Beige
            End If
        Next

        ' Exactly one of the three blocks fires per match. Home takes rank 1 on any tie, because
        ' it uses >=. Draw needs to be strictly above home. Away needs to be strictly above both.
        ' FAT(rad, k) always equals the rank shown in column 17 + k. Example: SFT 40, 30, 30 ranks
        ' home 1, draw 2, away 3.
        For rad = 1 To spelobjekt
            If SFT(rad, 1) >= SFT(rad, 2) And SFT(rad, 1) >= SFT(rad, 3) Then
                Form4.DataGridView1.Rows(rad - 1).Cells(18).Value = "1"
                If SFT(rad, 2) >= SFT(rad, 3) Then
                    Form4.DataGridView1.Rows(rad - 1).Cells(19).Value = "2"
                    Form4.DataGridView1.Rows(rad - 1).Cells(20).Value = "3"
                    FAT(rad, 1) = 1
                    FAT(rad, 2) = 2
                    FAT(rad, 3) = 3
                Else
                    Form4.DataGridView1.Rows(rad - 1).Cells(19).Value = "3"
                    Form4.DataGridView1.Rows(rad - 1).Cells(20).Value = "2"
                    FAT(rad, 1) = 1
                    FAT(rad, 2) = 3
                    FAT(rad, 3) = 2
                End If
            End If
            ' Draw leads. If home and away tie, home takes rank 2.
            If SFT(rad, 2) >= SFT(rad, 3) And SFT(rad, 2) > SFT(rad, 1) Then
                Form4.DataGridView1.Rows(rad - 1).Cells(19).Value = "1"
                If SFT(rad, 1) >= SFT(rad, 3) Then
                    Form4.DataGridView1.Rows(rad - 1).Cells(18).Value = "2"
                    Form4.DataGridView1.Rows(rad - 1).Cells(20).Value = "3"
                    FAT(rad, 1) = 2
                    FAT(rad, 2) = 1
                    FAT(rad, 3) = 3
                Else
                    Form4.DataGridView1.Rows(rad - 1).Cells(18).Value = "3"
                    Form4.DataGridView1.Rows(rad - 1).Cells(20).Value = "2"
                    FAT(rad, 1) = 3
                    FAT(rad, 2) = 1
                    FAT(rad, 3) = 2
                End If
            End If
            ' Away leads. Example: SFT 20, 20, 60 gives away 1, draw 2 (tie goes to draw), home 3,
            ' so FAT = 3, 2, 1.
            If SFT(rad, 3) > SFT(rad, 1) And SFT(rad, 3) > SFT(rad, 2) Then
                Form4.DataGridView1.Rows(rad - 1).Cells(20).Value = "1"
                If SFT(rad, 2) >= SFT(rad, 1) Then
                    Form4.DataGridView1.Rows(rad - 1).Cells(19).Value = "2"
                    Form4.DataGridView1.Rows(rad - 1).Cells(18).Value = "3"
                    FAT(rad, 1) = 3
                    FAT(rad, 2) = 2
                    FAT(rad, 3) = 1
                Else
                    Form4.DataGridView1.Rows(rad - 1).Cells(19).Value = "3"
                    Form4.DataGridView1.Rows(rad - 1).Cells(18).Value = "2"
                    FAT(rad, 1) = 2
                    FAT(rad, 2) = 3
                    FAT(rad, 3) = 1
                End If
            End If
        Next

        ' Both the True and the False branch write the cell, so a sign left over from an earlier
        ' call is cleared.
        For rad = 1 To spelobjekt
            If grundram(rad, 1) = True Then
                Form4.DataGridView1.Rows(rad - 1).Cells(2).Value = " 1"
            End If
            If grundram(rad, 2) = True Then
                Form4.DataGridView1.Rows(rad - 1).Cells(3).Value = " X"
            End If
            If grundram(rad, 3) = True Then
                Form4.DataGridView1.Rows(rad - 1).Cells(4).Value = " 2"
            End If
            If grundram(rad, 1) = False Then
                Form4.DataGridView1.Rows(rad - 1).Cells(2).Value = ""
            End If
            If grundram(rad, 2) = False Then
                Form4.DataGridView1.Rows(rad - 1).Cells(3).Value = ""
            End If
            If grundram(rad, 3) = False Then
                Form4.DataGridView1.Rows(rad - 1).Cells(4).Value = ""
            End If

        Next

        ' The counters are reset before counting, so repeated calls do not accumulate.
        grundramgardering(1) = 0
        grundramgardering(2) = 0
        grundramgardering(3) = 0

        ' j counts the signs ticked for a match. One sign is counted in slot 1, two (a half hedge)
        ' in slot 2, three (a full hedge) in slot 3. A match with no sign is counted nowhere.
        For rad = 1 To spelobjekt
            j = 0
            If grundram(rad, 1) = True Then
                j = j + 1
            End If
            If grundram(rad, 2) = True Then
                j = j + 1
            End If
            If grundram(rad, 3) = True Then
                j = j + 1
            End If

            If j = 1 Then
                grundramgardering(1) = grundramgardering(1) + 1
            End If
            If j = 2 Then
                grundramgardering(2) = grundramgardering(2) + 1
            End If
            If j = 3 Then
                grundramgardering(3) = grundramgardering(3) + 1
            End If
        Next

        Form2.Label6.Text = grundramgardering(3)
        Form2.Label5.Text = grundramgardering(2)
        ' Each full hedge triples the row count and each half hedge doubles it. Example: 2 full
        ' and 3 half hedges give 3^2 * 2^3 = 9 * 8 = 72 rows.
        Form2.Label4.Text = 3 ^ grundramgardering(3) * 2 ^ grundramgardering(2)
        Form2.Button1.BackColor = Color.GreenYellow

        Form4.DataGridView1.AllowUserToAddRows = False
        Form4.Top = 0
        Form4.Left = 140
        Form4.Show()

        ' The beige banding from the earlier loop is applied again after the form is shown, under
        ' the same row guards.
        For kolumn = 0 To 24
            Form4.DataGridView1.Rows(0).Cells(kolumn).Style.BackColor = Color.Beige
            Form4.DataGridView1.Rows(1).Cells(kolumn).Style.BackColor = Color.Beige
            Form4.DataGridView1.Rows(2).Cells(kolumn).Style.BackColor = Color.Beige
            If spelobjekt > 6 Then
                Form4.DataGridView1.Rows(6).Cells(kolumn).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 7 Then
                Form4.DataGridView1.Rows(7).Cells(kolumn).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 8 Then
                Form4.DataGridView1.Rows(8).Cells(kolumn).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 12 Then
                Form4.DataGridView1.Rows(12).Cells(kolumn).Style.BackColor = Color.Beige
            End If
        Next

        ' This runs after the banding, so orange replaces beige on those cells. Flag 1 marks the
        ' TTT columns and flag 2 marks the Odds columns.
        For rad = 1 To spelobjekt
            If korrigeradodds(rad, 1) = True Then
                Form4.DataGridView1.Rows(rad - 1).Cells(10).Style.BackColor = Color.Orange
                Form4.DataGridView1.Rows(rad - 1).Cells(11).Style.BackColor = Color.Orange
                Form4.DataGridView1.Rows(rad - 1).Cells(12).Style.BackColor = Color.Orange
            End If
            If korrigeradodds(rad, 2) = True Then
                Form4.DataGridView1.Rows(rad - 1).Cells(14).Style.BackColor = Color.Orange
                Form4.DataGridView1.Rows(rad - 1).Cells(15).Style.BackColor = Color.Orange
                Form4.DataGridView1.Rows(rad - 1).Cells(16).Style.BackColor = Color.Orange
            End If
        Next

        For rad = 1 To spelobjekt
            ' Val reads the leading number of the text, and non-numeric text such as "abc" gives
            ' 0. Any nonzero value, negative included, marks the match as drawn. For example, "-3"
            ' becomes 3. The team cells turn red, and the absolute values of all three entries are
            ' written to columns 22-24.
            If Math.Abs(Val(lottade(rad, 1))) > 0 Then
                Form4.DataGridView1.Rows(rad - 1).Cells(0).Style.BackColor = Color.Red
                Form4.DataGridView1.Rows(rad - 1).Cells(1).Style.BackColor = Color.Red
                Form4.DataGridView1.Rows(rad - 1).Cells(22).Value = Math.Abs(Val(lottade(rad, 1)))
                Form4.DataGridView1.Rows(rad - 1).Cells(23).Value = Math.Abs(Val(lottade(rad, 2)))
                Form4.DataGridView1.Rows(rad - 1).Cells(24).Value = Math.Abs(Val(lottade(rad, 3)))
            End If
        Next

        Form4.Visible = True

    End Sub

    ''' <summary>
    ''' Sets Form91's position and keeps it hidden. Hide keeps Top and Left, so a later Show opens
    ''' the form at 917, 347.
    ''' </summary>
    Public Sub LADDAFORM91()
        Form91.Top = 347
        Form91.Left = 917
        Form91.Hide()
    End Sub

End Class
