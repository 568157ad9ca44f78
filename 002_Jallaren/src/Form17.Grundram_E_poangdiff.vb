Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps only the rows whose point difference under group 3 of etabell_poangdiff_aktivtabell
    ''' lies within the group 3 limits. For each row, two running sums take the entries chosen by
    ''' each position's outcome, and their difference is tested against
    ''' etabell_min_sft_poangdiff_grundrgam(3) and etabell_max_sft_poangdiff_grundrgam(3). Survivors
    ''' are packed to the front of filtreradenkelrad and the statistics go to row 92 of both grids.
    ''' antalet_kombinationer_grundram then becomes the survivor count, so a later call only sees
    ''' what this one kept.
    ''' </summary>
    Sub Filtrera_etecken_poang_diff_grundram_c()

        ' Sums of the entries with last index 1 and last index 2, built over all positions of one
        ' row.
        Dim grund1, grund2 As Integer

        Dim forra_antalet_kombinationergrundram As Single
        Dim etabell_poangdiff_diff As Single

        ' Counts the rows kept so far and doubles as the write position in filtreradenkelrad;
        ' after the loop it is the new row count.
        Dim vilket_index As Single

        ' Count of rows entering this filter. The global itself is only overwritten at the end,
        ' after the statistics below have used it.
        forra_antalet_kombinationergrundram = antalet_kombinationer_grundram
        vilket_index = 0

        For j = 1 To forra_antalet_kombinationergrundram

            ' Sums are reset for each row, so a row's score depends on that row alone.
            grund1 = 0
            grund2 = 0
            etabell_poangdiff_diff = 0

            For i = 1 To spelobjekt

                ' Mid picks the character at position i, and the table's second index is the
                ' outcome 1, 2 or 3 at that position. Any other character adds nothing to either
                ' sum.
                If Mid(filtreradenkelrad(j), i, 1) = "1" Then
                    grund1 = grund1 + (etabell_poangdiff_aktivtabell(i, 1, 3, 1))
                    grund2 = grund2 + (etabell_poangdiff_aktivtabell(i, 1, 3, 2))
                End If

                If Mid(filtreradenkelrad(j), i, 1) = "2" Then
                    grund1 = grund1 + (etabell_poangdiff_aktivtabell(i, 2, 3, 1))
                    grund2 = grund2 + (etabell_poangdiff_aktivtabell(i, 2, 3, 2))
                End If

                If Mid(filtreradenkelrad(j), i, 1) = "3" Then
                    grund1 = grund1 + (etabell_poangdiff_aktivtabell(i, 3, 3, 1))
                    grund2 = grund2 + (etabell_poangdiff_aktivtabell(i, 3, 3, 2))
                End If

                ' Recomputed after every position, but only the value after the last position is
                ' tested. When spelobjekt is below 1 it keeps the 0 set above.
                etabell_poangdiff_diff = grund1 - grund2

            Next i

            ' Both limits are inclusive. With limits -2 and 4, a row with grund1 = 10 and grund2 =
            ' 6 has a difference of 4 and is kept, while 11 and 6 gives 5 and is dropped. And
            ' evaluates both comparisons.
            If etabell_min_sft_poangdiff_grundrgam(3) <= etabell_poangdiff_diff And etabell_max_sft_poangdiff_grundrgam(3) >= etabell_poangdiff_diff Then

                vilket_index = vilket_index + 1

                ' Compacts in place. vilket_index never exceeds j, so a kept row only overwrites a
                ' slot that has already been read. Slots past the new count keep their old strings
                ' and are not cleared.
                filtreradenkelrad(vilket_index) = filtreradenkelrad(j)

            End If

        Next j

        ' Row 92 holds this filter's results, and cell 1 is the number of rows kept.
        DataGridView1.Rows(92).Cells(1).Value = vilket_index

        ' Share kept of the rows that entered, truncated to two decimals. For 1 kept of 3: 10000 *
        ' 1 / 3 = 3333.33, Int makes 3333, and dividing by 100 shows 33.33.
        DataGridView1.Rows(92).Cells(2).Value = Int((10000 * vilket_index) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(92).Cells(3).Value = antalet_kombinationer_grundram - (vilket_index)
        ' Share removed, truncated the same way. For 2 of 3 this gives 6666.67, shown as 66.66, so
        ' cells 2 and 4 need not add up to 100.
        DataGridView1.Rows(92).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - (vilket_index)) / antalet_kombinationer_grundram) / 100
        ' Share kept measured against antalet_kombinationer_grundram_fast instead of the count
        ' entering this filter. With 250 kept of 4000 it shows 6.25.
        DataGridView1.Rows(92).Cells(5).Value = Int((10000 * (vilket_index / antalet_kombinationer_grundram_fast))) / 100


        ' The same five values go to row 92 of Form89's grid through its My.Forms default
        ' instance, which is created if it does not exist yet.
        My.Forms.Form89.DataGridView1.Rows(92).Cells(1).Value = vilket_index

        My.Forms.Form89.DataGridView1.Rows(92).Cells(2).Value = Int((10000 * vilket_index) / antalet_kombinationer_grundram) / 100
        My.Forms.Form89.DataGridView1.Rows(92).Cells(3).Value = antalet_kombinationer_grundram - (vilket_index)
        My.Forms.Form89.DataGridView1.Rows(92).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - (vilket_index)) / antalet_kombinationer_grundram) / 100
        My.Forms.Form89.DataGridView1.Rows(92).Cells(5).Value = Int((10000 * (vilket_index / antalet_kombinationer_grundram_fast))) / 100


        ' Must come after both grids are filled, since cells 2 to 4 divide by the count that
        ' entered. From here on the global holds the survivors only.
        antalet_kombinationer_grundram = vilket_index

        ' Processes pending window messages so both grids can repaint before the caller continues.
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same filter as the group 3 routine, but it uses group 4 of the table, limits at index 4, and
    ''' reports to row 93. Its input is the rows and count currently held in filtreradenkelrad and
    ''' antalet_kombinationer_grundram.
    ''' </summary>
    Sub Filtrera_etecken_poang_diff_grundram_d()

        Dim grund1, grund2 As Integer

        Dim forra_antalet_kombinationergrundram As Single
        Dim etabell_poangdiff_diff As Single

        Dim vilket_index As Single

        forra_antalet_kombinationergrundram = antalet_kombinationer_grundram
        vilket_index = 0

        For j = 1 To forra_antalet_kombinationergrundram

            grund1 = 0
            grund2 = 0
            etabell_poangdiff_diff = 0

            For i = 1 To spelobjekt

                ' Each position adds the entry for its outcome under group 4, once to each sum.
                If Mid(filtreradenkelrad(j), i, 1) = "1" Then
                    grund1 = grund1 + (etabell_poangdiff_aktivtabell(i, 1, 4, 1))
                    grund2 = grund2 + (etabell_poangdiff_aktivtabell(i, 1, 4, 2))
                End If

                If Mid(filtreradenkelrad(j), i, 1) = "2" Then
                    grund1 = grund1 + (etabell_poangdiff_aktivtabell(i, 2, 4, 1))
                    grund2 = grund2 + (etabell_poangdiff_aktivtabell(i, 2, 4, 2))
                End If

                If Mid(filtreradenkelrad(j), i, 1) = "3" Then
                    grund1 = grund1 + (etabell_poangdiff_aktivtabell(i, 3, 4, 1))
                    grund2 = grund2 + (etabell_poangdiff_aktivtabell(i, 3, 4, 2))
                End If

                etabell_poangdiff_diff = grund1 - grund2

            Next i

            ' Inclusive range check of the difference against the group 4 limits.
            If etabell_min_sft_poangdiff_grundrgam(4) <= etabell_poangdiff_diff And etabell_max_sft_poangdiff_grundrgam(4) >= etabell_poangdiff_diff Then

                vilket_index = vilket_index + 1

                ' A kept row moves forward to the next free slot; vilket_index never passes j.
                filtreradenkelrad(vilket_index) = filtreradenkelrad(j)

            End If

        Next j

        ' Row 93 of both grids gets this filter's kept count, removed count and percentage
        ' figures.
        DataGridView1.Rows(93).Cells(1).Value = vilket_index

        DataGridView1.Rows(93).Cells(2).Value = Int((10000 * vilket_index) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(93).Cells(3).Value = antalet_kombinationer_grundram - (vilket_index)
        DataGridView1.Rows(93).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - (vilket_index)) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(93).Cells(5).Value = Int((10000 * (vilket_index / antalet_kombinationer_grundram_fast))) / 100


        My.Forms.Form89.DataGridView1.Rows(93).Cells(1).Value = vilket_index

        My.Forms.Form89.DataGridView1.Rows(93).Cells(2).Value = Int((10000 * vilket_index) / antalet_kombinationer_grundram) / 100
        My.Forms.Form89.DataGridView1.Rows(93).Cells(3).Value = antalet_kombinationer_grundram - (vilket_index)
        My.Forms.Form89.DataGridView1.Rows(93).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - (vilket_index)) / antalet_kombinationer_grundram) / 100
        My.Forms.Form89.DataGridView1.Rows(93).Cells(5).Value = Int((10000 * (vilket_index / antalet_kombinationer_grundram_fast))) / 100


        ' Updated last so the percentages above still use the incoming count.
        antalet_kombinationer_grundram = vilket_index

        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Group 5 version of the difference filter, with limits at index 5 and results in row 94.
    ''' </summary>
    Sub Filtrera_etecken_poang_diff_grundram_e()

        Dim grund1, grund2 As Integer

        Dim forra_antalet_kombinationergrundram As Single
        Dim etabell_poangdiff_diff As Single

        Dim vilket_index As Single

        forra_antalet_kombinationergrundram = antalet_kombinationer_grundram
        vilket_index = 0

        For j = 1 To forra_antalet_kombinationergrundram

            grund1 = 0
            grund2 = 0
            etabell_poangdiff_diff = 0

            For i = 1 To spelobjekt

                If Mid(filtreradenkelrad(j), i, 1) = "1" Then
                    grund1 = grund1 + (etabell_poangdiff_aktivtabell(i, 1, 5, 1))
                    grund2 = grund2 + (etabell_poangdiff_aktivtabell(i, 1, 5, 2))
                End If

                If Mid(filtreradenkelrad(j), i, 1) = "2" Then
                    grund1 = grund1 + (etabell_poangdiff_aktivtabell(i, 2, 5, 1))
                    grund2 = grund2 + (etabell_poangdiff_aktivtabell(i, 2, 5, 2))
                End If

                If Mid(filtreradenkelrad(j), i, 1) = "3" Then
                    grund1 = grund1 + (etabell_poangdiff_aktivtabell(i, 3, 5, 1))
                    grund2 = grund2 + (etabell_poangdiff_aktivtabell(i, 3, 5, 2))
                End If

                etabell_poangdiff_diff = grund1 - grund2

            Next i

            ' A row whose difference equals either limit is kept.
            If etabell_min_sft_poangdiff_grundrgam(5) <= etabell_poangdiff_diff And etabell_max_sft_poangdiff_grundrgam(5) >= etabell_poangdiff_diff Then

                vilket_index = vilket_index + 1

                filtreradenkelrad(vilket_index) = filtreradenkelrad(j)

            End If

        Next j

        ' Row 94 receives the statistics, with the same column layout as rows 92 and 93.
        DataGridView1.Rows(94).Cells(1).Value = vilket_index

        DataGridView1.Rows(94).Cells(2).Value = Int((10000 * vilket_index) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(94).Cells(3).Value = antalet_kombinationer_grundram - (vilket_index)
        DataGridView1.Rows(94).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - (vilket_index)) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(94).Cells(5).Value = Int((10000 * (vilket_index / antalet_kombinationer_grundram_fast))) / 100


        My.Forms.Form89.DataGridView1.Rows(94).Cells(1).Value = vilket_index

        My.Forms.Form89.DataGridView1.Rows(94).Cells(2).Value = Int((10000 * vilket_index) / antalet_kombinationer_grundram) / 100
        My.Forms.Form89.DataGridView1.Rows(94).Cells(3).Value = antalet_kombinationer_grundram - (vilket_index)
        My.Forms.Form89.DataGridView1.Rows(94).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - (vilket_index)) / antalet_kombinationer_grundram) / 100
        My.Forms.Form89.DataGridView1.Rows(94).Cells(5).Value = Int((10000 * (vilket_index / antalet_kombinationer_grundram_fast))) / 100


        ' A later filter reads this reduced count as its loop bound.
        antalet_kombinationer_grundram = vilket_index

        My.Application.DoEvents()

    End Sub


    ''' <summary>
    ''' Group 6 version, with sums from group 6, limits at index 6 and results in row 95.
    ''' </summary>
    Sub Filtrera_etecken_poang_diff_grundram_f()

        Dim grund1, grund2 As Integer

        Dim forra_antalet_kombinationergrundram As Single
        Dim etabell_poangdiff_diff As Single

        Dim vilket_index As Single

        forra_antalet_kombinationergrundram = antalet_kombinationer_grundram
        vilket_index = 0

        For j = 1 To forra_antalet_kombinationergrundram

            grund1 = 0
            grund2 = 0
            etabell_poangdiff_diff = 0

            ' Positions 1 to spelobjekt are read from every row string. If a string is shorter,
            ' Mid returns an empty string for the missing positions and they add nothing.
            For i = 1 To spelobjekt

                If Mid(filtreradenkelrad(j), i, 1) = "1" Then
                    grund1 = grund1 + (etabell_poangdiff_aktivtabell(i, 1, 6, 1))
                    grund2 = grund2 + (etabell_poangdiff_aktivtabell(i, 1, 6, 2))
                End If

                If Mid(filtreradenkelrad(j), i, 1) = "2" Then
                    grund1 = grund1 + (etabell_poangdiff_aktivtabell(i, 2, 6, 1))
                    grund2 = grund2 + (etabell_poangdiff_aktivtabell(i, 2, 6, 2))
                End If

                If Mid(filtreradenkelrad(j), i, 1) = "3" Then
                    grund1 = grund1 + (etabell_poangdiff_aktivtabell(i, 3, 6, 1))
                    grund2 = grund2 + (etabell_poangdiff_aktivtabell(i, 3, 6, 2))
                End If

                etabell_poangdiff_diff = grund1 - grund2

            Next i

            If etabell_min_sft_poangdiff_grundrgam(6) <= etabell_poangdiff_diff And etabell_max_sft_poangdiff_grundrgam(6) >= etabell_poangdiff_diff Then

                vilket_index = vilket_index + 1

                filtreradenkelrad(vilket_index) = filtreradenkelrad(j)

            End If

        Next j

        DataGridView1.Rows(95).Cells(1).Value = vilket_index

        ' Percent kept, truncated to two decimals. For 500 of 1200 this gives 4166.67, shown as
        ' 41.66.
        DataGridView1.Rows(95).Cells(2).Value = Int((10000 * vilket_index) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(95).Cells(3).Value = antalet_kombinationer_grundram - (vilket_index)
        DataGridView1.Rows(95).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - (vilket_index)) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(95).Cells(5).Value = Int((10000 * (vilket_index / antalet_kombinationer_grundram_fast))) / 100


        My.Forms.Form89.DataGridView1.Rows(95).Cells(1).Value = vilket_index

        My.Forms.Form89.DataGridView1.Rows(95).Cells(2).Value = Int((10000 * vilket_index) / antalet_kombinationer_grundram) / 100
        My.Forms.Form89.DataGridView1.Rows(95).Cells(3).Value = antalet_kombinationer_grundram - (vilket_index)
        My.Forms.Form89.DataGridView1.Rows(95).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - (vilket_index)) / antalet_kombinationer_grundram) / 100
        My.Forms.Form89.DataGridView1.Rows(95).Cells(5).Value = Int((10000 * (vilket_index / antalet_kombinationer_grundram_fast))) / 100


        antalet_kombinationer_grundram = vilket_index

        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Group 7 version, with limits at index 7 and results in row 96.
    ''' </summary>
    Sub Filtrera_etecken_poang_diff_grundram_g()

        Dim grund1, grund2 As Integer

        Dim forra_antalet_kombinationergrundram As Single
        Dim etabell_poangdiff_diff As Single

        Dim vilket_index As Single

        forra_antalet_kombinationergrundram = antalet_kombinationer_grundram
        vilket_index = 0

        For j = 1 To forra_antalet_kombinationergrundram

            grund1 = 0
            grund2 = 0
            etabell_poangdiff_diff = 0

            For i = 1 To spelobjekt

                If Mid(filtreradenkelrad(j), i, 1) = "1" Then
                    grund1 = grund1 + (etabell_poangdiff_aktivtabell(i, 1, 7, 1))
                    grund2 = grund2 + (etabell_poangdiff_aktivtabell(i, 1, 7, 2))
                End If

                If Mid(filtreradenkelrad(j), i, 1) = "2" Then
                    grund1 = grund1 + (etabell_poangdiff_aktivtabell(i, 2, 7, 1))
                    grund2 = grund2 + (etabell_poangdiff_aktivtabell(i, 2, 7, 2))
                End If

                If Mid(filtreradenkelrad(j), i, 1) = "3" Then
                    grund1 = grund1 + (etabell_poangdiff_aktivtabell(i, 3, 7, 1))
                    grund2 = grund2 + (etabell_poangdiff_aktivtabell(i, 3, 7, 2))
                End If

                etabell_poangdiff_diff = grund1 - grund2

            Next i

            ' If the group 7 minimum is above the maximum, no row can pass and the count drops to
            ' 0.
            If etabell_min_sft_poangdiff_grundrgam(7) <= etabell_poangdiff_diff And etabell_max_sft_poangdiff_grundrgam(7) >= etabell_poangdiff_diff Then

                vilket_index = vilket_index + 1

                filtreradenkelrad(vilket_index) = filtreradenkelrad(j)

            End If

        Next j

        DataGridView1.Rows(96).Cells(1).Value = vilket_index

        DataGridView1.Rows(96).Cells(2).Value = Int((10000 * vilket_index) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(96).Cells(3).Value = antalet_kombinationer_grundram - (vilket_index)
        DataGridView1.Rows(96).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - (vilket_index)) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(96).Cells(5).Value = Int((10000 * (vilket_index / antalet_kombinationer_grundram_fast))) / 100


        My.Forms.Form89.DataGridView1.Rows(96).Cells(1).Value = vilket_index

        My.Forms.Form89.DataGridView1.Rows(96).Cells(2).Value = Int((10000 * vilket_index) / antalet_kombinationer_grundram) / 100
        My.Forms.Form89.DataGridView1.Rows(96).Cells(3).Value = antalet_kombinationer_grundram - (vilket_index)
        My.Forms.Form89.DataGridView1.Rows(96).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - (vilket_index)) / antalet_kombinationer_grundram) / 100
        My.Forms.Form89.DataGridView1.Rows(96).Cells(5).Value = Int((10000 * (vilket_index / antalet_kombinationer_grundram_fast))) / 100


        ' If no row passed this becomes 0, and a later routine then runs its row loop zero times.
        antalet_kombinationer_grundram = vilket_index

        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Group 8 version, with limits at index 8 and results in row 97, the last row these difference
    ''' filters use.
    ''' </summary>
    Sub Filtrera_etecken_poang_diff_grundram_h()

        Dim grund1, grund2 As Integer

        Dim forra_antalet_kombinationergrundram As Single
        Dim etabell_poangdiff_diff As Single

        Dim vilket_index As Single

        forra_antalet_kombinationergrundram = antalet_kombinationer_grundram
        vilket_index = 0

        For j = 1 To forra_antalet_kombinationergrundram

            grund1 = 0
            grund2 = 0
            etabell_poangdiff_diff = 0

            For i = 1 To spelobjekt

                If Mid(filtreradenkelrad(j), i, 1) = "1" Then
                    grund1 = grund1 + (etabell_poangdiff_aktivtabell(i, 1, 8, 1))
                    grund2 = grund2 + (etabell_poangdiff_aktivtabell(i, 1, 8, 2))
                End If

                If Mid(filtreradenkelrad(j), i, 1) = "2" Then
                    grund1 = grund1 + (etabell_poangdiff_aktivtabell(i, 2, 8, 1))
                    grund2 = grund2 + (etabell_poangdiff_aktivtabell(i, 2, 8, 2))
                End If

                If Mid(filtreradenkelrad(j), i, 1) = "3" Then
                    grund1 = grund1 + (etabell_poangdiff_aktivtabell(i, 3, 8, 1))
                    grund2 = grund2 + (etabell_poangdiff_aktivtabell(i, 3, 8, 2))
                End If

                ' Difference of the two sums. For a row of three positions adding (4,1), (2,3) and
                ' (5,5), it is 11 - 9 = 2.
                etabell_poangdiff_diff = grund1 - grund2

            Next i

            If etabell_min_sft_poangdiff_grundrgam(8) <= etabell_poangdiff_diff And etabell_max_sft_poangdiff_grundrgam(8) >= etabell_poangdiff_diff Then

                vilket_index = vilket_index + 1

                filtreradenkelrad(vilket_index) = filtreradenkelrad(j)

            End If

        Next j

        DataGridView1.Rows(97).Cells(1).Value = vilket_index

        DataGridView1.Rows(97).Cells(2).Value = Int((10000 * vilket_index) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(97).Cells(3).Value = antalet_kombinationer_grundram - (vilket_index)
        DataGridView1.Rows(97).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - (vilket_index)) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(97).Cells(5).Value = Int((10000 * (vilket_index / antalet_kombinationer_grundram_fast))) / 100


        My.Forms.Form89.DataGridView1.Rows(97).Cells(1).Value = vilket_index

        My.Forms.Form89.DataGridView1.Rows(97).Cells(2).Value = Int((10000 * vilket_index) / antalet_kombinationer_grundram) / 100
        My.Forms.Form89.DataGridView1.Rows(97).Cells(3).Value = antalet_kombinationer_grundram - (vilket_index)
        My.Forms.Form89.DataGridView1.Rows(97).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - (vilket_index)) / antalet_kombinationer_grundram) / 100
        My.Forms.Form89.DataGridView1.Rows(97).Cells(5).Value = Int((10000 * (vilket_index / antalet_kombinationer_grundram_fast))) / 100


        ' The survivor count replaces the incoming count.
        antalet_kombinationer_grundram = vilket_index

        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Filters rows on a single total instead of a difference. Each position adds
    ''' etabell_poang_aktivtabell for its outcome under index 1, and the total must lie within
    ''' etabell_min_sft_poang_grundrgam(1) and etabell_max_sft_poang_grundrgam(1) inclusive.
    ''' Survivors are packed forward as in the difference filters, and the results go to row 82 of
    ''' both grids.
    ''' </summary>
    Sub Filtrera_etecken_poang_tal_grundram_a()

        ' Running total of one row's points, reset for each row.
        Dim grund As Integer
        Dim forra_antalet_kombinationergrundram As Single

        Dim vilket_index As Single

        forra_antalet_kombinationergrundram = antalet_kombinationer_grundram
        vilket_index = 0

        For j = 1 To forra_antalet_kombinationergrundram
            grund = 0
            For i = 1 To spelobjekt

                ' The outcome character at position i selects the second index; characters other
                ' than 1, 2 and 3 add nothing.
                If Mid(filtreradenkelrad(j), i, 1) = "1" Then
                    grund = grund + (etabell_poang_aktivtabell(i, 1, 1))
                End If

                If Mid(filtreradenkelrad(j), i, 1) = "2" Then
                    grund = grund + (etabell_poang_aktivtabell(i, 2, 1))
                End If

                If Mid(filtreradenkelrad(j), i, 1) = "3" Then
                    grund = grund + (etabell_poang_aktivtabell(i, 3, 1))
                End If

            Next i

            ' With limits 10 and 20, a row totalling 20 stays and one totalling 21 is removed.
            If etabell_min_sft_poang_grundrgam(1) <= grund And etabell_max_sft_poang_grundrgam(1) >= grund Then
                vilket_index = vilket_index + 1
                ' Same in-place compaction as the difference filters: the write slot never passes
                ' the read slot.
                filtreradenkelrad(vilket_index) = filtreradenkelrad(j)
            End If

        Next j

        ' Row 82 gets the results of this total filter, with cells 1 to 5 in the same layout as
        ' rows 92 to 97.
        DataGridView1.Rows(82).Cells(1).Value = vilket_index

        DataGridView1.Rows(82).Cells(2).Value = Int((10000 * vilket_index) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(82).Cells(3).Value = antalet_kombinationer_grundram - (vilket_index)
        DataGridView1.Rows(82).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - (vilket_index)) / antalet_kombinationer_grundram) / 100
        ' Cell 5 compares the kept count with antalet_kombinationer_grundram_fast, not with the
        ' count that entered.
        DataGridView1.Rows(82).Cells(5).Value = Int((10000 * (vilket_index / antalet_kombinationer_grundram_fast))) / 100


        My.Forms.Form89.DataGridView1.Rows(82).Cells(1).Value = vilket_index

        My.Forms.Form89.DataGridView1.Rows(82).Cells(2).Value = Int((10000 * vilket_index) / antalet_kombinationer_grundram) / 100
        My.Forms.Form89.DataGridView1.Rows(82).Cells(3).Value = antalet_kombinationer_grundram - (vilket_index)
        My.Forms.Form89.DataGridView1.Rows(82).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - (vilket_index)) / antalet_kombinationer_grundram) / 100
        My.Forms.Form89.DataGridView1.Rows(82).Cells(5).Value = Int((10000 * (vilket_index / antalet_kombinationer_grundram_fast))) / 100


        ' Overwritten only after both grids are filled, because the percentage cells divide by the
        ' incoming count.
        antalet_kombinationer_grundram = vilket_index

        ' Lets pending window messages run before returning.
        My.Application.DoEvents()

    End Sub

End Class
