Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills Form94's grids from the shared match arrays and ranks each match's three outcomes,
    ''' writing FAT and resetting grundramgardering along the way. The arrays are read 1 to
    ''' spelobjekt while grid rows are 0-based, so match a always lands in row a - 1. DataGridView1,
    ''' DataGridView2 and DataGridView4 are built first. DataGridView3 is then built with the same
    ''' layout and ranking, and the method ends with Form94 hidden.
    ''' </summary>
    Sub LADDAFORM94()
        Exit Sub
        ' Any runtime error in a statement is skipped and execution resumes at the next statement,
        ' so a failing cell write leaves that cell unchanged and the rest of the fill still runs.
        On Error Resume Next

        ' The add-row placeholder is switched on while the grid is cleared and refilled. It is
        ' switched off again once the values are written, further down before the form is shown.
        Form94.DataGridView1.AllowUserToAddRows = True
        Form94.DataGridView1.Rows.Clear()
        Form94.DataGridView4.Rows.Clear()
        ' Twenty-five columns give indices 0 to 24, which the width block and the writes to cells
        ' 22 to 24 rely on.
        Form94.DataGridView1.ColumnCount = 25
        Form94.DataGridView2.ColumnCount = 12

        ' Rows.Add with an integer adds that many empty rows, one per match.
        Form94.DataGridView1.Rows.Add(spelobjekt)
        Form94.DataGridView2.Rows.Add(spelobjekt)
        ' DataGridView4 gets ten empty rows and two column widths; nothing else in this method
        ' writes to it.
        Form94.DataGridView4.Rows.Add(10)
        Form94.DataGridView4.Columns(0).Width = 850
        Form94.DataGridView4.Columns(1).Width = 100

        ' Only columns 1 to 11 get width 55, so column 0, which holds the home team, keeps its
        ' default width.
        For a = 1 To 11
            Form94.DataGridView2.Columns(a).Width = 55
        Next
        ' Per-match fill of DataGridView1: home and away teams in cells 0 and 1, SFT in 6 to 8,
        ' TTT in 10 to 12 and Odds in 14 to 16, with outcome index 1, 2, 3 mapping to consecutive
        ' cells. Cells 10 to 12 and 18 to 20 get red text. The same teams also go into columns 0
        ' and 1 of DataGridView2.
        For a = 1 To spelobjekt
            Form94.DataGridView1.Rows(a - 1).Cells(10).Style.ForeColor = Color.Red
            Form94.DataGridView1.Rows(a - 1).Cells(11).Style.ForeColor = Color.Red
            Form94.DataGridView1.Rows(a - 1).Cells(12).Style.ForeColor = Color.Red
            Form94.DataGridView1.Rows(a - 1).Cells(18).Style.ForeColor = Color.Red
            Form94.DataGridView1.Rows(a - 1).Cells(19).Style.ForeColor = Color.Red
            Form94.DataGridView1.Rows(a - 1).Cells(20).Style.ForeColor = Color.Red
            Form94.DataGridView1.Rows(a - 1).Cells(0).Value = hemmalag(a)
            Form94.DataGridView1.Rows(a - 1).Cells(1).Value = bortalag(a)
            Form94.DataGridView2.Rows(a - 1).Cells(0).Value = hemmalag(a)
            Form94.DataGridView2.Rows(a - 1).Cells(1).Value = bortalag(a)
            Form94.DataGridView1.Rows(a - 1).Cells(6).Value = SFT(a, 1)
            Form94.DataGridView1.Rows(a - 1).Cells(7).Value = SFT(a, 2)
            Form94.DataGridView1.Rows(a - 1).Cells(8).Value = SFT(a, 3)
            Form94.DataGridView1.Rows(a - 1).Cells(10).Value = TTT(a, 1)
            Form94.DataGridView1.Rows(a - 1).Cells(11).Value = TTT(a, 2)
            Form94.DataGridView1.Rows(a - 1).Cells(12).Value = TTT(a, 3)
            Form94.DataGridView1.Rows(a - 1).Cells(14).Value = Odds(a, 1)
            Form94.DataGridView1.Rows(a - 1).Cells(15).Value = Odds(a, 2)
            Form94.DataGridView1.Rows(a - 1).Cells(16).Value = Odds(a, 3)
        Next
        ' The columns of width 2 to 5 (4, 5, 9, 13, 17 and 21) separate the value groups. Columns
        ' 2 and 3 are 25 wide but receive no value in this method.
        Form94.DataGridView1.Columns(0).Width = 92
        Form94.DataGridView1.Columns(1).Width = 92
        Form94.DataGridView1.Columns(2).Width = 25
        Form94.DataGridView1.Columns(3).Width = 25
        Form94.DataGridView1.Columns(4).Width = 5
        Form94.DataGridView1.Columns(5).Width = 2
        Form94.DataGridView1.Columns(6).Width = 25
        Form94.DataGridView1.Columns(7).Width = 25
        Form94.DataGridView1.Columns(8).Width = 25
        Form94.DataGridView1.Columns(9).Width = 2
        Form94.DataGridView1.Columns(10).Width = 35
        Form94.DataGridView1.Columns(11).Width = 35
        Form94.DataGridView1.Columns(12).Width = 35
        Form94.DataGridView1.Columns(13).Width = 2
        Form94.DataGridView1.Columns(14).Width = 35
        Form94.DataGridView1.Columns(15).Width = 35
        Form94.DataGridView1.Columns(16).Width = 35
        Form94.DataGridView1.Columns(17).Width = 2
        Form94.DataGridView1.Columns(18).Width = 24
        Form94.DataGridView1.Columns(19).Width = 24
        Form94.DataGridView1.Columns(20).Width = 24
        Form94.DataGridView1.Columns(21).Width = 3
        Form94.DataGridView1.Columns(22).Width = 24
        Form94.DataGridView1.Columns(23).Width = 24
        Form94.DataGridView1.Columns(24).Width = 24

        ' Str gives positive numbers a leading space, so the headers read " 1", " 2" and so on.
        ' RowHeadersWidth is reassigned on every pass with the same value.
        For a = 1 To spelobjekt
            Form94.DataGridView1.Rows(a - 1).HeaderCell.Value = Str(a)
            Form94.DataGridView1.RowHeadersWidth = 55
        Next

        ' All 25 cells of rows 0–2, 6–8 and 12 (matches 1–3, 7–9 and 13) get a beige background.
        ' Only rows 6, 7, 8 and 12 are checked against spelobjekt.
        For a = 0 To 24
            Form94.DataGridView1.Rows(0).Cells(a).Style.BackColor = Color.Beige
            Form94.DataGridView1.Rows(1).Cells(a).Style.BackColor = Color.Beige
            Form94.DataGridView1.Rows(2).Cells(a).Style.BackColor = Color.Beige
            If spelobjekt > 6 Then Form94.DataGridView1.Rows(6).Cells(a).Style.BackColor = Color.Beige
            If spelobjekt > 7 Then Form94.DataGridView1.Rows(7).Cells(a).Style.BackColor = Color.Beige
            If spelobjekt > 8 Then Form94.DataGridView1.Rows(8).Cells(a).Style.BackColor = Color.Beige
            If spelobjekt > 12 Then Form94.DataGridView1.Rows(12).Cells(a).Style.BackColor = Color.Beige
        Next

        ' Each match's three SFT values are ranked 1 (highest) to 3 into cells 18, 19 and 20 for
        ' outcomes 1, 2 and 3, and FAT(a, k) gets the same rank as cell 17 + k. For numeric values
        ' exactly one outer test holds. Outcome 1 wins any tie for top, outcome 2 must beat
        ' outcome 1 strictly but may tie outcome 3, and outcome 3 must beat both strictly.
        For a = 1 To spelobjekt
            ' Example: SFT 40, 35, 25 gives ranks 1, 2, 3. SFT 40, 20, 40 also enters here because
            ' outcome 1 wins the tie; the inner test 20 >= 40 fails, so the ranks are 1, 3, 2.
            If SFT(a, 1) >= SFT(a, 2) And SFT(a, 1) >= SFT(a, 3) Then
                Form94.DataGridView1.Rows(a - 1).Cells(18).Value = 1
                If SFT(a, 2) >= SFT(a, 3) Then
                    Form94.DataGridView1.Rows(a - 1).Cells(19).Value = 2
                    Form94.DataGridView1.Rows(a - 1).Cells(20).Value = 3
                    FAT(a, 1) = 1
                    FAT(a, 2) = 2
                    FAT(a, 3) = 3
                Else
                    Form94.DataGridView1.Rows(a - 1).Cells(19).Value = 3
                    Form94.DataGridView1.Rows(a - 1).Cells(20).Value = 2
                    FAT(a, 1) = 1
                    FAT(a, 2) = 3
                    FAT(a, 3) = 2
                End If
            End If
            ' Example: SFT 30, 45, 25 passes (45 >= 25 and 45 > 30), and the inner test 30 >= 25
            ' gives ranks 2, 1, 3. A tie for second between outcomes 1 and 3 goes to outcome 1.
            If SFT(a, 2) >= SFT(a, 3) And SFT(a, 2) > SFT(a, 1) Then
                Form94.DataGridView1.Rows(a - 1).Cells(19).Value = 1
                If SFT(a, 1) >= SFT(a, 3) Then
                    Form94.DataGridView1.Rows(a - 1).Cells(18).Value = 2
                    Form94.DataGridView1.Rows(a - 1).Cells(20).Value = 3
                    FAT(a, 1) = 2
                    FAT(a, 2) = 1
                    FAT(a, 3) = 3
                Else
                    Form94.DataGridView1.Rows(a - 1).Cells(18).Value = 3
                    Form94.DataGridView1.Rows(a - 1).Cells(20).Value = 2
                    FAT(a, 1) = 3
                    FAT(a, 2) = 1
                    FAT(a, 3) = 2
                End If
            End If
            ' Example: SFT 30, 30, 40 lands here. The inner test 30 >= 30 holds, so in this branch
            ' a tie for second goes to outcome 2, giving ranks 3, 2, 1.
            If SFT(a, 3) > SFT(a, 1) And SFT(a, 3) > SFT(a, 2) Then
                Form94.DataGridView1.Rows(a - 1).Cells(20).Value = 1
                If SFT(a, 2) >= SFT(a, 1) Then
                    Form94.DataGridView1.Rows(a - 1).Cells(19).Value = 2
                    Form94.DataGridView1.Rows(a - 1).Cells(18).Value = 3
                    FAT(a, 1) = 3
                    FAT(a, 2) = 2
                    FAT(a, 3) = 1
                Else
                    Form94.DataGridView1.Rows(a - 1).Cells(19).Value = 3
                    Form94.DataGridView1.Rows(a - 1).Cells(18).Value = 2
                    FAT(a, 1) = 2
                    FAT(a, 2) = 3
                    FAT(a, 3) = 1
                End If
            End If
        Next
        ' After DataGridView1 is filled, Form2's Button1 turns GreenYellow and the add-row
        ' placeholder is removed, so the row count equals spelobjekt.
        Form2.Button1.BackColor = Color.GreenYellow
        Form94.DataGridView1.AllowUserToAddRows = False

        ' Form94 is placed at the top edge, 140 pixels from the left, and shown.
        Form94.Top = 0
        Form94.Left = 140
        Form94.Show()



        ' After Show, the same beige banding is applied again to the same rows and cells.
        For a = 0 To 24
            Form94.DataGridView1.Rows(0).Cells(a).Style.BackColor = Color.Beige
            Form94.DataGridView1.Rows(1).Cells(a).Style.BackColor = Color.Beige
            Form94.DataGridView1.Rows(2).Cells(a).Style.BackColor = Color.Beige
            If spelobjekt > 6 Then Form94.DataGridView1.Rows(6).Cells(a).Style.BackColor = Color.Beige
            If spelobjekt > 7 Then Form94.DataGridView1.Rows(7).Cells(a).Style.BackColor = Color.Beige
            If spelobjekt > 8 Then Form94.DataGridView1.Rows(8).Cells(a).Style.BackColor = Color.Beige
            If spelobjekt > 12 Then Form94.DataGridView1.Rows(12).Cells(a).Style.BackColor = Color.Beige
        Next


        ' Val reads the leading numeric part of the text (Val("3x") is 3) and returns 0 for empty
        ' or non-numeric text. Because of Math.Abs, any nonzero first value, negative included,
        ' marks the match as drawn. Only drawn matches get red team cells and their three lottade
        ' values copied to cells 22–24 as absolute numbers, so "-2" shows as 2.
        For a = 1 To spelobjekt
            If Math.Abs(Val(lottade(a, 1))) > 0 Then

                Form94.DataGridView1.Rows(a - 1).Cells(0).Style.BackColor = Color.Red
                Form94.DataGridView1.Rows(a - 1).Cells(1).Style.BackColor = Color.Red

                Form94.DataGridView1.Rows(a - 1).Cells(22).Value = Math.Abs(Val(lottade(a, 1)))
                Form94.DataGridView1.Rows(a - 1).Cells(23).Value = Math.Abs(Val(lottade(a, 2)))
                Form94.DataGridView1.Rows(a - 1).Cells(24).Value = Math.Abs(Val(lottade(a, 3)))
            End If
        Next


        ' DataGridView3 is built like DataGridView1, with the same cell positions, colours,
        ' banding, ranking and drawn marking. A change to one grid's layout needs the matching
        ' change in the other.
        Form94.DataGridView3.AllowUserToAddRows = True
        Form94.DataGridView3.Rows.Clear()
        Form94.DataGridView3.ColumnCount = 25

        Form94.DataGridView3.Rows.Add(spelobjekt)

        ' The loop fills DataGridView3 the same way; the DataGridView2 team cells are written
        ' again with the values they already got in the first loop.
        For a = 1 To spelobjekt
            Form94.DataGridView3.Rows(a - 1).Cells(10).Style.ForeColor = Color.Red
            Form94.DataGridView3.Rows(a - 1).Cells(11).Style.ForeColor = Color.Red
            Form94.DataGridView3.Rows(a - 1).Cells(12).Style.ForeColor = Color.Red
            Form94.DataGridView3.Rows(a - 1).Cells(18).Style.ForeColor = Color.Red
            Form94.DataGridView3.Rows(a - 1).Cells(19).Style.ForeColor = Color.Red
            Form94.DataGridView3.Rows(a - 1).Cells(20).Style.ForeColor = Color.Red
            Form94.DataGridView3.Rows(a - 1).Cells(0).Value = hemmalag(a)
            Form94.DataGridView3.Rows(a - 1).Cells(1).Value = bortalag(a)
            Form94.DataGridView2.Rows(a - 1).Cells(0).Value = hemmalag(a)
            Form94.DataGridView2.Rows(a - 1).Cells(1).Value = bortalag(a)
            Form94.DataGridView3.Rows(a - 1).Cells(6).Value = SFT(a, 1)
            Form94.DataGridView3.Rows(a - 1).Cells(7).Value = SFT(a, 2)
            Form94.DataGridView3.Rows(a - 1).Cells(8).Value = SFT(a, 3)
            Form94.DataGridView3.Rows(a - 1).Cells(10).Value = TTT(a, 1)
            Form94.DataGridView3.Rows(a - 1).Cells(11).Value = TTT(a, 2)
            Form94.DataGridView3.Rows(a - 1).Cells(12).Value = TTT(a, 3)
            Form94.DataGridView3.Rows(a - 1).Cells(14).Value = Odds(a, 1)
            Form94.DataGridView3.Rows(a - 1).Cells(15).Value = Odds(a, 2)
            Form94.DataGridView3.Rows(a - 1).Cells(16).Value = Odds(a, 3)
        Next
        ' The column widths are the same as those set on DataGridView1.
        Form94.DataGridView3.Columns(0).Width = 92
        Form94.DataGridView3.Columns(1).Width = 92
        Form94.DataGridView3.Columns(2).Width = 25
        Form94.DataGridView3.Columns(3).Width = 25
        Form94.DataGridView3.Columns(4).Width = 5
        Form94.DataGridView3.Columns(5).Width = 2
        Form94.DataGridView3.Columns(6).Width = 25
        Form94.DataGridView3.Columns(7).Width = 25
        Form94.DataGridView3.Columns(8).Width = 25
        Form94.DataGridView3.Columns(9).Width = 2
        Form94.DataGridView3.Columns(10).Width = 35
        Form94.DataGridView3.Columns(11).Width = 35
        Form94.DataGridView3.Columns(12).Width = 35
        Form94.DataGridView3.Columns(13).Width = 2
        Form94.DataGridView3.Columns(14).Width = 35
        Form94.DataGridView3.Columns(15).Width = 35
        Form94.DataGridView3.Columns(16).Width = 35
        Form94.DataGridView3.Columns(17).Width = 2
        Form94.DataGridView3.Columns(18).Width = 24
        Form94.DataGridView3.Columns(19).Width = 24
        Form94.DataGridView3.Columns(20).Width = 24
        Form94.DataGridView3.Columns(21).Width = 3
        Form94.DataGridView3.Columns(22).Width = 24
        Form94.DataGridView3.Columns(23).Width = 24
        Form94.DataGridView3.Columns(24).Width = 24

        ' The row headers are the same as on DataGridView1, including the leading space from Str.
        For a = 1 To spelobjekt
            Form94.DataGridView3.Rows(a - 1).HeaderCell.Value = Str(a)
            Form94.DataGridView3.RowHeadersWidth = 55
        Next

        ' The loop covers cells 0 to 21 and bands the same rows as on DataGridView1, with the same
        ' spelobjekt checks.
        For a = 0 To 21
            Form94.DataGridView3.Rows(0).Cells(a).Style.BackColor = Color.Beige
            Form94.DataGridView3.Rows(1).Cells(a).Style.BackColor = Color.Beige
            Form94.DataGridView3.Rows(2).Cells(a).Style.BackColor = Color.Beige
            If spelobjekt > 6 Then Form94.DataGridView3.Rows(6).Cells(a).Style.BackColor = Color.Beige
            If spelobjekt > 7 Then Form94.DataGridView3.Rows(7).Cells(a).Style.BackColor = Color.Beige
            If spelobjekt > 8 Then Form94.DataGridView3.Rows(8).Cells(a).Style.BackColor = Color.Beige
            If spelobjekt > 12 Then Form94.DataGridView3.Rows(12).Cells(a).Style.BackColor = Color.Beige
        Next

        ' This is the same ranking as above. FAT is overwritten with identical values, since SFT
        ' is not changed in between.
        For a = 1 To spelobjekt

            If SFT(a, 1) >= SFT(a, 2) And SFT(a, 1) >= SFT(a, 3) Then
                Form94.DataGridView3.Rows(a - 1).Cells(18).Value = 1
                If SFT(a, 2) >= SFT(a, 3) Then
                    Form94.DataGridView3.Rows(a - 1).Cells(19).Value = 2
                    Form94.DataGridView3.Rows(a - 1).Cells(20).Value = 3
                    FAT(a, 1) = 1
                    FAT(a, 2) = 2
                    FAT(a, 3) = 3
                Else
                    Form94.DataGridView3.Rows(a - 1).Cells(19).Value = 3
                    Form94.DataGridView3.Rows(a - 1).Cells(20).Value = 2
                    FAT(a, 1) = 1
                    FAT(a, 2) = 3
                    FAT(a, 3) = 2
                End If
            End If
            If SFT(a, 2) >= SFT(a, 3) And SFT(a, 2) > SFT(a, 1) Then
                Form94.DataGridView3.Rows(a - 1).Cells(19).Value = 1
                If SFT(a, 1) >= SFT(a, 3) Then
                    Form94.DataGridView3.Rows(a - 1).Cells(18).Value = 2
                    Form94.DataGridView3.Rows(a - 1).Cells(20).Value = 3
                    FAT(a, 1) = 2
                    FAT(a, 2) = 1
                    FAT(a, 3) = 3
                Else
                    Form94.DataGridView3.Rows(a - 1).Cells(18).Value = 3
                    Form94.DataGridView3.Rows(a - 1).Cells(20).Value = 2
                    FAT(a, 1) = 3
                    FAT(a, 2) = 1
                    FAT(a, 3) = 2
                End If
            End If
            If SFT(a, 3) > SFT(a, 1) And SFT(a, 3) > SFT(a, 2) Then
                Form94.DataGridView3.Rows(a - 1).Cells(20).Value = 1
                If SFT(a, 2) >= SFT(a, 1) Then
                    Form94.DataGridView3.Rows(a - 1).Cells(19).Value = 2
                    Form94.DataGridView3.Rows(a - 1).Cells(18).Value = 3
                    FAT(a, 1) = 3
                    FAT(a, 2) = 2
                    FAT(a, 3) = 1
                Else
                    Form94.DataGridView3.Rows(a - 1).Cells(19).Value = 3
                    Form94.DataGridView3.Rows(a - 1).Cells(18).Value = 2
                    FAT(a, 1) = 2
                    FAT(a, 2) = 3
                    FAT(a, 3) = 1
                End If
            End If
        Next
        ' After ranking, the three grundramgardering counters, indices 1 to 3, are set back to
        ' zero; no other index is touched.
        grundramgardering(1) = 0
        grundramgardering(2) = 0
        grundramgardering(3) = 0
        Form2.Button1.BackColor = Color.GreenYellow
        Form94.DataGridView3.AllowUserToAddRows = False


        ' Form94 is positioned and shown again at the same place.
        Form94.Top = 0
        Form94.Left = 140
        Form94.Show()


        For a = 0 To 21
            Form94.DataGridView3.Rows(0).Cells(a).Style.BackColor = Color.Beige
            Form94.DataGridView3.Rows(1).Cells(a).Style.BackColor = Color.Beige
            Form94.DataGridView3.Rows(2).Cells(a).Style.BackColor = Color.Beige
            If spelobjekt > 6 Then Form94.DataGridView3.Rows(6).Cells(a).Style.BackColor = Color.Beige
            If spelobjekt > 7 Then Form94.DataGridView3.Rows(7).Cells(a).Style.BackColor = Color.Beige
            If spelobjekt > 8 Then Form94.DataGridView3.Rows(8).Cells(a).Style.BackColor = Color.Beige
            If spelobjekt > 12 Then Form94.DataGridView3.Rows(12).Cells(a).Style.BackColor = Color.Beige
        Next


        ' Drawn matches are marked in DataGridView3 by the same rule: red team cells and absolute
        ' lottade values in cells 22 to 24.
        For a = 1 To spelobjekt
            If Math.Abs(Val(lottade(a, 1))) > 0 Then

                Form94.DataGridView3.Rows(a - 1).Cells(0).Style.BackColor = Color.Red
                Form94.DataGridView3.Rows(a - 1).Cells(1).Style.BackColor = Color.Red

                Form94.DataGridView3.Rows(a - 1).Cells(22).Value = Math.Abs(Val(lottade(a, 1)))
                Form94.DataGridView3.Rows(a - 1).Cells(23).Value = Math.Abs(Val(lottade(a, 2)))
                Form94.DataGridView3.Rows(a - 1).Cells(24).Value = Math.Abs(Val(lottade(a, 3)))
            End If
        Next


        ' Setting Visible and then calling Hide leaves Form94 loaded but hidden when the method
        ' returns, even though it was shown twice above.
        Form94.Visible = True
        Form94.Hide()


    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs)

    End Sub
End Class
