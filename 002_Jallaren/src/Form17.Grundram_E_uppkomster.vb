Partial Public Class Form17
    Inherits System.Windows.Forms.Form

#Region "Filter"


    ''' <summary>
    ''' Filter step that reads column 1 of the shared tables. It turns each bet row into a mask
    ''' string where a chosen sign becomes "x" and any other sign becomes "-". It then counts run
    ''' starts by searching the mask for "-x" and keeps the row only if that count is allowed. Kept
    ''' rows are packed to the front of filtreradenkelrad and antalet_kombinationer_grundram is cut
    ''' to their number, so every later step scans only the survivors.
    ''' </summary>
    Sub Filtrera_antal_uppkomster_grundram_a()

        ' Mask for the current row: a leading "-" followed by one character per match position, so
        ' mask position p + 1 mirrors row position p.
        Dim primtalnamn As String
        ' Number of rows kept so far; it is also the write index used to pack kept rows into the
        ' front of filtreradenkelrad.
        Dim raknare_filter As Single
        Dim rad_nummer_filtreradenkelrad As Integer
        Dim rad_nummer_filtreradenkelrad_grundram As Single

        ' Run count for the current row, later used as the first index into
        ' antal_Etecken_uppkomst_tal_grundram; as a Byte it holds at most 255.
        Dim antal_finnas_grundram As Byte

        raknare_filter = 0

        ' Kopierar lotterirad till array (teckenversion)
        For rad_nummer_filtreradenkelrad_grundram = 1 To antalet_kombinationer_grundram
            ' The extra leading "-" makes a run that starts at position 1 look like any other run
            ' start, so the "-x" search also finds it; e.g. row "1132" starts out as the mask
            ' "-1132".
            primtalnamn = "-" & filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram)
            antal_finnas_grundram = 1
            ' Walks the match positions 1 to spelobjekt; the sign codes read with Mid$ are "1",
            ' "2" and "3", where "3" stands for X.
            For rad_nummer_filtreradenkelrad = 1 To spelobjekt

                ' Om tecken = 1
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "1" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 1, 1), 1) = False Then
                    ' Sign "1" here: antal_Etecken_uppkomst_tabell_grundram(position, sign, 1)
                    ' gives a slot, and the flag antal_Etecken_uppkomst_grundram(slot, 1) says
                    ' whether this sign is chosen at this position; False writes "-".
                    Mid$(primtalnamn, rad_nummer_filtreradenkelrad + 1, 1) = "-"
                End If

                ' Om tecken = 2
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "2" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 2, 1), 1) = False Then
                    ' Same lookup for sign "2"; when it is not chosen, the mask gets "-".
                    Mid$(primtalnamn, rad_nummer_filtreradenkelrad + 1, 1) = "-"
                End If

                ' Om tecken = x
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "3" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 3, 1), 1) = False Then
                    ' Same lookup for sign "3" (X); when it is not chosen, the mask gets "-".
                    Mid$(primtalnamn, rad_nummer_filtreradenkelrad + 1, 1) = "-"
                End If

                ' Om tecken = 1  And det sökta tecknet = "X" slå in "X"
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "1" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 1, 1), 1) = True Then
                    ' Chosen signs write "x". The six branches test distinct characters against
                    ' opposite flags, so at most one fires per position. A row character other
                    ' than "1", "2" or "3" stays in the mask unchanged.
                    Mid$(primtalnamn, rad_nummer_filtreradenkelrad + 1, 1) = "x"
                End If

                ' Om tecken = 2  And det sökta tecknet = "X" slå in "X"
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "2" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 2, 1), 1) = True Then
                    ' Sign "2" chosen at this position gives "x".
                    Mid$(primtalnamn, rad_nummer_filtreradenkelrad + 1, 1) = "x"
                End If

                ' Om tecken = x  And det sökta tecknet = "X" slå in "X"
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "3" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 3, 1), 1) = True Then
                    ' Sign "3" (X) chosen at this position gives "x".
                    Mid$(primtalnamn, rad_nummer_filtreradenkelrad + 1, 1) = "x"
                End If

            Next rad_nummer_filtreradenkelrad

            ' Each "-x" in the mask marks where a run of chosen signs begins. E.g. row "1132" with
            ' positions 1, 2 and 4 chosen gives "-xx-x", which holds "-x" twice, so the count is
            ' 2.
            antal_finnas_grundram = StrCount(primtalnamn, "-x")
            ' Lets queued window messages run once per row so the form keeps repainting during a
            ' long scan; any handler that runs here sees filtreradenkelrad partly packed.
            My.Application.DoEvents()

            ' The run count indexes column 1 of antal_Etecken_uppkomst_tal_grundram, so a row
            ' survives only when its count is marked allowed; e.g. count 2 passes only if entry
            ' (2, 1) is True.
            If antal_Etecken_uppkomst_tal_grundram(antal_finnas_grundram, 1) = True Then
                raknare_filter += 1
                ' Packs in place. raknare_filter grows at most once per row, so it never passes
                ' the read index and this copy never overwrites a row that is still to be read.
                ' Entries after the last kept row keep their old contents.
                filtreradenkelrad(raknare_filter) = filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram)
            End If
        Next rad_nummer_filtreradenkelrad_grundram

        'Utfört.. Visa resultat
        DataGridView1.Rows(114).Cells(1).Value = raknare_filter
        ' Kept share of this step's input, truncated rather than rounded to two decimals: 37 kept
        ' of 81 gives 370000 / 81 = 4567.9, Int gives 4567, and dividing by 100 gives 45.67. It
        ' needs the input count, so it must run before that count is overwritten at the end.
        DataGridView1.Rows(114).Cells(2).Value = Int(raknare_filter * 10000 / antalet_kombinationer_grundram) / 100
        ' Removed count is input minus kept, e.g. 81 - 37 = 44.
        DataGridView1.Rows(114).Cells(3).Value = antalet_kombinationer_grundram - raknare_filter
        ' Removed share, truncated the same way: 440000 / 81 = 5432.1 becomes 54.32. Because both
        ' shares are truncated, they can sum to less than 100, here 99.99.
        DataGridView1.Rows(114).Cells(4).Value = Int((antalet_kombinationer_grundram - raknare_filter) * 10000 / antalet_kombinationer_grundram) / 100
        ' Kept share measured against antalet_kombinationer_grundram_fast instead of this step's
        ' input, showing how much of that fixed total survives so far; e.g. 37 of 729 gives 507.5,
        ' which becomes 5.07.
        DataGridView1.Rows(114).Cells(5).Value = Int(10000 * (raknare_filter / antalet_kombinationer_grundram_fast)) / 100

        ' The same five figures are mirrored into the same row of Form89's grid, so both windows
        ' show this step's result.
        Form89.DataGridView1.Rows(114).Cells(1).Value = raknare_filter
        Form89.DataGridView1.Rows(114).Cells(2).Value = Int(raknare_filter * 10000 / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(114).Cells(3).Value = antalet_kombinationer_grundram - raknare_filter
        Form89.DataGridView1.Rows(114).Cells(4).Value = Int((antalet_kombinationer_grundram - raknare_filter) * 10000 / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(114).Cells(5).Value = Int(10000 * (raknare_filter / antalet_kombinationer_grundram_fast)) / 100

        ' Shrinks the active list to the kept rows. The next step's loop bound and percentages
        ' read this value, so it works on the survivors only.
        antalet_kombinationer_grundram = raknare_filter
        ' Yields once more so the new grid values are painted before the caller moves on.
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Second step, reading column 2 of the tables. It counts runs of chosen signs with a flag
    ''' instead of a mask string, keeps a row only if antal_Etecken_uppkomst_tal_grundram(count, 2)
    ''' is True, packs survivors to the front and reports in grid row 115.
    ''' </summary>
    Sub Filtrera_antal_uppkomster_grundram_b()

        Dim raknare_filter As Single
        Dim rad_nummer_filtreradenkelrad As Integer
        Dim rad_nummer_filtreradenkelrad_grundram As Single

        Dim antal_finnas_grundram As Byte

        ' True at the start of a row and after an unchosen sign, so the next chosen sign opens a
        ' new run; False while inside a run.
        Dim detfinns_nar_filter_b_grundram As Boolean
        raknare_filter = 0

        ' Kopierar lotterirad till array (teckenversion)
        For rad_nummer_filtreradenkelrad_grundram = 1 To antalet_kombinationer_grundram
            ' Count and flag are reset for every row, so a run never carries over from the
            ' previous row.
            antal_finnas_grundram = 0

            detfinns_nar_filter_b_grundram = True
            ' Trace of row "1132" with positions 1, 2 and 4 chosen: position 1 counts (1) and
            ' clears the flag, position 2 stays in that run, position 3 sets the flag again, and
            ' position 4 counts (2).
            For rad_nummer_filtreradenkelrad = 1 To spelobjekt

                ' Om tecken = 1
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "1" Then
                    ' Whether sign "1" is chosen at this position for this step, found through the
                    ' slot in antal_Etecken_uppkomst_tabell_grundram(position, 1, 2).
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 1, 2), 2) = True Then
                        If detfinns_nar_filter_b_grundram = True Then
                            ' Only the first chosen sign of a run raises the count; the flag then
                            ' stays False until an unchosen sign appears.
                            antal_finnas_grundram = antal_finnas_grundram + 1
                        End If
                        detfinns_nar_filter_b_grundram = False
                    Else
                        ' An unchosen sign ends the current run, so the next chosen sign counts
                        ' again.
                        detfinns_nar_filter_b_grundram = True
                    End If
                End If

                ' Om tecken = 2
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "2" Then
                    ' Characters other than "1", "2" and "3" touch neither count nor flag, so a
                    ' run of chosen signs continues across them.
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 2, 2), 2) = True Then
                        If detfinns_nar_filter_b_grundram = True Then
                            antal_finnas_grundram = antal_finnas_grundram + 1
                        End If
                        detfinns_nar_filter_b_grundram = False
                    Else
                        detfinns_nar_filter_b_grundram = True
                    End If
                End If

                ' Om tecken = x
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "3" Then
                    ' Sign "3" is X; the lookup is the same as for the other signs, using sign
                    ' index 3.
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 3, 2), 2) = True Then
                        If detfinns_nar_filter_b_grundram = True Then
                            antal_finnas_grundram = antal_finnas_grundram + 1
                        End If
                        detfinns_nar_filter_b_grundram = False
                    Else
                        detfinns_nar_filter_b_grundram = True
                    End If
                End If
            Next rad_nummer_filtreradenkelrad

            My.Application.DoEvents()

            ' Keep test against column 2 of antal_Etecken_uppkomst_tal_grundram; e.g. a count of 0
            ' (no chosen sign anywhere in the row) passes only if entry (0, 2) is True.
            If antal_Etecken_uppkomst_tal_grundram(antal_finnas_grundram, 2) = True Then
                raknare_filter += 1
                ' Same in-place packing as the first step: the write index never passes the read
                ' index.
                filtreradenkelrad(raknare_filter) = filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram)
            End If
        Next rad_nummer_filtreradenkelrad_grundram

        'Utfört.. Visa resultat
        DataGridView1.Rows(115).Cells(1).Value = raknare_filter
        ' Kept share, truncated to two decimals, from the input count before it is reduced at the
        ' end of the method.
        DataGridView1.Rows(115).Cells(2).Value = Int(raknare_filter * 10000 / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(115).Cells(3).Value = antalet_kombinationer_grundram - raknare_filter
        DataGridView1.Rows(115).Cells(4).Value = Int((antalet_kombinationer_grundram - raknare_filter) * 10000 / antalet_kombinationer_grundram) / 100
        ' Share of the fixed total antalet_kombinationer_grundram_fast, so after several steps
        ' this drops while the per-step share may stay high.
        DataGridView1.Rows(115).Cells(5).Value = Int(10000 * (raknare_filter / antalet_kombinationer_grundram_fast)) / 100

        ' Mirrors the figures into Form89's grid, row 115.
        Form89.DataGridView1.Rows(115).Cells(1).Value = raknare_filter
        Form89.DataGridView1.Rows(115).Cells(2).Value = Int(raknare_filter * 10000 / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(115).Cells(3).Value = antalet_kombinationer_grundram - raknare_filter
        Form89.DataGridView1.Rows(115).Cells(4).Value = Int((antalet_kombinationer_grundram - raknare_filter) * 10000 / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(115).Cells(5).Value = Int(10000 * (raknare_filter / antalet_kombinationer_grundram_fast)) / 100

        ' Cuts the active list to this step's survivors for whatever step runs next.
        antalet_kombinationer_grundram = raknare_filter
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Third step: the same run counting as the second step, but every table lookup uses column 3
    ''' and the results go to grid row 116.
    ''' </summary>
    Sub Filtrera_antal_uppkomster_grundram_c()

        Dim raknare_filter As Single
        Dim rad_nummer_filtreradenkelrad As Integer
        Dim rad_nummer_filtreradenkelrad_grundram As Single

        Dim antal_finnas_grundram As Byte

        Dim detfinns_nar_filter_b_grundram As Boolean
        raknare_filter = 0

        ' Kopierar lotterirad till array (teckenversion)
        For rad_nummer_filtreradenkelrad_grundram = 1 To antalet_kombinationer_grundram
            antal_finnas_grundram = 0

            ' Starting the flag True means a chosen sign at position 1 opens a run.
            detfinns_nar_filter_b_grundram = True
            For rad_nummer_filtreradenkelrad = 1 To spelobjekt

                ' Om tecken = 1
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "1" Then
                    ' Chosen check for sign "1" reads column 3 in both the slot table and the flag
                    ' table.
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 1, 3), 3) = True Then
                        If detfinns_nar_filter_b_grundram = True Then
                            antal_finnas_grundram = antal_finnas_grundram + 1
                        End If
                        detfinns_nar_filter_b_grundram = False
                    Else
                        detfinns_nar_filter_b_grundram = True
                    End If
                End If

                ' Om tecken = 2
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "2" Then
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 2, 3), 3) = True Then
                        If detfinns_nar_filter_b_grundram = True Then
                            antal_finnas_grundram = antal_finnas_grundram + 1
                        End If
                        detfinns_nar_filter_b_grundram = False
                    Else
                        detfinns_nar_filter_b_grundram = True
                    End If
                End If

                ' Om tecken = x
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "3" Then
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 3, 3), 3) = True Then
                        If detfinns_nar_filter_b_grundram = True Then
                            antal_finnas_grundram = antal_finnas_grundram + 1
                        End If
                        detfinns_nar_filter_b_grundram = False
                    Else
                        detfinns_nar_filter_b_grundram = True
                    End If
                End If
            Next rad_nummer_filtreradenkelrad

            My.Application.DoEvents()

            ' A row passes only if its run count is marked allowed in column 3.
            If antal_Etecken_uppkomst_tal_grundram(antal_finnas_grundram, 3) = True Then
                raknare_filter += 1
                ' Packs the kept row in place; the entries beyond raknare_filter are left
                ' unchanged.
                filtreradenkelrad(raknare_filter) = filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram)
            End If
        Next rad_nummer_filtreradenkelrad_grundram

        'Utfört.. Visa resultat
        DataGridView1.Rows(116).Cells(1).Value = raknare_filter
        ' Percentages are relative to this step's own input, which is the previous step's output
        ' count.
        DataGridView1.Rows(116).Cells(2).Value = Int(raknare_filter * 10000 / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(116).Cells(3).Value = antalet_kombinationer_grundram - raknare_filter
        DataGridView1.Rows(116).Cells(4).Value = Int((antalet_kombinationer_grundram - raknare_filter) * 10000 / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(116).Cells(5).Value = Int(10000 * (raknare_filter / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(116).Cells(1).Value = raknare_filter
        Form89.DataGridView1.Rows(116).Cells(2).Value = Int(raknare_filter * 10000 / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(116).Cells(3).Value = antalet_kombinationer_grundram - raknare_filter
        Form89.DataGridView1.Rows(116).Cells(4).Value = Int((antalet_kombinationer_grundram - raknare_filter) * 10000 / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(116).Cells(5).Value = Int(10000 * (raknare_filter / antalet_kombinationer_grundram_fast)) / 100

        ' Shrinks the list so the fourth step sees only these survivors.
        antalet_kombinationer_grundram = raknare_filter
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Fourth step: the same run counting, reading column 4 of the tables and reporting in grid row
    ''' 117.
    ''' </summary>
    Sub Filtrera_antal_uppkomster_grundram_d()

        Dim raknare_filter As Single
        Dim rad_nummer_filtreradenkelrad As Integer
        Dim rad_nummer_filtreradenkelrad_grundram As Single

        Dim antal_finnas_grundram As Byte

        Dim detfinns_nar_filter_b_grundram As Boolean
        raknare_filter = 0

        ' Kopierar lotterirad till array (teckenversion)
        For rad_nummer_filtreradenkelrad_grundram = 1 To antalet_kombinationer_grundram
            antal_finnas_grundram = 0

            detfinns_nar_filter_b_grundram = True
            For rad_nummer_filtreradenkelrad = 1 To spelobjekt

                ' Om tecken = 1
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "1" Then
                    ' Chosen check for sign "1" through column 4; the slot comes from the position
                    ' and sign indexes.
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 1, 4), 4) = True Then
                        If detfinns_nar_filter_b_grundram = True Then
                            antal_finnas_grundram = antal_finnas_grundram + 1
                        End If
                        detfinns_nar_filter_b_grundram = False
                    Else
                        detfinns_nar_filter_b_grundram = True
                    End If
                End If

                ' Om tecken = 2
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "2" Then
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 2, 4), 4) = True Then
                        If detfinns_nar_filter_b_grundram = True Then
                            ' Second and later chosen signs in the same run leave the count
                            ' unchanged.
                            antal_finnas_grundram = antal_finnas_grundram + 1
                        End If
                        detfinns_nar_filter_b_grundram = False
                    Else
                        detfinns_nar_filter_b_grundram = True
                    End If
                End If

                ' Om tecken = x
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "3" Then
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 3, 4), 4) = True Then
                        If detfinns_nar_filter_b_grundram = True Then
                            antal_finnas_grundram = antal_finnas_grundram + 1
                        End If
                        detfinns_nar_filter_b_grundram = False
                    Else
                        detfinns_nar_filter_b_grundram = True
                    End If
                End If
            Next rad_nummer_filtreradenkelrad

            My.Application.DoEvents()

            ' Keep test against column 4 of antal_Etecken_uppkomst_tal_grundram.
            If antal_Etecken_uppkomst_tal_grundram(antal_finnas_grundram, 4) = True Then
                raknare_filter += 1
                filtreradenkelrad(raknare_filter) = filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram)
            End If
        Next rad_nummer_filtreradenkelrad_grundram

        'Utfört.. Visa resultat
        DataGridView1.Rows(117).Cells(1).Value = raknare_filter
        ' Truncated kept percentage; e.g. 5 kept of 7 gives 50000 / 7 = 7142.9, which becomes
        ' 71.42.
        DataGridView1.Rows(117).Cells(2).Value = Int(raknare_filter * 10000 / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(117).Cells(3).Value = antalet_kombinationer_grundram - raknare_filter
        DataGridView1.Rows(117).Cells(4).Value = Int((antalet_kombinationer_grundram - raknare_filter) * 10000 / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(117).Cells(5).Value = Int(10000 * (raknare_filter / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(117).Cells(1).Value = raknare_filter
        Form89.DataGridView1.Rows(117).Cells(2).Value = Int(raknare_filter * 10000 / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(117).Cells(3).Value = antalet_kombinationer_grundram - raknare_filter
        Form89.DataGridView1.Rows(117).Cells(4).Value = Int((antalet_kombinationer_grundram - raknare_filter) * 10000 / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(117).Cells(5).Value = Int(10000 * (raknare_filter / antalet_kombinationer_grundram_fast)) / 100

        ' Active count becomes the number of rows kept by this step.
        antalet_kombinationer_grundram = raknare_filter
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Fifth step: the same run counting, reading column 5 of the tables and reporting in grid row
    ''' 118.
    ''' </summary>
    Sub Filtrera_antal_uppkomster_grundram_e()

        Dim raknare_filter As Single
        Dim rad_nummer_filtreradenkelrad As Integer
        Dim rad_nummer_filtreradenkelrad_grundram As Single

        Dim antal_finnas_grundram As Byte

        Dim detfinns_nar_filter_b_grundram As Boolean
        raknare_filter = 0

        ' Kopierar lotterirad till array (teckenversion)
        For rad_nummer_filtreradenkelrad_grundram = 1 To antalet_kombinationer_grundram
            antal_finnas_grundram = 0

            detfinns_nar_filter_b_grundram = True
            For rad_nummer_filtreradenkelrad = 1 To spelobjekt

                ' Om tecken = 1
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "1" Then
                    ' Chosen check for sign "1" through column 5 of the slot and flag tables.
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 1, 5), 5) = True Then
                        If detfinns_nar_filter_b_grundram = True Then
                            antal_finnas_grundram = antal_finnas_grundram + 1
                        End If
                        detfinns_nar_filter_b_grundram = False
                    Else
                        detfinns_nar_filter_b_grundram = True
                    End If
                End If

                ' Om tecken = 2
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "2" Then
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 2, 5), 5) = True Then
                        If detfinns_nar_filter_b_grundram = True Then
                            antal_finnas_grundram = antal_finnas_grundram + 1
                        End If
                        detfinns_nar_filter_b_grundram = False
                    Else
                        detfinns_nar_filter_b_grundram = True
                    End If
                End If

                ' Om tecken = x
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "3" Then
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 3, 5), 5) = True Then
                        If detfinns_nar_filter_b_grundram = True Then
                            antal_finnas_grundram = antal_finnas_grundram + 1
                        End If
                        detfinns_nar_filter_b_grundram = False
                    Else
                        detfinns_nar_filter_b_grundram = True
                    End If
                End If
            Next rad_nummer_filtreradenkelrad

            My.Application.DoEvents()

            ' Keep test against column 5 of antal_Etecken_uppkomst_tal_grundram.
            If antal_Etecken_uppkomst_tal_grundram(antal_finnas_grundram, 5) = True Then
                raknare_filter += 1
                ' In-place packing as in the earlier steps.
                filtreradenkelrad(raknare_filter) = filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram)
            End If
        Next rad_nummer_filtreradenkelrad_grundram

        'Utfört.. Visa resultat
        DataGridView1.Rows(118).Cells(1).Value = raknare_filter
        ' Grid row 118 shows this step's kept share of its own input.
        DataGridView1.Rows(118).Cells(2).Value = Int(raknare_filter * 10000 / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(118).Cells(3).Value = antalet_kombinationer_grundram - raknare_filter
        DataGridView1.Rows(118).Cells(4).Value = Int((antalet_kombinationer_grundram - raknare_filter) * 10000 / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(118).Cells(5).Value = Int(10000 * (raknare_filter / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(118).Cells(1).Value = raknare_filter
        Form89.DataGridView1.Rows(118).Cells(2).Value = Int(raknare_filter * 10000 / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(118).Cells(3).Value = antalet_kombinationer_grundram - raknare_filter
        Form89.DataGridView1.Rows(118).Cells(4).Value = Int((antalet_kombinationer_grundram - raknare_filter) * 10000 / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(118).Cells(5).Value = Int(10000 * (raknare_filter / antalet_kombinationer_grundram_fast)) / 100

        ' Shrinks the list for the last step.
        antalet_kombinationer_grundram = raknare_filter
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Sixth step: the same run counting, reading column 6 of the tables and reporting in grid row
    ''' 119; once it finishes, antalet_kombinationer_grundram holds the rows that passed all six
    ''' steps.
    ''' </summary>
    Sub Filtrera_antal_uppkomster_grundram_f()

        Dim raknare_filter As Single
        Dim rad_nummer_filtreradenkelrad As Integer
        Dim rad_nummer_filtreradenkelrad_grundram As Single

        Dim antal_finnas_grundram As Byte

        Dim detfinns_nar_filter_b_grundram As Boolean
        raknare_filter = 0

        ' Kopierar lotterirad till array (teckenversion)
        For rad_nummer_filtreradenkelrad_grundram = 1 To antalet_kombinationer_grundram
            antal_finnas_grundram = 0

            detfinns_nar_filter_b_grundram = True
            For rad_nummer_filtreradenkelrad = 1 To spelobjekt

                ' Om tecken = 1
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "1" Then
                    ' Chosen check for sign "1" through column 6.
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 1, 6), 6) = True Then
                        If detfinns_nar_filter_b_grundram = True Then
                            antal_finnas_grundram = antal_finnas_grundram + 1
                        End If
                        detfinns_nar_filter_b_grundram = False
                    Else
                        detfinns_nar_filter_b_grundram = True
                    End If
                End If

                ' Om tecken = 2
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "2" Then
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 2, 6), 6) = True Then
                        If detfinns_nar_filter_b_grundram = True Then
                            antal_finnas_grundram = antal_finnas_grundram + 1
                        End If
                        detfinns_nar_filter_b_grundram = False
                    Else
                        detfinns_nar_filter_b_grundram = True
                    End If
                End If

                ' Om tecken = x
                If Mid$(filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram), rad_nummer_filtreradenkelrad, 1) = "3" Then
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad_nummer_filtreradenkelrad, 3, 6), 6) = True Then
                        If detfinns_nar_filter_b_grundram = True Then
                            antal_finnas_grundram = antal_finnas_grundram + 1
                        End If
                        detfinns_nar_filter_b_grundram = False
                    Else
                        detfinns_nar_filter_b_grundram = True
                    End If
                End If
            Next rad_nummer_filtreradenkelrad

            My.Application.DoEvents()

            ' Keep test against column 6 of antal_Etecken_uppkomst_tal_grundram.
            If antal_Etecken_uppkomst_tal_grundram(antal_finnas_grundram, 6) = True Then
                raknare_filter += 1
                ' Packs survivors to the front; only the first raknare_filter entries count from
                ' here on.
                filtreradenkelrad(raknare_filter) = filtreradenkelrad(rad_nummer_filtreradenkelrad_grundram)
            End If
        Next rad_nummer_filtreradenkelrad_grundram

        'Utfört.. Visa resultat
        DataGridView1.Rows(119).Cells(1).Value = raknare_filter
        DataGridView1.Rows(119).Cells(2).Value = Int(raknare_filter * 10000 / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(119).Cells(3).Value = antalet_kombinationer_grundram - raknare_filter
        DataGridView1.Rows(119).Cells(4).Value = Int((antalet_kombinationer_grundram - raknare_filter) * 10000 / antalet_kombinationer_grundram) / 100
        ' The fixed-total share here reflects every step that has already shrunk the list.
        DataGridView1.Rows(119).Cells(5).Value = Int(10000 * (raknare_filter / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(119).Cells(1).Value = raknare_filter
        Form89.DataGridView1.Rows(119).Cells(2).Value = Int(raknare_filter * 10000 / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(119).Cells(3).Value = antalet_kombinationer_grundram - raknare_filter
        Form89.DataGridView1.Rows(119).Cells(4).Value = Int((antalet_kombinationer_grundram - raknare_filter) * 10000 / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(119).Cells(5).Value = Int(10000 * (raknare_filter / antalet_kombinationer_grundram_fast)) / 100

        ' The final cut: later code that reads the list sees only rows that survived all the steps
        ' that ran.
        antalet_kombinationer_grundram = raknare_filter
        My.Application.DoEvents()
    End Sub

#End Region

End Class
