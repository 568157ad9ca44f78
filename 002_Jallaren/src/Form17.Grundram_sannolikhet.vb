Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps only those of the first antalet_kombinationer_grundram rows of filtreradenkelrad whose
    ''' odds-based score falls inside one or two windows read from the descending sorted table.
    ''' filter(141) and filter(142) choose window column 1, column 2 or either of them, and with
    ''' both off every row is dropped. Survivors are packed to the front in their old order, results
    ''' go to row 139 of both this grid and Form89's grid, and the count shrinks so that later
    ''' filters see only survivors.
    ''' </summary>
    Sub Filtrera_sannolikhet()

        '=SANNOLIKHET('Preliminär utdelning'!B2;'Preliminär utdelning'!B3)
        Dim xantal_rader, beraknad_utdelning_radnummer As Single, radXX As Integer
        Dim stepp5 As Single
        Dim maxi, minni As Single
        Dim allt_sannolikhet(13, 3) As Single
        Dim total_odds, stegg2 As Single
        Dim cc2, c11, z11 As Integer
        If aktivkupongnamn = "TOPPTIPSET" Then
            ' Array.Sort orders ascending, and the loop below walks from the top index down, so
            ' xvarde_sannolikhet_sorterat(1) gets the largest value and later positions get
            ' smaller ones. That is why the window tests use sannolikhet(1, k) as the position of
            ' the upper bound and sannolikhet(2, k) as the position of the lower bound.
            Array.Sort(xvarde_sannolikhet_sorterat_topptips)
            stegg2 = 0
            For cc2 = 6561 To 1 Step -1
                stegg2 += 1
                xvarde_sannolikhet_sorterat(stegg2) = xvarde_sannolikhet_sorterat_topptips(cc2)
                ' DoEvents runs for every copied element, so the UI keeps handling events through
                ' up to 1594323 steps, and any handler that runs here sees the shared arrays only
                ' partly rebuilt.
                My.Application.DoEvents()
            Next
        Else
            Array.Sort(xvarde_sannolikhet_sorterat_sann)
            For cc2 = 1594323 To 1 Step -1
                stegg2 += 1
                xvarde_sannolikhet_sorterat(stegg2) = xvarde_sannolikhet_sorterat_sann(cc2)
                My.Application.DoEvents()
            Next
        End If
        ' Turns each match's three odds in TTT into integer shares out of 100000, proportional to
        ' the inverse odds and normalised by their sum. For example, odds 2.0, 3.0 and 6.0 give
        ' inverses 0.5, 0.333 and 0.167, which sum to 1, so the first two shares are 50000 and
        ' 33333.
        For c11 = 1 To spelobjekt

            total_odds = (((1 / TTT(c11, 1) + (1 / TTT(c11, 2) + 1 / TTT(c11, 3)))))
            allt_sannolikhet(c11, 1) = Int((100000 * (1 / TTT(c11, 1)) / total_odds))
            allt_sannolikhet(c11, 2) = Int((100000 * (1 / TTT(c11, 2)) / total_odds))
            ' The third share is taken as the remainder rather than by its own division, so
            ' truncation never leaves the three shares summing to less than 100000. In the example
            ' it is 100000 - 50000 - 33333 = 16667.
            allt_sannolikhet(c11, 3) = Int(100000 - allt_sannolikhet(c11, 1) - allt_sannolikhet(c11, 2))
        Next

        ' With no rows this loop is skipped and stepp5 stays 0, but the statistics below are still
        ' written.
        If antalet_kombinationer_grundram > 0 Then
            For xantal_rader = 1 To antalet_kombinationer_grundram

                ' A row's score is the sum, over its matches, of the share of the outcome its
                ' digit picks. For a two-match row "13" with the shares above on both matches, the
                ' score is 50000 + 16667 = 66667. Any character other than "1", "2" or "3" adds
                ' nothing.
                beraknad_utdelning_radnummer = 0

                For radXX = 1 To spelobjekt
                    If Mid(filtreradenkelrad(xantal_rader), radXX, 1) = "1" Then beraknad_utdelning_radnummer += allt_sannolikhet(radXX, 1)

                    If Mid(filtreradenkelrad(xantal_rader), radXX, 1) = "2" Then beraknad_utdelning_radnummer += allt_sannolikhet(radXX, 2)

                    If Mid(filtreradenkelrad(xantal_rader), radXX, 1) = "3" Then beraknad_utdelning_radnummer += allt_sannolikhet(radXX, 3)


                Next

                ' Only window column 1 is active here. A row is kept when its score lies between
                ' the sorted value at sannolikhet(2, 1) minus 1 and the value at sannolikhet(1, 1)
                ' plus 1. For example, with values 800000 and 600000 a score of 800001 passes,
                ' 800002 fails, and 599999 passes.
                If filter(141) = True And filter(142) = False Then
                    If xvarde_sannolikhet_sorterat(sannolikhet(1, 1)) >= beraknad_utdelning_radnummer - 1 And xvarde_sannolikhet_sorterat(sannolikhet(2, 1)) <= beraknad_utdelning_radnummer + 1 Then
                        stepp5 += 1
                        ' Writing in place works because stepp5 never exceeds xantal_rader, so a
                        ' slot is overwritten only after it has been read. Entries past the final
                        ' stepp5 keep old rows, and only the count change at the end hides them.
                        filtreradenkelrad(stepp5) = filtreradenkelrad(xantal_rader)

                    End If
                End If

                If filter(141) = False And filter(142) = True Then
                    If xvarde_sannolikhet_sorterat(sannolikhet(1, 2)) >= beraknad_utdelning_radnummer - 1 And xvarde_sannolikhet_sorterat(sannolikhet(2, 2)) <= beraknad_utdelning_radnummer + 1 Then
                        stepp5 += 1
                        filtreradenkelrad(stepp5) = filtreradenkelrad(xantal_rader)

                    End If
                End If

                If filter(141) = True And filter(142) = True Then
                    ' And binds tighter than Or, so a row passes if its score sits in either
                    ' window. VB And and Or do not short-circuit, so all four table lookups run
                    ' for every row.
                    If xvarde_sannolikhet_sorterat(sannolikhet(1, 1)) >= beraknad_utdelning_radnummer - 1 And xvarde_sannolikhet_sorterat(sannolikhet(2, 1)) <= beraknad_utdelning_radnummer + 1 Or xvarde_sannolikhet_sorterat(sannolikhet(1, 2)) >= beraknad_utdelning_radnummer - 1 And xvarde_sannolikhet_sorterat(sannolikhet(2, 2)) <= beraknad_utdelning_radnummer + 1 Then
                        stepp5 += 1
                        filtreradenkelrad(stepp5) = filtreradenkelrad(xantal_rader)

                    End If
                End If


                My.Application.DoEvents()
            Next
        End If
        ' The percentages divide by antalet_kombinationer_grundram before it is reduced below, so
        ' these writes must stay ahead of that assignment. Int(10000 * x) / 100 truncates to two
        ' decimals: keeping 2 of 3 rows gives Int(6666.67) / 100 = 66.66.
        DataGridView1.Rows(139).Cells(1).Value = stepp5
        DataGridView1.Rows(139).Cells(2).Value = If(antalet_kombinationer_grundram > 0, Int(10000 * stepp5 / antalet_kombinationer_grundram) / 100, 0)
        DataGridView1.Rows(139).Cells(3).Value = antalet_kombinationer_grundram - stepp5
        DataGridView1.Rows(139).Cells(4).Value = If(antalet_kombinationer_grundram > 0, Int(10000 * (antalet_kombinationer_grundram - stepp5) / antalet_kombinationer_grundram) / 100, 0)
        ' Cell 5 divides by antalet_kombinationer_grundram_fast instead of by the count entering
        ' this filter. For example, 150 survivors against a value of 600 gives 25.
        DataGridView1.Rows(139).Cells(5).Value = Int(10000 * (stepp5 / antalet_kombinationer_grundram_fast)) / 100

        ' The same five figures go to row 139 of Form89's grid, so that grid needs the same row
        ' layout.
        Form89.DataGridView1.Rows(139).Cells(1).Value = stepp5
        Form89.DataGridView1.Rows(139).Cells(2).Value = If(antalet_kombinationer_grundram > 0, Int(10000 * stepp5 / antalet_kombinationer_grundram) / 100, 0)
        Form89.DataGridView1.Rows(139).Cells(3).Value = antalet_kombinationer_grundram - stepp5
        Form89.DataGridView1.Rows(139).Cells(4).Value = If(antalet_kombinationer_grundram > 0, Int(10000 * (antalet_kombinationer_grundram - stepp5) / antalet_kombinationer_grundram) / 100, 0)
        Form89.DataGridView1.Rows(139).Cells(5).Value = Int(10000 * (stepp5 / antalet_kombinationer_grundram_fast)) / 100


        ' Shrinking the shared count chains the filters: each later filter loops only over the
        ' survivors packed at the front, so the statistics each filter reports depend on which
        ' filters ran before it.
        antalet_kombinationer_grundram = stepp5
        My.Application.DoEvents()

    End Sub


    ''' <summary>
    ''' Uses the same scoring and in-place packing as Filtrera_sannolikhet, but always tests window
    ''' column 2 alone. It does not check filter(141) or filter(142), and it reports only to row 140
    ''' of this form's grid.
    ''' </summary>
    Sub Filtrera_sannolikhet2()
        Dim xantal_rader, beraknad_utdelning_radnummer As Single, radXX As Integer
        Dim stepp5 As Single
        Dim maxi, minni As Single
        Dim allt_sannolikhet(13, 3) As Single
        Dim total_odds, stegg2 As Single
        Dim cc2, c11, z11 As Integer
        ' The sorted table is rebuilt on every call, so each filter sorts and copies the whole
        ' source array again even when several filters run in a row.
        If aktivkupongnamn = "TOPPTIPSET" Then
            Array.Sort(xvarde_sannolikhet_sorterat_topptips)
            stegg2 = 0
            For cc2 = 6561 To 1 Step -1
                stegg2 += 1
                xvarde_sannolikhet_sorterat(stegg2) = xvarde_sannolikhet_sorterat_topptips(cc2)
                My.Application.DoEvents()
            Next
        Else
            Array.Sort(xvarde_sannolikhet_sorterat_sann)
            For cc2 = 1594323 To 1 Step -1
                stegg2 += 1
                xvarde_sannolikhet_sorterat(stegg2) = xvarde_sannolikhet_sorterat_sann(cc2)
                My.Application.DoEvents()
            Next
        End If
        For c11 = 1 To spelobjekt

            total_odds = (((1 / TTT(c11, 1) + (1 / TTT(c11, 2) + 1 / TTT(c11, 3)))))
            allt_sannolikhet(c11, 1) = Int((100000 * (1 / TTT(c11, 1)) / total_odds))
            allt_sannolikhet(c11, 2) = Int((100000 * (1 / TTT(c11, 2)) / total_odds))
            allt_sannolikhet(c11, 3) = Int(100000 - allt_sannolikhet(c11, 1) - allt_sannolikhet(c11, 2))
        Next

        If antalet_kombinationer_grundram > 0 Then
            For xantal_rader = 1 To antalet_kombinationer_grundram

                beraknad_utdelning_radnummer = 0


                For radXX = 1 To spelobjekt
                    If Mid(filtreradenkelrad(xantal_rader), radXX, 1) = "1" Then beraknad_utdelning_radnummer += allt_sannolikhet(radXX, 1)

                    If Mid(filtreradenkelrad(xantal_rader), radXX, 1) = "2" Then beraknad_utdelning_radnummer += allt_sannolikhet(radXX, 2)

                    If Mid(filtreradenkelrad(xantal_rader), radXX, 1) = "3" Then beraknad_utdelning_radnummer += allt_sannolikhet(radXX, 3)


                Next

                ' A row passes when its score is at most the value at position sannolikhet(1, 2)
                ' plus 1 and at least the value at position sannolikhet(2, 2) minus 1. Rows that
                ' fail are not copied, so their slots are later overwritten or left past the new
                ' count.
                If xvarde_sannolikhet_sorterat(sannolikhet(1, 2)) >= beraknad_utdelning_radnummer - 1 And xvarde_sannolikhet_sorterat(sannolikhet(2, 2)) <= beraknad_utdelning_radnummer + 1 Then
                    stepp5 += 1
                    filtreradenkelrad(stepp5) = filtreradenkelrad(xantal_rader)

                End If


                My.Application.DoEvents()
            Next
        End If
        ' Row 140 is written only here, and Form89's grid is not updated by this variant.
        DataGridView1.Rows(140).Cells(1).Value = stepp5
        DataGridView1.Rows(140).Cells(2).Value = If(antalet_kombinationer_grundram > 0, Int(10000 * stepp5 / antalet_kombinationer_grundram) / 100, 0)
        DataGridView1.Rows(140).Cells(3).Value = antalet_kombinationer_grundram - stepp5
        DataGridView1.Rows(140).Cells(4).Value = If(antalet_kombinationer_grundram > 0, Int(10000 * (antalet_kombinationer_grundram - stepp5) / antalet_kombinationer_grundram) / 100, 0)
        DataGridView1.Rows(140).Cells(5).Value = Int(10000 * (stepp5 / antalet_kombinationer_grundram_fast)) / 100


        antalet_kombinationer_grundram = stepp5
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Works like Filtrera_sannolikhet2, including the re-sort of the table, but tests window
    ''' column 3 and reports to row 141.
    ''' </summary>
    Sub Filtrera_sannolikhet3()
        Dim xantal_rader, beraknad_utdelning_radnummer As Single, radXX As Integer
        Dim stepp5 As Single
        Dim maxi, minni As Single
        Dim allt_sannolikhet(13, 3) As Single
        Dim total_odds, stegg2 As Single
        Dim cc2, c11, z11 As Integer
        If aktivkupongnamn = "TOPPTIPSET" Then
            Array.Sort(xvarde_sannolikhet_sorterat_topptips)
            stegg2 = 0
            For cc2 = 6561 To 1 Step -1
                stegg2 += 1
                xvarde_sannolikhet_sorterat(stegg2) = xvarde_sannolikhet_sorterat_topptips(cc2)
                My.Application.DoEvents()
            Next
        Else
            Array.Sort(xvarde_sannolikhet_sorterat_sann)
            For cc2 = 1594323 To 1 Step -1
                stegg2 += 1
                xvarde_sannolikhet_sorterat(stegg2) = xvarde_sannolikhet_sorterat_sann(cc2)
                My.Application.DoEvents()
            Next
        End If
        For c11 = 1 To spelobjekt

            total_odds = (((1 / TTT(c11, 1) + (1 / TTT(c11, 2) + 1 / TTT(c11, 3)))))
            allt_sannolikhet(c11, 1) = Int((100000 * (1 / TTT(c11, 1)) / total_odds))
            allt_sannolikhet(c11, 2) = Int((100000 * (1 / TTT(c11, 2)) / total_odds))
            allt_sannolikhet(c11, 3) = Int(100000 - allt_sannolikhet(c11, 1) - allt_sannolikhet(c11, 2))
        Next

        If antalet_kombinationer_grundram > 0 Then
            For xantal_rader = 1 To antalet_kombinationer_grundram

                beraknad_utdelning_radnummer = 0


                For radXX = 1 To spelobjekt
                    If Mid(filtreradenkelrad(xantal_rader), radXX, 1) = "1" Then beraknad_utdelning_radnummer += allt_sannolikhet(radXX, 1)

                    If Mid(filtreradenkelrad(xantal_rader), radXX, 1) = "2" Then beraknad_utdelning_radnummer += allt_sannolikhet(radXX, 2)

                    If Mid(filtreradenkelrad(xantal_rader), radXX, 1) = "3" Then beraknad_utdelning_radnummer += allt_sannolikhet(radXX, 3)


                Next

                If xvarde_sannolikhet_sorterat(sannolikhet(1, 3)) >= beraknad_utdelning_radnummer - 1 And xvarde_sannolikhet_sorterat(sannolikhet(2, 3)) <= beraknad_utdelning_radnummer + 1 Then
                    stepp5 += 1
                    filtreradenkelrad(stepp5) = filtreradenkelrad(xantal_rader)

                End If


                My.Application.DoEvents()
            Next
        End If
        DataGridView1.Rows(141).Cells(1).Value = stepp5
        DataGridView1.Rows(141).Cells(2).Value = Int(10000 * stepp5 / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(141).Cells(3).Value = antalet_kombinationer_grundram - stepp5
        DataGridView1.Rows(141).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - stepp5) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(141).Cells(5).Value = Int(10000 * (stepp5 / antalet_kombinationer_grundram_fast)) / 100


        ' Each variant reduces the shared count, so running Filtrera_sannolikhet2 through
        ' Filtrera_sannolikhet5 in sequence keeps only rows that pass all of their windows.
        antalet_kombinationer_grundram = stepp5
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Works like Filtrera_sannolikhet2 but tests window column 4 and reports to row 142.
    ''' </summary>
    Sub Filtrera_sannolikhet4()
        Dim xantal_rader, beraknad_utdelning_radnummer As Single, radXX As Integer
        Dim stepp5 As Single
        Dim maxi, minni As Single
        Dim allt_sannolikhet(13, 3) As Single
        Dim total_odds, stegg2 As Single
        Dim cc2, c11, z11 As Integer
        If aktivkupongnamn = "TOPPTIPSET" Then
            Array.Sort(xvarde_sannolikhet_sorterat_topptips)
            stegg2 = 0
            For cc2 = 6561 To 1 Step -1
                stegg2 += 1
                xvarde_sannolikhet_sorterat(stegg2) = xvarde_sannolikhet_sorterat_topptips(cc2)
                My.Application.DoEvents()
            Next
        Else
            Array.Sort(xvarde_sannolikhet_sorterat_sann)
            For cc2 = 1594323 To 1 Step -1
                stegg2 += 1
                xvarde_sannolikhet_sorterat(stegg2) = xvarde_sannolikhet_sorterat_sann(cc2)
                My.Application.DoEvents()
            Next
        End If
        For c11 = 1 To spelobjekt

            total_odds = (((1 / TTT(c11, 1) + (1 / TTT(c11, 2) + 1 / TTT(c11, 3)))))
            allt_sannolikhet(c11, 1) = Int((100000 * (1 / TTT(c11, 1)) / total_odds))
            allt_sannolikhet(c11, 2) = Int((100000 * (1 / TTT(c11, 2)) / total_odds))
            allt_sannolikhet(c11, 3) = Int(100000 - allt_sannolikhet(c11, 1) - allt_sannolikhet(c11, 2))
        Next

        If antalet_kombinationer_grundram > 0 Then
            For xantal_rader = 1 To antalet_kombinationer_grundram

                beraknad_utdelning_radnummer = 0


                For radXX = 1 To spelobjekt
                    If Mid(filtreradenkelrad(xantal_rader), radXX, 1) = "1" Then beraknad_utdelning_radnummer += allt_sannolikhet(radXX, 1)

                    If Mid(filtreradenkelrad(xantal_rader), radXX, 1) = "2" Then beraknad_utdelning_radnummer += allt_sannolikhet(radXX, 2)

                    If Mid(filtreradenkelrad(xantal_rader), radXX, 1) = "3" Then beraknad_utdelning_radnummer += allt_sannolikhet(radXX, 3)


                Next

                If xvarde_sannolikhet_sorterat(sannolikhet(1, 4)) >= beraknad_utdelning_radnummer - 1 And xvarde_sannolikhet_sorterat(sannolikhet(2, 4)) <= beraknad_utdelning_radnummer + 1 Then
                    stepp5 += 1
                    filtreradenkelrad(stepp5) = filtreradenkelrad(xantal_rader)

                End If


                My.Application.DoEvents()
            Next
        End If
        DataGridView1.Rows(142).Cells(1).Value = stepp5
        DataGridView1.Rows(142).Cells(2).Value = Int(10000 * stepp5 / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(142).Cells(3).Value = antalet_kombinationer_grundram - stepp5
        DataGridView1.Rows(142).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - stepp5) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(142).Cells(5).Value = Int(10000 * (stepp5 / antalet_kombinationer_grundram_fast)) / 100


        antalet_kombinationer_grundram = stepp5
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Works like Filtrera_sannolikhet2 but tests window column 5 and reports to row 143.
    ''' </summary>
    Sub Filtrera_sannolikhet5()
        Dim xantal_rader, beraknad_utdelning_radnummer As Single, radXX As Integer
        Dim stepp5 As Single
        Dim maxi, minni As Single
        Dim allt_sannolikhet(13, 3) As Single
        Dim total_odds, stegg2 As Single
        Dim cc2, c11, z11 As Integer
        If aktivkupongnamn = "TOPPTIPSET" Then
            Array.Sort(xvarde_sannolikhet_sorterat_topptips)
            stegg2 = 0
            For cc2 = 6561 To 1 Step -1
                stegg2 += 1
                xvarde_sannolikhet_sorterat(stegg2) = xvarde_sannolikhet_sorterat_topptips(cc2)
                My.Application.DoEvents()
            Next
        Else
            Array.Sort(xvarde_sannolikhet_sorterat_sann)
            For cc2 = 1594323 To 1 Step -1
                stegg2 += 1
                xvarde_sannolikhet_sorterat(stegg2) = xvarde_sannolikhet_sorterat_sann(cc2)
                My.Application.DoEvents()
            Next
        End If
        For c11 = 1 To spelobjekt

            total_odds = (((1 / TTT(c11, 1) + (1 / TTT(c11, 2) + 1 / TTT(c11, 3)))))
            allt_sannolikhet(c11, 1) = Int((100000 * (1 / TTT(c11, 1)) / total_odds))
            allt_sannolikhet(c11, 2) = Int((100000 * (1 / TTT(c11, 2)) / total_odds))
            allt_sannolikhet(c11, 3) = Int(100000 - allt_sannolikhet(c11, 1) - allt_sannolikhet(c11, 2))
        Next

        If antalet_kombinationer_grundram > 0 Then
            For xantal_rader = 1 To antalet_kombinationer_grundram

                beraknad_utdelning_radnummer = 0


                For radXX = 1 To spelobjekt
                    If Mid(filtreradenkelrad(xantal_rader), radXX, 1) = "1" Then beraknad_utdelning_radnummer += allt_sannolikhet(radXX, 1)

                    If Mid(filtreradenkelrad(xantal_rader), radXX, 1) = "2" Then beraknad_utdelning_radnummer += allt_sannolikhet(radXX, 2)

                    If Mid(filtreradenkelrad(xantal_rader), radXX, 1) = "3" Then beraknad_utdelning_radnummer += allt_sannolikhet(radXX, 3)


                Next

                If xvarde_sannolikhet_sorterat(sannolikhet(1, 5)) >= beraknad_utdelning_radnummer - 1 And xvarde_sannolikhet_sorterat(sannolikhet(2, 5)) <= beraknad_utdelning_radnummer + 1 Then
                    stepp5 += 1
                    filtreradenkelrad(stepp5) = filtreradenkelrad(xantal_rader)

                End If


                My.Application.DoEvents()
            Next
        End If
        DataGridView1.Rows(143).Cells(1).Value = stepp5
        DataGridView1.Rows(143).Cells(2).Value = Int(10000 * stepp5 / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(143).Cells(3).Value = antalet_kombinationer_grundram - stepp5
        DataGridView1.Rows(143).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - stepp5) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(143).Cells(5).Value = Int(10000 * (stepp5 / antalet_kombinationer_grundram_fast)) / 100


        antalet_kombinationer_grundram = stepp5
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Keeps rows whose value, omsattning times the product of the SFT percentages of the outcomes
    ''' the row picks, lies inside the band from antalvinnare_min to antalvinnare_max widened by
    ''' konfidens. Survivors are packed to the front in their old order, results go to row 138 of
    ''' this grid and Form89's grid, and the count is reduced as in the other filters.
    ''' </summary>
    Sub Filtrera_poangprodukt()
        Dim Index As Single, radXX As Integer
        Dim produktplats, produkt As Double
        Dim etit As Single
        Dim utdelning As Single
        Dim radnummer As Single
        Dim stepp5 As Single
        maximaxi = 500000
        For Index = 1 To antalet_kombinationer_grundram

            ' produkt starts at 1, so characters other than "1", "2" or "3" leave it unchanged.
            ' For example, SFT percentages of 40 and 25 on a two-match row give 0.4 × 0.25 = 0.1,
            ' and an omsattning of 1000000 then gives 100000.
            produkt = 1

            For radXX = 1 To spelobjekt
                If Mid(filtreradenkelrad(Index), radXX, 1) = "1" Then produkt *= SFT(radXX, 1) / 100
                If Mid(filtreradenkelrad(Index), radXX, 1) = "2" Then produkt *= SFT(radXX, 2) / 100
                If Mid(filtreradenkelrad(Index), radXX, 1) = "3" Then produkt *= SFT(radXX, 3) / 100
            Next

            utdelning = omsattning * produkt

            ' konfidens is a fraction over 10000: a konfidens of 500 widens each bound by 5%, so a
            ' minimum of 1000 and a maximum of 2000 become 950 and 2100. The bounds do not depend
            ' on the row and are recomputed on every pass. The clamp to 0 matters when konfidens
            ' exceeds 10000, which would make the lower bound negative.
            minimini = antalvinnare_min - (konfidens / 10000 * antalvinnare_min)
            maximaxi = antalvinnare_max + (konfidens / 10000 * antalvinnare_max)
            If minimini < 0 Then minimini = 0

            ' Both ends of the band are inclusive, so a value exactly equal to minimini or
            ' maximaxi is kept.
            If utdelning >= minimini And utdelning <= maximaxi Then
                stepp5 += 1
                filtreradenkelrad(stepp5) = filtreradenkelrad(Index)

            End If

            My.Application.DoEvents()
        Next

        ' Uses the same five-cell layout as the probability filters, written to row 138. It runs
        ' before the count is reduced, so the percentages are taken against the number of rows
        ' that entered this filter.
        DataGridView1.Rows(138).Cells(1).Value = stepp5
        DataGridView1.Rows(138).Cells(2).Value = If(antalet_kombinationer_grundram > 0, Int(10000 * stepp5 / antalet_kombinationer_grundram) / 100, 0)
        DataGridView1.Rows(138).Cells(3).Value = antalet_kombinationer_grundram - stepp5
        DataGridView1.Rows(138).Cells(4).Value = If(antalet_kombinationer_grundram > 0, Int(10000 * (antalet_kombinationer_grundram - stepp5) / antalet_kombinationer_grundram) / 100, 0)
        DataGridView1.Rows(138).Cells(5).Value = Int(10000 * (stepp5 / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(138).Cells(1).Value = stepp5
        Form89.DataGridView1.Rows(138).Cells(2).Value = If(antalet_kombinationer_grundram > 0, Int(10000 * stepp5 / antalet_kombinationer_grundram) / 100, 0)
        Form89.DataGridView1.Rows(138).Cells(3).Value = antalet_kombinationer_grundram - stepp5
        Form89.DataGridView1.Rows(138).Cells(4).Value = If(antalet_kombinationer_grundram > 0, Int(10000 * (antalet_kombinationer_grundram - stepp5) / antalet_kombinationer_grundram) / 100, 0)
        Form89.DataGridView1.Rows(138).Cells(5).Value = Int(10000 * (stepp5 / antalet_kombinationer_grundram_fast)) / 100

        ' The reduced count is what the next filter loops over; rows beyond it are ignored, not
        ' cleared.
        antalet_kombinationer_grundram = stepp5
        My.Application.DoEvents()
    End Sub

End Class
