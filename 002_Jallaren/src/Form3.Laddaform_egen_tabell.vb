Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills Form19's and Form90's grids from the shared per-match arrays (hemmalag, bortalag, SFT,
    ''' TTT, Odds, reduceradegentabell, grundram). It ranks the three SFT values of each match,
    ''' marks the base frame's picks, counts hedges into grundramgardering and writes the totals and
    ''' row count to Form2, then hides Form19. The arrays are read from index 1 to spelobjekt while
    ''' grid rows are 0-based, hence the i - 1 throughout.
    ''' </summary>
    Public Sub Laddaform19()
        Form19.Top = 0
        Form19.Left = 140
        ' From here on, any runtime error skips just the failing statement and the method carries
        ' on. An example is a row or column index past a grid's size. Every later step still runs
        ' even if an earlier one failed.
        On Error Resume Next
        Form19.DataGridView1.AllowUserToAddRows = True
        Form19.DataGridView2.AllowUserToAddRows = False
        Form19.DataGridView5.AllowUserToAddRows = False


        ' Clearing before Rows.Add leaves these grids with exactly spelobjekt data rows on each
        ' call. Form89.DataGridView2 is not cleared here, so Rows.Add appends to whatever rows it
        ' already holds.
        Form19.DataGridView1.Rows.Clear()
        Form19.DataGridView2.Rows.Clear()
        Form19.DataGridView5.Rows.Clear()
        Form90.DataGridView6.Rows.Clear()
        Form90.DataGridView1.Rows.Clear()
        Form90.DataGridView2.Rows.Clear()
        Form90.DataGridView3.Rows.Clear()
        Form90.DataGridView4.Rows.Clear()
        Form90.DataGridView5.Rows.Clear()
        Form90.DataGridView6.Rows.Clear()

        ' Columns 0–24 are used as follows: 0–1 teams, 2–4 base-frame picks, 6–8 SFT, 10–12 TTT,
        ' 14–16 odds, 18–20 rank, 22–24 reduced-system values. Columns 5, 9, 13, 17 and 21 stay
        ' empty and are set 5 wide as separators.
        Form19.DataGridView1.ColumnCount = 25
        ' Rows.Add with an integer adds that many empty rows, one per match.
        Form19.DataGridView1.Rows.Add(spelobjekt)
        Form19.DataGridView2.Rows.Add(spelobjekt)
        Form19.DataGridView5.Rows.Add(spelobjekt)
        Form89.DataGridView2.Rows.Add(spelobjekt)

        Form90.DataGridView1.Rows.Add(spelobjekt)
        Form90.DataGridView2.Rows.Add(spelobjekt)
        Form90.DataGridView3.Rows.Add(spelobjekt)
        Form90.DataGridView4.Rows.Add(spelobjekt)
        Form90.DataGridView5.Rows.Add(spelobjekt)
        Form90.DataGridView6.Rows.Add(spelobjekt)


        Form19.DataGridView1.Columns(0).Width = 110
        ' Because & binds more loosely than -, each subtraction happens before the text is joined.
        ' With spelobjekt = 13 the headers read 13, 12, 11 and 10.
        Form19.DataGridView3.Columns(0).HeaderText = " " & spelobjekt
        Form19.DataGridView3.Columns(1).HeaderText = "    " & spelobjekt - 1
        Form19.DataGridView3.Columns(2).HeaderText = "    " & spelobjekt - 2
        Form19.DataGridView3.Columns(3).HeaderText = "     " & spelobjekt - 3


        Dim x As Byte
        ' Rows 0–13 are always addressed, so if a grid has fewer than 14 rows the extra indexes
        ' raise errors that are skipped. DataGridView6 gets no height or font here.
        For x = 0 To 13
            Form90.DataGridView1.Rows(x).Height = 30
            Form90.DataGridView1.defaultCellStyle.Font = New Font("Arial", 12)
            Form90.DataGridView2.Rows(x).Height = 30
            Form90.DataGridView2.defaultCellStyle.Font = New Font("Arial", 12)
            Form90.DataGridView3.Rows(x).Height = 30
            Form90.DataGridView3.defaultCellStyle.Font = New Font("Arial", 12)
            Form90.DataGridView4.Rows(x).Height = 30
            Form90.DataGridView4.defaultCellStyle.Font = New Font("Arial", 12)
            Form90.DataGridView5.Rows(x).Height = 30
            Form90.DataGridView5.defaultCellStyle.Font = New Font("Arial", 12)
        Next
        Dim Teckenf As Integer

        Dim i As Byte

        ' For each match i, this copies the team names into every grid. It also copies the
        ' per-outcome values into DataGridView1, where the TTT and rank columns are shown in red.
        For i = 1 To spelobjekt

            Form19.DataGridView1.Rows(i - 1).Cells(10).Style.ForeColor = Color.Red
            Form19.DataGridView1.Rows(i - 1).Cells(11).Style.ForeColor = Color.Red
            Form19.DataGridView1.Rows(i - 1).Cells(12).Style.ForeColor = Color.Red
            Form19.DataGridView1.Rows(i - 1).Cells(18).Style.ForeColor = Color.Red
            Form19.DataGridView1.Rows(i - 1).Cells(19).Style.ForeColor = Color.Red
            Form19.DataGridView1.Rows(i - 1).Cells(20).Style.ForeColor = Color.Red

            Form19.DataGridView1.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form19.DataGridView5.Rows(i - 1).Cells(1).Value = bortalag(i)
            Form19.DataGridView5.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form19.DataGridView1.Rows(i - 1).Cells(1).Value = bortalag(i)


            Form19.DataGridView2.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form19.DataGridView2.Rows(i - 1).Cells(1).Value = bortalag(i)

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


            ' Each array is indexed (match, outcome) with outcome 1, 2, 3 landing in three
            ' adjacent columns in that order.
            Form19.DataGridView1.Rows(i - 1).Cells(6).Value = SFT(i, 1)
            Form19.DataGridView1.Rows(i - 1).Cells(7).Value = SFT(i, 2)
            Form19.DataGridView1.Rows(i - 1).Cells(8).Value = SFT(i, 3)
            Form19.DataGridView1.Rows(i - 1).Cells(10).Value = TTT(i, 1)
            Form19.DataGridView1.Rows(i - 1).Cells(11).Value = TTT(i, 2)
            Form19.DataGridView1.Rows(i - 1).Cells(12).Value = TTT(i, 3)
            Form19.DataGridView1.Rows(i - 1).Cells(14).Value = Odds(i, 1)
            Form19.DataGridView1.Rows(i - 1).Cells(15).Value = Odds(i, 2)
            Form19.DataGridView1.Rows(i - 1).Cells(16).Value = Odds(i, 3)

            Form19.DataGridView1.Rows(i - 1).Cells(22).Value = reduceradegentabell(i, 1)
            Form19.DataGridView1.Rows(i - 1).Cells(23).Value = reduceradegentabell(i, 2)
            Form19.DataGridView1.Rows(i - 1).Cells(24).Value = reduceradegentabell(i, 3)

        Next

        ' Column 0's earlier width of 110 is replaced by 100.
        Form19.DataGridView1.Columns(0).Width = 100
        Form19.DataGridView1.Columns(1).Width = 100
        Form19.DataGridView1.Columns(2).Width = 25
        Form19.DataGridView1.Columns(3).Width = 25
        Form19.DataGridView1.Columns(4).Width = 25
        Form19.DataGridView1.Columns(5).Width = 5
        Form19.DataGridView1.Columns(6).Width = 25
        Form19.DataGridView1.Columns(7).Width = 25
        Form19.DataGridView1.Columns(8).Width = 25
        Form19.DataGridView1.Columns(9).Width = 5
        Form19.DataGridView1.Columns(10).Width = 30
        Form19.DataGridView1.Columns(11).Width = 30
        Form19.DataGridView1.Columns(12).Width = 30
        Form19.DataGridView1.Columns(13).Width = 5
        Form19.DataGridView1.Columns(14).Width = 30
        Form19.DataGridView1.Columns(15).Width = 30
        Form19.DataGridView1.Columns(16).Width = 30
        Form19.DataGridView1.Columns(17).Width = 5
        Form19.DataGridView1.Columns(18).Width = 20
        Form19.DataGridView1.Columns(19).Width = 20
        Form19.DataGridView1.Columns(20).Width = 20
        Form19.DataGridView1.Columns(21).Width = 5
        Form19.DataGridView1.Columns(22).Width = 28
        Form19.DataGridView1.Columns(23).Width = 28
        Form19.DataGridView1.Columns(24).Width = 28


        ' In DataGridView1, DataGridView5 and DataGridView2, every column index of rows 0–2, 6–8
        ' and 12 is shaded beige. The spelobjekt tests only touch rows that exist; with spelobjekt
        ' = 8, rows 6 and 7 are shaded but row 8 and row 12 are not. If a grid has fewer than 25
        ' columns, the out-of-range indexes are skipped by the error handler.
        For Teckenf = 0 To 24
            Form19.DataGridView1.Rows(0).Cells(Teckenf).Style.BackColor = Color.Beige
            Form19.DataGridView1.Rows(1).Cells(Teckenf).Style.BackColor = Color.Beige
            Form19.DataGridView1.Rows(2).Cells(Teckenf).Style.BackColor = Color.Beige

            If spelobjekt > 6 Then
                Form19.DataGridView1.Rows(6).Cells(Teckenf).Style.BackColor = Color.Beige
            End If

            If spelobjekt > 7 Then
                Form19.DataGridView1.Rows(7).Cells(Teckenf).Style.BackColor = Color.Beige
            End If

            If spelobjekt > 8 Then
                Form19.DataGridView1.Rows(8).Cells(Teckenf).Style.BackColor = Color.Beige
            End If

            If spelobjekt > 12 Then
                Form19.DataGridView1.Rows(12).Cells(Teckenf).Style.BackColor = Color.Beige
            End If

            Form19.DataGridView5.Rows(0).Cells(Teckenf).Style.BackColor = Color.Beige
            Form19.DataGridView5.Rows(1).Cells(Teckenf).Style.BackColor = Color.Beige
            Form19.DataGridView5.Rows(2).Cells(Teckenf).Style.BackColor = Color.Beige
            If spelobjekt > 6 Then
                Form19.DataGridView5.Rows(6).Cells(Teckenf).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 7 Then
                Form19.DataGridView5.Rows(7).Cells(Teckenf).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 8 Then
                Form19.DataGridView5.Rows(8).Cells(Teckenf).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 12 Then
                Form19.DataGridView5.Rows(12).Cells(Teckenf).Style.BackColor = Color.Beige
            End If

            Form19.DataGridView2.Rows(0).Cells(Teckenf).Style.BackColor = Color.Beige
            Form19.DataGridView2.Rows(1).Cells(Teckenf).Style.BackColor = Color.Beige
            Form19.DataGridView2.Rows(2).Cells(Teckenf).Style.BackColor = Color.Beige
            If spelobjekt > 6 Then
                Form19.DataGridView2.Rows(6).Cells(Teckenf).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 7 Then
                Form19.DataGridView2.Rows(7).Cells(Teckenf).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 8 Then
                Form19.DataGridView2.Rows(8).Cells(Teckenf).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 12 Then
                Form19.DataGridView2.Rows(12).Cells(Teckenf).Style.BackColor = Color.Beige
            End If
        Next

        ' Writes "1", "2" and "3" into columns 18–20 to rank outcomes by SFT, highest first.
        ' Exactly one of the three blocks matches for any three comparable values, because their
        ' conditions split the cases by which value is the largest.
        For i = 1 To spelobjekt

            ' Outcome 1 wins ties, since it only needs to be >= both others. With SFT = 40, 30, 30
            ' this block runs, and because 30 >= 30 the ranks become 1, 2, 3.
            If SFT(i, 1) >= SFT(i, 2) And SFT(i, 1) >= SFT(i, 3) Then
                Form19.DataGridView1.Rows(i - 1).Cells(18).Value = "1"

                If SFT(i, 2) >= SFT(i, 3) Then
                    Form19.DataGridView1.Rows(i - 1).Cells(19).Value = "2"
                    Form19.DataGridView1.Rows(i - 1).Cells(20).Value = "3"
                Else
                    Form19.DataGridView1.Rows(i - 1).Cells(19).Value = "3"
                    Form19.DataGridView1.Rows(i - 1).Cells(20).Value = "2"
                End If
            End If

            ' Outcome 2 must strictly beat outcome 1 but may tie outcome 3. With SFT = 30, 45, 25
            ' this block runs; then 30 >= 25 gives column 18 "2" and column 20 "3".
            If SFT(i, 2) >= SFT(i, 3) And SFT(i, 2) > SFT(i, 1) Then
                Form19.DataGridView1.Rows(i - 1).Cells(19).Value = "1"

                If SFT(i, 1) >= SFT(i, 3) Then
                    Form19.DataGridView1.Rows(i - 1).Cells(18).Value = "2"
                    Form19.DataGridView1.Rows(i - 1).Cells(20).Value = "3"
                Else
                    Form19.DataGridView1.Rows(i - 1).Cells(18).Value = "3"
                    Form19.DataGridView1.Rows(i - 1).Cells(20).Value = "2"
                End If
            End If

            ' Outcome 3 leads only when strictly above both others. Inside this block, a tie
            ' between outcomes 1 and 2 ranks outcome 2 second.
            If SFT(i, 3) > SFT(i, 1) And SFT(i, 3) > SFT(i, 2) Then
                Form19.DataGridView1.Rows(i - 1).Cells(20).Value = "1"

                If SFT(i, 2) >= SFT(i, 1) Then
                    Form19.DataGridView1.Rows(i - 1).Cells(19).Value = "2"
                    Form19.DataGridView1.Rows(i - 1).Cells(18).Value = "3"
                Else
                    Form19.DataGridView1.Rows(i - 1).Cells(19).Value = "3"
                    Form19.DataGridView1.Rows(i - 1).Cells(18).Value = "2"
                End If
            End If

        Next


        Form19.Top = 0
        Form19.Left = 140


        ' A True in grundram(i, k) means outcome k is in the base frame. Columns 2–4 then show "
        ' 1", " X" or " 2"; otherwise they are set blank.
        For i = 1 To spelobjekt
            If grundram(i, 1) = True Then
                Form19.DataGridView1.Rows(i - 1).Cells(2).Value = " 1"
            Else
                Form19.DataGridView1.Rows(i - 1).Cells(2).Value = ""

            End If

            If grundram(i, 2) = True Then
                Form19.DataGridView1.Rows(i - 1).Cells(3).Value = " X"
            Else
                Form19.DataGridView1.Rows(i - 1).Cells(3).Value = ""

            End If

            If grundram(i, 3) = True Then
                Form19.DataGridView1.Rows(i - 1).Cells(4).Value = " 2"
            Else
                Form19.DataGridView1.Rows(i - 1).Cells(4).Value = ""
            End If

        Next

        Dim Gardering As Byte

        ' grundramgardering is shared state that only ever increases in the loop below, so it is
        ' zeroed first. Without this, a second call would add onto the previous counts.
        grundramgardering(1) = 0
        grundramgardering(2) = 0
        grundramgardering(3) = 0

        ' Gardering counts a match's picked outcomes from 0 to 3. Matches with one, two or three
        ' picks are tallied in grundramgardering(1), (2) and (3). A match with no pick is counted
        ' in none.
        For i = 1 To spelobjekt
            Gardering = 0
            If grundram(i, 1) = True Then
                Gardering = Gardering + 1
            End If

            If grundram(i, 2) = True Then
                Gardering = Gardering + 1
            End If

            If grundram(i, 3) = True Then
                Gardering = Gardering + 1
            End If

            If Gardering = 1 Then
                grundramgardering(1) = grundramgardering(1) + 1
            End If
            If Gardering = 2 Then
                grundramgardering(2) = grundramgardering(2) + 1
            End If
            If Gardering = 3 Then
                grundramgardering(3) = grundramgardering(3) + 1
            End If

        Next

        Form2.Label6.Text = grundramgardering(3)
        Form2.Label5.Text = grundramgardering(2)
        ' The number of rows is 3 raised to the triple count times 2 raised to the double count,
        ' with singles adding a factor of 1. For example, 2 triples and 3 doubles give 9 × 8 = 72.
        ' Label6 shows the triples and Label5 the doubles.
        Form2.Label4.Text = (3 ^ grundramgardering(3)) * (2 ^ grundramgardering(2))
        Form2.Button1.BackColor = Color.GreenYellow

        ' With filling done, the grids stop offering a new-row entry to the user. Form19 is
        ' hidden, not closed, so its grids keep the data just written.
        Form19.DataGridView1.AllowUserToAddRows = False
        Form89.DataGridView2.AllowUserToAddRows = False
        Form89.DataGridView3.AllowUserToAddRows = False
        Form90.DataGridView2.AllowUserToAddRows = False
        Form19.Hide()
    End Sub

    ''' <summary>
    ''' Shows Form18 at a fixed screen position, with its left edge at 917 and its top at 876.
    ''' </summary>
    Sub Laddaform18()
        Form18.Show()
        Form18.Top = 876
        Form18.Left = 917

        Form18.Visible = True

    End Sub


    ''' <summary>
    ''' Shows Form5 at a fixed screen position, with its left edge at 140 and its top at 347, the
    ''' same left edge Form19 uses.
    ''' </summary>
    Sub Laddaform5()
        Form5.Show()
        Form5.Top = 347
        Form5.Left = 140
        Form5.Visible = True
    End Sub

End Class
