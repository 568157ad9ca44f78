Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps only the rows whose number of exact pairs of the digit 3 gets True from
    ''' antaltvaor_dubletter_grundram, moves them to the front of filtreradenkelrad and reports the
    ''' outcome in row 19 of both result grids. It reads the current row count from
    ''' antalet_kombinationer_grundram and leaves the new count there, so each filter in this class
    ''' works only on what earlier filters kept.
    ''' </summary>
    Public Sub Filtrera_antal_tvaor_dubletter_grundram()

        Dim n As Single = 0
        Dim ibravarde As String
        Dim antalmatryttja As Byte
        Dim antalraknatutdel As Single
        ' The row count is copied before the loop. The shared count is rewritten only after the
        ' statistics below, so both the loop and the percentages see the total from before this
        ' filter.
        Dim antalfasta As Single = antalet_kombinationer_grundram
        For n = 1 To antalfasta

            ' The dashes at both ends give the first and last outcomes a dash on each side, so a
            ' pair at either end of the row can still match the "-33-" pattern.
            ibravarde = "-" & filtreradenkelrad(n) & "-"
            StrRep("1", "-", ibravarde)
            StrRep("2", "-", ibravarde)
            StrRep("4", "-", ibravarde)
            ' Example, if StrRep turns each listed digit into a dash: row 1332 becomes -1332- and
            ' then --33--, which holds one "-33-". Row 3332 becomes -333--, where no two 3s have a
            ' dash on both sides, so a run of three is not counted as a pair.
            antalmatryttja = StrCount(ibravarde, "-33-")

            ' The row survives only when antaltvaor_dubletter_grundram gives True for its pair
            ' count, so the counts that are allowed are the ones that setting marks True.
            If antaltvaor_dubletter_grundram(antalmatryttja) = True Then
                antalraknatutdel = antalraknatutdel + 1
                ' The write index antalraknatutdel rises at most once per row read, so it is never
                ' ahead of n. Copying kept rows forward therefore never overwrites a row that has
                ' not been read yet, and kept rows keep their order. Slots past the new count
                ' still hold old rows.
                filtreradenkelrad(antalraknatutdel) = filtreradenkelrad(n)
            End If
        Next

        ' Row 19 of this form's grid gets the result. Column 1 is the kept rows, 2 the kept
        ' percentage of the rows this filter started with, 3 the removed rows, 4 the removed
        ' percentage and 5 the kept percentage of antalet_kombinationer_grundram_fast.
        DataGridView1.Rows(19).Cells(1).Value = antalraknatutdel
        ' Percentages are cut off at two decimals, not rounded. With 1234 kept of 5000,
        ' Int(2468.0)/100 gives 24.68; with 2 kept of 3, Int(6666.67)/100 gives 66.66. These lines
        ' must run before antalet_kombinationer_grundram is overwritten, because they divide by
        ' the count from before the filter.
        DataGridView1.Rows(19).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(19).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        DataGridView1.Rows(19).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        ' This ratio uses antalet_kombinationer_grundram_fast, which nothing here changes. Across
        ' chained filters it shows how much remains of that fixed total, while columns 2 and 4
        ' show only this step.
        DataGridView1.Rows(19).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        ' The same figures go to the matching row of Form89's grid, so both tables show the
        ' result.
        Form89.DataGridView1.Rows(19).Cells(1).Value = antalraknatutdel
        Form89.DataGridView1.Rows(19).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(19).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        Form89.DataGridView1.Rows(19).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(19).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        ' From here on the shared count is the kept count, so the next filter scans only the
        ' compacted front of filtreradenkelrad.
        antalet_kombinationer_grundram = antalraknatutdel
        ' Lets pending window messages run so both grids can repaint before the caller starts the
        ' next filter.
        My.Application.DoEvents()

    End Sub


    ''' <summary>
    ''' Uses the same compaction and reporting as the pair filter, but counts lone 1s and writes to
    ''' grid row 12. Example, if digits 2, 3 and 4 become dashes: 2132 gives --1---, which holds one
    ''' "-1-". 1123 gives -11---, which holds none, because a 1 next to another 1 does not have a
    ''' dash on both sides.
    ''' </summary>
    Public Sub Filtrera_antal_ettor_singlar_grundram()

        Dim n As Single = 0
        Dim ibravarde As String
        Dim antalmatryttja As Byte
        Dim antalraknatutdel As Single
        Dim antalfasta As Single = antalet_kombinationer_grundram
        For n = 1 To antalfasta

            ibravarde = "-" & filtreradenkelrad(n) & "-"
            StrRep("2", "-", ibravarde)
            StrRep("3", "-", ibravarde)
            StrRep("4", "-", ibravarde)
            antalmatryttja = StrCount(ibravarde, "-1-")

            ' Kept when antalettor_singlar_grundram gives True for this count of lone 1s.
            If antalettor_singlar_grundram(antalmatryttja) = True Then
                antalraknatutdel = antalraknatutdel + 1
                filtreradenkelrad(antalraknatutdel) = filtreradenkelrad(n)
            End If
        Next

        DataGridView1.Rows(12).Cells(1).Value = antalraknatutdel
        DataGridView1.Rows(12).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(12).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        DataGridView1.Rows(12).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(12).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        Form89.DataGridView1.Rows(12).Cells(1).Value = antalraknatutdel
        Form89.DataGridView1.Rows(12).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(12).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        Form89.DataGridView1.Rows(12).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(12).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        antalet_kombinationer_grundram = antalraknatutdel
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Counts lone 2s and reports in grid row 13. The digits 1, 3 and 4 are cleared before "-2-" is
    ''' counted.
    ''' </summary>
    Public Sub Filtrera_antal_kryss_singlar_grundram()

        Dim n As Single = 0
        Dim ibravarde As String
        Dim antalmatryttja As Byte
        Dim antalraknatutdel As Single
        Dim antalfasta As Single = antalet_kombinationer_grundram
        For n = 1 To antalfasta

            ibravarde = "-" & filtreradenkelrad(n) & "-"
            StrRep("1", "-", ibravarde)
            StrRep("3", "-", ibravarde)
            StrRep("4", "-", ibravarde)
            ' Only a 2 with a non-2 neighbour, or the row edge, on each side matches "-2-".
            antalmatryttja = StrCount(ibravarde, "-2-")

            If antalkryss_singlar_grundram(antalmatryttja) = True Then
                antalraknatutdel = antalraknatutdel + 1
                filtreradenkelrad(antalraknatutdel) = filtreradenkelrad(n)
            End If
        Next

        DataGridView1.Rows(13).Cells(1).Value = antalraknatutdel
        DataGridView1.Rows(13).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(13).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        DataGridView1.Rows(13).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(13).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        Form89.DataGridView1.Rows(13).Cells(1).Value = antalraknatutdel
        Form89.DataGridView1.Rows(13).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(13).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        Form89.DataGridView1.Rows(13).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(13).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        antalet_kombinationer_grundram = antalraknatutdel
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Counts lone 3s and reports in grid row 14. A 3 in a pair or a longer run is not counted
    ''' here; the pair filter above counts only exact pairs.
    ''' </summary>
    Public Sub Filtrera_antal_tvaor_singlar_grundram()

        Dim n As Single = 0
        Dim ibravarde As String
        Dim antalmatryttja As Byte
        Dim antalraknatutdel As Single
        Dim antalfasta As Single = antalet_kombinationer_grundram
        For n = 1 To antalfasta

            ibravarde = "-" & filtreradenkelrad(n) & "-"
            StrRep("1", "-", ibravarde)
            StrRep("2", "-", ibravarde)
            StrRep("4", "-", ibravarde)
            ' The digits 1, 2 and 4 have been passed to StrRep, so "-3-" is looked for around 3s
            ' only.
            antalmatryttja = StrCount(ibravarde, "-3-")

            If antaltvaor_singlar_grundram(antalmatryttja) = True Then
                antalraknatutdel = antalraknatutdel + 1
                filtreradenkelrad(antalraknatutdel) = filtreradenkelrad(n)
            End If
        Next

        DataGridView1.Rows(14).Cells(1).Value = antalraknatutdel
        DataGridView1.Rows(14).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(14).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        DataGridView1.Rows(14).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(14).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        Form89.DataGridView1.Rows(14).Cells(1).Value = antalraknatutdel
        Form89.DataGridView1.Rows(14).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(14).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        Form89.DataGridView1.Rows(14).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(14).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        antalet_kombinationer_grundram = antalraknatutdel
        My.Application.DoEvents()

    End Sub


    ''' <summary>
    ''' Keeps rows whose longest gap between 1s gets True from antalettor_lucka_grundram, and
    ''' reports in grid row 8. The gap is the longest stretch of consecutive positions, within the
    ''' first spelobjekt, that hold anything other than 1. Stretches before the first 1 and after
    ''' the last 1 count too.
    ''' </summary>
    Public Sub Filtrera_antal_ettor_lucka_grundram()

        ' radettor is the length of the current stretch and radettormin the longest stretch so
        ' far. Both are reset for each row.
        Dim n, i As Single
        Dim radettor, radettormin As Byte
        Dim antalraknatutdel As Single
        ' The loop bound reads the shared count directly. VB evaluates it once when the loop
        ' starts, and the count changes only after the loop.
        For n = 1 To antalet_kombinationer_grundram
            radettor = 0
            radettormin = 0
            ' Only the first spelobjekt characters are checked. Past the end of a shorter row, Mid
            ' returns an empty string, which counts as a non-1 position.
            For i = 1 To spelobjekt

                ' A 1 ends the current stretch: its length is compared with the longest so far,
                ' and then the counter restarts.
                If Mid(filtreradenkelrad(n), i, 1) = "1" Then
                    If radettor > radettormin Then radettormin = radettor
                    radettor = 0
                Else
                    radettor = radettor + 1
                End If
            Next i
            ' This check covers the stretch after the last 1, which no 1 closes inside the loop.
            ' Example with spelobjekt 6 and row 213322: the stretches are 1 (before the 1) and 4
            ' (after it), so the result is 4. A row with no 1 gives spelobjekt.
            If radettor > radettormin Then radettormin = radettor
            ' Same keep-and-compact step as the other filters, with the longest gap as the value
            ' tested.
            If antalettor_lucka_grundram(radettormin) = True Then
                antalraknatutdel = antalraknatutdel + 1
                filtreradenkelrad(antalraknatutdel) = filtreradenkelrad(n)
            End If
        Next
        ' Gap results go to grid row 8 in both forms, with the same columns and cut-off
        ' percentages as above.
        DataGridView1.Rows(8).Cells(1).Value = antalraknatutdel
        DataGridView1.Rows(8).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(8).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        DataGridView1.Rows(8).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(8).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        Form89.DataGridView1.Rows(8).Cells(1).Value = antalraknatutdel
        Form89.DataGridView1.Rows(8).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(8).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        Form89.DataGridView1.Rows(8).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(8).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        antalet_kombinationer_grundram = antalraknatutdel
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Gap filter for the digit 2, reporting in grid row 9. The stretch counter grows on every
    ''' position that is not 2.
    ''' </summary>
    Public Sub Filtrera_antal_kryss_lucka_grundram()

        Dim n, i As Single
        Dim radettor, radettormin As Byte
        Dim antalraknatutdel As Single
        For n = 1 To antalet_kombinationer_grundram
            radettor = 0
            radettormin = 0
            For i = 1 To spelobjekt

                ' Only a 2 ends a stretch; 1, 3 and 4 all lengthen it.
                If Mid(filtreradenkelrad(n), i, 1) = "2" Then
                    If radettor > radettormin Then radettormin = radettor
                    radettor = 0
                Else
                    radettor = radettor + 1
                End If
            Next i
            If radettor > radettormin Then radettormin = radettor
            If antalkryss_lucka_grundram(radettormin) = True Then
                antalraknatutdel = antalraknatutdel + 1
                filtreradenkelrad(antalraknatutdel) = filtreradenkelrad(n)
            End If
        Next
        DataGridView1.Rows(9).Cells(1).Value = antalraknatutdel
        DataGridView1.Rows(9).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(9).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        DataGridView1.Rows(9).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(9).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        Form89.DataGridView1.Rows(9).Cells(1).Value = antalraknatutdel
        Form89.DataGridView1.Rows(9).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(9).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        Form89.DataGridView1.Rows(9).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(9).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        antalet_kombinationer_grundram = antalraknatutdel
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Gap filter for the digit 3, reporting in grid row 10.
    ''' </summary>
    Public Sub Filtrera_antal_tvaor_lucka_grundram()

        Dim n, i As Single
        Dim radettor, radettormin As Byte
        Dim antalraknatutdel As Single
        For n = 1 To antalet_kombinationer_grundram
            radettor = 0
            radettormin = 0
            For i = 1 To spelobjekt

                ' Any position that is not 3, including 1, 2 and 4, lengthens the gap.
                If Mid(filtreradenkelrad(n), i, 1) = "3" Then
                    If radettor > radettormin Then radettormin = radettor
                    radettor = 0
                Else
                    radettor = radettor + 1
                End If
            Next i
            If radettor > radettormin Then radettormin = radettor
            If antaltvaor_lucka_grundram(radettormin) = True Then
                antalraknatutdel = antalraknatutdel + 1
                filtreradenkelrad(antalraknatutdel) = filtreradenkelrad(n)
            End If
        Next
        DataGridView1.Rows(10).Cells(1).Value = antalraknatutdel
        DataGridView1.Rows(10).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(10).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        DataGridView1.Rows(10).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(10).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        Form89.DataGridView1.Rows(10).Cells(1).Value = antalraknatutdel
        Form89.DataGridView1.Rows(10).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(10).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        Form89.DataGridView1.Rows(10).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(10).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        antalet_kombinationer_grundram = antalraknatutdel
        My.Application.DoEvents()
    End Sub


    ''' <summary>
    ''' Keeps rows whose longest run of consecutive 1s gets True from antalettor_ifoljd_grundram,
    ''' and reports in grid row 4. Here radettor counts 1s in a row rather than non-1s, so the
    ''' counting is the reverse of the gap filters.
    ''' </summary>
    Public Sub Filtrera_antalettor_ifoljd_grundram()

        Dim n, i As Single
        Dim radettor, radettormin As Byte
        Dim antalraknatutdel As Single
        For n = 1 To antalet_kombinationer_grundram
            radettor = 0
            radettormin = 0
            For i = 1 To spelobjekt

                ' Example with spelobjekt 5 and row 11211: the count goes 1, 2, resets at the 2,
                ' then goes 1, 2, so the longest run is 2. A row with no 1 gives 0.
                If Mid(filtreradenkelrad(n), i, 1) = "1" Then
                    radettor = radettor + 1
                    ' The longest run is updated on every 1, so a run that reaches the last
                    ' position is already counted when the loop ends.
                    If radettor > radettormin Then radettormin = radettor
                Else
                    ' A non-1 closes the run and restarts the count at zero.
                    If radettor > radettormin Then radettormin = radettor
                    radettor = 0
                End If
            Next i
            If radettor > radettormin Then radettormin = radettor
            ' The longest run is the value tested, and rows that get True are copied forward as in
            ' the other filters.
            If antalettor_ifoljd_grundram(radettormin) = True Then
                antalraknatutdel = antalraknatutdel + 1
                filtreradenkelrad(antalraknatutdel) = filtreradenkelrad(n)
            End If
        Next
        DataGridView1.Rows(4).Cells(1).Value = antalraknatutdel
        DataGridView1.Rows(4).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(4).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        DataGridView1.Rows(4).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(4).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        Form89.DataGridView1.Rows(4).Cells(1).Value = antalraknatutdel
        Form89.DataGridView1.Rows(4).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(4).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        Form89.DataGridView1.Rows(4).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(4).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        antalet_kombinationer_grundram = antalraknatutdel
        My.Application.DoEvents()
    End Sub


    ''' <summary>
    ''' Run filter for the digit 2, reporting in grid row 5.
    ''' </summary>
    Public Sub Filtrera_antalkryss_ifoljd_grundram()

        Dim n, i As Single
        Dim radettor, radettormin As Byte
        Dim antalraknatutdel As Single
        For n = 1 To antalet_kombinationer_grundram
            radettor = 0
            radettormin = 0
            For i = 1 To spelobjekt

                ' Only 2s extend the run; any other digit closes it.
                If Mid(filtreradenkelrad(n), i, 1) = "2" Then
                    radettor = radettor + 1
                    If radettor > radettormin Then radettormin = radettor
                Else
                    If radettor > radettormin Then radettormin = radettor
                    radettor = 0
                End If
            Next i
            If radettor > radettormin Then radettormin = radettor
            If antalkryss_ifoljd_grundram(radettormin) = True Then
                antalraknatutdel = antalraknatutdel + 1
                filtreradenkelrad(antalraknatutdel) = filtreradenkelrad(n)
            End If
        Next
        DataGridView1.Rows(5).Cells(1).Value = antalraknatutdel
        DataGridView1.Rows(5).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(5).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        DataGridView1.Rows(5).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(5).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        Form89.DataGridView1.Rows(5).Cells(1).Value = antalraknatutdel
        Form89.DataGridView1.Rows(5).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(5).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        Form89.DataGridView1.Rows(5).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(5).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        antalet_kombinationer_grundram = antalraknatutdel
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Run filter for the digit 3, reporting in grid row 6. Grid rows 4 to 6 hold the run results,
    ''' 8 to 10 the gaps, 12 to 14 the lone counts and 19 the pairs.
    ''' </summary>
    Public Sub Filtrera_antaltvaor_ifoljd_grundram()

        Dim n, i As Single
        Dim radettor, radettormin As Byte
        Dim antalraknatutdel As Single
        For n = 1 To antalet_kombinationer_grundram
            radettor = 0
            radettormin = 0
            For i = 1 To spelobjekt

                ' Only 3s extend the run; 1, 2 and 4 close it.
                If Mid(filtreradenkelrad(n), i, 1) = "3" Then
                    radettor = radettor + 1
                    If radettor > radettormin Then radettormin = radettor
                Else
                    If radettor > radettormin Then radettormin = radettor
                    radettor = 0
                End If
            Next i
            If radettor > radettormin Then radettormin = radettor
            If antaltvaor_ifoljd_grundram(radettormin) = True Then
                antalraknatutdel = antalraknatutdel + 1
                filtreradenkelrad(antalraknatutdel) = filtreradenkelrad(n)
            End If
        Next
        DataGridView1.Rows(6).Cells(1).Value = antalraknatutdel
        DataGridView1.Rows(6).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(6).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        DataGridView1.Rows(6).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        DataGridView1.Rows(6).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        Form89.DataGridView1.Rows(6).Cells(1).Value = antalraknatutdel
        Form89.DataGridView1.Rows(6).Cells(2).Value = (Int(10000 * antalraknatutdel / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(6).Cells(3).Value = antalet_kombinationer_grundram - antalraknatutdel
        Form89.DataGridView1.Rows(6).Cells(4).Value = (Int(10000 * (antalet_kombinationer_grundram - antalraknatutdel) / antalet_kombinationer_grundram)) / 100
        Form89.DataGridView1.Rows(6).Cells(5).Value = (Int(10000 * (antalraknatutdel / antalet_kombinationer_grundram_fast))) / 100
        ' The next filter loops over this reduced count. Each test looks at one row alone, so the
        ' final set of rows does not depend on the order the caller runs these filters in. The
        ' kept, removed and percentage figures in each grid row do depend on that order.
        antalet_kombinationer_grundram = antalraknatutdel
        ' Lets the grids repaint with this filter's figures before control returns to the caller.
        My.Application.DoEvents()
    End Sub

End Class
