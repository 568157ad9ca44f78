Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps rows whose longest run of consecutive marked positions is allowed by
    ''' antal_Etecken_ifoljd_tal_grundram(run, 6), and reports to grid row 55. The _g and _h
    ''' variants are identical except that they use set 7 and row 56, and set 8 and row 57.
    ''' </summary>
    Sub Filtrera_etecken_ifoljd_tal_grundram_f()
        Dim e As Byte
        Dim filtreradeantal As Single
        Dim o As Byte
        Dim maxifoljd As Byte
        ' The bound is read once, when the loop starts, so shrinking the count at the end of the
        ' method affects only later passes.
        For f = 1 To antalet_kombinationer_grundram
            o = 0
            maxifoljd = 0
            ' The variable o holds the length of the current run and maxifoljd the longest run so
            ' far; both restart at zero for every row.
            For x = 1 To spelobjekt
                e = 0
                ' VB's And evaluates both operands, so all three lookups run at every position
                ' whatever the row's character is. The tables must therefore be valid for every x
                ' and for every outcome 1 to 3. A character other than "1", "2" or "3" leaves the
                ' position unmarked.
                If Mid(filtreradenkelrad(f), x, 1) = "1" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(x, 1, 6), 6) = True Then
                    e = 1
                End If
                If Mid(filtreradenkelrad(f), x, 1) = "2" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(x, 2, 6), 6) = True Then
                    e = 1
                End If
                If Mid(filtreradenkelrad(f), x, 1) = "3" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(x, 3, 6), 6) = True Then
                    e = 1
                End If
                ' Example: marks 1,1,0,1,1,1,0 make o go 1,2,0,1,2,3,0, so maxifoljd ends at 3.
                ' Raising maxifoljd while a run grows makes a run that reaches the last position
                ' count. The Byte types limit run lengths to 255.
                If e = 1 Then
                    o = o + 1
                    If o > maxifoljd Then maxifoljd = o
                Else
                    If o > maxifoljd Then maxifoljd = o
                    o = 0
                End If
            Next
            ' A row with no marked positions has run length 0, so index 0 of the allowed-length
            ' table decides whether such rows survive.
            If antal_Etecken_ifoljd_tal_grundram(maxifoljd, 6) = True Then
                filtreradeantal = filtreradeantal + 1
                ' The write index filtreradeantal never exceeds the read index f, so compaction
                ' never overwrites a row that is still to be read, and kept rows stay in their
                ' original order. Entries past the new count are left in place but are no longer
                ' read.
                filtreradenkelrad(filtreradeantal) = filtreradenkelrad(f)
            End If
        Next

        ' Columns 1 and 3 hold the kept and removed counts for this pass. Columns 2 and 4 hold
        ' each as a share of the count before the pass.
        DataGridView1.Rows(55).Cells(1).Value = filtreradeantal
        ' Int(10000 * k / n) / 100 truncates to two decimals: k = 2000 of n = 6561 gives 3048.32,
        ' then 3048, then 30.48. The removed share 4561 gives 69.51, so the two columns can sum to
        ' less than 100.
        DataGridView1.Rows(55).Cells(2).Value = Int(10000 * filtreradeantal / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(55).Cells(3).Value = antalet_kombinationer_grundram - filtreradeantal
        DataGridView1.Rows(55).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - filtreradeantal) / antalet_kombinationer_grundram) / 100
        ' Column 5 divides by antalet_kombinationer_grundram_fast rather than the current count,
        ' giving the cumulative share still left. Example: if 500 rows survive out of a fixed
        ' total of 6561, the result is 7.62, even when this pass alone kept 25.00 percent.
        DataGridView1.Rows(55).Cells(5).Value = Int(10000 * (filtreradeantal / antalet_kombinationer_grundram_fast)) / 100

        ' The same five figures are written to the matching row of Form89's grid, so the two grids
        ' must have at least as many rows.
        Form89.DataGridView1.Rows(55).Cells(1).Value = filtreradeantal
        Form89.DataGridView1.Rows(55).Cells(2).Value = Int(10000 * filtreradeantal / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(55).Cells(3).Value = antalet_kombinationer_grundram - filtreradeantal
        Form89.DataGridView1.Rows(55).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - filtreradeantal) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(55).Cells(5).Value = Int(10000 * (filtreradeantal / antalet_kombinationer_grundram_fast)) / 100


        ' This must come after the statistics, which divide by the count from before the pass. It
        ' is what limits the next pass to the survivors.
        antalet_kombinationer_grundram = filtreradeantal
        ' DoEvents lets the UI process pending messages, so both grids can repaint between passes.
        My.Application.DoEvents()
        'Kodsnuttslut


    End Sub
    ''' <summary>
    ''' Same run-length filter as the _f variant, using lookup set 7 for marked positions and
    ''' allowed lengths, and grid row 56.
    ''' </summary>
    Sub Filtrera_etecken_ifoljd_tal_grundram_g()
        Dim e As Byte
        Dim filtreradeantal As Single
        Dim o As Byte
        Dim maxifoljd As Byte
        For f = 1 To antalet_kombinationer_grundram
            o = 0
            maxifoljd = 0
            For x = 1 To spelobjekt
                e = 0
                If Mid(filtreradenkelrad(f), x, 1) = "1" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(x, 1, 7), 7) = True Then
                    e = 1
                End If
                If Mid(filtreradenkelrad(f), x, 1) = "2" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(x, 2, 7), 7) = True Then
                    e = 1
                End If
                If Mid(filtreradenkelrad(f), x, 1) = "3" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(x, 3, 7), 7) = True Then
                    e = 1
                End If
                If e = 1 Then
                    o = o + 1
                    If o > maxifoljd Then maxifoljd = o
                Else
                    If o > maxifoljd Then maxifoljd = o
                    o = 0
                End If
            Next
            If antal_Etecken_ifoljd_tal_grundram(maxifoljd, 7) = True Then
                filtreradeantal = filtreradeantal + 1
                filtreradenkelrad(filtreradeantal) = filtreradenkelrad(f)
            End If
        Next

        DataGridView1.Rows(56).Cells(1).Value = filtreradeantal
        DataGridView1.Rows(56).Cells(2).Value = Int(10000 * filtreradeantal / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(56).Cells(3).Value = antalet_kombinationer_grundram - filtreradeantal
        DataGridView1.Rows(56).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - filtreradeantal) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(56).Cells(5).Value = Int(10000 * (filtreradeantal / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(56).Cells(1).Value = filtreradeantal
        Form89.DataGridView1.Rows(56).Cells(2).Value = Int(10000 * filtreradeantal / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(56).Cells(3).Value = antalet_kombinationer_grundram - filtreradeantal
        Form89.DataGridView1.Rows(56).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - filtreradeantal) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(56).Cells(5).Value = Int(10000 * (filtreradeantal / antalet_kombinationer_grundram_fast)) / 100


        antalet_kombinationer_grundram = filtreradeantal
        My.Application.DoEvents()
        'Kodsnuttslut


    End Sub
    ''' <summary>
    ''' Same run-length filter using lookup set 8, reporting to grid row 57.
    ''' </summary>
    Sub Filtrera_etecken_ifoljd_tal_grundram_h()
        Dim e As Byte
        Dim filtreradeantal As Single
        Dim o As Byte
        Dim maxifoljd As Byte
        For f = 1 To antalet_kombinationer_grundram
            o = 0
            maxifoljd = 0
            For x = 1 To spelobjekt
                e = 0
                If Mid(filtreradenkelrad(f), x, 1) = "1" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(x, 1, 8), 8) = True Then
                    e = 1
                End If
                If Mid(filtreradenkelrad(f), x, 1) = "2" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(x, 2, 8), 8) = True Then
                    e = 1
                End If
                If Mid(filtreradenkelrad(f), x, 1) = "3" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(x, 3, 8), 8) = True Then
                    e = 1
                End If
                If e = 1 Then
                    o = o + 1
                    If o > maxifoljd Then maxifoljd = o
                Else
                    If o > maxifoljd Then maxifoljd = o
                    o = 0
                End If
            Next
            If antal_Etecken_ifoljd_tal_grundram(maxifoljd, 8) = True Then
                filtreradeantal = filtreradeantal + 1
                filtreradenkelrad(filtreradeantal) = filtreradenkelrad(f)
            End If
        Next

        DataGridView1.Rows(57).Cells(1).Value = filtreradeantal
        DataGridView1.Rows(57).Cells(2).Value = Int(10000 * filtreradeantal / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(57).Cells(3).Value = antalet_kombinationer_grundram - filtreradeantal
        DataGridView1.Rows(57).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - filtreradeantal) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(57).Cells(5).Value = Int(10000 * (filtreradeantal / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(57).Cells(1).Value = filtreradeantal
        Form89.DataGridView1.Rows(57).Cells(2).Value = Int(10000 * filtreradeantal / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(57).Cells(3).Value = antalet_kombinationer_grundram - filtreradeantal
        Form89.DataGridView1.Rows(57).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - filtreradeantal) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(57).Cells(5).Value = Int(10000 * (filtreradeantal / antalet_kombinationer_grundram_fast)) / 100

        antalet_kombinationer_grundram = filtreradeantal
        My.Application.DoEvents()
        'Kodsnuttslut


    End Sub
    ''' <summary>
    ''' Sums FAT(x, outcome) over every position for the outcome the row holds there, and keeps the
    ''' row if the sum lies within fat_min_fat_poang to fat_max_fat_poang. Results go to grid row
    ''' 41.
    ''' </summary>
    Sub Filtrera_fat_poang()
        Dim fatkollpoang As Integer
        Dim filtreradeantal As Single
        For f = 1 To antalet_kombinationer_grundram
            fatkollpoang = 0
            For x = 1 To spelobjekt
                ' Each position adds at most one term, because the three tests are on different
                ' characters. Any other character adds nothing.
                If Mid(filtreradenkelrad(f), x, 1) = "1" Then fatkollpoang = fatkollpoang + FAT(x, 1)
                If Mid(filtreradenkelrad(f), x, 1) = "2" Then fatkollpoang = fatkollpoang + FAT(x, 2)
                If Mid(filtreradenkelrad(f), x, 1) = "3" Then fatkollpoang = fatkollpoang + FAT(x, 3)
            Next
            ' Both ends are inclusive. With limits 4 and 10, sums of 4 and 10 are kept, while 3
            ' and 11 are removed.
            If fat_min_fat_poang <= fatkollpoang And fat_max_fat_poang >= fatkollpoang Then
                filtreradeantal = filtreradeantal + 1
                filtreradenkelrad(filtreradeantal) = filtreradenkelrad(f)
            End If
        Next
        DataGridView1.Rows(41).Cells(1).Value = filtreradeantal
        DataGridView1.Rows(41).Cells(2).Value = Int(10000 * filtreradeantal / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(41).Cells(3).Value = antalet_kombinationer_grundram - filtreradeantal
        DataGridView1.Rows(41).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - filtreradeantal) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(41).Cells(5).Value = Int(10000 * (filtreradeantal / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(41).Cells(1).Value = filtreradeantal
        Form89.DataGridView1.Rows(41).Cells(2).Value = Int(10000 * filtreradeantal / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(41).Cells(3).Value = antalet_kombinationer_grundram - filtreradeantal
        Form89.DataGridView1.Rows(41).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - filtreradeantal) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(41).Cells(5).Value = Int(10000 * (filtreradeantal / antalet_kombinationer_grundram_fast)) / 100

        antalet_kombinationer_grundram = filtreradeantal
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Works like the FAT filter but scores with SFT and the limits min_sft_poang and
    ''' max_sft_poang, and reports to grid row 40. Run order against the FAT pass changes rows 40
    ''' and 41 only, because any row must pass both.
    ''' </summary>
    Sub Filtrera_sft_poang()
        Dim sftkollpoang As Integer
        Dim filtreradeantal As Single
        For f = 1 To antalet_kombinationer_grundram
            sftkollpoang = 0
            For x = 1 To spelobjekt
                If Mid(filtreradenkelrad(f), x, 1) = "1" Then sftkollpoang = sftkollpoang + SFT(x, 1)
                If Mid(filtreradenkelrad(f), x, 1) = "2" Then sftkollpoang = sftkollpoang + SFT(x, 2)
                If Mid(filtreradenkelrad(f), x, 1) = "3" Then sftkollpoang = sftkollpoang + SFT(x, 3)
            Next
            ' The range is inclusive at both ends. If the minimum exceeds the maximum, no row can
            ' pass and the count drops to zero.
            If min_sft_poang <= sftkollpoang And max_sft_poang >= sftkollpoang Then
                filtreradeantal = filtreradeantal + 1
                filtreradenkelrad(filtreradeantal) = filtreradenkelrad(f)
            End If
        Next
        DataGridView1.Rows(40).Cells(1).Value = filtreradeantal
        DataGridView1.Rows(40).Cells(2).Value = Int(10000 * filtreradeantal / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(40).Cells(3).Value = antalet_kombinationer_grundram - filtreradeantal
        DataGridView1.Rows(40).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - filtreradeantal) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(40).Cells(5).Value = Int(10000 * (filtreradeantal / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(40).Cells(1).Value = filtreradeantal
        Form89.DataGridView1.Rows(40).Cells(2).Value = Int(10000 * filtreradeantal / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(40).Cells(3).Value = antalet_kombinationer_grundram - filtreradeantal
        Form89.DataGridView1.Rows(40).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - filtreradeantal) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(40).Cells(5).Value = Int(10000 * (filtreradeantal / antalet_kombinationer_grundram_fast)) / 100

        antalet_kombinationer_grundram = filtreradeantal
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Counts the row's marked positions anywhere in the row, not only consecutive ones, using
    ''' lookup set 1. The row is kept if antal_Etecken_tal_grundram allows that count. Results go to
    ''' grid row 42. The _b and _c variants use sets 2 and 3 and rows 43 and 44.
    ''' </summary>
    Sub Filtrera_Etecken_tal_grundram_a()
        Dim e As Byte
        Dim filtreradeantal As Single
        For f = 1 To antalet_kombinationer_grundram
            e = 0
            For x = 1 To spelobjekt
                ' A table entry for the position and the row's outcome gives an index into the
                ' marking table. If that entry is True, the position adds one. Because And
                ' evaluates both sides, the lookups must be valid for all three outcomes.
                If Mid(filtreradenkelrad(f), x, 1) = "1" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(x, 1, 1), 1) = True Then e = e + 1
                If Mid(filtreradenkelrad(f), x, 1) = "2" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(x, 2, 1), 1) = True Then e = e + 1
                If Mid(filtreradenkelrad(f), x, 1) = "3" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(x, 3, 1), 1) = True Then e = e + 1
            Next
            ' Example: with 13 positions of which 5 are marked, e is 5, and
            ' antal_Etecken_tal_grundram(5, 1) alone decides whether the row stays. An e of 0
            ' reads index 0.
            If antal_Etecken_tal_grundram(e, 1) = True Then
                filtreradeantal = filtreradeantal + 1
                filtreradenkelrad(filtreradeantal) = filtreradenkelrad(f)
            End If
        Next

        DataGridView1.Rows(42).Cells(1).Value = filtreradeantal
        DataGridView1.Rows(42).Cells(2).Value = Int(10000 * filtreradeantal / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(42).Cells(3).Value = antalet_kombinationer_grundram - filtreradeantal
        DataGridView1.Rows(42).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - filtreradeantal) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(42).Cells(5).Value = Int(10000 * (filtreradeantal / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(42).Cells(1).Value = filtreradeantal
        Form89.DataGridView1.Rows(42).Cells(2).Value = Int(10000 * filtreradeantal / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(42).Cells(3).Value = antalet_kombinationer_grundram - filtreradeantal
        Form89.DataGridView1.Rows(42).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - filtreradeantal) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(42).Cells(5).Value = Int(10000 * (filtreradeantal / antalet_kombinationer_grundram_fast)) / 100

        antalet_kombinationer_grundram = filtreradeantal
        My.Application.DoEvents()
        'Kodsnuttslut


    End Sub
    ''' <summary>
    ''' Marked-count filter with lookup set 2, reporting to grid row 43. It otherwise matches the
    ''' set 1 version step for step.
    ''' </summary>
    Sub Filtrera_Etecken_tal_grundram_b()
        Dim e As Byte
        Dim filtreradeantal As Single
        For f = 1 To antalet_kombinationer_grundram
            e = 0
            For x = 1 To spelobjekt
                If Mid(filtreradenkelrad(f), x, 1) = "1" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(x, 1, 2), 2) = True Then e = e + 1
                If Mid(filtreradenkelrad(f), x, 1) = "2" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(x, 2, 2), 2) = True Then e = e + 1
                If Mid(filtreradenkelrad(f), x, 1) = "3" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(x, 3, 2), 2) = True Then e = e + 1
            Next
            If antal_Etecken_tal_grundram(e, 2) = True Then
                filtreradeantal = filtreradeantal + 1
                filtreradenkelrad(filtreradeantal) = filtreradenkelrad(f)
            End If
        Next

        DataGridView1.Rows(43).Cells(1).Value = filtreradeantal
        DataGridView1.Rows(43).Cells(2).Value = Int(10000 * filtreradeantal / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(43).Cells(3).Value = antalet_kombinationer_grundram - filtreradeantal
        DataGridView1.Rows(43).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - filtreradeantal) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(43).Cells(5).Value = Int(10000 * (filtreradeantal / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(43).Cells(1).Value = filtreradeantal
        Form89.DataGridView1.Rows(43).Cells(2).Value = Int(10000 * filtreradeantal / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(43).Cells(3).Value = antalet_kombinationer_grundram - filtreradeantal
        Form89.DataGridView1.Rows(43).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - filtreradeantal) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(43).Cells(5).Value = Int(10000 * (filtreradeantal / antalet_kombinationer_grundram_fast)) / 100

        antalet_kombinationer_grundram = filtreradeantal
        My.Application.DoEvents()
        'Kodsnuttslut


    End Sub
    ''' <summary>
    ''' Marked-count filter with lookup set 3, reporting to grid row 44.
    ''' </summary>
    Sub Filtrera_Etecken_tal_grundram_c()
        Dim e As Byte
        Dim filtreradeantal As Single
        For f = 1 To antalet_kombinationer_grundram
            e = 0
            For x = 1 To spelobjekt
                If Mid(filtreradenkelrad(f), x, 1) = "1" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(x, 1, 3), 3) = True Then e = e + 1
                If Mid(filtreradenkelrad(f), x, 1) = "2" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(x, 2, 3), 3) = True Then e = e + 1
                If Mid(filtreradenkelrad(f), x, 1) = "3" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(x, 3, 3), 3) = True Then e = e + 1
            Next
            If antal_Etecken_tal_grundram(e, 3) = True Then
                filtreradeantal = filtreradeantal + 1
                filtreradenkelrad(filtreradeantal) = filtreradenkelrad(f)
            End If
        Next

        DataGridView1.Rows(44).Cells(1).Value = filtreradeantal
        DataGridView1.Rows(44).Cells(2).Value = Int(10000 * filtreradeantal / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(44).Cells(3).Value = antalet_kombinationer_grundram - filtreradeantal
        DataGridView1.Rows(44).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - filtreradeantal) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(44).Cells(5).Value = Int(10000 * (filtreradeantal / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(44).Cells(1).Value = filtreradeantal
        Form89.DataGridView1.Rows(44).Cells(2).Value = Int(10000 * filtreradeantal / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(44).Cells(3).Value = antalet_kombinationer_grundram - filtreradeantal
        Form89.DataGridView1.Rows(44).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - filtreradeantal) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(44).Cells(5).Value = Int(10000 * (filtreradeantal / antalet_kombinationer_grundram_fast)) / 100


        ' As in every pass, the new count replaces the old one only after both grids have been
        ' filled, so their percentages refer to this pass's starting count.
        antalet_kombinationer_grundram = filtreradeantal
        My.Application.DoEvents()
        'Kodsnuttslut


    End Sub


End Class
