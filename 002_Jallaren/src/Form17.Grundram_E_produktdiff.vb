Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filters the first antalet_kombinationer_grundram entries of the shared filtreradenkelrad
    ''' array in place, using slice 6 of etabell_produkt_aktivtabell and bounds index 6, then
    ''' reports into grid row 135. Kept rows are packed to the front of the array and the count is
    ''' shrunk. Calling several of these passes in turn therefore applies their bands cumulatively,
    ''' each to the survivors of the previous one.
    ''' </summary>
    Sub Filtrera_produktdifferens_grundram_f()
        Dim aktuell_rad_produkt, aktuell_rad_min_sft As Single
        ' Counts the kept rows and also serves as the write index while the array is compacted.
        Dim referenstabellnr As Single = 0
        ' Only the first antalet_kombinationer_grundram entries are read. Entries past that point
        ' are leftovers from earlier passes and are ignored.
        For i = 1 To antalet_kombinationer_grundram
            ' Both products restart at 1 for every row, so nothing carries over from the previous
            ' row.
            aktuell_rad_produkt = 1
            aktuell_rad_min_sft = 1 'halveras ej
            ' Position j of the row string is read as game j. Its sign 1, 2 or 3 picks a factor
            ' from the last-index-1 table for the row product and from the last-index-2 table for
            ' the reference product. Any other character leaves both products unchanged, acting as
            ' a factor of 1.
            For j = 1 To spelobjekt
                ' Example for a three-game row "132": product = t(1,1)·t(2,3)·t(3,2), with all
                ' three factors taken from slice 6 and last index 1.
                If Mid(filtreradenkelrad(i), j, 1) = "1" Then aktuell_rad_produkt = aktuell_rad_produkt * etabell_produkt_aktivtabell(j, 1, 6, 1)
                If Mid(filtreradenkelrad(i), j, 1) = "2" Then aktuell_rad_produkt = aktuell_rad_produkt * etabell_produkt_aktivtabell(j, 2, 6, 1)
                If Mid(filtreradenkelrad(i), j, 1) = "3" Then aktuell_rad_produkt = aktuell_rad_produkt * etabell_produkt_aktivtabell(j, 3, 6, 1)
                If Mid(filtreradenkelrad(i), j, 1) = "1" Then aktuell_rad_min_sft = aktuell_rad_min_sft * etabell_produkt_aktivtabell(j, 1, 6, 2)
                If Mid(filtreradenkelrad(i), j, 1) = "2" Then aktuell_rad_min_sft = aktuell_rad_min_sft * etabell_produkt_aktivtabell(j, 2, 6, 2)
                If Mid(filtreradenkelrad(i), j, 1) = "3" Then aktuell_rad_min_sft = aktuell_rad_min_sft * etabell_produkt_aktivtabell(j, 3, 6, 2)
            Next
            ' A row is kept only if its product, as a percentage of the reference product, lies
            ' strictly above the lower bound and strictly below the upper bound plus one. Example:
            ' products 0.02 and 0.025 give 80. With bounds 70 and 90 the test is 70 < 80 < 91, so
            ' the row is kept; 90.5 also passes, while exactly 70 fails. A zero reference product
            ' makes the Single division infinite or NaN, and either value fails the test, so such
            ' a row is dropped.
            If etabell_min_sft_produkt_grundrgam(6) < aktuell_rad_produkt / aktuell_rad_min_sft * 100 And etabell_max_sft_produkt_grundrgam(6) + 1 > aktuell_rad_produkt / aktuell_rad_min_sft * 100 Then
                ' The counter never exceeds i, so writing at index referenstabellnr only
                ' overwrites entries that have already been examined. Kept rows also keep their
                ' original order.
                referenstabellnr += 1
                filtreradenkelrad(referenstabellnr) = filtreradenkelrad(i)
            End If
        Next i
        ' Cell 1 is the kept count and cell 2 the kept percentage of this pass's input. Cell 3 is
        ' the removed count, cell 4 the removed percentage, and cell 5 the kept count as a
        ' percentage of antalet_kombinationer_grundram_fast. Percentages are truncated to two
        ' decimals, not rounded: 2 kept of 3 gives Int(6666.67)/100 = 66.66.
        DataGridView1.Rows.Item(135).Cells(1).Value = referenstabellnr 'grundram
        DataGridView1.Rows.Item(135).Cells(2).Value = Int(10000 * referenstabellnr / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(135).Cells(3).Value = antalet_kombinationer_grundram - referenstabellnr
        DataGridView1.Rows.Item(135).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - referenstabellnr) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(135).Cells(5).Value = Int(10000 * (referenstabellnr / antalet_kombinationer_grundram_fast)) / 100
        ' Form89's default instance gets the same five values in the same row.
        Form89.DataGridView1.Rows.Item(135).Cells(1).Value = referenstabellnr 'grundram
        Form89.DataGridView1.Rows.Item(135).Cells(2).Value = Int(10000 * referenstabellnr / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(135).Cells(3).Value = antalet_kombinationer_grundram - referenstabellnr
        Form89.DataGridView1.Rows.Item(135).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - referenstabellnr) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(135).Cells(5).Value = Int(10000 * (referenstabellnr / antalet_kombinationer_grundram_fast)) / 100
        ' The count is reduced only after the statistics, because they divide by the pre-filter
        ' count. Moving this line up would make every percentage relative to the kept rows
        ' instead. If the count was zero on entry, the loop does not run and those divisions are 0
        ' by 0.
        antalet_kombinationer_grundram = referenstabellnr
        ' Processes pending window messages so both grids can repaint before the caller starts the
        ' next pass.
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Same pass as Filtrera_produktdifferens_grundram_f, but it reads table slice 5, compares
    ''' against bounds index 5 and reports into grid row 134.
    ''' </summary>
    Sub Filtrera_produktdifferens_grundram_e()
        Dim aktuell_rad_produkt, aktuell_rad_min_sft As Single
        Dim referenstabellnr As Single = 0
        For i = 1 To antalet_kombinationer_grundram
            aktuell_rad_produkt = 1
            aktuell_rad_min_sft = 1 'halveras ej
            ' Each game multiplies in exactly one factor pair when its character is 1, 2 or 3. A
            ' row's products therefore depend only on its own signs and slice 5 of the table.
            For j = 1 To spelobjekt
                If Mid(filtreradenkelrad(i), j, 1) = "1" Then aktuell_rad_produkt = aktuell_rad_produkt * etabell_produkt_aktivtabell(j, 1, 5, 1)
                If Mid(filtreradenkelrad(i), j, 1) = "2" Then aktuell_rad_produkt = aktuell_rad_produkt * etabell_produkt_aktivtabell(j, 2, 5, 1)
                If Mid(filtreradenkelrad(i), j, 1) = "3" Then aktuell_rad_produkt = aktuell_rad_produkt * etabell_produkt_aktivtabell(j, 3, 5, 1)
                If Mid(filtreradenkelrad(i), j, 1) = "1" Then aktuell_rad_min_sft = aktuell_rad_min_sft * etabell_produkt_aktivtabell(j, 1, 5, 2)
                If Mid(filtreradenkelrad(i), j, 1) = "2" Then aktuell_rad_min_sft = aktuell_rad_min_sft * etabell_produkt_aktivtabell(j, 2, 5, 2)
                If Mid(filtreradenkelrad(i), j, 1) = "3" Then aktuell_rad_min_sft = aktuell_rad_min_sft * etabell_produkt_aktivtabell(j, 3, 5, 2)
            Next
            ' Kept when bound(5) < ratio < bound(5) + 1 on the upper side. With bounds 100 and
            ' 120, a ratio of 120.9 passes, while 100 and 121 both fail.
            If etabell_min_sft_produkt_grundrgam(5) < aktuell_rad_produkt / aktuell_rad_min_sft * 100 And etabell_max_sft_produkt_grundrgam(5) + 1 > aktuell_rad_produkt / aktuell_rad_min_sft * 100 Then
                referenstabellnr += 1
                ' Compacts in place; the entry at index i stays as a stale duplicate if i is
                ' larger than the new count.
                filtreradenkelrad(referenstabellnr) = filtreradenkelrad(i)
            End If
        Next i
        ' Row 134 takes this pass's counts, all relative to the count as it stood before the
        ' filter.
        DataGridView1.Rows.Item(134).Cells(1).Value = referenstabellnr 'grundram
        DataGridView1.Rows.Item(134).Cells(2).Value = Int(10000 * referenstabellnr / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(134).Cells(3).Value = antalet_kombinationer_grundram - referenstabellnr
        DataGridView1.Rows.Item(134).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - referenstabellnr) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(134).Cells(5).Value = Int(10000 * (referenstabellnr / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows.Item(134).Cells(1).Value = referenstabellnr 'grundram
        Form89.DataGridView1.Rows.Item(134).Cells(2).Value = Int(10000 * referenstabellnr / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(134).Cells(3).Value = antalet_kombinationer_grundram - referenstabellnr
        Form89.DataGridView1.Rows.Item(134).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - referenstabellnr) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(134).Cells(5).Value = Int(10000 * (referenstabellnr / antalet_kombinationer_grundram_fast)) / 100
        ' Later passes see only the rows this pass kept.
        antalet_kombinationer_grundram = referenstabellnr
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Same pass with table slice 4, bounds index 4 and grid row 133.
    ''' </summary>
    Sub Filtrera_produktdifferens_grundram_d()
        Dim aktuell_rad_produkt, aktuell_rad_min_sft As Single
        Dim referenstabellnr As Single = 0
        For i = 1 To antalet_kombinationer_grundram
            aktuell_rad_produkt = 1
            aktuell_rad_min_sft = 1 'halveras ej
            ' The row string is assumed to hold one sign per game for spelobjekt games. Positions
            ' past its end add no factor.
            For j = 1 To spelobjekt
                If Mid(filtreradenkelrad(i), j, 1) = "1" Then aktuell_rad_produkt = aktuell_rad_produkt * etabell_produkt_aktivtabell(j, 1, 4, 1)
                If Mid(filtreradenkelrad(i), j, 1) = "2" Then aktuell_rad_produkt = aktuell_rad_produkt * etabell_produkt_aktivtabell(j, 2, 4, 1)
                If Mid(filtreradenkelrad(i), j, 1) = "3" Then aktuell_rad_produkt = aktuell_rad_produkt * etabell_produkt_aktivtabell(j, 3, 4, 1)
                If Mid(filtreradenkelrad(i), j, 1) = "1" Then aktuell_rad_min_sft = aktuell_rad_min_sft * etabell_produkt_aktivtabell(j, 1, 4, 2)
                If Mid(filtreradenkelrad(i), j, 1) = "2" Then aktuell_rad_min_sft = aktuell_rad_min_sft * etabell_produkt_aktivtabell(j, 2, 4, 2)
                If Mid(filtreradenkelrad(i), j, 1) = "3" Then aktuell_rad_min_sft = aktuell_rad_min_sft * etabell_produkt_aktivtabell(j, 3, 4, 2)
            Next
            ' The ratio is computed twice per row from the same two products, so both comparisons
            ' use the same value.
            If etabell_min_sft_produkt_grundrgam(4) < aktuell_rad_produkt / aktuell_rad_min_sft * 100 And etabell_max_sft_produkt_grundrgam(4) + 1 > aktuell_rad_produkt / aktuell_rad_min_sft * 100 Then
                referenstabellnr += 1
                filtreradenkelrad(referenstabellnr) = filtreradenkelrad(i)
            End If
        Next i
        ' If every row passes, cell 3 and cell 4 are 0 and cell 2 is 100.
        DataGridView1.Rows.Item(133).Cells(1).Value = referenstabellnr 'grundram
        DataGridView1.Rows.Item(133).Cells(2).Value = Int(10000 * referenstabellnr / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(133).Cells(3).Value = antalet_kombinationer_grundram - referenstabellnr
        DataGridView1.Rows.Item(133).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - referenstabellnr) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(133).Cells(5).Value = Int(10000 * (referenstabellnr / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows.Item(133).Cells(1).Value = referenstabellnr 'grundram
        Form89.DataGridView1.Rows.Item(133).Cells(2).Value = Int(10000 * referenstabellnr / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(133).Cells(3).Value = antalet_kombinationer_grundram - referenstabellnr
        Form89.DataGridView1.Rows.Item(133).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - referenstabellnr) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(133).Cells(5).Value = Int(10000 * (referenstabellnr / antalet_kombinationer_grundram_fast)) / 100
        ' Shrinks the shared count that the next pass uses as its loop bound.
        antalet_kombinationer_grundram = referenstabellnr
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Same pass with table slice 3, bounds index 3 and grid row 132.
    ''' </summary>
    Sub Filtrera_produktdifferens_grundram_c()
        Dim aktuell_rad_produkt, aktuell_rad_min_sft As Single
        Dim referenstabellnr As Single = 0
        For i = 1 To antalet_kombinationer_grundram
            aktuell_rad_produkt = 1
            ' The reference product accumulates in parallel with the row product over the same
            ' characters, so their ratio compares the row against its own reference.
            aktuell_rad_min_sft = 1 'halveras ej
            For j = 1 To spelobjekt
                If Mid(filtreradenkelrad(i), j, 1) = "1" Then aktuell_rad_produkt = aktuell_rad_produkt * etabell_produkt_aktivtabell(j, 1, 3, 1)
                If Mid(filtreradenkelrad(i), j, 1) = "2" Then aktuell_rad_produkt = aktuell_rad_produkt * etabell_produkt_aktivtabell(j, 2, 3, 1)
                If Mid(filtreradenkelrad(i), j, 1) = "3" Then aktuell_rad_produkt = aktuell_rad_produkt * etabell_produkt_aktivtabell(j, 3, 3, 1)
                If Mid(filtreradenkelrad(i), j, 1) = "1" Then aktuell_rad_min_sft = aktuell_rad_min_sft * etabell_produkt_aktivtabell(j, 1, 3, 2)
                If Mid(filtreradenkelrad(i), j, 1) = "2" Then aktuell_rad_min_sft = aktuell_rad_min_sft * etabell_produkt_aktivtabell(j, 2, 3, 2)
                If Mid(filtreradenkelrad(i), j, 1) = "3" Then aktuell_rad_min_sft = aktuell_rad_min_sft * etabell_produkt_aktivtabell(j, 3, 3, 2)
            Next
            ' Example with bounds 50 and 60: a ratio of 60.5 is kept because of the added one, but
            ' 50.0 is dropped because the lower test is strict.
            If etabell_min_sft_produkt_grundrgam(3) < aktuell_rad_produkt / aktuell_rad_min_sft * 100 And etabell_max_sft_produkt_grundrgam(3) + 1 > aktuell_rad_produkt / aktuell_rad_min_sft * 100 Then
                referenstabellnr += 1
                filtreradenkelrad(referenstabellnr) = filtreradenkelrad(i)
            End If
        Next i
        ' The five cells follow the same layout as the other passes, here in row 132.
        DataGridView1.Rows.Item(132).Cells(1).Value = referenstabellnr 'grundram
        DataGridView1.Rows.Item(132).Cells(2).Value = Int(10000 * referenstabellnr / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(132).Cells(3).Value = antalet_kombinationer_grundram - referenstabellnr
        DataGridView1.Rows.Item(132).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - referenstabellnr) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(132).Cells(5).Value = Int(10000 * (referenstabellnr / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows.Item(132).Cells(1).Value = referenstabellnr 'grundram
        Form89.DataGridView1.Rows.Item(132).Cells(2).Value = Int(10000 * referenstabellnr / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(132).Cells(3).Value = antalet_kombinationer_grundram - referenstabellnr
        Form89.DataGridView1.Rows.Item(132).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - referenstabellnr) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(132).Cells(5).Value = Int(10000 * (referenstabellnr / antalet_kombinationer_grundram_fast)) / 100
        ' After this line the count equals the number of rows now at the front of
        ' filtreradenkelrad.
        antalet_kombinationer_grundram = referenstabellnr
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Same pass with table slice 2, bounds index 2 and grid row 131.
    ''' </summary>
    Sub Filtrera_produktdifferens_grundram_b()
        Dim aktuell_rad_produkt, aktuell_rad_min_sft As Single
        Dim referenstabellnr As Single = 0
        For i = 1 To antalet_kombinationer_grundram
            aktuell_rad_produkt = 1
            aktuell_rad_min_sft = 1 'halveras ej
            ' Example: a game whose character is 2 multiplies the row product by t(j,2,2,1) and
            ' the reference product by t(j,2,2,2).
            For j = 1 To spelobjekt
                If Mid(filtreradenkelrad(i), j, 1) = "1" Then aktuell_rad_produkt = aktuell_rad_produkt * etabell_produkt_aktivtabell(j, 1, 2, 1)
                If Mid(filtreradenkelrad(i), j, 1) = "2" Then aktuell_rad_produkt = aktuell_rad_produkt * etabell_produkt_aktivtabell(j, 2, 2, 1)
                If Mid(filtreradenkelrad(i), j, 1) = "3" Then aktuell_rad_produkt = aktuell_rad_produkt * etabell_produkt_aktivtabell(j, 3, 2, 1)
                If Mid(filtreradenkelrad(i), j, 1) = "1" Then aktuell_rad_min_sft = aktuell_rad_min_sft * etabell_produkt_aktivtabell(j, 1, 2, 2)
                If Mid(filtreradenkelrad(i), j, 1) = "2" Then aktuell_rad_min_sft = aktuell_rad_min_sft * etabell_produkt_aktivtabell(j, 2, 2, 2)
                If Mid(filtreradenkelrad(i), j, 1) = "3" Then aktuell_rad_min_sft = aktuell_rad_min_sft * etabell_produkt_aktivtabell(j, 3, 2, 2)
            Next
            ' A row whose reference product is zero never passes this test.
            If etabell_min_sft_produkt_grundrgam(2) < aktuell_rad_produkt / aktuell_rad_min_sft * 100 And etabell_max_sft_produkt_grundrgam(2) + 1 > aktuell_rad_produkt / aktuell_rad_min_sft * 100 Then
                referenstabellnr += 1
                filtreradenkelrad(referenstabellnr) = filtreradenkelrad(i)
            End If
        Next i
        ' Cell 5 divides by antalet_kombinationer_grundram_fast, which this pass never changes.
        ' Repeated passes therefore keep showing the share of that fixed total.
        DataGridView1.Rows.Item(131).Cells(1).Value = referenstabellnr 'grundram
        DataGridView1.Rows.Item(131).Cells(2).Value = Int(10000 * referenstabellnr / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(131).Cells(3).Value = antalet_kombinationer_grundram - referenstabellnr
        DataGridView1.Rows.Item(131).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - referenstabellnr) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(131).Cells(5).Value = Int(10000 * (referenstabellnr / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows.Item(131).Cells(1).Value = referenstabellnr 'grundram
        Form89.DataGridView1.Rows.Item(131).Cells(2).Value = Int(10000 * referenstabellnr / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(131).Cells(3).Value = antalet_kombinationer_grundram - referenstabellnr
        Form89.DataGridView1.Rows.Item(131).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - referenstabellnr) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(131).Cells(5).Value = Int(10000 * (referenstabellnr / antalet_kombinationer_grundram_fast)) / 100
        ' The count is updated only after both grids have been written, so the percentages refer
        ' to the input size.
        antalet_kombinationer_grundram = referenstabellnr
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Same pass with table slice 1, bounds index 1 and grid row 130.
    ''' </summary>
    Sub Filtrera_produktdifferens_grundram_a()
        Dim aktuell_rad_produkt, aktuell_rad_min_sft As Single
        Dim referenstabellnr As Single = 0
        For i = 1 To antalet_kombinationer_grundram
            aktuell_rad_produkt = 1
            aktuell_rad_min_sft = 1 'halveras ej
            For j = 1 To spelobjekt
                ' Characters are compared as strings, so only the exact characters 1, 2 and 3
                ' contribute factors.
                If Mid(filtreradenkelrad(i), j, 1) = "1" Then aktuell_rad_produkt = aktuell_rad_produkt * etabell_produkt_aktivtabell(j, 1, 1, 1)
                If Mid(filtreradenkelrad(i), j, 1) = "2" Then aktuell_rad_produkt = aktuell_rad_produkt * etabell_produkt_aktivtabell(j, 2, 1, 1)
                If Mid(filtreradenkelrad(i), j, 1) = "3" Then aktuell_rad_produkt = aktuell_rad_produkt * etabell_produkt_aktivtabell(j, 3, 1, 1)
                If Mid(filtreradenkelrad(i), j, 1) = "1" Then aktuell_rad_min_sft = aktuell_rad_min_sft * etabell_produkt_aktivtabell(j, 1, 1, 2)
                If Mid(filtreradenkelrad(i), j, 1) = "2" Then aktuell_rad_min_sft = aktuell_rad_min_sft * etabell_produkt_aktivtabell(j, 2, 1, 2)
                If Mid(filtreradenkelrad(i), j, 1) = "3" Then aktuell_rad_min_sft = aktuell_rad_min_sft * etabell_produkt_aktivtabell(j, 3, 1, 2)
            Next
            ' With bounds 80 and 80, any ratio strictly between 80 and 81 is kept.
            If etabell_min_sft_produkt_grundrgam(1) < aktuell_rad_produkt / aktuell_rad_min_sft * 100 And etabell_max_sft_produkt_grundrgam(1) + 1 > aktuell_rad_produkt / aktuell_rad_min_sft * 100 Then
                referenstabellnr += 1
                filtreradenkelrad(referenstabellnr) = filtreradenkelrad(i)
            End If
        Next i
        ' Row 130 takes this pass's counts. Cell 2 and cell 4 sum to at most 100 because each is
        ' truncated separately: 1 of 3 gives 33.33 and 66.66.
        DataGridView1.Rows.Item(130).Cells(1).Value = referenstabellnr 'grundram
        DataGridView1.Rows.Item(130).Cells(2).Value = Int(10000 * referenstabellnr / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(130).Cells(3).Value = antalet_kombinationer_grundram - referenstabellnr
        DataGridView1.Rows.Item(130).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - referenstabellnr) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(130).Cells(5).Value = Int(10000 * (referenstabellnr / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows.Item(130).Cells(1).Value = referenstabellnr 'grundram
        Form89.DataGridView1.Rows.Item(130).Cells(2).Value = Int(10000 * referenstabellnr / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(130).Cells(3).Value = antalet_kombinationer_grundram - referenstabellnr
        Form89.DataGridView1.Rows.Item(130).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - referenstabellnr) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(130).Cells(5).Value = Int(10000 * (referenstabellnr / antalet_kombinationer_grundram_fast)) / 100
        ' Passes a smaller count to whatever filter runs next.
        antalet_kombinationer_grundram = referenstabellnr
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' When grundramsreduceringklar is True, this marks Form2.Button6 and Button78, clears Button80
    ''' and Button79, and resets utgangsramsreduceringklar to False, so Kan_reducera_utgangsram acts
    ''' again on its next call. Otherwise it only highlights Button80 and Button79 and leaves both
    ''' flags unchanged.
    ''' </summary>
    Sub Kan_reducera_grundram()
        If grundramsreduceringklar = True Then
            Form2.Button6.BackColor = Color.GreenYellow 'kan använda grundram igen
            Button78.BackColor = Color.GreenYellow
            Button80.BackColor = Color.White
            Button79.BackColor = Color.White
            ' Re-arms Kan_reducera_utgangsram, which does nothing while this flag is True.
            utgangsramsreduceringklar = False
            Exit Sub
        Else
            ' This branch changes no flag, so repeated calls while grundramsreduceringklar is
            ' False only repaint the same two buttons.
            Button80.BackColor = Color.GreenYellow
            Button79.BackColor = Color.GreenYellow
        End If
    End Sub
    ''' <summary>
    ''' Acts only while utgangsramsreduceringklar is False and then sets it True, so later calls do
    ''' nothing until Kan_reducera_grundram resets it. Button79 and Button78 are not touched here.
    ''' </summary>
    Sub Kan_reducera_utgangsram()
        If utgangsramsreduceringklar = False Then
            Form2.Button6.BackColor = Color.GreenYellow 'kan använda grundram igen
            Button80.BackColor = Color.GreenYellow 'Kan inte bygga completta grundramen...
            ' Setting the flag after recolouring makes this a one-shot until the flag is cleared
            ' elsewhere.
            utgangsramsreduceringklar = True
        End If
    End Sub

End Class
