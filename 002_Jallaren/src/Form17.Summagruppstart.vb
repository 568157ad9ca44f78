Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filters the candidate rows held in filtreradenkelrad_usystem by group sums. It first builds,
    ''' for each group number, a list of the filters assigned to that group. Then, for every row, it
    ''' counts how many filters in each of groups 1 to 30 the row meets and adds those counts. The
    ''' row is kept only if the total lies between grupper_summa_min and grupper_summa_max
    ''' inclusive. Kept rows are packed to the front of the same array, a summary goes to
    ''' DataGridView4, and antalet_kombinationer_utgangsram shrinks to the kept count.
    ''' </summary>
    Sub summagruppstart()
        ' When group-sum filtering is switched off, nothing is tested. The rows, their count and
        ' the grid stay exactly as they were, and the label is simply shown as finished.
        If grupper_summa_aktiv = 0 Then
            Label18.BackColor = Color.LightGreen
            ' The label reads as complete even though no row was tested, so the display alone does
            ' not tell a skipped run from one that ran through every row.
            Label18.Text = "100 %"
            Exit Sub
        End If
        Dim grupphittat(250) As Byte
        Dim sannagrupp(30) As Single
        For radantal = 1 To antalet_kombinationer_grundram
            filtreradenkelrad_usystem(radantal) = filtreradenkelrad_usystem(radantal)
        Next
        Dim x, y As Integer
        x = 1
        ' Clears the per-group lookup tables for indices 1 through 250 in both dimensions, so
        ' filters listed by an earlier run cannot carry over into this one. Both loops run from 1
        ' and stop when the index reaches 251. Index 0 of each table is never cleared here.
        Do Until x = 251
            y = 1
            Do Until y = 251
                Hittat_antal_gruppfilter(y) = 0
                Hittat_gruppfilter_utgangsrad(y, x) = 0
                Hittat_gruppfilter_filtertyp(y, x) = 0
                y = y + 1
            Loop
            x = x + 1
        Loop
        ' Both counters start from zero on every run. testade_grupprader drives the percentage
        ' shown while rows are tested, and totalt_antal_gruppfilter is not read again in this
        ' method.
        totalt_antal_gruppfilter = 0
        testade_grupprader = 0
        ' Red marks a run in progress. It turns green only when every row has been tested. A
        ' cancelled run leaves it red, with the last percentage still showing.
        Label18.BackColor = Color.Red
        x = 1
        ' Builds the per-group filter lists. An entry of 2 in utgangsfilter(y, x) marks filter
        ' type x on source row y as belonging to a group, and utgangsfilter_grupp(y, x) gives that
        ' group's number. Because x is the outer loop, each group's list ends up ordered by filter
        ' type first and source row second. Filters filed under a group number outside 1 to 30
        ' never affect the result, because the row loop below reads only groups 1 to 30.
        Do Until x = 251
            y = 1
            Do Until y = 251
                If utgangsfilter(y, x) = 2 Then
                    ' Appends the filter to its group. The count grows by one, and the new count
                    ' is the slot used in the two lists below. Example: group 3 already holds one
                    ' filter, utgangsfilter(5, 17) = 2 and utgangsfilter_grupp(5, 17) = 3. The
                    ' count then becomes 2, Hittat_gruppfilter_utgangsrad(3, 2) = 5 and
                    ' Hittat_gruppfilter_filtertyp(3, 2) = 17.
                    Hittat_antal_gruppfilter(utgangsfilter_grupp(y, x)) += 1
                    ' Using the new count as the slot fills slots 1, 2, 3 and so on without gaps.
                    ' The row loop reads exactly slots 1 to Hittat_antal_gruppfilter of each
                    ' group, so the two lists and the count must stay in step.
                    Hittat_gruppfilter_utgangsrad(utgangsfilter_grupp(y, x), Hittat_antal_gruppfilter(utgangsfilter_grupp(y, x))) = y
                    Hittat_gruppfilter_filtertyp(utgangsfilter_grupp(y, x), Hittat_antal_gruppfilter(utgangsfilter_grupp(y, x))) = x
                    totalt_antal_gruppfilter += 1
                End If
                y = y + 1
            Loop
            x = x + 1
        Loop
        ' radtyp is both the number of rows kept so far and the write position for the next kept
        ' row; as a local it starts at 0. grupprader receives the final kept count for the
        ' percentage formulas at the end.
        Dim radtyp As Single
        Dim grupprader As Single
        ' summagrupporad is the row's total over all groups. The As Byte clause covers both
        ' filtretal and grupproramfilter, so both are Byte. filtretal walks a group's filter list.
        Dim summagrupporad As Integer, filtretal, grupproramfilter As Byte
        ' Tests every candidate row once, in order. Kept rows are copied forward to position
        ' radtyp, which never exceeds radnummer, so every row is read before its slot can be
        ' overwritten. Example: with five rows where only rows 2 and 4 are kept, positions 1 and 2
        ' end up holding former rows 2 and 4, and radtyp ends at 2. Positions 3 to 5 keep their
        ' old contents but fall outside the new count.
        For radnummer = 1 To antalet_kombinationer_utgangsram
            ' grupproramfilter is set to 0 for each row and nothing in this method changes it, so
            ' the test on it below always passes.
            grupproramfilter = 0
            ' testade_grupprader equals radnummer at this point on every pass, since it starts at
            ' 0 and rises by one per row.
            testade_grupprader += 1
            summagrupporad = 0
            ' Progress is the share of rows tested, truncated to a whole percent: after 2,500 of
            ' 10,000 rows, Int(100 * 2500 / 10000) gives 25. The label only repaints when DoEvents
            ' lets the message loop run.
            Label18.Text = "Testade  " & CType(Int(100 * testade_grupprader / antalet_kombinationer_utgangsram), String) & " %"
            If radnummer Mod 1000 = 0 Then
                Label18.Text = "Testade  " & CType(Int(100 * testade_grupprader / antalet_kombinationer_utgangsram), String) & " %"
            End If
            ' Despite its name, filtertyp here is a group number from 1 to 30. It indexes
            ' sanna_grupp, Hittat_antal_gruppfilter and the per-group lists. Each group adds to
            ' summagrupporad the number of its filters that the row meets.
            For filtertyp = 1 To 30
                ' A group is evaluated only when all four flytande_gruppfilter entries for it are
                ' zero. Otherwise sanna_grupp for that group is not reset for this row. Whatever
                ' value it already holds is still added to the row's total at the end of this
                ' loop.
                If flytande_gruppfilter(1, filtertyp) = 0 And flytande_gruppfilter(2, filtertyp) = 0 And flytande_gruppfilter(3, filtertyp) = 0 And flytande_gruppfilter(4, filtertyp) = 0 Then
                    If (grupproramfilter = 0) Then
                        ' Count of this group's filters met by the current row, rebuilt from zero
                        ' for every row.
                        sanna_grupp(filtertyp) = 0
                        ' A group with no listed filters skips the inner loop and contributes 0 to
                        ' the sum.
                        If (Hittat_antal_gruppfilter(filtertyp) > 0) Then
                            ' Walks the group's filter slots from 1 to its count, as filled by the
                            ' scan above. Each slot's type code selects the check that is run for
                            ' it.
                            For filtretal = 1 To Hittat_antal_gruppfilter(filtertyp)
                                ' The check methods take no arguments, so the current row, the
                                ' filter's source row in utgangsfilter and its filter type are
                                ' placed in these form-level fields before every check.
                                aktiv_enkelrad_grupp = filtreradenkelrad_usystem(radnummer)
                                aktivgrupprad = Hittat_gruppfilter_utgangsrad(filtertyp, filtretal)
                                aktivfiltergrupptyp = Hittat_gruppfilter_filtertyp(filtertyp, filtretal)
                                ' Runs pending window messages once per filter per row. This keeps
                                ' the form responsive and lets the progress label repaint during a
                                ' long run.
                                My.Application.DoEvents()
                                ' Dispatches on the filter's type code. Every If compares against
                                ' a different constant, so for a given type only the matching
                                ' branch calls its check. Each check reports through grupp_true,
                                ' and a value of 1 counts the filter as met. Example: in a group
                                ' of three filters where the row meets two, sanna_grupp for that
                                ' group ends at 2.
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 1) Then
                                    Kontrollera_grupp_tkn()
                                    ' Only grupp_true = 1 counts; any other value leaves the
                                    ' group's count as it is.
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                ' A set avbryt jumps to avbrytbara and leaves at once. No grid row
                                ' is written, the label stays red and
                                ' antalet_kombinationer_utgangsram keeps its old value. Positions
                                ' 1 to radtyp of filtreradenkelrad_usystem already hold the rows
                                ' kept so far, so the array contents no longer line up with the
                                ' unchanged count.
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 2) Then
                                    Kontrollera_grupp_tecken_i_foljd()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 3) Then
                                    Kontrollera_grupp_tecken_lucka()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                ' Type codes are not contiguous. Branches exist for codes 1 to 3,
                                ' 7 to 20, 22 to 34, 82 to 107, 109 to 120, 122 to 151 and 165. A
                                ' code with no branch, such as 4, 21 or 108, matches nothing and
                                ' never adds to the count.
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 82) Then
                                    Kontrollera_grupp_singlar_1x2()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 83) Then
                                    Kontrollera_grupp_dubbletter_1x2()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 84) Then
                                    Kontrollera_grupp_tripplar_1x2()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 85) Then
                                    Kontrollera_grupp_fyrlingar_1x2()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 86) Then
                                    Kontrollera_grupp_femlingar_1x2()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 87) Then
                                    Kontrollera_grupp_sexlingar_1x2()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 88) Then
                                    Kontrollera_grupp_sjulingar_1x2()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 89) Then
                                    Kontrollera_grupp_attlingar_1x2()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 90) Then
                                    Kontrollera_grupp_niolingar_1x2()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 91) Then
                                    Kontrollera_grupp_tiolingar_1x2()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 92) Then
                                    Kontrollera_grupp_elvingar_1x2()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 93) Then
                                    Kontrollera_grupp_tolvingar_1x2()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 94) Then
                                    Kontrollera_grupp_trettlingar_1x2()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                ' Codes 95 to 107 pair one for one with codes 82 to 94, each
                                ' calling the check of the same name with _urad added; the
                                ' counting rule is unchanged.
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 95) Then
                                    Kontrollera_grupp_singlar_1x2_urad()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 96) Then
                                    Kontrollera_grupp_dubbletter_1x2_urad()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 97) Then
                                    Kontrollera_grupp_tripplar_1x2_urad()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 98) Then
                                    Kontrollera_grupp_fyrlingar_1x2_urad()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 99) Then
                                    Kontrollera_grupp_femlingar_1x2_urad()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 100) Then
                                    Kontrollera_grupp_sexlingar_1x2_urad()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 101) Then
                                    Kontrollera_grupp_sjulingar_1x2_urad()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 102) Then
                                    Kontrollera_grupp_attlingar_1x2_urad()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 103) Then
                                    Kontrollera_grupp_niolingar_1x2_urad()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 104) Then
                                    Kontrollera_grupp_tiolingar_1x2_urad()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 105) Then
                                    Kontrollera_grupp_elvingar_1x2_urad()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 106) Then
                                    Kontrollera_grupp_tolvingar_1x2_urad()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 107) Then
                                    Kontrollera_grupp_trettlingar_1x2_urad()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                ' From here some branches are not followed by their own avbryt
                                ' test. A cancel set during them is picked up at the next test
                                ' reached, at the latest the one that closes this filter slot.
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 109) Then
                                    Kontrollera_grupp_stigande_singlar()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 110) Then
                                    Kontrollera_grupp_stigande_dubletter()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 111) Then
                                    Kontrollera_grupp_stigande_tripplar()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 112) Then
                                    Kontrollera_grupp_stigande_fyrlingar()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 113) Then
                                    Kontrollera_grupp_stigande_femlingar()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 114) Then
                                    Kontrollera_grupp_stigande_sexlingar()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 115) Then
                                    Kontrollera_grupp_stigande_sjulingar()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 116) Then
                                    Kontrollera_grupp_stigande_attlingar()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 117) Then
                                    Kontrollera_grupp_stigande_niolingar()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 118) Then
                                    Kontrollera_grupp_stigande_tiolingar()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 119) Then
                                    Kontrollera_grupp_stigande_elvingar()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 120) Then
                                    Kontrollera_grupp_stigande_tolvingar()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 122) Then
                                    Kontrollera_gruppantal_e_sekvenstyper()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                ' Codes 123 to 135 and 136 to 148 are two runs of thirteen checks,
                                ' the second calling the _fat variants. None of these branches has
                                ' its own avbryt test; the next one comes after code 148.
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 123) Then
                                    Kontrollera_grupp_singlar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 124) Then
                                    Kontrollera_grupp_dubbletter_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 125) Then
                                    Kontrollera_grupp_tripplar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 126) Then
                                    Kontrollera_grupp_fyrlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 127) Then
                                    Kontrollera_grupp_femlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 128) Then
                                    Kontrollera_grupp_sexlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 129) Then
                                    Kontrollera_grupp_sjulingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 130) Then
                                    Kontrollera_grupp_attlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 131) Then
                                    Kontrollera_grupp_niolingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 132) Then
                                    Kontrollera_grupp_tiolingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 133) Then
                                    Kontrollera_grupp_elvingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 134) Then
                                    Kontrollera_grupp_tolvingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 135) Then
                                    Kontrollera_grupp_trettlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 136) Then
                                    Kontrollera_grupp_singlar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 137) Then
                                    Kontrollera_grupp_dubbletter_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 138) Then
                                    Kontrollera_grupp_tripplar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 139) Then
                                    Kontrollera_grupp_fyrlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 140) Then
                                    Kontrollera_grupp_femlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 141) Then
                                    Kontrollera_grupp_sexlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 142) Then
                                    Kontrollera_grupp_sjulingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 143) Then
                                    Kontrollera_grupp_attlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 144) Then
                                    Kontrollera_grupp_niolingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 145) Then
                                    Kontrollera_grupp_tiolingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 146) Then
                                    Kontrollera_grupp_elvingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 147) Then
                                    Kontrollera_grupp_tolvingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 148) Then
                                    Kontrollera_grupp_trettlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                ' These lower type codes are tested after the higher ones. The
                                ' order has no effect on the count, because each branch matches a
                                ' different code.
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 7) Then
                                    Kontrollera_grupp_tecken_2tkn()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 8) Then
                                    Kontrollera_grupp_tecken_3tkn()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 9) Then
                                    Kontrollera_grupp_tecken_4tkn()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 10) Then
                                    Kontrollera_grupp_tecken_uppkomster()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 11) Then
                                    Kontrollera_grupp_tecken_kombinationer()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 12) Then
                                    Kontrollera_grupp_tecken_sekvenstyper()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 13) Then
                                    Kontrollera_grupp_tecken_sekvenser()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 14) Then
                                    Kontrollera_grupp_tecken_inverstyper()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 15) Then
                                    Kontrollera_grupp_tecken_inverser()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 16) Then
                                    Kontrollera_grupp_tecken_diffar()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 17) Then
                                    Kontrollera_grupp_tecken_poangsuma()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 18) Then
                                    Kontrollera_grupp_tecken_ediff()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 19) Then
                                    Kontrollera_grupp_etecken()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (avbryt) Then GoTo avbrytbara
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 20) Then
                                    Kontrollera_grupp_etecken_foljd()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 22) Then
                                    grupp_true = 0
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 23) Then
                                    Kontrollera_grupp_teckenettor()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 24) Then
                                    Kontrollera_grupp_teckenkryss()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 25) Then
                                    Kontrollera_grupp_teckentvaor()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 26) Then
                                    Kontrollera_grupp_teckenekt()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 27) Then
                                    Kontrollera_grupp_tecken_följdettor()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 28) Then
                                    Kontrollera_grupp_teckenföljdkryss()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 29) Then
                                    Kontrollera_grupp_tecken_följdtvaor()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 30) Then
                                    Kontrollera_grupp_tecken_följdekt()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 31) Then
                                    Kontrollera_grupp_tecken_luckaettor()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 32) Then
                                    Kontrollera_grupp_tecken_luckakryss()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 33) Then
                                    Kontrollera_grupp_tecken_luckatvaor()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 34) Then
                                    Kontrollera_grupp_tecken_luckaekt()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 149) Then
                                    Kontrollera_grupp_produkt()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 150) Then
                                    Kontrollera_grupp_u_sekvenser()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 151) Then
                                    Kontrollera_grupp_produkt_odds()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                If (Hittat_gruppfilter_filtertyp(filtertyp, filtretal) = 165) Then
                                    Kontrollera_grupp_odds_antal()
                                    If grupp_true = 1 Then sanna_grupp(filtertyp) += 1
                                End If
                                ' Last cancel test for this filter slot, so every slot ends with
                                ' one, even when the branch that matched had none after it.
                                If (avbryt) Then GoTo avbrytbara
                            Next filtretal
                        End If
                    End If
                End If
                ' Messages are also pumped once per group, including groups that were skipped or
                ' have no filters. The form therefore stays responsive even when few filters are
                ' grouped.
                My.Application.DoEvents()
                ' Adds the group's count to the row total. Example: if group 1 has two met
                ' filters, group 2 has one and the rest have none, the row's sum is 3.
                summagrupporad += sanna_grupp(filtertyp)
            Next filtertyp
            ' Inclusive range test. With grupper_summa_min = 2 and grupper_summa_max = 4, sums of
            ' 2, 3 and 4 keep the row, while 0, 1 or 5 remove it. If the minimum exceeds the
            ' maximum, no row is kept.
            If summagrupporad >= (grupper_summa_min) And summagrupporad <= grupper_summa_max Then
                radtyp += 1
                ' Copies the kept row into the next packed slot. While every earlier row has been
                ' kept, radtyp equals radnummer and the row is copied onto itself.
                filtreradenkelrad_usystem(radtyp) = filtreradenkelrad_usystem(radnummer)
            End If
        Next radnummer
        ' Appends one row to DataGridView4, while all the values below are written to row index 0,
        ' so the summary lands in the grid's first row.
        DataGridView4.Rows.Add()
        DataGridView4.Rows(0).Cells(0).Value = "Grupp Summa"
        ' Cell 1 holds the kept count and cell 2 its share; cells 3 and 4 hold the removed count
        ' and its share.
        DataGridView4.Rows(0).Cells(1).Value = radtyp
        grupprader = radtyp
        ' Percentages keep two truncated decimals via Int(10000 * k / n) / 100. Example: 1,234
        ' kept of 5,000 gives Int(2468) / 100 = 24.68. The divisor is still the count from before
        ' filtering, because it is only overwritten below.
        DataGridView4.Rows(0).Cells(2).Value = Int(10000 * grupprader / antalet_kombinationer_utgangsram) / 100
        DataGridView4.Rows(0).Cells(3).Value = antalet_kombinationer_utgangsram - radtyp
        ' Removed rows are the tested count minus the kept count. In the same example, 3,766
        ' removed of 5,000 gives 75.32, and the two shares add up to 100.
        DataGridView4.Rows(0).Cells(4).Value = Int(10000 * (antalet_kombinationer_utgangsram - grupprader) / antalet_kombinationer_utgangsram) / 100
        ' The kept count is also measured against antalet_kombinationer_grundram_fast rather than
        ' the tested count. Example: 1,234 kept against 20,000 gives Int(617) / 100 = 6.17.
        DataGridView4.Rows(0).Cells(5).Value = Int(10000 * (grupprader / antalet_kombinationer_grundram_fast)) / 100
        Label18.Text = "testade 100%"
        Label18.BackColor = Color.LightGreen
        ' Shrinks the working row count to the kept rows. Later steps, and any repeat run of this
        ' method, then read only positions 1 to radtyp of filtreradenkelrad_usystem.
        antalet_kombinationer_utgangsram = (radtyp)

        Exit Sub
' Reached only through a cancel. It exits with the grid, the label colour and
' antalet_kombinationer_utgangsram left as they were when the cancel was seen.
avbrytbara:
        Exit Sub
    End Sub

End Class
