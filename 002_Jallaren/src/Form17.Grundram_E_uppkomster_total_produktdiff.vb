Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps only the rows of filtreradenkelrad whose number of flagged runs is allowed by column 3
    ''' of total_antal_uppkomster_total_grundram. A position is flagged when
    ''' antal_Etecken_uppkomst_grundram is True in column 3 at the index that
    ''' antal_Etecken_uppkomst_tabell_grundram gives for that position and sign. The _b and _a
    ''' methods repeat this with column 2 or 1 and grid row 123 or 122.
    ''' </summary>
    Public Sub Filtrera_antal_uppkomster_total_grundram_c()
        ' Number of rows kept so far, which is also the next write slot for compaction. As a local
        ' it starts at 0 on every call.
        Dim kvartalet_filtrering_uppkomster As Single

        ' Reads only the first antalet_kombinationer_grundram rows, which are the survivors of
        ' earlier filters. Slots past that count may still hold stale rows. The For bound is
        ' evaluated once, on entry.
        For grundramsraden = 1 To antalet_kombinationer_grundram
            Dim textsträng_filtrerad As String
            Dim totalt_antal_uppkomster As Byte


            ' The marker string is one character longer than the row, so position p of the row
            ' maps to character p+1. The leading "-" means a flagged run that starts at position 1
            ' is still preceded by "-", like any other run.
            textsträng_filtrerad = "-" & filtreradenkelrad(grundramsraden)
            For grundraden = 1 To spelobjekt


                ' Of the six tests, exactly one fires for a sign of 1, 2 or 3. It writes "-" for
                ' an unflagged position and "x" for a flagged one. Any other character stays as it
                ' was copied from the row.
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "1" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(grundraden, 1, 3), 3) = False Then
                    Mid(textsträng_filtrerad, grundraden + 1, 1) = "-"
                End If

                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "2" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(grundraden, 2, 3), 3) = False Then
                    Mid(textsträng_filtrerad, grundraden + 1, 1) = "-"
                End If
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "3" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(grundraden, 3, 3), 3) = False Then
                    Mid(textsträng_filtrerad, grundraden + 1, 1) = "-"
                End If

                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "1" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(grundraden, 1, 3), 3) Then
                    Mid(textsträng_filtrerad, grundraden + 1, 1) = "x"
                End If

                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "2" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(grundraden, 2, 3), 3) Then


                    Mid(textsträng_filtrerad, grundraden + 1, 1) = "x"
                End If
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "3" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(grundraden, 3, 3), 3) Then
                    Mid(textsträng_filtrerad, grundraden + 1, 1) = "x"
                End If
            Next grundraden

            ' Every maximal run of consecutive "x" begins right after a "-", so this counts runs,
            ' not flagged positions. Example: row "1121" with positions 2 and 3 flagged gives
            ' "--xx-", one run. Flags at positions 1 and 3 give "-x-x-", two runs. For a row made
            ' only of 1, 2 and 3, the count is at most half of spelobjekt rounded up.
            totalt_antal_uppkomster = StrCount(textsträng_filtrerad, "-x")

            ' The run count is used as the row index, so column 3 acts as a per-count allow list.
            ' A count whose entry is not True drops the row.
            If total_antal_uppkomster_total_grundram(totalt_antal_uppkomster, 3) = True Then
                kvartalet_filtrering_uppkomster = kvartalet_filtrering_uppkomster + 1
                ' Compacts in place. The write slot never passes the read slot, so each row is
                ' read before anything can overwrite it. Example with 5 rows where rows 2 and 4
                ' pass: row 2 moves to slot 1 and row 4 to slot 2, while slots 3 to 5 keep their
                ' old contents.
                filtreradenkelrad(kvartalet_filtrering_uppkomster) = filtreradenkelrad(grundramsraden)

            End If

        Next grundramsraden
        ' Processes pending window messages once the whole pass is done, so the grids can repaint.
        ' The interface is not serviced during the loop itself.
        Application.DoEvents()

        ' The grid must be filled before antalet_kombinationer_grundram is overwritten, because
        ' columns 2 and 4 divide by the count from before this filter. Percentages are truncated
        ' to two decimals. With 37 kept of 120, column 2 gets Int(3083.33)/100 = 30.83, and the 83
        ' removed give 69.16 in column 4.
        DataGridView1.Rows(124).Cells(1).Value = kvartalet_filtrering_uppkomster
        DataGridView1.Rows(124).Cells(2).Value = Int(10000 * kvartalet_filtrering_uppkomster / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(124).Cells(3).Value = antalet_kombinationer_grundram - kvartalet_filtrering_uppkomster
        DataGridView1.Rows(124).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - kvartalet_filtrering_uppkomster) / antalet_kombinationer_grundram) / 100
        ' Column 5 relates the survivors to antalet_kombinationer_grundram_fast, which this method
        ' only reads, not to the count from before this filter.
        DataGridView1.Rows(124).Cells(5).Value = Int(10000 * (kvartalet_filtrering_uppkomster / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(124).Cells(1).Value = kvartalet_filtrering_uppkomster
        Form89.DataGridView1.Rows(124).Cells(2).Value = Int(10000 * kvartalet_filtrering_uppkomster / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(124).Cells(3).Value = antalet_kombinationer_grundram - kvartalet_filtrering_uppkomster
        Form89.DataGridView1.Rows(124).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - kvartalet_filtrering_uppkomster) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(124).Cells(5).Value = Int(10000 * (kvartalet_filtrering_uppkomster / antalet_kombinationer_grundram_fast)) / 100
        ' Shrinks the working count to the survivors, so the next filter sees only the compacted
        ' front of filtreradenkelrad. Rows behind that front are ignored from here on.
        antalet_kombinationer_grundram = kvartalet_filtrering_uppkomster
        Application.DoEvents()
    End Sub


    ''' <summary>
    ''' Same run-count filter as _c, but both the position flags and the allowed counts come from
    ''' column 2, and the results go to grid row 123.
    ''' </summary>
    Public Sub Filtrera_antal_uppkomster_total_grundram_b()
        ' Survivor count and compaction write slot, reset to 0 on each call.
        Dim kvartalet_filtrering_uppkomster As Single

        For grundramsraden = 1 To antalet_kombinationer_grundram
            Dim textsträng_filtrerad As String
            Dim totalt_antal_uppkomster As Byte


            ' Leading "-" so that a run starting at the first position is also counted.
            textsträng_filtrerad = "-" & filtreradenkelrad(grundramsraden)
            For grundraden = 1 To spelobjekt


                ' The third index 2 of the lookup table and the column 2 of the flag table must
                ' match. Mixing columns would flag positions by one group and judge the count by
                ' another.
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "1" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(grundraden, 1, 2), 2) = False Then
                    Mid(textsträng_filtrerad, grundraden + 1, 1) = "-"
                End If

                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "2" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(grundraden, 2, 2), 2) = False Then
                    Mid(textsträng_filtrerad, grundraden + 1, 1) = "-"
                End If

                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "3" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(grundraden, 3, 2), 2) = False Then


                    Mid(textsträng_filtrerad, grundraden + 1, 1) = "-"
                End If

                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "1" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(grundraden, 1, 2), 2) Then
                    Mid(textsträng_filtrerad, grundraden + 1, 1) = "x"
                End If

                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "2" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(grundraden, 2, 2), 2) Then
                    Mid(textsträng_filtrerad, grundraden + 1, 1) = "x"
                End If
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "3" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(grundraden, 3, 2), 2) Then
                    Mid(textsträng_filtrerad, grundraden + 1, 1) = "x"
                End If
            Next grundraden

            ' The number of "-x" pairs is the number of flagged runs in this row.
            totalt_antal_uppkomster = StrCount(textsträng_filtrerad, "-x")

            ' Column 2 of the allow list decides which run counts keep the row.
            If total_antal_uppkomster_total_grundram(totalt_antal_uppkomster, 2) = True Then
                kvartalet_filtrering_uppkomster = kvartalet_filtrering_uppkomster + 1
                ' Write slot trails read slot, so earlier rows are never overwritten before being
                ' read.
                filtreradenkelrad(kvartalet_filtrering_uppkomster) = filtreradenkelrad(grundramsraden)

            End If

        Next grundramsraden
        Application.DoEvents()

        ' Filled before the count is reduced, since columns 2 and 4 divide by the pre-filter
        ' count.
        DataGridView1.Rows(123).Cells(1).Value = kvartalet_filtrering_uppkomster
        DataGridView1.Rows(123).Cells(2).Value = Int(10000 * kvartalet_filtrering_uppkomster / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(123).Cells(3).Value = antalet_kombinationer_grundram - kvartalet_filtrering_uppkomster
        DataGridView1.Rows(123).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - kvartalet_filtrering_uppkomster) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(123).Cells(5).Value = Int(10000 * (kvartalet_filtrering_uppkomster / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(123).Cells(1).Value = kvartalet_filtrering_uppkomster
        Form89.DataGridView1.Rows(123).Cells(2).Value = Int(10000 * kvartalet_filtrering_uppkomster / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(123).Cells(3).Value = antalet_kombinationer_grundram - kvartalet_filtrering_uppkomster
        Form89.DataGridView1.Rows(123).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - kvartalet_filtrering_uppkomster) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(123).Cells(5).Value = Int(10000 * (kvartalet_filtrering_uppkomster / antalet_kombinationer_grundram_fast)) / 100
        ' Later filters now see only the survivors in the front slots.
        antalet_kombinationer_grundram = kvartalet_filtrering_uppkomster
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Same run-count filter with column 1 of both tables, reporting to grid row 122.
    ''' </summary>
    Public Sub Filtrera_antal_uppkomster_total_grundram_a()
        ' Survivor count and write slot, starting at 0.
        Dim kvartalet_filtrering_uppkomster As Single

        For grundramsraden = 1 To antalet_kombinationer_grundram
            Dim textsträng_filtrerad As String
            Dim totalt_antal_uppkomster As Byte


            ' The marker string carries an extra leading "-" so marker position p+1 corresponds to
            ' row position p.
            textsträng_filtrerad = "-" & filtreradenkelrad(grundramsraden)
            For grundraden = 1 To spelobjekt


                ' The lookup for column 1 turns position and sign into an index of the column-1
                ' flag table.
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "1" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(grundraden, 1, 1), 1) = False Then
                    Mid(textsträng_filtrerad, grundraden + 1, 1) = "-"
                End If

                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "2" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(grundraden, 2, 1), 1) = False Then
                    Mid(textsträng_filtrerad, grundraden + 1, 1) = "-"
                End If

                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "3" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(grundraden, 3, 1), 1) = False Then
                    Mid(textsträng_filtrerad, grundraden + 1, 1) = "-"
                End If

                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "1" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(grundraden, 1, 1), 1) Then
                    Mid(textsträng_filtrerad, grundraden + 1, 1) = "x"
                End If

                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "2" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(grundraden, 2, 1), 1) Then
                    Mid(textsträng_filtrerad, grundraden + 1, 1) = "x"
                End If
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "3" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(grundraden, 3, 1), 1) Then
                    Mid(textsträng_filtrerad, grundraden + 1, 1) = "x"
                End If
            Next grundraden

            ' Counts flagged runs for this row.
            totalt_antal_uppkomster = StrCount(textsträng_filtrerad, "-x")
            ' Unlike _b and _c, this yields to the message loop after every row. That keeps the
            ' window responsive during long passes, at the cost of one call per row.
            Application.DoEvents()

            ' The run count indexes column 1 of the allow list.
            If total_antal_uppkomster_total_grundram(totalt_antal_uppkomster, 1) = True Then
                kvartalet_filtrering_uppkomster = kvartalet_filtrering_uppkomster + 1
                filtreradenkelrad(kvartalet_filtrering_uppkomster) = filtreradenkelrad(grundramsraden)

            End If

        Next grundramsraden
        ' Row 122 gets kept count, kept percent, removed count, removed percent and kept percent
        ' of antalet_kombinationer_grundram_fast, all truncated to two decimals.
        DataGridView1.Rows(122).Cells(1).Value = kvartalet_filtrering_uppkomster
        DataGridView1.Rows(122).Cells(2).Value = Int(10000 * kvartalet_filtrering_uppkomster / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(122).Cells(3).Value = antalet_kombinationer_grundram - kvartalet_filtrering_uppkomster
        DataGridView1.Rows(122).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - kvartalet_filtrering_uppkomster) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(122).Cells(5).Value = Int(10000 * (kvartalet_filtrering_uppkomster / antalet_kombinationer_grundram_fast)) / 100


        Form89.DataGridView1.Rows(122).Cells(1).Value = kvartalet_filtrering_uppkomster
        Form89.DataGridView1.Rows(122).Cells(2).Value = Int(10000 * kvartalet_filtrering_uppkomster / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(122).Cells(3).Value = antalet_kombinationer_grundram - kvartalet_filtrering_uppkomster
        Form89.DataGridView1.Rows(122).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - kvartalet_filtrering_uppkomster) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(122).Cells(5).Value = Int(10000 * (kvartalet_filtrering_uppkomster / antalet_kombinationer_grundram_fast)) / 100


        ' After this, antalet_kombinationer_grundram holds only the rows that passed.
        antalet_kombinationer_grundram = kvartalet_filtrering_uppkomster
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Keeps rows whose product ratio, in percent, lies strictly above
    ''' etabell_min_sft_produkt_grundrgam(8) and below etabell_max_sft_produkt_grundrgam(8) + 1. For
    ''' each position, the row's sign picks one factor from slice 8 of etabell_produkt_aktivtabell
    ''' for the numerator (last index 1) and one for the denominator (last index 2).
    ''' Filtrera_produktdifferens_grundram_g does the same with slice 7 and grid row 136.
    ''' </summary>
    Public Sub Filtrera_produktdifferens_grundram_h()
        Dim kvartalet_filtrering_produktdifferens_numerisk As Single
        Dim kvartalet_filtrering_produktdifferens_denumerisk As Single
        ' Survivor count and compaction write slot, starting at 0 on every call.
        Dim avsatt_plats_produktdifferens_slutresultat As Single
        For grundramsraden = 1 To antalet_kombinationer_grundram
            ' Both products restart at 1, the neutral factor, for every row. A position whose
            ' character is not 1, 2 or 3 therefore adds no factor to either product.
            kvartalet_filtrering_produktdifferens_numerisk = 1
            kvartalet_filtrering_produktdifferens_denumerisk = 1
            For grundraden = 1 To spelobjekt
                ' The first three tests build the numerator and the last three the denominator.
                ' Both use the same position and sign, so the two products always cover the same
                ' positions.
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "1" Then
                    kvartalet_filtrering_produktdifferens_numerisk = kvartalet_filtrering_produktdifferens_numerisk * etabell_produkt_aktivtabell(grundraden, 1, 8, 1)
                End If
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "2" Then
                    kvartalet_filtrering_produktdifferens_numerisk = kvartalet_filtrering_produktdifferens_numerisk * etabell_produkt_aktivtabell(grundraden, 2, 8, 1)

                End If
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "3" Then
                    kvartalet_filtrering_produktdifferens_numerisk = kvartalet_filtrering_produktdifferens_numerisk * etabell_produkt_aktivtabell(grundraden, 3, 8, 1)
                End If
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "1" Then
                    kvartalet_filtrering_produktdifferens_denumerisk = kvartalet_filtrering_produktdifferens_denumerisk * etabell_produkt_aktivtabell(grundraden, 1, 8, 2)
                End If
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "2" Then
                    kvartalet_filtrering_produktdifferens_denumerisk = kvartalet_filtrering_produktdifferens_denumerisk * etabell_produkt_aktivtabell(grundraden, 2, 8, 2)
                End If
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "3" Then
                    kvartalet_filtrering_produktdifferens_denumerisk = kvartalet_filtrering_produktdifferens_denumerisk * etabell_produkt_aktivtabell(grundraden, 3, 8, 2)
                End If

            Next
            ' The +1 lets the upper limit take everything below the next whole number. With min
            ' 100 and max 150, numerator 0.6 over denominator 0.5 gives 120 and the row stays, and
            ' 150.5 also stays. A ratio of 151 is dropped, and exactly 100 is dropped because the
            ' lower test is strict. A zero denominator gives infinity or NaN in Single arithmetic,
            ' which fails one of the comparisons when the limits are finite. The products are held
            ' in Single, so with many positions a ratio near a limit can fall on either side
            ' through rounding.
            If etabell_min_sft_produkt_grundrgam(8) < (kvartalet_filtrering_produktdifferens_numerisk / kvartalet_filtrering_produktdifferens_denumerisk) * 100 And etabell_max_sft_produkt_grundrgam(8) + 1 > (kvartalet_filtrering_produktdifferens_numerisk / kvartalet_filtrering_produktdifferens_denumerisk) * 100 Then
                avsatt_plats_produktdifferens_slutresultat = avsatt_plats_produktdifferens_slutresultat + 1
                ' Same in-place compaction as the occurrence filters: the write slot never passes
                ' the read slot.
                filtreradenkelrad(avsatt_plats_produktdifferens_slutresultat) = filtreradenkelrad(grundramsraden)
            End If

        Next grundramsraden
        ' Written before the count changes, because columns 2 and 4 divide by the pre-filter
        ' antalet_kombinationer_grundram. Example: 45 kept of 200 gives 22.5 and 77.5.
        DataGridView1.Rows(137).Cells(1).Value = avsatt_plats_produktdifferens_slutresultat
        DataGridView1.Rows(137).Cells(2).Value = Int(10000 * avsatt_plats_produktdifferens_slutresultat / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(137).Cells(3).Value = antalet_kombinationer_grundram - avsatt_plats_produktdifferens_slutresultat
        DataGridView1.Rows(137).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - avsatt_plats_produktdifferens_slutresultat) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(137).Cells(5).Value = Int(10000 * (avsatt_plats_produktdifferens_slutresultat / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(137).Cells(1).Value = avsatt_plats_produktdifferens_slutresultat
        Form89.DataGridView1.Rows(137).Cells(2).Value = Int(10000 * avsatt_plats_produktdifferens_slutresultat / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(137).Cells(3).Value = antalet_kombinationer_grundram - avsatt_plats_produktdifferens_slutresultat
        Form89.DataGridView1.Rows(137).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - avsatt_plats_produktdifferens_slutresultat) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(137).Cells(5).Value = Int(10000 * (avsatt_plats_produktdifferens_slutresultat / antalet_kombinationer_grundram_fast)) / 100


        ' The next filter works on the survivors only. Slots beyond this count keep stale rows.
        antalet_kombinationer_grundram = avsatt_plats_produktdifferens_slutresultat
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Same ratio band filter as _h, using slice 7 of the factor table and the limits at index 7,
    ''' reporting to grid row 136.
    ''' </summary>
    Public Sub Filtrera_produktdifferens_grundram_g()
        Dim kvartalet_filtrering_produktdifferens_numerisk As Single
        Dim kvartalet_filtrering_produktdifferens_denumerisk As Single
        ' Survivor count and write slot, reset to 0 on each call.
        Dim avsatt_plats_produktdifferens_slutresultat As Single
        For grundramsraden = 1 To antalet_kombinationer_grundram
            ' Neutral starting value of 1 for both products of each row.
            kvartalet_filtrering_produktdifferens_numerisk = 1
            kvartalet_filtrering_produktdifferens_denumerisk = 1
            For grundraden = 1 To spelobjekt
                ' The sign at this position selects the factor from slice 7, last index 1 for the
                ' numerator and 2 for the denominator.
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "1" Then
                    kvartalet_filtrering_produktdifferens_numerisk = kvartalet_filtrering_produktdifferens_numerisk * etabell_produkt_aktivtabell(grundraden, 1, 7, 1)
                End If
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "2" Then
                    kvartalet_filtrering_produktdifferens_numerisk = kvartalet_filtrering_produktdifferens_numerisk * etabell_produkt_aktivtabell(grundraden, 2, 7, 1)

                End If
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "3" Then
                    kvartalet_filtrering_produktdifferens_numerisk = kvartalet_filtrering_produktdifferens_numerisk * etabell_produkt_aktivtabell(grundraden, 3, 7, 1)
                End If
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "1" Then
                    kvartalet_filtrering_produktdifferens_denumerisk = kvartalet_filtrering_produktdifferens_denumerisk * etabell_produkt_aktivtabell(grundraden, 1, 7, 2)
                End If
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "2" Then
                    kvartalet_filtrering_produktdifferens_denumerisk = kvartalet_filtrering_produktdifferens_denumerisk * etabell_produkt_aktivtabell(grundraden, 2, 7, 2)
                End If
                If Mid(filtreradenkelrad(grundramsraden), grundraden, 1) = "3" Then
                    kvartalet_filtrering_produktdifferens_denumerisk = kvartalet_filtrering_produktdifferens_denumerisk * etabell_produkt_aktivtabell(grundraden, 3, 7, 2)
                End If
            Next
            ' Strict lower test against the slice-7 minimum and an upper test against the maximum
            ' plus 1. A ratio of exactly the minimum, or infinity or NaN from a zero denominator,
            ' fails this test.
            If etabell_min_sft_produkt_grundrgam(7) < (kvartalet_filtrering_produktdifferens_numerisk / kvartalet_filtrering_produktdifferens_denumerisk) * 100 And etabell_max_sft_produkt_grundrgam(7) + 1 > (kvartalet_filtrering_produktdifferens_numerisk / kvartalet_filtrering_produktdifferens_denumerisk) * 100 Then

                avsatt_plats_produktdifferens_slutresultat = avsatt_plats_produktdifferens_slutresultat + 1
                ' Moves the passing row to the next front slot.
                filtreradenkelrad(avsatt_plats_produktdifferens_slutresultat) = filtreradenkelrad(grundramsraden)
            End If
        Next grundramsraden

        ' Kept and removed counts with their percentages, plus kept percent of
        ' antalet_kombinationer_grundram_fast, for this filter.
        DataGridView1.Rows(136).Cells(1).Value = avsatt_plats_produktdifferens_slutresultat
        DataGridView1.Rows(136).Cells(2).Value = Int(10000 * avsatt_plats_produktdifferens_slutresultat / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(136).Cells(3).Value = antalet_kombinationer_grundram - avsatt_plats_produktdifferens_slutresultat
        DataGridView1.Rows(136).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - avsatt_plats_produktdifferens_slutresultat) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(136).Cells(5).Value = Int(10000 * (avsatt_plats_produktdifferens_slutresultat / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(136).Cells(1).Value = avsatt_plats_produktdifferens_slutresultat
        Form89.DataGridView1.Rows(136).Cells(2).Value = Int(10000 * avsatt_plats_produktdifferens_slutresultat / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(136).Cells(3).Value = antalet_kombinationer_grundram - avsatt_plats_produktdifferens_slutresultat
        Form89.DataGridView1.Rows(136).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - avsatt_plats_produktdifferens_slutresultat) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(136).Cells(5).Value = Int(10000 * (avsatt_plats_produktdifferens_slutresultat / antalet_kombinationer_grundram_fast)) / 100

        ' The working count now equals the rows that passed the slice-7 band.
        antalet_kombinationer_grundram = avsatt_plats_produktdifferens_slutresultat
        Application.DoEvents()
    End Sub

End Class
